Imports System.Windows.Forms
Imports BraveRio

' Issue 10: the company's name is stamped on each of its invoices.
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
            Janelas.Fecha(janela)
        Finally
            Janelas.Consulta("DELETE FROM Cabecalho_NFe WHERE ControleEmitNFeCab = @p0", emitente)
            Janelas.Consulta("DELETE FROM Emitente_NFe WHERE ControleEmitente = @p0", emitente)
        End Try
    End Sub

    ' Issue 19: the invoices grid shows the invoices of the company chosen.
    <Fact>
    Public Sub InvoicesGridShowsTheChosenCompanysInvoices()
        Call New SQLServer2014().criarTabelaeCampos()
        Dim nomes = {"EMPRESA A" & Janelas.Marca(), "EMPRESA B" & Janelas.Marca()}
        For Each nome In nomes
            Janelas.Consulta("INSERT INTO Emitente_NFe (CnpjEmitente, NomeEmitente) VALUES ('44555666000177', @p0)", nome)
            Janelas.Consulta("INSERT INTO Cabecalho_NFe (ControleEmitNFeCab, NomeDestNFeCab) VALUES ((SELECT MAX(ControleEmitente) FROM Emitente_NFe), @p0)", nome)
        Next
        Try
            Dim janela = Janelas.Padrao(Of FrmNotasPorEmpresa)()
            janela.Show()
            For Each nome In nomes
                janela.Emitente_NFeBindingSource.Position = janela.Emitente_NFeBindingSource.Find("NomeEmitente", nome)
                Assert.Equal(nome, janela.Cabecalho_NFeDataGridView.Rows(0).Cells(janela.DataGridViewTextBoxColumn62.Index).Value)
            Next
            Janelas.Fecha(janela)
        Finally
            For Each nome In nomes
                Janelas.Consulta("DELETE FROM Cabecalho_NFe WHERE NomeDestNFeCab = @p0", nome)
                Janelas.Consulta("DELETE FROM Emitente_NFe WHERE NomeEmitente = @p0", nome)
            Next
        End Try
    End Sub

End Class
