Option Strict Off
Option Explicit On

Namespace DadosNFeDataSetTableAdapters
    
    Partial Public Class Itens_NFeTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal ControleNFeCabItensNFe As Global.System.Nullable(Of Integer),  _
                    ByVal NumeroNFeCabItensNFe As Global.System.Nullable(Of Integer),  _
                    ByVal nItemNFe As Global.System.Nullable(Of Integer),  _
                    ByVal cProdutoItensNFe As String,  _
                    ByVal cEANItensNFe As String,  _
                    ByVal NomeProdutoItensNFe As String,  _
                    ByVal NCMItensNFe As String,  _
                    ByVal CESTItensNFe As String,  _
                    ByVal NveOpcItensNFe As String,  _
                    ByVal EXTIPEItensNFe As String,  _
                    ByVal CFOPItensNFe As Global.System.Nullable(Of Integer),  _
                    ByVal uComercializacaoItensNFe As String,  _
                    ByVal qComercializacaoItensNFe As String,  _
                    ByVal vUnComercializacaoItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal vProdutosItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal cEANTributacaoItensNFe As String,  _
                    ByVal uTributacaoItensNFe As String,  _
                    ByVal qTributacaoItensNFe As String,  _
                    ByVal vUnTributacaoItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal vFreteItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal vSeguroItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal vDescontoItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal vOutrosItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal vTotalTribItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal IndicadorTotal As Global.System.Nullable(Of Integer),  _
                    ByVal DadosImportacaoItensNFe As String,  _
                    ByVal DetExportacaoOpcItensNFe As String,  _
                    ByVal DetEspecificoItensNFe As String,  _
                    ByVal xPedidoItensNFe As String,  _
                    ByVal nItemPedidoItensNFe As String,  _
                    ByVal nFCIOpcItensNFe As String,  _
                    ByVal VeiculoProdItensNFe As String,  _
                    ByVal MedicamentoItensNFe As String,  _
                    ByVal ArmamentosItensNFe As String,  _
                    ByVal CombustiveisItensNFe As String,  _
                    ByVal nRECOPI As String,  _
                    ByVal OrigemImpItensNFe As String,  _
                    ByVal CSTImpItensNFe As String,  _
                    ByVal ModBaseCalcImpItensNFe As Global.System.Nullable(Of Integer),  _
                    ByVal pRedBCImpItensNFe As Global.System.Nullable(Of Double),  _
                    ByVal vBaseCalcImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal pICMSImpItensNFe As Global.System.Nullable(Of Double),  _
                    ByVal vICMSImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal ModBaseCalcSTImpItensNFe As Global.System.Nullable(Of Integer),  _
                    ByVal pMVASTImpItensNFe As Global.System.Nullable(Of Double),  _
                    ByVal pRedBCSTImpItensNFe As Global.System.Nullable(Of Double),  _
                    ByVal vBaseCalcSTImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal pICMSSTImpItensNFe As Global.System.Nullable(Of Double),  _
                    ByVal vICMSSTImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal vBaseCalcSTRetImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal vICMSRetImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal vBCSTDestImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal vICMSSTDestImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal MotDestICMSImpItensNFe As Global.System.Nullable(Of Integer),  _
                    ByVal pBCOpImpItensNFe As Global.System.Nullable(Of Double),  _
                    ByVal UFSTImpItensNFe As String,  _
                    ByVal pCredSNImpItensNFe As Global.System.Nullable(Of Double),  _
                    ByVal vCredICMSSNImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal vICMSDesonImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal vICMSOpImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal pDifImpItensNFe As Global.System.Nullable(Of Double),  _
                    ByVal vICMSDIFImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal clEnqImpItensNFe As String,  _
                    ByVal CNPJProdImpItensNFe As String,  _
                    ByVal cSeloImpItensNFe As String,  _
                    ByVal cEnqImpItensNFe As Global.System.Nullable(Of Double),  _
                    ByVal CSTIPIImpItensNFe As String,  _
                    ByVal vBaseCalcIPIImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal pIPIImpItensNFe As Global.System.Nullable(Of Double),  _
                    ByVal vIPIImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal qUnidImpItensNFe As Global.System.Nullable(Of Double),  _
                    ByVal vUnidImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal vBaseCalcIInfoImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal vDespAduImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal vIInfoImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal vIOFImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal CSTPISImpItensNFe As String,  _
                    ByVal vBaseCalcPISImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal pPISImpItensNFe As Global.System.Nullable(Of Double),  _
                    ByVal vPISImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal qBaseCalcProdPISImpItensNFe As Global.System.Nullable(Of Double),  _
                    ByVal vAliqProdPISImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal vBaseCalcPISSTImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal pPISSTImpItensNFe As Global.System.Nullable(Of Double),  _
                    ByVal vPISSTImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal qBaseCalcProdPISSTImpItensNFe As Global.System.Nullable(Of Double),  _
                    ByVal vAliqProdPISSTImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal CSTCofinsImpItensNFe As String,  _
                    ByVal vBaseCalcCofinsImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal pCofinsImpItensNFe As Global.System.Nullable(Of Double),  _
                    ByVal vCofinsImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal qBaseCalcProdCofinsImpItensNFe As Global.System.Nullable(Of Double),  _
                    ByVal vAliqProdCofinsImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal vBaseCalcCofinsSTImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal pCofinsSTImpItensNFe As Global.System.Nullable(Of Double),  _
                    ByVal vCofinsSTImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal qBaseCalcCofinsSTImpItensNFe As Global.System.Nullable(Of Double),  _
                    ByVal vAliqProdCofinsSTImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal vBaseCalcISSQNImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal vAliqSSQNImpItensNFe As Global.System.Nullable(Of Decimal),  _
                    ByVal cMunFGSSQNImpItensNFe As String,  _
                    ByVal cLisServSSQNImpItensNFe As Global.System.Nullable(Of Integer),  _
                    ByVal cSitTribSSQNImpItensNFe As String,  _
                    ByVal InfoAdicionalProdItensNFe As String,  _
                    ByVal IdEmpresaItensNFe As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ControleItensNFe As Integer,  _
                    ByVal ControleItensNFe As Integer) As Integer
            If (ControleNFeCabItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ControleNFeCabItensNFe.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (NumeroNFeCabItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(NumeroNFeCabItensNFe.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (nItemNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(nItemNFe.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (cProdutoItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(cProdutoItensNFe,String)
            End If
            If (cEANItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(cEANItensNFe,String)
            End If
            If (NomeProdutoItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(NomeProdutoItensNFe,String)
            End If
            If (NCMItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(NCMItensNFe,String)
            End If
            If (CESTItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(CESTItensNFe,String)
            End If
            If (NveOpcItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(NveOpcItensNFe,String)
            End If
            If (EXTIPEItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(EXTIPEItensNFe,String)
            End If
            If (CFOPItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(CFOPItensNFe.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (uComercializacaoItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(uComercializacaoItensNFe,String)
            End If
            If (qComercializacaoItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(qComercializacaoItensNFe,String)
            End If
            If (vUnComercializacaoItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(vUnComercializacaoItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (vProdutosItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(vProdutosItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (cEANTributacaoItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(cEANTributacaoItensNFe,String)
            End If
            If (uTributacaoItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(uTributacaoItensNFe,String)
            End If
            If (qTributacaoItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(qTributacaoItensNFe,String)
            End If
            If (vUnTributacaoItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(vUnTributacaoItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (vFreteItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(vFreteItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (vSeguroItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(vSeguroItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (vDescontoItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(vDescontoItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (vOutrosItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(vOutrosItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (vTotalTribItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(vTotalTribItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (IndicadorTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(IndicadorTotal.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (DadosImportacaoItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(DadosImportacaoItensNFe,String)
            End If
            If (DetExportacaoOpcItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(DetExportacaoOpcItensNFe,String)
            End If
            If (DetEspecificoItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(DetEspecificoItensNFe,String)
            End If
            If (xPedidoItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(xPedidoItensNFe,String)
            End If
            If (nItemPedidoItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(nItemPedidoItensNFe,String)
            End If
            If (nFCIOpcItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(nFCIOpcItensNFe,String)
            End If
            If (VeiculoProdItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(VeiculoProdItensNFe,String)
            End If
            If (MedicamentoItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(MedicamentoItensNFe,String)
            End If
            If (ArmamentosItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(ArmamentosItensNFe,String)
            End If
            If (CombustiveisItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(CombustiveisItensNFe,String)
            End If
            If (nRECOPI Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(nRECOPI,String)
            End If
            If (OrigemImpItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(OrigemImpItensNFe,String)
            End If
            If (CSTImpItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(CSTImpItensNFe,String)
            End If
            If (ModBaseCalcImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(ModBaseCalcImpItensNFe.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (pRedBCImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(pRedBCImpItensNFe.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (vBaseCalcImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(vBaseCalcImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (pICMSImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(pICMSImpItensNFe.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (vICMSImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(vICMSImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (ModBaseCalcSTImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(ModBaseCalcSTImpItensNFe.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (pMVASTImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(pMVASTImpItensNFe.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (pRedBCSTImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(pRedBCSTImpItensNFe.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (vBaseCalcSTImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(vBaseCalcSTImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (pICMSSTImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(pICMSSTImpItensNFe.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (vICMSSTImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(vICMSSTImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (vBaseCalcSTRetImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(vBaseCalcSTRetImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (vICMSRetImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(vICMSRetImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (vBCSTDestImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(vBCSTDestImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (vICMSSTDestImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(vICMSSTDestImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (MotDestICMSImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(MotDestICMSImpItensNFe.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (pBCOpImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(pBCOpImpItensNFe.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (UFSTImpItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(UFSTImpItensNFe,String)
            End If
            If (pCredSNImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(pCredSNImpItensNFe.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (vCredICMSSNImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(vCredICMSSNImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (vICMSDesonImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(vICMSDesonImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (vICMSOpImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(vICMSOpImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (pDifImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(pDifImpItensNFe.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (vICMSDIFImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(vICMSDIFImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (clEnqImpItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(clEnqImpItensNFe,String)
            End If
            If (CNPJProdImpItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(CNPJProdImpItensNFe,String)
            End If
            If (cSeloImpItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(cSeloImpItensNFe,String)
            End If
            If (cEnqImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(cEnqImpItensNFe.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (CSTIPIImpItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(CSTIPIImpItensNFe,String)
            End If
            If (vBaseCalcIPIImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(vBaseCalcIPIImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (pIPIImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(pIPIImpItensNFe.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (vIPIImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(vIPIImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (qUnidImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(qUnidImpItensNFe.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (vUnidImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(vUnidImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (vBaseCalcIInfoImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(vBaseCalcIInfoImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (vDespAduImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(vDespAduImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (vIInfoImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(vIInfoImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (vIOFImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(vIOFImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (CSTPISImpItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(CSTPISImpItensNFe,String)
            End If
            If (vBaseCalcPISImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(vBaseCalcPISImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (pPISImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(pPISImpItensNFe.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (vPISImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(vPISImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (qBaseCalcProdPISImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(qBaseCalcProdPISImpItensNFe.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (vAliqProdPISImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(vAliqProdPISImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (vBaseCalcPISSTImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(vBaseCalcPISSTImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (pPISSTImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(pPISSTImpItensNFe.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (vPISSTImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(vPISSTImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (qBaseCalcProdPISSTImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(qBaseCalcProdPISSTImpItensNFe.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (vAliqProdPISSTImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(vAliqProdPISSTImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (CSTCofinsImpItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(CSTCofinsImpItensNFe,String)
            End If
            If (vBaseCalcCofinsImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(vBaseCalcCofinsImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (pCofinsImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(pCofinsImpItensNFe.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (vCofinsImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(vCofinsImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (qBaseCalcProdCofinsImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(qBaseCalcProdCofinsImpItensNFe.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (vAliqProdCofinsImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(vAliqProdCofinsImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (vBaseCalcCofinsSTImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(vBaseCalcCofinsSTImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (pCofinsSTImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(pCofinsSTImpItensNFe.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (vCofinsSTImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(vCofinsSTImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (qBaseCalcCofinsSTImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(qBaseCalcCofinsSTImpItensNFe.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (vAliqProdCofinsSTImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(vAliqProdCofinsSTImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (vBaseCalcISSQNImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(vBaseCalcISSQNImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (vAliqSSQNImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(vAliqSSQNImpItensNFe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (cMunFGSSQNImpItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(cMunFGSSQNImpItensNFe,String)
            End If
            If (cLisServSSQNImpItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(cLisServSSQNImpItensNFe.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (cSitTribSSQNImpItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(cSitTribSSQNImpItensNFe,String)
            End If
            If (InfoAdicionalProdItensNFe Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(InfoAdicionalProdItensNFe,String)
            End If
            If (IdEmpresaItensNFe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(IdEmpresaItensNFe.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_ControleItensNFe,Integer)
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(ControleItensNFe,Integer)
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
