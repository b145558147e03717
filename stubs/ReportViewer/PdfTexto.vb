' Stand-in for Microsoft.Reporting.WinForms (ReportViewer): a minimal PDF writer for the stand-in's
' rendering: text lines in Helvetica 8 pt on A4 pages, long lines wrapped, a new page when one is full.

Imports System.IO
Imports System.Text

Friend NotInheritable Class PdfTexto

    Friend Const CaracteresPorLinha As Integer = 95
    Private Const LinhasPorPagina As Integer = 76
    Private Const Recuo As String = "    "

    ''' <summary>Splits lines longer than the page is wide.</summary>
    Friend Shared Function Quebrar(linhas As IEnumerable(Of String)) As List(Of String)
        Dim saida As New List(Of String)
        For Each linha In linhas
            Dim resto = If(linha, "")
            Do While resto.Length > CaracteresPorLinha
                ' Cut at the last space past the continuation indent, else at the width.
                Dim corte = resto.LastIndexOf(" "c, CaracteresPorLinha)
                If corte <= Recuo.Length Then corte = CaracteresPorLinha
                saida.Add(resto.Substring(0, corte))
                resto = Recuo & resto.Substring(corte).TrimStart()
            Loop
            saida.Add(resto)
        Next
        Return saida
    End Function

    Friend Shared Function Escrever(linhas As IEnumerable(Of String)) As Byte()
        Dim todas = Quebrar(linhas)
        Dim paginas As New List(Of List(Of String))
        For i = 0 To Math.Max(todas.Count - 1, 0) Step LinhasPorPagina
            paginas.Add(todas.Skip(i).Take(LinhasPorPagina).ToList())
        Next

        Dim latin = Encoding.GetEncoding(1252)
        Dim ms As New MemoryStream()
        Dim offsets As New List(Of Long)
        Dim escreve = Sub(s As String)
                          Dim b = latin.GetBytes(s)
                          ms.Write(b, 0, b.Length)
                      End Sub
        Dim objeto = Sub(corpo As String)
                         offsets.Add(ms.Position)
                         escreve(offsets.Count & " 0 obj" & vbLf & corpo & vbLf & "endobj" & vbLf)
                     End Sub

        escreve("%PDF-1.4" & vbLf & "%" & ChrW(226) & ChrW(227) & ChrW(207) & ChrW(211) & vbLf)
        ' 1 catalog, 2 page tree, 3 font; then a page and its content for each page.
        objeto("<< /Type /Catalog /Pages 2 0 R >>")
        Dim kids = String.Join(" ", Enumerable.Range(0, paginas.Count).Select(Function(p) (4 + 2 * p) & " 0 R"))
        objeto("<< /Type /Pages /Kids [" & kids & "] /Count " & paginas.Count & " >>")
        objeto("<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>")
        For p = 0 To paginas.Count - 1
            objeto("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + 2 * p) & " 0 R >>")
            Dim conteudo As New StringBuilder()
            conteudo.Append("BT /F1 8 Tf 10 TL 36 806 Td" & vbLf)
            For Each linha In paginas(p)
                conteudo.Append("(" & Escapar(linha) & ") Tj T*" & vbLf)
            Next
            conteudo.Append("ET")
            Dim texto = conteudo.ToString()
            objeto("<< /Length " & latin.GetByteCount(texto) & " >>" & vbLf & "stream" & vbLf & texto & vbLf & "endstream")
        Next

        Dim inicioXref = ms.Position
        escreve("xref" & vbLf & "0 " & (offsets.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
        For Each o In offsets
            escreve(o.ToString("0000000000") & " 00000 n " & vbLf)
        Next
        escreve("trailer" & vbLf & "<< /Size " & (offsets.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & inicioXref & vbLf & "%%EOF" & vbLf)
        Return ms.ToArray()
    End Function

    Private Shared Function Escapar(s As String) As String
        ' Carriage returns, line feeds and tabs in a value become spaces, so a field never breaks
        ' onto another line of the page here, unlike ReportViewer, which keeps a textbox's line
        ' breaks when it renders to PDF.
        Return s.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)").Replace(vbCr, " ").Replace(vbLf, " ").Replace(vbTab, " ")
    End Function
End Class
