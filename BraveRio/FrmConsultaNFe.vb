' A lookup window over the NFe header table. It loads the last-used issuer's headers and items,
' colours each header row by its status flag and totals column 7 per status into six labels. The
' user can refilter by number or by environment. Enter or a double-click on a row passes control
' to FrmNotaFiscal or FrmCCe, hides FrmPrincipalNFe where shown, and closes this form. Each
' handler that refills Cabecalho_NFe calls PINTARGRID afterward, because colours and totals are
' only computed when it runs.
Partial Public Class FrmConsultaNFe
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Walks every grid row and checks the boolean cells 8 to 13 in that order. The first true one
    ''' picks the colour and the total that gets the row's cell 7 value, so a row flagged twice
    ''' counts only under the earlier column. Rows with none true add to no total. Example: two rows
    ''' true at cell 9, holding 100 and 50 in cell 7, give Autorizadas 150.
    ''' </summary>
    Private Sub PINTARGRID()
        Try
            ' The six totals start at zero on each call, so the labels show sums of the current
            ' rows only, not running sums across refills.
            Dim Autorizadas As Double
            Dim Canceladas As Double
            Dim Pendentes As Double
            Dim Denegadas As Double
            Dim Rejeitadas As Double
            Dim Inutilizadas As Double
            For a As Integer = 0 To Cabecalho_NFeDataGridView.RowCount - 1
                If Cabecalho_NFeDataGridView.Rows.Item(a).Cells.Item(8).Value = True Then ' vermelho
                    Cabecalho_NFeDataGridView.Rows.Item(a).DefaultCellStyle.ForeColor = Color.Red
                    Pendentes = Pendentes + (Cabecalho_NFeDataGridView.Rows.Item(a).Cells.Item(7).Value)
                ElseIf Cabecalho_NFeDataGridView.Rows.Item(a).Cells.Item(9).Value = True Then ' azul
                    Cabecalho_NFeDataGridView.Rows.Item(a).DefaultCellStyle.ForeColor = Color.RoyalBlue
                    Autorizadas = Autorizadas + (Cabecalho_NFeDataGridView.Rows.Item(a).Cells.Item(7).Value)
                ElseIf Cabecalho_NFeDataGridView.Rows.Item(a).Cells.Item(10).Value = True Then ' rosa
                    Cabecalho_NFeDataGridView.Rows.Item(a).DefaultCellStyle.ForeColor = Color.Crimson
                    Denegadas = Denegadas + (Cabecalho_NFeDataGridView.Rows.Item(a).Cells.Item(7).Value)
                ElseIf Cabecalho_NFeDataGridView.Rows.Item(a).Cells.Item(11).Value = True Then ' laranja
                    Cabecalho_NFeDataGridView.Rows.Item(a).DefaultCellStyle.ForeColor = Color.Orange
                    Rejeitadas = Rejeitadas + (Cabecalho_NFeDataGridView.Rows.Item(a).Cells.Item(7).Value)
                ElseIf Cabecalho_NFeDataGridView.Rows.Item(a).Cells.Item(12).Value = True Then ' roxo
                    Cabecalho_NFeDataGridView.Rows.Item(a).DefaultCellStyle.ForeColor = Color.Purple
                    Canceladas = Canceladas + (Cabecalho_NFeDataGridView.Rows.Item(a).Cells.Item(7).Value)
                ElseIf Cabecalho_NFeDataGridView.Rows.Item(a).Cells.Item(13).Value = True Then ' verde
                    Cabecalho_NFeDataGridView.Rows.Item(a).DefaultCellStyle.ForeColor = Color.Green
                    Inutilizadas = Inutilizadas + (Cabecalho_NFeDataGridView.Rows.Item(a).Cells.Item(7).Value)
                End If
            Next
            ' FormatNumber uses its default digits and grouping, so 150 is shown in the regional
            ' number format.
            LabelAutorizadas.Text = FormatNumber(CDbl(Autorizadas))
            LabelRejeitadas.Text = FormatNumber(CDbl(Rejeitadas))
            LabelPendentes.Text = FormatNumber(CDbl(Pendentes))
            LabelDenegadas.Text = FormatNumber(CDbl(Denegadas))
            LabelCanceladas.Text = FormatNumber(CDbl(Canceladas))
            LabelInutilizadas.Text = FormatNumber(CDbl(Inutilizadas))
        Catch ex As Exception
            ' Any exception, such as a cell that cannot be compared or added, stops the loop
            ' before the labels are set, so they keep their earlier text.
            MessageBox.Show(ex.Message, "Pintar grid")
        End Try
    End Sub

    Private Sub FrmConsultaNFe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Both the issuer and header fills take My.Settings.EmitenteUltimo, so the window
            ' opens on the last-used issuer, while the items fill below takes no filter and loads
            ' the whole table.
            Me.Emitente_NFeTableAdapter.FillControle(Me.DadosNFeDataSet.Emitente_NFe, My.Settings.EmitenteUltimo)
            Me.Cabecalho_NFeTableAdapter.FillControleeMITENTE(Me.DadosNFeDataSet.Cabecalho_NFe, My.Settings.EmitenteUltimo)
            Me.Itens_NFeTableAdapter.Fill(Me.DadosNFeDataSet.Itens_NFe)
            ' Mono maps a grid's columns only when it is bound: bind the items grid again now that its list holds rows.
            Itens_NFeDataGridView.DataSource = Nothing : Itens_NFeDataGridView.DataSource = Itens_NFeBindingSource
            ' Read after the fills, so the label copies what the text box holds once the data is
            ' loaded.
            LabelEmpresa.Text = NomeEmitNFeCabTextBox.Text
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' This runs outside the Try, so the grid is still painted and totalled when a fill fails
        ' and the error is shown.
        PINTARGRID()
    End Sub

    Private Sub Cabecalho_NFeDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Cabecalho_NFeDataGridView.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Both conditions are evaluated (And, not AndAlso). This branch opens a correction
            ' letter only while FrmNotaFiscal is hidden and PictureBox12 is disabled; otherwise
            ' the note form is used.
            If FrmNotaFiscal.Visible = False And FrmPrincipalNFe.PictureBox12.Enabled = False Then
                ' The five status checks run in order. Only a row with none of these radio buttons
                ' checked reaches the Else that opens FrmCCe.
                If InultilizadaNFeCabRadioButton.Checked = True Then
                    MessageBox.Show("Nota ja estar inutilizada, não pode ser mais corrigida!", "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ElseIf CanceladaNFeCabRadioButton.Checked = True Then
                    MessageBox.Show("Nota ja estar Cancelada, não pode ser mais corrigida!", "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ElseIf PendenteNFeCabRadioButton.Checked = True Then
                    MessageBox.Show("O Sistema exige uma NFe Autorizada para a CCe!", "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ElseIf RejeitadaNFeCabRadioButton.Checked = True Then
                    MessageBox.Show("Nota Rejeitada, não pode ser corrigida!", "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ElseIf DenegadaNFeCabRadioButton.Checked = True Then
                    MessageBox.Show("Nota Denegada, não pode ser corrigida!", "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Else
                    FrmCCe.Show()
                    ' A new letter (Novo): the one filled below, which Gravar and Enviar keep and send.
                    FrmCCe.ButtonNovaNFe.PerformClick()
                    FrmCCe.ControleNFeCabCCeTextBox.Text = ControleNFeCabTextBox.Text
                    ' Every letter started here gets sequence 1.
                    FrmCCe.SeqEventoCCeTextBox.Text = 1
                    ' Every "NFe" in the header Id is removed, so "NFe" followed by the digits
                    ' becomes just the digits.
                    FrmCCe.ChaveNFeCCeTextBox.Text = IdNFeCabTextBox.Text.Replace("NFe", "")
                    FrmCCe.CNPJEmpresaCCeTextBox.Text = FrmPrincipalNFe.CnpjEmitenteMaskedTextBox.Text
                    FrmCCe.TextoCorrecaoRichTextBox.Text = "MOTIVO DA CORREÇÃO"
                    FrmPrincipalNFe.Hide()
                End If

            Else
                ' Reached when FrmNotaFiscal is visible or PictureBox12 is enabled. Only the
                ' hidden-and-enabled case shows it and hides the main form.
                If FrmNotaFiscal.Visible = False And FrmPrincipalNFe.PictureBox12.Enabled = True Then
                    FrmNotaFiscal.Show()
                    FrmNotaFiscal.Focus()
                    FrmPrincipalNFe.Hide()
                End If
                ' After the Show above FrmNotaFiscal is visible, so this refilter and status check
                ' run on every path into this branch.
                If FrmNotaFiscal.Visible = True Then
                    FrmNotaFiscal.FiltrarNotaNFeCab()
                    FrmNotaFiscal.VerificaStatusNFe()
                End If
            End If
            ' Runs on every Enter, including after a warning, so a blocked letter still closes the
            ' window.
            Me.Close()
        End If
    End Sub

    Private Sub SairToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SairToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            Cabecalho_NFeDataGridView.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Each keystroke refilters. Typing "12" fills for 1 and then for 12. Empty or non-numeric text
    ''' makes CInt throw, and the catch reloads all headers unfiltered, without the issuer filter
    ''' used on load.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        Try
            Cabecalho_NFeTableAdapter.FillNumNFe(DadosNFeDataSet.Cabecalho_NFe, CInt(TextBox1.Text))
            PINTARGRID()
        Catch ex As Exception
            Cabecalho_NFeTableAdapter.Fill(DadosNFeDataSet.Cabecalho_NFe)
            PINTARGRID()
        End Try
    End Sub

    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        TextBox1.BackColor = Color.Gold
    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        TextBox1.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Unlike Enter, this path has no status or PictureBox12 check and does not call
    ''' VerificaStatusNFe.
    ''' </summary>
    Private Sub Cabecalho_NFeDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Cabecalho_NFeDataGridView.MouseDoubleClick
        If FrmNotaFiscal.Visible = False Then
            FrmNotaFiscal.Show()
            FrmNotaFiscal.Focus()
            FrmPrincipalNFe.Hide()
        End If

        FrmNotaFiscal.FiltrarNotaNFeCab()
        Me.Close()
    End Sub

    Private Sub FrmConsultaNFe_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' A failed fill is ignored and the grid is repainted from whatever rows the table still holds.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            Cabecalho_NFeTableAdapter.FillAmbiente(DadosNFeDataSet.Cabecalho_NFe, ComboBox1.Text)
        Catch ex As Exception
        End Try
        PINTARGRID()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Cabecalho_NFeDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Cabecalho_NFeDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Refills only the issuer and item tables, both unfiltered. The header grid, colours and
    ''' totals stay as they were, and errors are ignored.
    ''' </summary>
    Private Sub ComboBoxEMPRESA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEMPRESA.SelectedIndexChanged
        Try
            Me.Emitente_NFeTableAdapter.Fill(Me.DadosNFeDataSet.Emitente_NFe)
            Me.Itens_NFeTableAdapter.Fill(Me.DadosNFeDataSet.Itens_NFe)
            LabelEmpresa.Text = NomeEmitNFeCabTextBox.Text
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Every click reloads the whole issuer table, before any selection change fires the handler
    ''' above.
    ''' </summary>
    Private Sub ComboBoxEMPRESA_MouseClick(sender As Object, e As MouseEventArgs) Handles ComboBoxEMPRESA.MouseClick
        Me.Emitente_NFeTableAdapter.Fill(Me.DadosNFeDataSet.Emitente_NFe)
    End Sub

    ''' <summary>
    ''' Adds a blank header row and writes it to the database at once. Validate pushes pending
    ''' control edits and EndEdit commits them to the DataTable; Update only sends committed
    ''' changes, so this order is needed. PINTARGRID is not called, so the new row stays uncoloured.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        Me.Cabecalho_NFeBindingSource.AddNew()
        ' Mono's AddNew leaves the binding on the record shown before; the new row is the last one.
        Me.Cabecalho_NFeBindingSource.MoveLast()
        Me.Validate()
        Me.Cabecalho_NFeBindingSource.EndEdit()
        Me.Cabecalho_NFeTableAdapter.Update(Me.DadosNFeDataSet.Cabecalho_NFe)
    End Sub
End Class
