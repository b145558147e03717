Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Cabecalho_NFeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetCCe_NFeRows() As CCe_NFeRow()
            If (Me.Table.ChildRelations("Cabecalho_NFe_CCe_NFe") Is Nothing) Then
                Return New CCe_NFeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Cabecalho_NFe_CCe_NFe")),CCe_NFeRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetItens_NFeRows() As Itens_NFeRow()
            If (Me.Table.ChildRelations("Cabecalho_NFe_Itens_NFe") Is Nothing) Then
                Return New Itens_NFeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Cabecalho_NFe_Itens_NFe")),Itens_NFeRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetDuplicatas_NFeRows() As Duplicatas_NFeRow()
            If (Me.Table.ChildRelations("Cabecalho_NFe_Duplicatas_NFe") Is Nothing) Then
                Return New Duplicatas_NFeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Cabecalho_NFe_Duplicatas_NFe")),Duplicatas_NFeRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Duplicatas_NFeRow
        Inherits Global.System.Data.DataRow
        
        Private tableDuplicatas_NFe As Duplicatas_NFeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDuplicatas_NFe = CType(Me.Table,Duplicatas_NFeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControleDup() As Integer
            Get
                Return CType(Me(Me.tableDuplicatas_NFe.ControleDupColumn),Integer)
            End Get
            Set
                Me(Me.tableDuplicatas_NFe.ControleDupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControleNFeCabDup() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDuplicatas_NFe.ControleNFeCabDupColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ControleNFeCabDup' na tabela 'Duplicatas_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDuplicatas_NFe.ControleNFeCabDupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControleFatDup() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDuplicatas_NFe.ControleFatDupColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ControleFatDup' na tabela 'Duplicatas_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDuplicatas_NFe.ControleFatDupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nDuplicataDup() As String
            Get
                Try 
                    Return CType(Me(Me.tableDuplicatas_NFe.nDuplicataDupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nDuplicataDup' na tabela 'Duplicatas_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDuplicatas_NFe.nDuplicataDupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dVencimentoDup() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDuplicatas_NFe.dVencimentoDupColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dVencimentoDup' na tabela 'Duplicatas_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDuplicatas_NFe.dVencimentoDupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vDuplicataDup() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDuplicatas_NFe.vDuplicataDupColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vDuplicataDup' na tabela 'Duplicatas_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDuplicatas_NFe.vDuplicataDupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fatura_NFeRow() As Fatura_NFeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Fatura_NFe_Duplicatas_NFe")),Fatura_NFeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Fatura_NFe_Duplicatas_NFe"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cabecalho_NFeRow() As Cabecalho_NFeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Cabecalho_NFe_Duplicatas_NFe")),Cabecalho_NFeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Cabecalho_NFe_Duplicatas_NFe"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsControleNFeCabDupNull() As Boolean
            Return Me.IsNull(Me.tableDuplicatas_NFe.ControleNFeCabDupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetControleNFeCabDupNull()
            Me(Me.tableDuplicatas_NFe.ControleNFeCabDupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsControleFatDupNull() As Boolean
            Return Me.IsNull(Me.tableDuplicatas_NFe.ControleFatDupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetControleFatDupNull()
            Me(Me.tableDuplicatas_NFe.ControleFatDupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnDuplicataDupNull() As Boolean
            Return Me.IsNull(Me.tableDuplicatas_NFe.nDuplicataDupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnDuplicataDupNull()
            Me(Me.tableDuplicatas_NFe.nDuplicataDupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdVencimentoDupNull() As Boolean
            Return Me.IsNull(Me.tableDuplicatas_NFe.dVencimentoDupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdVencimentoDupNull()
            Me(Me.tableDuplicatas_NFe.dVencimentoDupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvDuplicataDupNull() As Boolean
            Return Me.IsNull(Me.tableDuplicatas_NFe.vDuplicataDupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvDuplicataDupNull()
            Me(Me.tableDuplicatas_NFe.vDuplicataDupColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Fatura_NFeRow
        Inherits Global.System.Data.DataRow
        
        Private tableFatura_NFe As Fatura_NFeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFatura_NFe = CType(Me.Table,Fatura_NFeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControleFat() As Integer
            Get
                Return CType(Me(Me.tableFatura_NFe.ControleFatColumn),Integer)
            End Get
            Set
                Me(Me.tableFatura_NFe.ControleFatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControleNFeCabFat() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFatura_NFe.ControleNFeCabFatColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ControleNFeCabFat' na tabela 'Fatura_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatura_NFe.ControleNFeCabFatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nFaturaFat() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFatura_NFe.nFaturaFatColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nFaturaFat' na tabela 'Fatura_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatura_NFe.nFaturaFatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vOrigemFat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFatura_NFe.vOrigemFatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vOrigemFat' na tabela 'Fatura_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatura_NFe.vOrigemFatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vDescFat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFatura_NFe.vDescFatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vDescFat' na tabela 'Fatura_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatura_NFe.vDescFatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vLiquidoFat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFatura_NFe.vLiquidoFatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vLiquidoFat' na tabela 'Fatura_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatura_NFe.vLiquidoFatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cabecalho_NFeRow() As Cabecalho_NFeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Cabecalho_NFe_Fatura_NFe")),Cabecalho_NFeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Cabecalho_NFe_Fatura_NFe"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsControleNFeCabFatNull() As Boolean
            Return Me.IsNull(Me.tableFatura_NFe.ControleNFeCabFatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetControleNFeCabFatNull()
            Me(Me.tableFatura_NFe.ControleNFeCabFatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnFaturaFatNull() As Boolean
            Return Me.IsNull(Me.tableFatura_NFe.nFaturaFatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnFaturaFatNull()
            Me(Me.tableFatura_NFe.nFaturaFatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvOrigemFatNull() As Boolean
            Return Me.IsNull(Me.tableFatura_NFe.vOrigemFatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvOrigemFatNull()
            Me(Me.tableFatura_NFe.vOrigemFatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvDescFatNull() As Boolean
            Return Me.IsNull(Me.tableFatura_NFe.vDescFatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvDescFatNull()
            Me(Me.tableFatura_NFe.vDescFatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvLiquidoFatNull() As Boolean
            Return Me.IsNull(Me.tableFatura_NFe.vLiquidoFatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvLiquidoFatNull()
            Me(Me.tableFatura_NFe.vLiquidoFatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetDuplicatas_NFeRows() As Duplicatas_NFeRow()
            If (Me.Table.ChildRelations("Fatura_NFe_Duplicatas_NFe") Is Nothing) Then
                Return New Duplicatas_NFeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Fatura_NFe_Duplicatas_NFe")),Duplicatas_NFeRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Itens_NFeRow
        Inherits Global.System.Data.DataRow
        
        Private tableItens_NFe As Itens_NFeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableItens_NFe = CType(Me.Table,Itens_NFeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControleItensNFe() As Integer
            Get
                Return CType(Me(Me.tableItens_NFe.ControleItensNFeColumn),Integer)
            End Get
            Set
                Me(Me.tableItens_NFe.ControleItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControleNFeCabItensNFe() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.ControleNFeCabItensNFeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ControleNFeCabItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.ControleNFeCabItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NumeroNFeCabItensNFe() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.NumeroNFeCabItensNFeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NumeroNFeCabItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.NumeroNFeCabItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nItemNFe() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.nItemNFeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nItemNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.nItemNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cProdutoItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.cProdutoItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cProdutoItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.cProdutoItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cEANItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.cEANItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cEANItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.cEANItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NomeProdutoItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.NomeProdutoItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NomeProdutoItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.NomeProdutoItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCMItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.NCMItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NCMItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.NCMItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CESTItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.CESTItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CESTItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.CESTItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NveOpcItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.NveOpcItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NveOpcItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.NveOpcItensNFeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
