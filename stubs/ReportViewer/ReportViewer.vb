' Stand-in for Microsoft.Reporting.WinForms (ReportViewer): the viewer control of the report forms
' (DanfeRetratoNFe, TabDanfeNFe, ItensNFe, FrmCCeImpressao). It lays out no .rdlc: RefreshReport
' shows each data source of its LocalReport in a grid, under the report's name; its toolbar prints
' the report's text or exports it as PDF through LocalReport.Render.

Imports System.Drawing.Printing
Imports System.IO

Public Class ReportViewer
    Inherits UserControl

    Private ReadOnly _localReport As New LocalReport()
    Private ReadOnly _serverReport As New ServerReport()
    Private ReadOnly _barra As New ToolStrip()
    Private ReadOnly _painel As New Panel()
    Private _displayMode As DisplayMode = DisplayMode.Normal

    Public Sub New()
        _painel.Dock = DockStyle.Fill
        _painel.AutoScroll = True
        _painel.BackColor = SystemColors.Window
        _barra.Dock = DockStyle.Top
        _barra.Items.Add(New ToolStripButton("Imprimir", Nothing, AddressOf Imprimir) With {.Name = "Imprimir"})
        _barra.Items.Add(New ToolStripButton("Exportar PDF", Nothing, AddressOf ExportarPdf) With {.Name = "ExportarPdf"})
        Controls.Add(_painel)
        Controls.Add(_barra)
    End Sub

    Public ReadOnly Property LocalReport As LocalReport
        Get
            Return _localReport
        End Get
    End Property

    Public ReadOnly Property ServerReport As ServerReport
        Get
            Return _serverReport
        End Get
    End Property

    ''' <summary>
    ''' ZoomMode and ZoomPercent are only stored: nothing in the panel reads them, unlike
    ''' ReportViewer, which zooms the rendered report by them.
    ''' </summary>
    Public Property ZoomMode As ZoomMode = ZoomMode.Percent

    Public Property ZoomPercent As Integer = 100

    Public ReadOnly Property DisplayMode As DisplayMode
        Get
            Return _displayMode
        End Get
    End Property

    ''' <summary>
    ''' Only records the mode, and the grids look the same in either one, whereas ReportViewer
    ''' switches between its normal view and a paginated print-layout view.
    ''' </summary>
    Public Sub SetDisplayMode(mode As DisplayMode)
        _displayMode = mode
    End Sub

    ''' <summary>Shows the report again from its data sources as they are now.</summary>
    Public Sub RefreshReport()
        _painel.SuspendLayout()
        _painel.Controls.Clear()
        Dim blocos As New List(Of Control)
        blocos.Add(New Label With {.Text = If(String.IsNullOrEmpty(_localReport.ReportEmbeddedResource), "Relatório", _localReport.ReportEmbeddedResource),
                                   .Font = New Font(Font, FontStyle.Bold), .Dock = DockStyle.Top, .Height = 24})
        For Each fonte In _localReport.DataSources
            blocos.Add(New Label With {.Text = fonte.Name, .Dock = DockStyle.Top, .Height = 20})
            Dim grade As New DataGridView With {.Name = fonte.Name, .Dock = DockStyle.Top, .Height = 160, .ReadOnly = True,
                                                .AllowUserToAddRows = False, .AllowUserToDeleteRows = False}
            grade.DataSource = fonte.Value
            blocos.Add(grade)
        Next
        ' Docked at the top, the last one added stands highest.
        For i = blocos.Count - 1 To 0 Step -1
            _painel.Controls.Add(blocos(i))
        Next
        _painel.ResumeLayout()
    End Sub

    Private Sub Imprimir(sender As Object, e As EventArgs)
        Dim linhas = PdfTexto.Quebrar(_localReport.Linhas())
        Dim proxima = 0
        Using doc As New PrintDocument(), fonte As New Font("Arial", 8)
            AddHandler doc.PrintPage, Sub(s As Object, ev As PrintPageEventArgs)
                                          Dim y As Single = ev.MarginBounds.Top
                                          Dim altura = fonte.GetHeight(ev.Graphics)
                                          Do While proxima < linhas.Count AndAlso y + altura <= ev.MarginBounds.Bottom
                                              ev.Graphics.DrawString(linhas(proxima), fonte, Brushes.Black, ev.MarginBounds.Left, y)
                                              y += altura
                                              proxima += 1
                                          Loop
                                          ev.HasMorePages = proxima < linhas.Count
                                      End Sub
            Using dlg As New PrintDialog With {.Document = doc}
                If dlg.ShowDialog(Me) = DialogResult.OK Then doc.Print()
            End Using
        End Using
    End Sub

    Private Sub ExportarPdf(sender As Object, e As EventArgs)
        Using dlg As New SaveFileDialog With {.Filter = "PDF (*.pdf)|*.pdf", .DefaultExt = "pdf"}
            If dlg.ShowDialog(Me) <> DialogResult.OK Then Return
            Dim mimeType As String = Nothing, encoding As String = Nothing, extensao As String = Nothing
            Dim streams As String() = Nothing, warnings As Warning() = Nothing
            File.WriteAllBytes(dlg.FileName, _localReport.Render("PDF", Nothing, mimeType, encoding, extensao, streams, warnings))
        End Using
    End Sub
End Class
