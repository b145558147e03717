Option Strict Off
Option Explicit On

Namespace DadosNFeDataSetTableAdapters
    
    Partial Public Class Cabecalho_NFeTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.DadosNFeConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(7) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        ControleNFeCab, InfNFeVersaoNFeCab, IdNFeCab, CodUfNFeCab, CodNfNFeCab, Na"& _
                "tOperacNFeCab, IndicadorPagNFeCab, ModNFeCab, NumeroNFeCab, DhEmissaoNFeCab, DhSa"& _
                "idaEntNFeCab, TpNFNfeCab, IdDestNFeCab, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         CodMunFGNFeCab, TipoImpressNFeCab, TipoEmissaoNFeCab, CDVerificadorNFeCab, TipoAmbi"& _
                "enteNFeCab, FinalidadeNFeCab, IndConsFinalNFeCab, IndPresencaNFeCab, ProcEmissaoN"& _
                "FeCab, VersaoProcNFeCab, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         ReferenciaNFeCab, CNPJDestNFeCab, NomeDestNFeCab, LogradouroDestNFeCab, NumeroDe"& _
                "stNFeCab, ComplementoDestNFeCab, BairroDestNFeCab, CodMunDestNFeCab, MunicipioDes"& _
                "tNFeCab, UFDestNFeCab, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         CepDestNFeCab, CodPaisDestNFeCab, NomePaisDestNFeCab, FoneDestNFeCab, IndInscEsta"& _
                "dualDestNFeCab, InscricaoEstadualSufDestNFeCab, EmailDestNFeCab, vBaseCalcNFeCab,"& _
                " vICMSNFeCab, vICMSDesonNFeCab, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         vBCSTNFeCab, vSubsTribNFeCab, vProdutosNFeCab, vFreteNFeCab, vSeguroNFeCab, vDesco"& _
                "ntoNFeCab, vIINFeCab, vIPINFeCab, vPISNFeCab, vConfinsNFeCab, vOutroNFeCab, vNota"& _
                "FiscalNFeCab, vTotalTributosNFeCab, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         ModFreteTranspNFeCab, CnpjTransportaNFeCab, NomeTransportaNFeCab, EnderecoTranspo"& _
                "rtaNFeCab, MunicipioTransportaNFeCab, UFTransportaNFeCab, PlacaVeicNFeCab, UFVeic"& _
                "NFeCab, RNTCVeicNFeCab, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         qVolumesVolNFeCab, EspecieVolNFeCab, MarcaVolNFeCab, nVolumesVolNFeCab, PesoLiqVo"& _
                "lNFeCab, PesoBrutoVolNFeCab, InfComplementarNFeCab, InfAdicionalFiscal, PendenteNF"& _
                "eCab, SemRetornoNFeCab, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         AutorizadaNFeCab, DenegadaNFeCab, RejeitadaNFeCab, CanceladaNFeCab, InultilizadaN"& _
                "FeCab, DataCanceladaNFeCab, ControleEmitNFeCab, NomeEmitNFeCab, CodBarraChaveAces"& _
                "so, InscricaoEstadualCadDest, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         IdEmpresaCabNFe, InscEstadualTransportaNFeCab, SerieNFeCab"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            "& _
                "Cabecalho_NFe"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY ControleNFeCab DESC"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT AutorizadaNFeCab, BairroDestNFeCab, CDVerificadorNFeCab, CNPJDestNFeCab, C"& _
                "anceladaNFeCab, CepDestNFeCab, CnpjTransportaNFeCab, CodBarraChaveAcesso, CodMunD"& _
                "estNFeCab, CodMunFGNFeCab, CodNfNFeCab, CodPaisDestNFeCab, CodUfNFeCab, Complemen"& _
                "toDestNFeCab, ControleEmitNFeCab, ControleNFeCab, DataCanceladaNFeCab, DenegadaNF"& _
                "eCab, DhEmissaoNFeCab, DhSaidaEntNFeCab, EmailDestNFeCab, EnderecoTransportaNFeCa"& _
                "b, EspecieVolNFeCab, FinalidadeNFeCab, FoneDestNFeCab, IdDestNFeCab, IdEmpresaCab"& _
                "NFe, IdNFeCab, IndConsFinalNFeCab, IndInscEstadualDestNFeCab, IndPresencaNFeCab, "& _
                "IndicadorPagNFeCab, InfAdicionalFiscal, InfComplementarNFeCab, InfNFeVersaoNFeCab"& _
                ", InscEstadualTransportaNFeCab, InscricaoEstadualCadDest, InscricaoEs"& _
                "tadualSufDestNFeCab, InultilizadaNFeCab, LogradouroDestNFeCab, MarcaVolNFeCab, Mo"& _
                "dFreteTranspNFeCab, ModNFeCab, MunicipioDestNFeCab, MunicipioTransportaNFeCab, Na"& _
                "tOperacNFeCab, NomeDestNFeCab, NomeEmitNFeCab, NomePaisDestNFeCab, NomeTransporta"& _
                "NFeCab, NumeroDestNFeCab, NumeroNFeCab, PendenteNFeCab, PesoBrutoVolNFeCab, PesoL"& _
                "iqVolNFeCab, PlacaVeicNFeCab, ProcEmissaoNFeCab, RNTCVeicNFeCab, ReferenciaNFeCab"& _
                ", RejeitadaNFeCab, SemRetornoNFeCab, SerieNFeCab, TipoAmbienteNFeCab, TipoEmissao"& _
                "NFeCab, TipoImpressNFeCab, TpNFNfeCab, UFDestNFeCab, UFTransportaNFeCab, UFVeicNF"& _
                "eCab, VersaoProcNFeCab, nVolumesVolNFeCab, qVolumesVolNFeCab, vBCSTNFeCab, vBaseC"& _
                "alcNFeCab, vConfinsNFeCab, vDescontoNFeCab, vFreteNFeCab, vICMSDesonNFeCab, vICMS"& _
                "NFeCab, vIINFeCab, vIPINFeCab, vNotaFiscalNFeCab, vOutroNFeCab, vPISNFeCab, vProd"& _
                "utosNFeCab, vSeguroNFeCab, vSubsTribNFeCab, vTotalTributosNFeCab FROM Cabecalho_N"& _
                "Fe WHERE (TipoAmbienteNFeCab = @Ambiente) ORDER BY ControleNFeCab DESC"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ambiente", Global.System.Data.SqlDbType.VarChar, 30, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoAmbienteNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT AutorizadaNFeCab, BairroDestNFeCab, CDVerificadorNFeCab, CNPJDestNFeCab, C"& _
                "anceladaNFeCab, CepDestNFeCab, CnpjTransportaNFeCab, CodBarraChaveAcesso, CodMunD"& _
                "estNFeCab, CodMunFGNFeCab, CodNfNFeCab, CodPaisDestNFeCab, CodUfNFeCab, Complemen"& _
                "toDestNFeCab, ControleEmitNFeCab, ControleNFeCab, DataCanceladaNFeCab, DenegadaNF"& _
                "eCab, DhEmissaoNFeCab, DhSaidaEntNFeCab, EmailDestNFeCab, EnderecoTransportaNFeCa"& _
                "b, EspecieVolNFeCab, FinalidadeNFeCab, FoneDestNFeCab, IdDestNFeCab, IdEmpresaCab"& _
                "NFe, IdNFeCab, IndConsFinalNFeCab, IndInscEstadualDestNFeCab, IndPresencaNFeCab, "& _
                "IndicadorPagNFeCab, InfAdicionalFiscal, InfComplementarNFeCab, InfNFeVersaoNFeCab"& _
                ", InscEstadualTransportaNFeCab, InscricaoEstadualCadDest, InscricaoEs"& _
                "tadualSufDestNFeCab, InultilizadaNFeCab, LogradouroDestNFeCab, MarcaVolNFeCab, Mo"& _
                "dFreteTranspNFeCab, ModNFeCab, MunicipioDestNFeCab, MunicipioTransportaNFeCab, Na"& _
                "tOperacNFeCab, NomeDestNFeCab, NomeEmitNFeCab, NomePaisDestNFeCab, NomeTransporta"& _
                "NFeCab, NumeroDestNFeCab, NumeroNFeCab, PendenteNFeCab, PesoBrutoVolNFeCab, PesoL"& _
                "iqVolNFeCab, PlacaVeicNFeCab, ProcEmissaoNFeCab, RNTCVeicNFeCab, ReferenciaNFeCab"& _
                ", RejeitadaNFeCab, SemRetornoNFeCab, SerieNFeCab, TipoAmbienteNFeCab, TipoEmissao"& _
                "NFeCab, TipoImpressNFeCab, TpNFNfeCab, UFDestNFeCab, UFTransportaNFeCab, UFVeicNF"& _
                "eCab, VersaoProcNFeCab, nVolumesVolNFeCab, qVolumesVolNFeCab, vBCSTNFeCab, vBaseC"& _
                "alcNFeCab, vConfinsNFeCab, vDescontoNFeCab, vFreteNFeCab, vICMSDesonNFeCab, vICMS"& _
                "NFeCab, vIINFeCab, vIPINFeCab, vNotaFiscalNFeCab, vOutroNFeCab, vPISNFeCab, vProd"& _
                "utosNFeCab, vSeguroNFeCab, vSubsTribNFeCab, vTotalTributosNFeCab FROM Cabecalho_N"& _
                "Fe WHERE (ControleEmitNFeCab = @CONTROLEmitente) ORDER BY ControleNFeCab DESC"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CONTROLEmitente", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ControleEmitNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT AutorizadaNFeCab, BairroDestNFeCab, CDVerificadorNFeCab, CNPJDestNFeCab, C"& _
                "anceladaNFeCab, CepDestNFeCab, CnpjTransportaNFeCab, CodBarraChaveAcesso, CodMunD"& _
                "estNFeCab, CodMunFGNFeCab, CodNfNFeCab, CodPaisDestNFeCab, CodUfNFeCab, Complemen"& _
                "toDestNFeCab, ControleEmitNFeCab, ControleNFeCab, DataCanceladaNFeCab, DenegadaNF"& _
                "eCab, DhEmissaoNFeCab, DhSaidaEntNFeCab, EmailDestNFeCab, EnderecoTransportaNFeCa"& _
                "b, EspecieVolNFeCab, FinalidadeNFeCab, FoneDestNFeCab, IdDestNFeCab, IdEmpresaCab"& _
                "NFe, IdNFeCab, IndConsFinalNFeCab, IndInscEstadualDestNFeCab, IndPresencaNFeCab, "& _
                "IndicadorPagNFeCab, InfAdicionalFiscal, InfComplementarNFeCab, InfNFeVersaoNFeCab"& _
                ", InscEstadualTransportaNFeCab, InscricaoEstadualCadDest, InscricaoEs"& _
                "tadualSufDestNFeCab, InultilizadaNFeCab, LogradouroDestNFeCab, MarcaVolNFeCab, Mo"& _
                "dFreteTranspNFeCab, ModNFeCab, MunicipioDestNFeCab, MunicipioTransportaNFeCab, Na"& _
                "tOperacNFeCab, NomeDestNFeCab, NomeEmitNFeCab, NomePaisDestNFeCab, NomeTransporta"& _
                "NFeCab, NumeroDestNFeCab, NumeroNFeCab, PendenteNFeCab, PesoBrutoVolNFeCab, PesoL"& _
                "iqVolNFeCab, PlacaVeicNFeCab, ProcEmissaoNFeCab, RNTCVeicNFeCab, ReferenciaNFeCab"& _
                ", RejeitadaNFeCab, SemRetornoNFeCab, SerieNFeCab, TipoAmbienteNFeCab, TipoEmissao"& _
                "NFeCab, TipoImpressNFeCab, TpNFNfeCab, UFDestNFeCab, UFTransportaNFeCab, UFVeicNF"& _
                "eCab, VersaoProcNFeCab, nVolumesVolNFeCab, qVolumesVolNFeCab, vBCSTNFeCab, vBaseC"& _
                "alcNFeCab, vConfinsNFeCab, vDescontoNFeCab, vFreteNFeCab, vICMSDesonNFeCab, vICMS"& _
                "NFeCab, vIINFeCab, vIPINFeCab, vNotaFiscalNFeCab, vOutroNFeCab, vPISNFeCab, vProd"& _
                "utosNFeCab, vSeguroNFeCab, vSubsTribNFeCab, vTotalTributosNFeCab FROM Cabecalho_N"& _
                "Fe WHERE (ControleNFeCab = @ControleNFeCab) ORDER BY ControleNFeCab DESC"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ControleNFeCab", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ControleNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT AutorizadaNFeCab, BairroDestNFeCab, CDVerificadorNFeCab, CNPJDestNFeCab, C"& _
                "anceladaNFeCab, CepDestNFeCab, CnpjTransportaNFeCab, CodBarraChaveAcesso, CodMunD"& _
                "estNFeCab, CodMunFGNFeCab, CodNfNFeCab, CodPaisDestNFeCab, CodUfNFeCab, Complemen"& _
                "toDestNFeCab, ControleEmitNFeCab, ControleNFeCab, DataCanceladaNFeCab, DenegadaNF"& _
                "eCab, DhEmissaoNFeCab, DhSaidaEntNFeCab, EmailDestNFeCab, EnderecoTransportaNFeCa"& _
                "b, EspecieVolNFeCab, FinalidadeNFeCab, FoneDestNFeCab, IdDestNFeCab, IdEmpresaCab"& _
                "NFe, IdNFeCab, IndConsFinalNFeCab, IndInscEstadualDestNFeCab, IndPresencaNFeCab, "& _
                "IndicadorPagNFeCab, InfAdicionalFiscal, InfComplementarNFeCab, InfNFeVersaoNFeCab"& _
                ", InscEstadualTransportaNFeCab, InscricaoEstadualCadDest, InscricaoEs"& _
                "tadualSufDestNFeCab, InultilizadaNFeCab, LogradouroDestNFeCab, MarcaVolNFeCab, Mo"& _
                "dFreteTranspNFeCab, ModNFeCab, MunicipioDestNFeCab, MunicipioTransportaNFeCab, Na"& _
                "tOperacNFeCab, NomeDestNFeCab, NomeEmitNFeCab, NomePaisDestNFeCab, NomeTransporta"& _
                "NFeCab, NumeroDestNFeCab, NumeroNFeCab, PendenteNFeCab, PesoBrutoVolNFeCab, PesoL"& _
                "iqVolNFeCab, PlacaVeicNFeCab, ProcEmissaoNFeCab, RNTCVeicNFeCab, ReferenciaNFeCab"& _
                ", RejeitadaNFeCab, SemRetornoNFeCab, SerieNFeCab, TipoAmbienteNFeCab, TipoEmissao"& _
                "NFeCab, TipoImpressNFeCab, TpNFNfeCab, UFDestNFeCab, UFTransportaNFeCab, UFVeicNF"& _
                "eCab, VersaoProcNFeCab, nVolumesVolNFeCab, qVolumesVolNFeCab, vBCSTNFeCab, vBaseC"& _
                "alcNFeCab, vConfinsNFeCab, vDescontoNFeCab, vFreteNFeCab, vICMSDesonNFeCab, vICMS"& _
                "NFeCab, vIINFeCab, vIPINFeCab, vNotaFiscalNFeCab, vOutroNFeCab, vPISNFeCab, vProd"& _
                "utosNFeCab, vSeguroNFeCab, vSubsTribNFeCab, vTotalTributosNFeCab FROM Cabecalho_N"& _
                "Fe WHERE (DhEmissaoNFeCab >= @DataIni) AND (DhEmissaoNFeCab <= @DataFim) AND (Nome"& _
                "EmitNFeCab = @Nome) ORDER BY ControleNFeCab DESC"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataIni", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DhEmissaoNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataFim", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DhEmissaoNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nome", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "NomeEmitNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT AutorizadaNFeCab, BairroDestNFeCab, CDVerificadorNFeCab, CNPJDestNFeCab, C"& _
                "anceladaNFeCab, CepDestNFeCab, CnpjTransportaNFeCab, CodBarraChaveAcesso, CodMunD"& _
                "estNFeCab, CodMunFGNFeCab, CodNfNFeCab, CodPaisDestNFeCab, CodUfNFeCab, Complemen"& _
                "toDestNFeCab, ControleEmitNFeCab, ControleNFeCab, DataCanceladaNFeCab, DenegadaNF"& _
                "eCab, DhEmissaoNFeCab, DhSaidaEntNFeCab, EmailDestNFeCab, EnderecoTransportaNFeCa"& _
                "b, EspecieVolNFeCab, FinalidadeNFeCab, FoneDestNFeCab, IdDestNFeCab, IdEmpresaCab"& _
                "NFe, IdNFeCab, IndConsFinalNFeCab, IndInscEstadualDestNFeCab, IndPresencaNFeCab, "& _
                "IndicadorPagNFeCab, InfAdicionalFiscal, InfComplementarNFeCab, InfNFeVersaoNFeCab"& _
                ", InscEstadualTransportaNFeCab, InscricaoEstadualCadDest, InscricaoEs"& _
                "tadualSufDestNFeCab, InultilizadaNFeCab, LogradouroDestNFeCab, MarcaVolNFeCab, Mo"& _
                "dFreteTranspNFeCab, ModNFeCab, MunicipioDestNFeCab, MunicipioTransportaNFeCab, Na"& _
                "tOperacNFeCab, NomeDestNFeCab, NomeEmitNFeCab, NomePaisDestNFeCab, NomeTransporta"& _
                "NFeCab, NumeroDestNFeCab, NumeroNFeCab, PendenteNFeCab, PesoBrutoVolNFeCab, PesoL"& _
                "iqVolNFeCab, PlacaVeicNFeCab, ProcEmissaoNFeCab, RNTCVeicNFeCab, ReferenciaNFeCab"& _
                ", RejeitadaNFeCab, SemRetornoNFeCab, SerieNFeCab, TipoAmbienteNFeCab, TipoEmissao"& _
                "NFeCab, TipoImpressNFeCab, TpNFNfeCab, UFDestNFeCab, UFTransportaNFeCab, UFVeicNF"& _
                "eCab, VersaoProcNFeCab, nVolumesVolNFeCab, qVolumesVolNFeCab, vBCSTNFeCab, vBaseC"& _
                "alcNFeCab, vConfinsNFeCab, vDescontoNFeCab, vFreteNFeCab, vICMSDesonNFeCab, vICMS"& _
                "NFeCab, vIINFeCab, vIPINFeCab, vNotaFiscalNFeCab, vOutroNFeCab, vPISNFeCab, vProd"& _
                "utosNFeCab, vSeguroNFeCab, vSubsTribNFeCab, vTotalTributosNFeCab FROM Cabecalho_N"& _
                "Fe WHERE (DhEmissaoNFeCab >= @DataIni) AND (DhEmissaoNFeCab <= @DataFim) AND (Nome"& _
                "EmitNFeCab = @Nome) AND (AutorizadaNFeCab = @Autorizada) ORDER BY ControleNFeCab"& _
                " DESC"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataIni", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DhEmissaoNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataFim", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DhEmissaoNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nome", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "NomeEmitNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Autorizada", Global.System.Data.SqlDbType.[Bit], 1, Global.System.Data.ParameterDirection.Input, 0, 0, "AutorizadaNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT AutorizadaNFeCab, BairroDestNFeCab, CDVerificadorNFeCab, CNPJDestNFeCab, C"& _
                "anceladaNFeCab, CepDestNFeCab, CnpjTransportaNFeCab, CodBarraChaveAcesso, CodMunD"& _
                "estNFeCab, CodMunFGNFeCab, CodNfNFeCab, CodPaisDestNFeCab, CodUfNFeCab, Complemen"& _
                "toDestNFeCab, ControleEmitNFeCab, ControleNFeCab, DataCanceladaNFeCab, DenegadaNF"& _
                "eCab, DhEmissaoNFeCab, DhSaidaEntNFeCab, EmailDestNFeCab, EnderecoTransportaNFeCa"& _
                "b, EspecieVolNFeCab, FinalidadeNFeCab, FoneDestNFeCab, IdDestNFeCab, IdEmpresaCab"& _
                "NFe, IdNFeCab, IndConsFinalNFeCab, IndInscEstadualDestNFeCab, IndPresencaNFeCab, "& _
                "IndicadorPagNFeCab, InfAdicionalFiscal, InfComplementarNFeCab, InfNFeVersaoNFeCab"& _
                ", InscEstadualTransportaNFeCab, InscricaoEstadualCadDest, InscricaoEs"& _
                "tadualSufDestNFeCab, InultilizadaNFeCab, LogradouroDestNFeCab, MarcaVolNFeCab, Mo"& _
                "dFreteTranspNFeCab, ModNFeCab, MunicipioDestNFeCab, MunicipioTransportaNFeCab, Na"& _
                "tOperacNFeCab, NomeDestNFeCab, NomeEmitNFeCab, NomePaisDestNFeCab, NomeTransporta"& _
                "NFeCab, NumeroDestNFeCab, NumeroNFeCab, PendenteNFeCab, PesoBrutoVolNFeCab, PesoL"& _
                "iqVolNFeCab, PlacaVeicNFeCab, ProcEmissaoNFeCab, RNTCVeicNFeCab, ReferenciaNFeCab"& _
                ", RejeitadaNFeCab, SemRetornoNFeCab, SerieNFeCab, TipoAmbienteNFeCab, TipoEmissao"& _
                "NFeCab, TipoImpressNFeCab, TpNFNfeCab, UFDestNFeCab, UFTransportaNFeCab, UFVeicNF"& _
                "eCab, VersaoProcNFeCab, nVolumesVolNFeCab, qVolumesVolNFeCab, vBCSTNFeCab, vBaseC"& _
                "alcNFeCab, vConfinsNFeCab, vDescontoNFeCab, vFreteNFeCab, vICMSDesonNFeCab, vICMS"& _
                "NFeCab, vIINFeCab, vIPINFeCab, vNotaFiscalNFeCab, vOutroNFeCab, vPISNFeCab, vProd"& _
                "utosNFeCab, vSeguroNFeCab, vSubsTribNFeCab, vTotalTributosNFeCab FROM Cabecalho_N"& _
                "Fe WHERE (DhEmissaoNFeCab >= @DataIni) AND (DhEmissaoNFeCab <= @DataFim) ORDER BY"& _
                " ControleNFeCab DESC"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataIni", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DhEmissaoNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataFim", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DhEmissaoNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT AutorizadaNFeCab, BairroDestNFeCab, CDVerificadorNFeCab, CNPJDestNFeCab, C"& _
                "anceladaNFeCab, CepDestNFeCab, CnpjTransportaNFeCab, CodBarraChaveAcesso, CodMunD"& _
                "estNFeCab, CodMunFGNFeCab, CodNfNFeCab, CodPaisDestNFeCab, CodUfNFeCab, Complemen"& _
                "toDestNFeCab, ControleEmitNFeCab, ControleNFeCab, DataCanceladaNFeCab, DenegadaNF"& _
                "eCab, DhEmissaoNFeCab, DhSaidaEntNFeCab, EmailDestNFeCab, EnderecoTransportaNFeCa"& _
                "b, EspecieVolNFeCab, FinalidadeNFeCab, FoneDestNFeCab, IdDestNFeCab, IdEmpresaCab"& _
                "NFe, IdNFeCab, IndConsFinalNFeCab, IndInscEstadualDestNFeCab, IndPresencaNFeCab, "& _
                "IndicadorPagNFeCab, InfAdicionalFiscal, InfComplementarNFeCab, InfNFeVersaoNFeCab"& _
                ", InscEstadualTransportaNFeCab, InscricaoEstadualCadDest, InscricaoEs"& _
                "tadualSufDestNFeCab, InultilizadaNFeCab, LogradouroDestNFeCab, MarcaVolNFeCab, Mo"& _
                "dFreteTranspNFeCab, ModNFeCab, MunicipioDestNFeCab, MunicipioTransportaNFeCab, Na"& _
                "tOperacNFeCab, NomeDestNFeCab, NomeEmitNFeCab, NomePaisDestNFeCab, NomeTransporta"& _
                "NFeCab, NumeroDestNFeCab, NumeroNFeCab, PendenteNFeCab, PesoBrutoVolNFeCab, PesoL"& _
                "iqVolNFeCab, PlacaVeicNFeCab, ProcEmissaoNFeCab, RNTCVeicNFeCab, ReferenciaNFeCab"& _
                ", RejeitadaNFeCab, SemRetornoNFeCab, SerieNFeCab, TipoAmbienteNFeCab, TipoEmissao"& _
                "NFeCab, TipoImpressNFeCab, TpNFNfeCab, UFDestNFeCab, UFTransportaNFeCab, UFVeicNF"& _
                "eCab, VersaoProcNFeCab, nVolumesVolNFeCab, qVolumesVolNFeCab, vBCSTNFeCab, vBaseC"& _
                "alcNFeCab, vConfinsNFeCab, vDescontoNFeCab, vFreteNFeCab, vICMSDesonNFeCab, vICMS"& _
                "NFeCab, vIINFeCab, vIPINFeCab, vNotaFiscalNFeCab, vOutroNFeCab, vPISNFeCab, vProd"& _
                "utosNFeCab, vSeguroNFeCab, vSubsTribNFeCab, vTotalTributosNFeCab FROM Cabecalho_N"& _
                "Fe WHERE (NumeroNFeCab = @NumNFe)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumNFe", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "NumeroNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DadosNFeDataSet.Cabecalho_NFeDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DadosNFeDataSet.Cabecalho_NFeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DadosNFeDataSet.Cabecalho_NFeDataTable = New DadosNFeDataSet.Cabecalho_NFeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillAmbiente(ByVal dataTable As DadosNFeDataSet.Cabecalho_NFeDataTable, ByVal Ambiente As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Ambiente Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Ambiente,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
    End Class
    
End Namespace
