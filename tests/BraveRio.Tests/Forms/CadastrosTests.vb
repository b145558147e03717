Imports System.Windows.Forms
Imports BraveRio

' Issue 10: the registers and the tables tool, driven as the user does, against the database.
<Collection("DadosNFe")>
Public Class CadastrosTests
    Implements IDisposable

    ' The program runs on Brazilian machines: its code writes decimals with a comma.
    Private ReadOnly cultura As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        Call New SQLServer2014().criarTabelaeCampos()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Threading.Thread.CurrentThread.CurrentCulture = cultura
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
        Assert.Equal(1, CInt(Janelas.Consulta("SELECT COUNT(*) FROM TAB_CLIENTE WHERE NomeCliente = @p0 AND CGCCliente = '11222333000181' AND CidadeCliente = 'TAILANDIA'", nome)))

        clientes.TextBox1.Text = nome.Substring(8)
        clientes.Button1.PerformClick()
        Assert.Equal(1, clientes.DadosNFeDataSet.TAB_CLIENTE.Count)
        Assert.Equal(nome, clientes.NomeCadDestTextBox.Text)
        clientes.Close()
    End Sub

    <Fact>
    Public Sub CatalogueProductSavedWithItsNextCodeAndEan()
        Dim nome = "PRODUTO " & Janelas.Marca()
        Dim cadastro = Janelas.Padrao(Of FrmCadastroProdutos)()
        cadastro.Show()
        Dim codigo = Val(cadastro.ControleCadItensNFeTextBox.Text) + 1
        cadastro.BtnNovo.PerformClick()
        Janelas.Digita(cadastro.NomeProdutoCadItensNFeTextBox, nome)
        Janelas.Respondendo(DialogResult.OK, Sub() cadastro.BtnGravar.PerformClick())
        Assert.Equal(String.Format("{0:7890000000000}", CInt(codigo)), Janelas.Consulta("SELECT cEANCadItensNFe FROM CadastroItens_NFe WHERE NomeProdutoCadItensNFe = @p0 AND cProdutoCadItensNFe = @p1", nome, CStr(codigo)))
        cadastro.Close()
    End Sub

    <Fact>
    Public Sub StockProductSavedForTheCurrentCompany()
        Dim nome = "ESTOQUE " & Janelas.Marca()
        Dim cadastro = Janelas.Padrao(Of FrmCadProdutos)()
        cadastro.Show()
        cadastro.BtnNovo.PerformClick()
        Janelas.Digita(cadastro.NomeProdutoCadItensNFeTextBox, nome)
        Janelas.Respondendo(DialogResult.Yes, Sub() cadastro.BtnGravar.PerformClick())
        Assert.Equal("500", Janelas.Consulta("SELECT SituacaoTrbEstoque FROM TAB_ESTOQUE WHERE ProdutoEstoque = @p0", nome))
        cadastro.Close()
    End Sub

    <Fact>
    Public Sub AtualizaCamposCreatesAMissingTable()
        Dim tabelas = Janelas.Padrao(Of TabCriadorAlteracaoDeTabelas)()
        tabelas.Show()
        Janelas.Consulta("DROP TABLE TAB_VENDEDOR")
        Janelas.Respondendo(DialogResult.OK, Sub() tabelas.Button1.PerformClick())
        Assert.Equal(0, CInt(Janelas.Consulta("SELECT COUNT(*) FROM TAB_VENDEDOR WHERE NomeVendedor = @p0", Janelas.Marca())))
        tabelas.Close()
    End Sub

End Class
