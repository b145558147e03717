Option Strict Off
Option Explicit On

Namespace DadosNFeDataSetTableAdapters
    
    Partial Public Class Cabecalho_NFeTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal InfNFeVersaoNFeCab As String, ByVal IdNFeCab As String, ByVal CodUfNFeCab As String, ByVal CodNfNFeCab As String, ByVal NatOperacNFeCab As String, ByVal IndicadorPagNFeCab As String, ByVal ModNFeCab As String, ByVal NumeroNFeCab As Global.System.Nullable(Of Integer), ByVal DhEmissaoNFeCab As Global.System.Nullable(Of Date), ByVal DhSaidaEntNFeCab As Global.System.Nullable(Of Date), ByVal TpNFNfeCab As String, ByVal IdDestNFeCab As String, ByVal CodMunFGNFeCab As String, ByVal TipoImpressNFeCab As String, ByVal TipoEmissaoNFeCab As String, ByVal CDVerificadorNFeCab As Global.System.Nullable(Of Integer), ByVal TipoAmbienteNFeCab As String, ByVal FinalidadeNFeCab As String, ByVal IndConsFinalNFeCab As String, ByVal IndPresencaNFeCab As String, ByVal ProcEmissaoNFeCab As String, ByVal VersaoProcNFeCab As String, ByVal ReferenciaNFeCab As String, ByVal CNPJDestNFeCab As String, ByVal NomeDestNFeCab As String, ByVal LogradouroDestNFeCab As String, ByVal NumeroDestNFeCab As String, ByVal ComplementoDestNFeCab As String, ByVal BairroDestNFeCab As String, ByVal CodMunDestNFeCab As String, ByVal MunicipioDestNFeCab As String, ByVal UFDestNFeCab As String, ByVal CepDestNFeCab As String, ByVal CodPaisDestNFeCab As String, ByVal NomePaisDestNFeCab As String, ByVal FoneDestNFeCab As String, ByVal IndInscEstadualDestNFeCab As String, ByVal InscricaoEstadualSufDestNFeCab As String, ByVal EmailDestNFeCab As String, ByVal vBaseCalcNFeCab As Global.System.Nullable(Of Decimal), ByVal vICMSNFeCab As Global.System.Nullable(Of Decimal), ByVal vICMSDesonNFeCab As Global.System.Nullable(Of Decimal), ByVal vBCSTNFeCab As Global.System.Nullable(Of Decimal), ByVal vSubsTribNFeCab As Global.System.Nullable(Of Decimal), ByVal vProdutosNFeCab As Global.System.Nullable(Of Decimal), ByVal vFreteNFeCab As Global.System.Nullable(Of Decimal), ByVal vSeguroNFeCab As Global.System.Nullable(Of Decimal), ByVal vDescontoNFeCab As Global.System.Nullable(Of Decimal), ByVal vIINFeCab As Global.System.Nullable(Of Decimal), ByVal vIPINFeCab As Global.System.Nullable(Of Decimal), ByVal vPISNFeCab As Global.System.Nullable(Of Decimal), ByVal vConfinsNFeCab As Global.System.Nullable(Of Decimal), ByVal vOutroNFeCab As Global.System.Nullable(Of Decimal), ByVal vNotaFiscalNFeCab As Global.System.Nullable(Of Decimal), ByVal vTotalTributosNFeCab As Global.System.Nullable(Of Decimal), ByVal ModFreteTranspNFeCab As String, ByVal CnpjTransportaNFeCab As String, ByVal NomeTransportaNFeCab As String, ByVal EnderecoTransportaNFeCab As String, ByVal MunicipioTransportaNFeCab As String, ByVal UFTransportaNFeCab As String, ByVal PlacaVeicNFeCab As String, ByVal UFVeicNFeCab As String, ByVal RNTCVeicNFeCab As String, ByVal qVolumesVolNFeCab As Global.System.Nullable(Of Double), ByVal EspecieVolNFeCab As String, ByVal MarcaVolNFeCab As String, ByVal nVolumesVolNFeCab As Global.System.Nullable(Of Double), ByVal PesoLiqVolNFeCab As String, ByVal PesoBrutoVolNFeCab As String, ByVal InfComplementarNFeCab As String, ByVal InfAdicionalFiscal As String, ByVal PendenteNFeCab As Global.System.Nullable(Of Boolean), ByVal SemRetornoNFeCab As Global.System.Nullable(Of Boolean), ByVal AutorizadaNFeCab As Global.System.Nullable(Of Boolean), ByVal DenegadaNFeCab As Global.System.Nullable(Of Boolean), ByVal RejeitadaNFeCab As Global.System.Nullable(Of Boolean), ByVal CanceladaNFeCab As Global.System.Nullable(Of Boolean), ByVal InultilizadaNFeCab As Global.System.Nullable(Of Boolean), ByVal DataCanceladaNFeCab As Global.System.Nullable(Of Date), ByVal ControleEmitNFeCab As Global.System.Nullable(Of Integer), ByVal NomeEmitNFeCab As String, ByVal CodBarraChaveAcesso() As Byte, ByVal InscricaoEstadualCadDest As String, ByVal IdEmpresaCabNFe As Global.System.Nullable(Of Integer), ByVal InscEstadualTransportaNFeCab As String, ByVal SerieNFeCab As String, ByVal Original_ControleNFeCab As Integer, ByVal ControleNFeCab As Integer) As Integer
            If (InfNFeVersaoNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(InfNFeVersaoNFeCab,String)
            End If
            If (IdNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(IdNFeCab,String)
            End If
            If (CodUfNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(CodUfNFeCab,String)
            End If
            If (CodNfNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(CodNfNFeCab,String)
            End If
            If (NatOperacNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(NatOperacNFeCab,String)
            End If
            If (IndicadorPagNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(IndicadorPagNFeCab,String)
            End If
            If (ModNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ModNFeCab,String)
            End If
            If (NumeroNFeCab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(NumeroNFeCab.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (DhEmissaoNFeCab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(DhEmissaoNFeCab.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (DhSaidaEntNFeCab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(DhSaidaEntNFeCab.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (TpNFNfeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(TpNFNfeCab,String)
            End If
            If (IdDestNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(IdDestNFeCab,String)
            End If
            If (CodMunFGNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(CodMunFGNFeCab,String)
            End If
            If (TipoImpressNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(TipoImpressNFeCab,String)
            End If
            If (TipoEmissaoNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(TipoEmissaoNFeCab,String)
            End If
            If (CDVerificadorNFeCab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(CDVerificadorNFeCab.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (TipoAmbienteNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(TipoAmbienteNFeCab,String)
            End If
            If (FinalidadeNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(FinalidadeNFeCab,String)
            End If
            If (IndConsFinalNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(IndConsFinalNFeCab,String)
            End If
            If (IndPresencaNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(IndPresencaNFeCab,String)
            End If
            If (ProcEmissaoNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(ProcEmissaoNFeCab,String)
            End If
            If (VersaoProcNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(VersaoProcNFeCab,String)
            End If
            If (ReferenciaNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(ReferenciaNFeCab,String)
            End If
            If (CNPJDestNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(CNPJDestNFeCab,String)
            End If
            If (NomeDestNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(NomeDestNFeCab,String)
            End If
            If (LogradouroDestNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(LogradouroDestNFeCab,String)
            End If
            If (NumeroDestNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(NumeroDestNFeCab,String)
            End If
            If (ComplementoDestNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(ComplementoDestNFeCab,String)
            End If
            If (BairroDestNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(BairroDestNFeCab,String)
            End If
            If (CodMunDestNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(CodMunDestNFeCab,String)
            End If
            If (MunicipioDestNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(MunicipioDestNFeCab,String)
            End If
            If (UFDestNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(UFDestNFeCab,String)
            End If
            If (CepDestNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(CepDestNFeCab,String)
            End If
            If (CodPaisDestNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(CodPaisDestNFeCab,String)
            End If
            If (NomePaisDestNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(NomePaisDestNFeCab,String)
            End If
            If (FoneDestNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(FoneDestNFeCab,String)
            End If
            If (IndInscEstadualDestNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(IndInscEstadualDestNFeCab,String)
            End If
            If (InscricaoEstadualSufDestNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(InscricaoEstadualSufDestNFeCab,String)
            End If
            If (EmailDestNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(EmailDestNFeCab,String)
            End If
            If (vBaseCalcNFeCab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(vBaseCalcNFeCab.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (vICMSNFeCab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(vICMSNFeCab.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (vICMSDesonNFeCab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(vICMSDesonNFeCab.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (vBCSTNFeCab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(vBCSTNFeCab.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (vSubsTribNFeCab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(vSubsTribNFeCab.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (vProdutosNFeCab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(vProdutosNFeCab.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (vFreteNFeCab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(vFreteNFeCab.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (vSeguroNFeCab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(vSeguroNFeCab.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (vDescontoNFeCab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(vDescontoNFeCab.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (vIINFeCab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(vIINFeCab.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (vIPINFeCab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(vIPINFeCab.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (vPISNFeCab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(vPISNFeCab.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (vConfinsNFeCab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(vConfinsNFeCab.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (vOutroNFeCab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(vOutroNFeCab.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (vNotaFiscalNFeCab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(vNotaFiscalNFeCab.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (vTotalTributosNFeCab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(vTotalTributosNFeCab.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (ModFreteTranspNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(ModFreteTranspNFeCab,String)
            End If
            If (CnpjTransportaNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(CnpjTransportaNFeCab,String)
            End If
            If (NomeTransportaNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(NomeTransportaNFeCab,String)
            End If
            If (EnderecoTransportaNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(EnderecoTransportaNFeCab,String)
            End If
            If (MunicipioTransportaNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(MunicipioTransportaNFeCab,String)
            End If
            If (UFTransportaNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(UFTransportaNFeCab,String)
            End If
            If (PlacaVeicNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(PlacaVeicNFeCab,String)
            End If
            If (UFVeicNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(UFVeicNFeCab,String)
            End If
            If (RNTCVeicNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(RNTCVeicNFeCab,String)
            End If
            If (qVolumesVolNFeCab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(qVolumesVolNFeCab.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (EspecieVolNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(EspecieVolNFeCab,String)
            End If
            If (MarcaVolNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(MarcaVolNFeCab,String)
            End If
            If (nVolumesVolNFeCab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(nVolumesVolNFeCab.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (PesoLiqVolNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(PesoLiqVolNFeCab,String)
            End If
            If (PesoBrutoVolNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(PesoBrutoVolNFeCab,String)
            End If
            If (InfComplementarNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(InfComplementarNFeCab,String)
            End If
            If (InfAdicionalFiscal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(InfAdicionalFiscal,String)
            End If
            If (PendenteNFeCab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(PendenteNFeCab.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (SemRetornoNFeCab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(SemRetornoNFeCab.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (AutorizadaNFeCab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(AutorizadaNFeCab.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (DenegadaNFeCab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(DenegadaNFeCab.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (RejeitadaNFeCab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(RejeitadaNFeCab.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (CanceladaNFeCab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(CanceladaNFeCab.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (InultilizadaNFeCab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(InultilizadaNFeCab.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (DataCanceladaNFeCab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(DataCanceladaNFeCab.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (ControleEmitNFeCab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(ControleEmitNFeCab.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (NomeEmitNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(NomeEmitNFeCab,String)
            End If
            If (CodBarraChaveAcesso Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(CodBarraChaveAcesso,Byte())
            End If
            If (InscricaoEstadualCadDest Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(InscricaoEstadualCadDest,String)
            End If
            If (IdEmpresaCabNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(IdEmpresaCabNFe.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (InscEstadualTransportaNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(InscEstadualTransportaNFeCab,String)
            End If
            If (SerieNFeCab Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(SerieNFeCab,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_ControleNFeCab,Integer)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(ControleNFeCab,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
