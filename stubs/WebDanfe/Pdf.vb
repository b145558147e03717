' Stand-in for the web DANFE service (not the real service): a minimal PDF writer, text lines in Helvetica 8 pt on
' A4 pages (Latin-1 text), long lines wrapped, a new page when one is full.

Module Pdf

    Private Const CaracteresPorLinha As Integer = 95
    Private Const LinhasPorPagina As Integer = 76

    Function Escrever(linhas As IEnumerable(Of String)) As Byte()
        Dim todas As New List(Of String)
        For Each linha In linhas
            Dim resto = If(linha, "")
            Do While resto.Length > CaracteresPorLinha
                Dim corte = resto.LastIndexOf(" "c, CaracteresPorLinha)
                If corte <= 0 Then corte = CaracteresPorLinha
                todas.Add(resto.Substring(0, corte))
                resto = "    " & resto.Substring(corte).TrimStart()
            Loop
            todas.Add(resto)
        Next
        Dim paginas = todas.Chunk(LinhasPorPagina).ToList()

        Dim ms As New MemoryStream()
        Dim offsets As New List(Of Long)
        Dim escreve = Sub(s As String)
                          Dim b = Encoding.Latin1.GetBytes(s)
                          ms.Write(b, 0, b.Length)
                      End Sub
        Dim objeto = Sub(corpo As String)
                         offsets.Add(ms.Position)
                         escreve(offsets.Count & " 0 obj" & vbLf & corpo & vbLf & "endobj" & vbLf)
                     End Sub
        escreve("%PDF-1.4" & vbLf)
        ' 1 catalog, 2 page tree, 3 font; then each page and its content.
        objeto("<< /Type /Catalog /Pages 2 0 R >>")
        objeto("<< /Type /Pages /Kids [" & String.Join(" ", Enumerable.Range(0, paginas.Count).Select(Function(p) (4 + 2 * p) & " 0 R")) &
               "] /Count " & paginas.Count & " >>")
        objeto("<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>")
        For p = 0 To paginas.Count - 1
            objeto("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + 2 * p) & " 0 R >>")
            Dim texto As New StringBuilder("BT /F1 8 Tf 10 TL 36 806 Td" & vbLf)
            For Each linha In paginas(p)
                texto.Append("(" & linha.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)").Replace(vbCr, " ").Replace(vbLf, " ").Replace(vbTab, " ") & ") Tj T*" & vbLf)
            Next
            texto.Append("ET")
            objeto("<< /Length " & Encoding.Latin1.GetByteCount(texto.ToString()) & " >>" & vbLf & "stream" & vbLf & texto.ToString() & vbLf & "endstream")
        Next
        Dim xref = ms.Position
        escreve("xref" & vbLf & "0 " & (offsets.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
        For Each o In offsets
            escreve(o.ToString("0000000000") & " 00000 n " & vbLf)
        Next
        escreve("trailer" & vbLf & "<< /Size " & (offsets.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
        Return ms.ToArray()
    End Function
End Module
