Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CadastroItens_NFeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcSitTribSSQNImpCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.cSitTribSSQNImpCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInfoAdicionalProdCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.InfoAdicionalProdCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInfoAdicionalProdCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.InfoAdicionalProdCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCESTCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.CESTCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCESTCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.CESTCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Inultilzacao_NFeRow
        Inherits Global.System.Data.DataRow
        
        Private tableInultilzacao_NFe As Inultilzacao_NFeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInultilzacao_NFe = CType(Me.Table,Inultilzacao_NFeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControleInult() As Integer
            Get
                Return CType(Me(Me.tableInultilzacao_NFe.ControleInultColumn),Integer)
            End Get
            Set
                Me(Me.tableInultilzacao_NFe.ControleInultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControleNFeCabInult() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInultilzacao_NFe.ControleNFeCabInultColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ControleNFeCabInult' na tabela 'Inultilzacao_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInultilzacao_NFe.ControleNFeCabInultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CnpjEmpresaInult() As String
            Get
                Try 
                    Return CType(Me(Me.tableInultilzacao_NFe.CnpjEmpresaInultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CnpjEmpresaInult' na tabela 'Inultilzacao_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInultilzacao_NFe.CnpjEmpresaInultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModNFeInult() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInultilzacao_NFe.ModNFeInultColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ModNFeInult' na tabela 'Inultilzacao_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInultilzacao_NFe.ModNFeInultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AnoInult() As String
            Get
                Try 
                    Return CType(Me(Me.tableInultilzacao_NFe.AnoInultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AnoInult' na tabela 'Inultilzacao_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInultilzacao_NFe.AnoInultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SerieInult() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInultilzacao_NFe.SerieInultColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SerieInult' na tabela 'Inultilzacao_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInultilzacao_NFe.SerieInultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NumInicialInult() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInultilzacao_NFe.NumInicialInultColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NumInicialInult' na tabela 'Inultilzacao_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInultilzacao_NFe.NumInicialInultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NumFinalInult() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInultilzacao_NFe.NumFinalInultColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NumFinalInult' na tabela 'Inultilzacao_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInultilzacao_NFe.NumFinalInultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MotivoInult() As String
            Get
                Try 
                    Return CType(Me(Me.tableInultilzacao_NFe.MotivoInultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'MotivoInult' na tabela 'Inultilzacao_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInultilzacao_NFe.MotivoInultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsControleNFeCabInultNull() As Boolean
            Return Me.IsNull(Me.tableInultilzacao_NFe.ControleNFeCabInultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetControleNFeCabInultNull()
            Me(Me.tableInultilzacao_NFe.ControleNFeCabInultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCnpjEmpresaInultNull() As Boolean
            Return Me.IsNull(Me.tableInultilzacao_NFe.CnpjEmpresaInultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCnpjEmpresaInultNull()
            Me(Me.tableInultilzacao_NFe.CnpjEmpresaInultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsModNFeInultNull() As Boolean
            Return Me.IsNull(Me.tableInultilzacao_NFe.ModNFeInultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetModNFeInultNull()
            Me(Me.tableInultilzacao_NFe.ModNFeInultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAnoInultNull() As Boolean
            Return Me.IsNull(Me.tableInultilzacao_NFe.AnoInultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAnoInultNull()
            Me(Me.tableInultilzacao_NFe.AnoInultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSerieInultNull() As Boolean
            Return Me.IsNull(Me.tableInultilzacao_NFe.SerieInultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSerieInultNull()
            Me(Me.tableInultilzacao_NFe.SerieInultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNumInicialInultNull() As Boolean
            Return Me.IsNull(Me.tableInultilzacao_NFe.NumInicialInultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNumInicialInultNull()
            Me(Me.tableInultilzacao_NFe.NumInicialInultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNumFinalInultNull() As Boolean
            Return Me.IsNull(Me.tableInultilzacao_NFe.NumFinalInultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNumFinalInultNull()
            Me(Me.tableInultilzacao_NFe.NumFinalInultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMotivoInultNull() As Boolean
            Return Me.IsNull(Me.tableInultilzacao_NFe.MotivoInultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMotivoInultNull()
            Me(Me.tableInultilzacao_NFe.MotivoInultColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CCe_NFeRow
        Inherits Global.System.Data.DataRow
        
        Private tableCCe_NFe As CCe_NFeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCCe_NFe = CType(Me.Table,CCe_NFeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControleCCe() As Integer
            Get
                Return CType(Me(Me.tableCCe_NFe.ControleCCeColumn),Integer)
            End Get
            Set
                Me(Me.tableCCe_NFe.ControleCCeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControleNFeCabCCe() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCCe_NFe.ControleNFeCabCCeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ControleNFeCabCCe' na tabela 'CCe_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCCe_NFe.ControleNFeCabCCeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SeqEventoCCe() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCCe_NFe.SeqEventoCCeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SeqEventoCCe' na tabela 'CCe_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCCe_NFe.SeqEventoCCeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ChaveNFeCCe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCCe_NFe.ChaveNFeCCeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ChaveNFeCCe' na tabela 'CCe_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCCe_NFe.ChaveNFeCCeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CNPJEmpresaCCe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCCe_NFe.CNPJEmpresaCCeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CNPJEmpresaCCe' na tabela 'CCe_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCCe_NFe.CNPJEmpresaCCeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TextoCorrecao() As String
            Get
                Try 
                    Return CType(Me(Me.tableCCe_NFe.TextoCorrecaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TextoCorrecao' na tabela 'CCe_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCCe_NFe.TextoCorrecaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cStatusCCe() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCCe_NFe.cStatusCCeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cStatusCCe' na tabela 'CCe_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCCe_NFe.cStatusCCeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MotivoStatusCCe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCCe_NFe.MotivoStatusCCeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'MotivoStatusCCe' na tabela 'CCe_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCCe_NFe.MotivoStatusCCeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoEventoCCe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCCe_NFe.TipoEventoCCeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TipoEventoCCe' na tabela 'CCe_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCCe_NFe.TipoEventoCCeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EventoCCe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCCe_NFe.EventoCCeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'EventoCCe' na tabela 'CCe_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCCe_NFe.EventoCCeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DhRecbtoCCe() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCCe_NFe.DhRecbtoCCeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DhRecbtoCCe' na tabela 'CCe_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCCe_NFe.DhRecbtoCCeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProtocoloCCe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCCe_NFe.ProtocoloCCeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ProtocoloCCe' na tabela 'CCe_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCCe_NFe.ProtocoloCCeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cabecalho_NFeRow() As Cabecalho_NFeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Cabecalho_NFe_CCe_NFe")),Cabecalho_NFeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Cabecalho_NFe_CCe_NFe"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsControleNFeCabCCeNull() As Boolean
            Return Me.IsNull(Me.tableCCe_NFe.ControleNFeCabCCeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetControleNFeCabCCeNull()
            Me(Me.tableCCe_NFe.ControleNFeCabCCeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSeqEventoCCeNull() As Boolean
            Return Me.IsNull(Me.tableCCe_NFe.SeqEventoCCeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSeqEventoCCeNull()
            Me(Me.tableCCe_NFe.SeqEventoCCeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsChaveNFeCCeNull() As Boolean
            Return Me.IsNull(Me.tableCCe_NFe.ChaveNFeCCeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetChaveNFeCCeNull()
            Me(Me.tableCCe_NFe.ChaveNFeCCeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCNPJEmpresaCCeNull() As Boolean
            Return Me.IsNull(Me.tableCCe_NFe.CNPJEmpresaCCeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCNPJEmpresaCCeNull()
            Me(Me.tableCCe_NFe.CNPJEmpresaCCeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTextoCorrecaoNull() As Boolean
            Return Me.IsNull(Me.tableCCe_NFe.TextoCorrecaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTextoCorrecaoNull()
            Me(Me.tableCCe_NFe.TextoCorrecaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscStatusCCeNull() As Boolean
            Return Me.IsNull(Me.tableCCe_NFe.cStatusCCeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcStatusCCeNull()
            Me(Me.tableCCe_NFe.cStatusCCeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
