Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class StatusInfoProt_NFeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MotivoInfoProt() As String
            Get
                Try 
                    Return CType(Me(Me.tableStatusInfoProt_NFe.MotivoInfoProtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'MotivoInfoProt' na tabela 'StatusInfoProt_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusInfoProt_NFe.MotivoInfoProtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cabecalho_NFeRow() As Cabecalho_NFeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Cabecalho_NFe_StatusInfoProt_NFe")),Cabecalho_NFeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Cabecalho_NFe_StatusInfoProt_NFe"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsControleNFeCabInfoProtNull() As Boolean
            Return Me.IsNull(Me.tableStatusInfoProt_NFe.ControleNFeCabInfoProtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetControleNFeCabInfoProtNull()
            Me(Me.tableStatusInfoProt_NFe.ControleNFeCabInfoProtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVersaoAplicacaoInfoProtNull() As Boolean
            Return Me.IsNull(Me.tableStatusInfoProt_NFe.VersaoAplicacaoInfoProtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVersaoAplicacaoInfoProtNull()
            Me(Me.tableStatusInfoProt_NFe.VersaoAplicacaoInfoProtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsChaveNFeInfoProtNull() As Boolean
            Return Me.IsNull(Me.tableStatusInfoProt_NFe.ChaveNFeInfoProtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetChaveNFeInfoProtNull()
            Me(Me.tableStatusInfoProt_NFe.ChaveNFeInfoProtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDhRecbtoInfoProtNull() As Boolean
            Return Me.IsNull(Me.tableStatusInfoProt_NFe.DhRecbtoInfoProtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDhRecbtoInfoProtNull()
            Me(Me.tableStatusInfoProt_NFe.DhRecbtoInfoProtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnProtocoloInfoProtNull() As Boolean
            Return Me.IsNull(Me.tableStatusInfoProt_NFe.nProtocoloInfoProtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnProtocoloInfoProtNull()
            Me(Me.tableStatusInfoProt_NFe.nProtocoloInfoProtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDigValidadorInfoProtNull() As Boolean
            Return Me.IsNull(Me.tableStatusInfoProt_NFe.DigValidadorInfoProtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDigValidadorInfoProtNull()
            Me(Me.tableStatusInfoProt_NFe.DigValidadorInfoProtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscStatusInfoProtNull() As Boolean
            Return Me.IsNull(Me.tableStatusInfoProt_NFe.cStatusInfoProtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcStatusInfoProtNull()
            Me(Me.tableStatusInfoProt_NFe.cStatusInfoProtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMotivoInfoProtNull() As Boolean
            Return Me.IsNull(Me.tableStatusInfoProt_NFe.MotivoInfoProtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMotivoInfoProtNull()
            Me(Me.tableStatusInfoProt_NFe.MotivoInfoProtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Cabecalho_NFeRow
        Inherits Global.System.Data.DataRow
        
        Private tableCabecalho_NFe As Cabecalho_NFeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCabecalho_NFe = CType(Me.Table,Cabecalho_NFeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControleNFeCab() As Integer
            Get
                Return CType(Me(Me.tableCabecalho_NFe.ControleNFeCabColumn),Integer)
            End Get
            Set
                Me(Me.tableCabecalho_NFe.ControleNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InfNFeVersaoNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.InfNFeVersaoNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'InfNFeVersaoNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.InfNFeVersaoNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.IdNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'IdNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.IdNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodUfNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.CodUfNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodUfNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.CodUfNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodNfNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.CodNfNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodNfNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.CodNfNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NatOperacNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.NatOperacNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NatOperacNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.NatOperacNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IndicadorPagNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.IndicadorPagNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'IndicadorPagNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.IndicadorPagNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.ModNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ModNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.ModNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NumeroNFeCab() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.NumeroNFeCabColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NumeroNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.NumeroNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DhEmissaoNFeCab() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.DhEmissaoNFeCabColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DhEmissaoNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.DhEmissaoNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DhSaidaEntNFeCab() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.DhSaidaEntNFeCabColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DhSaidaEntNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.DhSaidaEntNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TpNFNfeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.TpNFNfeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TpNFNfeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.TpNFNfeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdDestNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.IdDestNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'IdDestNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.IdDestNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodMunFGNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.CodMunFGNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodMunFGNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.CodMunFGNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoImpressNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.TipoImpressNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TipoImpressNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.TipoImpressNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoEmissaoNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.TipoEmissaoNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TipoEmissaoNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.TipoEmissaoNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CDVerificadorNFeCab() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.CDVerificadorNFeCabColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CDVerificadorNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.CDVerificadorNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoAmbienteNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.TipoAmbienteNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TipoAmbienteNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.TipoAmbienteNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalidadeNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.FinalidadeNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'FinalidadeNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.FinalidadeNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IndConsFinalNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.IndConsFinalNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'IndConsFinalNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.IndConsFinalNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IndPresencaNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.IndPresencaNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'IndPresencaNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.IndPresencaNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProcEmissaoNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.ProcEmissaoNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ProcEmissaoNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.ProcEmissaoNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VersaoProcNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.VersaoProcNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'VersaoProcNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.VersaoProcNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReferenciaNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.ReferenciaNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ReferenciaNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.ReferenciaNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CNPJDestNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.CNPJDestNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CNPJDestNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.CNPJDestNFeCabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NomeDestNFeCab() As String
            Get
                Try 
                    Return CType(Me(Me.tableCabecalho_NFe.NomeDestNFeCabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NomeDestNFeCab' na tabela 'Cabecalho_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecalho_NFe.NomeDestNFeCabColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
