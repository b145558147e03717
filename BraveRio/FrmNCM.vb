''' <summary>
''' A lookup form for NCM codes: it loads the IBPTAX_NFe table into a bound grid and narrows the
''' rows as the user types in TextBox1. On Enter or double-click in the grid, it copies the current
''' row's code into FrmNotaFiscal's NCM box, focuses that box and closes. Enter in TextBox1 only
''' moves focus to the grid, so picking by keyboard takes two presses.
''' </summary>
Public Class FrmNCM

    Private Sub FrmNCM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads every row so the grid is full before any search text is typed.
        Me.IBPTAX_NFeTableAdapter.Fill(Me.DadosNFeDataSet.IBPTAX_NFe)

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

        Try
            ' Search by description first. An empty bound description means no row matched, so the
            ' text is then tried as a numeric code.
            ' Mono leaves the bound boxes on the last row shown when a search finds nothing; start them blank.
            DescricaoTextBox.Text = ""
            CodigoTextBox.Text = ""
            IBPTAX_NFeTableAdapter.FillNomeNCM(Me.DadosNFeDataSet.IBPTAX_NFe, TextBox1.Text)

            If DescricaoTextBox.Text = "" Then

                ' CInt raises for text that is not a whole number, and the empty Catch then ends
                ' the search with the description results kept.
                IBPTAX_NFeTableAdapter.FillCodNCM(Me.DadosNFeDataSet.IBPTAX_NFe, CInt(TextBox1.Text))
            End If

            If CodigoTextBox.Text = "" Then

                ' Runs the description search again when the code search also left the code box
                ' blank.
                IBPTAX_NFeTableAdapter.FillNomeNCM(Me.DadosNFeDataSet.IBPTAX_NFe, TextBox1.Text)
            End If

        Catch ex As Exception

        End Try

    End Sub


    Private Sub TextBox1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus

        TextBox1.BackColor = Color.Gold
    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        TextBox1.BackColor = Color.White
    End Sub

    Private Sub IBPTAX_NFeDataGridView_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles IBPTAX_NFeDataGridView.KeyDown
        If e.KeyCode = Keys.Return Then

            ' CodigoTextBox follows the grid's current row, so this copies the highlighted row's
            ' code.
            FrmNotaFiscal.NCMItensNFeTextBox.Text = CodigoTextBox.Text
            FrmNotaFiscal.NCMItensNFeTextBox.Focus()
            Me.Close()

        End If
    End Sub


    Private Sub IBPTAX_NFeDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles IBPTAX_NFeDataGridView.MouseDoubleClick
        FrmNotaFiscal.NCMItensNFeTextBox.Text = CodigoTextBox.Text
        FrmNotaFiscal.NCMItensNFeTextBox.Focus()
        Me.Close()

    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Return Then

            IBPTAX_NFeDataGridView.Focus()

        End If
    End Sub
End Class
