Imports System.Windows.Forms
Imports BraveRio

' The search windows find a record by name and bring it back into its register (run alone,
' after the other windows' tests: their modal windows leave the default instances as the user would).
<Collection("DadosNFe sozinho")>
Public Class BuscasTests
    Inherits TesteEmPortugues

    ''' <summary>
    ''' Closed before the base Dispose so the next test does not find a hidden invoice window
    ''' already created.
    ''' </summary>
    Public Overrides Sub Dispose()
        ' The searches look at FrmNotaFiscal.Visible, which makes its default instance: left hidden.
        Janelas.Fecha(Janelas.Padrao(Of FrmNotaFiscal)())
        MyBase.Dispose()
    End Sub

    <Fact>
    Public Sub CustomerSearchBringsTheCustomerBackToItsRegister()
        ' The mark makes the name unique per run, so a search by it can match only this test's
        ' row.
        Dim nome = "CLIENTE " & Janelas.Marca()
        Dim clientes = Janelas.Padrao(Of FrmClientes)()
        clientes.Show()
        ' Whatever box Novo raises is answered Yes, so the register is ready for a new customer.
        Janelas.Respondendo(DialogResult.Yes, Sub() clientes.BtnNovo.PerformClick())
        Janelas.Digita(clientes.NomeCadDestTextBox, nome)
        Janelas.Digita(clientes.CNPJCadDestMaskedTextBox, "11222333000181")
        clientes.BtnGravar.PerformClick()

        ' Moved by Pesquisa onto another customer, Localizar finds this one by name and Enter brings it back.
        Dim outro = "OUTRO " & Janelas.Marca()
        ' The other customer is inserted straight into the table; Pesquisa on its name (TextBox1,
        ' Button1) moves the register onto it before Localizar is tried.
        Janelas.Consulta("INSERT INTO TAB_CLIENTE (NomeCliente) VALUES (@p0)", outro)
        clientes.TextBox1.Text = outro
        clientes.Button1.PerformClick()
        Dim linhas = 0
        ' The first lambda works on the search window the click opens; linhas is copied out of it
        ' because the grid cannot be asserted once the window has closed.
        Janelas.Durante(Of FrmConsultaClientes)(DialogResult.OK,
            Sub(busca)
                Janelas.Digita(busca.TextBoxPesquisa, nome)
                linhas = busca.TAB_CLIENTEDataGridView.Rows.Count
                Janelas.Tecla(busca.TAB_CLIENTEDataGridView, Keys.Return)
            End Sub,
            Sub() clientes.BtnLocalizar.PerformClick())
        ' One row shows that the name typed narrowed the grid to this test's customer.
        Assert.Equal(1, linhas)
        Assert.Equal(nome, clientes.NomeCadDestTextBox.Text)
        Janelas.Fecha(clientes)
    End Sub

    <Fact>
    Public Sub CatalogueProductSearchSelectsTheProductInItsRegister()
        Dim nome = "PRODUTO " & Janelas.Marca()
        Dim cadastro = Janelas.Padrao(Of FrmCadastroProdutos)()
        cadastro.Show()
        cadastro.BtnNovo.PerformClick()
        Janelas.Digita(cadastro.NomeProdutoCadItensNFeTextBox, nome)
        ' Gravar raises a box, answered OK.
        Janelas.Respondendo(DialogResult.OK, Sub() cadastro.BtnGravar.PerformClick())

        ' Opened again from the invoice window on a newer product, Localizar brings this one into the register.
        Janelas.Fecha(cadastro)
        ' The newer product is inserted directly, so the register does not open on the one just
        ' saved.
        Janelas.Consulta("INSERT INTO CadastroItens_NFe (NomeProdutoCadItensNFe) VALUES ('OUTRO')")
        Dim nota = Janelas.Padrao(Of FrmNotaFiscal)()
        ' Showing the invoice window raises a box, answered OK.
        Janelas.Respondendo(DialogResult.OK, Sub() nota.Show())
        nota.CadastroDeProdutosToolStripMenuItem.PerformClick()
        ' The register the menu item opened is fetched again, since the earlier instance was
        ' passed to Fecha.
        cadastro = Janelas.Padrao(Of FrmCadastroProdutos)()
        Dim linhas = 0
        Janelas.Durante(Of FrmConsultaProdutos)(DialogResult.OK,
            Sub(busca)
                ' Substring(8) drops "PRODUTO " (eight characters), leaving only the mark:
                ' "PRODUTO x" searches "x".
                busca.TextBoxPesquisa.Text = nome.Substring(8)
                linhas = busca.CadastroItens_NFeDataGridView.Rows.Count
                Janelas.Tecla(busca.CadastroItens_NFeDataGridView, Keys.Return)
            End Sub,
            Sub() cadastro.BtnLocalizar.PerformClick())
        Assert.Equal(1, linhas)
        Assert.Equal(nome, cadastro.NomeProdutoCadItensNFeTextBox.Text)
        Janelas.Fecha(cadastro)
        ' The box that closing the invoice raises is answered No; the main window is closed too,
        ' so later tests start without it.
        Janelas.Respondendo(DialogResult.No, Sub() Janelas.Fecha(nota))
        Janelas.Fecha(Janelas.Padrao(Of FrmPrincipalNFe)())
    End Sub

    <Fact>
    Public Sub StockProductSearchSelectsTheProductInItsRegister()
        Dim nome = "ESTOQUE " & Janelas.Marca()
        Dim cadastro = Janelas.Padrao(Of FrmCadProdutos)()
        cadastro.Show()
        cadastro.BtnNovo.PerformClick()
        Janelas.Digita(cadastro.NomeProdutoCadItensNFeTextBox, nome)
        Janelas.Respondendo(DialogResult.Yes, Sub() cadastro.BtnGravar.PerformClick())

        Janelas.Fecha(cadastro)
        ' A fresh default instance after Fecha, so the product must come back through the search
        ' rather than from what was left on screen.
        cadastro = Janelas.Padrao(Of FrmCadProdutos)()
        cadastro.Show()
        Dim linhas = 0
        Janelas.Durante(Of FrmConsultaProdutosLORVETRA)(DialogResult.OK,
            Sub(busca)
                ' Substring(8) drops "ESTOQUE " (seven letters and the space).
                busca.TextBoxPesquisa.Text = nome.Substring(8)
                linhas = busca.TAB_ESTOQUEDataGridView.Rows.Count
                Janelas.Tecla(busca.TAB_ESTOQUEDataGridView, Keys.Return)
            End Sub,
            Sub() cadastro.BtnLocalizar.PerformClick())
        Assert.Equal(1, linhas)
        Assert.Equal(nome, cadastro.NomeProdutoCadItensNFeTextBox.Text)
        Janelas.Fecha(cadastro)
    End Sub

    <Fact>
    Public Sub CarrierSearchBringsTheCarrierBackToItsRegister()
        Dim nome = "TRANSPORTADORA " & Janelas.Marca()
        ' The carrier is inserted straight into the table; only the search can bring it into the
        ' register.
        Janelas.Consulta("INSERT INTO Transportadora_NFe (NomeCadTransp, UFCadTransp) VALUES (@p0, 'PA')", nome)
        Dim transportadoras = Janelas.Padrao(Of FrmTransportadora)()
        transportadoras.Show()
        Janelas.Durante(Of FrmConsultaTransportadora)(DialogResult.OK,
            Sub(busca)
                ' Substring(15) drops "TRANSPORTADORA " (fourteen letters and the space); Button2
                ' runs the search in place of Enter.
                busca.TextBox1.Text = nome.Substring(15)
                busca.Button2.PerformClick()
            End Sub,
            Sub() transportadoras.BtnLocalizar.PerformClick())
        ' One row in the register's dataset shows that Localizar loaded only the carrier chosen,
        ' not the whole table.
        Assert.Equal(1, transportadoras.DadosNFeDataSet.Transportadora_NFe.Count)
        Assert.Equal(nome, transportadoras.NomeCadTranspTextBox.Text)
        Janelas.Fecha(transportadoras)
    End Sub

    <Fact>
    Public Sub RecipientSearchBringsTheRecipientBackToItsRegister()
        Dim nome = "DESTINATARIO " & Janelas.Marca()
        Janelas.Consulta("INSERT INTO Destinatario_NFe (NomeCadDest, CNPJCadDest) VALUES (@p0, '11222333000181')", nome)
        Dim destinatarios = Janelas.Padrao(Of FrmDestinatarios)()
        destinatarios.Show()
        Janelas.Durante(Of FrmConsultaDestinatarios)(DialogResult.OK,
            Sub(busca)
                ' Substring(13) drops "DESTINATARIO " (twelve letters and the space).
                busca.TextBoxPesquisa.Text = nome.Substring(13)
                Janelas.Tecla(busca.Destinatario_NFeDataGridView, Keys.Return)
            End Sub,
            Sub() destinatarios.BtnLocalizar.PerformClick())
        Assert.Equal(nome, destinatarios.NomeCadDestTextBox.Text)
        Janelas.Fecha(destinatarios)
    End Sub

    <Fact>
    Public Sub ProductChosenInTheSearchGoesOnTheInvoice()
        Dim nome = "PRODUTO " & Janelas.Marca()
        ' Product code "77" is asserted on the invoice item below, so it shows which product was
        ' chosen.
        Janelas.Consulta("INSERT INTO CadastroItens_NFe (cProdutoCadItensNFe, NomeProdutoCadItensNFe, NCMCadItensNFe, CFOPCadItensNFe, uComercializacaoCadItensNFe, qComercializacaoCadItensNFe, vUnComercializacaoCadItensNFe) VALUES ('77', @p0, '00000000', 5102, 'UN', 1, 12.5)", nome)
        Janelas.Consulta("INSERT INTO Emitente_NFe (CnpjEmitente, NomeEmitente, UFEmitente, RegimeContabilCRTEmitente, IdCertEmitente) VALUES ('44555666000177', @p0, 'PA', '3', '')", "EMPRESA " & nome)
        Dim emitente = CInt(Janelas.Consulta("SELECT ControleEmitente FROM Emitente_NFe WHERE NomeEmitente = @p0", "EMPRESA " & nome))
        ' A pending header (PendenteNFeCab 1) for the new emitter gives the invoice window an
        ' invoice to add the item to.
        Janelas.Consulta("INSERT INTO Cabecalho_NFe (NumeroNFeCab, ControleEmitNFeCab, NomeDestNFeCab, ModFreteTranspNFeCab, TipoAmbienteNFeCab, PendenteNFeCab, AutorizadaNFeCab) VALUES (1, @p0, 'CLIENTE', '9 - Sem Frete.', '2 - HOMOLOGAÇÃO', 1, 0)", emitente)
        ' Settings are shared by every test, so the old EmitenteUltimo is kept and put back in
        ' Finally even when an assert fails.
        Dim anterior = Global.BraveRio.My.MySettings.Default.EmitenteUltimo
        Global.BraveRio.My.MySettings.Default.EmitenteUltimo = emitente
        Dim nota = Janelas.Padrao(Of FrmNotaFiscal)()
        Try
            Janelas.Respondendo(DialogResult.OK, Sub() nota.Show())
            nota.TextBoxProdutoFB.Text = nome
            Janelas.Durante(Of FrmConsultaProdutos)(DialogResult.OK,
                Sub(busca)
                    ' A search that finds nothing adds nothing.
                    busca.TextBoxPesquisa.Text = "ZZZ" & nome
                    Janelas.Tecla(busca.CadastroItens_NFeDataGridView, Keys.Return)
                    ' Checked inside the lambda, while the search is still open, so the empty
                    ' result is seen before the real pick.
                    Assert.Equal("", nota.NomeProdutoItensNFeTextBox.Text)
                    ' The real search uses only the mark after "PRODUTO ".
                    busca.TextBoxPesquisa.Text = nome.Substring(8)
                    Janelas.Tecla(busca.CadastroItens_NFeDataGridView, Keys.Return)
                End Sub,
                Sub() Janelas.Tecla(nota.TextBoxProdutoFB, Keys.Enter))
            Assert.Equal(nome, nota.NomeProdutoItensNFeTextBox.Text)
            Assert.Equal("77", nota.CProdutoItensNFeTextBox.Text)
        Finally
            Global.BraveRio.My.MySettings.Default.EmitenteUltimo = anterior
            Janelas.Respondendo(DialogResult.No, Sub() Janelas.Fecha(nota))
            Janelas.Fecha(Janelas.Padrao(Of FrmPrincipalNFe)())
        End Try
    End Sub

    <Fact>
    Public Sub CustomerChosenInTheSearchBecomesTheInvoiceRecipient()
        Dim nome = "CLIENTE " & Janelas.Marca()
        Janelas.Consulta("INSERT INTO TAB_CLIENTE (NomeCliente, CGCCliente, JuridicaCliente, FisicaCliente, CidadeCliente, EstadoCliente) VALUES (@p0, '11222333000181', 1, 0, 'BELEM', 'PA')", nome)
        Janelas.Consulta("INSERT INTO Emitente_NFe (CnpjEmitente, NomeEmitente, UFEmitente, RegimeContabilCRTEmitente, IdCertEmitente) VALUES ('44555666000177', @p0, 'PA', '3', '')", "EMPRESA " & nome)
        Dim emitente = CInt(Janelas.Consulta("SELECT ControleEmitente FROM Emitente_NFe WHERE NomeEmitente = @p0", "EMPRESA " & nome))
        ' The header's recipient starts as "ANTIGO", so the name asserted below can only have come
        ' from the pick.
        Janelas.Consulta("INSERT INTO Cabecalho_NFe (NumeroNFeCab, ControleEmitNFeCab, NomeDestNFeCab, ModFreteTranspNFeCab, TipoAmbienteNFeCab, PendenteNFeCab, AutorizadaNFeCab) VALUES (1, @p0, 'ANTIGO', '9 - Sem Frete.', '2 - HOMOLOGAÇÃO', 1, 0)", emitente)
        Dim ajustes = Global.BraveRio.My.MySettings.Default
        Dim anterior = ajustes.EmitenteUltimo
        ajustes.EmitenteUltimo = emitente
        ' The customer search from the invoice is tried with IntegrarNFeSistema on; Finally turns
        ' it back off.
        ajustes.IntegrarNFeSistema = True
        Dim nota = Janelas.Padrao(Of FrmNotaFiscal)()
        Try
            Janelas.Respondendo(DialogResult.OK, Sub() nota.Show())
            Janelas.Durante(Of FrmConsultaClientes)(DialogResult.OK,
                Sub(busca)
                    busca.TextBoxPesquisa.Text = nome.Substring(8)
                    Janelas.Tecla(busca.TAB_CLIENTEDataGridView, Keys.Return)
                End Sub,
                Sub()
                    Janelas.NaFrente(nota.BtnLocalizarDest)
                    nota.BtnLocalizarDest.PerformClick()
                End Sub)
            ' Both the name and the CNPJ must reach the invoice header's recipient boxes.
            Assert.Equal(nome, nota.NomeDestNFeCabTextBox.Text)
            Assert.Equal("11222333000181", nota.CNPJDestNFeCabMaskedTextBox.Text)
        Finally
            ajustes.EmitenteUltimo = anterior
            ajustes.IntegrarNFeSistema = False
            Janelas.Respondendo(DialogResult.No, Sub() Janelas.Fecha(nota))
            Janelas.Fecha(Janelas.Padrao(Of FrmPrincipalNFe)())
        End Try
    End Sub

End Class
