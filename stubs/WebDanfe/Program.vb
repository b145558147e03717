' Stand-in for the web DANFE service (not the real service), used for runs and tests. An HTTP server on 127.0.0.1:
' a POST whose form field arquivoXml holds an NF-e (nfeProc or NFe) is answered with a PDF of that invoice's values
' (Danfe.Linhas, written by Pdf.Escrever); anything else gets 400 and the reason as text.
' Start: dotnet WebDanfe.dll PORT
Imports System.Net
Imports System.Threading.Tasks

Module Program

    Function Main(args As String()) As Integer
        Dim porta As Integer
        If args.Length < 1 OrElse Not Integer.TryParse(args(0), porta) Then
            Console.Error.WriteLine("usage: WebDanfe PORT")
            Return 2
        End If
        Dim ouvinte As New HttpListener()
        ouvinte.Prefixes.Add("http://127.0.0.1:" & porta & "/")
        ouvinte.Start()
        Console.WriteLine("web DANFE stand-in on http://127.0.0.1:" & porta & "/")
        Do
            Dim ctx = ouvinte.GetContext()
            Task.Run(Sub() Atender(ctx))
        Loop
    End Function

    Private Sub Atender(ctx As HttpListenerContext)
        Dim status = 200, tipo = "application/pdf", bytes As Byte()
        Try
            If ctx.Request.HttpMethod <> "POST" Then Throw New ArgumentException("POST the NF-e XML in the form field arquivoXml.")
            Dim corpo As String
            Using leitor As New StreamReader(ctx.Request.InputStream, Encoding.UTF8)
                corpo = leitor.ReadToEnd()
            End Using
            Dim nfe = XDocument.Parse(CampoXml(corpo))
            bytes = Pdf.Escrever(Danfe.Linhas(nfe))
            Console.WriteLine("DANFE " & Danfe.Chave(nfe))
        Catch ex As Exception
            status = 400
            tipo = "text/plain; charset=utf-8"
            bytes = New UTF8Encoding(False).GetBytes(ex.Message)
            Console.WriteLine("400 " & ex.Message)
        End Try
        Try
            ctx.Response.StatusCode = status
            ctx.Response.ContentType = tipo
            ctx.Response.ContentLength64 = bytes.Length
            ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
            ctx.Response.Close()
        Catch ex As Exception
            Console.WriteLine("reply failed: " & ex.Message)
        End Try
    End Sub

    ''' <summary>The XML of the form field arquivoXml, decoded as a form server does: the value runs up to the next
    ''' &amp; and is URL-decoded.</summary>
    Private Function CampoXml(corpo As String) As String
        Const Campo = "arquivoXml="
        Dim inicio = corpo.IndexOf(Campo, StringComparison.Ordinal)
        If inicio < 0 Then Throw New ArgumentException("form field arquivoXml missing")
        Dim valor = corpo.Substring(inicio + Campo.Length)
        Dim fim = valor.IndexOf("&"c)
        If fim >= 0 Then valor = valor.Substring(0, fim)
        Return WebUtility.UrlDecode(valor)
    End Function
End Module
