''' <summary>
''' Stock product search window: it loads the whole stock table, narrows the grid with an in-memory
''' filter as the search box changes, and passes on the current row when Enter or a double-click
''' picks it. While the invoice window is closed, the product register moves to that item, and while
''' it is open, the invoice adds it as an item. The window closes after each choice.
''' </summary>
Public Class FrmConsultaProdutosLORVETRA

    Private Sub FrmConsultaProdutosLORVETRA_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TAB_ESTOQUETableAdapter.Fill(Me.DadosNFeDataSet.TAB_ESTOQUE)
        TextBoxPesquisa.Select()
    End Sub

    ' The hidden, disabled Panel1 boxes share the grid's BindingSource, so they hold the current
    ' row's values; the invoice (LançarItemNFeIntegrado) reads them from there.
    Private Sub SelecionaProduto()
        If FrmNotaFiscal.Visible = False Then
            ' Find looks the control number up in the register's already loaded rows, which are
            ' not reloaded here first.
            FrmCadProdutos.TABESTOQUEBindingSource.Position = FrmCadProdutos.TABESTOQUEBindingSource.Find("ControleEstoque", ControleEstoqueTextBox.Text)
        Else
            FrmNotaFiscal.LançarItemNFeIntegrado()
        End If
        Me.Close()
    End Sub

    Private Sub TAB_ESTOQUEDataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles TAB_ESTOQUEDataGridView.KeyDown
        If e.KeyCode = Keys.Return Then
            e.Handled = True
            SelecionaProduto()
        End If
    End Sub

    Private Sub TAB_ESTOQUEDataGridView_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles TAB_ESTOQUEDataGridView.MouseDoubleClick
        SelecionaProduto()
    End Sub

    Private Sub SairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SairToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub TextBoxPesquisa_GotFocus(sender As Object, e As EventArgs) Handles TextBoxPesquisa.GotFocus
        TextBoxPesquisa.BackColor = Color.Gold
    End Sub

    Private Sub TextBoxPesquisa_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxPesquisa.KeyDown
        If e.KeyCode = Keys.Return Then
            TAB_ESTOQUEDataGridView.Focus()
        End If
    End Sub

    Private Sub TextBoxPesquisa_LostFocus(sender As Object, e As EventArgs) Handles TextBoxPesquisa.LostFocus
        TextBoxPesquisa.BackColor = Color.White
    End Sub

    Private Sub TextBoxPesquisa_TextChanged(sender As Object, e As EventArgs) Handles TextBoxPesquisa.TextChanged
        Try
            ' One box searches by name or by bar code, filtering the loaded rows on every keystroke.
            Dim Texto As String = TextBoxPesquisa.Text.Replace("'", "''")
            ' Doubled quotes keep an apostrophe from ending the literal. A * or % typed mid-text
            ' is rejected by the filter, and the ignored error keeps the previous filter.
            TAB_ESTOQUEBindingSource.Filter = "ProdutoEstoque LIKE '%" & Texto & "%' OR CodigoBarrasEstoque LIKE '" & Texto & "%'"
        Catch ex As Exception

        End Try
    End Sub
End Class
