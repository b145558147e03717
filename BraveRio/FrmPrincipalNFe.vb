''' <summary>
''' Main window: shows the current company (the last one used, My.Settings.EmitenteUltimo, read
''' again each time the window shows, as the invoice window may have changed it) and opens the other
''' windows from its menu. The child windows read the company from
''' CnpjEmitenteMaskedTextBox and ControleEmitenteTextBox, and FrmConsultaNFe reads
''' PictureBox12.Enabled: enabled opens the chosen invoice, disabled starts a correction letter.
''' </summary>
Public Class FrmPrincipalNFe

    Private Sub FrmPrincipalNFe_Load(sender As Object, e As EventArgs) Handles MyBase.Load, MyBase.VisibleChanged
        Try
            Me.Emitente_NFeTableAdapter.FillControle(Me.DadosNFeDataSet.Emitente_NFe, My.Settings.EmitenteUltimo)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub EmitirNFeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EmitirNFeToolStripMenuItem.Click
        FrmNotaFiscal.Show()
        Me.Hide()
    End Sub

    Private Sub ConsultarNFeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConsultarNFeToolStripMenuItem.Click
        PictureBox12.Enabled = True
        FrmConsultaNFe.Show()
    End Sub

    Private Sub CartaCorrecaoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CartaCorrecaoToolStripMenuItem.Click
        PictureBox12.Enabled = False
        FrmConsultaNFe.Show()
    End Sub

    Private Sub DanfeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DanfeToolStripMenuItem.Click
        ' The DANFE is the one of the invoice open in the invoice window, which opens on the last invoice.
        If Not FrmNotaFiscal.Visible Then FrmNotaFiscal.Show()
        TabDanfeNFe.Show()
    End Sub

    Private Sub CancelamentoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CancelamentoToolStripMenuItem.Click
        CancelamentoNFeChave.Show()
    End Sub

    Private Sub InutilizacaoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InutilizacaoToolStripMenuItem.Click
        FrmInultilizar.Show()
    End Sub

    Private Sub NotasPorEmpresaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NotasPorEmpresaToolStripMenuItem.Click
        FrmNotasPorEmpresa.Show()
    End Sub

    Private Sub ArquivosXmlToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ArquivosXmlToolStripMenuItem.Click
        FrmArquivosXml.Show()
    End Sub

    Private Sub ClientesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClientesToolStripMenuItem.Click
        FrmClientes.Show()
    End Sub

    Private Sub DestinatariosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DestinatariosToolStripMenuItem.Click
        FrmDestinatarios.Show()
    End Sub

    Private Sub TransportadorasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TransportadorasToolStripMenuItem.Click
        FrmTransportadora.Show()
    End Sub

    Private Sub ProdutosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProdutosToolStripMenuItem.Click
        FrmCadProdutos.Show()
    End Sub

    Private Sub TabelasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TabelasToolStripMenuItem.Click
        TabCriadorAlteracaoDeTabelas.Show()
    End Sub

    Private Sub AtualizarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AtualizarToolStripMenuItem.Click
        AtualizarNFe.Show()
    End Sub

    Private Sub SairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SairToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
