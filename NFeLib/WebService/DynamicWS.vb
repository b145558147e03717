' Sends NF-e XML messages to the fiscal web services through a SOAP client that is built at run
' time from WSDL text. The constructor looks up a Servicos entry by the configured class name,
' imports its WSDL into CodeDOM and compiles it in C# into assemblyWS. Each public operation only
' picks a reply type and calls EnviarSefaz(Of T). That method creates the client through
' reflection, sets the URL, the timeout, SOAP 1.2, the nfeCabecMsg header and the client
' certificate, invokes the service method, keeps the raw reply in XmlRetornoSefaz and deserializes
' it. Failures are not thrown: the methods return Nothing and store the message for GetErros.
Imports NFeLib.RetAutorizacao
Imports System.IO
Imports System.Web.Services.Description
Imports System.Xml
Imports System.Xml.Serialization
Imports System.Web.Services.Protocols
Imports System.CodeDom
Imports System.CodeDom.Compiler
Imports Microsoft.VisualBasic
Imports System.Reflection
Imports System.Text
Imports Cert = System.Security.Cryptography.X509Certificates

Namespace WebService
Public Class DynamicWS
    Implements IWebService

    ''' <summary>
    ''' The value is in milliseconds and is copied onto the client on every call, so a change
    ''' applies from the next call.
    ''' </summary>
    Private timeout_Renamed As Int32 = 30000
    Private nfeConfig As ConfigServWeb
    Private certDig As Cert.X509Certificate2
    ''' <summary>
    ''' Stays Nothing when the WSDL import reported warnings, compilation failed or the constructor
    ''' threw, and then EnviarSefaz returns Nothing at once.
    ''' </summary>
    Private assemblyWS As CompilerResults
    ''' <summary>
    ''' Holds only the latest error message. Successful calls never clear it, so it can still show
    ''' an earlier failure after a later success.
    ''' </summary>
    Private msgErros As String = String.Empty
    Private servico As Servicos = Nothing

    Public WriteOnly Property Timeout As Integer Implements IWebService.Timeout
        Set(value As Integer)
            timeout_Renamed = value
        End Set
    End Property

    Public ReadOnly Property GetErros As String Implements IWebService.GetErros
        Get
            Return msgErros
        End Get
    End Property

    ''' <summary>
    ''' EnviarSefaz clears this at the start of each call and sets it only when the service returns
    ''' a node, so it is Nothing after a failed or empty call.
    ''' </summary>
    Private _XmlRetornoSefaz As XmlDocument
    ''' <summary>
    ''' Retornar o xml retornado da Sefaz
    ''' </summary>
    Public Property XmlRetornoSefaz As XmlDocument Implements IWebService.XmlRetornoSefaz
        Get
            Return _XmlRetornoSefaz
        End Get
        Set(ByVal value As XmlDocument)
            _XmlRetornoSefaz = value
        End Set
    End Property

#Region "Construtor"
    ''' <summary>
    ''' Never throws. A bad class name, unreadable WSDL or compile failure leaves assemblyWS as
    ''' Nothing, with the reason in GetErros.
    ''' </summary>
    Sub New(ByVal nfeConfig As ConfigServWeb, ByVal certificadoDigital As Cert.X509Certificate2)
        Try

            Dim Url As String
            Url = nfeConfig.Url
            Me.nfeConfig = nfeConfig
            certDig = certificadoDigital
            ' servico supplies the Wsdl used here, plus the NomeClasse and NomeMetodo that
            ' EnviarSefaz needs later to find the client type and its method.
            servico = Servicos.Servico(nfeConfig.NomeClasse)
            Dim ms As New MemoryStream(Encoding.UTF8.GetBytes(servico.Wsdl))
            CreateAssembly(ms)

        Catch ex As Exception
            msgErros = ex.Message
        End Try
    End Sub
#End Region

#Region "Metodos para acessar a sefaz"

    ''' <summary>
    ''' Like the other public operations, this returns Nothing both on failure and when the service
    ''' replies with no node; only GetErros tells the two apart.
    ''' </summary>
    Public Function NFeAutorizacao(ByVal xmlDoc As XmlDocument) As RetAutorizacao.retEnviNFe Implements IWebService.NFeAutorizacao
        Try
            Dim envioNfe As retEnviNFe = Nothing
            envioNfe = EnviarSefaz(Of retEnviNFe)(xmlDoc)
            Return envioNfe
        Catch ex As Exception
            msgErros = ex.Message
            Return Nothing
        End Try
    End Function

    Public Function NFeRetAutorizacao(ByVal xmlDoc As XmlDocument) As RetConsReciNfe.retConsReciNFe Implements IWebService.NFeRetAutorizacao
        Try
            Dim envioNfeRet As RetConsReciNfe.retConsReciNFe = Nothing
            ' T fixes the class that the reply XML is deserialized into, so it must match the root
            ' element this service returns.
            envioNfeRet = EnviarSefaz(Of NFeLib.RetConsReciNfe.retConsReciNFe)(xmlDoc)
            Return envioNfeRet
        Catch ex As Exception
            msgErros = ex.Message
            Return Nothing
        End Try
    End Function

    Public Function NFeConsultaProtocolo(ByVal xmlDoc As XmlDocument) As RetConsSitNFe.retConsSitNFe Implements IWebService.NFeConsultaProtocolo
        Try
            Dim consSitNFe As RetConsSitNFe.retConsSitNFe = Nothing
            consSitNFe = EnviarSefaz(Of NFeLib.RetConsSitNFe.retConsSitNFe)(xmlDoc)
            Return consSitNFe
        Catch ex As Exception
            msgErros = ex.Message
            Return Nothing
        End Try
    End Function

    Public Function RecepcaoEvento(ByVal xmlDoc As XmlDocument) As RetEnvEvento.retEnvEvento Implements IWebService.RecepcaoEvento
        Try
            Dim consRetEvento As RetEnvEvento.retEnvEvento = Nothing
            consRetEvento = EnviarSefaz(Of NFeLib.RetEnvEvento.retEnvEvento)(xmlDoc)
            Return consRetEvento
        Catch ex As Exception
            msgErros = ex.Message
            Return Nothing
        End Try
    End Function

    Public Function NFeInutilizacao(ByVal xmlDoc As XmlDocument) As RetInutilizacao.retInutNFe Implements IWebService.NFeInutilizacao
        Try
            Dim inutNFe As RetInutilizacao.retInutNFe = Nothing
            inutNFe = EnviarSefaz(Of NFeLib.RetInutilizacao.retInutNFe)(xmlDoc)
            Return inutNFe
        Catch ex As Exception
            msgErros = ex.Message
            Return Nothing
        End Try
    End Function

    Public Function NFeStatusServico(ByVal xmlDoc As XmlDocument) As RetConsStatServ.retConsStatServ Implements IWebService.NFeStatusServico
        Try
            Dim ConsStatServ As RetConsStatServ.retConsStatServ = Nothing
            ConsStatServ = EnviarSefaz(Of NFeLib.RetConsStatServ.retConsStatServ)(xmlDoc)
            Return ConsStatServ
        Catch ex As Exception
            msgErros = ex.Message
            Return Nothing
        End Try
    End Function

    Public Function NFeDownloadNF(ByVal xmlDoc As XmlDocument) As RetDownloadNFe.retDownloadNFe Implements IWebService.NFeDownloadNF
        Try
            Dim ConsDownloadNFe As RetDownloadNFe.retDownloadNFe = Nothing
            ConsDownloadNFe = EnviarSefaz(Of NFeLib.RetDownloadNFe.retDownloadNFe)(xmlDoc)
            Return ConsDownloadNFe
        Catch ex As Exception
            msgErros = ex.Message
            Return Nothing
        End Try
    End Function

    Public Function NFeConsultaCadastro(ByVal xmlDoc As XmlDocument) As RetConsCad.retConsCad Implements IWebService.NFeConsultaCadastro
        Try
            Dim ConsCad As RetConsCad.retConsCad = Nothing
            ConsCad = EnviarSefaz(Of NFeLib.RetConsCad.retConsCad)(xmlDoc)
            Return ConsCad
        Catch ex As Exception
            msgErros = ex.Message
            Return Nothing
        End Try
    End Function

#End Region

#Region "Events"
    ''' <summary>
    ''' deserializar=False returns the reply XmlDocument cast to T, so T must then be XmlDocument or
    ''' the cast fails. cabecMsg=False skips the nfeCabecMsg header for services that do not declare
    ''' it. All callers here use the defaults.
    ''' </summary>
    Private Function EnviarSefaz(Of T As {Class, New})(ByVal xmlDoc As XmlDocument, Optional ByVal deserializar As Boolean = True, Optional cabecMsg As Boolean = True) As T
        Try
            XmlRetornoSefaz = Nothing
            If assemblyWS Is Nothing Then Return Nothing

            ' CreateNamespace gets no name, so the compiled types are global and the bare class
            ' name is enough. If no type has that name, CreateInstance returns Nothing and the
            ' next property assignment throws.
            Dim objObj As Object = assemblyWS.CompiledAssembly.CreateInstance(servico.NomeClasse)
            SetPropertyValue(objObj, "Url", nfeConfig.Url)
            SetPropertyValue(objObj, "Timeout", timeout_Renamed)
            ' SOAP 1.2 matches the Soap12 protocol the WSDL was imported with.
            SetPropertyValue(objObj, "SoapVersion", SoapProtocolVersion.Soap12)

            'Informar o cabeçalho
            If cabecMsg Then
                ' The compiled WSDL must define a header class named nfeCabecMsg with cUF and
                ' versaoDados properties, plus an nfeCabecMsgValue property on the client.
                Dim objCabec As Object = assemblyWS.CompiledAssembly.CreateInstance("nfeCabecMsg")
                SetPropertyValue(objCabec, "cUF", nfeConfig.CodUF)
                SetPropertyValue(objCabec, "versaoDados", nfeConfig.Versao)
                SetPropertyValue(objObj, "nfeCabecMsgValue", objCabec)
            End If

            'Incluir certificado digital no webService
            Dim objObjCertificate As Object = objObj.GetType().InvokeMember("ClientCertificates", System.Reflection.BindingFlags.GetProperty, Nothing, objObj, New [Object]() {})
            objObjCertificate.GetType.InvokeMember("Add", System.Reflection.BindingFlags.InvokeMethod, Nothing, objObjCertificate, New Object() {certDig})

            Dim objMethod As MethodInfo = objObj.GetType().GetMethod(servico.NomeMetodo)
            ' MethodInfo.Invoke wraps anything the SOAP call throws in a
            ' TargetInvocationException, which is why the second handler below unwraps it.
            Dim objRet As Object = objMethod.Invoke(objObj, New Object() {xmlDoc})

            If objRet IsNot Nothing Then
                Dim xmlRet As XmlNode = DirectCast(objRet, XmlNode)
                XmlRetornoSefaz = New XmlDocument
                ' Reloading from OuterXml gives XmlRetornoSefaz its own document, independent of
                ' the node the client returned.
                XmlRetornoSefaz.LoadXml(xmlRet.OuterXml)
                If (deserializar) Then
                    Return FuncoesNFe.DeserializarNFe(Of T)(xmlRet.OuterXml)
                Else
                    Return DirectCast(CObj(XmlRetornoSefaz), T)
                End If
            Else
                Return Nothing
            End If

        Catch ex As SoapException
            msgErros = ex.Message
            Return Nothing
        Catch ex As TargetInvocationException When TypeOf ex.InnerException Is SoapException
            msgErros = ex.InnerException.Message
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' If the type has no public instance property with that name, pi is Nothing and SetValue
    ''' throws a NullReferenceException.
    ''' </summary>
    Private Sub SetPropertyValue(ByVal instance As Object, ByVal propertyName As String, ByVal novoValor As Object)
        Dim pi As PropertyInfo = instance.[GetType]().GetProperty(propertyName, BindingFlags.Public Or BindingFlags.Instance)
        pi.SetValue(instance, novoValor, Nothing)
    End Sub

    Private Sub CreateAssembly(ByVal requestStream As Stream)
        Try
            Dim serviceDesc As ServiceDescription = ServiceDescription.Read(requestStream)
            Dim importer As New ServiceDescriptionImporter()

            ' Soap12 selects the SOAP 1.2 bindings of the WSDL, matching the SoapVersion set on
            ' each call.
            importer.ProtocolName = "Soap12"
            importer.AddServiceDescription(serviceDesc, Nothing, Nothing)
            importer.Style = ServiceDescriptionImportStyle.Client
            ' Properties rather than public fields are needed, because SetPropertyValue looks
            ' members up with GetProperty.
            importer.CodeGenerationOptions = CodeGenerationOptions.GenerateProperties

            'Gerar namespace e unidade de compilacao
            Dim nmSpace As New CodeNamespace()
            Dim codeUnit As New CodeCompileUnit()

            codeUnit.Namespaces.Add(nmSpace)

            Dim importWarnings As ServiceDescriptionImportWarnings = importer.Import(nmSpace, codeUnit)

            ' Any import warning, not only errors, stops compilation. msgErros then gets the flag
            ' names from ServiceDescriptionImportWarnings.ToString.
            If importWarnings = 0 Then 'Sem nenhum aviso
                Dim compiler As CodeDomProvider = CodeDomProvider.CreateProvider("CSharp")
                ' These are the assemblies the compiled client needs for its SOAP, XML
                ' serialization and data types.
                Dim references() As String = {"System.dll", "System.Xml.dll", "System.Web.Services.dll", "System.Data.dll"}
                Dim parameters As New CompilerParameters(references)
                Dim results As CompilerResults = compiler.CompileAssemblyFromDom(parameters, codeUnit)
                If results.Errors.HasErrors Then
                    assemblyWS = Nothing
                    ' Only the first real error is kept, and warnings mixed into Errors are
                    ' skipped.
                    For Each erro As CompilerError In results.Errors
                        If Not erro.IsWarning Then
                            msgErros = erro.ErrorText
                            Exit For
                        End If
                    Next
                Else
                    assemblyWS = results
                End If
            Else
                assemblyWS = Nothing
                msgErros = importWarnings.ToString
            End If
        Catch ex As Exception
            msgErros = ex.Message
        End Try

    End Sub

#End Region

End Class
End Namespace
