Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Cabecalho_NFeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LogradouroDestNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.LogradouroDestNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'LogradouroDestNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.LogradouroDestNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NumeroDestNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.NumeroDestNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NumeroDestNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.NumeroDestNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ComplementoDestNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.ComplementoDestNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ComplementoDestNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.ComplementoDestNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BairroDestNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.BairroDestNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'BairroDestNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.BairroDestNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodMunDestNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.CodMunDestNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodMunDestNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.CodMunDestNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MunicipioDestNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.MunicipioDestNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'MunicipioDestNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.MunicipioDestNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UFDestNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.UFDestNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'UFDestNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.UFDestNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CepDestNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.CepDestNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CepDestNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.CepDestNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodPaisDestNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.CodPaisDestNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodPaisDestNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.CodPaisDestNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NomePaisDestNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.NomePaisDestNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NomePaisDestNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.NomePaisDestNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FoneDestNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.FoneDestNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'FoneDestNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.FoneDestNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IndInscEstadualDestNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.IndInscEstadualDestNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'IndInscEstadualDestNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.IndInscEstadualDestNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InscricaoEstadualSufDestNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.InscricaoEstadualSufDestNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'InscricaoEstadualSufDestNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.InscricaoEstadualSufDestNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailDestNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.EmailDestNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'EmailDestNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.EmailDestNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vBaseCalcNFeCab() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.vBaseCalcNFeCabColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vBaseCalcNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.vBaseCalcNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vICMSNFeCab() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.vICMSNFeCabColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vICMSNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.vICMSNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vICMSDesonNFeCab() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.vICMSDesonNFeCabColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vICMSDesonNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.vICMSDesonNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vBCSTNFeCab() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.vBCSTNFeCabColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vBCSTNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.vBCSTNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vSubsTribNFeCab() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.vSubsTribNFeCabColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vSubsTribNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.vSubsTribNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vProdutosNFeCab() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.vProdutosNFeCabColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vProdutosNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.vProdutosNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vFreteNFeCab() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.vFreteNFeCabColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vFreteNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.vFreteNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vSeguroNFeCab() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.vSeguroNFeCabColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vSeguroNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.vSeguroNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vDescontoNFeCab() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.vDescontoNFeCabColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vDescontoNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.vDescontoNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vIINFeCab() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.vIINFeCabColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vIINFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.vIINFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vIPINFeCab() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.vIPINFeCabColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vIPINFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.vIPINFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vPISNFeCab() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.vPISNFeCabColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vPISNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.vPISNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vConfinsNFeCab() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.vConfinsNFeCabColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vConfinsNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.vConfinsNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vOutroNFeCab() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.vOutroNFeCabColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vOutroNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.vOutroNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vNotaFiscalNFeCab() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.vNotaFiscalNFeCabColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vNotaFiscalNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.vNotaFiscalNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vTotalTributosNFeCab() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.vTotalTributosNFeCabColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vTotalTributosNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.vTotalTributosNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModFreteTranspNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.ModFreteTranspNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ModFreteTranspNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.ModFreteTranspNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CnpjTransportaNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.CnpjTransportaNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CnpjTransportaNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.CnpjTransportaNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NomeTransportaNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.NomeTransportaNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NomeTransportaNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.NomeTransportaNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EnderecoTransportaNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.EnderecoTransportaNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'EnderecoTransportaNFeCab' na tabela 'Cabecalho_NFe' é DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.EnderecoTransportaNFeCabColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
