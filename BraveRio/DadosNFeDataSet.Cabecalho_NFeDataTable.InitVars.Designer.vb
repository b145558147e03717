Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Cabecalho_NFeDataTable
        Inherits Global.System.Data.TypedTableBase(Of Cabecalho_NFeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnControleNFeCab = MyBase.Columns("ControleNFeCab")
            Me.columnInfNFeVersaoNFeCab = MyBase.Columns("InfNFeVersaoNFeCab")
            Me.columnIdNFeCab = MyBase.Columns("IdNFeCab")
            Me.columnCodUfNFeCab = MyBase.Columns("CodUfNFeCab")
            Me.columnCodNfNFeCab = MyBase.Columns("CodNfNFeCab")
            Me.columnNatOperacNFeCab = MyBase.Columns("NatOperacNFeCab")
            Me.columnIndicadorPagNFeCab = MyBase.Columns("IndicadorPagNFeCab")
            Me.columnModNFeCab = MyBase.Columns("ModNFeCab")
            Me.columnNumeroNFeCab = MyBase.Columns("NumeroNFeCab")
            Me.columnDhEmissaoNFeCab = MyBase.Columns("DhEmissaoNFeCab")
            Me.columnDhSaidaEntNFeCab = MyBase.Columns("DhSaidaEntNFeCab")
            Me.columnTpNFNfeCab = MyBase.Columns("TpNFNfeCab")
            Me.columnIdDestNFeCab = MyBase.Columns("IdDestNFeCab")
            Me.columnCodMunFGNFeCab = MyBase.Columns("CodMunFGNFeCab")
            Me.columnTipoImpressNFeCab = MyBase.Columns("TipoImpressNFeCab")
            Me.columnTipoEmissaoNFeCab = MyBase.Columns("TipoEmissaoNFeCab")
            Me.columnCDVerificadorNFeCab = MyBase.Columns("CDVerificadorNFeCab")
            Me.columnTipoAmbienteNFeCab = MyBase.Columns("TipoAmbienteNFeCab")
            Me.columnFinalidadeNFeCab = MyBase.Columns("FinalidadeNFeCab")
            Me.columnIndConsFinalNFeCab = MyBase.Columns("IndConsFinalNFeCab")
            Me.columnIndPresencaNFeCab = MyBase.Columns("IndPresencaNFeCab")
            Me.columnProcEmissaoNFeCab = MyBase.Columns("ProcEmissaoNFeCab")
            Me.columnVersaoProcNFeCab = MyBase.Columns("VersaoProcNFeCab")
            Me.columnReferenciaNFeCab = MyBase.Columns("ReferenciaNFeCab")
            Me.columnCNPJDestNFeCab = MyBase.Columns("CNPJDestNFeCab")
            Me.columnNomeDestNFeCab = MyBase.Columns("NomeDestNFeCab")
            Me.columnLogradouroDestNFeCab = MyBase.Columns("LogradouroDestNFeCab")
            Me.columnNumeroDestNFeCab = MyBase.Columns("NumeroDestNFeCab")
            Me.columnComplementoDestNFeCab = MyBase.Columns("ComplementoDestNFeCab")
            Me.columnBairroDestNFeCab = MyBase.Columns("BairroDestNFeCab")
            Me.columnCodMunDestNFeCab = MyBase.Columns("CodMunDestNFeCab")
            Me.columnMunicipioDestNFeCab = MyBase.Columns("MunicipioDestNFeCab")
            Me.columnUFDestNFeCab = MyBase.Columns("UFDestNFeCab")
            Me.columnCepDestNFeCab = MyBase.Columns("CepDestNFeCab")
            Me.columnCodPaisDestNFeCab = MyBase.Columns("CodPaisDestNFeCab")
            Me.columnNomePaisDestNFeCab = MyBase.Columns("NomePaisDestNFeCab")
            Me.columnFoneDestNFeCab = MyBase.Columns("FoneDestNFeCab")
            Me.columnIndInscEstadualDestNFeCab = MyBase.Columns("IndInscEstadualDestNFeCab")
            Me.columnInscricaoEstadualSufDestNFeCab = MyBase.Columns("InscricaoEstadualSufDestNFeCab")
            Me.columnEmailDestNFeCab = MyBase.Columns("EmailDestNFeCab")
            Me.columnvBaseCalcNFeCab = MyBase.Columns("vBaseCalcNFeCab")
            Me.columnvICMSNFeCab = MyBase.Columns("vICMSNFeCab")
            Me.columnvICMSDesonNFeCab = MyBase.Columns("vICMSDesonNFeCab")
            Me.columnvBCSTNFeCab = MyBase.Columns("vBCSTNFeCab")
            Me.columnvSubsTribNFeCab = MyBase.Columns("vSubsTribNFeCab")
            Me.columnvProdutosNFeCab = MyBase.Columns("vProdutosNFeCab")
            Me.columnvFreteNFeCab = MyBase.Columns("vFreteNFeCab")
            Me.columnvSeguroNFeCab = MyBase.Columns("vSeguroNFeCab")
            Me.columnvDescontoNFeCab = MyBase.Columns("vDescontoNFeCab")
            Me.columnvIINFeCab = MyBase.Columns("vIINFeCab")
            Me.columnvIPINFeCab = MyBase.Columns("vIPINFeCab")
            Me.columnvPISNFeCab = MyBase.Columns("vPISNFeCab")
            Me.columnvConfinsNFeCab = MyBase.Columns("vConfinsNFeCab")
            Me.columnvOutroNFeCab = MyBase.Columns("vOutroNFeCab")
            Me.columnvNotaFiscalNFeCab = MyBase.Columns("vNotaFiscalNFeCab")
            Me.columnvTotalTributosNFeCab = MyBase.Columns("vTotalTributosNFeCab")
            Me.columnModFreteTranspNFeCab = MyBase.Columns("ModFreteTranspNFeCab")
            Me.columnCnpjTransportaNFeCab = MyBase.Columns("CnpjTransportaNFeCab")
            Me.columnNomeTransportaNFeCab = MyBase.Columns("NomeTransportaNFeCab")
            Me.columnEnderecoTransportaNFeCab = MyBase.Columns("EnderecoTransportaNFeCab")
            Me.columnMunicipioTransportaNFeCab = MyBase.Columns("MunicipioTransportaNFeCab")
            Me.columnUFTransportaNFeCab = MyBase.Columns("UFTransportaNFeCab")
            Me.columnPlacaVeicNFeCab = MyBase.Columns("PlacaVeicNFeCab")
            Me.columnUFVeicNFeCab = MyBase.Columns("UFVeicNFeCab")
            Me.columnRNTCVeicNFeCab = MyBase.Columns("RNTCVeicNFeCab")
            Me.columnqVolumesVolNFeCab = MyBase.Columns("qVolumesVolNFeCab")
            Me.columnEspecieVolNFeCab = MyBase.Columns("EspecieVolNFeCab")
            Me.columnMarcaVolNFeCab = MyBase.Columns("MarcaVolNFeCab")
            Me.columnnVolumesVolNFeCab = MyBase.Columns("nVolumesVolNFeCab")
            Me.columnPesoLiqVolNFeCab = MyBase.Columns("PesoLiqVolNFeCab")
            Me.columnPesoBrutoVolNFeCab = MyBase.Columns("PesoBrutoVolNFeCab")
            Me.columnInfComplementarNFeCab = MyBase.Columns("InfComplementarNFeCab")
            Me.columnInfAdicionalFiscal = MyBase.Columns("InfAdicionalFiscal")
            Me.columnPendenteNFeCab = MyBase.Columns("PendenteNFeCab")
            Me.columnSemRetornoNFeCab = MyBase.Columns("SemRetornoNFeCab")
            Me.columnAutorizadaNFeCab = MyBase.Columns("AutorizadaNFeCab")
            Me.columnDenegadaNFeCab = MyBase.Columns("DenegadaNFeCab")
            Me.columnRejeitadaNFeCab = MyBase.Columns("RejeitadaNFeCab")
            Me.columnCanceladaNFeCab = MyBase.Columns("CanceladaNFeCab")
            Me.columnInultilizadaNFeCab = MyBase.Columns("InultilizadaNFeCab")
            Me.columnDataCanceladaNFeCab = MyBase.Columns("DataCanceladaNFeCab")
            Me.columnControleEmitNFeCab = MyBase.Columns("ControleEmitNFeCab")
            Me.columnNomeEmitNFeCab = MyBase.Columns("NomeEmitNFeCab")
            Me.columnCodBarraChaveAcesso = MyBase.Columns("CodBarraChaveAcesso")
            Me.columnInscricaoEstadualCadDest = MyBase.Columns("InscricaoEstadualCadDest")
            Me.columnIdEmpresaCabNFe = MyBase.Columns("IdEmpresaCabNFe")
            Me.columnInscEstadualTransportaNFeCab = MyBase.Columns("InscEstadualTransportaNFeCab")
            Me.columnSerieNFeCab = MyBase.Columns("SerieNFeCab")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnControleNFeCab = New Global.System.Data.DataColumn("ControleNFeCab", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControleNFeCab)
            Me.columnInfNFeVersaoNFeCab = New Global.System.Data.DataColumn("InfNFeVersaoNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInfNFeVersaoNFeCab)
            Me.columnIdNFeCab = New Global.System.Data.DataColumn("IdNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdNFeCab)
            Me.columnCodUfNFeCab = New Global.System.Data.DataColumn("CodUfNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodUfNFeCab)
            Me.columnCodNfNFeCab = New Global.System.Data.DataColumn("CodNfNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodNfNFeCab)
            Me.columnNatOperacNFeCab = New Global.System.Data.DataColumn("NatOperacNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNatOperacNFeCab)
            Me.columnIndicadorPagNFeCab = New Global.System.Data.DataColumn("IndicadorPagNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndicadorPagNFeCab)
            Me.columnModNFeCab = New Global.System.Data.DataColumn("ModNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModNFeCab)
            Me.columnNumeroNFeCab = New Global.System.Data.DataColumn("NumeroNFeCab", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroNFeCab)
            Me.columnDhEmissaoNFeCab = New Global.System.Data.DataColumn("DhEmissaoNFeCab", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDhEmissaoNFeCab)
            Me.columnDhSaidaEntNFeCab = New Global.System.Data.DataColumn("DhSaidaEntNFeCab", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDhSaidaEntNFeCab)
            Me.columnTpNFNfeCab = New Global.System.Data.DataColumn("TpNFNfeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTpNFNfeCab)
            Me.columnIdDestNFeCab = New Global.System.Data.DataColumn("IdDestNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdDestNFeCab)
            Me.columnCodMunFGNFeCab = New Global.System.Data.DataColumn("CodMunFGNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodMunFGNFeCab)
            Me.columnTipoImpressNFeCab = New Global.System.Data.DataColumn("TipoImpressNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoImpressNFeCab)
            Me.columnTipoEmissaoNFeCab = New Global.System.Data.DataColumn("TipoEmissaoNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoEmissaoNFeCab)
            Me.columnCDVerificadorNFeCab = New Global.System.Data.DataColumn("CDVerificadorNFeCab", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCDVerificadorNFeCab)
            Me.columnTipoAmbienteNFeCab = New Global.System.Data.DataColumn("TipoAmbienteNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoAmbienteNFeCab)
            Me.columnFinalidadeNFeCab = New Global.System.Data.DataColumn("FinalidadeNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinalidadeNFeCab)
            Me.columnIndConsFinalNFeCab = New Global.System.Data.DataColumn("IndConsFinalNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndConsFinalNFeCab)
            Me.columnIndPresencaNFeCab = New Global.System.Data.DataColumn("IndPresencaNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndPresencaNFeCab)
            Me.columnProcEmissaoNFeCab = New Global.System.Data.DataColumn("ProcEmissaoNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcEmissaoNFeCab)
            Me.columnVersaoProcNFeCab = New Global.System.Data.DataColumn("VersaoProcNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersaoProcNFeCab)
            Me.columnReferenciaNFeCab = New Global.System.Data.DataColumn("ReferenciaNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenciaNFeCab)
            Me.columnCNPJDestNFeCab = New Global.System.Data.DataColumn("CNPJDestNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCNPJDestNFeCab)
            Me.columnNomeDestNFeCab = New Global.System.Data.DataColumn("NomeDestNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeDestNFeCab)
            Me.columnLogradouroDestNFeCab = New Global.System.Data.DataColumn("LogradouroDestNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogradouroDestNFeCab)
            Me.columnNumeroDestNFeCab = New Global.System.Data.DataColumn("NumeroDestNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroDestNFeCab)
            Me.columnComplementoDestNFeCab = New Global.System.Data.DataColumn("ComplementoDestNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplementoDestNFeCab)
            Me.columnBairroDestNFeCab = New Global.System.Data.DataColumn("BairroDestNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBairroDestNFeCab)
            Me.columnCodMunDestNFeCab = New Global.System.Data.DataColumn("CodMunDestNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodMunDestNFeCab)
            Me.columnMunicipioDestNFeCab = New Global.System.Data.DataColumn("MunicipioDestNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMunicipioDestNFeCab)
            Me.columnUFDestNFeCab = New Global.System.Data.DataColumn("UFDestNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUFDestNFeCab)
            Me.columnCepDestNFeCab = New Global.System.Data.DataColumn("CepDestNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCepDestNFeCab)
            Me.columnCodPaisDestNFeCab = New Global.System.Data.DataColumn("CodPaisDestNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPaisDestNFeCab)
            Me.columnNomePaisDestNFeCab = New Global.System.Data.DataColumn("NomePaisDestNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomePaisDestNFeCab)
            Me.columnFoneDestNFeCab = New Global.System.Data.DataColumn("FoneDestNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoneDestNFeCab)
            Me.columnIndInscEstadualDestNFeCab = New Global.System.Data.DataColumn("IndInscEstadualDestNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndInscEstadualDestNFeCab)
            Me.columnInscricaoEstadualSufDestNFeCab = New Global.System.Data.DataColumn("InscricaoEstadualSufDestNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInscricaoEstadualSufDestNFeCab)
            Me.columnEmailDestNFeCab = New Global.System.Data.DataColumn("EmailDestNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailDestNFeCab)
            Me.columnvBaseCalcNFeCab = New Global.System.Data.DataColumn("vBaseCalcNFeCab", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvBaseCalcNFeCab)
            Me.columnvICMSNFeCab = New Global.System.Data.DataColumn("vICMSNFeCab", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvICMSNFeCab)
            Me.columnvICMSDesonNFeCab = New Global.System.Data.DataColumn("vICMSDesonNFeCab", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvICMSDesonNFeCab)
            Me.columnvBCSTNFeCab = New Global.System.Data.DataColumn("vBCSTNFeCab", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvBCSTNFeCab)
            Me.columnvSubsTribNFeCab = New Global.System.Data.DataColumn("vSubsTribNFeCab", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvSubsTribNFeCab)
            Me.columnvProdutosNFeCab = New Global.System.Data.DataColumn("vProdutosNFeCab", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvProdutosNFeCab)
            Me.columnvFreteNFeCab = New Global.System.Data.DataColumn("vFreteNFeCab", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvFreteNFeCab)
            Me.columnvSeguroNFeCab = New Global.System.Data.DataColumn("vSeguroNFeCab", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvSeguroNFeCab)
            Me.columnvDescontoNFeCab = New Global.System.Data.DataColumn("vDescontoNFeCab", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvDescontoNFeCab)
            Me.columnvIINFeCab = New Global.System.Data.DataColumn("vIINFeCab", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvIINFeCab)
            Me.columnvIPINFeCab = New Global.System.Data.DataColumn("vIPINFeCab", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvIPINFeCab)
            Me.columnvPISNFeCab = New Global.System.Data.DataColumn("vPISNFeCab", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvPISNFeCab)
            Me.columnvConfinsNFeCab = New Global.System.Data.DataColumn("vConfinsNFeCab", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvConfinsNFeCab)
            Me.columnvOutroNFeCab = New Global.System.Data.DataColumn("vOutroNFeCab", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvOutroNFeCab)
            Me.columnvNotaFiscalNFeCab = New Global.System.Data.DataColumn("vNotaFiscalNFeCab", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvNotaFiscalNFeCab)
            Me.columnvTotalTributosNFeCab = New Global.System.Data.DataColumn("vTotalTributosNFeCab", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvTotalTributosNFeCab)
            Me.columnModFreteTranspNFeCab = New Global.System.Data.DataColumn("ModFreteTranspNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModFreteTranspNFeCab)
            Me.columnCnpjTransportaNFeCab = New Global.System.Data.DataColumn("CnpjTransportaNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCnpjTransportaNFeCab)
            Me.columnNomeTransportaNFeCab = New Global.System.Data.DataColumn("NomeTransportaNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeTransportaNFeCab)
            Me.columnEnderecoTransportaNFeCab = New Global.System.Data.DataColumn("EnderecoTransportaNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnderecoTransportaNFeCab)
            Me.columnMunicipioTransportaNFeCab = New Global.System.Data.DataColumn("MunicipioTransportaNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMunicipioTransportaNFeCab)
            Me.columnUFTransportaNFeCab = New Global.System.Data.DataColumn("UFTransportaNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUFTransportaNFeCab)
            Me.columnPlacaVeicNFeCab = New Global.System.Data.DataColumn("PlacaVeicNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlacaVeicNFeCab)
            Me.columnUFVeicNFeCab = New Global.System.Data.DataColumn("UFVeicNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUFVeicNFeCab)
            Me.columnRNTCVeicNFeCab = New Global.System.Data.DataColumn("RNTCVeicNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRNTCVeicNFeCab)
            Me.columnqVolumesVolNFeCab = New Global.System.Data.DataColumn("qVolumesVolNFeCab", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqVolumesVolNFeCab)
            Me.columnEspecieVolNFeCab = New Global.System.Data.DataColumn("EspecieVolNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEspecieVolNFeCab)
            Me.columnMarcaVolNFeCab = New Global.System.Data.DataColumn("MarcaVolNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarcaVolNFeCab)
            Me.columnnVolumesVolNFeCab = New Global.System.Data.DataColumn("nVolumesVolNFeCab", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnVolumesVolNFeCab)
            Me.columnPesoLiqVolNFeCab = New Global.System.Data.DataColumn("PesoLiqVolNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPesoLiqVolNFeCab)
            Me.columnPesoBrutoVolNFeCab = New Global.System.Data.DataColumn("PesoBrutoVolNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPesoBrutoVolNFeCab)
            Me.columnInfComplementarNFeCab = New Global.System.Data.DataColumn("InfComplementarNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInfComplementarNFeCab)
            Me.columnInfAdicionalFiscal = New Global.System.Data.DataColumn("InfAdicionalFiscal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInfAdicionalFiscal)
            Me.columnPendenteNFeCab = New Global.System.Data.DataColumn("PendenteNFeCab", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPendenteNFeCab)
            Me.columnSemRetornoNFeCab = New Global.System.Data.DataColumn("SemRetornoNFeCab", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSemRetornoNFeCab)
            Me.columnAutorizadaNFeCab = New Global.System.Data.DataColumn("AutorizadaNFeCab", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutorizadaNFeCab)
            Me.columnDenegadaNFeCab = New Global.System.Data.DataColumn("DenegadaNFeCab", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenegadaNFeCab)
            Me.columnRejeitadaNFeCab = New Global.System.Data.DataColumn("RejeitadaNFeCab", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRejeitadaNFeCab)
            Me.columnCanceladaNFeCab = New Global.System.Data.DataColumn("CanceladaNFeCab", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCanceladaNFeCab)
            Me.columnInultilizadaNFeCab = New Global.System.Data.DataColumn("InultilizadaNFeCab", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInultilizadaNFeCab)
            Me.columnDataCanceladaNFeCab = New Global.System.Data.DataColumn("DataCanceladaNFeCab", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCanceladaNFeCab)
            Me.columnControleEmitNFeCab = New Global.System.Data.DataColumn("ControleEmitNFeCab", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControleEmitNFeCab)
            Me.columnNomeEmitNFeCab = New Global.System.Data.DataColumn("NomeEmitNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeEmitNFeCab)
            Me.columnCodBarraChaveAcesso = New Global.System.Data.DataColumn("CodBarraChaveAcesso", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodBarraChaveAcesso)
            Me.columnInscricaoEstadualCadDest = New Global.System.Data.DataColumn("InscricaoEstadualCadDest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInscricaoEstadualCadDest)
            Me.columnIdEmpresaCabNFe = New Global.System.Data.DataColumn("IdEmpresaCabNFe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdEmpresaCabNFe)
            Me.columnInscEstadualTransportaNFeCab = New Global.System.Data.DataColumn("InscEstadualTransportaNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInscEstadualTransportaNFeCab)
            Me.columnSerieNFeCab = New Global.System.Data.DataColumn("SerieNFeCab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerieNFeCab)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnControleNFeCab}, true))
            Me.columnControleNFeCab.AutoIncrement = true
            Me.columnControleNFeCab.AutoIncrementSeed = -1
            Me.columnControleNFeCab.AutoIncrementStep = -1
            Me.columnControleNFeCab.AllowDBNull = false
            Me.columnControleNFeCab.ReadOnly = true
            Me.columnControleNFeCab.Unique = true
            Me.columnInfNFeVersaoNFeCab.MaxLength = 10
            Me.columnIdNFeCab.MaxLength = 47
            Me.columnCodUfNFeCab.MaxLength = 2
            Me.columnCodNfNFeCab.MaxLength = 50
            Me.columnNatOperacNFeCab.MaxLength = 500
            Me.columnIndicadorPagNFeCab.MaxLength = 50
            Me.columnModNFeCab.MaxLength = 2
            Me.columnTpNFNfeCab.MaxLength = 15
            Me.columnIdDestNFeCab.MaxLength = 20
            Me.columnCodMunFGNFeCab.MaxLength = 20
            Me.columnTipoImpressNFeCab.MaxLength = 50
            Me.columnTipoEmissaoNFeCab.MaxLength = 50
            Me.columnTipoAmbienteNFeCab.MaxLength = 30
            Me.columnFinalidadeNFeCab.MaxLength = 60
            Me.columnIndConsFinalNFeCab.MaxLength = 10
            Me.columnIndPresencaNFeCab.MaxLength = 60
            Me.columnProcEmissaoNFeCab.MaxLength = 50
            Me.columnVersaoProcNFeCab.MaxLength = 50
            Me.columnReferenciaNFeCab.MaxLength = 44
            Me.columnCNPJDestNFeCab.MaxLength = 18
            Me.columnNomeDestNFeCab.MaxLength = 500
            Me.columnLogradouroDestNFeCab.MaxLength = 100
            Me.columnNumeroDestNFeCab.MaxLength = 10
            Me.columnComplementoDestNFeCab.MaxLength = 100
            Me.columnBairroDestNFeCab.MaxLength = 50
            Me.columnCodMunDestNFeCab.MaxLength = 20
            Me.columnMunicipioDestNFeCab.MaxLength = 50
            Me.columnUFDestNFeCab.MaxLength = 2
            Me.columnCepDestNFeCab.MaxLength = 15
            Me.columnCodPaisDestNFeCab.MaxLength = 8
            Me.columnNomePaisDestNFeCab.MaxLength = 50
            Me.columnFoneDestNFeCab.MaxLength = 12
            Me.columnIndInscEstadualDestNFeCab.MaxLength = 150
            Me.columnInscricaoEstadualSufDestNFeCab.MaxLength = 10
            Me.columnEmailDestNFeCab.MaxLength = 160
            Me.columnModFreteTranspNFeCab.MaxLength = 50
            Me.columnCnpjTransportaNFeCab.MaxLength = 18
            Me.columnNomeTransportaNFeCab.MaxLength = 100
            Me.columnEnderecoTransportaNFeCab.MaxLength = 100
            Me.columnMunicipioTransportaNFeCab.MaxLength = 50
            Me.columnUFTransportaNFeCab.MaxLength = 2
            Me.columnPlacaVeicNFeCab.MaxLength = 8
            Me.columnUFVeicNFeCab.MaxLength = 2
            Me.columnRNTCVeicNFeCab.MaxLength = 50
            Me.columnEspecieVolNFeCab.MaxLength = 50
            Me.columnMarcaVolNFeCab.MaxLength = 50
            Me.columnPesoLiqVolNFeCab.MaxLength = 12
            Me.columnPesoBrutoVolNFeCab.MaxLength = 12
            Me.columnInfComplementarNFeCab.MaxLength = 600
            Me.columnInfAdicionalFiscal.MaxLength = 600
            Me.columnNomeEmitNFeCab.MaxLength = 100
            Me.columnInscricaoEstadualCadDest.MaxLength = 30
            Me.columnInscEstadualTransportaNFeCab.MaxLength = 50
            Me.columnSerieNFeCab.MaxLength = 4
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewCabecalho_NFeRow() As Cabecalho_NFeRow
            Return CType(Me.NewRow,Cabecalho_NFeRow)
        End Function
        
    End Class
    
End Class
