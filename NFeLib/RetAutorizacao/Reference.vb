' A SOAP client for the NfeRetAutorizacao web service, which takes a request XML node and returns
' the reply node for a submitted batch. NfeRetAutorizacao inherits the HTTP and SOAP handling from
' SoapHttpClientProtocol, and the caller fills nfeCabecMsgValue with an nfeCabecMsg header before
' calling nfeRetAutorizacaoLote. The async path goes from nfeRetAutorizacaoLoteAsync through
' InvokeAsync to OnnfeRetAutorizacaoLoteOperationCompleted, which raises the completion event with
' nfeRetAutorizacaoLoteCompletedEventArgs. The client shadows Url and UseDefaultCredentials to
' record whether credentials were chosen by the caller, so moving from a localhost address to a
' remote one can drop credentials that were switched on implicitly.
Namespace RetAutorizacao

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Web.Services.WebServiceBindingAttribute(Name:="NfeRetAutorizacaoSoap", [Namespace]:="http://www.portalfiscal.inf.br/nfe/wsdl/NfeRetAutorizacao")>
    Public Class NfeRetAutorizacao
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' The SoapHeaderAttribute on nfeRetAutorizacaoLote names the nfeCabecMsgValue property, so
        ''' whatever this field holds at call time is written as the request header.
        ''' </summary>
        Private nfeCabecMsgValueField As nfeCabecMsg

        ''' <summary>
        ''' Starts as Nothing and is created on the first async call, then reused by every later
        ''' one.
        ''' </summary>
        Private nfeRetAutorizacaoLoteOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' False only while default credentials were turned on by the constructor for a localhost
        ''' URL; any explicit UseDefaultCredentials assignment sets it to True.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean

        ''' <summary>
        ''' UrlRef must parse as an absolute URI, because IsLocalFileSystemWebService builds a
        ''' System.Uri from it and throws on anything else.
        ''' </summary>
        Public Sub New(ByVal UrlRef As Object)
            MyBase.New()
            ' This goes through the shadowed Url setter, which checks the previous base URL before
            ' storing the new one.
            Me.Url = CStr(UrlRef)
            If (Me.IsLocalFileSystemWebService(Me.Url) = True) Then
                Me.UseDefaultCredentials = True
                ' This must follow the previous line, because the shadowed UseDefaultCredentials
                ' setter has just set the flag to True; resetting it marks the credentials as
                ' implicit.
                Me.useDefaultCredentialsSetExplicitly = False
            Else
                Me.useDefaultCredentialsSetExplicitly = True
            End If
        End Sub

        Public Property nfeCabecMsgValue() As nfeCabecMsg
            Get
                Return Me.nfeCabecMsgValueField
            End Get
            Set(ByVal value As nfeCabecMsg)
                Me.nfeCabecMsgValueField = value
            End Set
        End Property

        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set(ByVal value As String)
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = True) _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = False)) _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = False)) Then
                    MyBase.UseDefaultCredentials = False
                End If
                MyBase.Url = value
            End Set
        End Property

        ''' <summary>
        ''' Shadowed so that every explicit assignment, even False, records that the caller chose
        ''' the credentials.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set(ByVal value As Boolean)
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = True
            End Set
        End Property

        Public Event nfeRetAutorizacaoLoteCompleted As nfeRetAutorizacaoLoteCompletedEventHandler

        ''' <summary>
        ''' With the Bare parameter style, nfeDadosMsg becomes the SOAP body element itself instead
        ''' of being wrapped in an operation element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("nfeCabecMsgValue"),
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.portalfiscal.inf.br/nfe/wsdl/NfeRetAutorizacao/nfeRetAutorizacaoLote", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>
        Public Function nfeRetAutorizacaoLote(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.portalfiscal.inf.br/nfe/wsdl/NfeRetAutorizacao")> ByVal nfeDadosMsg As System.Xml.XmlNode) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.portalfiscal.inf.br/nfe/wsdl/NfeRetAutorizacao")> System.Xml.XmlNode
            ' Invoke returns the reply values as an array, and the return value sits at index 0.
            Dim results() As Object = Me.Invoke("nfeRetAutorizacaoLote", New Object() {nfeDadosMsg})
            Return CType(results(0), System.Xml.XmlNode)
        End Function

        Public Overloads Sub nfeRetAutorizacaoLoteAsync(ByVal nfeDadosMsg As System.Xml.XmlNode)
            Me.nfeRetAutorizacaoLoteAsync(nfeDadosMsg, Nothing)
        End Sub

        Public Overloads Sub nfeRetAutorizacaoLoteAsync(ByVal nfeDadosMsg As System.Xml.XmlNode, ByVal userState As Object)
            If (Me.nfeRetAutorizacaoLoteOperationCompleted Is Nothing) Then
                Me.nfeRetAutorizacaoLoteOperationCompleted = AddressOf Me.OnnfeRetAutorizacaoLoteOperationCompleted
            End If
            Me.InvokeAsync("nfeRetAutorizacaoLote", New Object() {nfeDadosMsg}, Me.nfeRetAutorizacaoLoteOperationCompleted, userState)
        End Sub

        Private Sub OnnfeRetAutorizacaoLoteOperationCompleted(ByVal arg As Object)
            ' The reply is wrapped and raised only when a handler is attached; otherwise the
            ' completion is dropped.
            If (Not (Me.nfeRetAutorizacaoLoteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent nfeRetAutorizacaoLoteCompleted(Me, New nfeRetAutorizacaoLoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' userState must be the same object passed to nfeRetAutorizacaoLoteAsync, since it
        ''' identifies which pending call to cancel.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub

        Private Function IsLocalFileSystemWebService(ByVal wsUrl As String) As Boolean
            If ((wsUrl Is Nothing) _
                        OrElse (wsUrl Is String.Empty)) Then
                Return False
            End If
            Dim wsUri As System.Uri = New System.Uri(wsUrl)
            If ((wsUri.Port >= 1024) _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return True
            End If
            Return False
        End Function
    End Class

    ''' <summary>
    ''' This SOAP header type is serialized in the NfeRetAutorizacao namespace and carries the UF
    ''' code and the data version of each request.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.portalfiscal.inf.br/nfe/wsdl/NfeRetAutorizacao"),
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.portalfiscal.inf.br/nfe/wsdl/NfeRetAutorizacao", IsNullable:=False)>
    Public Class nfeCabecMsg
        Inherits System.Web.Services.Protocols.SoapHeader

        Private versaoDadosField As String

        Private cUFField As String

        ''' <summary>
        ''' XmlAnyAttribute collects any attributes on the header element that no other member maps,
        ''' so they are kept when the header is read and written again.
        ''' </summary>
        Private anyAttrField() As System.Xml.XmlAttribute

        Public Property versaoDados() As String
            Get
                Return Me.versaoDadosField
            End Get
            Set(ByVal value As String)
                Me.versaoDadosField = value
            End Set
        End Property

        Public Property cUF() As String
            Get
                Return Me.cUFField
            End Get
            Set(ByVal value As String)
                Me.cUFField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAnyAttributeAttribute()>
        Public Property AnyAttr() As System.Xml.XmlAttribute()
            Get
                Return Me.anyAttrField
            End Get
            Set(ByVal value As System.Xml.XmlAttribute())
                Me.anyAttrField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' These arguments carry the async reply together with the error, cancellation and user state
    ''' reported by InvokeAsync.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class nfeRetAutorizacaoLoteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' This throws if the call failed or was cancelled, so handlers should check Error
                ' and Cancelled before reading Result.
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), System.Xml.XmlNode)
            End Get
        End Property
    End Class
End Namespace
