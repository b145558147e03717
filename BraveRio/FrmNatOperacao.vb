Public Class FrmNatOperacao
    ''' <summary>
    ''' The form has no control box, so Escape is the key that closes it.
    ''' </summary>
    Private Sub FrmNatOperacao_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()

        End If
    End Sub

    ''' <summary>
    ''' ClearBeforeFill is set, so Fill replaces rather than appends rows; the grid shows them
    ''' through the binding source.
    ''' </summary>
    Private Sub FrmNatOperacao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CFOP_NFeTableAdapter.Fill(Me.DadosNFeDataSet.CFOP_NFe)

    End Sub

    Private Sub TextBoxPesquisa_GotFocus(sender As Object, e As EventArgs) Handles TextBoxPesquisa.GotFocus
        Me.TextBoxPesquisa.BackColor = Color.Gold
    End Sub

    Private Sub TextBoxPesquisa_LostFocus(sender As Object, e As EventArgs) Handles TextBoxPesquisa.LostFocus
        Me.TextBoxPesquisa.BackColor = Color.White
    End Sub

    Private Sub TextBoxPesquisa_TextChanged(sender As Object, e As EventArgs) Handles TextBoxPesquisa.TextChanged
        Try
            ' One box searches by description or by the code's first digits (a number column, so
            ' compared as text), filtering the loaded rows on every keystroke.
            Dim Texto As String = TextBoxPesquisa.Text.Replace("'", "''")
            CFOP_NFeBindingSource.Filter = "DescricaoCFOP LIKE '%" & Texto & "%' OR Convert(CodCFOP, 'System.String') LIKE '" & Texto & "%'"
        Catch ex As Exception

        End Try
    End Sub
End Class
