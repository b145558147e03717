Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Emitente_NFeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegimeContabilCRTEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmitente_NFe.RegimeContabilCRTEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'RegimeContabilCRTEmitente' na tabela 'Emitente_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmitente_NFe.RegimeContabilCRTEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ResponsEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmitente_NFe.ResponsEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ResponsEmitente' na tabela 'Emitente_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmitente_NFe.ResponsEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmitente_NFe.EmailEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'EmailEmitente' na tabela 'Emitente_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmitente_NFe.EmailEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdCertEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmitente_NFe.IdCertEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'IdCertEmitente' na tabela 'Emitente_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmitente_NFe.IdCertEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LogoEmitente() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableEmitente_NFe.LogoEmitenteColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'LogoEmitente' na tabela 'Emitente_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmitente_NFe.LogoEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GeraTributoEmitente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEmitente_NFe.GeraTributoEmitenteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'GeraTributoEmitente' na tabela 'Emitente_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmitente_NFe.GeraTributoEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCnpjEmitenteNull() As Boolean
            Return Me.IsNull(Me.tableEmitente_NFe.CnpjEmitenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCnpjEmitenteNull()
            Me(Me.tableEmitente_NFe.CnpjEmitenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNomeEmitenteNull() As Boolean
            Return Me.IsNull(Me.tableEmitente_NFe.NomeEmitenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNomeEmitenteNull()
            Me(Me.tableEmitente_NFe.NomeEmitenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFantasiaEmitenteNull() As Boolean
            Return Me.IsNull(Me.tableEmitente_NFe.FantasiaEmitenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFantasiaEmitenteNull()
            Me(Me.tableEmitente_NFe.FantasiaEmitenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLogradouroEmitenteNull() As Boolean
            Return Me.IsNull(Me.tableEmitente_NFe.LogradouroEmitenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLogradouroEmitenteNull()
            Me(Me.tableEmitente_NFe.LogradouroEmitenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNumeroEmitenteNull() As Boolean
            Return Me.IsNull(Me.tableEmitente_NFe.NumeroEmitenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNumeroEmitenteNull()
            Me(Me.tableEmitente_NFe.NumeroEmitenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsComplEmitenteNull() As Boolean
            Return Me.IsNull(Me.tableEmitente_NFe.ComplEmitenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetComplEmitenteNull()
            Me(Me.tableEmitente_NFe.ComplEmitenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBairroEmitenteNull() As Boolean
            Return Me.IsNull(Me.tableEmitente_NFe.BairroEmitenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBairroEmitenteNull()
            Me(Me.tableEmitente_NFe.BairroEmitenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCodMunEmitenteNull() As Boolean
            Return Me.IsNull(Me.tableEmitente_NFe.CodMunEmitenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCodMunEmitenteNull()
            Me(Me.tableEmitente_NFe.CodMunEmitenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMunicipioEmitenteNull() As Boolean
            Return Me.IsNull(Me.tableEmitente_NFe.MunicipioEmitenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMunicipioEmitenteNull()
            Me(Me.tableEmitente_NFe.MunicipioEmitenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUFEmitenteNull() As Boolean
            Return Me.IsNull(Me.tableEmitente_NFe.UFEmitenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUFEmitenteNull()
            Me(Me.tableEmitente_NFe.UFEmitenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCepEmitenteNull() As Boolean
            Return Me.IsNull(Me.tableEmitente_NFe.CepEmitenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCepEmitenteNull()
            Me(Me.tableEmitente_NFe.CepEmitenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCodPaisEmitenteNull() As Boolean
            Return Me.IsNull(Me.tableEmitente_NFe.CodPaisEmitenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCodPaisEmitenteNull()
            Me(Me.tableEmitente_NFe.CodPaisEmitenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNomePaisEmitenteNull() As Boolean
            Return Me.IsNull(Me.tableEmitente_NFe.NomePaisEmitenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNomePaisEmitenteNull()
            Me(Me.tableEmitente_NFe.NomePaisEmitenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFone1EmitenteNull() As Boolean
            Return Me.IsNull(Me.tableEmitente_NFe.Fone1EmitenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFone1EmitenteNull()
            Me(Me.tableEmitente_NFe.Fone1EmitenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFone2EmitenteNull() As Boolean
            Return Me.IsNull(Me.tableEmitente_NFe.Fone2EmitenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFone2EmitenteNull()
            Me(Me.tableEmitente_NFe.Fone2EmitenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIEEmitenteNull() As Boolean
            Return Me.IsNull(Me.tableEmitente_NFe.IEEmitenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIEEmitenteNull()
            Me(Me.tableEmitente_NFe.IEEmitenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIMEmitenteNull() As Boolean
            Return Me.IsNull(Me.tableEmitente_NFe.IMEmitenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIMEmitenteNull()
            Me(Me.tableEmitente_NFe.IMEmitenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCNAEEmitenteNull() As Boolean
            Return Me.IsNull(Me.tableEmitente_NFe.CNAEEmitenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCNAEEmitenteNull()
            Me(Me.tableEmitente_NFe.CNAEEmitenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRegimeContabilCRTEmitenteNull() As Boolean
            Return Me.IsNull(Me.tableEmitente_NFe.RegimeContabilCRTEmitenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRegimeContabilCRTEmitenteNull()
            Me(Me.tableEmitente_NFe.RegimeContabilCRTEmitenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsResponsEmitenteNull() As Boolean
            Return Me.IsNull(Me.tableEmitente_NFe.ResponsEmitenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetResponsEmitenteNull()
            Me(Me.tableEmitente_NFe.ResponsEmitenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEmailEmitenteNull() As Boolean
            Return Me.IsNull(Me.tableEmitente_NFe.EmailEmitenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEmailEmitenteNull()
            Me(Me.tableEmitente_NFe.EmailEmitenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdCertEmitenteNull() As Boolean
            Return Me.IsNull(Me.tableEmitente_NFe.IdCertEmitenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdCertEmitenteNull()
            Me(Me.tableEmitente_NFe.IdCertEmitenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLogoEmitenteNull() As Boolean
            Return Me.IsNull(Me.tableEmitente_NFe.LogoEmitenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLogoEmitenteNull()
            Me(Me.tableEmitente_NFe.LogoEmitenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGeraTributoEmitenteNull() As Boolean
            Return Me.IsNull(Me.tableEmitente_NFe.GeraTributoEmitenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGeraTributoEmitenteNull()
            Me(Me.tableEmitente_NFe.GeraTributoEmitenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetCabecalho_NFeRows() As Cabecalho_NFeRow()
            If (Me.Table.ChildRelations("Emitente_NFe_Cabecalho_NFe") Is Nothing) Then
                Return New Cabecalho_NFeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Emitente_NFe_Cabecalho_NFe")),Cabecalho_NFeRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class StatusInfoProt_NFeRow
        Inherits Global.System.Data.DataRow
        
        Private tableStatusInfoProt_NFe As StatusInfoProt_NFeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStatusInfoProt_NFe = CType(Me.Table,StatusInfoProt_NFeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControleInfoProt() As Integer
            Get
                Return CType(Me(Me.tableStatusInfoProt_NFe.ControleInfoProtColumn),Integer)
            End Get
            Set
                Me(Me.tableStatusInfoProt_NFe.ControleInfoProtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControleNFeCabInfoProt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableStatusInfoProt_NFe.ControleNFeCabInfoProtColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ControleNFeCabInfoProt' na tabela 'StatusInfoProt_NFe' é DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusInfoProt_NFe.ControleNFeCabInfoProtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VersaoAplicacaoInfoProt() As String
            Get
                Try 
                    Return CType(Me(Me.tableStatusInfoProt_NFe.VersaoAplicacaoInfoProtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'VersaoAplicacaoInfoProt' na tabela 'StatusInfoProt_NFe' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusInfoProt_NFe.VersaoAplicacaoInfoProtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ChaveNFeInfoProt() As String
            Get
                Try 
                    Return CType(Me(Me.tableStatusInfoProt_NFe.ChaveNFeInfoProtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ChaveNFeInfoProt' na tabela 'StatusInfoProt_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusInfoProt_NFe.ChaveNFeInfoProtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DhRecbtoInfoProt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableStatusInfoProt_NFe.DhRecbtoInfoProtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DhRecbtoInfoProt' na tabela 'StatusInfoProt_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusInfoProt_NFe.DhRecbtoInfoProtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nProtocoloInfoProt() As String
            Get
                Try 
                    Return CType(Me(Me.tableStatusInfoProt_NFe.nProtocoloInfoProtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nProtocoloInfoProt' na tabela 'StatusInfoProt_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusInfoProt_NFe.nProtocoloInfoProtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DigValidadorInfoProt() As String
            Get
                Try 
                    Return CType(Me(Me.tableStatusInfoProt_NFe.DigValidadorInfoProtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DigValidadorInfoProt' na tabela 'StatusInfoProt_NFe' é DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusInfoProt_NFe.DigValidadorInfoProtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cStatusInfoProt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableStatusInfoProt_NFe.cStatusInfoProtColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cStatusInfoProt' na tabela 'StatusInfoProt_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusInfoProt_NFe.cStatusInfoProtColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
