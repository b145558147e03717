' Shows a PrintDocument in a maximized, restyled PrintPreviewDialog whose toolbar gets three
' buttons of its own: print to a printer chosen in a PrintDialog, export to PDF through the
' Bullzip PDF Printer, and close. View is shared and modal, and the button handlers are lambdas
' that close over printDoc and preview. The dialog is disposed once it closes.
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports Bullzip.PdfWriter

Public Class frmReport

    Public Shared Sub View(ByVal printDoc As PrintDocument)
        Dim preview As New PrintPreviewDialog()
        ' The toolbar is found by type, and the fixed indexes 0, 1 and 9 below depend on the
        ' built-in item order of PrintPreviewDialog's toolbar.
        Dim toolBar As ToolStrip = preview.Controls.OfType(Of ToolStrip)().FirstOrDefault()
        preview.Controls.OfType(Of PrintPreviewControl)().FirstOrDefault().BackColor = Color.FromArgb(175, 201, 224)
        toolBar.BackgroundImageLayout = ImageLayout.Stretch
        toolBar.Height = 32
        toolBar.Items(0).Visible = False
        toolBar.Items(1).DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
        toolBar.Items(9).Visible = False

        Dim botao As ToolStripButton
        botao = New ToolStripButton()
        botao.ToolTipText = "Imprimir"
        botao.Text = "Imprimir"
        botao.Name = "btnImprimir"
        ' Cancelling the PrintDialog shows the "select a valid printer" message, and invalid
        ' settings show the "no printer installed" message. The chosen settings are copied onto
        ' printDoc before Print so the job goes to that printer.
        AddHandler botao.Click, Sub(sender As Object, args As EventArgs)
                                    Dim dlgPrint As New PrintDialog()
                                    If dlgPrint.ShowDialog() = DialogResult.OK Then
                                        If dlgPrint.PrinterSettings.IsValid Then
                                            printDoc.PrinterSettings = dlgPrint.PrinterSettings
                                            printDoc.Print()
                                        Else
                                            MessageBox.Show("Não há impressora instalada!!!", "Atenção", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                                        End If
                                    Else
                                        MessageBox.Show("Selecione uma impressora válida!!!", "Atenção", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                                    End If
                                    dlgPrint.Dispose()
                                End Sub
        toolBar.Items.Add(botao)

        botao = New ToolStripButton()
        botao.ToolTipText = "Exportar Pdf"
        botao.Text = "Exportar"
        botao.Name = "btnOk"
        AddHandler botao.Click, Sub(sender As Object, args As EventArgs)
                                    Dim pasta As New FolderBrowserDialog()
                                    If pasta.ShowDialog() = DialogResult.OK Then
                                        ' The document is taken from the preview control, reached
                                        ' from the button through the toolbar and the dialog; it
                                        ' is the same printDoc assigned below.
                                        Dim dlgPreview As PrintPreviewDialog = DirectCast(DirectCast(sender, ToolStripButton).GetCurrentParent().Parent, PrintPreviewDialog)
                                        Dim doc As PrintDocument = dlgPreview.Controls.OfType(Of PrintPreviewControl)().FirstOrDefault().Document
                                        Dim settings As New PdfSettings()
                                        ' The file name is fixed, so every export to the same
                                        ' folder writes NFe.pdf, and ConfirmOverwrite "no"
                                        ' replaces an existing file without asking.
                                        settings.SetValue("Output", pasta.SelectedPath & "\NFe.pdf")
                                        settings.SetValue("ConfirmOverwrite", "no")
                                        settings.SetValue("ShowSaveAS", "never")
                                        settings.SetValue("ShowSettings", "never")
                                        settings.SetValue("ShowPDF", "no")
                                        settings.SetValue("RememberLastFileName", "no")
                                        settings.SetValue("RememberLastFolderName", "no")
                                        ' The Bullzip settings must be written before Print, so
                                        ' the PDF printer uses this output path and the no-dialog
                                        ' options for the job.
                                        settings.WriteSettings(True)
                                        ' This changes the document's printer name, which a later
                                        ' Imprimir click replaces again with the PrintDialog
                                        ' settings.
                                        doc.PrinterSettings.PrinterName = "Bullzip PDF Printer"
                                        doc.Print()
                                    End If
                                    pasta.Dispose()
                                End Sub
        toolBar.Items.Add(botao)

        botao = New ToolStripButton()
        botao.ToolTipText = "Fechar"
        botao.Text = "Fechar"
        botao.Name = "btnClose"
        ' Close ends the modal ShowDialog call below, after which the dialog is disposed.
        AddHandler botao.Click, Sub(sender As Object, args As EventArgs) preview.Close()
        toolBar.Items.Add(botao)

        preview.Document = printDoc
        preview.FormBorderStyle = FormBorderStyle.Fixed3D
        preview.PrintPreviewControl.Zoom = 1.3
        preview.AutoSizeMode = AutoSizeMode.GrowOnly
        CType(preview, Form).MinimizeBox = True
        CType(preview, Form).MaximizeBox = True
        ' With ControlBox off, the title bar shows no minimize, maximize or close buttons even
        ' though both boxes are set to True above.
        CType(preview, Form).ControlBox = False
        CType(preview, Form).FormBorderStyle = FormBorderStyle.FixedDialog
        CType(preview, Form).WindowState = FormWindowState.Maximized
        CType(preview, Form).Text = "Visualização Danfe"
        ' ShowDialog blocks until the dialog is closed, so the Close and Dispose calls run only
        ' afterwards.
        preview.ShowDialog()
        preview.Close()
        preview.Dispose()
    End Sub

End Class
