' Stand-in for Bullzip.PdfWriter: the "printer" of the stand-in. It draws each page of a document on
' a 100 dpi image and writes the pages as a PDF (one JPEG image per page) to the file it was given.

Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.IO
Imports System.Text

Friend Class PdfPrintController
    Inherits PrintController

    Private ReadOnly _arquivo As String
    Private ReadOnly _paginas As New List(Of Bitmap)
    Private _pagina As Bitmap
    Private _graphics As Graphics

    Friend Sub New(arquivo As String)
        _arquivo = arquivo
    End Sub

    Public Overrides Function OnStartPage(document As PrintDocument, e As PrintPageEventArgs) As Graphics
        ' Page bounds are in hundredths of an inch: at 100 dpi one pixel each. A landscape page is
        ' laid wider than high even where the bounds come unturned.
        Dim largura = e.PageBounds.Width, altura = e.PageBounds.Height
        If e.PageSettings.Landscape AndAlso largura < altura Then
            largura = e.PageBounds.Height
            altura = e.PageBounds.Width
        End If
        _pagina = New Bitmap(Math.Max(1, largura), Math.Max(1, altura))
        _pagina.SetResolution(100, 100)
        _graphics = Graphics.FromImage(_pagina)
        _graphics.Clear(Color.White)
        Return _graphics
    End Function

    Public Overrides Sub OnEndPage(document As PrintDocument, e As PrintPageEventArgs)
        _graphics.Dispose()
        _paginas.Add(_pagina)
    End Sub

    Public Overrides Sub OnEndPrint(document As PrintDocument, e As PrintEventArgs)
        Dim ascii = Encoding.ASCII
        Using fs As New FileStream(_arquivo, FileMode.Create)
            Dim offsets As New List(Of Long)
            Dim escreve = Sub(s As String)
                              Dim b = ascii.GetBytes(s)
                              fs.Write(b, 0, b.Length)
                          End Sub
            escreve("%PDF-1.4" & vbLf)
            offsets.Add(fs.Position)
            escreve("1 0 obj" & vbLf & "<< /Type /Catalog /Pages 2 0 R >>" & vbLf & "endobj" & vbLf)
            offsets.Add(fs.Position)
            Dim kids = String.Join(" ", Enumerable.Range(0, _paginas.Count).Select(Function(p) (3 + 3 * p) & " 0 R"))
            escreve("2 0 obj" & vbLf & "<< /Type /Pages /Kids [" & kids & "] /Count " & _paginas.Count & " >>" & vbLf & "endobj" & vbLf)
            ' For each page: the page, its content and its image.
            For p = 0 To _paginas.Count - 1
                Dim img = _paginas(p)
                Dim n = 3 + 3 * p
                ' Points are 1/72 inch; the image has 100 pixels per inch.
                Dim w = (img.Width * 0.72).ToString(Globalization.CultureInfo.InvariantCulture)
                Dim h = (img.Height * 0.72).ToString(Globalization.CultureInfo.InvariantCulture)
                offsets.Add(fs.Position)
                escreve(n & " 0 obj" & vbLf & "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 " & w & " " & h & "] /Resources << /XObject << /Im1 " & (n + 2) & " 0 R >> >> /Contents " & (n + 1) & " 0 R >>" & vbLf & "endobj" & vbLf)
                Dim conteudo = "q " & w & " 0 0 " & h & " 0 0 cm /Im1 Do Q"
                offsets.Add(fs.Position)
                escreve((n + 1) & " 0 obj" & vbLf & "<< /Length " & conteudo.Length & " >>" & vbLf & "stream" & vbLf & conteudo & vbLf & "endstream" & vbLf & "endobj" & vbLf)
                Dim jpeg As New MemoryStream()
                img.Save(jpeg, ImageFormat.Jpeg)
                offsets.Add(fs.Position)
                escreve((n + 2) & " 0 obj" & vbLf & "<< /Type /XObject /Subtype /Image /Width " & img.Width & " /Height " & img.Height &
                        " /ColorSpace /DeviceRGB /BitsPerComponent 8 /Filter /DCTDecode /Length " & jpeg.Length & " >>" & vbLf & "stream" & vbLf)
                jpeg.WriteTo(fs)
                escreve(vbLf & "endstream" & vbLf & "endobj" & vbLf)
                img.Dispose()
            Next
            Dim inicioXref = fs.Position
            escreve("xref" & vbLf & "0 " & (offsets.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each o In offsets
                escreve(o.ToString("0000000000") & " 00000 n " & vbLf)
            Next
            escreve("trailer" & vbLf & "<< /Size " & (offsets.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & inicioXref & vbLf & "%%EOF" & vbLf)
        End Using
        _paginas.Clear()
    End Sub
End Class
