''' <summary>
''' Maintains recipient records through a binding source over a typed dataset. Load fills the table,
''' Novo adds a row after a yes/no prompt, and Gravar writes every pending dataset change through
''' the table adapter manager. Excluir removes the current row and saves at once. Gravar and Novo
''' toggle each other, so a new row must be saved before another can be added.
''' </summary>
Public Class FrmDestinatarios

    Private Sub IncluirDest(ByVal CampoFocus As Boolean)
        Dim retorno As Integer

        retorno = MessageBox.Show("Incluir um novo Destinatário?", "Mensagem!", _
                              MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        ' vbYes has the same value as DialogResult.Yes, so the Integer comparison matches a Yes
        ' click.
        If retorno = vbYes Then

            Destinatario_NFeBindingSource.AddNew()
            ' Mono's AddNew leaves the binding on the record shown before; the new row is the last one.
            Destinatario_NFeBindingSource.MoveLast()
            BtnGravar.Enabled = True
            BtnNovo.Enabled = False
            BtnExcluir.Enabled = True

        End If


    End Sub

    Private Sub SalvarDest()

        ' Validate commits the focused control's edit and EndEdit pushes the row into the table,
        ' so UpdateAll sees the last typed value.
        Me.Validate()
        Me.Destinatario_NFeBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DadosNFeDataSet)
        ' Mono's bindings miss the number the insert gives the new row; show the saved row again.
        Me.Destinatario_NFeBindingSource.ResetBindings(False)
        BtnGravar.Enabled = False
        BtnNovo.Enabled = True

    End Sub


    Private Sub ExcluirDest()
        Dim retorno As Integer
        retorno = MessageBox.Show("Excluir Destinatário?", "Mensagem!", _
                              MessageBoxButtons.YesNo, MessageBoxIcon.Information)

        If retorno = vbYes Then
            ' RemoveCurrent only marks the row deleted in the dataset, so the following save is
            ' what removes it from the database.
            Destinatario_NFeBindingSource.RemoveCurrent()
            SalvarDest()
            BtnExcluir.Enabled = False
        End If
    End Sub

    Private Sub FrmDestinatarios_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Destinatario_NFeTableAdapter.Fill(Me.DadosNFeDataSet.Destinatario_NFe)
        ' The label is built only at load, from whichever record the bindings show first.
        LabelNomeDest.Text = ControleCadDestTextBox.Text + "   " + NomeCadDestTextBox.Text
    End Sub

    Private Sub ButtonNovaNFe_Click(sender As Object, e As EventArgs) Handles BtnNovo.Click
        ' Focus runs before IncluirDest, so the CNPJ field has focus when the prompt appears.
        IncluirDest(CNPJCadDestMaskedTextBox.Focus())
    End Sub

    Private Sub BtnExcluir_Click(sender As Object, e As EventArgs) Handles BtnExcluir.Click
        ExcluirDest()
    End Sub

    Private Sub BtnGravar_Click(sender As Object, e As EventArgs) Handles BtnGravar.Click
        SalvarDest()
    End Sub

    Private Sub BtnLocalizar_Click(sender As Object, e As EventArgs) Handles BtnLocalizar.Click
        ' ShowDialog blocks this form until the search window is dismissed.
        FrmConsultaDestinatarios.ShowDialog()
        FrmConsultaDestinatarios.Close()
    End Sub

    Private Sub BtnSair_Click(sender As Object, e As EventArgs) Handles BtnSair.Click
        Me.Close()
    End Sub

    Private Sub SairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SairToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub FrmDestinatarios_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
End Class
