Option Strict Off
Option Explicit On

Namespace DadosNFeDataSetTableAdapters
    
    Partial Public Class Cabecalho_NFeTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Cabecalho_NFe"
            tableMapping.ColumnMappings.Add("ControleNFeCab", "ControleNFeCab")
            tableMapping.ColumnMappings.Add("InfNFeVersaoNFeCab", "InfNFeVersaoNFeCab")
            tableMapping.ColumnMappings.Add("IdNFeCab", "IdNFeCab")
            tableMapping.ColumnMappings.Add("CodUfNFeCab", "CodUfNFeCab")
            tableMapping.ColumnMappings.Add("CodNfNFeCab", "CodNfNFeCab")
            tableMapping.ColumnMappings.Add("NatOperacNFeCab", "NatOperacNFeCab")
            tableMapping.ColumnMappings.Add("IndicadorPagNFeCab", "IndicadorPagNFeCab")
            tableMapping.ColumnMappings.Add("ModNFeCab", "ModNFeCab")
            tableMapping.ColumnMappings.Add("NumeroNFeCab", "NumeroNFeCab")
            tableMapping.ColumnMappings.Add("DhEmissaoNFeCab", "DhEmissaoNFeCab")
            tableMapping.ColumnMappings.Add("DhSaidaEntNFeCab", "DhSaidaEntNFeCab")
            tableMapping.ColumnMappings.Add("TpNFNfeCab", "TpNFNfeCab")
            tableMapping.ColumnMappings.Add("IdDestNFeCab", "IdDestNFeCab")
            tableMapping.ColumnMappings.Add("CodMunFGNFeCab", "CodMunFGNFeCab")
            tableMapping.ColumnMappings.Add("TipoImpressNFeCab", "TipoImpressNFeCab")
            tableMapping.ColumnMappings.Add("TipoEmissaoNFeCab", "TipoEmissaoNFeCab")
            tableMapping.ColumnMappings.Add("CDVerificadorNFeCab", "CDVerificadorNFeCab")
            tableMapping.ColumnMappings.Add("TipoAmbienteNFeCab", "TipoAmbienteNFeCab")
            tableMapping.ColumnMappings.Add("FinalidadeNFeCab", "FinalidadeNFeCab")
            tableMapping.ColumnMappings.Add("IndConsFinalNFeCab", "IndConsFinalNFeCab")
            tableMapping.ColumnMappings.Add("IndPresencaNFeCab", "IndPresencaNFeCab")
            tableMapping.ColumnMappings.Add("ProcEmissaoNFeCab", "ProcEmissaoNFeCab")
            tableMapping.ColumnMappings.Add("VersaoProcNFeCab", "VersaoProcNFeCab")
            tableMapping.ColumnMappings.Add("ReferenciaNFeCab", "ReferenciaNFeCab")
            tableMapping.ColumnMappings.Add("CNPJDestNFeCab", "CNPJDestNFeCab")
            tableMapping.ColumnMappings.Add("NomeDestNFeCab", "NomeDestNFeCab")
            tableMapping.ColumnMappings.Add("LogradouroDestNFeCab", "LogradouroDestNFeCab")
            tableMapping.ColumnMappings.Add("NumeroDestNFeCab", "NumeroDestNFeCab")
            tableMapping.ColumnMappings.Add("ComplementoDestNFeCab", "ComplementoDestNFeCab")
            tableMapping.ColumnMappings.Add("BairroDestNFeCab", "BairroDestNFeCab")
            tableMapping.ColumnMappings.Add("CodMunDestNFeCab", "CodMunDestNFeCab")
            tableMapping.ColumnMappings.Add("MunicipioDestNFeCab", "MunicipioDestNFeCab")
            tableMapping.ColumnMappings.Add("UFDestNFeCab", "UFDestNFeCab")
            tableMapping.ColumnMappings.Add("CepDestNFeCab", "CepDestNFeCab")
            tableMapping.ColumnMappings.Add("CodPaisDestNFeCab", "CodPaisDestNFeCab")
            tableMapping.ColumnMappings.Add("NomePaisDestNFeCab", "NomePaisDestNFeCab")
            tableMapping.ColumnMappings.Add("FoneDestNFeCab", "FoneDestNFeCab")
            tableMapping.ColumnMappings.Add("IndInscEstadualDestNFeCab", "IndInscEstadualDestNFeCab")
            tableMapping.ColumnMappings.Add("InscricaoEstadualSufDestNFeCab", "InscricaoEstadualSufDestNFeCab")
            tableMapping.ColumnMappings.Add("EmailDestNFeCab", "EmailDestNFeCab")
            tableMapping.ColumnMappings.Add("vBaseCalcNFeCab", "vBaseCalcNFeCab")
            tableMapping.ColumnMappings.Add("vICMSNFeCab", "vICMSNFeCab")
            tableMapping.ColumnMappings.Add("vICMSDesonNFeCab", "vICMSDesonNFeCab")
            tableMapping.ColumnMappings.Add("vBCSTNFeCab", "vBCSTNFeCab")
            tableMapping.ColumnMappings.Add("vSubsTribNFeCab", "vSubsTribNFeCab")
            tableMapping.ColumnMappings.Add("vProdutosNFeCab", "vProdutosNFeCab")
            tableMapping.ColumnMappings.Add("vFreteNFeCab", "vFreteNFeCab")
            tableMapping.ColumnMappings.Add("vSeguroNFeCab", "vSeguroNFeCab")
            tableMapping.ColumnMappings.Add("vDescontoNFeCab", "vDescontoNFeCab")
            tableMapping.ColumnMappings.Add("vIINFeCab", "vIINFeCab")
            tableMapping.ColumnMappings.Add("vIPINFeCab", "vIPINFeCab")
            tableMapping.ColumnMappings.Add("vPISNFeCab", "vPISNFeCab")
            tableMapping.ColumnMappings.Add("vConfinsNFeCab", "vConfinsNFeCab")
            tableMapping.ColumnMappings.Add("vOutroNFeCab", "vOutroNFeCab")
            tableMapping.ColumnMappings.Add("vNotaFiscalNFeCab", "vNotaFiscalNFeCab")
            tableMapping.ColumnMappings.Add("vTotalTributosNFeCab", "vTotalTributosNFeCab")
            tableMapping.ColumnMappings.Add("ModFreteTranspNFeCab", "ModFreteTranspNFeCab")
            tableMapping.ColumnMappings.Add("CnpjTransportaNFeCab", "CnpjTransportaNFeCab")
            tableMapping.ColumnMappings.Add("NomeTransportaNFeCab", "NomeTransportaNFeCab")
            tableMapping.ColumnMappings.Add("EnderecoTransportaNFeCab", "EnderecoTransportaNFeCab")
            tableMapping.ColumnMappings.Add("MunicipioTransportaNFeCab", "MunicipioTransportaNFeCab")
            tableMapping.ColumnMappings.Add("UFTransportaNFeCab", "UFTransportaNFeCab")
            tableMapping.ColumnMappings.Add("PlacaVeicNFeCab", "PlacaVeicNFeCab")
            tableMapping.ColumnMappings.Add("UFVeicNFeCab", "UFVeicNFeCab")
            tableMapping.ColumnMappings.Add("RNTCVeicNFeCab", "RNTCVeicNFeCab")
            tableMapping.ColumnMappings.Add("qVolumesVolNFeCab", "qVolumesVolNFeCab")
            tableMapping.ColumnMappings.Add("EspecieVolNFeCab", "EspecieVolNFeCab")
            tableMapping.ColumnMappings.Add("MarcaVolNFeCab", "MarcaVolNFeCab")
            tableMapping.ColumnMappings.Add("nVolumesVolNFeCab", "nVolumesVolNFeCab")
            tableMapping.ColumnMappings.Add("PesoLiqVolNFeCab", "PesoLiqVolNFeCab")
            tableMapping.ColumnMappings.Add("PesoBrutoVolNFeCab", "PesoBrutoVolNFeCab")
            tableMapping.ColumnMappings.Add("InfComplementarNFeCab", "InfComplementarNFeCab")
            tableMapping.ColumnMappings.Add("InfAdicionalFiscal", "InfAdicionalFiscal")
            tableMapping.ColumnMappings.Add("PendenteNFeCab", "PendenteNFeCab")
            tableMapping.ColumnMappings.Add("SemRetornoNFeCab", "SemRetornoNFeCab")
            tableMapping.ColumnMappings.Add("AutorizadaNFeCab", "AutorizadaNFeCab")
            tableMapping.ColumnMappings.Add("DenegadaNFeCab", "DenegadaNFeCab")
            tableMapping.ColumnMappings.Add("RejeitadaNFeCab", "RejeitadaNFeCab")
            tableMapping.ColumnMappings.Add("CanceladaNFeCab", "CanceladaNFeCab")
            tableMapping.ColumnMappings.Add("InultilizadaNFeCab", "InultilizadaNFeCab")
            tableMapping.ColumnMappings.Add("DataCanceladaNFeCab", "DataCanceladaNFeCab")
            tableMapping.ColumnMappings.Add("ControleEmitNFeCab", "ControleEmitNFeCab")
            tableMapping.ColumnMappings.Add("NomeEmitNFeCab", "NomeEmitNFeCab")
            tableMapping.ColumnMappings.Add("CodBarraChaveAcesso", "CodBarraChaveAcesso")
            tableMapping.ColumnMappings.Add("InscricaoEstadualCadDest", "InscricaoEstadualCadDest")
            tableMapping.ColumnMappings.Add("IdEmpresaCabNFe", "IdEmpresaCabNFe")
            tableMapping.ColumnMappings.Add("InscEstadualTransportaNFeCab", "InscEstadualTransportaNFeCab")
            tableMapping.ColumnMappings.Add("SerieNFeCab", "SerieNFeCab")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Cabecalho_NFe] WHERE (([ControleNFeCab] = @Original_ControleNFeCab)"& _ 
                " AND ((@IsNull_InfNFeVersaoNFeCab = 1 AND [InfNFeVersaoNFeCab] IS NULL) OR ([In"& _ 
                "fNFeVersaoNFeCab] = @Original_InfNFeVersaoNFeCab)) AND ((@IsNull_IdNFeCab = 1 AN"& _ 
                "D [IdNFeCab] IS NULL) OR ([IdNFeCab] = @Original_IdNFeCab)) AND ((@IsNull_CodUfN"& _ 
                "FeCab = 1 AND [CodUfNFeCab] IS NULL) OR ([CodUfNFeCab] = @Original_CodUfNFeCab))"& _ 
                " AND ((@IsNull_CodNfNFeCab = 1 AND [CodNfNFeCab] IS NULL) OR ([CodNfNFeCab] = @O"& _ 
                "riginal_CodNfNFeCab)) AND ((@IsNull_NatOperacNFeCab = 1 AND [NatOperacNFeCab] IS"& _ 
                " NULL) OR ([NatOperacNFeCab] = @Original_NatOperacNFeCab)) AND ((@IsNull_Indicad"& _ 
                "orPagNFeCab = 1 AND [IndicadorPagNFeCab] IS NULL) OR ([IndicadorPagNFeCab] = @Or"& _ 
                "iginal_IndicadorPagNFeCab)) AND ((@IsNull_ModNFeCab = 1 AND [ModNFeCab] IS NULL)"& _ 
                " OR ([ModNFeCab] = @Original_ModNFeCab)) AND ((@IsNull_NumeroNFeCab = 1 AND [Num"& _ 
                "eroNFeCab] IS NULL) OR ([NumeroNFeCab] = @Original_NumeroNFeCab)) AND ((@IsNull_"& _ 
                "DhEmissaoNFeCab = 1 AND [DhEmissaoNFeCab] IS NULL) OR ([DhEmissaoNFeCab] = @Orig"& _ 
                "inal_DhEmissaoNFeCab)) AND ((@IsNull_DhSaidaEntNFeCab = 1 AND [DhSaidaEntNFeCab]"& _ 
                " IS NULL) OR ([DhSaidaEntNFeCab] = @Original_DhSaidaEntNFeCab)) AND ((@IsNull_Tp"& _ 
                "NFNfeCab = 1 AND [TpNFNfeCab] IS NULL) OR ([TpNFNfeCab] = @Original_TpNFNfeCab))"& _ 
                " AND ((@IsNull_IdDestNFeCab = 1 AND [IdDestNFeCab] IS NULL) OR ([IdDestNFeCab] ="& _ 
                " @Original_IdDestNFeCab)) AND ((@IsNull_CodMunFGNFeCab = 1 AND [CodMunFGNFeCab]"& _ 
                " IS NULL) OR ([CodMunFGNFeCab] = @Original_CodMunFGNFeCab)) AND ((@IsNull_TipoIm"& _ 
                "pressNFeCab = 1 AND [TipoImpressNFeCab] IS NULL) OR ([TipoImpressNFeCab] = @Orig"& _ 
                "inal_TipoImpressNFeCab)) AND ((@IsNull_TipoEmissaoNFeCab = 1 AND [TipoEmissaoNFe"& _ 
                "Cab] IS NULL) OR ([TipoEmissaoNFeCab] = @Original_TipoEmissaoNFeCab)) AND ((@IsN"& _ 
                "ull_CDVerificadorNFeCab = 1 AND [CDVerificadorNFeCab] IS NULL) OR ([CDVerificador"& _ 
                "NFeCab] = @Original_CDVerificadorNFeCab)) AND ((@IsNull_TipoAmbienteNFeCab = 1 A"& _ 
                "ND [TipoAmbienteNFeCab] IS NULL) OR ([TipoAmbienteNFeCab] = @Original_TipoAmbien"& _ 
                "teNFeCab)) AND ((@IsNull_FinalidadeNFeCab = 1 AND [FinalidadeNFeCab] IS NULL) OR"& _ 
                " ([FinalidadeNFeCab] = @Original_FinalidadeNFeCab)) AND ((@IsNull_IndConsFinalNF"& _ 
                "eCab = 1 AND [IndConsFinalNFeCab] IS NULL) OR ([IndConsFinalNFeCab] = @Original_"& _ 
                "IndConsFinalNFeCab)) AND ((@IsNull_IndPresencaNFeCab = 1 AND [IndPresencaNFeCab]"& _ 
                " IS NULL) OR ([IndPresencaNFeCab] = @Original_IndPresencaNFeCab)) AND ((@IsNull_"& _ 
                "ProcEmissaoNFeCab = 1 AND [ProcEmissaoNFeCab] IS NULL) OR ([ProcEmissaoNFeCab] ="& _ 
                " @Original_ProcEmissaoNFeCab)) AND ((@IsNull_VersaoProcNFeCab = 1 AND [VersaoPro"& _ 
                "cNFeCab] IS NULL) OR ([VersaoProcNFeCab] = @Original_VersaoProcNFeCab)) AND ((@I"& _ 
                "sNull_ReferenciaNFeCab = 1 AND [ReferenciaNFeCab] IS NULL) OR ([ReferenciaNFeCab"& _ 
                "] = @Original_ReferenciaNFeCab)) AND ((@IsNull_CNPJDestNFeCab = 1 AND [CNPJDestN"& _ 
                "FeCab] IS NULL) OR ([CNPJDestNFeCab] = @Original_CNPJDestNFeCab)) AND ((@IsNull_"& _ 
                "NomeDestNFeCab = 1 AND [NomeDestNFeCab] IS NULL) OR ([NomeDestNFeCab] = @Origina"& _ 
                "l_NomeDestNFeCab)) AND ((@IsNull_LogradouroDestNFeCab = 1 AND [LogradouroDestNFe"& _ 
                "Cab] IS NULL) OR ([LogradouroDestNFeCab] = @Original_LogradouroDestNFeCab)) AND "& _ 
                "((@IsNull_NumeroDestNFeCab = 1 AND [NumeroDestNFeCab] IS NULL) OR ([NumeroDestNF"& _ 
                "eCab] = @Original_NumeroDestNFeCab)) AND ((@IsNull_ComplementoDestNFeCab = 1 AND"& _ 
                " [ComplementoDestNFeCab] IS NULL) OR ([ComplementoDestNFeCab] = @Original_Comple"& _ 
                "mentoDestNFeCab)) AND ((@IsNull_BairroDestNFeCab = 1 AND [BairroDestNFeCab] IS N"& _ 
                "ULL) OR ([BairroDestNFeCab] = @Original_BairroDestNFeCab)) AND ((@IsNull_CodMunD"& _ 
                "estNFeCab = 1 AND [CodMunDestNFeCab] IS NULL) OR ([CodMunDestNFeCab] = @Original"& _ 
                "_CodMunDestNFeCab)) AND ((@IsNull_MunicipioDestNFeCab = 1 AND [MunicipioDestNFeC"& _ 
                "ab] IS NULL) OR ([MunicipioDestNFeCab] = @Original_MunicipioDestNFeCab)) AND ((@"& _ 
                "IsNull_UFDestNFeCab = 1 AND [UFDestNFeCab] IS NULL) OR ([UFDestNFeCab] = @Origin"& _ 
                "al_UFDestNFeCab)) AND ((@IsNull_CepDestNFeCab = 1 AND [CepDestNFeCab] IS NULL) O"& _ 
                "R ([CepDestNFeCab] = @Original_CepDestNFeCab)) AND ((@IsNull_CodPaisDestNFeCab ="& _ 
                " 1 AND [CodPaisDestNFeCab] IS NULL) OR ([CodPaisDestNFeCab] = @Original_CodPaisD"& _ 
                "estNFeCab)) AND ((@IsNull_NomePaisDestNFeCab = 1 AND [NomePaisDestNFeCab] IS NUL"& _ 
                "L) OR ([NomePaisDestNFeCab] = @Original_NomePaisDestNFeCab)) AND ((@IsNull_FoneDe"& _ 
                "stNFeCab = 1 AND [FoneDestNFeCab] IS NULL) OR ([FoneDestNFeCab] = @Original_FoneD"& _ 
                "estNFeCab)) AND ((@IsNull_IndInscEstadualDestNFeCab = 1 AND [IndInscEstadualDestN"& _ 
                "FeCab] IS NULL) OR ([IndInscEstadualDestNFeCab] = @Original_IndInscEstadualDestN"& _ 
                "FeCab)) AND ((@IsNull_InscricaoEstadualSufDestNFeCab = 1 AND [InscricaoEstadualSu"& _ 
                "fDestNFeCab] IS NULL) OR ([InscricaoEstadualSufDestNFeCab] = @Original_Inscricao"& _ 
                "EstadualSufDestNFeCab)) AND ((@IsNull_EmailDestNFeCab = 1 AND [EmailDestNFeCab] I"& _ 
                "S NULL) OR ([EmailDestNFeCab] = @Original_EmailDestNFeCab)) AND ((@IsNull_vBaseC"& _ 
                "alcNFeCab = 1 AND [vBaseCalcNFeCab] IS NULL) OR ([vBaseCalcNFeCab] = @Original_v"& _ 
                "BaseCalcNFeCab)) AND ((@IsNull_vICMSNFeCab = 1 AND [vICMSNFeCab] IS NULL) OR ([v"& _ 
                "ICMSNFeCab] = @Original_vICMSNFeCab)) AND ((@IsNull_vICMSDesonNFeCab = 1 AND [vI"& _ 
                "CMSDesonNFeCab] IS NULL) OR ([vICMSDesonNFeCab] = @Original_vICMSDesonNFeCab)) A"& _ 
                "ND ((@IsNull_vBCSTNFeCab = 1 AND [vBCSTNFeCab] IS NULL) OR ([vBCSTNFeCab] = @Ori"& _ 
                "ginal_vBCSTNFeCab)) AND ((@IsNull_vSubsTribNFeCab = 1 AND [vSubsTribNFeCab] IS NU"& _ 
                "LL) OR ([vSubsTribNFeCab] = @Original_vSubsTribNFeCab)) AND ((@IsNull_vProdutosN"& _ 
                "FeCab = 1 AND [vProdutosNFeCab] IS NULL) OR ([vProdutosNFeCab] = @Original_vProdu"& _ 
                "tosNFeCab)) AND ((@IsNull_vFreteNFeCab = 1 AND [vFreteNFeCab] IS NULL) OR ([vFret"& _ 
                "eNFeCab] = @Original_vFreteNFeCab)) AND ((@IsNull_vSeguroNFeCab = 1 AND [vSeguro"& _ 
                "NFeCab] IS NULL) OR ([vSeguroNFeCab] = @Original_vSeguroNFeCab)) AND ((@IsNull_v"& _ 
                "DescontoNFeCab = 1 AND [vDescontoNFeCab] IS NULL) OR ([vDescontoNFeCab] = @Origi"& _ 
                "nal_vDescontoNFeCab)) AND ((@IsNull_vIINFeCab = 1 AND [vIINFeCab] IS NULL) OR (["& _ 
                "vIINFeCab] = @Original_vIINFeCab)) AND ((@IsNull_vIPINFeCab = 1 AND [vIPINFeCab]"& _ 
                " IS NULL) OR ([vIPINFeCab] = @Original_vIPINFeCab)) AND ((@IsNull_vPISNFeCab = 1"& _ 
                " AND [vPISNFeCab] IS NULL) OR ([vPISNFeCab] = @Original_vPISNFeCab)) AND ((@IsNu"& _ 
                "ll_vConfinsNFeCab = 1 AND [vConfinsNFeCab] IS NULL) OR ([vConfinsNFeCab] = @Orig"& _ 
                "inal_vConfinsNFeCab)) AND ((@IsNull_vOutroNFeCab = 1 AND [vOutroNFeCab] IS NULL)"& _ 
                " OR ([vOutroNFeCab] = @Original_vOutroNFeCab)) AND ((@IsNull_vNotaFiscalNFeCab ="& _ 
                " 1 AND [vNotaFiscalNFeCab] IS NULL) OR ([vNotaFiscalNFeCab] = @Original_vNotaFis"& _ 
                "calNFeCab)) AND ((@IsNull_vTotalTributosNFeCab = 1 AND [vTotalTributosNFeCab] IS"& _ 
                " NULL) OR ([vTotalTributosNFeCab] = @Original_vTotalTributosNFeCab)) AND ((@IsNu"& _ 
                "ll_ModFreteTranspNFeCab = 1 AND [ModFreteTranspNFeCab] IS NULL) OR ([ModFreteTra"& _ 
                "nspNFeCab] = @Original_ModFreteTranspNFeCab)) AND ((@IsNull_CnpjTransportaNFeCab"& _ 
                " = 1 AND [CnpjTransportaNFeCab] IS NULL) OR ([CnpjTransportaNFeCab] = @Original_"& _ 
                "CnpjTransportaNFeCab)) AND ((@IsNull_NomeTransportaNFeCab = 1 AND [NomeTransport"& _ 
                "aNFeCab] IS NULL) OR ([NomeTransportaNFeCab] = @Original_NomeTransportaNFeCab)) A"& _ 
                "ND ((@IsNull_EnderecoTransportaNFeCab = 1 AND [EnderecoTransportaNFeCab] IS NULL"& _ 
                ") OR ([EnderecoTransportaNFeCab] = @Original_EnderecoTransportaNFeCab)) AND ((@I"& _ 
                "sNull_MunicipioTransportaNFeCab = 1 AND [MunicipioTransportaNFeCab] IS NULL) OR ("& _ 
                "[MunicipioTransportaNFeCab] = @Original_MunicipioTransportaNFeCab)) AND ((@IsNul"& _ 
                "l_UFTransportaNFeCab = 1 AND [UFTransportaNFeCab] IS NULL) OR ([UFTransportaNFeC"& _ 
                "ab] = @Original_UFTransportaNFeCab)) AND ((@IsNull_PlacaVeicNFeCab = 1 AND [Plac"& _ 
                "aVeicNFeCab] IS NULL) OR ([PlacaVeicNFeCab] = @Original_PlacaVeicNFeCab)) AND (("& _ 
                "@IsNull_UFVeicNFeCab = 1 AND [UFVeicNFeCab] IS NULL) OR ([UFVeicNFeCab] = @Origi"& _ 
                "nal_UFVeicNFeCab)) AND ((@IsNull_RNTCVeicNFeCab = 1 AND [RNTCVeicNFeCab] IS NULL"& _ 
                ") OR ([RNTCVeicNFeCab] = @Original_RNTCVeicNFeCab)) AND ((@IsNull_qVolumesVolNFe"& _ 
                "Cab = 1 AND [qVolumesVolNFeCab] IS NULL) OR ([qVolumesVolNFeCab] = @Original_qVo"& _ 
                "lumesVolNFeCab)) AND ((@IsNull_EspecieVolNFeCab = 1 AND [EspecieVolNFeCab] IS NUL"& _ 
                "L) OR ([EspecieVolNFeCab] = @Original_EspecieVolNFeCab)) AND ((@IsNull_MarcaVolNF"& _ 
                "eCab = 1 AND [MarcaVolNFeCab] IS NULL) OR ([MarcaVolNFeCab] = @Original_MarcaVol"& _ 
                "NFeCab)) AND ((@IsNull_nVolumesVolNFeCab = 1 AND [nVolumesVolNFeCab] IS NULL) OR"& _ 
                " ([nVolumesVolNFeCab] = @Original_nVolumesVolNFeCab)) AND ((@IsNull_PesoLiqVolNF"& _ 
                "eCab = 1 AND [PesoLiqVolNFeCab] IS NULL) OR ([PesoLiqVolNFeCab] = @Original_Peso"& _ 
                "LiqVolNFeCab)) AND ((@IsNull_PesoBrutoVolNFeCab = 1 AND [PesoBrutoVolNFeCab] IS "& _ 
                "NULL) OR ([PesoBrutoVolNFeCab] = @Original_PesoBrutoVolNFeCab)) AND ((@IsNull_In"& _ 
                "fComplementarNFeCab = 1 AND [InfComplementarNFeCab] IS NULL) OR ([InfComplementa"& _ 
                "rNFeCab] = @Original_InfComplementarNFeCab)) AND ((@IsNull_InfAdicionalFiscal = "& _ 
                "1 AND [InfAdicionalFiscal] IS NULL) OR ([InfAdicionalFiscal] = @Original_InfAdic"& _ 
                "ionalFiscal)) AND ((@IsNull_PendenteNFeCab = 1 AND [PendenteNFeCab] IS NULL) OR "& _ 
                "([PendenteNFeCab] = @Original_PendenteNFeCab)) AND ((@IsNull_SemRetornoNFeCab = "& _ 
                "1 AND [SemRetornoNFeCab] IS NULL) OR ([SemRetornoNFeCab] = @Original_SemRetornoN"& _ 
                "FeCab)) AND ((@IsNull_AutorizadaNFeCab = 1 AND [AutorizadaNFeCab] IS NULL) OR (["& _ 
                "AutorizadaNFeCab] = @Original_AutorizadaNFeCab)) AND ((@IsNull_DenegadaNFeCab = "& _ 
                "1 AND [DenegadaNFeCab] IS NULL) OR ([DenegadaNFeCab] = @Original_DenegadaNFeCab)"& _ 
                ") AND ((@IsNull_RejeitadaNFeCab = 1 AND [RejeitadaNFeCab] IS NULL) OR ([Rejeitada"& _ 
                "NFeCab] = @Original_RejeitadaNFeCab)) AND ((@IsNull_CanceladaNFeCab = 1 AND [Can"& _ 
                "celadaNFeCab] IS NULL) OR ([CanceladaNFeCab] = @Original_CanceladaNFeCab)) AND (("& _ 
                "@IsNull_InultilizadaNFeCab = 1 AND [InultilizadaNFeCab] IS NULL) OR ([Inultilizad"& _ 
                "aNFeCab] = @Original_InultilizadaNFeCab)) AND ((@IsNull_DataCanceladaNFeCab = 1 "& _ 
                "AND [DataCanceladaNFeCab] IS NULL) OR ([DataCanceladaNFeCab] = @Original_DataCan"& _ 
                "celadaNFeCab)) AND ((@IsNull_ControleEmitNFeCab = 1 AND [ControleEmitNFeCab] IS "& _ 
                "NULL) OR ([ControleEmitNFeCab] = @Original_ControleEmitNFeCab)) AND ((@IsNull_No"& _ 
                "meEmitNFeCab = 1 AND [NomeEmitNFeCab] IS NULL) OR ([NomeEmitNFeCab] = @Original_"& _ 
                "NomeEmitNFeCab)) AND ((@IsNull_InscricaoEstadualCadDest = 1 AND [InscricaoEstadua"& _ 
                "lCadDest] IS NULL) OR ([InscricaoEstadualCadDest] = @Original_InscricaoEstadualC"& _ 
                "adDest)) AND ((@IsNull_IdEmpresaCabNFe = 1 AND [IdEmpresaCabNFe] IS NULL) OR (["& _ 
                "IdEmpresaCabNFe] = @Original_IdEmpresaCabNFe)) AND ((@IsNull_InscEstadualTranspo"& _ 
                "rtaNFeCab = 1 AND [InscEstadualTransportaNFeCab] IS NULL) OR ([InscEstadualTrans"& _ 
                "portaNFeCab] = @Original_InscEstadualTransportaNFeCab)) AND ((@IsNull_SerieNFeCa"& _ 
                "b = 1 AND [SerieNFeCab] IS NULL) OR ([SerieNFeCab] = @Original_SerieNFeCab)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ControleNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControleNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_InfNFeVersaoNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfNFeVersaoNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InfNFeVersaoNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfNFeVersaoNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IdNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IdNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CodUfNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodUfNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodUfNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodUfNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CodNfNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodNfNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodNfNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodNfNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_NatOperacNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NatOperacNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NatOperacNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NatOperacNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IndicadorPagNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IndicadorPagNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IndicadorPagNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IndicadorPagNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ModNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ModNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_NumeroNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumeroNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumeroNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumeroNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DhEmissaoNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DhEmissaoNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DhEmissaoNFeCab", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DhEmissaoNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DhSaidaEntNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DhSaidaEntNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DhSaidaEntNFeCab", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DhSaidaEntNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TpNFNfeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TpNFNfeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TpNFNfeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TpNFNfeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IdDestNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdDestNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IdDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdDestNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CodMunFGNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodMunFGNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodMunFGNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodMunFGNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TipoImpressNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoImpressNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoImpressNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoImpressNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TipoEmissaoNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoEmissaoNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoEmissaoNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoEmissaoNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CDVerificadorNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CDVerificadorNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CDVerificadorNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CDVerificadorNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TipoAmbienteNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoAmbienteNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoAmbienteNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoAmbienteNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_FinalidadeNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FinalidadeNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FinalidadeNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FinalidadeNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IndConsFinalNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IndConsFinalNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IndConsFinalNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IndConsFinalNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IndPresencaNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IndPresencaNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IndPresencaNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IndPresencaNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ProcEmissaoNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProcEmissaoNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProcEmissaoNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProcEmissaoNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_VersaoProcNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VersaoProcNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VersaoProcNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VersaoProcNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ReferenciaNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReferenciaNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ReferenciaNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReferenciaNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CNPJDestNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CNPJDestNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CNPJDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CNPJDestNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_NomeDestNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NomeDestNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NomeDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NomeDestNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LogradouroDestNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LogradouroDestNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LogradouroDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LogradouroDestNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_NumeroDestNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumeroDestNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumeroDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumeroDestNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ComplementoDestNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComplementoDestNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ComplementoDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComplementoDestNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_BairroDestNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BairroDestNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BairroDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BairroDestNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CodMunDestNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodMunDestNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodMunDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodMunDestNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MunicipioDestNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MunicipioDestNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MunicipioDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MunicipioDestNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_UFDestNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UFDestNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UFDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UFDestNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CepDestNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CepDestNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CepDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CepDestNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CodPaisDestNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodPaisDestNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodPaisDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodPaisDestNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_NomePaisDestNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NomePaisDestNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NomePaisDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NomePaisDestNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_FoneDestNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FoneDestNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FoneDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FoneDestNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IndInscEstadualDestNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IndInscEstadualDestNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IndInscEstadualDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IndInscEstadualDestNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_InscricaoEstadualSufDestNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InscricaoEstadualSufDestNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InscricaoEstadualSufDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InscricaoEstadualSufDestNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_EmailDestNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmailDestNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EmailDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmailDestNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_vBaseCalcNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vBaseCalcNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_vBaseCalcNFeCab", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vBaseCalcNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_vICMSNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vICMSNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_vICMSNFeCab", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vICMSNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_vICMSDesonNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vICMSDesonNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_vICMSDesonNFeCab", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vICMSDesonNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_vBCSTNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vBCSTNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_vBCSTNFeCab", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vBCSTNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_vSubsTribNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vSubsTribNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_vSubsTribNFeCab", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vSubsTribNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_vProdutosNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vProdutosNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_vProdutosNFeCab", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vProdutosNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_vFreteNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vFreteNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_vFreteNFeCab", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vFreteNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_vSeguroNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vSeguroNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_vSeguroNFeCab", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vSeguroNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_vDescontoNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vDescontoNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_vDescontoNFeCab", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vDescontoNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_vIINFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vIINFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_vIINFeCab", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vIINFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_vIPINFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vIPINFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_vIPINFeCab", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vIPINFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_vPISNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vPISNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_vPISNFeCab", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vPISNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_vConfinsNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vConfinsNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_vConfinsNFeCab", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vConfinsNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_vOutroNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vOutroNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_vOutroNFeCab", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vOutroNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_vNotaFiscalNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vNotaFiscalNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_vNotaFiscalNFeCab", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vNotaFiscalNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_vTotalTributosNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vTotalTributosNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_vTotalTributosNFeCab", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vTotalTributosNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ModFreteTranspNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModFreteTranspNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ModFreteTranspNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModFreteTranspNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CnpjTransportaNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CnpjTransportaNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CnpjTransportaNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CnpjTransportaNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_NomeTransportaNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NomeTransportaNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NomeTransportaNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NomeTransportaNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_EnderecoTransportaNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnderecoTransportaNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EnderecoTransportaNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnderecoTransportaNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MunicipioTransportaNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MunicipioTransportaNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MunicipioTransportaNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MunicipioTransportaNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_UFTransportaNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UFTransportaNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UFTransportaNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UFTransportaNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PlacaVeicNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PlacaVeicNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PlacaVeicNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PlacaVeicNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_UFVeicNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UFVeicNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UFVeicNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UFVeicNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RNTCVeicNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RNTCVeicNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RNTCVeicNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RNTCVeicNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_qVolumesVolNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qVolumesVolNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_qVolumesVolNFeCab", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qVolumesVolNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_EspecieVolNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EspecieVolNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EspecieVolNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EspecieVolNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MarcaVolNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MarcaVolNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MarcaVolNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MarcaVolNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_nVolumesVolNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nVolumesVolNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_nVolumesVolNFeCab", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nVolumesVolNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PesoLiqVolNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PesoLiqVolNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PesoLiqVolNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PesoLiqVolNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PesoBrutoVolNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PesoBrutoVolNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PesoBrutoVolNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PesoBrutoVolNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_InfComplementarNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfComplementarNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InfComplementarNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfComplementarNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_InfAdicionalFiscal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfAdicionalFiscal", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InfAdicionalFiscal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfAdicionalFiscal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PendenteNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PendenteNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PendenteNFeCab", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PendenteNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SemRetornoNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SemRetornoNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SemRetornoNFeCab", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SemRetornoNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AutorizadaNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AutorizadaNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AutorizadaNFeCab", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AutorizadaNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DenegadaNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DenegadaNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DenegadaNFeCab", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DenegadaNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RejeitadaNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RejeitadaNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RejeitadaNFeCab", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RejeitadaNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CanceladaNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CanceladaNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CanceladaNFeCab", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CanceladaNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_InultilizadaNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InultilizadaNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InultilizadaNFeCab", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InultilizadaNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DataCanceladaNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DataCanceladaNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DataCanceladaNFeCab", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DataCanceladaNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ControleEmitNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControleEmitNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ControleEmitNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControleEmitNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_NomeEmitNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NomeEmitNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NomeEmitNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NomeEmitNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_InscricaoEstadualCadDest", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InscricaoEstadualCadDest", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InscricaoEstadualCadDest", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InscricaoEstadualCadDest", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IdEmpresaCabNFe", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdEmpresaCabNFe", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IdEmpresaCabNFe", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdEmpresaCabNFe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_InscEstadualTransportaNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InscEstadualTransportaNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InscEstadualTransportaNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InscEstadualTransportaNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SerieNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieNFeCab", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SerieNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Cabecalho_NFe] ([InfNFeVersaoNFeCab], [IdNFeCab], [CodUfNFeCab], [Cod"& _ 
                "NfNFeCab], [NatOperacNFeCab], [IndicadorPagNFeCab], [ModNFeCab], [NumeroNFeCab]"& _ 
                ", [DhEmissaoNFeCab], [DhSaidaEntNFeCab], [TpNFNfeCab], [IdDestNFeCab], [CodMunFG"& _ 
                "NFeCab], [TipoImpressNFeCab], [TipoEmissaoNFeCab], [CDVerificadorNFeCab], [TipoA"& _ 
                "mbienteNFeCab], [FinalidadeNFeCab], [IndConsFinalNFeCab], [IndPresencaNFeCab], ["& _ 
                "ProcEmissaoNFeCab], [VersaoProcNFeCab], [ReferenciaNFeCab], [CNPJDestNFeCab], [N"& _ 
                "omeDestNFeCab], [LogradouroDestNFeCab], [NumeroDestNFeCab], [ComplementoDestNFe"& _ 
                "Cab], [BairroDestNFeCab], [CodMunDestNFeCab], [MunicipioDestNFeCab], [UFDestNFeC"& _ 
                "ab], [CepDestNFeCab], [CodPaisDestNFeCab], [NomePaisDestNFeCab], [FoneDestNFeCab"& _ 
                "], [IndInscEstadualDestNFeCab], [InscricaoEstadualSufDestNFeCab], [EmailDestNFeC"& _ 
                "ab], [vBaseCalcNFeCab], [vICMSNFeCab], [vICMSDesonNFeCab], [vBCSTNFeCab], [vSubs"& _ 
                "TribNFeCab], [vProdutosNFeCab], [vFreteNFeCab], [vSeguroNFeCab], [vDescontoNFeCa"& _ 
                "b], [vIINFeCab], [vIPINFeCab], [vPISNFeCab], [vConfinsNFeCab], [vOutroNFeCab], ["& _ 
                "vNotaFiscalNFeCab], [vTotalTributosNFeCab], [ModFreteTranspNFeCab], [CnpjTranspo"& _ 
                "rtaNFeCab], [NomeTransportaNFeCab], [EnderecoTransportaNFeCab], [MunicipioTransp"& _ 
                "ortaNFeCab], [UFTransportaNFeCab], [PlacaVeicNFeCab], [UFVeicNFeCab], [RNTCVeicN"& _ 
                "FeCab], [qVolumesVolNFeCab], [EspecieVolNFeCab], [MarcaVolNFeCab], [nVolumesVolN"& _ 
                "FeCab], [PesoLiqVolNFeCab], [PesoBrutoVolNFeCab], [InfComplementarNFeCab], [InfAd"& _ 
                "icionalFiscal], [PendenteNFeCab], [SemRetornoNFeCab], [AutorizadaNFeCab], [Denega"& _ 
                "daNFeCab], [RejeitadaNFeCab], [CanceladaNFeCab], [InultilizadaNFeCab], [DataCanc"& _ 
                "eladaNFeCab], [ControleEmitNFeCab], [NomeEmitNFeCab], [CodBarraChaveAcesso], [In"& _ 
                "scricaoEstadualCadDest], [IdEmpresaCabNFe], [InscEstadualTransportaNFeCab], [Seri"& _ 
                "eNFeCab]) VALUES (@InfNFeVersaoNFeCab, @IdNFeCab, @CodUfNFeCab, @CodNfNFeCab, @Na"& _ 
                "tOperacNFeCab, @IndicadorPagNFeCab, @ModNFeCab, @NumeroNFeCab, @DhEmissaoNFeCab,"& _ 
                " @DhSaidaEntNFeCab, @TpNFNfeCab, @IdDestNFeCab, @CodMunFGNFeCab, @TipoImpressNFe"& _ 
                "Cab, @TipoEmissaoNFeCab, @CDVerificadorNFeCab, @TipoAmbienteNFeCab, @FinalidadeNF"& _ 
                "eCab, @IndConsFinalNFeCab, @IndPresencaNFeCab, @ProcEmissaoNFeCab, @VersaoProcNFe"& _ 
                "Cab, @ReferenciaNFeCab, @CNPJDestNFeCab, @NomeDestNFeCab, @LogradouroDestNFeCab,"& _ 
                " @NumeroDestNFeCab, @ComplementoDestNFeCab, @BairroDestNFeCab, @CodMunDestNFeCab"& _ 
                ", @MunicipioDestNFeCab, @UFDestNFeCab, @CepDestNFeCab, @CodPaisDestNFeCab, @NomeP"& _ 
                "aisDestNFeCab, @FoneDestNFeCab, @IndInscEstadualDestNFeCab, @InscricaoEstadualSuf"& _ 
                "DestNFeCab, @EmailDestNFeCab, @vBaseCalcNFeCab, @vICMSNFeCab, @vICMSDesonNFeCab,"& _ 
                " @vBCSTNFeCab, @vSubsTribNFeCab, @vProdutosNFeCab, @vFreteNFeCab, @vSeguroNFeCab,"& _ 
                " @vDescontoNFeCab, @vIINFeCab, @vIPINFeCab, @vPISNFeCab, @vConfinsNFeCab, @vOutro"& _ 
                "NFeCab, @vNotaFiscalNFeCab, @vTotalTributosNFeCab, @ModFreteTranspNFeCab, @CnpjTr"& _ 
                "ansportaNFeCab, @NomeTransportaNFeCab, @EnderecoTransportaNFeCab, @MunicipioTran"& _ 
                "sportaNFeCab, @UFTransportaNFeCab, @PlacaVeicNFeCab, @UFVeicNFeCab, @RNTCVeicNFe"& _ 
                "Cab, @qVolumesVolNFeCab, @EspecieVolNFeCab, @MarcaVolNFeCab, @nVolumesVolNFeCab, "& _ 
                "@PesoLiqVolNFeCab, @PesoBrutoVolNFeCab, @InfComplementarNFeCab, @InfAdicionalFis"& _ 
                "cal, @PendenteNFeCab, @SemRetornoNFeCab, @AutorizadaNFeCab, @DenegadaNFeCab, @Rej"& _ 
                "eitadaNFeCab, @CanceladaNFeCab, @InultilizadaNFeCab, @DataCanceladaNFeCab, @Contr"& _ 
                "oleEmitNFeCab, @NomeEmitNFeCab, @CodBarraChaveAcesso, @InscricaoEstadualCadDest, "& _ 
                "@IdEmpresaCabNFe, @InscEstadualTransportaNFeCab, @SerieNFeCab);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Con"& _ 
                "troleNFeCab, InfNFeVersaoNFeCab, IdNFeCab, CodUfNFeCab, CodNfNFeCab, NatOperacN"& _ 
                "FeCab, IndicadorPagNFeCab, ModNFeCab, NumeroNFeCab, DhEmissaoNFeCab, DhSaidaEntN"& _ 
                "FeCab, TpNFNfeCab, IdDestNFeCab, CodMunFGNFeCab, TipoImpressNFeCab, TipoEmissaoN"& _ 
                "FeCab, CDVerificadorNFeCab, TipoAmbienteNFeCab, FinalidadeNFeCab, IndConsFinalNF"& _ 
                "eCab, IndPresencaNFeCab, ProcEmissaoNFeCab, VersaoProcNFeCab, ReferenciaNFeCab, "& _ 
                "CNPJDestNFeCab, NomeDestNFeCab, LogradouroDestNFeCab, NumeroDestNFeCab, Compleme"& _ 
                "ntoDestNFeCab, BairroDestNFeCab, CodMunDestNFeCab, MunicipioDestNFeCab, UFDestNF"& _ 
                "eCab, CepDestNFeCab, CodPaisDestNFeCab, NomePaisDestNFeCab, FoneDestNFeCab, IndI"& _ 
                "nscEstadualDestNFeCab, InscricaoEstadualSufDestNFeCab, EmailDestNFeCab, vBaseCal"& _ 
                "cNFeCab, vICMSNFeCab, vICMSDesonNFeCab, vBCSTNFeCab, vSubsTribNFeCab, vProdutosN"& _ 
                "FeCab, vFreteNFeCab, vSeguroNFeCab, vDescontoNFeCab, vIINFeCab, vIPINFeCab, vPIS"& _ 
                "NFeCab, vConfinsNFeCab, vOutroNFeCab, vNotaFiscalNFeCab, vTotalTributosNFeCab, M"& _ 
                "odFreteTranspNFeCab, CnpjTransportaNFeCab, NomeTransportaNFeCab, EnderecoTranspo"& _ 
                "rtaNFeCab, MunicipioTransportaNFeCab, UFTransportaNFeCab, PlacaVeicNFeCab, UFVei"& _ 
                "cNFeCab, RNTCVeicNFeCab, qVolumesVolNFeCab, EspecieVolNFeCab, MarcaVolNFeCab, nV"& _ 
                "olumesVolNFeCab, PesoLiqVolNFeCab, PesoBrutoVolNFeCab, InfComplementarNFeCab, Inf"& _ 
                "AdicionalFiscal, PendenteNFeCab, SemRetornoNFeCab, AutorizadaNFeCab, DenegadaNFeC"& _ 
                "ab, RejeitadaNFeCab, CanceladaNFeCab, InultilizadaNFeCab, DataCanceladaNFeCab, C"& _ 
                "ontroleEmitNFeCab, NomeEmitNFeCab, CodBarraChaveAcesso, InscricaoEstadualCadDest,"& _ 
                " IdEmpresaCabNFe, InscEstadualTransportaNFeCab, SerieNFeCab FROM Cabecalho_NFe WH"& _ 
                "ERE (ControleNFeCab = SCOPE_IDENTITY()) ORDER BY ControleNFeCab DESC"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfNFeVersaoNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfNFeVersaoNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IdNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodUfNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodUfNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodNfNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodNfNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NatOperacNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NatOperacNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IndicadorPagNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IndicadorPagNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumeroNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DhEmissaoNFeCab", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DhEmissaoNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DhSaidaEntNFeCab", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DhSaidaEntNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TpNFNfeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TpNFNfeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IdDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodMunFGNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodMunFGNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoImpressNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoImpressNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoEmissaoNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoEmissaoNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CDVerificadorNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CDVerificadorNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoAmbienteNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoAmbienteNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FinalidadeNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FinalidadeNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IndConsFinalNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IndConsFinalNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IndPresencaNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IndPresencaNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProcEmissaoNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProcEmissaoNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VersaoProcNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VersaoProcNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReferenciaNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReferenciaNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CNPJDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CNPJDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NomeDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NomeDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LogradouroDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LogradouroDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumeroDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ComplementoDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComplementoDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BairroDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BairroDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodMunDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodMunDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MunicipioDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MunicipioDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UFDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UFDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CepDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CepDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodPaisDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodPaisDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NomePaisDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NomePaisDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FoneDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FoneDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IndInscEstadualDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IndInscEstadualDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InscricaoEstadualSufDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InscricaoEstadualSufDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmailDestNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmailDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vBaseCalcNFeCab", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vBaseCalcNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vICMSNFeCab", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vICMSNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vICMSDesonNFeCab", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vICMSDesonNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vBCSTNFeCab", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vBCSTNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vSubsTribNFeCab", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vSubsTribNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vProdutosNFeCab", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vProdutosNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vFreteNFeCab", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vFreteNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vSeguroNFeCab", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vSeguroNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vDescontoNFeCab", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vDescontoNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vIINFeCab", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vIINFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vIPINFeCab", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vIPINFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vPISNFeCab", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vPISNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vConfinsNFeCab", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vConfinsNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vOutroNFeCab", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vOutroNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vNotaFiscalNFeCab", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vNotaFiscalNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vTotalTributosNFeCab", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vTotalTributosNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModFreteTranspNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModFreteTranspNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CnpjTransportaNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CnpjTransportaNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NomeTransportaNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NomeTransportaNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EnderecoTransportaNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnderecoTransportaNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MunicipioTransportaNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MunicipioTransportaNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UFTransportaNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UFTransportaNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PlacaVeicNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PlacaVeicNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UFVeicNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UFVeicNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RNTCVeicNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RNTCVeicNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qVolumesVolNFeCab", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qVolumesVolNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EspecieVolNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EspecieVolNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MarcaVolNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MarcaVolNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nVolumesVolNFeCab", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nVolumesVolNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PesoLiqVolNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PesoLiqVolNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PesoBrutoVolNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PesoBrutoVolNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfComplementarNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfComplementarNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfAdicionalFiscal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfAdicionalFiscal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PendenteNFeCab", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PendenteNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SemRetornoNFeCab", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SemRetornoNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AutorizadaNFeCab", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AutorizadaNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DenegadaNFeCab", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DenegadaNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RejeitadaNFeCab", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RejeitadaNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CanceladaNFeCab", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CanceladaNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InultilizadaNFeCab", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InultilizadaNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataCanceladaNFeCab", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DataCanceladaNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ControleEmitNFeCab", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControleEmitNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NomeEmitNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NomeEmitNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodBarraChaveAcesso", Global.System.Data.SqlDbType.Image, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodBarraChaveAcesso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InscricaoEstadualCadDest", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InscricaoEstadualCadDest", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IdEmpresaCabNFe", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdEmpresaCabNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InscEstadualTransportaNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InscEstadualTransportaNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SerieNFeCab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE       Cabecalho_NFe"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                InfNFeV"& _ 
                "ersaoNFeCab = @InfNFeVersaoNFeCab, IdNFeCab = @IdNFeCab, CodUfNFeCab = @CodUfNFe"& _ 
                "Cab, CodNfNFeCab = @CodNfNFeCab, NatOperacNFeCab = @NatOperacNFeCab, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "         IndicadorPagNFeCab = @IndicadorPagNFeCab, ModNFeCab = @ModNFeCab, Numer"& _ 
                "oNFeCab = @NumeroNFeCab, DhEmissaoNFeCab = @DhEmissaoNFeCab, DhSaidaEntNFeCab = "& _ 
                "@DhSaidaEntNFeCab, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         TpNFNfeCab = @TpNFNfeCab, IdDestNFeCab = @IdDestN"& _ 
                "FeCab, CodMunFGNFeCab = @CodMunFGNFeCab, TipoImpressNFeCab = @TipoImpressNFeCab,"& _ 
                " TipoEmissaoNFeCab = @TipoEmissaoNFeCab, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         CDVerificadorNFeCab"& _ 
                " = @CDVerificadorNFeCab, TipoAmbienteNFeCab = @TipoAmbienteNFeCab, FinalidadeNFe"& _ 
                "Cab = @FinalidadeNFeCab, IndConsFinalNFeCab = @IndConsFinalNFeCab, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "         IndPresencaNFeCab = @IndPresencaNFeCab, ProcEmissaoNFeCab = @ProcEmissao"& _ 
                "NFeCab, VersaoProcNFeCab = @VersaoProcNFeCab, ReferenciaNFeCab = @ReferenciaNFeC"& _ 
                "ab, CNPJDestNFeCab = @CNPJDestNFeCab, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         NomeDestNFeCab = @NomeDestNF"& _ 
                "eCab, LogradouroDestNFeCab = @LogradouroDestNFeCab, NumeroDestNFeCab = @NumeroDe"& _ 
                "stNFeCab, ComplementoDestNFeCab = @ComplementoDestNFeCab, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "BairroDestNFeCab = @BairroDestNFeCab, CodMunDestNFeCab = @CodMunDestNFeCab, Muni"& _ 
                "cipioDestNFeCab = @MunicipioDestNFeCab, UFDestNFeCab = @UFDestNFeCab, CepDestNFe"& _ 
                "Cab = @CepDestNFeCab, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         CodPaisDestNFeCab = @CodPaisDestNFeCab, No"& _ 
                "mePaisDestNFeCab = @NomePaisDestNFeCab, FoneDestNFeCab = @FoneDestNFeCab, IndInsc"& _ 
                "EstadualDestNFeCab = @IndInscEstadualDestNFeCab, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         InscricaoEstadualS"& _ 
                "ufDestNFeCab = @InscricaoEstadualSufDestNFeCab, EmailDestNFeCab = @EmailDestNFeC"& _ 
                "ab, vBaseCalcNFeCab = @vBaseCalcNFeCab, vICMSNFeCab = @vICMSNFeCab, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         vICMS"& _ 
                "DesonNFeCab = @vICMSDesonNFeCab, vBCSTNFeCab = @vBCSTNFeCab, vSubsTribNFeCab = @v"& _ 
                "SubsTribNFeCab, vProdutosNFeCab = @vProdutosNFeCab, vFreteNFeCab = @vFreteNFeCab,"& _ 
                " "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         vSeguroNFeCab = @vSeguroNFeCab, vDescontoNFeCab = @vDescont"& _ 
                "oNFeCab, vIINFeCab = @vIINFeCab, vIPINFeCab = @vIPINFeCab, vPISNFeCab = @vPISNFeC"& _ 
                "ab, vConfinsNFeCab = @vConfinsNFeCab, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         vOutroNFeCab = @vOutroNFeCab, v"& _ 
                "NotaFiscalNFeCab = @vNotaFiscalNFeCab, vTotalTributosNFeCab = @vTotalTributosNFeC"& _ 
                "ab, ModFreteTranspNFeCab = @ModFreteTranspNFeCab, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         CnpjTransportaNF"& _ 
                "eCab = @CnpjTransportaNFeCab, NomeTransportaNFeCab = @NomeTransportaNFeCab, Ender"& _ 
                "ecoTransportaNFeCab = @EnderecoTransportaNFeCab, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Municipio"& _ 
                "TransportaNFeCab = @MunicipioTransportaNFeCab, UFTransportaNFeCab = @UFTransporta"& _ 
                "NFeCab, PlacaVeicNFeCab = @PlacaVeicNFeCab, UFVeicNFeCab = @UFVeicNFeCab, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "         RNTCVeicNFeCab = @RNTCVeicNFeCab, qVolumesVolNFeCab = @qVolumesVolNFeCab,"& _ 
                " EspecieVolNFeCab = @EspecieVolNFeCab, MarcaVolNFeCab = @MarcaVolNFeCab, nVolumes"& _ 
                "VolNFeCab = @nVolumesVolNFeCab, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         PesoLiqVolNFeCab = @PesoLiqVolNFeCab, P"& _ 
                "esoBrutoVolNFeCab = @PesoBrutoVolNFeCab, InfComplementarNFeCab = @InfComplementar"& _ 
                "NFeCab, InfAdicionalFiscal = @InfAdicionalFiscal, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         PendenteNFeCab = @Pen"& _ 
                "denteNFeCab, SemRetornoNFeCab = @SemRetornoNFeCab, AutorizadaNFeCab = @Autorizada"& _ 
                "NFeCab, DenegadaNFeCab = @DenegadaNFeCab, RejeitadaNFeCab = @RejeitadaNFeCab, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&""& _ 
                "                         CanceladaNFeCab = @CanceladaNFeCab, InultilizadaNFeCab "& _ 
                "= @InultilizadaNFeCab, DataCanceladaNFeCab = @DataCanceladaNFeCab, ControleEmitN"& _ 
                "FeCab = @ControleEmitNFeCab, NomeEmitNFeCab = @NomeEmitNFeCab,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                          C"& _ 
                "odBarraChaveAcesso = @CodBarraChaveAcesso, InscricaoEstadualCadDest = @InscricaoE"& _ 
                "stadualCadDest, IdEmpresaCabNFe = @IdEmpresaCabNFe, InscEstadualTransportaNFeCab "& _ 
                "= @InscEstadualTransportaNFeCab, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         SerieNFeCab = @SerieNFeCab"& _ 
                ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (ControleNFeCab = @Original_ControleNFeCab); "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Controle"& _ 
                "NFeCab, InfNFeVersaoNFeCab, IdNFeCab, CodUfNFeCab, CodNfNFeCab, NatOperacNFeCab, "& _ 
                "IndicadorPagNFeCab, ModNFeCab, NumeroNFeCab, DhEmissaoNFeCab, DhSaidaEntNFeCab, T"& _ 
                "pNFNfeCab, IdDestNFeCab, CodMunFGNFeCab, TipoImpressNFeCab, TipoEmissaoNFeCab, C"& _ 
                "DVerificadorNFeCab, TipoAmbienteNFeCab, FinalidadeNFeCab, IndConsFinalNFeCab, Ind"& _ 
                "PresencaNFeCab, ProcEmissaoNFeCab, VersaoProcNFeCab, ReferenciaNFeCab, CNPJDestN"& _ 
                "FeCab, NomeDestNFeCab, LogradouroDestNFeCab, NumeroDestNFeCab, ComplementoDestNF"& _ 
                "eCab, BairroDestNFeCab, CodMunDestNFeCab, MunicipioDestNFeCab, UFDestNFeCab, Cep"& _ 
                "DestNFeCab, CodPaisDestNFeCab, NomePaisDestNFeCab, FoneDestNFeCab, IndInscEstadua"& _ 
                "lDestNFeCab, InscricaoEstadualSufDestNFeCab, EmailDestNFeCab, vBaseCalcNFeCab, vI"& _ 
                "CMSNFeCab, vICMSDesonNFeCab, vBCSTNFeCab, vSubsTribNFeCab, vProdutosNFeCab, vFret"& _ 
                "eNFeCab, vSeguroNFeCab, vDescontoNFeCab, vIINFeCab, vIPINFeCab, vPISNFeCab, vConf"& _ 
                "insNFeCab, vOutroNFeCab, vNotaFiscalNFeCab, vTotalTributosNFeCab, ModFreteTranspN"& _ 
                "FeCab, CnpjTransportaNFeCab, NomeTransportaNFeCab, EnderecoTransportaNFeCab, Muni"& _ 
                "cipioTransportaNFeCab, UFTransportaNFeCab, PlacaVeicNFeCab, UFVeicNFeCab, RNTCVei"& _ 
                "cNFeCab, qVolumesVolNFeCab, EspecieVolNFeCab, MarcaVolNFeCab, nVolumesVolNFeCab, "& _ 
                "PesoLiqVolNFeCab, PesoBrutoVolNFeCab, InfComplementarNFeCab, InfAdicionalFiscal, "& _ 
                "PendenteNFeCab, SemRetornoNFeCab, AutorizadaNFeCab, DenegadaNFeCab, RejeitadaNFeC"& _ 
                "ab, CanceladaNFeCab, InultilizadaNFeCab, DataCanceladaNFeCab, ControleEmitNFeCab,"& _ 
                " NomeEmitNFeCab, CodBarraChaveAcesso, InscricaoEstadualCadDest, IdEmpresaCabNFe, "& _ 
                "InscEstadualTransportaNFeCab, SerieNFeCab FROM Cabecalho_NFe WHERE (ControleNFeC"& _ 
                "ab = @ControleNFeCab) ORDER BY ControleNFeCab DESC"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfNFeVersaoNFeCab", Global.System.Data.SqlDbType.VarChar, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "InfNFeVersaoNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IdNFeCab", Global.System.Data.SqlDbType.VarChar, 47, Global.System.Data.ParameterDirection.Input, 0, 0, "IdNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodUfNFeCab", Global.System.Data.SqlDbType.VarChar, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "CodUfNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodNfNFeCab", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "CodNfNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NatOperacNFeCab", Global.System.Data.SqlDbType.VarChar, 500, Global.System.Data.ParameterDirection.Input, 0, 0, "NatOperacNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IndicadorPagNFeCab", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "IndicadorPagNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModNFeCab", Global.System.Data.SqlDbType.VarChar, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "ModNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroNFeCab", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "NumeroNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DhEmissaoNFeCab", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DhEmissaoNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DhSaidaEntNFeCab", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DhSaidaEntNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TpNFNfeCab", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "TpNFNfeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IdDestNFeCab", Global.System.Data.SqlDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "IdDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodMunFGNFeCab", Global.System.Data.SqlDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "CodMunFGNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoImpressNFeCab", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoImpressNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoEmissaoNFeCab", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoEmissaoNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CDVerificadorNFeCab", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CDVerificadorNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoAmbienteNFeCab", Global.System.Data.SqlDbType.VarChar, 30, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoAmbienteNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FinalidadeNFeCab", Global.System.Data.SqlDbType.VarChar, 60, Global.System.Data.ParameterDirection.Input, 0, 0, "FinalidadeNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IndConsFinalNFeCab", Global.System.Data.SqlDbType.VarChar, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "IndConsFinalNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IndPresencaNFeCab", Global.System.Data.SqlDbType.VarChar, 60, Global.System.Data.ParameterDirection.Input, 0, 0, "IndPresencaNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProcEmissaoNFeCab", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ProcEmissaoNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VersaoProcNFeCab", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "VersaoProcNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReferenciaNFeCab", Global.System.Data.SqlDbType.VarChar, 44, Global.System.Data.ParameterDirection.Input, 0, 0, "ReferenciaNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CNPJDestNFeCab", Global.System.Data.SqlDbType.VarChar, 18, Global.System.Data.ParameterDirection.Input, 0, 0, "CNPJDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NomeDestNFeCab", Global.System.Data.SqlDbType.VarChar, 500, Global.System.Data.ParameterDirection.Input, 0, 0, "NomeDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LogradouroDestNFeCab", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "LogradouroDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroDestNFeCab", Global.System.Data.SqlDbType.VarChar, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "NumeroDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ComplementoDestNFeCab", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ComplementoDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BairroDestNFeCab", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "BairroDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodMunDestNFeCab", Global.System.Data.SqlDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "CodMunDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MunicipioDestNFeCab", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MunicipioDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UFDestNFeCab", Global.System.Data.SqlDbType.VarChar, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "UFDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CepDestNFeCab", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "CepDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodPaisDestNFeCab", Global.System.Data.SqlDbType.VarChar, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "CodPaisDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NomePaisDestNFeCab", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "NomePaisDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FoneDestNFeCab", Global.System.Data.SqlDbType.VarChar, 12, Global.System.Data.ParameterDirection.Input, 0, 0, "FoneDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IndInscEstadualDestNFeCab", Global.System.Data.SqlDbType.VarChar, 150, Global.System.Data.ParameterDirection.Input, 0, 0, "IndInscEstadualDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InscricaoEstadualSufDestNFeCab", Global.System.Data.SqlDbType.VarChar, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "InscricaoEstadualSufDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmailDestNFeCab", Global.System.Data.SqlDbType.VarChar, 160, Global.System.Data.ParameterDirection.Input, 0, 0, "EmailDestNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vBaseCalcNFeCab", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "vBaseCalcNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vICMSNFeCab", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "vICMSNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vICMSDesonNFeCab", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "vICMSDesonNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vBCSTNFeCab", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "vBCSTNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vSubsTribNFeCab", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "vSubsTribNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vProdutosNFeCab", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "vProdutosNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vFreteNFeCab", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "vFreteNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vSeguroNFeCab", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "vSeguroNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vDescontoNFeCab", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "vDescontoNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vIINFeCab", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "vIINFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vIPINFeCab", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "vIPINFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vPISNFeCab", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "vPISNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vConfinsNFeCab", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "vConfinsNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vOutroNFeCab", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "vOutroNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vNotaFiscalNFeCab", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "vNotaFiscalNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vTotalTributosNFeCab", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "vTotalTributosNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModFreteTranspNFeCab", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "ModFreteTranspNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CnpjTransportaNFeCab", Global.System.Data.SqlDbType.VarChar, 18, Global.System.Data.ParameterDirection.Input, 0, 0, "CnpjTransportaNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NomeTransportaNFeCab", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "NomeTransportaNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EnderecoTransportaNFeCab", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "EnderecoTransportaNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MunicipioTransportaNFeCab", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MunicipioTransportaNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UFTransportaNFeCab", Global.System.Data.SqlDbType.VarChar, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "UFTransportaNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PlacaVeicNFeCab", Global.System.Data.SqlDbType.VarChar, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "PlacaVeicNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UFVeicNFeCab", Global.System.Data.SqlDbType.VarChar, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "UFVeicNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RNTCVeicNFeCab", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "RNTCVeicNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qVolumesVolNFeCab", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "qVolumesVolNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EspecieVolNFeCab", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "EspecieVolNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MarcaVolNFeCab", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MarcaVolNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nVolumesVolNFeCab", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "nVolumesVolNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PesoLiqVolNFeCab", Global.System.Data.SqlDbType.VarChar, 12, Global.System.Data.ParameterDirection.Input, 0, 0, "PesoLiqVolNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PesoBrutoVolNFeCab", Global.System.Data.SqlDbType.VarChar, 12, Global.System.Data.ParameterDirection.Input, 0, 0, "PesoBrutoVolNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfComplementarNFeCab", Global.System.Data.SqlDbType.VarChar, 600, Global.System.Data.ParameterDirection.Input, 0, 0, "InfComplementarNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfAdicionalFiscal", Global.System.Data.SqlDbType.VarChar, 600, Global.System.Data.ParameterDirection.Input, 0, 0, "InfAdicionalFiscal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PendenteNFeCab", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "PendenteNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SemRetornoNFeCab", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "SemRetornoNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AutorizadaNFeCab", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "AutorizadaNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DenegadaNFeCab", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "DenegadaNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RejeitadaNFeCab", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "RejeitadaNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CanceladaNFeCab", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "CanceladaNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InultilizadaNFeCab", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "InultilizadaNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataCanceladaNFeCab", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DataCanceladaNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ControleEmitNFeCab", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ControleEmitNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NomeEmitNFeCab", Global.System.Data.SqlDbType.VarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "NomeEmitNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodBarraChaveAcesso", Global.System.Data.SqlDbType.Image, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "CodBarraChaveAcesso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InscricaoEstadualCadDest", Global.System.Data.SqlDbType.VarChar, 30, Global.System.Data.ParameterDirection.Input, 0, 0, "InscricaoEstadualCadDest", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IdEmpresaCabNFe", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "IdEmpresaCabNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InscEstadualTransportaNFeCab", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "InscEstadualTransportaNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SerieNFeCab", Global.System.Data.SqlDbType.VarChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieNFeCab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ControleNFeCab", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ControleNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ControleNFeCab", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ControleNFeCab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
    End Class
    
End Namespace
