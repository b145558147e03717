Imports System.Windows.Forms
Imports BraveRio

' "Ler Xml Direto" in the invoice window reads the invoice's signed XML in LerXml; when its total
' differs from the invoice's, Ok in MensagemDivergencia puts the XML's totals on the invoice, and Gravar saves them.
' After Cancelar there, Ler Xml opens the window enabled.
<Collection("DadosNFe")>
Public Class LerXmlTests

    <Fact>
    Public Sub TheSignedXmlsTotalsReplaceTheInvoicesAndAreSaved()
        JanelasSefaz.Preparar()
        Dim cultura = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        Dim chave = TesteSefaz.NovaChave(TesteSefaz.ProximoNumero())
        Dim nota = CInt(Janelas.Consulta("INSERT INTO Cabecalho_NFe (NumeroNFeCab, ControleEmitNFeCab, IdNFeCab, NomeDestNFeCab, vNotaFiscalNFeCab, vProdutosNFeCab, vICMSNFeCab, DhEmissaoNFeCab, ModFreteTranspNFeCab, TipoAmbienteNFeCab, PendenteNFeCab, AutorizadaNFeCab) " &
                                         "VALUES (@p0, @p1, @p2, 'CLIENTE', 300, 300, 51, @p3, '9 - Sem Frete.', '2 - HOMOLOGAÇÃO', 1, 0); SELECT SCOPE_IDENTITY()", CInt(chave.Substring(25, 9)), JanelasSefaz.Emitente, chave, Date.Today))
        Dim pasta = Path.Combine(Environment.CurrentDirectory, TesteSefaz.Cnpj, "Xml", "3 - Gerados Assinados e Validados", chave)
        Directory.CreateDirectory(pasta)
        TesteSefaz.NFeAssinada(chave).Save(Path.Combine(pasta, "LineAss.xml"))

        Dim tela = Janelas.Padrao(Of FrmNotaFiscal)()
        Try
            FechaMensagens.Durante(Sub() tela.Show())
            Janelas.NaFrente(tela.Button6)
            Janelas.Durante(Of MensagemDivergencia)(DialogResult.OK, Sub(aviso) aviso.Button2.PerformClick(), Sub() tela.Button6.PerformClick())
            Dim habilitada = False
            Janelas.Durante(Of LerXml)(DialogResult.OK,
                Sub(ler)
                    habilitada = ler.Enabled
                    ler.DialogResult = DialogResult.Cancel
                End Sub, Sub() tela.Button5.PerformClick())
            Assert.True(habilitada)
            Janelas.Durante(Of MensagemDivergencia)(DialogResult.OK, Sub(aviso) aviso.Button1.PerformClick(), Sub() tela.Button6.PerformClick())
            FechaMensagens.Durante(Sub() tela.BtnGravar.PerformClick())
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = cultura
            Janelas.Fecha(Janelas.Padrao(Of LerXml)())
            FechaMensagens.Durante(Sub() Janelas.Fecha(tela))
            Janelas.Fecha(Janelas.Padrao(Of FrmPrincipalNFe)())
        End Try

        ' The signed file holds one product of 100.00 (ICMS of the Simples Nacional, no vICMS).
        Dim salva = " FROM Cabecalho_NFe WHERE ControleNFeCab = " & nota
        Assert.Equal(100D, CDec(Janelas.Consulta("SELECT vNotaFiscalNFeCab" & salva)))
        Assert.Equal(100D, CDec(Janelas.Consulta("SELECT vProdutosNFeCab" & salva)))
        Assert.Equal(0D, CDec(Janelas.Consulta("SELECT vICMSNFeCab" & salva)))
    End Sub

End Class
