Imports System.Windows.Forms
Imports BraveRio

' The tools the invoice window opens (ERP sales, the NCM lookup, the IBGE table) and the customer
' register's Receita Federal lookup, driven as the user does.
<Collection("DadosNFe sozinho")>
Public Class FerramentasNotaTests
    Inherits TesteEmPortugues

    Private ReadOnly anterior As Integer = Global.BraveRio.My.MySettings.Default.EmitenteUltimo
    Private nota As FrmNotaFiscal

    Public Overrides Sub Dispose()
        Global.BraveRio.My.MySettings.Default.EmitenteUltimo = anterior
        If nota IsNot Nothing Then
            Janelas.Respondendo(DialogResult.No, Sub() Janelas.Fecha(nota))
            Janelas.Fecha(Janelas.Padrao(Of FrmPrincipalNFe)())
        End If
        Call New SQLServer2014().criarTabelaeCampos()
        MyBase.Dispose()
    End Sub

    ' The invoice window open on a new invoice of a new emitter (CNPJ given), as the user leaves it; with a
    ' value, on its one item of that value.
    Private Function AbreNota(cnpj As String, id As String, total As String, Optional item As Decimal = 0) As FrmNotaFiscal
        Dim nome = "EMPRESA " & Janelas.Marca()
        Janelas.Consulta("INSERT INTO Emitente_NFe (CnpjEmitente, NomeEmitente, UFEmitente, RegimeContabilCRTEmitente, IdCertEmitente) VALUES (@p0, @p1, 'PA', '3', '')", cnpj, nome)
        Dim emitente = CInt(Janelas.Consulta("SELECT ControleEmitente FROM Emitente_NFe WHERE NomeEmitente = @p0", nome))
        Janelas.Consulta("INSERT INTO Cabecalho_NFe (NumeroNFeCab, IdNFeCab, ControleEmitNFeCab, NomeDestNFeCab, ModFreteTranspNFeCab, TipoAmbienteNFeCab, PendenteNFeCab, AutorizadaNFeCab, vNotaFiscalNFeCab) VALUES (1, @p0, @p1, 'CLIENTE', '9 - Sem Frete.', '2 - HOMOLOGAÇÃO', 1, 0, @p2)", id, emitente, total)
        If item > 0 Then Janelas.Consulta("INSERT INTO Itens_NFe (ControleNFeCabItensNFe, nItemNFe, vProdutosItensNFe) SELECT ControleNFeCab, 1, @p1 FROM Cabecalho_NFe WHERE IdNFeCab = @p0", id, item)
        Global.BraveRio.My.MySettings.Default.EmitenteUltimo = emitente
        nota = Janelas.Padrao(Of FrmNotaFiscal)()
        Janelas.Respondendo(DialogResult.OK, Sub() nota.Show())
        Return nota
    End Function

    ' Each sale chosen shows its items.
    <Fact>
    Public Sub ErpSalesListShowsTheSalesAndTheirItems()
        Dim clientes = {"CLIENTE A" & Janelas.Marca(), "CLIENTE B" & Janelas.Marca()}
        For Each cliente In clientes
            Janelas.Consulta("INSERT INTO TAB_VENDA (NomeCliVenda, ItemVenda) VALUES (@p0, 1)", cliente)
            Janelas.Consulta("INSERT INTO TAB_VENDA_PRODUTOS (PedidoVendaProduto, ProdutoProd, QuantidadeProd) VALUES ((SELECT MAX(PedidoVenda) FROM TAB_VENDA), @p0, 1)", cliente)
        Next
        AbreNota("44555666000177", "NFe2", "10")
        Dim itens As New List(Of Object)
        Janelas.Durante(Of FrmConsultaVendasRM)(DialogResult.OK,
            Sub(vendas)
                For Each cliente In clientes
                    vendas.TAB_VENDABindingSource.Position = vendas.TAB_VENDABindingSource.Find("NomeCliVenda", cliente)
                    itens.Add(vendas.TAB_VENDA_PRODUTOSDataGridView.Rows(0).Cells(vendas.DataGridViewTextBoxColumn41.Index).Value)
                Next
                ' Its Sair (Close) ends the dialog; a Close that Mono refuses raises no FormClosed.
                Dim fechou = False
                AddHandler vendas.FormClosed, Sub() fechou = True
                vendas.Button2.PerformClick()
                Assert.True(fechou, "FrmConsultaVendasRM refused to close")
            End Sub,
            Sub()
                Janelas.NaFrente(nota.ButtonBuscarVendas)
                nota.ButtonBuscarVendas.PerformClick()
            End Sub)
        Assert.Equal(clientes, itens)
    End Sub

    ' Two NCMs without Ex, as most are. A search by description shows one; the other's code, typed next,
    ' matches no description, so the window searches by code, and Enter on the grid puts that code on the item.
    <Fact>
    Public Sub NcmFoundByCodeAfterADescriptionSearchGoesOnTheItem()
        Dim marca = Janelas.Marca()
        Janelas.Consulta("INSERT INTO IBPTAX_NFe (Codigo, Tipo, Descricao, NacionalFederal, ImportadosFederal, Estadual, Municipal) VALUES (87654321, 0, @p0, 13.45, 15.45, 18, 0), (87654322, 0, @p1, 13.45, 15.45, 18, 0)", "NCM A" & marca, "NCM B" & marca)
        AbreNota("44555666000177", "NFe1", "10")
        nota.NCMItensNFeTextBox.Text = ""
        Dim fechou = False
        Janelas.Durante(Of FrmNCM)(DialogResult.OK,
            Sub(busca)
                busca.TextBox1.Text = "NCM B" & marca
                busca.TextBox1.Text = "87654321"
                Janelas.Tecla(busca.IBPTAX_NFeDataGridView, Keys.Return)
                ' A close refused would leave ShowDialog waiting: it fails the test instead.
                fechou = Not busca.Visible
                If Not fechou Then busca.DialogResult = DialogResult.Cancel
            End Sub,
            Sub() Janelas.Tecla(nota.NCMItensNFeTextBox, Keys.Enter))
        Assert.True(fechou)
        Assert.Equal("87654321", nota.NCMItensNFeTextBox.Text)
    End Sub

    ' Leaving the NCM box after the pick gives the item the taxes of that NCM's rates, here the
    ' state's 18% (the last rate the settings count) of 593,67.
    <Fact>
    Public Sub NcmPickedGivesTheItemItsTaxesOnLeavingTheBox()
        Dim marca = Janelas.Marca()
        Janelas.Consulta("INSERT INTO IBPTAX_NFe (Codigo, Tipo, Descricao, NacionalFederal, ImportadosFederal, Estadual, Municipal) VALUES (61091000, 0, @p0, 13.45, 15.45, 18, 0)", "CAMISETAS " & marca)
        AbreNota("44555666000177", "NFe" & marca, "593,67", 593.67D)
        nota.CheckBoxGeraTributo.Checked = True
        nota.NCMItensNFeTextBox.Focus()
        Janelas.Durante(Of FrmNCM)(DialogResult.OK,
            Sub(busca)
                busca.TextBox1.Text = "CAMISETAS " & marca
                Janelas.Tecla(busca.IBPTAX_NFeDataGridView, Keys.Return)
            End Sub,
            Sub() Janelas.Tecla(nota.NCMItensNFeTextBox, Keys.Enter))
        nota.VTotalTribItensNFeTextBox.Focus()
        Assert.Equal(106.86D, CDec(CType(nota.Itens_NFeBindingSource.Current, Data.DataRowView)("vTotalTribItensNFe")))
    End Sub

    <Fact>
    Public Sub ExcluirTabelaIbgeDropsTheCityTable()
        AbreNota("44555666000177", "NFe3", "10")
        Janelas.NaFrente(nota.Button3)
        nota.Button3.PerformClick()
        Assert.Throws(Of Data.SqlClient.SqlException)(Function() Janelas.Consulta("SELECT COUNT(*) FROM Cad_Cidade_IBGE"))
    End Sub

    <Fact>
    Public Sub ReceitaLookupSavesTheCustomerAndOpensForTyping()
        Dim nome = "CLIENTE " & Janelas.Marca()
        Dim clientes = Janelas.Padrao(Of FrmClientes)()
        clientes.Show()
        Janelas.Respondendo(DialogResult.Yes, Sub() clientes.BtnNovo.PerformClick())
        Janelas.Digita(clientes.NomeCadDestTextBox, nome)
        Janelas.Digita(clientes.CNPJCadDestMaskedTextBox, "11222333000181")
        Dim editavel = False
        Janelas.Durante(Of ConsultaCNPJ.frmConsultaCNPJ)(DialogResult.OK,
            Sub(consulta)
                ' The stand-in's fields are its own (Friend): reached by name, as they show.
                Dim razao = CType(consulta.Controls("TextBoxRazaoSocial"), TextBox)
                consulta.Controls("MaskedTextBoxCNPJ").Text = "11222333000181"
                CType(consulta.Controls("ButtonConsultar"), Button).PerformClick()
                editavel = Not razao.ReadOnly
                razao.Text = nome
                CType(consulta.Controls("ButtonFechar"), Button).PerformClick()
            End Sub,
            Sub() clientes.ButtonPesquisa.PerformClick())
        Assert.True(editavel)
        Assert.Equal(1, CInt(Janelas.Consulta("SELECT COUNT(*) FROM TAB_CLIENTE WHERE NomeCliente = @p0 AND CGCCliente = '11222333000181'", nome)))
        Janelas.Fecha(clientes)
    End Sub

End Class
