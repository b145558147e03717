Imports System.Windows.Forms
Imports BraveRio

' The company's name is stamped on each of its invoices.
<Collection("DadosNFe")>
Public Class NotasPorEmpresaTests

    <Fact>
    Public Sub CompanysNameIsStampedOnItsInvoices()
        Call New SQLServer2014().criarTabelaeCampos()
        Dim nome = "EMPRESA " & Janelas.Marca()
        Janelas.Consulta("INSERT INTO Emitente_NFe (CnpjEmitente, NomeEmitente) VALUES ('44555666000177', @p0)", nome)
        Dim emitente = CInt(Janelas.Consulta("SELECT ControleEmitente FROM Emitente_NFe WHERE NomeEmitente = @p0", nome))
        Janelas.Consulta("INSERT INTO Cabecalho_NFe (ControleEmitNFeCab, NomeEmitNFeCab) VALUES (@p0, 'ANTIGO')", emitente)
        Try
            Dim janela = Janelas.Padrao(Of FrmNotasPorEmpresa)()
            janela.Show()
            janela.Emitente_NFeBindingSource.Position = janela.Emitente_NFeBindingSource.Find("ControleEmitente", emitente)
            janela.Button1.PerformClick()
            Assert.Equal(nome, Janelas.Consulta("SELECT NomeEmitNFeCab FROM Cabecalho_NFe WHERE ControleEmitNFeCab = @p0", emitente))
            ' ARQUIVO > Sair closes the window.
            janela.SairToolStripMenuItem.PerformClick()
            Assert.True(janela.IsDisposed)
        Finally
            Janelas.Consulta("DELETE FROM Cabecalho_NFe WHERE ControleEmitNFeCab = @p0", emitente)
            Janelas.Consulta("DELETE FROM Emitente_NFe WHERE ControleEmitente = @p0", emitente)
        End Try
    End Sub

    ' The invoices grid shows the invoices of the company chosen; the items grid the chosen invoice's items.
    <Fact>
    Public Sub InvoicesGridShowsTheChosenCompanysInvoices()
        Call New SQLServer2014().criarTabelaeCampos()
        ' The companies' invoices, in the order they are chosen: from a later invoice to a company with fewer,
        ' then to one with none and from it to one with some. Each invoice has two items named after it.
        Dim notas = {2, 1, 0, 1}
        Dim nomes = notas.Select(Function(n, i) "EMPRESA " & i & Janelas.Marca()).ToArray()
        For i = 0 To nomes.Length - 1
            Janelas.Consulta("INSERT INTO Emitente_NFe (CnpjEmitente, NomeEmitente) VALUES ('44555666000177', @p0)", nomes(i))
            For numero = 1 To notas(i)
                Janelas.Consulta("INSERT INTO Cabecalho_NFe (ControleEmitNFeCab, NumeroNFeCab, NomeDestNFeCab) VALUES ((SELECT MAX(ControleEmitente) FROM Emitente_NFe), @p0, @p1)", numero, nomes(i))
                For Each item In {1, 2}
                    Janelas.Consulta("INSERT INTO Itens_NFe (ControleNFeCabItensNFe, nItemNFe, NomeProdutoItensNFe) VALUES ((SELECT MAX(ControleNFeCab) FROM Cabecalho_NFe), @p0, @p1)", item, nomes(i) & "/" & numero)
                Next
            Next
        Next
        Try
            Dim janela = Janelas.Padrao(Of FrmNotasPorEmpresa)()
            janela.Show()
            For i = 0 To nomes.Length - 1
                janela.Emitente_NFeBindingSource.Position = janela.Emitente_NFeBindingSource.Find("NomeEmitente", nomes(i))
                Assert.Equal(notas(i), janela.Cabecalho_NFeDataGridView.Rows.Count)
                ' Each invoice chosen in turn, as a click on its row does; the last one stays chosen for the next company.
                For Each linha As DataGridViewRow In janela.Cabecalho_NFeDataGridView.Rows
                    janela.Cabecalho_NFeDataGridView.CurrentCell = linha.Cells(janela.DataGridViewTextBoxColumn62.Index)
                    Assert.Equal(nomes(i), linha.Cells(janela.DataGridViewTextBoxColumn62.Index).Value)
                    For Each item In {0, 1}
                        Assert.Equal(nomes(i) & "/" & linha.DataBoundItem("NumeroNFeCab"), janela.Itens_NFeDataGridView.Rows(item).Cells(janela.DataGridViewTextBoxColumn28.Index).Value)
                    Next
                Next
            Next
            ' Sair closes the window.
            janela.Button2.PerformClick()
            Assert.True(janela.IsDisposed)
        Finally
            For Each nome In nomes
                Janelas.Consulta("DELETE FROM Itens_NFe WHERE ControleNFeCabItensNFe IN (SELECT ControleNFeCab FROM Cabecalho_NFe WHERE NomeDestNFeCab = @p0)", nome)
                Janelas.Consulta("DELETE FROM Cabecalho_NFe WHERE NomeDestNFeCab = @p0", nome)
                Janelas.Consulta("DELETE FROM Emitente_NFe WHERE NomeEmitente = @p0", nome)
            Next
        End Try
    End Sub

End Class
