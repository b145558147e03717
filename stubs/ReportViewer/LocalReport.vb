' Stand-in for Microsoft.Reporting.WinForms (ReportViewer): the local report of a viewer. The report
' definitions (.rdlc) are not laid out here: Render writes the report's data sources, row by row,
' as a plain document (a PDF for "PDF", plain text for any other format).

Imports System.Collections.ObjectModel
Imports System.Text

Public Class LocalReport

    Private ReadOnly _dataSources As New Collection(Of ReportDataSource)

    Public ReadOnly Property DataSources As Collection(Of ReportDataSource)
        Get
            Return _dataSources
        End Get
    End Property

    ''' <summary>The name of the report definition; it heads the written document.</summary>
    Public Property ReportEmbeddedResource As String

    Public Function Render(format As String, deviceInfo As String, ByRef mimeType As String, ByRef encoding As String,
                           ByRef fileNameExtension As String, ByRef streams As String(), ByRef warnings As Warning()) As Byte()
        streams = New String() {}
        warnings = New Warning() {}
        If String.Equals(format, "PDF", StringComparison.OrdinalIgnoreCase) Then
            mimeType = "application/pdf"
            encoding = Nothing
            fileNameExtension = "pdf"
            Return PdfTexto.Escrever(Linhas())
        End If
        mimeType = "text/plain"
        encoding = "utf-8"
        fileNameExtension = "txt"
        Return New UTF8Encoding(False).GetBytes(String.Join(vbCrLf, Linhas()) & vbCrLf)
    End Function

    ''' <summary>The report as text lines: its name, then each data source with its rows as "column: value" pairs.</summary>
    Friend Function Linhas() As List(Of String)
        Dim texto As New List(Of String)
        texto.Add(If(String.IsNullOrEmpty(ReportEmbeddedResource), "Relatório", ReportEmbeddedResource))
        For Each fonte In _dataSources
            Dim colunas = fonte.Colunas()
            Dim itens = fonte.Itens()
            Dim linhasFonte As New List(Of String)
            If itens IsNot Nothing Then
                For Each item In itens
                    Dim pares As New List(Of String)
                    For Each coluna As PropertyDescriptor In colunas
                        pares.Add(coluna.Name & ": " & Valor(coluna.GetValue(item)))
                    Next
                    linhasFonte.Add((linhasFonte.Count + 1) & ") " & String.Join("; ", pares))
                Next
            End If
            texto.Add("")
            texto.Add(fonte.Name & " (" & linhasFonte.Count & " linha(s))")
            texto.AddRange(linhasFonte)
        Next
        Return texto
    End Function

    Private Shared Function Valor(v As Object) As String
        If v Is Nothing OrElse v Is DBNull.Value Then Return ""
        Return Convert.ToString(v)
    End Function
End Class
