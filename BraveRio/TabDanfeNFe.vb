' Shows an NF-e DANFE report and saves it as a PDF. On load, four dataset tables (emitter, header,
' items, protocol status) are filled using control numbers read from text boxes on FrmNotaFiscal.
' The ReportViewer is then refreshed in print layout. Button1 renders that same local report to
' PDF, writes it to a folder named after the emitter's CNPJ, opens the file with Abre and closes
' the form.
Imports Microsoft.Reporting.WinForms
Imports System.IO
Public Class TabDanfeNFe


    Private Sub TabDanfeNFe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)

        ReportViewer1.ZoomPercent = 150

        ' CInt throws if the control text box is empty or not numeric, and Load has no handler for
        ' that.
        Me.Emitente_NFeTableAdapter.FillControle(Me.DadosNFeDataSet.Emitente_NFe, CInt(FrmNotaFiscal.ControleEmitNFeCabTextBox.Text))
        ' Header, items and status are all keyed by the same header control number.
        Me.Cabecalho_NFeTableAdapter.FillControleNFeCab(Me.DadosNFeDataSet.Cabecalho_NFe, CInt(FrmNotaFiscal.ControleNFeCabTextBox.Text))
        Me.Itens_NFeTableAdapter.FillControleCabItens(Me.DadosNFeDataSet.Itens_NFe, CInt(FrmNotaFiscal.ControleNFeCabTextBox.Text))
        Me.StatusInfoProt_NFeTableAdapter.FillControleCab(Me.DadosNFeDataSet.StatusInfoProt_NFe, CInt(FrmNotaFiscal.ControleNFeCabTextBox.Text))

        Me.ReportViewer1.RefreshReport()

    End Sub

    'Imprimir PDF Danfe direto Pasta escolhida NF-e'
    Private Sub ExportarPDF_DanfeRM()
        Dim Mes As String, Ano As String, Ref As String
        Mes = DateTime.Now.ToString("MM")
        Ano = DateTime.Now.ToString("yyyy")
        Ref = Mes & "-" & Ano
        Dim Cnpj As String = FrmNotaFiscal.CnpjEmitenteTextBox.Text
        ' For example, a CNPJ of "123" gives the folder current directory\123\Pdf\.
        Dim File As String = System.IO.Directory.GetCurrentDirectory & "\" & Cnpj & "\"
        Dim FilePdf As String = File & "Pdf\"
        Try
            Dim lr As LocalReport = Me.ReportViewer1.LocalReport
            Dim deviceInfo As String = ""
            Dim mimeType As String = Nothing
            Dim encoding As String = Nothing
            Dim filenameExtension As String = Nothing
            Dim streams As String() = Nothing
            Dim Warnings As Warning() = Nothing
            ' The empty deviceInfo keeps the renderer's default PDF settings.
            Dim bytes As Byte() = lr.Render("PDF", deviceInfo, mimeType, encoding, filenameExtension, streams, Warnings)
            ' FileMode.Create overwrites any earlier file with the same access key.
            Directory.CreateDirectory(FilePdf)
            Using fs As New System.IO.FileStream(FilePdf & "\" & FrmNotaFiscal.ChaveNFeInfoProtTextBox.Text & ".Pdf", IO.FileMode.Create)
                fs.Write(bytes, 0, bytes.Length)
                Dim caminhoPdfDanfe As String = FilePdf & "\" & FrmNotaFiscal.ChaveNFeInfoProtTextBox.Text & ".Pdf"
                Abre(caminhoPdfDanfe)
                Me.Close()
            End Using
        Catch ex As Exception
            ' Any render or file error only shows its message, and the form stays open.
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ExportarPDF_DanfeRM()
    End Sub
End Class
