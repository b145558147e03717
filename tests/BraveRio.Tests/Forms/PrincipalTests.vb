Imports System.Windows.Forms
Imports BraveRio

' Issue 12: the main window opens (on an empty database too) and each menu item opens its window
' (the DANFE one shows the invoice open in FrmNotaFiscal: the report tests open it so).
<Collection("DadosNFe")>
Public Class PrincipalTests

    <Fact>
    Public Sub MainWindowOpensEachWindowFromItsMenu()
        Dim principal = Janelas.Padrao(Of FrmPrincipalNFe)()
        principal.Show()

        ' "Atualiza Campos" in the tables window creates the tables an empty database lacks.
        principal.TabelasToolStripMenuItem.PerformClick()
        Dim tabelas = Janelas.Aberta(Of TabCriadorAlteracaoDeTabelas)()
        Janelas.Respondendo(DialogResult.OK, Sub() tabelas.Button1.PerformClick())
        Janelas.Fecha(tabelas)

        Dim menu As New Dictionary(Of ToolStripMenuItem, Type) From {
            {principal.EmitirNFeToolStripMenuItem, GetType(FrmNotaFiscal)},
            {principal.CancelamentoToolStripMenuItem, GetType(CancelamentoNFeChave)},
            {principal.InutilizacaoToolStripMenuItem, GetType(FrmInultilizar)},
            {principal.NotasPorEmpresaToolStripMenuItem, GetType(FrmNotasPorEmpresa)},
            {principal.ArquivosXmlToolStripMenuItem, GetType(FrmArquivosXml)},
            {principal.ClientesToolStripMenuItem, GetType(FrmClientes)},
            {principal.DestinatariosToolStripMenuItem, GetType(FrmDestinatarios)},
            {principal.TransportadorasToolStripMenuItem, GetType(FrmTransportadora)},
            {principal.ProdutosToolStripMenuItem, GetType(FrmCadProdutos)},
            {principal.AtualizarToolStripMenuItem, GetType(AtualizarNFe)}}
        For Each item In menu
            Janelas.Respondendo(DialogResult.OK, Sub() item.Key.PerformClick())
            Dim janela = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType() Is item.Value)
            Assert.True(janela IsNot Nothing AndAlso janela.Visible, item.Value.Name)
            Janelas.Fecha(janela)
            principal.Show()
        Next

        ' The invoice search opens an invoice; the correction letter uses the same search with
        ' PictureBox12 disabled.
        principal.ConsultarNFeToolStripMenuItem.PerformClick()
        Dim consulta = Janelas.Aberta(Of FrmConsultaNFe)()
        Assert.True(consulta.Visible)
        Assert.True(principal.PictureBox12.Enabled)
        Janelas.Fecha(consulta)
        principal.CartaCorrecaoToolStripMenuItem.PerformClick()
        Assert.True(Janelas.Aberta(Of FrmConsultaNFe)().Visible)
        Assert.False(principal.PictureBox12.Enabled)
        Janelas.Fecha(Janelas.Aberta(Of FrmConsultaNFe)())
        Janelas.Fecha(principal)
    End Sub

End Class
