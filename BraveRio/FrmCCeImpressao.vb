''' <summary>
''' Fills the emitter, NF-e header and CCe tables using key values typed on two other forms, then
''' shows them in the report viewer.
''' </summary>
Public Class FrmCCeImpressao

    Private Sub FrmCCeImpressao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Emitente_NFeTableAdapter.FillControle(Me.DadosNFeDataSet.Emitente_NFe, FrmPrincipalNFe.ControleEmitenteTextBox.Text)
        Me.Cabecalho_NFeTableAdapter.FillControleNFeCab(Me.DadosNFeDataSet.Cabecalho_NFe, FrmCCe.ControleNFeCabCCeTextBox.Text)
        Me.CCe_NFeTableAdapter.FillControleCabNFe(Me.DadosNFeDataSet.CCe_NFe, FrmCCe.ControleNFeCabCCeTextBox.Text)
        ' The refresh comes after all three fills so the report reads fully loaded tables.
        ReportViewer1.RefreshReport()
    End Sub


End Class
