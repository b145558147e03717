Partial Public Class FrmConsultaProdutos
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub FrmConsultaProdutos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The grid and the hidden boxes show whichever row is current after this fill, and the
        ' search box then gets focus so typing filters at once.
        Me.CadastroItens_NFeTableAdapter.FillDesc(Me.DadosNFeDataSet.CadastroItens_NFe)
        TextBoxPesquisa.Select()
    End Sub

    ' The hidden, disabled Panel1 text boxes share the grid's BindingSource, so they hold the
    ' current row's values; the invoice (LançarItemNFe) reads them from there.
    Private Sub SelecionaProduto()
        ' When the filter matches nothing there is no row to pass on, so the window stays open.
        If CadastroItens_NFeBindingSource.Count = 0 Then Return
        ' The register opens this window with itself as owner; with any other owner, or none, the
        ' choice goes to the invoice.
        If TypeOf Owner Is FrmCadastroProdutos Then
            FrmCadastroProdutos.CadastroItensNFeBindingSource.Position = FrmCadastroProdutos.CadastroItensNFeBindingSource.Find("ControleCadItensNFe", ControleCadItensNFeTextBox.Text)
            FrmCadastroProdutos.LabelNomeProd.Text = CProdutoCadItensNFeTextBox.Text & "   " & NomeProdutoCadItensNFeTextBox.Text
        Else
            FrmNotaFiscal.LançarItemNFe()
        End If
        ' Under ShowDialog this Close only ends the dialog, and the register then closes the
        ' window itself.
        Me.Close()
    End Sub

    Private Sub CadastroItens_NFeDataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles CadastroItens_NFeDataGridView.KeyDown
        If e.KeyCode = Keys.Return Then
            ' Marking Enter handled stops the grid from moving the current row down before the
            ' choice is read.
            e.Handled = True
            SelecionaProduto()
        End If
    End Sub

    Private Sub CadastroItens_NFeDataGridView_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles CadastroItens_NFeDataGridView.MouseDoubleClick
        SelecionaProduto()
    End Sub

    Private Sub CadastroItens_NFeDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles CadastroItens_NFeDataGridView.CellContentClick

    End Sub

    Private Sub SairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SairToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub TextBoxPesquisa_GotFocus(sender As Object, e As EventArgs) Handles TextBoxPesquisa.GotFocus
        TextBoxPesquisa.BackColor = Color.Gold
    End Sub

    Private Sub TextBoxPesquisa_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxPesquisa.KeyDown
        If e.KeyCode = Keys.Return Then
            CadastroItens_NFeDataGridView.Focus()
        End If
    End Sub

    Private Sub TextBoxPesquisa_LostFocus(sender As Object, e As EventArgs) Handles TextBoxPesquisa.LostFocus
        TextBoxPesquisa.BackColor = Color.White
    End Sub

    Private Sub TextBoxPesquisa_TextChanged(sender As Object, e As EventArgs) Handles TextBoxPesquisa.TextChanged
        Try
            ' One box searches by name or by code, filtering the loaded rows on every keystroke.
            Dim Texto As String = TextBoxPesquisa.Text.Replace("'", "''")
            ' Doubled quotes keep a name such as D'água from ending the string literal. Typing 12
            ' matches names containing 12 or codes starting with 12, so codes 12 and 120 match but
            ' 312 does not. A % or * inside the typed text becomes a wildcard in mid-pattern,
            ' which the filter rejects, and the Catch then leaves the previous filter in place.
            CadastroItens_NFeBindingSource.Filter = "NomeProdutoCadItensNFe LIKE '%" & Texto & "%' OR cProdutoCadItensNFe LIKE '" & Texto & "%'"
        Catch ex As Exception

        End Try
    End Sub
End Class
