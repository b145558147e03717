Imports System.Windows.Forms
Imports BraveRio

' The main window opens (on an empty database too) and each menu item opens its window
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

    ' A company with one authorized invoice (number 900); the codes of both.
    Private Shared Function Empresa(cnpj As String) As Integer()
        Call New SQLServer2014().criarTabelaeCampos()
        Dim codigo = CInt(Janelas.Consulta("INSERT INTO Emitente_NFe (CnpjEmitente, NomeEmitente, UFEmitente) VALUES (@p0, @p1, 'PA'); SELECT SCOPE_IDENTITY()", cnpj, "EMPRESA " & Janelas.Marca()))
        Return {codigo, CInt(Janelas.Consulta("INSERT INTO Cabecalho_NFe (NumeroNFeCab, ControleEmitNFeCab, vNotaFiscalNFeCab, PendenteNFeCab, AutorizadaNFeCab) VALUES (900, @p0, 10, 0, 1); SELECT SCOPE_IDENTITY()", codigo))}
    End Function

    ' The main window of that company; its invoice window (Emitir NF-e, under the Brazilian culture the program
    ' runs in) once job ran in it and Sair closed it.
    Private Shared Function DepoisDaNota(empresa As Integer, job As Action(Of FrmNotaFiscal)) As FrmPrincipalNFe
        Global.BraveRio.My.MySettings.Default.EmitenteUltimo = empresa
        Dim principal = Janelas.Padrao(Of FrmPrincipalNFe)()
        principal.Show()
        Dim cultura = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        FechaMensagens.Durante(Sub() principal.EmitirNFeToolStripMenuItem.PerformClick())
        Dim nota = Janelas.Padrao(Of FrmNotaFiscal)()
        job(nota)
        FechaMensagens.Durante(Sub() nota.BtnSair.PerformClick())
        Threading.Thread.CurrentThread.CurrentCulture = cultura
        Return principal
    End Function

    ' Nova NFe, a sale in the state (its searches left without a choice), then Sair: the main window answers again.
    <Fact>
    Public Sub MainWindowAnswersAfterANewInvoice()
        Dim principal = DepoisDaNota(Empresa("12345678000195")(0),
            Sub(nota) Janelas.Durante(Of FrmOpcoesTipoNota)(DialogResult.OK,
                Sub(opcoes) opcoes.BeginInvoke(Sub() opcoes.BtnNotaSaida1.PerformClick()), Sub() nota.ButtonNovaNFe.PerformClick()))
        Assert.True(principal.Visible AndAlso principal.Enabled)
        Janelas.Fecha(principal)
    End Sub

    ' Mudar Empresa in the invoice window, then Sair: the main window shows the new company, and a correction letter
    ' from its menu takes that company's CNPJ.
    <Fact>
    Public Sub MainWindowShowsTheCompanyChosenInTheInvoiceWindow()
        Dim nova = Empresa("44555666000177")
        Dim principal = DepoisDaNota(Empresa("12345678000195")(0),
            Sub(nota) Janelas.Durante(Of FrmConsultaEmpresa)(DialogResult.OK,
                Sub(empresas)
                    empresas.Emitente_NFeBindingSource.Position = empresas.Emitente_NFeBindingSource.Find("ControleEmitente", nova(0))
                    empresas.BtnSelecionar.PerformClick()
                End Sub, Sub() nota.ButtonMudarEmpresa.PerformClick()))
        Assert.Equal("44555666000177", principal.CnpjEmitenteMaskedTextBox.Text)
        principal.CartaCorrecaoToolStripMenuItem.PerformClick()
        Dim lista = Janelas.Aberta(Of FrmConsultaNFe)()
        lista.Cabecalho_NFeBindingSource.Position = lista.Cabecalho_NFeBindingSource.Find("ControleNFeCab", nova(1))
        Janelas.Tecla(lista.Cabecalho_NFeDataGridView, Keys.Enter)
        Dim carta = Janelas.Aberta(Of FrmCCe)()
        Assert.Equal("44555666000177", carta.CNPJEmpresaCCeTextBox.Text)
        Janelas.Fecha(carta)
        Janelas.Fecha(principal)
    End Sub

End Class
