Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Itens_NFeDataTable
        Inherits Global.System.Data.TypedTableBase(Of Itens_NFeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddItens_NFeRow( _
                    ByVal parentCabecalho_NFeRowByCabecalho_NFe_Itens_NFe As Cabecalho_NFeRow,  _
                    ByVal NumeroNFeCabItensNFe As Integer,  _
                    ByVal nItemNFe As Integer,  _
                    ByVal cProdutoItensNFe As String,  _
                    ByVal cEANItensNFe As String,  _
                    ByVal NomeProdutoItensNFe As String,  _
                    ByVal NCMItensNFe As String,  _
                    ByVal CESTItensNFe As String,  _
                    ByVal NveOpcItensNFe As String,  _
                    ByVal EXTIPEItensNFe As String,  _
                    ByVal CFOPItensNFe As Integer,  _
                    ByVal uComercializacaoItensNFe As String,  _
                    ByVal qComercializacaoItensNFe As Decimal,  _
                    ByVal vUnComercializacaoItensNFe As Decimal,  _
                    ByVal vProdutosItensNFe As Decimal,  _
                    ByVal cEANTributacaoItensNFe As String,  _
                    ByVal uTributacaoItensNFe As String,  _
                    ByVal qTributacaoItensNFe As Decimal,  _
                    ByVal vUnTributacaoItensNFe As Decimal,  _
                    ByVal vFreteItensNFe As Decimal,  _
                    ByVal vSeguroItensNFe As Decimal,  _
                    ByVal vDescontoItensNFe As Decimal,  _
                    ByVal vOutrosItensNFe As Decimal,  _
                    ByVal vTotalTribItensNFe As Decimal,  _
                    ByVal IndicadorTotal As Integer,  _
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
                    ByVal ModBaseCalcImpItensNFe As Integer,  _
                    ByVal pRedBCImpItensNFe As Double,  _
                    ByVal vBaseCalcImpItensNFe As Decimal,  _
                    ByVal pICMSImpItensNFe As Double,  _
                    ByVal vICMSImpItensNFe As Decimal,  _
                    ByVal ModBaseCalcSTImpItensNFe As Integer,  _
                    ByVal pMVASTImpItensNFe As Double,  _
                    ByVal pRedBCSTImpItensNFe As Double,  _
                    ByVal vBaseCalcSTImpItensNFe As Decimal,  _
                    ByVal pICMSSTImpItensNFe As Double,  _
                    ByVal vICMSSTImpItensNFe As Decimal,  _
                    ByVal vBaseCalcSTRetImpItensNFe As Decimal,  _
                    ByVal vICMSRetImpItensNFe As Decimal,  _
                    ByVal vBCSTDestImpItensNFe As Decimal,  _
                    ByVal vICMSSTDestImpItensNFe As Decimal,  _
                    ByVal MotDestICMSImpItensNFe As Integer,  _
                    ByVal pBCOpImpItensNFe As Double,  _
                    ByVal UFSTImpItensNFe As String,  _
                    ByVal pCredSNImpItensNFe As Double,  _
                    ByVal vCredICMSSNImpItensNFe As Decimal,  _
                    ByVal vICMSDesonImpItensNFe As Decimal,  _
                    ByVal vICMSOpImpItensNFe As Decimal,  _
                    ByVal pDifImpItensNFe As Double,  _
                    ByVal vICMSDIFImpItensNFe As Decimal,  _
                    ByVal clEnqImpItensNFe As String,  _
                    ByVal CNPJProdImpItensNFe As String,  _
                    ByVal cSeloImpItensNFe As String,  _
                    ByVal cEnqImpItensNFe As Double,  _
                    ByVal CSTIPIImpItensNFe As String,  _
                    ByVal vBaseCalcIPIImpItensNFe As Decimal,  _
                    ByVal pIPIImpItensNFe As Double,  _
                    ByVal vIPIImpItensNFe As Decimal,  _
                    ByVal qUnidImpItensNFe As Double,  _
                    ByVal vUnidImpItensNFe As Decimal,  _
                    ByVal vBaseCalcIInfoImpItensNFe As Decimal,  _
                    ByVal vDespAduImpItensNFe As Decimal,  _
                    ByVal vIInfoImpItensNFe As Decimal,  _
                    ByVal vIOFImpItensNFe As Decimal,  _
                    ByVal CSTPISImpItensNFe As String,  _
                    ByVal vBaseCalcPISImpItensNFe As Decimal,  _
                    ByVal pPISImpItensNFe As Double,  _
                    ByVal vPISImpItensNFe As Decimal,  _
                    ByVal qBaseCalcProdPISImpItensNFe As Double,  _
                    ByVal vAliqProdPISImpItensNFe As Decimal,  _
                    ByVal vBaseCalcPISSTImpItensNFe As Decimal,  _
                    ByVal pPISSTImpItensNFe As Double,  _
                    ByVal vPISSTImpItensNFe As Decimal,  _
                    ByVal qBaseCalcProdPISSTImpItensNFe As Double,  _
                    ByVal vAliqProdPISSTImpItensNFe As Decimal,  _
                    ByVal CSTCofinsImpItensNFe As String,  _
                    ByVal vBaseCalcCofinsImpItensNFe As Decimal,  _
                    ByVal pCofinsImpItensNFe As Double,  _
                    ByVal vCofinsImpItensNFe As Decimal,  _
                    ByVal qBaseCalcProdCofinsImpItensNFe As Double,  _
                    ByVal vAliqProdCofinsImpItensNFe As Decimal,  _
                    ByVal vBaseCalcCofinsSTImpItensNFe As Decimal,  _
                    ByVal pCofinsSTImpItensNFe As Double,  _
                    ByVal vCofinsSTImpItensNFe As Decimal,  _
                    ByVal qBaseCalcCofinsSTImpItensNFe As Double,  _
                    ByVal vAliqProdCofinsSTImpItensNFe As Decimal,  _
                    ByVal vBaseCalcISSQNImpItensNFe As Decimal,  _
                    ByVal vAliqSSQNImpItensNFe As Decimal,  _
                    ByVal cMunFGSSQNImpItensNFe As String,  _
                    ByVal cLisServSSQNImpItensNFe As Integer,  _
                    ByVal cSitTribSSQNImpItensNFe As String,  _
                    ByVal InfoAdicionalProdItensNFe As String,  _
                    ByVal IdEmpresaItensNFe As Integer) As Itens_NFeRow
            Dim rowItens_NFeRow As Itens_NFeRow = CType(Me.NewRow,Itens_NFeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, NumeroNFeCabItensNFe, nItemNFe, cProdutoItensNFe, cEANItensNFe, NomeProdutoItensNFe, NCMItensNFe, CESTItensNFe, NveOpcItensNFe, EXTIPEItensNFe, CFOPItensNFe, uComercializacaoItensNFe, qComercializacaoItensNFe, vUnComercializacaoItensNFe, vProdutosItensNFe, cEANTributacaoItensNFe, uTributacaoItensNFe, qTributacaoItensNFe, vUnTributacaoItensNFe, vFreteItensNFe, vSeguroItensNFe, vDescontoItensNFe, vOutrosItensNFe, vTotalTribItensNFe, IndicadorTotal, DadosImportacaoItensNFe, DetExportacaoOpcItensNFe, DetEspecificoItensNFe, xPedidoItensNFe, nItemPedidoItensNFe, nFCIOpcItensNFe, VeiculoProdItensNFe, MedicamentoItensNFe, ArmamentosItensNFe, CombustiveisItensNFe, nRECOPI, OrigemImpItensNFe, CSTImpItensNFe, ModBaseCalcImpItensNFe, pRedBCImpItensNFe, vBaseCalcImpItensNFe, pICMSImpItensNFe, vICMSImpItensNFe, ModBaseCalcSTImpItensNFe, pMVASTImpItensNFe, pRedBCSTImpItensNFe, vBaseCalcSTImpItensNFe, pICMSSTImpItensNFe, vICMSSTImpItensNFe, vBaseCalcSTRetImpItensNFe, vICMSRetImpItensNFe, vBCSTDestImpItensNFe, vICMSSTDestImpItensNFe, MotDestICMSImpItensNFe, pBCOpImpItensNFe, UFSTImpItensNFe, pCredSNImpItensNFe, vCredICMSSNImpItensNFe, vICMSDesonImpItensNFe, vICMSOpImpItensNFe, pDifImpItensNFe, vICMSDIFImpItensNFe, clEnqImpItensNFe, CNPJProdImpItensNFe, cSeloImpItensNFe, cEnqImpItensNFe, CSTIPIImpItensNFe, vBaseCalcIPIImpItensNFe, pIPIImpItensNFe, vIPIImpItensNFe, qUnidImpItensNFe, vUnidImpItensNFe, vBaseCalcIInfoImpItensNFe, vDespAduImpItensNFe, vIInfoImpItensNFe, vIOFImpItensNFe, CSTPISImpItensNFe, vBaseCalcPISImpItensNFe, pPISImpItensNFe, vPISImpItensNFe, qBaseCalcProdPISImpItensNFe, vAliqProdPISImpItensNFe, vBaseCalcPISSTImpItensNFe, pPISSTImpItensNFe, vPISSTImpItensNFe, qBaseCalcProdPISSTImpItensNFe, vAliqProdPISSTImpItensNFe, CSTCofinsImpItensNFe, vBaseCalcCofinsImpItensNFe, pCofinsImpItensNFe, vCofinsImpItensNFe, qBaseCalcProdCofinsImpItensNFe, vAliqProdCofinsImpItensNFe, vBaseCalcCofinsSTImpItensNFe, pCofinsSTImpItensNFe, vCofinsSTImpItensNFe, qBaseCalcCofinsSTImpItensNFe, vAliqProdCofinsSTImpItensNFe, vBaseCalcISSQNImpItensNFe, vAliqSSQNImpItensNFe, cMunFGSSQNImpItensNFe, cLisServSSQNImpItensNFe, cSitTribSSQNImpItensNFe, InfoAdicionalProdItensNFe, IdEmpresaItensNFe}
            If (Not (parentCabecalho_NFeRowByCabecalho_NFe_Itens_NFe) Is Nothing) Then
                columnValuesArray(1) = parentCabecalho_NFeRowByCabecalho_NFe_Itens_NFe(0)
            End If
            rowItens_NFeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowItens_NFeRow)
            Return rowItens_NFeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByControleItensNFe(ByVal ControleItensNFe As Integer) As Itens_NFeRow
            Return CType(Me.Rows.Find(New Object() {ControleItensNFe}),Itens_NFeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Itens_NFeDataTable = CType(MyBase.Clone,Itens_NFeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Itens_NFeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnControleItensNFe = MyBase.Columns("ControleItensNFe")
            Me.columnControleNFeCabItensNFe = MyBase.Columns("ControleNFeCabItensNFe")
            Me.columnNumeroNFeCabItensNFe = MyBase.Columns("NumeroNFeCabItensNFe")
            Me.columnnItemNFe = MyBase.Columns("nItemNFe")
            Me.columncProdutoItensNFe = MyBase.Columns("cProdutoItensNFe")
            Me.columncEANItensNFe = MyBase.Columns("cEANItensNFe")
            Me.columnNomeProdutoItensNFe = MyBase.Columns("NomeProdutoItensNFe")
            Me.columnNCMItensNFe = MyBase.Columns("NCMItensNFe")
            Me.columnCESTItensNFe = MyBase.Columns("CESTItensNFe")
            Me.columnNveOpcItensNFe = MyBase.Columns("NveOpcItensNFe")
            Me.columnEXTIPEItensNFe = MyBase.Columns("EXTIPEItensNFe")
            Me.columnCFOPItensNFe = MyBase.Columns("CFOPItensNFe")
            Me.columnuComercializacaoItensNFe = MyBase.Columns("uComercializacaoItensNFe")
            Me.columnqComercializacaoItensNFe = MyBase.Columns("qComercializacaoItensNFe")
            Me.columnvUnComercializacaoItensNFe = MyBase.Columns("vUnComercializacaoItensNFe")
            Me.columnvProdutosItensNFe = MyBase.Columns("vProdutosItensNFe")
            Me.columncEANTributacaoItensNFe = MyBase.Columns("cEANTributacaoItensNFe")
            Me.columnuTributacaoItensNFe = MyBase.Columns("uTributacaoItensNFe")
            Me.columnqTributacaoItensNFe = MyBase.Columns("qTributacaoItensNFe")
            Me.columnvUnTributacaoItensNFe = MyBase.Columns("vUnTributacaoItensNFe")
            Me.columnvFreteItensNFe = MyBase.Columns("vFreteItensNFe")
            Me.columnvSeguroItensNFe = MyBase.Columns("vSeguroItensNFe")
            Me.columnvDescontoItensNFe = MyBase.Columns("vDescontoItensNFe")
            Me.columnvOutrosItensNFe = MyBase.Columns("vOutrosItensNFe")
            Me.columnvTotalTribItensNFe = MyBase.Columns("vTotalTribItensNFe")
            Me.columnIndicadorTotal = MyBase.Columns("IndicadorTotal")
            Me.columnDadosImportacaoItensNFe = MyBase.Columns("DadosImportacaoItensNFe")
            Me.columnDetExportacaoOpcItensNFe = MyBase.Columns("DetExportacaoOpcItensNFe")
            Me.columnDetEspecificoItensNFe = MyBase.Columns("DetEspecificoItensNFe")
            Me.columnxPedidoItensNFe = MyBase.Columns("xPedidoItensNFe")
            Me.columnnItemPedidoItensNFe = MyBase.Columns("nItemPedidoItensNFe")
            Me.columnnFCIOpcItensNFe = MyBase.Columns("nFCIOpcItensNFe")
            Me.columnVeiculoProdItensNFe = MyBase.Columns("VeiculoProdItensNFe")
            Me.columnMedicamentoItensNFe = MyBase.Columns("MedicamentoItensNFe")
            Me.columnArmamentosItensNFe = MyBase.Columns("ArmamentosItensNFe")
            Me.columnCombustiveisItensNFe = MyBase.Columns("CombustiveisItensNFe")
            Me.columnnRECOPI = MyBase.Columns("nRECOPI")
            Me.columnOrigemImpItensNFe = MyBase.Columns("OrigemImpItensNFe")
            Me.columnCSTImpItensNFe = MyBase.Columns("CSTImpItensNFe")
            Me.columnModBaseCalcImpItensNFe = MyBase.Columns("ModBaseCalcImpItensNFe")
            Me.columnpRedBCImpItensNFe = MyBase.Columns("pRedBCImpItensNFe")
            Me.columnvBaseCalcImpItensNFe = MyBase.Columns("vBaseCalcImpItensNFe")
            Me.columnpICMSImpItensNFe = MyBase.Columns("pICMSImpItensNFe")
            Me.columnvICMSImpItensNFe = MyBase.Columns("vICMSImpItensNFe")
            Me.columnModBaseCalcSTImpItensNFe = MyBase.Columns("ModBaseCalcSTImpItensNFe")
            Me.columnpMVASTImpItensNFe = MyBase.Columns("pMVASTImpItensNFe")
            Me.columnpRedBCSTImpItensNFe = MyBase.Columns("pRedBCSTImpItensNFe")
            Me.columnvBaseCalcSTImpItensNFe = MyBase.Columns("vBaseCalcSTImpItensNFe")
            Me.columnpICMSSTImpItensNFe = MyBase.Columns("pICMSSTImpItensNFe")
            Me.columnvICMSSTImpItensNFe = MyBase.Columns("vICMSSTImpItensNFe")
            Me.columnvBaseCalcSTRetImpItensNFe = MyBase.Columns("vBaseCalcSTRetImpItensNFe")
            Me.columnvICMSRetImpItensNFe = MyBase.Columns("vICMSRetImpItensNFe")
            Me.columnvBCSTDestImpItensNFe = MyBase.Columns("vBCSTDestImpItensNFe")
            Me.columnvICMSSTDestImpItensNFe = MyBase.Columns("vICMSSTDestImpItensNFe")
            Me.columnMotDestICMSImpItensNFe = MyBase.Columns("MotDestICMSImpItensNFe")
            Me.columnpBCOpImpItensNFe = MyBase.Columns("pBCOpImpItensNFe")
            Me.columnUFSTImpItensNFe = MyBase.Columns("UFSTImpItensNFe")
            Me.columnpCredSNImpItensNFe = MyBase.Columns("pCredSNImpItensNFe")
            Me.columnvCredICMSSNImpItensNFe = MyBase.Columns("vCredICMSSNImpItensNFe")
            Me.columnvICMSDesonImpItensNFe = MyBase.Columns("vICMSDesonImpItensNFe")
            Me.columnvICMSOpImpItensNFe = MyBase.Columns("vICMSOpImpItensNFe")
            Me.columnpDifImpItensNFe = MyBase.Columns("pDifImpItensNFe")
            Me.columnvICMSDIFImpItensNFe = MyBase.Columns("vICMSDIFImpItensNFe")
            Me.columnclEnqImpItensNFe = MyBase.Columns("clEnqImpItensNFe")
            Me.columnCNPJProdImpItensNFe = MyBase.Columns("CNPJProdImpItensNFe")
            Me.columncSeloImpItensNFe = MyBase.Columns("cSeloImpItensNFe")
            Me.columncEnqImpItensNFe = MyBase.Columns("cEnqImpItensNFe")
            Me.columnCSTIPIImpItensNFe = MyBase.Columns("CSTIPIImpItensNFe")
            Me.columnvBaseCalcIPIImpItensNFe = MyBase.Columns("vBaseCalcIPIImpItensNFe")
            Me.columnpIPIImpItensNFe = MyBase.Columns("pIPIImpItensNFe")
            Me.columnvIPIImpItensNFe = MyBase.Columns("vIPIImpItensNFe")
            Me.columnqUnidImpItensNFe = MyBase.Columns("qUnidImpItensNFe")
            Me.columnvUnidImpItensNFe = MyBase.Columns("vUnidImpItensNFe")
            Me.columnvBaseCalcIInfoImpItensNFe = MyBase.Columns("vBaseCalcIInfoImpItensNFe")
            Me.columnvDespAduImpItensNFe = MyBase.Columns("vDespAduImpItensNFe")
            Me.columnvIInfoImpItensNFe = MyBase.Columns("vIInfoImpItensNFe")
            Me.columnvIOFImpItensNFe = MyBase.Columns("vIOFImpItensNFe")
            Me.columnCSTPISImpItensNFe = MyBase.Columns("CSTPISImpItensNFe")
            Me.columnvBaseCalcPISImpItensNFe = MyBase.Columns("vBaseCalcPISImpItensNFe")
            Me.columnpPISImpItensNFe = MyBase.Columns("pPISImpItensNFe")
            Me.columnvPISImpItensNFe = MyBase.Columns("vPISImpItensNFe")
            Me.columnqBaseCalcProdPISImpItensNFe = MyBase.Columns("qBaseCalcProdPISImpItensNFe")
            Me.columnvAliqProdPISImpItensNFe = MyBase.Columns("vAliqProdPISImpItensNFe")
            Me.columnvBaseCalcPISSTImpItensNFe = MyBase.Columns("vBaseCalcPISSTImpItensNFe")
            Me.columnpPISSTImpItensNFe = MyBase.Columns("pPISSTImpItensNFe")
            Me.columnvPISSTImpItensNFe = MyBase.Columns("vPISSTImpItensNFe")
            Me.columnqBaseCalcProdPISSTImpItensNFe = MyBase.Columns("qBaseCalcProdPISSTImpItensNFe")
            Me.columnvAliqProdPISSTImpItensNFe = MyBase.Columns("vAliqProdPISSTImpItensNFe")
            Me.columnCSTCofinsImpItensNFe = MyBase.Columns("CSTCofinsImpItensNFe")
            Me.columnvBaseCalcCofinsImpItensNFe = MyBase.Columns("vBaseCalcCofinsImpItensNFe")
            Me.columnpCofinsImpItensNFe = MyBase.Columns("pCofinsImpItensNFe")
            Me.columnvCofinsImpItensNFe = MyBase.Columns("vCofinsImpItensNFe")
            Me.columnqBaseCalcProdCofinsImpItensNFe = MyBase.Columns("qBaseCalcProdCofinsImpItensNFe")
            Me.columnvAliqProdCofinsImpItensNFe = MyBase.Columns("vAliqProdCofinsImpItensNFe")
            Me.columnvBaseCalcCofinsSTImpItensNFe = MyBase.Columns("vBaseCalcCofinsSTImpItensNFe")
            Me.columnpCofinsSTImpItensNFe = MyBase.Columns("pCofinsSTImpItensNFe")
            Me.columnvCofinsSTImpItensNFe = MyBase.Columns("vCofinsSTImpItensNFe")
            Me.columnqBaseCalcCofinsSTImpItensNFe = MyBase.Columns("qBaseCalcCofinsSTImpItensNFe")
            Me.columnvAliqProdCofinsSTImpItensNFe = MyBase.Columns("vAliqProdCofinsSTImpItensNFe")
            Me.columnvBaseCalcISSQNImpItensNFe = MyBase.Columns("vBaseCalcISSQNImpItensNFe")
            Me.columnvAliqSSQNImpItensNFe = MyBase.Columns("vAliqSSQNImpItensNFe")
            Me.columncMunFGSSQNImpItensNFe = MyBase.Columns("cMunFGSSQNImpItensNFe")
            Me.columncLisServSSQNImpItensNFe = MyBase.Columns("cLisServSSQNImpItensNFe")
            Me.columncSitTribSSQNImpItensNFe = MyBase.Columns("cSitTribSSQNImpItensNFe")
            Me.columnInfoAdicionalProdItensNFe = MyBase.Columns("InfoAdicionalProdItensNFe")
            Me.columnIdEmpresaItensNFe = MyBase.Columns("IdEmpresaItensNFe")
        End Sub
        
    End Class
    
End Class
