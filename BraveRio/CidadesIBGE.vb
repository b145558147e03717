''' <summary>
''' Lets the user pick an IBGE city from a grid and hand it back to another form. The grid's rows
''' are refilled through FillCidade with TextBox1's text, on load and on every edit of that text.
''' Enter, Up or Down in the filter box moves focus to the grid. Enter in the grid or Button1 sends
''' the current city name and code to the invoice form if it is visible, and otherwise to the client
''' form. Edits are written back through the save button.
''' </summary>
Public Class CidadesIBGE
    Private Sub Cad_Cidade_IBGEBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles Cad_Cidade_IBGEBindingNavigatorSaveItem.Click
        ' Validate commits the focused control's value, and EndEdit pushes the current row into
        ' the dataset. Both must run before UpdateAll, or the last edit would not be saved.
        Me.Validate()
        Me.Cad_Cidade_IBGEBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DadosNFeDataSet)

    End Sub

    Private Sub CidadesIBGE_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Cad_Cidade_IBGETableAdapter.FillCidade(Me.DadosNFeDataSet.Cad_Cidade_IBGE, TextBox1.Text)
        TextBox1.Focus()
    End Sub

    Private Sub Cad_Cidade_IBGEDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Cad_Cidade_IBGEDataGridView.CellContentClick

    End Sub

    Private Sub Cad_Cidade_IBGEDataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles Cad_Cidade_IBGEDataGridView.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The bound text boxes follow the grid's current row, so they hold the highlighted
            ' city; it goes where the button sends it.
            Button1_Click(sender, e)
        End If


    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        Try
            ' A failed refill is swallowed, so typing never raises an error.
            Me.Cad_Cidade_IBGETableAdapter.FillCidade(Me.DadosNFeDataSet.Cad_Cidade_IBGE, TextBox1.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The invoice form takes priority whenever it is visible.
        If My.Forms.FrmNotaFiscal.Visible = True Then
            My.Forms.FrmNotaFiscal.MunicipioDestNFeCabTextBox.Text = CidadeTextBox.Text
            My.Forms.FrmNotaFiscal.CodMunDestNFeCabTextBox.Text = CodigoTextBox.Text
            ' The form closes before focus moves, so the target field receives the caret.
            Me.Close()
            My.Forms.FrmNotaFiscal.CepDestNFeCabTextBox.Focus()
        Else
            My.Forms.FrmClientes.CodMunCadDestTextBox.Text = CodigoTextBox.Text
            My.Forms.FrmClientes.MunicipioCadDestTextBox.Text = CidadeTextBox.Text
            Me.Close()
            My.Forms.FrmClientes.MunicipioCadDestTextBox.Focus()
        End If

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            Cad_Cidade_IBGEDataGridView.Focus()
        End If

    End Sub
    Private Sub REPLACETracos()
        ' When the grid has zero rows, the loop does not run.
        Dim Contador As Integer = Cad_Cidade_IBGEDataGridView.RowCount - 1
        For i As Integer = 0 To Contador
            ' Only the second column is rewritten. The changes reach the database only through the
            ' save button.
            Me.Cad_Cidade_IBGEDataGridView.Rows(i).Cells(1).Value = Me.Cad_Cidade_IBGEDataGridView.Rows(i).Cells(1).Value.ToString.Replace("--", "GO")
            Me.Cad_Cidade_IBGEDataGridView.EndEdit()
        Next
    End Sub
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        REPLACETracos()
    End Sub

    Private Sub TextBox1_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyUp
        ' This handler runs on KeyUp, so the arrow key has already acted on the text box before
        ' the grid gets focus.
        If e.KeyCode = Keys.Up Then
            Cad_Cidade_IBGEDataGridView.Focus()
        End If

        If e.KeyCode = Keys.Down Then
            Cad_Cidade_IBGEDataGridView.Focus()
        End If
    End Sub
End Class
