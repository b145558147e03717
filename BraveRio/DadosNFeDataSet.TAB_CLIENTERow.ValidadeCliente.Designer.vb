Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_CLIENTERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValidadeCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.ValidadeClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValidadeCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.ValidadeClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CGCCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.CGCClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CGCCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.CGCClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimiteCredCliente() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.LimiteCredClienteColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'LimiteCredCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.LimiteCredClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContatoCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.ContatoClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ContatoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.ContatoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InscricaoEstadCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.InscricaoEstadClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'InscricaoEstadCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.InscricaoEstadClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AtividadeCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.AtividadeClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AtividadeCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.AtividadeClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FaxCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.FaxClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'FaxCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.FaxClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FisicaCliente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.FisicaClienteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'FisicaCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.FisicaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JuridicaCliente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.JuridicaClienteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'JuridicaCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.JuridicaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdentidadeCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.IdentidadeClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'IdentidadeCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.IdentidadeClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpfCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.CpfClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CpfCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.CpfClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NascimentoCliente() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.NascimentoClienteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NascimentoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.NascimentoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FiliacaoCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.FiliacaoClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'FiliacaoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.FiliacaoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProfissaoCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.ProfissaoClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ProfissaoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.ProfissaoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FantasiaApelidoCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.FantasiaApelidoClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'FantasiaApelidoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.FantasiaApelidoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UlTvendaCliente() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.UlTvendaClienteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'UlTvendaCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.UlTvendaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InativoCliente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.InativoClienteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'InativoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.InativoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RdMensalCliente() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.RdMensalClienteColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'RdMensalCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.RdMensalClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmpresaCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.EmpresaClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'EmpresaCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.EmpresaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataCobrancaCliente() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.DataCobrancaClienteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DataCobrancaCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.DataCobrancaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ComplementoCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.ComplementoClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ComplementoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.ComplementoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodRegimeTribCliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.CodRegimeTribClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodRegimeTribCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.CodRegimeTribClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegimeTributarioCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.RegimeTributarioClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'RegimeTributarioCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.RegimeTributarioClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CelularCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.CelularClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CelularCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.CelularClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodMunicipioCliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.CodMunicipioClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodMunicipioCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.CodMunicipioClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NumeroCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.NumeroClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NumeroCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.NumeroClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoPrecoCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.TipoPrecoClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TipoPrecoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.TipoPrecoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodPaisCliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.CodPaisClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodPaisCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.CodPaisClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatriculaConvenioCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.MatriculaConvenioClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'MatriculaConvenioCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.MatriculaConvenioClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoDocCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.TipoDocClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TipoDocCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.TipoDocClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataUltFaturaCliente() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.DataUltFaturaClienteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DataUltFaturaCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.DataUltFaturaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimiteCliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.LimiteClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'LimiteCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.LimiteClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaldoLimite() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.SaldoLimiteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SaldoLimite' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.SaldoLimiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReceberCliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.ReceberClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ReceberCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.ReceberClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecebidasCliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.RecebidasClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'RecebidasCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.RecebidasClienteColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
