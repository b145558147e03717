Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_ESTOQUERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValorReducaoVendaInfoCustoNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.ValorReducaoVendaInfoCustoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValorReducaoVendaInfoCustoNull()
            Me(Me.tableTAB_ESTOQUE.ValorReducaoVendaInfoCustoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSimplesPercVendaInfoCustoNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.SimplesPercVendaInfoCustoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSimplesPercVendaInfoCustoNull()
            Me(Me.tableTAB_ESTOQUE.SimplesPercVendaInfoCustoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValorPercVendaInfoCustoNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.ValorPercVendaInfoCustoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValorPercVendaInfoCustoNull()
            Me(Me.tableTAB_ESTOQUE.ValorPercVendaInfoCustoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValorSimplesVendaInfoCustoNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.ValorSimplesVendaInfoCustoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValorSimplesVendaInfoCustoNull()
            Me(Me.tableTAB_ESTOQUE.ValorSimplesVendaInfoCustoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPISPercVendaInfoCustoNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.PISPercVendaInfoCustoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPISPercVendaInfoCustoNull()
            Me(Me.tableTAB_ESTOQUE.PISPercVendaInfoCustoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValorPISVendaInfoCustoNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.ValorPISVendaInfoCustoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValorPISVendaInfoCustoNull()
            Me(Me.tableTAB_ESTOQUE.ValorPISVendaInfoCustoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsConfinsPercVendaInfoCustoNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.ConfinsPercVendaInfoCustoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetConfinsPercVendaInfoCustoNull()
            Me(Me.tableTAB_ESTOQUE.ConfinsPercVendaInfoCustoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValorConfinsVendaInfoCustoNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.ValorConfinsVendaInfoCustoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValorConfinsVendaInfoCustoNull()
            Me(Me.tableTAB_ESTOQUE.ValorConfinsVendaInfoCustoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIRPJPercVendaInfoCustoNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.IRPJPercVendaInfoCustoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIRPJPercVendaInfoCustoNull()
            Me(Me.tableTAB_ESTOQUE.IRPJPercVendaInfoCustoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValorIRPJVendaInfoCustoNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.ValorIRPJVendaInfoCustoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValorIRPJVendaInfoCustoNull()
            Me(Me.tableTAB_ESTOQUE.ValorIRPJVendaInfoCustoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsContSocialPercVendaInfoCustoNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.ContSocialPercVendaInfoCustoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetContSocialPercVendaInfoCustoNull()
            Me(Me.tableTAB_ESTOQUE.ContSocialPercVendaInfoCustoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValorContSocialVendaInfoCustoNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.ValorContSocialVendaInfoCustoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValorContSocialVendaInfoCustoNull()
            Me(Me.tableTAB_ESTOQUE.ValorContSocialVendaInfoCustoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDFixasPercVendaInfoCustoNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.DFixasPercVendaInfoCustoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDFixasPercVendaInfoCustoNull()
            Me(Me.tableTAB_ESTOQUE.DFixasPercVendaInfoCustoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValorDFixasVendaInfoCustoNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.ValorDFixasVendaInfoCustoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValorDFixasVendaInfoCustoNull()
            Me(Me.tableTAB_ESTOQUE.ValorDFixasVendaInfoCustoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsComissaoPercVendaInfoCustoNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.ComissaoPercVendaInfoCustoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetComissaoPercVendaInfoCustoNull()
            Me(Me.tableTAB_ESTOQUE.ComissaoPercVendaInfoCustoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValorComissaoVendaInfoCustoNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.ValorComissaoVendaInfoCustoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValorComissaoVendaInfoCustoNull()
            Me(Me.tableTAB_ESTOQUE.ValorComissaoVendaInfoCustoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDescMaxPercVendaInfoCustoNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.DescMaxPercVendaInfoCustoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDescMaxPercVendaInfoCustoNull()
            Me(Me.tableTAB_ESTOQUE.DescMaxPercVendaInfoCustoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValorDescMaxVendaInfoCustoNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.ValorDescMaxVendaInfoCustoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValorDescMaxVendaInfoCustoNull()
            Me(Me.tableTAB_ESTOQUE.ValorDescMaxVendaInfoCustoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMargemPercVendaInfoCustoNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.MargemPercVendaInfoCustoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMargemPercVendaInfoCustoNull()
            Me(Me.tableTAB_ESTOQUE.MargemPercVendaInfoCustoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLocalizacaoEstoqueNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.LocalizacaoEstoqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLocalizacaoEstoqueNull()
            Me(Me.tableTAB_ESTOQUE.LocalizacaoEstoqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLocacaoEstoqueNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.LocacaoEstoqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLocacaoEstoqueNull()
            Me(Me.tableTAB_ESTOQUE.LocacaoEstoqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvProdutosEstoqueNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.vProdutosEstoqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvProdutosEstoqueNull()
            Me(Me.tableTAB_ESTOQUE.vProdutosEstoqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLaboratorioFarmEstoqueNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.LaboratorioFarmEstoqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLaboratorioFarmEstoqueNull()
            Me(Me.tableTAB_ESTOQUE.LaboratorioFarmEstoqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvOutrosEstoqueNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.vOutrosEstoqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvOutrosEstoqueNull()
            Me(Me.tableTAB_ESTOQUE.vOutrosEstoqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPercOutrosEstoqueNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.PercOutrosEstoqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPercOutrosEstoqueNull()
            Me(Me.tableTAB_ESTOQUE.PercOutrosEstoqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdEmpresaEstoqueNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.IdEmpresaEstoqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdEmpresaEstoqueNull()
            Me(Me.tableTAB_ESTOQUE.IdEmpresaEstoqueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TAB_USUARIOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableTAB_USUARIOS As TAB_USUARIOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTAB_USUARIOS = CType(Me.Table,TAB_USUARIOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControleUsuario() As Integer
            Get
                Return CType(Me(Me.tableTAB_USUARIOS.ControleUsuarioColumn),Integer)
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.ControleUsuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Nivel() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.NivelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'Nivel' na tabela 'TAB_USUARIOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.NivelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Usuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.UsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'Usuario' na tabela 'TAB_USUARIOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.UsuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Senha() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.SenhaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'Senha' na tabela 'TAB_USUARIOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.SenhaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Imagem() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.ImagemColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'Imagem' na tabela 'TAB_USUARIOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.ImagemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataAcessoUlt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.DataAcessoUltColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DataAcessoUlt' na tabela 'TAB_USUARIOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.DataAcessoUltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HoraAcessoUlt() As Global.System.TimeSpan
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.HoraAcessoUltColumn),Global.System.TimeSpan)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'HoraAcessoUlt' na tabela 'TAB_USUARIOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.HoraAcessoUltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcessoEmpresa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.AcessoEmpresaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AcessoEmpresa' na tabela 'TAB_USUARIOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.AcessoEmpresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcessoFornecedor() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.AcessoFornecedorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AcessoFornecedor' na tabela 'TAB_USUARIOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.AcessoFornecedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcessoClientes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.AcessoClientesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AcessoClientes' na tabela 'TAB_USUARIOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.AcessoClientesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcessoCompras() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.AcessoComprasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AcessoCompras' na tabela 'TAB_USUARIOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.AcessoComprasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcessoEstoque() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.AcessoEstoqueColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AcessoEstoque' na tabela 'TAB_USUARIOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.AcessoEstoqueColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
