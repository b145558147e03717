Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_USUARIOSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDesmarcarTodosNull()
            Me(Me.tableTAB_USUARIOS.DesmarcarTodosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCaixaUsuarioNull() As Boolean
            Return Me.IsNull(Me.tableTAB_USUARIOS.CaixaUsuarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCaixaUsuarioNull()
            Me(Me.tableTAB_USUARIOS.CaixaUsuarioColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TAB_VENDARow
        Inherits Global.System.Data.DataRow
        
        Private tableTAB_VENDA As TAB_VENDADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTAB_VENDA = CType(Me.Table,TAB_VENDADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ComputadorVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.ComputadorVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ComputadorVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.ComputadorVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VendedorVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.VendedorVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'VendedorVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.VendedorVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemVenda() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.ItemVendaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ItemVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.ItemVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataVenda() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.DataVendaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DataVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.DataVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NomeCliVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.NomeCliVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NomeCliVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.NomeCliVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CPFCNPJVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.CPFCNPJVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CPFCNPJVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.CPFCNPJVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EnderecoVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.EnderecoVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'EnderecoVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.EnderecoVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BairroVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.BairroVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'BairroVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.BairroVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CidadeVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.CidadeVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CidadeVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.CidadeVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UFVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.UFVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'UFVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.UFVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TelefoneVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.TelefoneVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TelefoneVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.TelefoneVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocRGVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.DocRGVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DocRGVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.DocRGVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ObsVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.ObsVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ObsVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.ObsVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.TipoVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TipoVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.TipoVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StatusVendaOrcPreVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.StatusVendaOrcPreVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'StatusVendaOrcPreVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.StatusVendaOrcPreVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HoraVenda() As System.TimeSpan
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.HoraVendaColumn),Global.System.TimeSpan)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'HoraVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.HoraVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ServicosVenda() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.ServicosVendaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ServicosVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.ServicosVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AtendentesVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.AtendentesVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AtendentesVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.AtendentesVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VolumesVenda() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.VolumesVendaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'VolumesVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.VolumesVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CaixaVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.CaixaVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CaixaVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.CaixaVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UsuarioVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.UsuarioVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'UsuarioVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.UsuarioVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelasVendas() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.ParcelasVendasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ParcelasVendas' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.ParcelasVendasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FormasPagVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.FormasPagVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'FormasPagVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.FormasPagVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImpostosVenda() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.ImpostosVendaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ImpostosVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.ImpostosVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImagemCliVenda() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.ImagemCliVendaColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ImagemCliVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.ImagemCliVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoDePrazoVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.TipoDePrazoVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TipoDePrazoVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.TipoDePrazoVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControleCaixa1Venda() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.ControleCaixa1VendaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ControleCaixa1Venda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.ControleCaixa1VendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedidoVenda() As Integer
            Get
                Return CType(Me(Me.tableTAB_VENDA.PedidoVendaColumn),Integer)
            End Get
            Set
                Me(Me.tableTAB_VENDA.PedidoVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodNomeCliVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.CodNomeCliVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodNomeCliVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.CodNomeCliVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubTotalVenda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.SubTotalVendaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SubTotalVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.SubTotalVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DescontoVenda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.DescontoVendaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DescontoVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.DescontoVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcrescimoVenda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.AcrescimoVendaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AcrescimoVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.AcrescimoVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalComDescVenda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.TotalComDescVendaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TotalComDescVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.TotalComDescVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AVistaVenda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.AVistaVendaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AVistaVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.AVistaVendaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
