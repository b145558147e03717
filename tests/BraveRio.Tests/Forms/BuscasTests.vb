Imports System.Windows.Forms
Imports BraveRio

' Issue 10: the search windows find a record by name and bring it back into its register.
<Collection("DadosNFe")>
Public Class BuscasTests
    Implements IDisposable

    Private ReadOnly cultura As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        Call New SQLServer2014().criarTabelaeCampos()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Threading.Thread.CurrentThread.CurrentCulture = cultura
    End Sub

    <Fact>
    Public Sub CustomerSearchBringsTheCustomerBackToItsRegister()
        Dim nome = "CLIENTE " & Janelas.Marca()
        Dim clientes = Janelas.Padrao(Of FrmClientes)()
        clientes.Show()
        Janelas.Respondendo(DialogResult.Yes, Sub() clientes.BtnNovo.PerformClick())
        Janelas.Digita(clientes.NomeCadDestTextBox, nome)
        Janelas.Digita(clientes.CNPJCadDestMaskedTextBox, "11222333000181")
        clientes.BtnGravar.PerformClick()

        ' Opened again on the first record, Localizar finds the customer by name and Enter brings it back.
        Janelas.Fecha(clientes)
        clientes = Janelas.Padrao(Of FrmClientes)()
        clientes.Show()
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
        Janelas.Fecha(clientes)
    End Sub

    <Fact>
    Public Sub CatalogueProductSearchSelectsTheProductInItsRegister()
        Dim nome = "PRODUTO " & Janelas.Marca()
        Dim cadastro = Janelas.Padrao(Of FrmCadastroProdutos)()
        cadastro.Show()
        cadastro.BtnNovo.PerformClick()
        Janelas.Digita(cadastro.NomeProdutoCadItensNFeTextBox, nome)
        Janelas.Respondendo(DialogResult.OK, Sub() cadastro.BtnGravar.PerformClick())

        Janelas.Fecha(cadastro)
        cadastro = Janelas.Padrao(Of FrmCadastroProdutos)()
        cadastro.Show()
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
        Janelas.Fecha(cadastro)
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
        cadastro = Janelas.Padrao(Of FrmCadProdutos)()
        cadastro.Show()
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
        Janelas.Fecha(cadastro)
    End Sub

End Class
