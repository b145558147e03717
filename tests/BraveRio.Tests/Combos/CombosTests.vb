Imports System.Windows.Forms
Imports BraveRio

' List boxes of the registers under Mono. A new record after one that holds the same
' list item must get it too (Mono raised no change, and the column stayed empty).
<Collection("DadosNFe")>
Public Class CombosTests
    Inherits TesteEmPortugues

    <Fact>
    Public Sub SecondCarrierInARowKeepsTheUfPickedFromTheList()
        Dim transportadoras = Janelas.Padrao(Of FrmTransportadora)()
        transportadoras.Show()
        Dim nome As String = Nothing
        ' Two records are saved in a row, and only the last name is queried afterwards. The check
        ' therefore falls on the second record, the one that follows a record holding the same
        ' list item.
        For i = 1 To 2
            nome = "TRANSPORTADORA " & Janelas.Marca()
            Janelas.Respondendo(DialogResult.Yes, Sub() transportadoras.BtnNovo.PerformClick())
            Janelas.Digita(transportadoras.NomeCadTranspTextBox, nome)
            ' The UF is picked through SelectedIndex, as a choice from the list would be.
            ' FindStringExact gives -1 when "PA" is not among the items, and SelectedIndex -1
            ' clears the choice instead of picking one.
            transportadoras.UFCadTranspComboBox.SelectedIndex = transportadoras.UFCadTranspComboBox.FindStringExact("PA")
            Janelas.Respondendo(DialogResult.OK, Sub() transportadoras.BtnGravar.PerformClick())
        Next
        ' After the loop, nome holds the second round's name, so this reads the carrier saved
        ' straight after one with the same UF.
        Assert.Equal("PA", Janelas.Consulta("SELECT UFCadTransp FROM Transportadora_NFe WHERE NomeCadTransp = @p0", nome))
        Janelas.Fecha(transportadoras)
    End Sub

    <Fact>
    Public Sub SecondCatalogueProductInARowKeepsItsUnits()
        Dim cadastro = Janelas.Padrao(Of FrmCadastroProdutos)()
        cadastro.Show()
        Dim nome As String = Nothing
        ' Nothing in the loop sets the units, so the query below sees what the form itself fills
        ' in for a record started with BtnNovo.
        For i = 1 To 2
            nome = "PRODUTO " & Janelas.Marca()
            cadastro.BtnNovo.PerformClick()
            Janelas.Digita(cadastro.NomeProdutoCadItensNFeTextBox, nome)
            Janelas.Respondendo(DialogResult.OK, Sub() cadastro.BtnGravar.PerformClick())
        Next
        ' The SQL joins both unit columns with a space, so "UN UN" needs both the commercial unit
        ' and the taxable unit to be UN.
        Assert.Equal("UN UN", Janelas.Consulta("SELECT uComercializacaoCadItensNFe + ' ' + uTributacaoCadItensNFe FROM CadastroItens_NFe WHERE NomeProdutoCadItensNFe = @p0", nome))
        Janelas.Fecha(cadastro)
    End Sub

    <Fact>
    Public Sub SecondStockProductInARowKeepsItsUnit()
        Dim cadastro = Janelas.Padrao(Of FrmCadProdutos)()
        cadastro.Show()
        Dim nome As String = Nothing
        For i = 1 To 2
            nome = "ESTOQUE " & Janelas.Marca()
            cadastro.BtnNovo.PerformClick()
            Janelas.Digita(cadastro.NomeProdutoCadItensNFeTextBox, nome)
            ' This window's save is answered with Yes, while the catalogue window above is
            ' answered with OK.
            Janelas.Respondendo(DialogResult.Yes, Sub() cadastro.BtnGravar.PerformClick())
        Next
        Assert.Equal("UN", Janelas.Consulta("SELECT UnidadeEstoque FROM TAB_ESTOQUE WHERE ProdutoEstoque = @p0", nome))
        Janelas.Fecha(cadastro)
    End Sub

    ' The voiding window: a second range voided keeps the first one's row (Mono's AddNew left the
    ' window on the earlier voiding, which the new one overwrote).
    <Fact>
    Public Sub SecondVoidingWithTheModelPickedFromTheListKeepsTheFirst()
        JanelasSefaz.Preparar()
        Dim inicios As New List(Of Integer)
        For i = 1 To 2
            ' Each round takes its own number from TesteSefaz.ProximoNumero and voids a one-number
            ' range, with the start and the end equal.
            inicios.Add(TesteSefaz.ProximoNumero())
            ' Each round opens a new window, and the Using block disposes it before the next round
            ' opens another.
            Using tela As New FrmInultilizar()
                tela.Show()
                tela.ModNFeInultComboBox.SelectedIndex = tela.ModNFeInultComboBox.FindStringExact("55")
                ' The rounds run i = 1 and 2, so inicios(i - 1) reads the number added in this
                ' same round from the 0-based list.
                tela.NumInicialInultComboBox.Text = inicios(i - 1).ToString()
                tela.NumFinalInultComboBox.Text = inicios(i - 1).ToString()
                tela.MotivoInultRichTextBox.Text = "Numeracao pulada por falha no sistema"
                FechaMensagens.Durante(Sub() tela.BtnOK.PerformClick())
            End Using
        Next
        ' Both numbers are checked, so the first voiding's row must still hold model 55 after the
        ' second one is saved.
        For Each inicio In inicios
            Assert.Equal(55, CInt(Janelas.Consulta("SELECT ModNFeInult FROM Inultilzacao_NFe WHERE NumInicialInult = @p0", inicio)))
        Next
    End Sub

End Class
