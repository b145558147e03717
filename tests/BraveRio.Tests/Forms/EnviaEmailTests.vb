Imports System.Windows.Forms
Imports BraveRio

' One authorized invoice's XML is mailed to its recipient through the SMTP server on
' 127.0.0.1:2525 (aiosmtpd, maildir BRAVERIO_SMTP_MAILDIR).
<Collection("DadosNFe")>
Public Class EnviaEmailTests

    ''' <summary>
    ''' The maildir the SMTP server writes into; the environment variable overrides the /tmp
    ''' default.
    ''' </summary>
    Private Shared ReadOnly CaixaDeCorreio As String = If(Environment.GetEnvironmentVariable("BRAVERIO_SMTP_MAILDIR"), "/tmp/braverio-smtp")

    <Fact>
    Public Sub InvoiceXmlIsMailedToTheRecipient()
        Call New SQLServer2014().criarTabelaeCampos()
        ' At least one emitter is needed before the window opens, since its CNPJ names the folder
        ' built below.
        If CInt(Janelas.Consulta("SELECT COUNT(*) FROM Emitente_NFe")) = 0 Then
            Janelas.Consulta("INSERT INTO Emitente_NFe (CnpjEmitente, NomeEmitente) VALUES ('44555666000177', 'EMITENTE')")
        End If
        Dim marca = Janelas.Marca()
        ' A random six-digit number is typed below, so Enter looks up this test's header.
        Dim numero = New Random().Next(100000, 999999)
        ' IdNFeCab "NFe"+mark is also the name of the XML file written below.
        Janelas.Consulta("INSERT INTO Cabecalho_NFe (NumeroNFeCab, IdNFeCab) VALUES (@p0, @p1)", numero, "NFe" & marca)
        Dim janela = Janelas.Padrao(Of FrmEnviaEmail)()
        janela.Show()
        ' The file goes under the authorized folder for the month and year the window shows.
        Dim pasta = Path.Combine(Directory.GetCurrentDirectory(), janela.CnpjEmitenteMaskedTextBox.Text, "Xml", "5 - Autorizadas", "Mês " & janela.ComboBoxMes.Text & "-" & janela.ComboBoxAno.Text)
        Directory.CreateDirectory(pasta)
        File.WriteAllText(Path.Combine(pasta, "NFe" & marca & ".Xml"), "<nfeProc>" & marca & "</nfeProc>")
        Dim novas = Path.Combine(CaixaDeCorreio, "new")
        Dim antes = If(Directory.Exists(novas), Directory.GetFiles(novas), {})

        janela.ComboBoxEnvEmail.Text = "destinatario@localhost"
        ' Enter with no number: an error message, no exception.
        janela.TextBoxNumNFe.Text = ""
        ' An empty number must raise exactly one box and no exception.
        Assert.Single(Janelas.Respondendo(DialogResult.OK, Sub() Janelas.Tecla(janela.TextBoxNumNFe, Keys.Enter)))
        janela.TextBoxNumNFe.Text = numero.ToString()
        ' Boxes are answered Yes; their captions become the failure message if no mail arrives.
        Dim mensagens = Janelas.Respondendo(DialogResult.Yes, Sub() Janelas.Tecla(janela.TextBoxNumNFe, Keys.Enter))

        Dim recebida = Directory.GetFiles(novas).Except(antes).Select(Function(f) File.ReadAllText(f)).Where(Function(t) t.Contains("To: destinatario@localhost")).ToList()
        Assert.True(recebida.Count = 1, String.Join(" | ", mensagens))
        ' The attachment travels base64-encoded and wrapped across lines, so CR and LF are removed
        ' before looking for the encoded XML.
        Assert.Contains(Convert.ToBase64String(Text.Encoding.UTF8.GetBytes("<nfeProc>" & marca & "</nfeProc>")), recebida(0).Replace(vbLf, "").Replace(vbCr, ""))
        Janelas.Fecha(janela)
        ' Removes the test's header so later tests do not find it.
        Janelas.Consulta("DELETE FROM Cabecalho_NFe WHERE IdNFeCab = @p0", "NFe" & marca)
    End Sub

End Class
