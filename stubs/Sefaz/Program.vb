' Stand-in for the SEFAZ NF-e 4.00 web services, used for runs and tests (not the tax authority's service).
' A SOAP HTTP server on 127.0.0.1: it takes the nfeDadosMsg of any service, whatever the URL path, answers from the
' message's own content and from the state it keeps (Estado), and writes that state to the optional state file.
' Start: dotnet Sefaz.dll PORT [STATE-FILE]
Imports System.Net
Imports System.Threading.Tasks

Module Program

    Private Const Soap12 As String = "http://www.w3.org/2003/05/soap-envelope"
    Private Const Soap11 As String = "http://schemas.xmlsoap.org/soap/envelope/"

    Function Main(args As String()) As Integer
        Dim porta As Integer
        If args.Length < 1 OrElse Not Integer.TryParse(args(0), porta) Then
            Console.Error.WriteLine("usage: Sefaz PORT [STATE-FILE]")
            Return 2
        End If
        Estado.Abrir(If(args.Length > 1, args(1), Nothing))

        Dim ouvinte As New HttpListener()
        ' Plain HTTP on the loopback address with no client certificate asked for, unlike the
        ' SEFAZ services, which are reached over HTTPS with the sender's digital certificate.
        ouvinte.Prefixes.Add("http://127.0.0.1:" & porta & "/")
        ouvinte.Start()
        Console.WriteLine("SEFAZ stand-in on http://127.0.0.1:" & porta & "/")
        Do
            Dim ctx = ouvinte.GetContext()
            Task.Run(Sub() Atender(ctx))
        Loop
    End Function

    Private Sub Atender(ctx As HttpListenerContext)
        Dim status = 200, tipo = "application/soap+xml; charset=utf-8", resposta As String
        Try
            If ctx.Request.HttpMethod = "GET" Then
                If ctx.Request.Url.Query.ToLowerInvariant().Contains("wsdl") Then
                    tipo = "text/xml; charset=utf-8"
                    resposta = Wsdl.Gerar(ctx.Request.Url)
                Else
                    tipo = "text/plain; charset=utf-8"
                    resposta = "SEFAZ stand-in: POST the SOAP message of an NF-e 4.00 service here."
                End If
            Else
                Dim corpo As String
                Using leitor As New StreamReader(ctx.Request.InputStream, Encoding.UTF8)
                    corpo = leitor.ReadToEnd()
                End Using
                Dim envelopeNs = Soap12
                resposta = Processar(corpo, envelopeNs, status)
                If envelopeNs = Soap11 Then tipo = "text/xml; charset=utf-8"
            End If
        Catch ex As Exception
            status = 500
            resposta = Falha(Soap12, "Receiver", ex.Message)
        End Try
        Try
            Dim bytes = New UTF8Encoding(False).GetBytes(resposta)
            ctx.Response.StatusCode = status
            ctx.Response.ContentType = tipo
            ctx.Response.ContentLength64 = bytes.Length
            ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
            ctx.Response.Close()
        Catch ex As Exception
            Console.Error.WriteLine("reply failed: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the envelope, finds nfeDadosMsg in its Body (directly, or inside an operation element as the
    ''' distribution service has it), hands its content to the service and wraps the answer the same way.
    ''' </summary>
    Private Function Processar(corpo As String, ByRef envelopeNs As String, ByRef status As Integer) As String
        Dim doc As New XmlDocument With {.PreserveWhitespace = True}
        Try
            doc.LoadXml(corpo)
        Catch ex As XmlException
            status = 500
            Return Falha(Soap12, "Sender", "XML mal formado: " & ex.Message)
        End Try
        envelopeNs = doc.DocumentElement.NamespaceURI
        If envelopeNs <> Soap11 Then envelopeNs = Soap12
        Dim body = doc.DocumentElement.ChildNodes.OfType(Of XmlElement)().FirstOrDefault(Function(e) e.LocalName = "Body")
        Dim dados = If(body Is Nothing, Nothing,
                       body.GetElementsByTagName("nfeDadosMsg", "*").OfType(Of XmlElement)().FirstOrDefault())
        Dim conteudo = If(dados Is Nothing, Nothing, dados.ChildNodes.OfType(Of XmlElement)().FirstOrDefault())
        If conteudo Is Nothing Then
            status = 500
            Return Falha(envelopeNs, "Sender", "Mensagem sem nfeDadosMsg ou nfeDadosMsg vazio")
        End If

        Dim retorno As XElement = Servicos.Atender(conteudo)
        If retorno Is Nothing Then
            status = 500
            Return Falha(envelopeNs, "Sender", "Servico desconhecido para o elemento " & conteudo.LocalName)
        End If
        Dim cStats = retorno.Descendants().Where(Function(e) e.Name.LocalName = "cStat").Select(Function(e) e.Value)
        Console.WriteLine(DateTime.Now.ToString("HH:mm:ss") & " " & conteudo.LocalName & " -> " & retorno.Name.LocalName & " " & String.Join(" ", cStats))

        Dim ns As XNamespace = dados.NamespaceURI
        Dim resultado As New XElement(ns + "nfeResultMsg", retorno)
        If dados.ParentNode IsNot body Then
            ' The distribution service wraps nfeDadosMsg in its operation element, and so its answer.
            Dim op = DirectCast(dados.ParentNode, XmlElement)
            resultado = New XElement(ns + (op.LocalName & "Response"), New XElement(ns + (op.LocalName & "Result"), retorno))
        End If
        Return Envelope(envelopeNs, resultado)
    End Function

    Private Function Envelope(envelopeNs As String, conteudo As XElement) As String
        Dim env As XNamespace = envelopeNs
        Dim e As New XElement(env + "Envelope",
                              New XAttribute(XNamespace.Xmlns + "soap", envelopeNs),
                              New XAttribute(XNamespace.Xmlns + "xsi", "http://www.w3.org/2001/XMLSchema-instance"),
                              New XAttribute(XNamespace.Xmlns + "xsd", "http://www.w3.org/2001/XMLSchema"),
                              New XElement(env + "Body", conteudo))
        Return "<?xml version=""1.0"" encoding=""utf-8""?>" & e.ToString(SaveOptions.DisableFormatting)
    End Function

    Private Function Falha(envelopeNs As String, codigo As String, texto As String) As String
        Dim env As XNamespace = envelopeNs
        Dim f As XElement
        If envelopeNs = Soap11 Then
            f = New XElement(env + "Fault", New XElement("faultcode", "soap:" & If(codigo = "Sender", "Client", "Server")),
                             New XElement("faultstring", texto))
        Else
            f = New XElement(env + "Fault",
                             New XElement(env + "Code", New XElement(env + "Value", "soap:" & codigo)),
                             New XElement(env + "Reason", New XElement(env + "Text", New XAttribute(XNamespace.Xml + "lang", "pt-BR"), texto)))
        End If
        Return Envelope(envelopeNs, f)
    End Function

End Module
