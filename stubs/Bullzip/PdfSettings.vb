' Stand-in for Bullzip.PdfWriter: the settings of a PDF printer's next job, which NFeLib's DANFE preview
' (Danfes/Danfe.vb and frmReport.vb, the "Exportar" button) writes before it prints the previewed
' document to that printer. No PDF printer can be had here, so WriteSettings itself writes the
' document of the open print preview, page by page, as the PDF named by the "Output" setting.

Imports System.Drawing.Printing

Public Class PdfSettings

    Private ReadOnly _valores As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    Public Sub SetValue(name As String, value As String)
        _valores(name) = value
    End Sub

    ''' <summary>Hands the settings to the printer's next job (runonce) or to all of them. Here the
    ''' job is the document of the open print preview, written at once to the "Output" file.</summary>
    Public Sub WriteSettings(runonce As Boolean)
        Dim saida As String = Nothing
        If Not _valores.TryGetValue("Output", saida) Then Return
        Dim preview = Application.OpenForms.OfType(Of PrintPreviewDialog)().FirstOrDefault()
        If preview Is Nothing OrElse preview.Document Is Nothing Then Return
        Dim doc = preview.Document
        Dim anterior = doc.PrintController
        doc.PrintController = New PdfPrintController(saida)
        Try
            doc.Print()
        Finally
            doc.PrintController = anterior
        End Try
    End Sub
End Class
