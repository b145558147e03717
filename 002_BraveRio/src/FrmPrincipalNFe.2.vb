' The menu items that open the cancellation and number-voiding windows (FrmPrincipalNFe.vb has the rest).
Partial Public Class FrmPrincipalNFe

    Private Sub CancelamentoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CancelamentoToolStripMenuItem.Click
        CancelamentoNFeChave.Show()
    End Sub

    Private Sub InutilizacaoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InutilizacaoToolStripMenuItem.Click
        FrmInultilizar.Show()
    End Sub
End Class
