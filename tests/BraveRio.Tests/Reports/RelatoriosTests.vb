Imports System.Text
Imports System.Windows.Forms

' The report windows (DANFE, DANFE to PDF, items report, correction letter print, web DANFE) for an invoice
' inserted through the adapters, against the SQL Server stand-in (14330) and the web DANFE stand-in (18081).
<Collection("DadosNFe")>
Public Class RelatoriosTests

    ''' <summary>The invoice window showing the invoice (the boxes the report windows read).</summary>
    Private Shared Function NotaNaJanela(nota As NotaDeTeste) As Form
        Dim nf = Padrao(Of BraveRio.FrmNotaFiscal)()
        Campo(Of TextBox)(nf, "ControleNFeCabTextBox").Text = nota.ControleNFeCab.ToString()
        Campo(Of TextBox)(nf, "ControleEmitNFeCabTextBox").Text = nota.ControleEmitente.ToString()
        Campo(Of TextBox)(nf, "CnpjEmitenteTextBox").Text = NotaDeTeste.Cnpj
        Campo(Of TextBox)(nf, "ChaveNFeInfoProtTextBox").Text = nota.Chave
        Return nf
    End Function

    <Fact>
    Public Sub DanfeShowsHeaderItemsBillStatusAndIssuer()
        Dim nota As New NotaDeTeste()
        NotaNaJanela(nota)

        Dim visto = Mostrado(Sub() Padrao(Of BraveRio.DanfeRetratoNFe)().ShowDialog())

        Assert.Equal("NFe" & nota.Chave, visto("CABECALHO").Single()("IdNFeCab"))
        Assert.Equal(nota.Numero.ToString(), visto("FATURA").Single()("nFaturaFat"))
        Assert.Equal(nota.Protocolo, visto("STATUSINFOPROTOCOLO").Single()("nProtocoloInfoProt"))
        Assert.Equal(2, visto("ITENSDANFE").Count)
        Assert.Equal("Empresa " & nota.Marca, visto("EMPRESA").Single()("NomeEmitente"))
    End Sub

    <Fact>
    Public Sub DanfePdfIsSavedUnderTheCompanysPdfFolder()
        Dim nota As New NotaDeTeste()
        NotaNaJanela(nota)
        Dim pasta = Path.Combine(Path.GetTempPath(), "danfe-" & nota.Marca)
        Directory.CreateDirectory(Path.Combine(pasta, NotaDeTeste.Cnpj, "PDF"))
        Dim antes = Directory.GetCurrentDirectory()
        Directory.SetCurrentDirectory(pasta)
        Try
            ' Opened by no other window: shown here, its button pressed.
            Dim tela = Padrao(Of BraveRio.TabDanfeNFe)()
            FechaMensagens.Durante(Sub() tela.Show())
            Dim visto = Mostra(tela)
            FechaMensagens.Durante(Sub() Campo(Of Button)(tela, "Button1").PerformClick())
            If Not tela.IsDisposed Then tela.Close()
            Assert.Equal(nota.Protocolo, visto("Status").Single()("nProtocoloInfoProt"))
        Finally
            Directory.SetCurrentDirectory(antes)
        End Try

        Dim pdf = TextoDoPdf(Path.Combine(pasta, NotaDeTeste.Cnpj, "PDF", nota.Chave & ".Pdf"))
        Directory.Delete(pasta, True)
        Assert.Contains("NomeEmitente: Empresa " & nota.Marca, pdf)
        Assert.Contains("nProtocoloInfoProt: " & nota.Protocolo, pdf)
        Assert.Contains("Produto 2 " & nota.Marca, pdf)
    End Sub

    <Fact>
    Public Sub ItensReportShowsTheInvoiceItems()
        Dim nota As New NotaDeTeste()
        NotaNaJanela(nota)

        Dim visto = Mostrado(Sub() Padrao(Of BraveRio.ItensNFe)().ShowDialog())

        Dim itens = visto("Itens")
        Assert.Equal({"Produto 1 " & nota.Marca, "Produto 2 " & nota.Marca}, itens.Select(Function(i) i("NomeProdutoItensNFe")))
        Assert.Equal(20.5D, CDec(itens(1)("vProdutosItensNFe")))
    End Sub

    <Fact>
    Public Sub CorrectionLetterPrintShowsTheLetterAndTheInvoice()
        Dim nota As New NotaDeTeste()
        NotaNaJanela(nota)
        Campo(Of TextBox)(Padrao(Of BraveRio.FrmPrincipalNFe)(), "ControleEmitenteTextBox").Text = nota.ControleEmitente.ToString()
        Campo(Of TextBox)(Padrao(Of BraveRio.FrmCCe)(), "ControleNFeCabCCeTextBox").Text = nota.ControleNFeCab.ToString()

        Dim visto = Mostrado(Sub() Padrao(Of BraveRio.FrmCCeImpressao)().ShowDialog())

        Assert.Equal("Correção do endereço " & nota.Marca, visto("CCeNFe").Single()("TextoCorrecao"))
        Assert.Equal(NotaDeTeste.Cnpj, visto("EmitenteNFe").Single()("CnpjEmitente"))
        Assert.Equal(nota.Numero.ToString(), visto("CabNFe").Single()("NumeroNFeCab"))
    End Sub
End Class
