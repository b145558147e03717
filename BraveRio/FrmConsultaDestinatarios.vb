' Lets the user search destinatario records and pass the chosen one to another form. Loading fills
' the full Destinatario_NFe table, and each edit of TextBoxPesquisa refills it through
' FillControleNomeDest. Pressing Enter or double-clicking in the grid hands the selection on:
' FrmDestinatarios is refilled and relabelled when FrmNotaFiscal is hidden, otherwise
' FrmNotaFiscal.LancarDest is called. The form then closes.
Imports BraveRio.DadosNFeDataSetTableAdapters

Public Class FrmConsultaDestinatarios

    Private Sub ConsultaDestinatarios_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Loads every row so the grid is populated before any search text is typed.
        Me.Destinatario_NFeTableAdapter.Fill(Me.DadosNFeDataSet.Destinatario_NFe)

    End Sub

    Private Sub Destinatario_NFeDataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles Destinatario_NFeDataGridView.KeyDown
        If e.KeyCode = Keys.Return Then
            ' FrmNotaFiscal's visibility picks the receiving form; the double-click handler below
            ' repeats this same branch.
            If FrmNotaFiscal.Visible = False Then

                FrmDestinatarios.Destinatario_NFeTableAdapter.FillControleDest(FrmDestinatarios.DadosNFeDataSet.Destinatario_NFe, ControleCadDestTextBox.Text)
                ' Control and name are joined by three spaces, e.g. control 12 and name X give "12
                ' X".
                FrmDestinatarios.LabelNomeDest.Text = ControleCadDestTextBox.Text & "   " & NomeCadDestTextBox.Text

            Else
                FrmNotaFiscal.LancarDest()

            End If
            Me.Close()
        End If
    End Sub

    Private Sub Destinatario_NFeDataGridView_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles Destinatario_NFeDataGridView.MouseDoubleClick

        If FrmNotaFiscal.Visible = False Then

            FrmDestinatarios.Destinatario_NFeTableAdapter.FillControleDest(FrmDestinatarios.DadosNFeDataSet.Destinatario_NFe, ControleCadDestTextBox.Text)

            FrmDestinatarios.LabelNomeDest.Text = ControleCadDestTextBox.Text & "   " & NomeCadDestTextBox.Text

        Else
            FrmNotaFiscal.LancarDest()
        End If
        Me.Close()
    End Sub

    Private Sub FrmConsultaDestinatarios_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub SairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SairToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub TextBoxPesquisa_GotFocus(sender As Object, e As EventArgs) Handles TextBoxPesquisa.GotFocus

        ' The gold background marks the search box as active, and LostFocus restores white.
        TextBoxPesquisa.BackColor = Color.Gold

    End Sub

    Private Sub TextBoxPesquisa_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxPesquisa.KeyDown

        If e.KeyCode = Keys.Return Then

            ' Moves focus to the grid, where a second Enter runs the selection handler.
            Destinatario_NFeDataGridView.Focus()

        End If


    End Sub

    Private Sub TextBoxPesquisa_LostFocus(sender As Object, e As EventArgs) Handles TextBoxPesquisa.LostFocus

        TextBoxPesquisa.BackColor = Color.White

    End Sub

    Private Sub TextBoxPesquisa_TextChanged(sender As Object, e As EventArgs) Handles TextBoxPesquisa.TextChanged

        Try

            ' The same search text fills both query parameters, and any exception from the refill
            ' is ignored so typing can continue.
            Destinatario_NFeTableAdapter.FillControleNomeDest(DadosNFeDataSet.Destinatario_NFe, TextBoxPesquisa.Text, TextBoxPesquisa.Text)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub Destinatario_NFeDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Destinatario_NFeDataGridView.CellContentClick

    End Sub
End Class
