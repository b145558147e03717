Imports System.Windows.Forms
Imports BraveRio

' The registers and the tables tool, driven as the user does, against the database.
<Collection("DadosNFe")>
Public Class CadastrosTests
    Inherits TesteEmPortugues

    <Fact>
    Public Sub CustomerSavedInItsRegisterIsFoundByName()
        ' The unique name lets the COUNT queries below match only this test's rows.
        Dim nome = "CLIENTE " & Janelas.Marca()
        Dim clientes = Janelas.Padrao(Of FrmClientes)()
        clientes.Show()
        Janelas.Respondendo(DialogResult.Yes, Sub() clientes.BtnNovo.PerformClick())
        Janelas.Digita(clientes.NomeCadDestTextBox, nome)
        Janelas.Digita(clientes.CNPJCadDestMaskedTextBox, "11222333000181")
        clientes.BtnGravar.PerformClick()
        ' The test never types a city, yet the saved row must carry CidadeCliente 'TAILANDIA'.
        Assert.Equal(1, CInt(Janelas.Consulta("SELECT COUNT(*) FROM TAB_CLIENTE WHERE NomeCliente = @p0 AND CGCCliente = '11222333000181' AND CidadeCliente = 'TAILANDIA'", nome)))

        ' Substring(8) leaves only the mark after "CLIENTE ", which the search matches.
        clientes.TextBox1.Text = nome.Substring(8)
        clientes.Button1.PerformClick()
        ' Only the one saved customer is loaded by the search.
        Assert.Equal(1, clientes.DadosNFeDataSet.TAB_CLIENTE.Count)
        Assert.Equal(nome, clientes.NomeCadDestTextBox.Text)

        ' Excluir deletes the customer shown; the other one the search loaded stays as it was saved.
        Janelas.Consulta("INSERT INTO TAB_CLIENTE (NomeCliente, CGCCliente, CpfCliente, IdEmpresaCliente) VALUES (@p0, '44555666000177', '12345678909', 99)", nome & " B")
        ' The same search text now also matches "nome B", so the search loads both rows before
        ' Excluir.
        clientes.Button1.PerformClick()
        ' Excluir's confirmation is answered Yes.
        Janelas.Respondendo(DialogResult.Yes, Sub() clientes.BtnExcluir.PerformClick())
        Assert.Equal(0, CInt(Janelas.Consulta("SELECT COUNT(*) FROM TAB_CLIENTE WHERE NomeCliente = @p0", nome)))
        ' The B row must keep its CPF and company id: deleting one customer must not alter the
        ' other.
        Assert.Equal(1, CInt(Janelas.Consulta("SELECT COUNT(*) FROM TAB_CLIENTE WHERE NomeCliente = @p0 AND CpfCliente = '12345678909' AND IdEmpresaCliente = 99", nome & " B")))
        clientes.BtnSair.PerformClick()
        ' Sair disposes the register rather than only hiding it.
        Assert.True(clientes.IsDisposed)
    End Sub

    <Fact>
    Public Sub CityPickedFromTheIbgeListGoesToTheCustomer()
        Dim cidade = "CIDADE " & Janelas.Marca()
        ' A unique city name under code "1599999" gives a row only this test matches; it is
        ' deleted at the end.
        Janelas.Consulta("INSERT INTO Cad_Cidade_IBGE (Codigo, cEstado, Estado, cCidade, Cidade) VALUES ('1599999', '15', 'PA', '99999', @p0)", cidade)
        Dim clientes = Janelas.Padrao(Of FrmClientes)()
        clientes.Show()
        Janelas.Respondendo(DialogResult.Yes, Sub() clientes.BtnNovo.PerformClick())
        Janelas.Durante(Of CidadesIBGE)(DialogResult.OK,
            Sub(lista)
                ' Substring(7) drops "CIDADE " (six letters and the space).
                lista.TextBox1.Text = cidade.Substring(7)
                lista.Button1.PerformClick()
            End Sub,
            Sub() clientes.Button2.PerformClick())
        Assert.Equal(cidade, clientes.MunicipioCadDestTextBox.Text)
        ' The IBGE code comes back with the name, taken from the picked row.
        Assert.Equal("1599999", clientes.CodMunCadDestTextBox.Text)
        ' Enter in the list's grid takes the highlighted city the same way.
        clientes.MunicipioCadDestTextBox.Text = ""
        clientes.CodMunCadDestTextBox.Text = ""
        Janelas.Durante(Of CidadesIBGE)(DialogResult.OK,
            Sub(lista)
                lista.TextBox1.Text = cidade.Substring(7)
                Janelas.Tecla(lista.Cad_Cidade_IBGEDataGridView, Keys.Enter)
            End Sub,
            Sub() clientes.Button2.PerformClick())
        Assert.Equal(cidade, clientes.MunicipioCadDestTextBox.Text)
        Assert.Equal("1599999", clientes.CodMunCadDestTextBox.Text)
        clientes.BtnSair.PerformClick()
        Assert.True(clientes.IsDisposed)
        ' Removes the test's city so the IBGE table is left with its earlier rows.
        Janelas.Consulta("DELETE FROM Cad_Cidade_IBGE WHERE Cidade = @p0", cidade)
    End Sub

    <Fact>
    Public Sub CatalogueProductSavedWithItsNextCodeAndEan()
        Dim nome = "PRODUTO " & Janelas.Marca()
        Dim cadastro = Janelas.Padrao(Of FrmCadastroProdutos)()
        cadastro.Show()
        ' The expected code is the control number shown before Novo plus one: a register showing
        ' 41 expects 42.
        Dim codigo = Val(cadastro.ControleCadItensNFeTextBox.Text) + 1
        cadastro.BtnNovo.PerformClick()
        Janelas.Digita(cadastro.NomeProdutoCadItensNFeTextBox, nome)
        Janelas.Respondendo(DialogResult.OK, Sub() cadastro.BtnGravar.PerformClick())
        ' In the custom format the zeros are digit placeholders and 789 is literal, so code 42
        ' gives the EAN 7890000000042.
        Assert.Equal(String.Format("{0:7890000000000}", CInt(codigo)), Janelas.Consulta("SELECT cEANCadItensNFe FROM CadastroItens_NFe WHERE NomeProdutoCadItensNFe = @p0 AND cProdutoCadItensNFe = @p1", nome, CStr(codigo)))
        ' The next Novo follows the number the saved product was given.
        cadastro.BtnNovo.PerformClick()
        ' The next Novo proposes the saved row's ControleCadItensNFe plus one, read back from the
        ' table.
        Assert.Equal(CStr(CInt(Janelas.Consulta("SELECT ControleCadItensNFe FROM CadastroItens_NFe WHERE NomeProdutoCadItensNFe = @p0", nome)) + 1), cadastro.CProdutoCadItensNFeTextBox.Text)
        cadastro.BtnSair.PerformClick()
        Assert.True(cadastro.IsDisposed)
    End Sub

    <Fact>
    Public Sub StockProductSavedWithItsDefaults()
        Dim nome = "ESTOQUE " & Janelas.Marca()
        ' With products already saved, Novo numbers on from the highest one, not from the first row the window shows.
        Janelas.Consulta("INSERT INTO TAB_ESTOQUE (ProdutoEstoque) VALUES (@p0)", nome & " A")
        Janelas.Consulta("INSERT INTO TAB_ESTOQUE (ProdutoEstoque) VALUES (@p0)", nome & " B")
        Dim cadastro = Janelas.Padrao(Of FrmCadProdutos)()
        cadastro.Show()
        cadastro.BtnNovo.PerformClick()
        ' Novo must propose the highest ControleEstoque plus one: with rows up to 8 saved, it
        ' shows 9.
        Assert.Equal(CStr(CInt(Janelas.Consulta("SELECT MAX(ControleEstoque) FROM TAB_ESTOQUE")) + 1), cadastro.CProdutoCadItensNFeTextBox.Text)
        Janelas.Digita(cadastro.NomeProdutoCadItensNFeTextBox, nome)
        Janelas.Respondendo(DialogResult.Yes, Sub() cadastro.BtnGravar.PerformClick())
        ' The NCM, never typed, is saved as eight zeros.
        Assert.Equal("00000000", Janelas.Consulta("SELECT NCMSHEstoque FROM TAB_ESTOQUE WHERE ProdutoEstoque = @p0", nome))
        cadastro.BtnSair.PerformClick()
        Assert.True(cadastro.IsDisposed)
    End Sub

    <Fact>
    Public Sub RecipientSavedInItsRegister()
        Dim nome = "DESTINATARIO " & Janelas.Marca()
        Dim destinatarios = Janelas.Padrao(Of FrmDestinatarios)()
        destinatarios.Show()
        Janelas.Respondendo(DialogResult.Yes, Sub() destinatarios.BtnNovo.PerformClick())
        Janelas.Digita(destinatarios.NomeCadDestTextBox, nome)
        Janelas.Digita(destinatarios.CNPJCadDestMaskedTextBox, "11222333000181")
        Janelas.Respondendo(DialogResult.OK, Sub() destinatarios.BtnGravar.PerformClick())
        Assert.Equal(1, CInt(Janelas.Consulta("SELECT COUNT(*) FROM Destinatario_NFe WHERE NomeCadDest = @p0 AND CNPJCadDest = '11222333000181'", nome)))
        ' The control box must show the key the table holds for the new row, so the form reflects
        ' the saved record.
        Assert.Equal(CStr(Janelas.Consulta("SELECT ControleCadDest FROM Destinatario_NFe WHERE NomeCadDest = @p0", nome)), destinatarios.ControleCadDestTextBox.Text)
        Janelas.Fecha(destinatarios)
    End Sub

    <Fact>
    Public Sub CarrierSavedInItsRegister()
        Dim nome = "TRANSPORTADORA " & Janelas.Marca()
        Dim transportadoras = Janelas.Padrao(Of FrmTransportadora)()
        transportadoras.Show()
        Janelas.Respondendo(DialogResult.Yes, Sub() transportadoras.BtnNovo.PerformClick())
        Janelas.Digita(transportadoras.NomeCadTranspTextBox, nome)
        Janelas.Respondendo(DialogResult.OK, Sub() transportadoras.BtnGravar.PerformClick())
        Assert.Equal(1, CInt(Janelas.Consulta("SELECT COUNT(*) FROM Transportadora_NFe WHERE NomeCadTransp = @p0", nome)))
        ' As with recipients, the control box must match the saved carrier's key.
        Assert.Equal(CStr(Janelas.Consulta("SELECT ControleCadTransp FROM Transportadora_NFe WHERE NomeCadTransp = @p0", nome)), transportadoras.ControleCadTranspTextBox.Text)
        transportadoras.BtnSair.PerformClick()
        Assert.True(transportadoras.IsDisposed)
    End Sub

    <Fact>
    Public Sub IbgeTableDashesBecomeGoAndAreSaved()
        Dim cidade = "CIDADE " & Janelas.Marca()
        ' State "--" and a name ending in "--" are what the tool rewrites.
        Janelas.Consulta("INSERT INTO Cad_Cidade_IBGE (Codigo, cEstado, Estado, cCidade, Cidade) VALUES ('5299999', '52', '--', '99999', @p0)", cidade & "--")
        Dim lista = Janelas.Padrao(Of CidadesIBGE)()
        lista.Show()
        lista.TextBox1.Text = cidade
        ' ToolStripButton1 does the rewrite on the loaded rows; the save button below writes them
        ' back.
        lista.ToolStripButton1.PerformClick()
        lista.Cad_Cidade_IBGEBindingNavigatorSaveItem.PerformClick()
        Janelas.Fecha(lista)
        ' Finding the name now ending in "GO" shows both the rewrite and the save reached the
        ' database.
        Assert.Equal(1, CInt(Janelas.Consulta("SELECT COUNT(*) FROM Cad_Cidade_IBGE WHERE Cidade = @p0", cidade & "GO")))
        ' Removed by its code, since its name has changed.
        Janelas.Consulta("DELETE FROM Cad_Cidade_IBGE WHERE Codigo = '5299999'")
    End Sub

End Class
