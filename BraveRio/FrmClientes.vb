''' <summary>
''' Maintains customer records held in a dataset table whose rows are bound to the form's controls.
''' Load fills the table, and the name search refills it with matching rows. New, save and delete
''' act on the current row through the binding source, and the table adapter's Update then writes
''' pending changes to the database. Button states follow the flow: a new record enables saving, and
''' saving or deleting re-enables New. The CNPJ lookup saves the current record first, leaving the
''' buttons as they are.
''' </summary>
Public Class FrmClientes

    Private Sub IncluirDest(ByVal CampoFocus As Boolean)
        Dim Result As Integer
        ' MessageBox.Show returns a DialogResult; storing it as an Integer still compares
        ' correctly with DialogResult.Yes through the enum's value.
        Result = MessageBox.Show("Incluir um novo Destinatário?", "Mensagem!", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If Result = DialogResult.Yes Then

            TABCLIENTEBindingSource.AddNew()
            ' Mono's AddNew leaves the binding on the record shown before; the new row is the last one.
            TABCLIENTEBindingSource.MoveLast()
            LogradouroCadDestTextBox.Text = "--"
            BairroCadDestTextBox.Text = "--"
            UFCadDestComboBox.Text = "PA"
            CodPaisCadDestTextBox.Text = "1058"
            NomePaisCadDestTextBox.Text = "BRASIL"
            CodMunCadDestTextBox.Text = "1507953"
            MunicipioCadDestTextBox.Text = "TAILANDIA"
            CepCadDestMaskedTextBox.Text = "68695000"
            ' Clearing before setting True guarantees a real change, so any CheckedChanged
            ' handling for individual persons runs even when the box was already checked.
            FisicaClienteCheckBox.Checked = False
            FisicaClienteCheckBox.Checked = True
            JuridicaClienteCheckBox.Checked = False
            BtnGravar.Enabled = True
            BtnNovo.Enabled = False
            BtnExcluir.Enabled = True
            Label2.Text = "Aviso: não informar traços ou pontos ou barras no cadastro, exemplo de telefone 091900000000 e demais como cnpj e inscrição estadual etc..."

        End If

    End Sub

    Private Sub SalvarDest()

        ' The same document number typed in the CNPJ field is copied into the CPF field, so both
        ' bound columns hold it.
        MaskedTextBoxCPF.Text = CNPJCadDestMaskedTextBox.Text ' campo de cpf
        ' Ties the record to the issuer currently selected on the main form.
        IdEmpresaClienteTextBox.Text = FrmPrincipalNFe.ControleEmitenteTextBox.Text
        ' Validate commits the focused control's edit, and EndEdit then commits the row into the
        ' dataset; without both, Update could skip the latest typing.
        Me.Validate()
        Me.TABCLIENTEBindingSource.EndEdit()
        Me.TAB_CLIENTETableAdapter.Update(Me.DadosNFeDataSet.TAB_CLIENTE)
        BtnGravar.Enabled = False
        BtnNovo.Enabled = True
    End Sub

    ''' <summary>
    ''' Saves exactly like SalvarDest but leaves the buttons unchanged, because the lookup dialog
    ''' follows.
    ''' </summary>
    Private Sub SalvarDestReceita()

        MaskedTextBoxCPF.Text = CNPJCadDestMaskedTextBox.Text ' campo de cpf
        IdEmpresaClienteTextBox.Text = FrmPrincipalNFe.ControleEmitenteTextBox.Text
        Me.Validate()
        Me.TABCLIENTEBindingSource.EndEdit()
        Me.TAB_CLIENTETableAdapter.Update(Me.DadosNFeDataSet.TAB_CLIENTE)

    End Sub

    Private Sub ExcluirDest()
        Dim Result As Integer
        Result = MessageBox.Show("Excluir Destinatário?", "Mensagem!", MessageBoxButtons.YesNo, MessageBoxIcon.Information)

        If Result = DialogResult.Yes Then
            ' RemoveCurrent only marks the row deleted in the dataset; the Update below
            ' sends the delete to the database.
            TABCLIENTEBindingSource.RemoveCurrent()
            Me.TAB_CLIENTETableAdapter.Update(Me.DadosNFeDataSet.TAB_CLIENTE)
            BtnGravar.Enabled = False
            BtnNovo.Enabled = True
            BtnExcluir.Enabled = False
        End If
    End Sub

    Private Sub FrmClientes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.TAB_CLIENTETableAdapter.Fill(Me.DadosNFeDataSet.TAB_CLIENTE)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' Built once, from whichever row is current after the fill; stays blank-looking if the
        ' table is empty.
        LabelNomeDest.Text = ControleCadDestTextBox.Text + "   " + NomeCadDestTextBox.Text


    End Sub

    Private Sub ButtonNovaNFe_Click(sender As Object, e As EventArgs) Handles BtnNovo.Click
        ' Focus is called first and its result is passed in, so the CNPJ field gets focus before
        ' the confirmation prompt appears.
        IncluirDest(CNPJCadDestMaskedTextBox.Focus())
        ' Runs even when the prompt is answered No.
        GroupBox1.Enabled = True
    End Sub

    Private Sub BtnExcluir_Click(sender As Object, e As EventArgs) Handles BtnExcluir.Click
        ExcluirDest()
    End Sub

    Private Sub BtnGravar_Click(sender As Object, e As EventArgs) Handles BtnGravar.Click
        SalvarDest()
    End Sub

    Private Sub BtnLocalizar_Click(sender As Object, e As EventArgs) Handles BtnLocalizar.Click

        ' Uses the form's default instance; Close afterwards hides it for the next use.
        FrmConsultaClientes.ShowDialog()
        FrmConsultaClientes.Close()
    End Sub

    Private Sub BtnSair_Click(sender As Object, e As EventArgs) Handles BtnSair.Click
        Me.Close()
    End Sub

    Private Sub SairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SairToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' ClearBeforeFill is True, so the search replaces the loaded rows. On error the message
            ' is shown and the group stays as it was.
            Me.TAB_CLIENTETableAdapter.FillNomeLikeCliente(Me.DadosNFeDataSet.TAB_CLIENTE, TextBox1.Text)
            GroupBox1.Enabled = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonPesquisa_Click(sender As Object, e As EventArgs) Handles ButtonPesquisa.Click

        '' salva os dados do destinatário para ser consultado
        '' na receita federal
        SalvarDestReceita()
        Dim Consulta As New ConsultaCNPJ.frmConsultaCNPJ
        Consulta.ShowDialog()
        Consulta.Close()
        ' A fresh dialog is created on each click and disposed here, so no lookup state carries
        ' over.
        Consulta.Dispose()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Opens the city lookup modally through its default instance.
        CidadesIBGE.ShowDialog()
        CidadesIBGE.Close()
    End Sub
End Class
