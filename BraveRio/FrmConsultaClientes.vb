''' <summary>
''' Client search window: it loads every client into the grid, reloads the table from the database
''' by name as the search box changes, and passes on the current row when Enter or a double-click
''' picks it. Where the choice goes depends on the invoice window: while it is closed, the client
''' register moves to that client, and while it is open, the invoice reads it. The window closes
''' after each choice.
''' </summary>
Public Class FrmConsultaClientes

    Private Sub FrmConsultaClientes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TAB_CLIENTETableAdapter.Fill(Me.DadosNFeDataSet.TAB_CLIENTE)
        TextBoxPesquisa.Select()
    End Sub

    ' The hidden, disabled Panel1 boxes share the grid's BindingSource, so they hold the current
    ' row's values; the invoice (LancarCliente) reads them from there.
    Private Sub SelecionaCliente()
        If FrmNotaFiscal.Visible = False Then
            FrmClientes.TAB_CLIENTETableAdapter.Fill(FrmClientes.DadosNFeDataSet.TAB_CLIENTE)
            ' The register's table is filled again first, so Find looks up the control number
            ' among fresh rows.
            FrmClientes.TABCLIENTEBindingSource.Position = FrmClientes.TABCLIENTEBindingSource.Find("ControleCliente", ControleClienteTextBox.Text)
            FrmClientes.LabelNomeDest.Text = ControleClienteTextBox.Text & "   " & NomeClienteTextBox.Text
        Else
            FrmNotaFiscal.LancarCliente()
        End If
        Me.Close()
    End Sub

    Private Sub TAB_CLIENTEDataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles TAB_CLIENTEDataGridView.KeyDown
        If e.KeyCode = Keys.Return Then
            ' Marking Enter handled keeps the grid from also moving the current row down before
            ' the choice is read.
            e.Handled = True
            SelecionaCliente()
        End If
    End Sub

    Private Sub TAB_CLIENTEDataGridView_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles TAB_CLIENTEDataGridView.MouseDoubleClick
        SelecionaCliente()
    End Sub

    Private Sub SairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SairToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub TextBoxPesquisa_GotFocus(sender As Object, e As EventArgs) Handles TextBoxPesquisa.GotFocus
        TextBoxPesquisa.BackColor = Color.Gold
    End Sub

    Private Sub TextBoxPesquisa_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxPesquisa.KeyDown
        If e.KeyCode = Keys.Return Then
            TAB_CLIENTEDataGridView.Focus()
        End If
    End Sub

    Private Sub TextBoxPesquisa_LostFocus(sender As Object, e As EventArgs) Handles TextBoxPesquisa.LostFocus
        TextBoxPesquisa.BackColor = Color.White
    End Sub

    Private Sub TextBoxPesquisa_TextChanged(sender As Object, e As EventArgs) Handles TextBoxPesquisa.TextChanged
        Try
            ' Each keystroke queries the database again, and a failed query is ignored so the grid
            ' keeps its previous rows.
            Me.TAB_CLIENTETableAdapter.FillNomeLikeCliente(Me.DadosNFeDataSet.TAB_CLIENTE, TextBoxPesquisa.Text)
        Catch ex As Exception

        End Try
    End Sub
End Class
