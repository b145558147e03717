Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CadastroItens_NFeDataTable
        Inherits Global.System.Data.TypedTableBase(Of CadastroItens_NFeRow)
        

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vDespAduImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvDespAduImpCadItensNFe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vIInfoImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvIInfoImpCadItensNFe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vIOFImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvIOFImpCadItensNFe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CSTPISImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTPISImpCadItensNFe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vBaseCalcPISImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvBaseCalcPISImpCadItensNFe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pPISImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpPISImpCadItensNFe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vPISImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvPISImpCadItensNFe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBaseCalcProdPISImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBaseCalcProdPISImpCadItensNFe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vAliqProdPISImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvAliqProdPISImpCadItensNFe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vBaseCalcPISSTImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvBaseCalcPISSTImpCadItensNFe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pPISSTImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpPISSTImpCadItensNFe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vPISSTImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvPISSTImpCadItensNFe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBaseCalcProdPISSTImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBaseCalcProdPISSTImpCadItensNFe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vAliqProdPISSTImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvAliqProdPISSTImpCadItensNFe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CSTCofinsImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTCofinsImpCadItensNFe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vBaseCalcCofinsImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvBaseCalcCofinsImpCadItensNFe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pCofinsImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpCofinsImpCadItensNFe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vCofinsImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvCofinsImpCadItensNFe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBaseCalcProdCofinsImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBaseCalcProdCofinsImpCadItensNFe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vAliqProdCofinsImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvAliqProdCofinsImpCadItensNFe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vBaseCalcCofinsSTImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvBaseCalcCofinsSTImpCadItensNFe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pCofinsSTImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpCofinsSTImpCadItensNFe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vCofinsSTImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvCofinsSTImpCadItensNFe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBaseCalcCofinsSTImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBaseCalcCofinsSTImpCadItensNFe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vAliqProdCofinsSTImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvAliqProdCofinsSTImpCadItensNFe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vBaseCalcISSQNImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvBaseCalcISSQNImpCadItensNFe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vAliqSSQNImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvAliqSSQNImpCadItensNFe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cMunFGSSQNImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncMunFGSSQNImpCadItensNFe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cLisServSSQNImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncLisServSSQNImpCadItensNFe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cSitTribSSQNImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncSitTribSSQNImpCadItensNFe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InfoAdicionalProdCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInfoAdicionalProdCadItensNFe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CESTCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCESTCadItensNFe
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CadastroItens_NFeRow
            Get
                Return CType(Me.Rows(index), CadastroItens_NFeRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddCadastroItens_NFeRow(ByVal row As CadastroItens_NFeRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddCadastroItens_NFeRow( _
                    ByVal cProdutoCadItensNFe As String,  _
                    ByVal cEANCadItensNFe As String,  _
                    ByVal NomeProdutoCadItensNFe As String,  _
                    ByVal NCMCadItensNFe As String,  _
                    ByVal NveOpcCadItensNFe As String,  _
                    ByVal EXTIPECadItensNFe As String,  _
                    ByVal CFOPCadItensNFe As Integer,  _
                    ByVal uComercializacaoCadItensNFe As String,  _
                    ByVal qComercializacaoCadItensNFe As String,  _
                    ByVal vUnComercializacaoCadItensNFe As Decimal,  _
                    ByVal cEANTributacaoCadItensNFe As String,  _
                    ByVal uTributacaoCadItensNFe As String,  _
                    ByVal qTributacaoCadItensNFe As String,  _
                    ByVal vUnTributacaoCadItensNFe As Decimal,  _
                    ByVal OrigemImpCadItensNFe As String,  _
                    ByVal CSTImpCadItensNFe As String,  _
                    ByVal CSOSNImpCadItensNFe As String,  _
                    ByVal ModBaseCalcImpCadItensNFe As Integer,  _
                    ByVal pRedBCImpCadItensNFe As Double,  _
                    ByVal vBaseCalcImpCadItensNFe As Decimal,  _
                    ByVal pICMSImpCadItensNFe As Double,  _
                    ByVal vICMSImpCadItensNFe As Decimal,  _
                    ByVal ModBaseCalcSTImpCadItensNFe As Integer,  _
                    ByVal pMVASTImpCadItensNFe As Double,  _
                    ByVal pRedBCSTImpCadItensNFe As Double,  _
                    ByVal vBaseCalcSTImpCadItensNFe As Decimal,  _
                    ByVal pICMSSTImpCadItensNFe As Double,  _
                    ByVal vICMSSTImpCadItensNFe As Decimal,  _
                    ByVal vBaseCalcSTRetImpCadItensNFe As Decimal,  _
                    ByVal vICMSRetImpCadItensNFe As Decimal,  _
                    ByVal vBCSTDestImpCadItensNFe As Decimal,  _
                    ByVal vICMSSTDestImpCadItensNFe As Decimal,  _
                    ByVal MotDestICMSImpCadItensNFe As Integer,  _
                    ByVal pBCOpImpCadItensNFe As Double,  _
                    ByVal UFSTImpCadItensNFe As String,  _
                    ByVal pCredSNImpCadItensNFe As Double,  _
                    ByVal vCredICMSSNImpCadItensNFe As Decimal,  _
                    ByVal vICMSDesonImpCadItensNFe As Decimal,  _
                    ByVal vICMSOpImpCadItensNFe As Decimal,  _
                    ByVal pDifImpCadItensNFe As Double,  _
                    ByVal vICMSDIFImpCadItensNFe As Decimal,  _
                    ByVal clEnqImpCadItensNFe As String,  _
                    ByVal CNPJProdImpCadItensNFe As String,  _
                    ByVal cSeloImpCadItensNFe As String,  _
                    ByVal cEnqImpCadItensNFe As Double,  _
                    ByVal CSTIPIImpCadItensNFe As String,  _
                    ByVal vBaseCalcIPIImpCadItensNFe As Decimal,  _
                    ByVal pIPIImpCadItensNFe As Double,  _
                    ByVal vIPIImpCadItensNFe As Decimal,  _
                    ByVal qUnidImpCadItensNFe As Double,  _
                    ByVal vUnidImpCadItensNFe As Decimal,  _
                    ByVal vBaseCalcIInfoImpCadItensNFe As Decimal,  _
                    ByVal vDespAduImpCadItensNFe As Decimal,  _
                    ByVal vIInfoImpCadItensNFe As Decimal,  _
                    ByVal vIOFImpCadItensNFe As Decimal,  _
                    ByVal CSTPISImpCadItensNFe As String,  _
                    ByVal vBaseCalcPISImpCadItensNFe As Decimal,  _
                    ByVal pPISImpCadItensNFe As Double,  _
                    ByVal vPISImpCadItensNFe As Decimal,  _
                    ByVal qBaseCalcProdPISImpCadItensNFe As Double,  _
                    ByVal vAliqProdPISImpCadItensNFe As Decimal,  _
                    ByVal vBaseCalcPISSTImpCadItensNFe As Decimal,  _
                    ByVal pPISSTImpCadItensNFe As Double,  _
                    ByVal vPISSTImpCadItensNFe As Decimal,  _
                    ByVal qBaseCalcProdPISSTImpCadItensNFe As Double,  _
                    ByVal vAliqProdPISSTImpCadItensNFe As Decimal,  _
                    ByVal CSTCofinsImpCadItensNFe As String,  _
                    ByVal vBaseCalcCofinsImpCadItensNFe As Decimal,  _
                    ByVal pCofinsImpCadItensNFe As Double,  _
                    ByVal vCofinsImpCadItensNFe As Decimal,  _
                    ByVal qBaseCalcProdCofinsImpCadItensNFe As Double,  _
                    ByVal vAliqProdCofinsImpCadItensNFe As Decimal,  _
                    ByVal vBaseCalcCofinsSTImpCadItensNFe As Decimal,  _
                    ByVal pCofinsSTImpCadItensNFe As Double,  _
                    ByVal vCofinsSTImpCadItensNFe As Decimal,  _
                    ByVal qBaseCalcCofinsSTImpCadItensNFe As Double,  _
                    ByVal vAliqProdCofinsSTImpCadItensNFe As Decimal,  _
                    ByVal vBaseCalcISSQNImpCadItensNFe As Decimal,  _
                    ByVal vAliqSSQNImpCadItensNFe As Decimal,  _
                    ByVal cMunFGSSQNImpCadItensNFe As String,  _
                    ByVal cLisServSSQNImpCadItensNFe As Integer,  _
                    ByVal cSitTribSSQNImpCadItensNFe As String,  _
                    ByVal InfoAdicionalProdCadItensNFe As String,  _
                    ByVal CESTCadItensNFe As String) As CadastroItens_NFeRow
            Dim rowCadastroItens_NFeRow As CadastroItens_NFeRow = CType(Me.NewRow,CadastroItens_NFeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, cProdutoCadItensNFe, cEANCadItensNFe, NomeProdutoCadItensNFe, NCMCadItensNFe, NveOpcCadItensNFe, EXTIPECadItensNFe, CFOPCadItensNFe, uComercializacaoCadItensNFe, qComercializacaoCadItensNFe, vUnComercializacaoCadItensNFe, cEANTributacaoCadItensNFe, uTributacaoCadItensNFe, qTributacaoCadItensNFe, vUnTributacaoCadItensNFe, OrigemImpCadItensNFe, CSTImpCadItensNFe, CSOSNImpCadItensNFe, ModBaseCalcImpCadItensNFe, pRedBCImpCadItensNFe, vBaseCalcImpCadItensNFe, pICMSImpCadItensNFe, vICMSImpCadItensNFe, ModBaseCalcSTImpCadItensNFe, pMVASTImpCadItensNFe, pRedBCSTImpCadItensNFe, vBaseCalcSTImpCadItensNFe, pICMSSTImpCadItensNFe, vICMSSTImpCadItensNFe, vBaseCalcSTRetImpCadItensNFe, vICMSRetImpCadItensNFe, vBCSTDestImpCadItensNFe, vICMSSTDestImpCadItensNFe, MotDestICMSImpCadItensNFe, pBCOpImpCadItensNFe, UFSTImpCadItensNFe, pCredSNImpCadItensNFe, vCredICMSSNImpCadItensNFe, vICMSDesonImpCadItensNFe, vICMSOpImpCadItensNFe, pDifImpCadItensNFe, vICMSDIFImpCadItensNFe, clEnqImpCadItensNFe, CNPJProdImpCadItensNFe, cSeloImpCadItensNFe, cEnqImpCadItensNFe, CSTIPIImpCadItensNFe, vBaseCalcIPIImpCadItensNFe, pIPIImpCadItensNFe, vIPIImpCadItensNFe, qUnidImpCadItensNFe, vUnidImpCadItensNFe, vBaseCalcIInfoImpCadItensNFe, vDespAduImpCadItensNFe, vIInfoImpCadItensNFe, vIOFImpCadItensNFe, CSTPISImpCadItensNFe, vBaseCalcPISImpCadItensNFe, pPISImpCadItensNFe, vPISImpCadItensNFe, qBaseCalcProdPISImpCadItensNFe, vAliqProdPISImpCadItensNFe, vBaseCalcPISSTImpCadItensNFe, pPISSTImpCadItensNFe, vPISSTImpCadItensNFe, qBaseCalcProdPISSTImpCadItensNFe, vAliqProdPISSTImpCadItensNFe, CSTCofinsImpCadItensNFe, vBaseCalcCofinsImpCadItensNFe, pCofinsImpCadItensNFe, vCofinsImpCadItensNFe, qBaseCalcProdCofinsImpCadItensNFe, vAliqProdCofinsImpCadItensNFe, vBaseCalcCofinsSTImpCadItensNFe, pCofinsSTImpCadItensNFe, vCofinsSTImpCadItensNFe, qBaseCalcCofinsSTImpCadItensNFe, vAliqProdCofinsSTImpCadItensNFe, vBaseCalcISSQNImpCadItensNFe, vAliqSSQNImpCadItensNFe, cMunFGSSQNImpCadItensNFe, cLisServSSQNImpCadItensNFe, cSitTribSSQNImpCadItensNFe, InfoAdicionalProdCadItensNFe, CESTCadItensNFe}
            rowCadastroItens_NFeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCadastroItens_NFeRow)
            Return rowCadastroItens_NFeRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByControleCadItensNFe(ByVal ControleCadItensNFe As Integer) As CadastroItens_NFeRow
            Return CType(Me.Rows.Find(New Object() {ControleCadItensNFe}),CadastroItens_NFeRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CadastroItens_NFeDataTable = CType(MyBase.Clone,CadastroItens_NFeDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CadastroItens_NFeDataTable()
        End Function

    End Class

End Class
