Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Xml
Imports System.Security.Cryptography.X509Certificates
Imports NFeLib.NFE.Utils

Namespace NFE.WebServices
    ''' <summary>
    ''' SOAP 1.2 client of the NF-e 4.00 services: posts the request inside nfeDadosMsg to
    ''' ConfigWsUrls.Url and reads the reply out of the result element (nfeResultMsg).
    ''' </summary>
    Public Class WebRequestWS
        Implements IWebService

        ''' <summary>
        ''' Only Url is read from this configuration.
        ''' </summary>
        Private _config As ConfigWsUrls
        Private _certificado As X509Certificate2
        Private _servico As String
        Private _timeout As Integer = 60000
        ''' <summary>
        ''' Starts empty and is written only on failure paths, so it can still hold an earlier
        ''' call's message.
        ''' </summary>
        Private _erros As String = String.Empty

        ''' <param name="servico">The service of the NF-e WSDL, e.g. "NFeStatusServico4"; it names the
        ''' namespace of nfeDadosMsg.</param>
        Public Sub New(config As ConfigWsUrls, certificado As X509Certificate2, servico As String)
            _config = config
            _certificado = certificado
            ' The service name decides three things: the wsdl namespace, the SOAP operation
            ' through NomeOperacao, and whether the extra distribution wrapper is added.
            _servico = servico
        End Sub

        Public Property XmlRetornoSefaz As XmlDocument Implements IWebService.XmlRetornoSefaz

        Public ReadOnly Property GetErros As String Implements IWebService.GetErros
            Get
                Return _erros
            End Get
        End Property

        Public WriteOnly Property Timeout As Integer Implements IWebService.Timeout
            Set(value As Integer)
                _timeout = value
            End Set
        End Property

        ''' <summary>
        ''' Each method only chooses the reply type T, so all of them post to the same URL and
        ''' service set in the constructor.
        ''' </summary>
        Public Function NFeAutorizacao(xmlDoc As XmlDocument) As BaseNF.Servicos.Autorizacao.retEnviNFe Implements IWebService.NFeAutorizacao
            Return EnviarSefaz(Of BaseNF.Servicos.Autorizacao.retEnviNFe)(xmlDoc)
        End Function

        Public Function NFeRetAutorizacao(xmlDoc As XmlDocument) As BaseNF.Servicos.Autorizacao.retConsReciNFe Implements IWebService.NFeRetAutorizacao
            Return EnviarSefaz(Of BaseNF.Servicos.Autorizacao.retConsReciNFe)(xmlDoc)
        End Function

        Public Function NFeConsultaProtocolo(xmlDoc As XmlDocument) As BaseNF.Servicos.ConsSitNFe.retConsSitNFe Implements IWebService.NFeConsultaProtocolo
            Return EnviarSefaz(Of BaseNF.Servicos.ConsSitNFe.retConsSitNFe)(xmlDoc)
        End Function

        Public Function RecepcaoEvento(xmlDoc As XmlDocument) As BaseNF.Servicos.RecepcaoEvento.retEnvEvento Implements IWebService.RecepcaoEvento
            Return EnviarSefaz(Of BaseNF.Servicos.RecepcaoEvento.retEnvEvento)(xmlDoc)
        End Function

        Public Function NFeStatusServico(xmlDoc As XmlDocument) As BaseNF.Servicos.Status.retConsStatServ Implements IWebService.NFeStatusServico
            Return EnviarSefaz(Of BaseNF.Servicos.Status.retConsStatServ)(xmlDoc)
        End Function

        Public Function NFeConsultaCadastro(xmlDoc As XmlDocument) As BaseNF.Servicos.ConsultaCadastro.retConsCad Implements IWebService.NFeConsultaCadastro
            Return EnviarSefaz(Of BaseNF.Servicos.ConsultaCadastro.retConsCad)(xmlDoc)
        End Function

        Public Function NFeInutilizacao(xmlDoc As XmlDocument) As BaseNF.Servicos.Inutilizacao.retInutNFe Implements IWebService.NFeInutilizacao
            Return EnviarSefaz(Of BaseNF.Servicos.Inutilizacao.retInutNFe)(xmlDoc)
        End Function

        Public Function NFeDistribuicaoDFe(xmlDoc As XmlDocument) As BaseNF.Servicos.DistribuicaoDFe.retDistDFeInt Implements IWebService.NFeDistribuicaoDFe
            Return EnviarSefaz(Of BaseNF.Servicos.DistribuicaoDFe.retDistDFeInt)(xmlDoc)
        End Function

        ''' <summary>
        ''' Failures (HTTP, SOAP fault, unreadable reply) return Nothing with the message in GetErros.
        ''' </summary>
        Private Function EnviarSefaz(Of T As {Class, New})(xmlDoc As XmlDocument) As T
            ' Cleared first so that a failed call does not leave the previous call's reply
            ' visible.
            XmlRetornoSefaz = Nothing
            Try
                Dim wsdl As String = "http://www.portalfiscal.inf.br/nfe/wsdl/" & _servico
                Dim operacao As String = NomeOperacao(_servico)
                ' DocumentElement.OuterXml leaves out any XML declaration of xmlDoc, which would
                ' be invalid inside the envelope. For "NFeStatusServico4" the namespace is the
                ' portal's wsdl path ending in "/NFeStatusServico4".
                Dim dados As String = "<nfeDadosMsg xmlns=""" & wsdl & """>" & xmlDoc.DocumentElement.OuterXml & "</nfeDadosMsg>"
                ' The distribution service wraps the message in its operation element.
                If _servico = "NFeDistribuicaoDFe" Then
                    ' The result is the operation element wrapping nfeDadosMsg, both in the same
                    ' wsdl namespace, e.g. nfeDistDFeInteresse containing nfeDadosMsg.
                    dados = "<" & operacao & " xmlns=""" & wsdl & """>" & dados & "</" & operacao & ">"
                End If
                Dim envelope As String = "<?xml version=""1.0"" encoding=""utf-8""?>" &
                    "<soap12:Envelope xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" xmlns:soap12=""http://www.w3.org/2003/05/soap-envelope"">" &
                    "<soap12:Body>" & dados & "</soap12:Body></soap12:Envelope>"
                ' ContentLength needs the byte count, not the character count, because accented
                ' text takes two UTF-8 bytes per character.
                Dim corpo As Byte() = Encoding.UTF8.GetBytes(envelope)

                Dim request As HttpWebRequest = CType(WebRequest.Create(_config.Url), HttpWebRequest)
                request.Method = "POST"
                ' The SOAP 1.2 action parameter is the namespace plus the operation, e.g.
                ' ".../wsdl/NFeRecepcaoEvento4/nfeRecepcaoEvento".
                request.ContentType = "application/soap+xml; charset=utf-8; action=""" & wsdl & "/" & operacao & """"
                request.Timeout = _timeout
                ' The certificate is offered for TLS client authentication. With Nothing, no
                ' client certificate is sent.
                If _certificado IsNot Nothing Then request.ClientCertificates.Add(_certificado)
                ' Must be set before GetRequestStream, after which request headers can no longer
                ' change.
                request.ContentLength = corpo.Length
                Using stream As Stream = request.GetRequestStream()
                    stream.Write(corpo, 0, corpo.Length)
                End Using

                Dim resposta As String
                Try
                    ' A status code outside 2xx makes GetResponse throw a WebException, which is
                    ' handled just below.
                    Using response As WebResponse = request.GetResponse()
                        resposta = New StreamReader(response.GetResponseStream(), Encoding.UTF8).ReadToEnd()
                    End Using
                Catch ex As WebException When ex.Response IsNot Nothing
                    ' A SOAP fault comes with HTTP 500; its text is read below.
                    Using response As WebResponse = ex.Response
                        resposta = New StreamReader(response.GetResponseStream(), Encoding.UTF8).ReadToEnd()
                    End Using
                    ' The check is ordinal and case-sensitive. A body without "Fault" makes Throw
                    ' re-raise the same WebException, which the outer Catch records in _erros.
                    If resposta.IndexOf("Fault", StringComparison.Ordinal) < 0 Then Throw
                End Try

                Dim soap As New XmlDocument()
                ' A reply that is not XML throws here and ends up as the error message.
                soap.LoadXml(resposta)
                ' local-name() ignores the prefix, so both SOAP 1.1 and SOAP 1.2 faults are found.
                Dim fault As XmlNode = soap.SelectSingleNode("//*[local-name()='Fault']")
                If fault IsNot Nothing Then
                    ' SOAP 1.2 carries the message in Reason/Text and SOAP 1.1 in faultstring. If
                    ' neither is present, the whole fault's text is used.
                    Dim texto As XmlNode = fault.SelectSingleNode(".//*[local-name()='Text' or local-name()='faultstring']")
                    _erros = If(texto IsNot Nothing, texto.InnerText, fault.InnerText)
                    Return Nothing
                End If

                ' The reply is the first element of the NF-e namespace inside the result element.
                Dim retorno As XmlNode = soap.SelectSingleNode("//*[local-name()='Body']//*[namespace-uri()='http://www.portalfiscal.inf.br/nfe']")
                ' A reply with no element in the NF-e namespace counts as a failure even when HTTP
                ' succeeded.
                If retorno Is Nothing Then
                    _erros = "Resposta sem retorno do serviço " & _servico
                    Return Nothing
                End If
                ' The reply is stored before deserializing, so it stays readable even if
                ' DeserializarNFe then throws.
                XmlRetornoSefaz = New XmlDocument()
                XmlRetornoSefaz.LoadXml(retorno.OuterXml)
                ' DeserializarNFe throws when the root element does not match T, and the outer
                ' Catch turns that into Nothing.
                Return FunctionNFe.DeserializarNFe(Of T)(retorno.OuterXml)

            Catch ex As Exception
                ' Catches every failure, including the re-raised WebException, so callers never
                ' see an exception from this method.
                _erros = ex.Message
                Return Nothing
            End Try
        End Function

        ''' <summary>
        ''' The operation of each NF-e 4.00 service, as named in its WSDL.
        ''' </summary>
        Private Shared Function NomeOperacao(servico As String) As String
            ' The names matched here are the WSDL service names with the "4" suffix, as passed to
            ' the constructor.
            Select Case servico
                Case "NFeAutorizacao4" : Return "nfeAutorizacaoLote"
                Case "NFeRetAutorizacao4" : Return "nfeRetAutorizacaoLote"
                Case "NFeConsultaProtocolo4" : Return "nfeConsultaNF"
                Case "NFeStatusServico4" : Return "nfeStatusServicoNF"
                Case "NFeInutilizacao4" : Return "nfeInutilizacaoNF"
                Case "NFeRecepcaoEvento4" : Return "nfeRecepcaoEvento"
                Case "CadConsultaCadastro4" : Return "consultaCadastro"
                Case "NFeDistribuicaoDFe" : Return "nfeDistDFeInteresse"
                ' An unlisted service name is used as its own operation name.
                Case Else : Return servico
            End Select
        End Function
    End Class
End Namespace
