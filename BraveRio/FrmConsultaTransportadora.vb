''' <summary>
''' Lets the user search the carrier list and pick one carrier. The grid is loaded on open and
''' refilled as the user types in TextBox1. Pressing Enter there moves focus to the grid. Enter in
''' the grid or Button2 confirms the choice. If the invoice form is visible, the current carrier's
''' fields are copied into its transport section; otherwise the carrier form's table is refilled by
''' this carrier's control and name. The form then closes.
''' </summary>
Public Class FrmConsultaTransportadora

    Private Sub FrmConsultaTransportadora_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Loads the whole carrier table before the user types, then focuses the search box so
        ' typing filters it at once.
        Me.Transportadora_NFeTableAdapter.Fill(Me.DadosNFeDataSet.Transportadora_NFe)

        Me.TextBox1.Focus()
    End Sub

    Private Sub KEYDOWTRANSPORTE()
        ' The destination depends only on whether the default FrmNotaFiscal instance is visible,
        ' not on which form opened this one.
        If FrmNotaFiscal.Visible = False Then
            ' The control and name of the current carrier act as filters, so the carrier form
            ' shows just that record.
            FrmTransportadora.Transportadora_NFeTableAdapter.FillControleNomeTransporta(FrmTransportadora.DadosNFeDataSet.Transportadora_NFe, ControleCadTranspTextBox.Text, NomeCadTranspTextBox.Text)
        Else
            ' Copies each carrier field into the matching invoice transport field, overwriting
            ' whatever the invoice already held.
            FrmNotaFiscal.CnpjTransportaNFeCabTextBox.Text = CNPJCadTranspMaskedTextBox.Text
            FrmNotaFiscal.NomeTransportaNFeCabTextBox.Text = NomeCadTranspTextBox.Text
            FrmNotaFiscal.InscEstadualTransportaNFeCabTextBox.Text = IECadTranspMaskedTextBox.Text
            FrmNotaFiscal.EnderecoTransportaNFeCabTextBox.Text = EnderecoCadTranspTextBox.Text
            FrmNotaFiscal.MunicipioTransportaNFeCabTextBox.Text = MunicipioCadTranspTextBox.Text
            FrmNotaFiscal.UFTransportaNFeCabComboBox.Text = UFCadTranspComboBox.Text
            FrmNotaFiscal.PlacaVeicNFeCabTextBox.Text = PlacaVeicCadTranspTextBox.Text
            FrmNotaFiscal.UFVeicNFeCabComboBox.Text = UFVeicCadTranspComboBox.Text
            FrmNotaFiscal.RNTCVeicNFeCabTextBox.Text = RNTCVeicCadTranspTextBox.Text
            FrmNotaFiscal.QVolumesVolNFeCabTextBox.Text = QVolumesVolCadTranspTextBox.Text
            FrmNotaFiscal.EspecieVolNFeCabComboBox.Text = EspecieVolCadTranspComboBox.Text
            FrmNotaFiscal.MarcaVolNFeCabTextBox.Text = MarcaVolCadTranspComboBox.Text
            FrmNotaFiscal.NVolumesVolNFeCabTextBox.Text = NVolumesCadTranspTextBox.Text
            ' The weight fields are not taken from the carrier; they are reset to zero.
            FrmNotaFiscal.TextBox1PesoTrans.Text = "0"
            FrmNotaFiscal.TextBox2LiquidoTrans.Text = "0"
        End If
        ' Both branches end by closing this form.
        Me.Close()
    End Sub


    Private Sub Transportadora_NFeDataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles Transportadora_NFeDataGridView.KeyDown
        If e.KeyCode = Keys.Enter Then
            KEYDOWTRANSPORTE()
        End If
    End Sub

    Private Sub TextBox1_GotFocus(sender As Object, e As EventArgs) Handles TextBox1.GotFocus
        Me.TextBox1.BackColor = Color.Gold
    End Sub

    Private Sub TextBox1_LostFocus(sender As Object, e As EventArgs) Handles TextBox1.LostFocus
        Me.TextBox1.BackColor = Color.White
    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter moves from search to the grid, so a second Enter in the grid confirms the
            ' highlighted carrier.
            Me.Transportadora_NFeDataGridView.Focus()
        End If
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        Try
            ' The typed text is passed as both the control and the name parameter, and any error
            ' from the refill is ignored without a message.
            Me.Transportadora_NFeTableAdapter.FillControleNomeTransporta(Me.DadosNFeDataSet.Transportadora_NFe, TextBox1.Text, TextBox1.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SairToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub FrmConsultaTransportadora_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub Transportadora_NFeDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Transportadora_NFeDataGridView.CellContentClick

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Same confirm path as Enter in the grid.
        KEYDOWTRANSPORTE()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Closes without changing any other form.
        Me.Close()
    End Sub
End Class
