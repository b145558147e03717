Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CCe_NFeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMotivoStatusCCeNull() As Boolean
            Return Me.IsNull(Me.tableCCe_NFe.MotivoStatusCCeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMotivoStatusCCeNull()
            Me(Me.tableCCe_NFe.MotivoStatusCCeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTipoEventoCCeNull() As Boolean
            Return Me.IsNull(Me.tableCCe_NFe.TipoEventoCCeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTipoEventoCCeNull()
            Me(Me.tableCCe_NFe.TipoEventoCCeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEventoCCeNull() As Boolean
            Return Me.IsNull(Me.tableCCe_NFe.EventoCCeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEventoCCeNull()
            Me(Me.tableCCe_NFe.EventoCCeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDhRecbtoCCeNull() As Boolean
            Return Me.IsNull(Me.tableCCe_NFe.DhRecbtoCCeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDhRecbtoCCeNull()
            Me(Me.tableCCe_NFe.DhRecbtoCCeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProtocoloCCeNull() As Boolean
            Return Me.IsNull(Me.tableCCe_NFe.ProtocoloCCeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProtocoloCCeNull()
            Me(Me.tableCCe_NFe.ProtocoloCCeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Destinatario_NFeRow
        Inherits Global.System.Data.DataRow
        
        Private tableDestinatario_NFe As Destinatario_NFeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDestinatario_NFe = CType(Me.Table,Destinatario_NFeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControleCadDest() As Integer
            Get
                Return CType(Me(Me.tableDestinatario_NFe.ControleCadDestColumn),Integer)
            End Get
            Set
                Me(Me.tableDestinatario_NFe.ControleCadDestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CNPJCadDest() As String
            Get
                Try 
                    Return CType(Me(Me.tableDestinatario_NFe.CNPJCadDestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CNPJCadDest' na tabela 'Destinatario_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDestinatario_NFe.CNPJCadDestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NomeCadDest() As String
            Get
                Try 
                    Return CType(Me(Me.tableDestinatario_NFe.NomeCadDestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NomeCadDest' na tabela 'Destinatario_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDestinatario_NFe.NomeCadDestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LogradouroCadDest() As String
            Get
                Try 
                    Return CType(Me(Me.tableDestinatario_NFe.LogradouroCadDestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'LogradouroCadDest' na tabela 'Destinatario_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDestinatario_NFe.LogradouroCadDestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NumeroCadDest() As String
            Get
                Try 
                    Return CType(Me(Me.tableDestinatario_NFe.NumeroCadDestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NumeroCadDest' na tabela 'Destinatario_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDestinatario_NFe.NumeroCadDestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ComplementoCadDest() As String
            Get
                Try 
                    Return CType(Me(Me.tableDestinatario_NFe.ComplementoCadDestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ComplementoCadDest' na tabela 'Destinatario_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDestinatario_NFe.ComplementoCadDestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BairroCadDest() As String
            Get
                Try 
                    Return CType(Me(Me.tableDestinatario_NFe.BairroCadDestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'BairroCadDest' na tabela 'Destinatario_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDestinatario_NFe.BairroCadDestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodMunCadDest() As String
            Get
                Try 
                    Return CType(Me(Me.tableDestinatario_NFe.CodMunCadDestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodMunCadDest' na tabela 'Destinatario_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDestinatario_NFe.CodMunCadDestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MunicipioCadDest() As String
            Get
                Try 
                    Return CType(Me(Me.tableDestinatario_NFe.MunicipioCadDestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'MunicipioCadDest' na tabela 'Destinatario_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDestinatario_NFe.MunicipioCadDestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UFCadDest() As String
            Get
                Try 
                    Return CType(Me(Me.tableDestinatario_NFe.UFCadDestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'UFCadDest' na tabela 'Destinatario_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDestinatario_NFe.UFCadDestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CepCadDest() As String
            Get
                Try 
                    Return CType(Me(Me.tableDestinatario_NFe.CepCadDestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CepCadDest' na tabela 'Destinatario_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDestinatario_NFe.CepCadDestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodPaisCadDest() As String
            Get
                Try 
                    Return CType(Me(Me.tableDestinatario_NFe.CodPaisCadDestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodPaisCadDest' na tabela 'Destinatario_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDestinatario_NFe.CodPaisCadDestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NomePaisCadDest() As String
            Get
                Try 
                    Return CType(Me(Me.tableDestinatario_NFe.NomePaisCadDestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NomePaisCadDest' na tabela 'Destinatario_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDestinatario_NFe.NomePaisCadDestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FoneCadDest() As String
            Get
                Try 
                    Return CType(Me(Me.tableDestinatario_NFe.FoneCadDestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'FoneCadDest' na tabela 'Destinatario_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDestinatario_NFe.FoneCadDestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IndInscricaoEstadualCadDest() As String
            Get
                Try 
                    Return CType(Me(Me.tableDestinatario_NFe.IndInscricaoEstadualCadDestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'IndInscricaoEstadualCadDest' na tabela 'Destinatario_NFe' é D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDestinatario_NFe.IndInscricaoEstadualCadDestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InscricaoEstadualCadDest() As String
            Get
                Try 
                    Return CType(Me(Me.tableDestinatario_NFe.InscricaoEstadualCadDestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'InscricaoEstadualCadDest' na tabela 'Destinatario_NFe' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDestinatario_NFe.InscricaoEstadualCadDestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InscricaoEstadualSFCadDest() As String
            Get
                Try 
                    Return CType(Me(Me.tableDestinatario_NFe.InscricaoEstadualSFCadDestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'InscricaoEstadualSFCadDest' na tabela 'Destinatario_NFe' é DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDestinatario_NFe.InscricaoEstadualSFCadDestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncricaoMunicipalCadDest() As String
            Get
                Try 
                    Return CType(Me(Me.tableDestinatario_NFe.IncricaoMunicipalCadDestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'IncricaoMunicipalCadDest' na tabela 'Destinatario_NFe' é DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDestinatario_NFe.IncricaoMunicipalCadDestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailCadDest() As String
            Get
                Try 
                    Return CType(Me(Me.tableDestinatario_NFe.EmailCadDestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'EmailCadDest' na tabela 'Destinatario_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDestinatario_NFe.EmailCadDestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCNPJCadDestNull() As Boolean
            Return Me.IsNull(Me.tableDestinatario_NFe.CNPJCadDestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCNPJCadDestNull()
            Me(Me.tableDestinatario_NFe.CNPJCadDestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNomeCadDestNull() As Boolean
            Return Me.IsNull(Me.tableDestinatario_NFe.NomeCadDestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNomeCadDestNull()
            Me(Me.tableDestinatario_NFe.NomeCadDestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLogradouroCadDestNull() As Boolean
            Return Me.IsNull(Me.tableDestinatario_NFe.LogradouroCadDestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLogradouroCadDestNull()
            Me(Me.tableDestinatario_NFe.LogradouroCadDestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNumeroCadDestNull() As Boolean
            Return Me.IsNull(Me.tableDestinatario_NFe.NumeroCadDestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNumeroCadDestNull()
            Me(Me.tableDestinatario_NFe.NumeroCadDestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsComplementoCadDestNull() As Boolean
            Return Me.IsNull(Me.tableDestinatario_NFe.ComplementoCadDestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetComplementoCadDestNull()
            Me(Me.tableDestinatario_NFe.ComplementoCadDestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBairroCadDestNull() As Boolean
            Return Me.IsNull(Me.tableDestinatario_NFe.BairroCadDestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBairroCadDestNull()
            Me(Me.tableDestinatario_NFe.BairroCadDestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCodMunCadDestNull() As Boolean
            Return Me.IsNull(Me.tableDestinatario_NFe.CodMunCadDestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCodMunCadDestNull()
            Me(Me.tableDestinatario_NFe.CodMunCadDestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMunicipioCadDestNull() As Boolean
            Return Me.IsNull(Me.tableDestinatario_NFe.MunicipioCadDestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMunicipioCadDestNull()
            Me(Me.tableDestinatario_NFe.MunicipioCadDestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUFCadDestNull() As Boolean
            Return Me.IsNull(Me.tableDestinatario_NFe.UFCadDestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUFCadDestNull()
            Me(Me.tableDestinatario_NFe.UFCadDestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCepCadDestNull() As Boolean
            Return Me.IsNull(Me.tableDestinatario_NFe.CepCadDestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCepCadDestNull()
            Me(Me.tableDestinatario_NFe.CepCadDestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCodPaisCadDestNull() As Boolean
            Return Me.IsNull(Me.tableDestinatario_NFe.CodPaisCadDestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCodPaisCadDestNull()
            Me(Me.tableDestinatario_NFe.CodPaisCadDestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNomePaisCadDestNull() As Boolean
            Return Me.IsNull(Me.tableDestinatario_NFe.NomePaisCadDestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNomePaisCadDestNull()
            Me(Me.tableDestinatario_NFe.NomePaisCadDestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFoneCadDestNull() As Boolean
            Return Me.IsNull(Me.tableDestinatario_NFe.FoneCadDestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFoneCadDestNull()
            Me(Me.tableDestinatario_NFe.FoneCadDestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIndInscricaoEstadualCadDestNull() As Boolean
            Return Me.IsNull(Me.tableDestinatario_NFe.IndInscricaoEstadualCadDestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIndInscricaoEstadualCadDestNull()
            Me(Me.tableDestinatario_NFe.IndInscricaoEstadualCadDestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInscricaoEstadualCadDestNull() As Boolean
            Return Me.IsNull(Me.tableDestinatario_NFe.InscricaoEstadualCadDestColumn)
        End Function
        
    End Class
    
End Class
