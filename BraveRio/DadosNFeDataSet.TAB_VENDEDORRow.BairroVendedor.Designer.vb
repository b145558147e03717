Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_VENDEDORRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BairroVendedor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDEDOR.BairroVendedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'BairroVendedor' na tabela 'TAB_VENDEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDEDOR.BairroVendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CidadeTailandia() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDEDOR.CidadeTailandiaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CidadeTailandia' na tabela 'TAB_VENDEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDEDOR.CidadeTailandiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UFVendedor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDEDOR.UFVendedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'UFVendedor' na tabela 'TAB_VENDEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDEDOR.UFVendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CEPVendedor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDEDOR.CEPVendedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CEPVendedor' na tabela 'TAB_VENDEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDEDOR.CEPVendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TelefoneVendedor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDEDOR.TelefoneVendedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TelefoneVendedor' na tabela 'TAB_VENDEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDEDOR.TelefoneVendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CelularVendedor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDEDOR.CelularVendedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CelularVendedor' na tabela 'TAB_VENDEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDEDOR.CelularVendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property eMailVendedor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDEDOR.eMailVendedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'eMailVendedor' na tabela 'TAB_VENDEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDEDOR.eMailVendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HoraEntraVendedor() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDEDOR.HoraEntraVendedorColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'HoraEntraVendedor' na tabela 'TAB_VENDEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDEDOR.HoraEntraVendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HoraSaidaVendedor() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDEDOR.HoraSaidaVendedorColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'HoraSaidaVendedor' na tabela 'TAB_VENDEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDEDOR.HoraSaidaVendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CmPercAvistaVendedor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDEDOR.CmPercAvistaVendedorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CmPercAvistaVendedor' na tabela 'TAB_VENDEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDEDOR.CmPercAvistaVendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CmPercPrazoVendedor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDEDOR.CmPercPrazoVendedorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CmPercPrazoVendedor' na tabela 'TAB_VENDEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDEDOR.CmPercPrazoVendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CmPercRecVendedor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDEDOR.CmPercRecVendedorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CmPercRecVendedor' na tabela 'TAB_VENDEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDEDOR.CmPercRecVendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EntradAvistaVendedor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDEDOR.EntradAvistaVendedorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'EntradAvistaVendedor' na tabela 'TAB_VENDEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDEDOR.EntradAvistaVendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EntradPrazoVendedor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDEDOR.EntradPrazoVendedorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'EntradPrazoVendedor' na tabela 'TAB_VENDEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDEDOR.EntradPrazoVendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalDeVendasVendedor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDEDOR.TotalDeVendasVendedorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TotalDeVendasVendedor' na tabela 'TAB_VENDEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDEDOR.TotalDeVendasVendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecebimentosVendedor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDEDOR.RecebimentosVendedorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'RecebimentosVendedor' na tabela 'TAB_VENDEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDEDOR.RecebimentosVendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecCmValorVistaVendedor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDEDOR.RecCmValorVistaVendedorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'RecCmValorVistaVendedor' na tabela 'TAB_VENDEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDEDOR.RecCmValorVistaVendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecCmValorPrazoVendedor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDEDOR.RecCmValorPrazoVendedorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'RecCmValorPrazoVendedor' na tabela 'TAB_VENDEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDEDOR.RecCmValorPrazoVendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecCmRecebimentosVendedor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDEDOR.RecCmRecebimentosVendedorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'RecCmRecebimentosVendedor' na tabela 'TAB_VENDEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDEDOR.RecCmRecebimentosVendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecCmRecebimentosAvistaVendedor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDEDOR.RecCmRecebimentosAvistaVendedorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'RecCmRecebimentosAvistaVendedor' na tabela 'TAB_VENDEDOR' é D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDEDOR.RecCmRecebimentosAvistaVendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorTotalDeCmReceberVendedor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDEDOR.ValorTotalDeCmReceberVendedorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorTotalDeCmReceberVendedor' na tabela 'TAB_VENDEDOR' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDEDOR.ValorTotalDeCmReceberVendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NrVendasVendedor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDEDOR.NrVendasVendedorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NrVendasVendedor' na tabela 'TAB_VENDEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDEDOR.NrVendasVendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NrRecebimentosVendedor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDEDOR.NrRecebimentosVendedorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NrRecebimentosVendedor' na tabela 'TAB_VENDEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDEDOR.NrRecebimentosVendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataCadVendedor() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDEDOR.DataCadVendedorColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DataCadVendedor' na tabela 'TAB_VENDEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDEDOR.DataCadVendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataPesqVendedor() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDEDOR.DataPesqVendedorColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DataPesqVendedor' na tabela 'TAB_VENDEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDEDOR.DataPesqVendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Inativo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDEDOR.InativoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'Inativo' na tabela 'TAB_VENDEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDEDOR.InativoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCodigoVendedorNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDEDOR.CodigoVendedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCodigoVendedorNull()
            Me(Me.tableTAB_VENDEDOR.CodigoVendedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNomeVendedorNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDEDOR.NomeVendedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNomeVendedorNull()
            Me(Me.tableTAB_VENDEDOR.NomeVendedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCPFVendedorNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDEDOR.CPFVendedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCPFVendedorNull()
            Me(Me.tableTAB_VENDEDOR.CPFVendedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSenhaVendedorNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDEDOR.SenhaVendedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSenhaVendedorNull()
            Me(Me.tableTAB_VENDEDOR.SenhaVendedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEnderecoVendedorNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDEDOR.EnderecoVendedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEnderecoVendedorNull()
            Me(Me.tableTAB_VENDEDOR.EnderecoVendedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsComplementoVendedorNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDEDOR.ComplementoVendedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetComplementoVendedorNull()
            Me(Me.tableTAB_VENDEDOR.ComplementoVendedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBairroVendedorNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDEDOR.BairroVendedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBairroVendedorNull()
            Me(Me.tableTAB_VENDEDOR.BairroVendedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCidadeTailandiaNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDEDOR.CidadeTailandiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCidadeTailandiaNull()
            Me(Me.tableTAB_VENDEDOR.CidadeTailandiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUFVendedorNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDEDOR.UFVendedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUFVendedorNull()
            Me(Me.tableTAB_VENDEDOR.UFVendedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCEPVendedorNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDEDOR.CEPVendedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCEPVendedorNull()
            Me(Me.tableTAB_VENDEDOR.CEPVendedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTelefoneVendedorNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDEDOR.TelefoneVendedorColumn)
        End Function
        
    End Class
    
End Class
