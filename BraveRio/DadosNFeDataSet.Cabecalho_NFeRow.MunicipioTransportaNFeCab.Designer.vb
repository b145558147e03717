Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Cabecalho_NFeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MunicipioTransportaNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.MunicipioTransportaNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'MunicipioTransportaNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.MunicipioTransportaNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UFTransportaNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.UFTransportaNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'UFTransportaNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.UFTransportaNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PlacaVeicNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.PlacaVeicNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PlacaVeicNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.PlacaVeicNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UFVeicNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.UFVeicNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'UFVeicNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.UFVeicNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RNTCVeicNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.RNTCVeicNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'RNTCVeicNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.RNTCVeicNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qVolumesVolNFeCab() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.qVolumesVolNFeCabColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qVolumesVolNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.qVolumesVolNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EspecieVolNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.EspecieVolNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'EspecieVolNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.EspecieVolNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarcaVolNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.MarcaVolNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'MarcaVolNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.MarcaVolNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nVolumesVolNFeCab() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.nVolumesVolNFeCabColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nVolumesVolNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.nVolumesVolNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PesoLiqVolNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.PesoLiqVolNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PesoLiqVolNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.PesoLiqVolNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PesoBrutoVolNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.PesoBrutoVolNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PesoBrutoVolNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.PesoBrutoVolNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InfComplementarNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.InfComplementarNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'InfComplementarNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.InfComplementarNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InfAdicionalFiscal() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.InfAdicionalFiscalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'InfAdicionalFiscal' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.InfAdicionalFiscalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PendenteNFeCab() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.PendenteNFeCabColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PendenteNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.PendenteNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SemRetornoNFeCab() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.SemRetornoNFeCabColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SemRetornoNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.SemRetornoNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AutorizadaNFeCab() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.AutorizadaNFeCabColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AutorizadaNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.AutorizadaNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DenegadaNFeCab() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.DenegadaNFeCabColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DenegadaNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.DenegadaNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RejeitadaNFeCab() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.RejeitadaNFeCabColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'RejeitadaNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.RejeitadaNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CanceladaNFeCab() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.CanceladaNFeCabColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CanceladaNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.CanceladaNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InultilizadaNFeCab() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.InultilizadaNFeCabColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'InultilizadaNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.InultilizadaNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataCanceladaNFeCab() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.DataCanceladaNFeCabColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DataCanceladaNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.DataCanceladaNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControleEmitNFeCab() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.ControleEmitNFeCabColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ControleEmitNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.ControleEmitNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NomeEmitNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.NomeEmitNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NomeEmitNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.NomeEmitNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodBarraChaveAcesso() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.CodBarraChaveAcessoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodBarraChaveAcesso' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.CodBarraChaveAcessoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InscricaoEstadualCadDest() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.InscricaoEstadualCadDestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'InscricaoEstadualCadDest' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.InscricaoEstadualCadDestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdEmpresaCabNFe() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.IdEmpresaCabNFeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'IdEmpresaCabNFe' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.IdEmpresaCabNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InscEstadualTransportaNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.InscEstadualTransportaNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'InscEstadualTransportaNFeCab' na tabela 'Cabecalho_NFe' é DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.InscEstadualTransportaNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SerieNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.SerieNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SerieNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.SerieNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Emitente_NFeRow() As Emitente_NFeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Emitente_NFe_Cabecalho_NFe")),Emitente_NFeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Emitente_NFe_Cabecalho_NFe"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInfNFeVersaoNFeCabNull() As Boolean
            Return Me.IsNull(Me.tableCabecalho_NFe.InfNFeVersaoNFeCabColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInfNFeVersaoNFeCabNull()
            Me(Me.tableCabecalho_NFe.InfNFeVersaoNFeCabColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdNFeCabNull() As Boolean
            Return Me.IsNull(Me.tableCabecalho_NFe.IdNFeCabColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdNFeCabNull()
            Me(Me.tableCabecalho_NFe.IdNFeCabColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCodUfNFeCabNull() As Boolean
            Return Me.IsNull(Me.tableCabecalho_NFe.CodUfNFeCabColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCodUfNFeCabNull()
            Me(Me.tableCabecalho_NFe.CodUfNFeCabColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCodNfNFeCabNull() As Boolean
            Return Me.IsNull(Me.tableCabecalho_NFe.CodNfNFeCabColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCodNfNFeCabNull()
            Me(Me.tableCabecalho_NFe.CodNfNFeCabColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNatOperacNFeCabNull() As Boolean
            Return Me.IsNull(Me.tableCabecalho_NFe.NatOperacNFeCabColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNatOperacNFeCabNull()
            Me(Me.tableCabecalho_NFe.NatOperacNFeCabColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIndicadorPagNFeCabNull() As Boolean
            Return Me.IsNull(Me.tableCabecalho_NFe.IndicadorPagNFeCabColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIndicadorPagNFeCabNull()
            Me(Me.tableCabecalho_NFe.IndicadorPagNFeCabColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsModNFeCabNull() As Boolean
            Return Me.IsNull(Me.tableCabecalho_NFe.ModNFeCabColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetModNFeCabNull()
            Me(Me.tableCabecalho_NFe.ModNFeCabColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
