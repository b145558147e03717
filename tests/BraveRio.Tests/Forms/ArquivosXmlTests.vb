Imports System.Windows.Forms
Imports BraveRio

' The month's XML files are listed, zipped and mailed to the accountant through the SMTP server
' on 127.0.0.1:2525 (aiosmtpd from Debian, storing what it receives in a maildir).
<Collection("DadosNFe")>
Public Class ArquivosXmlTests

    ''' <summary>
    ''' The maildir the SMTP server writes into; the environment variable wins over the /tmp
    ''' default, so the test reads mail wherever the server was set to store it.
    ''' </summary>
    Private Shared ReadOnly CaixaDeCorreio As String = If(Environment.GetEnvironmentVariable("BRAVERIO_SMTP_MAILDIR"), "/tmp/braverio-smtp")

    <Fact>
    Public Sub MonthsXmlFilesAreZippedAndMailed()
        Call New SQLServer2014().criarTabelaeCampos()
        ' At least one emitter row must exist before the window opens, because the folder built
        ' below starts with the CNPJ the window then shows.
        If CInt(Janelas.Consulta("SELECT COUNT(*) FROM Emitente_NFe")) = 0 Then
            Janelas.Consulta("INSERT INTO Emitente_NFe (CnpjEmitente, NomeEmitente) VALUES ('44555666000177', 'EMITENTE')")
        End If
        Dim janela = Janelas.Padrao(Of FrmArquivosXml)()
        janela.Show()
        ' The path is taken from what the window shows after Show (CNPJ, XML kind, month, year),
        ' so the test's file lands where the window looks: <current dir>/<cnpj>/Xml/<kind>/Mês
        ' <month>-<year>.
        Dim pasta = Path.Combine(Directory.GetCurrentDirectory(), janela.CnpjEmitenteMaskedTextBox.Text, "Xml", janela.ComboBoxXmls.Text, "Mês " & janela.ComboBoxMes.Text & "-" & janela.ComboBoxAno.Text)
        Dim zip = Path.Combine(pasta, "Arquivos Xml Mês " & janela.ComboBoxMes.Text & "-" & janela.ComboBoxAno.Text & ".Zip")
        Directory.CreateDirectory(pasta)
        ' An earlier zip is removed so the entries read below can only come from this run's Zipar.
        If File.Exists(zip) Then File.Delete(zip)
        Dim marca = Janelas.Marca()
        File.WriteAllText(Path.Combine(pasta, "NFe" & marca & ".xml"), "<NFe>" & marca & "</NFe>")

        Dim novas = Path.Combine(CaixaDeCorreio, "new")
        ' Files already in the maildir are remembered so only messages arriving during the click
        ' are counted; a missing folder counts as none.
        Dim antes = If(Directory.Exists(novas), Directory.GetFiles(novas), {})

        janela.BtnMostrarArquivos.PerformClick()
        Assert.Contains(janela.ListBox1.Items.Cast(Of Object)(), Function(i) i.ToString().EndsWith("NFe" & marca & ".xml"))
        ' The captions of the boxes answered Yes are kept to serve as the failure message if no
        ' mail arrives.
        Dim mensagens = Janelas.Respondendo(DialogResult.Yes, Sub() janela.BtnZipar.PerformClick())

        Using arquivo = Ionic.Zip.ZipFile.Read(zip)
            Assert.Contains(arquivo.Entries, Function(e) e.FileName.EndsWith("NFe" & marca & ".xml"))
        End Using
        ' Of the new mail files, only those addressed to the accountant are kept; exactly one must
        ' carry a zip attachment.
        Dim recebida = Directory.GetFiles(novas).Except(antes).Select(Function(f) File.ReadAllText(f)).Where(Function(t) t.Contains("To: contabilidade@localhost")).ToList()
        Assert.True(recebida.Count = 1, String.Join(" | ", mensagens))
        Assert.Contains("application/zip", recebida(0).ToLower())
    End Sub

End Class
