''' <summary>
''' On load, fills the emitter, header, billing, protocol-status and item tables from control
''' numbers typed on FrmNotaFiscal, then renders the report from those rows.
''' </summary>
Public Class DanfeRetratoNFe
    Private Sub DanfeRetratoNFe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only the emitter uses its own control number; the other tables key on the header's. CInt
        ' throws if a box is empty or non-numeric.
        Emitente_NFeTableAdapter.FillControle(Me.DadosNFeDataSet.Emitente_NFe, CInt(FrmNotaFiscal.ControleEmitNFeCabTextBox.Text))
        Cabecalho_NFeTableAdapter.FillControleNFeCab(Me.DadosNFeDataSet.Cabecalho_NFe, CInt(FrmNotaFiscal.ControleNFeCabTextBox.Text))
        Fatura_NFeTableAdapter.FillControleCabFat(Me.DadosNFeDataSet.Fatura_NFe, CInt(FrmNotaFiscal.ControleNFeCabTextBox.Text))
        StatusInfoProt_NFeTableAdapter.FillControleCab(Me.DadosNFeDataSet.StatusInfoProt_NFe, CInt(FrmNotaFiscal.ControleNFeCabTextBox.Text))
        Itens_NFeTableAdapter.FillControleCabItens(Me.DadosNFeDataSet.Itens_NFe, CInt(FrmNotaFiscal.ControleNFeCabTextBox.Text))
        ' Must follow the fills, or the report renders empty tables.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
