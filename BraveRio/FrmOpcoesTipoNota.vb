''' <summary>
''' Lets the user pick what kind of invoice to start, then fills in the header fields of the
''' FrmNotaFiscal form to match that choice. Each option calls FrmNotaFiscal.NovaNFe first and only
''' then writes the combo and text box values, so its presets come after the reset. Options that
''' point back to an origin invoice copy TextBox1 into the reference field, and the return-note
''' options need at least 44 characters there. The two return buttons act as a pair of flags that
''' Button1_Click reads. Choosing an option hides the form, while Escape or the cancel button closes
''' it.
''' </summary>
Public Class FrmOpcoesTipoNota

    Private Sub FrmOpcoesTipoNota_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BtnNotaSaida1.Focus()
        ' The last number from the invoice header is copied here so the output options can refuse
        ' to start when it is blank.
        TextBoxNumero.Text = FrmNotaFiscal.NumeroNFeCabTextBox.Text
    End Sub

    Private Sub BtnNotaSaida1_Click(sender As Object, e As EventArgs) Handles BtnNotaSaida1.Click

        ' A blank number stops here with a prompt. Otherwise the button disables itself, so a
        ' second click cannot start another note.
        If TextBoxNumero.Text = "" Then
            MessageBox.Show("Informar ultima numeração")
            TextBoxNumero.Focus()
        Else
            BtnNotaSaida1.Enabled = False
            Me.Hide()
            ' Only resets the note, so destination and nature keep whatever values NovaNFe gives
            ' them, unlike the out-of-state output option.
            FrmNotaFiscal.NovaNFe()
        End If
    End Sub

    Private Sub BtnCancelar_Click(sender As Object, e As EventArgs) Handles BtnCancelar.Click
        Close()
    End Sub

    Private Sub BtnNotaSaida2_Click(sender As Object, e As EventArgs) Handles BtnNotaSaida2.Click
        If TextBoxNumero.Text = "" Then
            MessageBox.Show("Informar ultima numeração")
            TextBoxNumero.Focus()
        Else
            BtnNotaSaida2.Enabled = False
            Me.Hide()
            FrmNotaFiscal.NovaNFe()
            ' These are set after NovaNFe so that the reset cannot overwrite them. "2" is the
            ' destination value every out-of-state option here uses, and "1" is used for in-state.
            FrmNotaFiscal.IdDestNFeCabComboBox.Text = "2"
            FrmNotaFiscal.NatOperacNFeCabComboBox.Text = "VENDA FORA DO ESTADO"
        End If
    End Sub

    Private Sub BtnNotaDevolucao1_Click(sender As Object, e As EventArgs) Handles BtnNotaDevolucao1.Click

        ' Disabling this button and enabling the other marks the in-state return as chosen. For
        ' example, clicking this one and then the out-of-state one leaves only the out-of-state
        ' button disabled.
        BtnNotaDevolucao1.Enabled = False
        BtnNotaDevolucao2.Enabled = True
        MessageBox.Show("Informar chave de 44 dígitos da NFe de Origem!")
        TextBox1.Focus()

    End Sub
    ''' <summary>
    ''' Fills in the in-state remittance and carries TextBox1 into the reference field, even if that
    ''' box is empty.
    ''' </summary>
    Private Sub Simplesdentrodoestado()
        FrmNotaFiscal.NovaNFe()
        FrmNotaFiscal.NatOperacNFeCabComboBox.Text = "Remessa vasilhame para acondicionamento"
        FrmNotaFiscal.IdDestNFeCabComboBox.Text = "1"
        FrmNotaFiscal.IndConsFinalNFeCabComboBox.Text = "0 - Não;"
        FrmNotaFiscal.ReferenciaNFeCabTextBox.Text = TextBox1.Text
    End Sub
    ''' <summary>
    ''' Unlike the in-state remittance, this leaves the reference field as NovaNFe set it, without
    ''' reading TextBox1.
    ''' </summary>
    Private Sub SimplesRemessaForadoestado()
        FrmNotaFiscal.NovaNFe()
        FrmNotaFiscal.NatOperacNFeCabComboBox.Text = "Remessa vasilhame para acondicionamento"
        FrmNotaFiscal.IdDestNFeCabComboBox.Text = "2"
        FrmNotaFiscal.IndConsFinalNFeCabComboBox.Text = "0 - Não;"
    End Sub
    ''' <summary>
    ''' Return notes set finality "4 - Devolução" and copy the origin key from TextBox1 into the
    ''' reference field.
    ''' </summary>
    Private Sub devoluçãodentrodoestado()
        FrmNotaFiscal.NovaNFe()
        FrmNotaFiscal.NatOperacNFeCabComboBox.Text = "DEVOLUÇÃO DE MERCADORIAS DENTRO DO ESTADO"
        FrmNotaFiscal.IdDestNFeCabComboBox.Text = "1"
        FrmNotaFiscal.FinalidadeNFeCabComboBox.Text = "4 - Devolução"
        FrmNotaFiscal.IndConsFinalNFeCabComboBox.Text = "0 - Não;"
        FrmNotaFiscal.ReferenciaNFeCabTextBox.Text = TextBox1.Text
    End Sub
    Private Sub devoluçãoforadoestado()
        FrmNotaFiscal.NovaNFe()
        FrmNotaFiscal.NatOperacNFeCabComboBox.Text = "DEVOLUÇÃO DE MERCADORIAS FORA DO ESTADO"
        FrmNotaFiscal.IdDestNFeCabComboBox.Text = "2"
        FrmNotaFiscal.FinalidadeNFeCabComboBox.Text = "4 - Devolução"
        FrmNotaFiscal.IndConsFinalNFeCabComboBox.Text = "0 - Não;"
        FrmNotaFiscal.ReferenciaNFeCabTextBox.Text = TextBox1.Text
    End Sub

    ''' <summary>
    ''' Sets no reference, so TextBox1 has no effect on this option.
    ''' </summary>
    Private Sub VendaMadeiraForaDoEstado()
        FrmNotaFiscal.NovaNFe()
        FrmNotaFiscal.NatOperacNFeCabComboBox.Text = "Venda de Mercadorias Fora do Estado/Madeiras"
        FrmNotaFiscal.IdDestNFeCabComboBox.Text = "2"
        FrmNotaFiscal.IndConsFinalNFeCabComboBox.Text = "0 - Não;"

    End Sub
    Private Sub BtnNotaDevolucao2_Click(sender As Object, e As EventArgs) Handles BtnNotaDevolucao2.Click

        BtnNotaDevolucao2.Enabled = False
        BtnNotaDevolucao1.Enabled = True
        MessageBox.Show("Informar chave de 44 dígitos da NFe de Origem!")
        TextBox1.Focus()

    End Sub
    Private Sub FrmOpcoesTipoNota_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then Close()
    End Sub

    ''' <summary>
    ''' The chosen return type is read from which return button is disabled, not passed in. Each
    ''' return button enables the other, so only the last one chosen runs.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Only text shorter than 44 is rejected, so a 45-character entry passes and is copied as
        ' is.
        If TextBox1.Text.Length < 44 Then
            MessageBox.Show("Informar chave de 44 dígitos da NFe de Origem!")
        Else

            ' Both checks run on their own. If neither return button is disabled, no note is
            ' created, but the form still hides.
            If BtnNotaDevolucao1.Enabled = False Then
                devoluçãodentrodoestado()
            End If
            If BtnNotaDevolucao2.Enabled = False Then
                devoluçãoforadoestado()
            End If
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' The button disables itself before the remittance is built, so a repeated click while the
    ''' form is shown cannot trigger it again.
    ''' </summary>
    Private Sub ButtonSimplesRemessaDentroUF_Click(sender As Object, e As EventArgs) Handles ButtonSimplesRemessaDentroUF.Click
        ButtonSimplesRemessaDentroUF.Enabled = False
        Simplesdentrodoestado()
        Me.Hide()
    End Sub

    Private Sub ButtonSimplesRemessaForaUF_Click(sender As Object, e As EventArgs) Handles ButtonSimplesRemessaForaUF.Click
        ButtonSimplesRemessaForaUF.Enabled = False
        SimplesRemessaForadoestado()
        Me.Hide()
    End Sub
    ''' <summary>
    ''' The out-of-state return built as an incoming note: besides the return fields, it forces
    ''' series "0" and type "0 - ENTRADA".
    ''' </summary>
    Private Sub Entradadevoluçãoforadoestado()
        FrmNotaFiscal.NovaNFe()
        FrmNotaFiscal.NatOperacNFeCabComboBox.Text = "DEVOLUÇÃO DE VENDA FORA DO ESTADO"
        FrmNotaFiscal.IdDestNFeCabComboBox.Text = "2"
        FrmNotaFiscal.FinalidadeNFeCabComboBox.Text = "4 - Devolução"
        FrmNotaFiscal.IndConsFinalNFeCabComboBox.Text = "0 - Não;"
        FrmNotaFiscal.ReferenciaNFeCabTextBox.Text = TextBox1.Text
        FrmNotaFiscal.SerieNFeCabComboBox.Text = "0"
        FrmNotaFiscal.TpNFNfeCabComboBox.Text = "0 - ENTRADA"
    End Sub

    ''' <summary>
    ''' No length check runs here, so the reference field gets TextBox1 even when it is empty or
    ''' shorter than 44.
    ''' </summary>
    Private Sub BtnNotaEntrada1_Click(sender As Object, e As EventArgs) Handles BtnNotaEntrada1.Click
        FrmNotaFiscal.NovaNFe()
        FrmNotaFiscal.NatOperacNFeCabComboBox.Text = "DEVOLUÇÃO DE VENDA"
        FrmNotaFiscal.IdDestNFeCabComboBox.Text = "1"
        FrmNotaFiscal.TpNFNfeCabComboBox.Text = "0 - ENTRADA"
        FrmNotaFiscal.FinalidadeNFeCabComboBox.Text = "4 - Devolução"
        FrmNotaFiscal.IndConsFinalNFeCabComboBox.Text = "0 - Não;"
        FrmNotaFiscal.ReferenciaNFeCabTextBox.Text = TextBox1.Text
        FrmNotaFiscal.SerieNFeCabComboBox.Text = "0"
        Me.Hide()
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' The length must be exactly 44, so pasting 45 characters does not enable the button.
        ' Nothing disables it again if the text later shrinks.
        If TextBox1.TextLength = 44 Then
            Button1.Enabled = True
        End If
    End Sub

    Private Sub Button2VendaMadeiraForaEstado_Click(sender As Object, e As EventArgs) Handles Button2VendaMadeiraForaEstado.Click
        Button2VendaMadeiraForaEstado.Enabled = False
        VendaMadeiraForaDoEstado()
        Me.Hide()
    End Sub

    Private Sub ButtonRetornoNotaForaestado_Click(sender As Object, e As EventArgs) Handles ButtonRetornoNotaForaestado.Click
        ' Same length rule as Button1_Click. The button is disabled only once the key is accepted,
        ' so a rejected attempt can be retried.
        If TextBox1.Text.Length < 44 Then
            MessageBox.Show("Informar chave de 44 dígitos da NFe de Origem!")
        Else
            ButtonRetornoNotaForaestado.Enabled = False
            Entradadevoluçãoforadoestado()
            Me.Hide()
        End If


    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles ButtonEntrada.Click
        ' Unlike the output options, a blank number does not block here: it is filled with "0" and
        ' the purchase note goes ahead.
        If TextBoxNumero.Text = "" Then
            TextBoxNumero.Text = "0"
        End If
        FrmNotaFiscal.NovaNFe()
        FrmNotaFiscal.NatOperacNFeCabComboBox.Text = "3102 Compra para Revenda/Comercializacao"
        FrmNotaFiscal.IdDestNFeCabComboBox.Text = "1"
        FrmNotaFiscal.TpNFNfeCabComboBox.Text = "0 - ENTRADA"
        FrmNotaFiscal.FinalidadeNFeCabComboBox.Text = "1 - NF-e normal;"
        FrmNotaFiscal.IndConsFinalNFeCabComboBox.Text = "1 - Sim;"
        FrmNotaFiscal.ReferenciaNFeCabTextBox.Text = TextBox1.Text
        FrmNotaFiscal.SerieNFeCabComboBox.Text = "1"
        Me.Hide()

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

    End Sub

    ''' <summary>
    ''' Unlike the out-of-state version, this does not set the destination, so it stays as NovaNFe
    ''' left it.
    ''' </summary>
    Private Sub ButtonRemesDentroEstado_Click(sender As Object, e As EventArgs) Handles ButtonRemesDentroEstado.Click
        FrmNotaFiscal.NovaNFe()

        FrmNotaFiscal.NatOperacNFeCabComboBox.Text = "REMESSA P/ BENEFICIAMENTO DENTRO ESTADO"
        FrmNotaFiscal.FinalidadeNFeCabComboBox.Text = "1 - NF-e normal;"
        FrmNotaFiscal.IndConsFinalNFeCabComboBox.Text = "1 - Sim;"
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Same finality and consumer flag as the in-state remittance. Only the nature text and
    ''' destination "2" differ.
    ''' </summary>
    Private Sub ButtonRemessForaEstado_Click(sender As Object, e As EventArgs) Handles ButtonRemessForaEstado.Click
        FrmNotaFiscal.NovaNFe()
        FrmNotaFiscal.NatOperacNFeCabComboBox.Text = "REMESSA P/ BENEFICIAMENTO FORA ESTADO"
        FrmNotaFiscal.IdDestNFeCabComboBox.Text = "2"
        FrmNotaFiscal.FinalidadeNFeCabComboBox.Text = "1 - NF-e normal;"
        FrmNotaFiscal.IndConsFinalNFeCabComboBox.Text = "1 - Sim;"
        Me.Hide()
    End Sub
End Class
