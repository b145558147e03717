''' <summary>
''' Edits carrier records from the Transportadora_NFe table of DadosNFeDataSet through a binding
''' source, with the save button showing whether anything is unsaved. Loading fills the table and
''' disables saving. Novo appends a row with default volume, weight and state values, typing a name
''' also enables saving, and Gravar validates, commits and writes every change through
''' TableAdapterManager. Excluir only removes the current row from the binding, and the database
''' sees the removal at the next save. Escape, Sair and the menu item close the form.
''' </summary>
Public Class FrmTransportadora

    Private Sub Incluir()
        Me.Transportadora_NFeBindingSource.AddNew()
        ' Mono's AddNew leaves the binding on the record shown before; the new row is the last one.
        Me.Transportadora_NFeBindingSource.MoveLast()
        ' These defaults go into the bound controls, not the row; they reach the row only when
        ' Salvar validates and ends the edit.
        Me.MarcaVolCadTranspComboBox.Text = "--"
        Me.QVolumesVolCadTranspTextBox.Text = "0"
        Me.NVolumesCadTranspTextBox.Text = "0"
        Me.EspecieVolCadTranspComboBox.Text = "DINHEIRO"
        Me.UFCadTranspComboBox.Text = "PA"
        Me.UFVeicCadTranspComboBox.Text = "PA"
        Me.PesoBrutoCadTranspTextBox.Text = "0"
        Me.PesoLiqCadTranspTextBox.Text = "0"
    End Sub
    Private Sub Excluir()
        Me.Transportadora_NFeBindingSource.RemoveCurrent()
    End Sub
    Private Sub Salvar()
        ' Validate pushes the focused control's pending text into the row first, so EndEdit does
        ' not commit without the last edit.
        Me.Validate()
        Me.Transportadora_NFeBindingSource.EndEdit()
        ' UpdateAll sends inserts, updates and the deletions left by Excluir together.
        Me.TableAdapterManager.UpdateAll(Me.DadosNFeDataSet)
        ' Mono's bindings miss the number the insert gives the new row; show the saved row again.
        Me.Transportadora_NFeBindingSource.ResetBindings(False)
        Me.BtnGravar.Enabled = False
    End Sub
    Private Sub FrmTransportadora_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Mono needs the choice of these lists written to the record (EscolhaDaLista).
        GravaEscolha(UFCadTranspComboBox)
        Me.Transportadora_NFeTableAdapter.Fill(Me.DadosNFeDataSet.Transportadora_NFe)
        Me.BtnGravar.Enabled = False
    End Sub

    Private Sub BtnSair_Click(sender As Object, e As EventArgs) Handles BtnSair.Click
        Me.Close()
    End Sub

    Private Sub BtnNovo_Click(sender As Object, e As EventArgs) Handles BtnNovo.Click
        Incluir()
        Me.BtnGravar.Enabled = True
        Me.CNPJCadTranspMaskedTextBox.Focus()
    End Sub

    Private Sub BtnGravar_Click(sender As Object, e As EventArgs) Handles BtnGravar.Click
        Salvar()
    End Sub
    Private Sub BtnExcluir_Click(sender As Object, e As EventArgs) Handles BtnExcluir.Click
        Excluir()
    End Sub

    Private Sub NomeCadTranspTextBox_TextChanged(sender As Object, e As EventArgs) Handles NomeCadTranspTextBox.TextChanged
        Me.BtnGravar.Enabled = True
    End Sub

    Private Sub BtnLocalizar_Click(sender As Object, e As EventArgs) Handles BtnLocalizar.Click
        ' ShowDialog blocks here until the lookup form is closed or hidden.
        FrmConsultaTransportadora.ShowDialog()
        FrmConsultaTransportadora.Close()
    End Sub

    Private Sub SairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SairToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub FrmTransportadora_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Else
        End Select
    End Sub
End Class
