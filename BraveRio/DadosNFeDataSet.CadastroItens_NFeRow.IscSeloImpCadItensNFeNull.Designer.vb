Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CadastroItens_NFeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscSeloImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.cSeloImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcSeloImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.cSeloImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscEnqImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.cEnqImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcEnqImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.cEnqImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCSTIPIImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.CSTIPIImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCSTIPIImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.CSTIPIImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvBaseCalcIPIImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.vBaseCalcIPIImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvBaseCalcIPIImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.vBaseCalcIPIImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspIPIImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.pIPIImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpIPIImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.pIPIImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvIPIImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.vIPIImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvIPIImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.vIPIImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqUnidImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.qUnidImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqUnidImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.qUnidImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvUnidImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.vUnidImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvUnidImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.vUnidImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvBaseCalcIInfoImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.vBaseCalcIInfoImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvBaseCalcIInfoImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.vBaseCalcIInfoImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvDespAduImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.vDespAduImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvDespAduImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.vDespAduImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvIInfoImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.vIInfoImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvIInfoImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.vIInfoImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvIOFImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.vIOFImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvIOFImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.vIOFImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCSTPISImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.CSTPISImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCSTPISImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.CSTPISImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvBaseCalcPISImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.vBaseCalcPISImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvBaseCalcPISImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.vBaseCalcPISImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspPISImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.pPISImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpPISImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.pPISImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvPISImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.vPISImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvPISImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.vPISImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqBaseCalcProdPISImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.qBaseCalcProdPISImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqBaseCalcProdPISImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.qBaseCalcProdPISImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvAliqProdPISImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.vAliqProdPISImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvAliqProdPISImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.vAliqProdPISImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvBaseCalcPISSTImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.vBaseCalcPISSTImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvBaseCalcPISSTImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.vBaseCalcPISSTImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspPISSTImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.pPISSTImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpPISSTImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.pPISSTImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvPISSTImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.vPISSTImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvPISSTImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.vPISSTImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqBaseCalcProdPISSTImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.qBaseCalcProdPISSTImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqBaseCalcProdPISSTImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.qBaseCalcProdPISSTImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvAliqProdPISSTImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.vAliqProdPISSTImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvAliqProdPISSTImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.vAliqProdPISSTImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCSTCofinsImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.CSTCofinsImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCSTCofinsImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.CSTCofinsImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvBaseCalcCofinsImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.vBaseCalcCofinsImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvBaseCalcCofinsImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.vBaseCalcCofinsImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspCofinsImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.pCofinsImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpCofinsImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.pCofinsImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvCofinsImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.vCofinsImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvCofinsImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.vCofinsImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqBaseCalcProdCofinsImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.qBaseCalcProdCofinsImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqBaseCalcProdCofinsImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.qBaseCalcProdCofinsImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvAliqProdCofinsImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.vAliqProdCofinsImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvAliqProdCofinsImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.vAliqProdCofinsImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvBaseCalcCofinsSTImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.vBaseCalcCofinsSTImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvBaseCalcCofinsSTImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.vBaseCalcCofinsSTImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspCofinsSTImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.pCofinsSTImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpCofinsSTImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.pCofinsSTImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvCofinsSTImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.vCofinsSTImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvCofinsSTImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.vCofinsSTImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqBaseCalcCofinsSTImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.qBaseCalcCofinsSTImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqBaseCalcCofinsSTImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.qBaseCalcCofinsSTImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvAliqProdCofinsSTImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.vAliqProdCofinsSTImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvAliqProdCofinsSTImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.vAliqProdCofinsSTImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvBaseCalcISSQNImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.vBaseCalcISSQNImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvBaseCalcISSQNImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.vBaseCalcISSQNImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvAliqSSQNImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.vAliqSSQNImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvAliqSSQNImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.vAliqSSQNImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscMunFGSSQNImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.cMunFGSSQNImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcMunFGSSQNImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.cMunFGSSQNImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscLisServSSQNImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.cLisServSSQNImpCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcLisServSSQNImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.cLisServSSQNImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscSitTribSSQNImpCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.cSitTribSSQNImpCadItensNFeColumn)
        End Function
        
    End Class
    
End Class
