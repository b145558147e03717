Imports System.Windows.Forms
Imports BraveRio

' Issue 10: the registers and their searches, driven as the user does, against the database.
<Collection("DadosNFe")>
Public Class CadastrosTests

    Public Sub New()
        Call New SQLServer2014().criarTabelaeCampos()
    End Sub

    <Fact>
    Public Sub CustomerSavedInItsRegisterIsFoundByName()
        Dim nome = "CLIENTE " & Janelas.Marca()
        Dim clientes = Janelas.Padrao(Of FrmClientes)()
        clientes.Show()
        Janelas.Respondendo(DialogResult.Yes, Sub() clientes.BtnNovo.PerformClick())
        Janelas.Digita(clientes.NomeCadDestTextBox, nome)
        Janelas.Digita(clientes.CNPJCadDestMaskedTextBox, "11222333000181")
        clientes.BtnGravar.PerformClick()
        Assert.Equal(1, CInt(Janelas.Consulta("SELECT COUNT(*) FROM TAB_CLIENTE WHERE NomeCliente = @p0 AND CGCCliente = '11222333000181'", nome)))

        ' Another record is current; Localizar finds the customer by name and Enter brings it back.
        Janelas.Respondendo(DialogResult.Yes, Sub() clientes.BtnNovo.PerformClick())
        Dim linhas = 0
        Janelas.Durante(Of FrmConsultaClientes)(DialogResult.OK,
            Sub(busca)
                Janelas.Digita(busca.TextBoxPesquisa, nome)
                linhas = busca.TAB_CLIENTEDataGridView.Rows.Count
                Janelas.Tecla(busca.TAB_CLIENTEDataGridView, Keys.Return)
            End Sub,
            Sub() clientes.BtnLocalizar.PerformClick())
        Assert.Equal(1, linhas)
        Assert.Equal(nome, clientes.NomeCadDestTextBox.Text)
        clientes.Close()
    End Sub

    <Fact>
    Public Sub CatalogueProductIsFoundByNameAndSelectedInItsRegister()
        Dim nome = "PRODUTO " & Janelas.Marca()
        Dim cadastro = Janelas.Padrao(Of FrmCadastroProdutos)()
        cadastro.Show()
        cadastro.BtnNovo.PerformClick()
        Janelas.Digita(cadastro.NomeProdutoCadItensNFeTextBox, nome)
        Janelas.Respondendo(DialogResult.OK, Sub() cadastro.BtnGravar.PerformClick())
        Assert.Equal(1, CInt(Janelas.Consulta("SELECT COUNT(*) FROM CadastroItens_NFe WHERE NomeProdutoCadItensNFe = @p0", nome)))

        cadastro.CadastroItensNFeBindingSource.MoveFirst()
        Dim linhas = 0
        Janelas.Durante(Of FrmConsultaProdutos)(DialogResult.OK,
            Sub(busca)
                busca.TextBoxPesquisa.Text = nome.Substring(8)
                linhas = busca.CadastroItens_NFeDataGridView.Rows.Count
                Janelas.Tecla(busca.CadastroItens_NFeDataGridView, Keys.Return)
            End Sub,
            Sub() cadastro.BtnLocalizar.PerformClick())
        Assert.Equal(1, linhas)
        Assert.Equal(nome, cadastro.NomeProdutoCadItensNFeTextBox.Text)
        cadastro.Close()
    End Sub

    <Fact>
    Public Sub StockProductIsFoundByNameAndSelectedInItsRegister()
        Dim nome = "ESTOQUE " & Janelas.Marca()
        Dim cadastro = Janelas.Padrao(Of FrmCadProdutos)()
        cadastro.Show()
        cadastro.BtnNovo.PerformClick()
        Janelas.Digita(cadastro.NomeProdutoCadItensNFeTextBox, nome)
        Janelas.Respondendo(DialogResult.Yes, Sub() cadastro.BtnGravar.PerformClick())
        Assert.Equal(1, CInt(Janelas.Consulta("SELECT COUNT(*) FROM TAB_ESTOQUE WHERE ProdutoEstoque = @p0", nome)))

        cadastro.TABESTOQUEBindingSource.MoveFirst()
        Dim linhas = 0
        Janelas.Durante(Of FrmConsultaProdutosLORVETRA)(DialogResult.OK,
            Sub(busca)
                busca.TextBoxPesquisa.Text = nome.Substring(8)
                linhas = busca.TAB_ESTOQUEDataGridView.Rows.Count
                Janelas.Tecla(busca.TAB_ESTOQUEDataGridView, Keys.Return)
            End Sub,
            Sub() cadastro.BtnLocalizar.PerformClick())
        Assert.Equal(1, linhas)
        Assert.Equal(nome, cadastro.NomeProdutoCadItensNFeTextBox.Text)
        cadastro.Close()
    End Sub

End Class
