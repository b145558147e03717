Option Strict Off
Option Explicit On

Namespace DadosNFeDataSetTableAdapters
    
    Partial Public Class Itens_NFeTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal ControleNFeCabItensNFe As Global.System.Nullable(Of Integer), ByVal NumeroNFeCabItensNFe As Global.System.Nullable(Of Integer), ByVal nItemNFe As Global.System.Nullable(Of Integer), ByVal cProdutoItensNFe As String, ByVal cEANItensNFe As String, ByVal NomeProdutoItensNFe As String, ByVal NCMItensNFe As String, ByVal CESTItensNFe As String, ByVal NveOpcItensNFe As String, ByVal EXTIPEItensNFe As String, ByVal CFOPItensNFe As Global.System.Nullable(Of Integer), ByVal uComercializacaoItensNFe As String, ByVal qComercializacaoItensNFe As Global.System.Nullable(Of Decimal), ByVal vUnComercializacaoItensNFe As Global.System.Nullable(Of Decimal), ByVal vProdutosItensNFe As Global.System.Nullable(Of Decimal), ByVal cEANTributacaoItensNFe As String, ByVal uTributacaoItensNFe As String, ByVal qTributacaoItensNFe As Global.System.Nullable(Of Decimal), ByVal vUnTributacaoItensNFe As Global.System.Nullable(Of Decimal), ByVal vFreteItensNFe As Global.System.Nullable(Of Decimal), ByVal vSeguroItensNFe As Global.System.Nullable(Of Decimal), ByVal vDescontoItensNFe As Global.System.Nullable(Of Decimal), ByVal vOutrosItensNFe As Global.System.Nullable(Of Decimal), ByVal vTotalTribItensNFe As Global.System.Nullable(Of Decimal), ByVal IndicadorTotal As Global.System.Nullable(Of Integer), ByVal DadosImportacaoItensNFe As String, ByVal DetExportacaoOpcItensNFe As String, ByVal DetEspecificoItensNFe As String, ByVal xPedidoItensNFe As String, ByVal nItemPedidoItensNFe As String, ByVal nFCIOpcItensNFe As String, ByVal VeiculoProdItensNFe As String, ByVal MedicamentoItensNFe As String, ByVal ArmamentosItensNFe As String, ByVal CombustiveisItensNFe As String, ByVal nRECOPI As String, ByVal OrigemImpItensNFe As String, ByVal CSTImpItensNFe As String, ByVal ModBaseCalcImpItensNFe As Global.System.Nullable(Of Integer), ByVal pRedBCImpItensNFe As Global.System.Nullable(Of Double), ByVal vBaseCalcImpItensNFe As Global.System.Nullable(Of Decimal), ByVal pICMSImpItensNFe As Global.System.Nullable(Of Double), ByVal vICMSImpItensNFe As Global.System.Nullable(Of Decimal), ByVal ModBaseCalcSTImpItensNFe As Global.System.Nullable(Of Integer), ByVal pMVASTImpItensNFe As Global.System.Nullable(Of Double), ByVal pRedBCSTImpItensNFe As Global.System.Nullable(Of Double), ByVal vBaseCalcSTImpItensNFe As Global.System.Nullable(Of Decimal), ByVal pICMSSTImpItensNFe As Global.System.Nullable(Of Double), ByVal vICMSSTImpItensNFe As Global.System.Nullable(Of Decimal), ByVal vBaseCalcSTRetImpItensNFe As Global.System.Nullable(Of Decimal), ByVal vICMSRetImpItensNFe As Global.System.Nullable(Of Decimal), ByVal vBCSTDestImpItensNFe As Global.System.Nullable(Of Decimal), ByVal vICMSSTDestImpItensNFe As Global.System.Nullable(Of Decimal), ByVal MotDestICMSImpItensNFe As Global.System.Nullable(Of Integer), ByVal pBCOpImpItensNFe As Global.System.Nullable(Of Double), ByVal UFSTImpItensNFe As String, ByVal pCredSNImpItensNFe As Global.System.Nullable(Of Double), ByVal vCredICMSSNImpItensNFe As Global.System.Nullable(Of Decimal), ByVal vICMSDesonImpItensNFe As Global.System.Nullable(Of Decimal), ByVal vICMSOpImpItensNFe As Global.System.Nullable(Of Decimal), ByVal pDifImpItensNFe As Global.System.Nullable(Of Double), ByVal vICMSDIFImpItensNFe As Global.System.Nullable(Of Decimal), ByVal clEnqImpItensNFe As String, ByVal CNPJProdImpItensNFe As String, ByVal cSeloImpItensNFe As String, ByVal cEnqImpItensNFe As Global.System.Nullable(Of Double), ByVal CSTIPIImpItensNFe As String, ByVal vBaseCalcIPIImpItensNFe As Global.System.Nullable(Of Decimal), ByVal pIPIImpItensNFe As Global.System.Nullable(Of Double), ByVal vIPIImpItensNFe As Global.System.Nullable(Of Decimal), ByVal qUnidImpItensNFe As Global.System.Nullable(Of Double), ByVal vUnidImpItensNFe As Global.System.Nullable(Of Decimal), ByVal vBaseCalcIInfoImpItensNFe As Global.System.Nullable(Of Decimal), ByVal vDespAduImpItensNFe As Global.System.Nullable(Of Decimal), ByVal vIInfoImpItensNFe As Global.System.Nullable(Of Decimal), ByVal vIOFImpItensNFe As Global.System.Nullable(Of Decimal), ByVal CSTPISImpItensNFe As String, ByVal vBaseCalcPISImpItensNFe As Global.System.Nullable(Of Decimal), ByVal pPISImpItensNFe As Global.System.Nullable(Of Double), ByVal vPISImpItensNFe As Global.System.Nullable(Of Decimal), ByVal qBaseCalcProdPISImpItensNFe As Global.System.Nullable(Of Double), ByVal vAliqProdPISImpItensNFe As Global.System.Nullable(Of Decimal), ByVal vBaseCalcPISSTImpItensNFe As Global.System.Nullable(Of Decimal), ByVal pPISSTImpItensNFe As Global.System.Nullable(Of Double), ByVal vPISSTImpItensNFe As Global.System.Nullable(Of Decimal), ByVal qBaseCalcProdPISSTImpItensNFe As Global.System.Nullable(Of Double), ByVal vAliqProdPISSTImpItensNFe As Global.System.Nullable(Of Decimal), ByVal CSTCofinsImpItensNFe As String, ByVal vBaseCalcCofinsImpItensNFe As Global.System.Nullable(Of Decimal), ByVal pCofinsImpItensNFe As Global.System.Nullable(Of Double), ByVal vCofinsImpItensNFe As Global.System.Nullable(Of Decimal), ByVal qBaseCalcProdCofinsImpItensNFe As Global.System.Nullable(Of Double), ByVal vAliqProdCofinsImpItensNFe As Global.System.Nullable(Of Decimal), ByVal vBaseCalcCofinsSTImpItensNFe As Global.System.Nullable(Of Decimal), ByVal pCofinsSTImpItensNFe As Global.System.Nullable(Of Double), ByVal vCofinsSTImpItensNFe As Global.System.Nullable(Of Decimal), ByVal qBaseCalcCofinsSTImpItensNFe As Global.System.Nullable(Of Double), ByVal vAliqProdCofinsSTImpItensNFe As Global.System.Nullable(Of Decimal), ByVal vBaseCalcISSQNImpItensNFe As Global.System.Nullable(Of Decimal), ByVal vAliqSSQNImpItensNFe As Global.System.Nullable(Of Decimal), ByVal cMunFGSSQNImpItensNFe As String, ByVal cLisServSSQNImpItensNFe As Global.System.Nullable(Of Integer), ByVal cSitTribSSQNImpItensNFe As String, ByVal InfoAdicionalProdItensNFe As String, ByVal IdEmpresaItensNFe As Global.System.Nullable(Of Integer)) As Integer
            If (ControleNFeCabItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(ControleNFeCabItensNFe.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (NumeroNFeCabItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(NumeroNFeCabItensNFe.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (nItemNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(nItemNFe.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (cProdutoItensNFe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(cProdutoItensNFe,String)
            End If
            If (cEANItensNFe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(cEANItensNFe,String)
            End If
            If (NomeProdutoItensNFe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(NomeProdutoItensNFe,String)
            End If
            If (NCMItensNFe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(NCMItensNFe,String)
            End If
            If (CESTItensNFe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(CESTItensNFe,String)
            End If
            If (NveOpcItensNFe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(NveOpcItensNFe,String)
            End If
            If (EXTIPEItensNFe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(EXTIPEItensNFe,String)
            End If
            If (CFOPItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(CFOPItensNFe.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (uComercializacaoItensNFe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(uComercializacaoItensNFe,String)
            End If
            If (qComercializacaoItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(qComercializacaoItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (vUnComercializacaoItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(vUnComercializacaoItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (vProdutosItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(vProdutosItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (cEANTributacaoItensNFe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(cEANTributacaoItensNFe,String)
            End If
            If (uTributacaoItensNFe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(uTributacaoItensNFe,String)
            End If
            If (qTributacaoItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(qTributacaoItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (vUnTributacaoItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(vUnTributacaoItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (vFreteItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(vFreteItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (vSeguroItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(vSeguroItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (vDescontoItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(vDescontoItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (vOutrosItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(vOutrosItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (vTotalTribItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(vTotalTribItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (IndicadorTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(IndicadorTotal.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (DadosImportacaoItensNFe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(DadosImportacaoItensNFe,String)
            End If
            If (DetExportacaoOpcItensNFe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(DetExportacaoOpcItensNFe,String)
            End If
            If (DetEspecificoItensNFe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(DetEspecificoItensNFe,String)
            End If
            If (xPedidoItensNFe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(xPedidoItensNFe,String)
            End If
            If (nItemPedidoItensNFe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(nItemPedidoItensNFe,String)
            End If
            If (nFCIOpcItensNFe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(nFCIOpcItensNFe,String)
            End If
            If (VeiculoProdItensNFe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(VeiculoProdItensNFe,String)
            End If
            If (MedicamentoItensNFe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(MedicamentoItensNFe,String)
            End If
            If (ArmamentosItensNFe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(ArmamentosItensNFe,String)
            End If
            If (CombustiveisItensNFe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(CombustiveisItensNFe,String)
            End If
            If (nRECOPI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(nRECOPI,String)
            End If
            If (OrigemImpItensNFe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(OrigemImpItensNFe,String)
            End If
            If (CSTImpItensNFe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(CSTImpItensNFe,String)
            End If
            If (ModBaseCalcImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(ModBaseCalcImpItensNFe.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (pRedBCImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(pRedBCImpItensNFe.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (vBaseCalcImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(vBaseCalcImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (pICMSImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(pICMSImpItensNFe.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (vICMSImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(vICMSImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (ModBaseCalcSTImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(ModBaseCalcSTImpItensNFe.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (pMVASTImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(pMVASTImpItensNFe.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (pRedBCSTImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(pRedBCSTImpItensNFe.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (vBaseCalcSTImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(vBaseCalcSTImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (pICMSSTImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(pICMSSTImpItensNFe.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (vICMSSTImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(vICMSSTImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (vBaseCalcSTRetImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(vBaseCalcSTRetImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (vICMSRetImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(vICMSRetImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (vBCSTDestImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(vBCSTDestImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (vICMSSTDestImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(vICMSSTDestImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (MotDestICMSImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(MotDestICMSImpItensNFe.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (pBCOpImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(pBCOpImpItensNFe.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (UFSTImpItensNFe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(UFSTImpItensNFe,String)
            End If
            If (pCredSNImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(pCredSNImpItensNFe.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (vCredICMSSNImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(vCredICMSSNImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (vICMSDesonImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(vICMSDesonImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (vICMSOpImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(vICMSOpImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (pDifImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(pDifImpItensNFe.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (vICMSDIFImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(vICMSDIFImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (clEnqImpItensNFe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(clEnqImpItensNFe,String)
            End If
            If (CNPJProdImpItensNFe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(CNPJProdImpItensNFe,String)
            End If
            If (cSeloImpItensNFe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(cSeloImpItensNFe,String)
            End If
            If (cEnqImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(cEnqImpItensNFe.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (CSTIPIImpItensNFe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(CSTIPIImpItensNFe,String)
            End If
            If (vBaseCalcIPIImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(vBaseCalcIPIImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (pIPIImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(pIPIImpItensNFe.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (vIPIImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(vIPIImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (qUnidImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(qUnidImpItensNFe.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (vUnidImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(vUnidImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (vBaseCalcIInfoImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(vBaseCalcIInfoImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (vDespAduImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(vDespAduImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (vIInfoImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(vIInfoImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (vIOFImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(vIOFImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (CSTPISImpItensNFe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(CSTPISImpItensNFe,String)
            End If
            If (vBaseCalcPISImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(vBaseCalcPISImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (pPISImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(pPISImpItensNFe.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (vPISImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(vPISImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (qBaseCalcProdPISImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(qBaseCalcProdPISImpItensNFe.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (vAliqProdPISImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(vAliqProdPISImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (vBaseCalcPISSTImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(vBaseCalcPISSTImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (pPISSTImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(pPISSTImpItensNFe.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (vPISSTImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(vPISSTImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (qBaseCalcProdPISSTImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(qBaseCalcProdPISSTImpItensNFe.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (vAliqProdPISSTImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(vAliqProdPISSTImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (CSTCofinsImpItensNFe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(CSTCofinsImpItensNFe,String)
            End If
            If (vBaseCalcCofinsImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(vBaseCalcCofinsImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (pCofinsImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(pCofinsImpItensNFe.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (vCofinsImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(vCofinsImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (qBaseCalcProdCofinsImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(qBaseCalcProdCofinsImpItensNFe.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (vAliqProdCofinsImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(vAliqProdCofinsImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (vBaseCalcCofinsSTImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(vBaseCalcCofinsSTImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (pCofinsSTImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(pCofinsSTImpItensNFe.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (vCofinsSTImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(vCofinsSTImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (qBaseCalcCofinsSTImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(qBaseCalcCofinsSTImpItensNFe.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (vAliqProdCofinsSTImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(vAliqProdCofinsSTImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (vBaseCalcISSQNImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(vBaseCalcISSQNImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (vAliqSSQNImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(vAliqSSQNImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (cMunFGSSQNImpItensNFe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(cMunFGSSQNImpItensNFe,String)
            End If
            If (cLisServSSQNImpItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(cLisServSSQNImpItensNFe.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (cSitTribSSQNImpItensNFe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(cSitTribSSQNImpItensNFe,String)
            End If
            If (InfoAdicionalProdItensNFe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(103).Value = CType(InfoAdicionalProdItensNFe,String)
            End If
            If (IdEmpresaItensNFe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(104).Value = CType(IdEmpresaItensNFe.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
