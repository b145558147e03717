Imports System.Reflection
Imports System.Text
Imports System.Windows.Forms
Imports BraveRio

' The report windows (DANFE, DANFE to PDF, items report, correction letter print, web DANFE) for an invoice
' inserted through the adapters and shown in the invoice window, against the SQL Server stand-in (14330) and
' the web DANFE stand-in (18081).
<Collection("DadosNFe")>
Public Class RelatoriosTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for each Fact, so every test gets its own invoice
    ''' and Marca. This field initializer runs before the constructor body, so nota already exists
    ''' when the settings are set.
    ''' </summary>
    Private ReadOnly nota As New NotaDeTeste()
    Private ReadOnly nf As FrmNotaFiscal

    ''' <summary>The invoice window open on the company's invoice (EmitenteUltimo), as the program opens it.</summary>
    Public Sub New()
        ' My.MySettings is Friend to the program's assembly, so it is reached by reflection.
        ' EmitenteUltimo is set to this invoice's issuer so the window opens on it.
        Dim tipo = GetType(FrmNotaFiscal).Assembly.GetType("BraveRio.My.MySettings")
        tipo.GetProperty("EmitenteUltimo").SetValue(tipo.GetProperty("Default").GetValue(Nothing), nota.ControleEmitente)
        ' This is the default instance and not a New one, so the window the program brings back
        ' from its main window is the same object the tests drive; the PDF test checks nf.Visible
        ' for that reason.
        nf = Padrao(Of FrmNotaFiscal)()
        FechaMensagens.Durante(Sub() nf.Show())
        ' Every test depends on this check: if the window opened on another invoice, each report
        ' would show that invoice's data.
        Assert.Equal(nota.ControleNFeCab.ToString(), Campo(Of TextBox)(nf, "ControleNFeCabTextBox").Text)
    End Sub

    ''' <summary>Closes the invoice window (which shows the main window) and drops both default instances.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Setting a My.Forms property to Nothing disposes that instance, and the next access
        ' creates a new one. Both windows are cleared so the next test does not reuse the main
        ' window that closing nf brought up.
        FechaMensagens.Durante(Sub() nf.Close())
        ' MyProject is Friend and its Forms property is static and non-public, hence the binding
        ' flags.
        Dim projeto = GetType(FrmNotaFiscal).Assembly.GetType("BraveRio.My.MyProject")
        Dim forms = projeto.GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        For Each nome In {"FrmNotaFiscal", "FrmPrincipalNFe"}
            forms.GetType().GetProperty(nome).SetValue(forms, Nothing)
        Next
    End Sub

    <Fact>
    Public Sub DanfeButtonAndMenuShowHeaderItemsBillStatusAndIssuer()
        ' The Danfe button is on the "Cobrança / Status" tab.
        Campo(Of TabControl)(nf, "TabControl1").SelectedTab = Campo(Of TabPage)(nf, "TabPage6")
        ' The same assertions run for both ways of opening the DANFE, so each must bind the same
        ' invoice.
        For Each abre As Action In {Sub() Campo(Of Button)(nf, "Button1").PerformClick(),
                                     Sub() Campo(Of ToolStripMenuItem)(nf, "DanfeNFeToolStripMenuItem").PerformClick()}
            ' Mostrado returns once the click is done, after the modal report window has been read
            ' and cancelled.
            Dim visto = Mostrado(abre)

            ' The keys are the report's data source names; Single also requires exactly one row in
            ' each of those sources.
            Assert.Equal("NFe" & nota.Chave, visto("CABECALHO").Single()("IdNFeCab"))
            Assert.Equal(nota.Numero.ToString(), visto("FATURA").Single()("nFaturaFat"))
            Assert.Equal(nota.Protocolo, visto("STATUSINFOPROTOCOLO").Single()("nProtocoloInfoProt"))
            Assert.Equal(2, visto("ITENSDANFE").Count)
            Assert.Equal("Empresa " & nota.Marca, visto("EMPRESA").Single()("NomeEmitente"))
        Next
    End Sub

    <Fact>
    Public Sub DanfePdfIsSavedUnderTheCompanysPdfFolder()
        ' The PDF is written under the current directory, so that directory is moved to a folder
        ' named by Marca and restored in the Finally block.
        Dim pasta = Path.Combine(Path.GetTempPath(), "danfe-" & nota.Marca)
        Directory.CreateDirectory(pasta)
        Dim antes = Directory.GetCurrentDirectory()
        Directory.SetCurrentDirectory(pasta)
        Try
            ' Opened from the main window's Danfe item, for the invoice the invoice window opens on.
            nf.Hide()
            FechaMensagens.Durante(Sub() Padrao(Of FrmPrincipalNFe)().DanfeToolStripMenuItem.PerformClick())
            Assert.True(nf.Visible)
            ' This window is not opened modally, so Mostra reads it directly instead of going
            ' through Mostrado.
            Dim tela = Padrao(Of TabDanfeNFe)()
            Assert.True(tela.Visible)
            Dim visto = Mostra(tela)
            ' Button1 saves the PDF; the assertion expects Durante to have nothing to report from
            ' that click.
            Assert.Empty(FechaMensagens.Durante(Sub() Campo(Of Button)(tela, "Button1").PerformClick()))
            ' The save may already have closed the window, and Close on a disposed form throws.
            If Not tela.IsDisposed Then tela.Close()
            Assert.Equal(nota.Protocolo, visto("Status").Single()("nProtocoloInfoProt"))
        Finally
            Directory.SetCurrentDirectory(antes)
        End Try

        ' Here the file name is the bare key, while the web DANFE file adds "NFe" in front. The
        ' PDF is read before the folder is deleted.
        Dim pdf = TextoDoPdf(Path.Combine(pasta, NotaDeTeste.Cnpj, "Pdf", nota.Chave & ".Pdf"))
        Directory.Delete(pasta, True)
        ' TextoDoPdf yields "field: value" lines, so each check finds one field.
        Assert.Contains("NomeEmitente: Empresa " & nota.Marca, pdf)
        Assert.Contains("nProtocoloInfoProt: " & nota.Protocolo, pdf)
        Assert.Contains("Produto 2 " & nota.Marca, pdf)
    End Sub

    <Fact>
    Public Sub ItemsReportMenuShowsTheInvoiceItems()
        Dim visto = Mostrado(Sub() Campo(Of ToolStripMenuItem)(nf, "ItensReportToolStripMenuItem").PerformClick())

        Dim itens = visto("Itens")
        Assert.Equal({"Produto 1 " & nota.Marca, "Produto 2 " & nota.Marca}, itens.Select(Function(i) i("NomeProdutoItensNFe")))
        ' The second item is 10.25 × 2 = 20.5; CDec parses the grid's text.
        Assert.Equal(20.5D, CDec(itens(1)("vProdutosItensNFe")))
    End Sub

    <Fact>
    Public Sub CorrectionLetterPrintShowsTheLetterAndTheInvoice()
        ' The issuer goes into the main window's box before FrmCCe is shown, which is the order
        ' this test uses.
        Campo(Of TextBox)(Padrao(Of FrmPrincipalNFe)(), "ControleEmitenteTextBox").Text = nota.ControleEmitente.ToString()
        Dim cce = Padrao(Of FrmCCe)()
        FechaMensagens.Durante(Sub() cce.Show())

        Dim visto = Mostrado(Sub() Campo(Of Button)(cce, "Button1").PerformClick())
        ' Closed only after Mostrado has read the print window.
        cce.Close()

        ' The letter print has its own data source names: CCeNFe, EmitenteNFe and CabNFe.
        Assert.Equal("Correção do endereço " & nota.Marca, visto("CCeNFe").Single()("TextoCorrecao"))
        Assert.Equal(NotaDeTeste.Cnpj, visto("EmitenteNFe").Single()("CnpjEmitente"))
        Assert.Equal(nota.Numero.ToString(), visto("CabNFe").Single()("NumeroNFeCab"))
    End Sub

    <Fact>
    Public Sub WebDanfePdfIsMadeFromTheAuthorizedXml()
        ' The authorized nfeProc where the authorization leaves it (AutorizacaoNFe); the issuer's name holds a "+",
        ' as a signature's base64 values do, which reaches the PDF only if the form field is URL-encoded.
        Dim pasta = Path.Combine(Path.GetTempPath(), "webdanfe-" & nota.Marca)
        ' The path is <folder>\<Cnpj>\Xml\5 - Autorizadas\Mês MM-yyyy, with the current month; the
        ' PDF job looks for the authorized XML there.
        Dim autorizadas = Path.Combine(pasta, NotaDeTeste.Cnpj, "Xml", "5 - Autorizadas", "Mês " & Date.Now.ToString("MM-yyyy"))
        Directory.CreateDirectory(autorizadas)
        ' UTF-8 without a BOM, as the declaration states. The " A+B" at the end of xNome is what
        ' the PDF must keep.
        File.WriteAllText(Path.Combine(autorizadas, "NFe" & nota.Chave & ".xml"),
            "<?xml version=""1.0"" encoding=""UTF-8""?><nfeProc versao=""4.00"" xmlns=""http://www.portalfiscal.inf.br/nfe""><NFe><infNFe Id=""NFe" & nota.Chave &
            """ versao=""4.00""><ide><natOp>Venda</natOp><mod>55</mod><serie>1</serie><nNF>" & nota.Numero & "</nNF></ide><emit><CNPJ>" & NotaDeTeste.Cnpj &
            "</CNPJ><xNome>Empresa " & nota.Marca & " A+B</xNome></emit><det nItem=""1""><prod><cProd>P1</cProd><xProd>Produto 1 " & nota.Marca &
            "</xProd><qCom>1.0000</qCom><vUnCom>10.25</vUnCom><vProd>10.25</vProd></prod></det><total><ICMSTot><vNF>10.25</vNF></ICMSTot></total></infNFe></NFe>" &
            "<protNFe versao=""4.00""><infProt><chNFe>" & nota.Chave & "</chNFe><nProt>" & nota.Protocolo & "</nProt><cStat>100</cStat></infProt></protNFe></nfeProc>",
            New UTF8Encoding(False))
        ' The job resolves its folders from the current directory, so that directory is switched
        ' only around the click.
        Dim antes = Directory.GetCurrentDirectory()
        Directory.SetCurrentDirectory(pasta)
        Try
            FechaMensagens.Durante(Sub() Campo(Of ToolStripMenuItem)(nf, "PdfToolStripMenuItem").PerformClick())
        Finally
            Directory.SetCurrentDirectory(antes)
        End Try

        ' The web DANFE names its file "NFe" plus the key.
        Dim pdf = TextoDoPdf(Path.Combine(pasta, NotaDeTeste.Cnpj, "Pdf", "NFe" & nota.Chave & ".Pdf"))
        Directory.Delete(pasta, True)
        Assert.Contains("Chave de acesso: " & nota.Chave, pdf)
        ' Passes only if the issuer's text reaches the PDF with " A+B" intact.
        Assert.Contains("Emitente: Empresa " & nota.Marca & " A+B", pdf)
        Assert.Contains("Protocolo de autorização: " & nota.Protocolo, pdf)
    End Sub

    <Fact>
    Public Sub ImprimirDanfeOpensTheInvoicesPdfWithImprimirDanfeDoPdf()
        ' The desktop's "open" (xdg-open, AbreNoSistema) stood in for by a script that writes down what it is handed.
        Dim pasta = Path.Combine(Path.GetTempPath(), "imprimir-" & nota.Marca)
        ' The PDF sits where the invoice's PDFs go; its content is only the header, because
        ' nothing parses it here.
        Dim pdf = Path.Combine(pasta, NotaDeTeste.Cnpj, "Pdf", "NFe" & nota.Chave & ".Pdf")
        Directory.CreateDirectory(Path.GetDirectoryName(pdf))
        File.WriteAllText(pdf, "%PDF-1.4")
        ' The script writes its first argument to "aberto" in the same folder, so the test can
        ' read which path the program opened.
        File.WriteAllText(Path.Combine(pasta, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" > """ & pasta & "/aberto""" & vbLf)
        ' Made executable and awaited before PATH changes, so the script can run as soon as it is
        ' looked up.
        Process.Start("chmod", "+x " & Path.Combine(pasta, "xdg-open")).WaitForExit()
        Dim ajustes = GetType(FrmNotaFiscal).Assembly.GetType("BraveRio.My.MySettings").GetProperty("Default").GetValue(Nothing)
        Dim antes = Directory.GetCurrentDirectory(), caminho = Environment.GetEnvironmentVariable("PATH")
        Directory.SetCurrentDirectory(pasta)
        ' Put first in PATH with the ":" separator, so this script is found before any other
        ' xdg-open.
        Environment.SetEnvironmentVariable("PATH", pasta & ":" & caminho)
        ' Turned back off in the Finally block so other tests see the default setting.
        ajustes.ImprimirDanfeDoPdf = True
        Campo(Of TabControl)(nf, "TabControl1").SelectedTab = Campo(Of TabPage)(nf, "TabPage6")
        Try
            Assert.Empty(FechaMensagens.Durante(Sub() Campo(Of Button)(nf, "BtnImprimirDanfe").PerformClick()))
            Dim aberto = Path.Combine(pasta, "aberto")
            ' The open can finish after the click returns, so the test polls at most 50 × 100 ms =
            ' 5 s.
            For i = 1 To 50
                If File.Exists(aberto) Then Exit For
                Threading.Thread.Sleep(100)
            Next
            ' Trim drops the newline that echo adds, and GetFullPath lets a relative path and an
            ' absolute one compare equal.
            Assert.Equal(Path.GetFullPath(pdf), Path.GetFullPath(File.ReadAllText(aberto).Trim()))
        Finally
            ajustes.ImprimirDanfeDoPdf = False
            Environment.SetEnvironmentVariable("PATH", caminho)
            Directory.SetCurrentDirectory(antes)
            Directory.Delete(pasta, True)
        End Try
    End Sub
End Class
