Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_CLIENTERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VencidasCliente() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.VencidasClienteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'VencidasCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.VencidasClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UltimaVendaCliente() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.UltimaVendaClienteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'UltimaVendaCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.UltimaVendaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiaPagamentoCliente() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.DiaPagamentoClienteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DiaPagamentoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.DiaPagamentoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoPrazoCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.TipoPrazoClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TipoPrazoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.TipoPrazoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CaixaCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.CaixaClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CaixaCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.CaixaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UsuarioCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.UsuarioClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'UsuarioCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.UsuarioClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DividaCliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.DividaClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DividaCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.DividaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JurosCliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.JurosClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'JurosCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.JurosClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApagarCliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.ApagarClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ApagarCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.ApagarClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecebimentoEmCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.RecebimentoEmClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'RecebimentoEmCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.RecebimentoEmClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmitirReciboCliente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.EmitirReciboClienteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'EmitirReciboCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.EmitirReciboClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BancoCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.BancoClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'BancoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.BancoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgenciaCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.AgenciaClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AgenciaCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.AgenciaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContaCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.ContaClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ContaCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.ContaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nChequeCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.nChequeClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nChequeCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.nChequeClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmitenteCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.EmitenteClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'EmitenteCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.EmitenteClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DepositoCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.DepositoClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DepositoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.DepositoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Devolucao1Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.Devolucao1ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'Devolucao1Cliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.Devolucao1ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Devolucao2Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.Devolucao2ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'Devolucao2Cliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.Devolucao2ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RepresentacaoCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.RepresentacaoClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'RepresentacaoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.RepresentacaoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImagemCliente() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.ImagemClienteColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ImagemCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.ImagemClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LiberadoCliente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.LiberadoClienteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'LiberadoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.LiberadoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BloqueadoPorAtrazoCliente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.BloqueadoPorAtrazoClienteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'BloqueadoPorAtrazoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.BloqueadoPorAtrazoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BloqueadoPorAnalizeDeCreditoCliente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.BloqueadoPorAnalizeDeCreditoClienteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'BloqueadoPorAnalizeDeCreditoCliente' na tabela 'TAB_CLIENTE'" & _ 
                            " é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.BloqueadoPorAnalizeDeCreditoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BloqueadoPorCriterioDaGerenciaCliente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.BloqueadoPorCriterioDaGerenciaClienteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'BloqueadoPorCriterioDaGerenciaCliente' na tabela 'TAB_CLIENTE'" & _ 
                            " é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.BloqueadoPorCriterioDaGerenciaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiasPagMensalCliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.DiasPagMensalClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DiasPagMensalCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.DiasPagMensalClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiasPagVencimentoCliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.DiasPagVencimentoClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DiasPagVencimentoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.DiasPagVencimentoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CaminhoDaImagemCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.CaminhoDaImagemClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CaminhoDaImagemCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.CaminhoDaImagemClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConjugueSocioCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.ConjugueSocioClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ConjugueSocioCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.ConjugueSocioClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedidoVendaCliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.PedidoVendaClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PedidoVendaCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.PedidoVendaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContratoFichaCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.ContratoFichaClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ContratoFichaCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.ContratoFichaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorVencidoCliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.ValorVencidoClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorVencidoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.ValorVencidoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarcCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.MarcClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'MarcCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.MarcClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdEmpresaCliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.IdEmpresaClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'IdEmpresaCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.IdEmpresaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NomeCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.NomeClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NomeCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.NomeClienteColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
