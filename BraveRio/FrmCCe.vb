Public Class FrmCCe

#Region "Route Nova CCe"
    Private Sub NovaCCe()
        CCe_NFeBindingSource.AddNew()
        ' The new letter is the current one before EndEdit commits it (under Mono AddNew leaves
        ' the position where it was).
        CCe_NFeBindingSource.MoveLast()
        CCe_NFeBindingSource.EndEdit()

        ' The "NFe" prefix is stripped so only the key digits remain; the key is the one of the
        ' invoice this window holds.
        ChaveNFeCCeTextBox.Text = IdNFeCabTextBox.Text.Replace("NFe", "")

        ' The list holds this invoice's corrections and the new one, so each new correction takes
        ' the next sequence: 1, 2, 3...
        SeqEventoCCeTextBox.Text = CCe_NFeBindingSource.Count
        CNPJEmpresaCCeTextBox.Text = FrmNotaFiscal.CnpjEmitenteTextBox.Text
        LigaGrades()
    End Sub

    ' Mono maps a grid's columns only when it is bound, and lists a letter added since twice: both grids are bound
    ' again after loading and after Novo.
    Private Sub LigaGrades()
        CCe_NFeDataGridView.DataSource = Nothing : CCe_NFeDataGridView.DataSource = CCe_NFeBindingSource
        DataGridView1.DataSource = Nothing : DataGridView1.DataSource = CCe_NFeBindingSource
    End Sub

#End Region

#Region "Rotina Gravar CCe"
    Private Sub GravarCCe()
        ' Validate pushes pending edits from the focused box into the row before EndEdit and
        ' Update write it.
        Me.Validate()
        CCe_NFeBindingSource.EndEdit()
        CCe_NFeTableAdapter.Update(DadosNFeDataSet.CCe_NFe)
    End Sub
    Private Sub excluirCCe()
        ' Only marks the row as deleted in the DataSet; the database row goes on the next Gravar.
        CCe_NFeBindingSource.RemoveCurrent()
    End Sub
#End Region

#Region "Evento Load do FormulÃrio"
    Private Sub FrmCCe_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' Mono drops the relation named in the designer while both binding sources initialize;
        ' naming it again, and resetting the header source once filled, lets the letters follow
        ' the invoice there too.
        CCe_NFeBindingSource.DataMember = "Cabecalho_NFe_CCe_NFe"
        If FrmNotaFiscal.Visible = True Then
            ' Loads only the header of the invoice open in FrmNotaFiscal. CCe_NFeBindingSource
            ' follows the Cabecalho_NFe_CCe_NFe relation, so both grids list only that invoice's
            ' corrections.
            Me.Cabecalho_NFeTableAdapter.FillControleNFeCab(Me.DadosNFeDataSet.Cabecalho_NFe, CInt(FrmNotaFiscal.ControleNFeCabTextBox.Text))
        Else
            ' Opened from the invoice list of the main menu: the invoice chosen there.
            Me.Cabecalho_NFeTableAdapter.FillControleNFeCab(Me.DadosNFeDataSet.Cabecalho_NFe, CInt(FrmConsultaNFe.ControleNFeCabTextBox.Text))
        End If
        Me.CCe_NFeTableAdapter.Fill(Me.DadosNFeDataSet.CCe_NFe)
        Cabecalho_NFeBindingSource.ResetBindings(True)
        LigaGrades()

        ' Writes into the current correction row, if one is listed.
        ChaveNFeCCeTextBox.Text = FrmNotaFiscal.ChaveNFeInfoProtTextBox.Text
        CNPJEmpresaCCeTextBox.Text = FrmNotaFiscal.CnpjEmitenteTextBox.Text

    End Sub
#End Region

#Region "Botoes do Formularios"
    Private Sub BtnEnviar_Click(sender As Object, e As EventArgs) Handles BtnEnviar.Click
        FrmNotaFiscal.ProcessarEventoNFe40("CCE")
    End Sub
    Private Sub ButtonNovaNFe_Click(sender As Object, e As EventArgs) Handles ButtonNovaNFe.Click
        NovaCCe()
    End Sub

    Private Sub BtnGravar_Click(sender As Object, e As EventArgs) Handles BtnGravar.Click
        GravarCCe()
    End Sub
    Private Sub BtnExcluir_Click(sender As Object, e As EventArgs) Handles BtnExcluir.Click
        excluirCCe()
    End Sub

    Private Sub BtnSair_Click(sender As System.Object, e As System.EventArgs) Handles BtnSair.Click
        Me.Close()
    End Sub

    Private Sub SairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SairToolStripMenuItem.Click
        Me.Close()

    End Sub
#End Region

#Region "Teclas Atalho do Formulário"
    Private Sub FrmCCe_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
#End Region

#Region "Evento Fechamento Formulário"
    Private Sub FrmCCe_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        FrmPrincipalNFe.Show()
    End Sub
#End Region

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        FrmCCeImpressao.ShowDialog()
        FrmCCeImpressao.Close()
    End Sub
End Class
