' Builds the print document for a DANFE report in portrait or landscape layout and then previews
' or prints it. The constructors choose DanfeRetrato or DanfePaisagem by TypeRpt and keep only
' that report's RptPrintDocument. PrintPreview then either prints it directly with NumeroCopias
' copies or opens View. View adapts the stock preview dialog and adds print, PDF export and close
' buttons, all acting on that same document.
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports System.Xml

Namespace Danfes
    Public Class Danfe
        Implements IDanfe

        Public Property RptPrintDocument As PrintDocument Implements IDanfe.RptPrintDocument
        ''' <summary>
        ''' Copy count, default 1; applied only on the direct print path in PrintPreview, not by the
        ''' preview's own print button.
        ''' </summary>
        Public Property NumeroCopias As Short = 1

        ''' <summary>
        ''' Any TypeRpt other than Retrato yields the landscape layout.
        ''' </summary>
        Public Sub New(ByVal typeRpt As TypeRpt, ByVal xmlDoc As XmlDocument, Optional msgSoftWareHouse As String = "")
            Dim danfe As IDanfe
            If typeRpt = TypeRpt.Retrato Then
                danfe = New DanfeRetrato(xmlDoc, msgSoftWareHouse)
            Else
                danfe = New DanfePaisagem(xmlDoc, msgSoftWareHouse)
            End If

            ' Only the inner report's print document is kept; the report object itself is not
            ' stored.
            RptPrintDocument = danfe.RptPrintDocument
        End Sub

        Public Sub New(ByVal typeRpt As TypeRpt, ByVal strXml As String, Optional msgSoftWareHouse As String = "")

            Dim danfe As IDanfe

        End Sub

        ''' <summary>
        ''' Builds the report from an NFe object; the protocol number and date are passed through
        ''' unchanged to the chosen layout.
        ''' </summary>
        Public Sub New(ByVal typeRpt As TypeRpt, ByVal nfeRef As NFe, ByVal numProt As String, ByVal dataProt As String, Optional msgSoftWareHouse As String = "")
            Dim danfe As IDanfe
            If typeRpt = TypeRpt.Retrato Then
                danfe = New DanfeRetrato(nfeRef, numProt, dataProt, msgSoftWareHouse)
            Else
                danfe = New DanfePaisagem(nfeRef, numProt, dataProt, msgSoftWareHouse)
            End If

            RptPrintDocument = danfe.RptPrintDocument
        End Sub

        ''' <summary>
        ''' Função...: PrintPreview
        ''' Objetivo.: Pré-Visualizar ou Imprimir Relatório
        ''' </summary>
        Public Sub PrintPreview(ByVal preVisualizar As Boolean)
            ' Without a document, an error box is shown and nothing is printed or previewed.
            If (RptPrintDocument IsNot Nothing) Then
                If (preVisualizar = True) Then
                    View()
                Else
                    ' Sets copies just before printing, so changing NumeroCopias after
                    ' construction still takes effect.
                    RptPrintDocument.PrinterSettings.Copies = NumeroCopias
                    RptPrintDocument.Print() ' print the report 
                End If
            Else
                MessageBox.Show("Dados inválidos!!!", "Atenção", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Sub

        ''' <summary>
        ''' Função...: View
        ''' Objetivo.: Visualiza Relatório Pré- Impressão 
        ''' </summary>
        Private Sub View()
            Dim form As New PrintPreviewDialog
            ' The toolbar and preview control are located by type among the dialog's child
            ' controls.
            Dim toolStrip As ToolStrip = form.Controls.OfType(Of ToolStrip).FirstOrDefault()
            Dim printPreviewControl As PrintPreviewControl = form.Controls.OfType(Of PrintPreviewControl).FirstOrDefault()
            printPreviewControl.BackColor = Color.FromArgb(175, 201, 224)

            toolStrip.BackgroundImageLayout = ImageLayout.Stretch
            toolStrip.Height = 32
            ' Stock items are hidden by index, so positions 0, 1 and 9 rely on the standard
            ' toolbar's item order.
            toolStrip.Items(0).Visible = False
            toolStrip.Items(1).DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
            toolStrip.Items(9).Visible = False

            Dim btn As New ToolStripButton
            btn = New ToolStripButton
            btn.ToolTipText = "Imprimir"
            btn.Text = "Imprimir"
            btn.Name = "btnImprimir"
            ' The PrintDialog's settings replace the document's own, so later prints of this
            ' document also go to the chosen printer.
            AddHandler btn.Click, Sub(sender, args)
                                      Dim print = New PrintDialog
                                      If print.ShowDialog = Windows.Forms.DialogResult.OK Then
                                          If print.PrinterSettings.IsValid Then
                                              RptPrintDocument.PrinterSettings = print.PrinterSettings
                                              RptPrintDocument.Print()
                                          Else
                                              MessageBox.Show("Não há impressora instalada!!!", "Atenção", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                          End If
                                      Else
                                          ' Cancelling the printer dialog leads to this message
                                          ' rather than a silent return.
                                          MessageBox.Show("Selecione uma impressora válida!!!", "Atenção", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                      End If
                                  End Sub
            toolStrip.Items.Add(btn)

            btn = New ToolStripButton
            btn.ToolTipText = "Exportar Pdf"
            btn.Text = "Exportar"
            btn.Name = "btnOk"
            AddHandler btn.Click, Sub(sender, e)
                                      ' The user picks only a folder; the file is always named
                                      ' NFe.pdf inside it.
                                      Dim fDlg = New FolderBrowserDialog
                                      If fDlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                                          ' Walks from the clicked button to its toolbar and then
                                          ' to the owning dialog to reach the document currently
                                          ' previewed, which is RptPrintDocument from the
                                          ' assignment below.
                                          Dim form1 As PrintPreviewDialog = CType(CType(sender, System.Windows.Forms.ToolStripButton).GetCurrentParent.Parent, System.Windows.Forms.PrintPreviewDialog)
                                          Dim PrintPreviewCtrl = form1.Controls.OfType(Of PrintPreviewControl).FirstOrDefault()
                                          Dim doc As PrintDocument = PrintPreviewCtrl.Document

                                          Dim pdfSETTings As New BullZip.PdfWriter.PdfSettings
                                          pdfSETTings.SetValue("Output", fDlg.SelectedPath & "\NFe.pdf")
                                          pdfSETTings.SetValue("ConfirmOverwrite", "no")
                                          pdfSETTings.SetValue("ShowSaveAS", "never")
                                          pdfSETTings.SetValue("ShowSettings", "never")
                                          pdfSETTings.SetValue("ShowPDF", "no")
                                          pdfSETTings.SetValue("RememberLastFileName", "no")
                                          pdfSETTings.SetValue("RememberLastFolderName", "no")
                                          ' Settings are written before printing so the PDF
                                          ' printer can read them when the job arrives.
                                          pdfSETTings.WriteSettings(True)
                                          ' This changes the printer on the shared document
                                          ' itself, so later prints of it keep this printer until
                                          ' it is set again.
                                          doc.PrinterSettings.PrinterName = "Bullzip PDF Printer"
                                          doc.Print()
                                      End If
                                  End Sub
            toolStrip.Items.Add(btn)

            btn = New ToolStripButton
            btn.ToolTipText = "Fechar"
            btn.Text = "Fechar"
            btn.Name = "btnClose"
            ' With ControlBox off, this button is the visible way to close the preview.
            AddHandler btn.Click, Sub(sender, args) form.Close()
            toolStrip.Items.Add(btn)

            ' Assigned after the buttons are built; their handlers run only once the dialog is
            ' shown.
            form.Document = RptPrintDocument
            form.FormBorderStyle = FormBorderStyle.Fixed3D
            form.PrintPreviewControl.Zoom = 1.3
            form.AutoSizeMode = AutoSizeMode.GrowOnly


            form.MinimizeBox = True
            form.MaximizeBox = True
            form.ControlBox = False
            ' Overrides the Fixed3D border style set earlier.
            form.FormBorderStyle = FormBorderStyle.FixedDialog
            form.WindowState = FormWindowState.Maximized
            form.Text = "Visualização Danfe"
            ' ShowDialog blocks until the preview closes, after which the dialog is closed and
            ' disposed.
            form.ShowDialog()
            form.Close()
            form.Dispose()
        End Sub
    End Class
End Namespace
