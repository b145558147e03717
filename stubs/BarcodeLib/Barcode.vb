' Stand-in for BarcodeLib: the barcode image that NFeLib's landscape DANFE (Danfes/danfePaisagem.vb)
' draws for the NF-e access key, Code 128 subset C. The encoding is ZXing.Net's; this class paints
' the bars into an image of the asked size and colours, aligned as asked.

Imports ZXing
Imports ZXing.OneD

Public Enum AlignmentPositions
    LEFT
End Enum

''' <summary>Barcode types by number: the DANFE passes its own enum's value, in which CODE128C is 30.</summary>
Public Enum TYPE As Integer
    CODE128C = 30
End Enum

Public Class Barcode

    Public Property Alignment As AlignmentPositions = AlignmentPositions.LEFT

    Public Function Encode(iType As TYPE, StringToEncode As String, ForeColor As Color, BackColor As Color, Width As Integer, Height As Integer) As Image
        Dim opcoes As New Code128EncodingOptions With {.Width = 0, .Height = Height, .Margin = 0, .PureBarcode = True}
        If iType = TYPE.CODE128C Then opcoes.ForceCodeset = Code128EncodingOptions.Codesets.C
        Dim escritor As New BarcodeWriterGeneric With {.Format = BarcodeFormat.CODE_128, .Options = opcoes}
        ' One column of the matrix for each module of the code.
        Dim modulos = escritor.Encode(StringToEncode)
        Dim escala = Math.Max(1, Width \ modulos.Width)

        Dim img As New Bitmap(Width, Height)
        Using g = Graphics.FromImage(img), fundo As New SolidBrush(BackColor), barra As New SolidBrush(ForeColor)
            g.FillRectangle(fundo, 0, 0, Width, Height)
            For x = 0 To modulos.Width - 1
                If modulos(x, 0) Then g.FillRectangle(barra, x * escala, 0, escala, Height)
            Next
        End Using
        Return img
    End Function
End Class
