Public Class ItensNFe

    Private Sub ItensNFe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Loads item rows for the invoice number typed on FrmNotaFiscal; CInt throws if that text
        ' isn't numeric.
        Me.Itens_NFeTableAdapter.FillControleCabItens(Me.DadosNFeDataSet.Itens_NFe, CInt(FrmNotaFiscal.ControleNFeCabTextBox.Text))

        ' Refreshes the report only after the fill, so it shows the loaded items.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
