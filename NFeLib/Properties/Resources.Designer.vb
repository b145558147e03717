Namespace Properties

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "15.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class Resources

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Sub New()
        End Sub

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("NFeLib.Properties.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend Shared ReadOnly Property CadConsultaCadastro2_consultaCadastro2() As String
            Get
                Return ResourceManager.GetString("CadConsultaCadastro2_consultaCadastro2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NfeAutorizacao_nfeAutorizacaoLote() As String
            Get
                Return ResourceManager.GetString("NfeAutorizacao_nfeAutorizacaoLote", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NfeAutorizacao3_nfeAutorizacaoLote() As String
            Get
                Return ResourceManager.GetString("NfeAutorizacao3_nfeAutorizacaoLote", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NfeConsulta_nfeConsultaNF() As String
            Get
                Return ResourceManager.GetString("NfeConsulta_nfeConsultaNF", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NfeConsulta2_nfeConsultaNF2() As String
            Get
                Return ResourceManager.GetString("NfeConsulta2_nfeConsultaNF2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NfeConsulta3_nfeConsultaNF() As String
            Get
                Return ResourceManager.GetString("NfeConsulta3_nfeConsultaNF", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NFeDistribuicaoDFe_nfeDistDFeInteresse() As String
            Get
                Return ResourceManager.GetString("NFeDistribuicaoDFe_nfeDistDFeInteresse", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NfeDownloadNF_nfeDownloadNF() As String
            Get
                Return ResourceManager.GetString("NfeDownloadNF_nfeDownloadNF", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NfeInutilizacao_nfeInutilizacaoNF() As String
            Get
                Return ResourceManager.GetString("NfeInutilizacao_nfeInutilizacaoNF", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NfeInutilizacao2_nfeInutilizacaoNF2() As String
            Get
                Return ResourceManager.GetString("NfeInutilizacao2_nfeInutilizacaoNF2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NfeInutilizacao3_nfeInutilizacaoNF() As String
            Get
                Return ResourceManager.GetString("NfeInutilizacao3_nfeInutilizacaoNF", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NfeRetAutorizacao_nfeRetAutorizacaoLote() As String
            Get
                Return ResourceManager.GetString("NfeRetAutorizacao_nfeRetAutorizacaoLote", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NfeRetAutorizacao3_nfeRetAutorizacao() As String
            Get
                Return ResourceManager.GetString("NfeRetAutorizacao3_nfeRetAutorizacao", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NfeStatusServico_nfeStatusServicoNF() As String
            Get
                Return ResourceManager.GetString("NfeStatusServico_nfeStatusServicoNF", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NfeStatusServico2_nfeStatusServicoNF2() As String
            Get
                Return ResourceManager.GetString("NfeStatusServico2_nfeStatusServicoNF2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NfeStatusServico3_nfeStatusServicoNF() As String
            Get
                Return ResourceManager.GetString("NfeStatusServico3_nfeStatusServicoNF", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RecepcaoEvento_nfeRecepcaoEvento() As String
            Get
                Return ResourceManager.GetString("RecepcaoEvento_nfeRecepcaoEvento", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
