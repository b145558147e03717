Imports System.Windows.Forms
Imports BraveRio
Imports NFeLib

' The separate SEFAZ windows (cancel by key, number voiding) against the SEFAZ and SQL Server stand-ins.
<Collection("DadosNFe")>
Public Class JanelasDeEventoTests

    ''' <summary>
    ''' Preparar runs for every test, because xUnit makes a new instance per Fact. Each test
    ''' therefore starts with reset settings and an empty working folder, and Arquivos sees only the
    ''' files that test wrote.
    ''' </summary>
    Public Sub New()
        JanelasSefaz.Preparar()
    End Sub

    <Fact>
    Public Sub CancelamentoPorChaveHomologado()
        Dim chave As String = TesteSefaz.NFeAutorizada()
        Dim consulta As New ProtocoloNFe(TesteSefaz.Certificado(), TesteSefaz.Ambiente, chave, TesteSefaz.CodUF, TesteSefaz.UF)
        ' The cancel window needs the protocol the service gave for this key, so the status is
        ' queried first.
        consulta.EnviarSefaz()

        Using tela As New CancelamentoNFeChave()
            tela.Show()
            Dim emitentes = NaJanela(Of BindingSource)(tela, "Emitente_NFeBindingSource")
            ' Find gives the row index of the test company in the bound list, and setting Position
            ' selects it.
            emitentes.Position = emitentes.Find("ControleEmitente", JanelasSefaz.Emitente)
            NaJanela(Of TextBox)(tela, "TextBoxChave").Text = chave
            NaJanela(Of TextBox)(tela, "TextBoxProtocolo").Text = consulta.GetRetConsSitNFe.protNFe.infProt.nProt
            NaJanela(Of TextBox)(tela, "TextBoxTbAmb").Text = TesteSefaz.Ambiente
            FechaMensagens.Durante(Sub() NaJanela(Of Button)(tela, "Button1").PerformClick())
        End Using

        ' A new query after the cancel: the service now answers 101 for the key.
        consulta = New ProtocoloNFe(TesteSefaz.Certificado(), TesteSefaz.Ambiente, chave, TesteSefaz.CodUF, TesteSefaz.UF)
        consulta.EnviarSefaz()
        Assert.Equal("101", consulta.GetRetConsSitNFe.cStat)
        Dim proc As New Xml.XmlDocument()
        ' Single requires exactly one file in the cancelled folder whose name holds the key.
        proc.Load(Arquivos("7 - Canceladas").Single(Function(f) f.Contains(chave)))
        Assert.Equal("135", proc.SelectSingleNode("//*[local-name()='retEvento']//*[local-name()='cStat']").InnerText)
    End Sub

    <Fact>
    Public Sub InutilizacaoDeFaixaGravada()
        ' Two successive numbers make the range to void, from ini to fim.
        Dim ini As Integer = TesteSefaz.ProximoNumero()
        Dim fim As Integer = TesteSefaz.ProximoNumero()
        Using tela As New FrmInultilizar()
            tela.Show()
            NaJanela(Of ComboBox)(tela, "NumInicialInultComboBox").Text = ini.ToString()
            NaJanela(Of ComboBox)(tela, "NumFinalInultComboBox").Text = fim.ToString()
            NaJanela(Of RichTextBox)(tela, "MotivoInultRichTextBox").Text = "Numeracao pulada por falha no sistema"
            FechaMensagens.Durante(Sub() NaJanela(Of Button)(tela, "BtnOK").PerformClick())
        End Using

        ' The range row must be stored for the test company's CNPJ.
        Assert.Equal(TesteSefaz.Cnpj, DadosNFeTests.Executa("SELECT CnpjEmpresaInult FROM Inultilzacao_NFe WHERE NumInicialInult = " & ini & " AND NumFinalInult = " & fim))
        Dim proc As New Xml.XmlDocument()
        proc.Load(Arquivos("8 - Inutilizadas").Single(Function(f) f.Contains(ini.ToString())))
        ' The saved response must carry status 102.
        Assert.Equal("102", proc.SelectSingleNode("//*[local-name()='retInutNFe']//*[local-name()='cStat']").InnerText)
    End Sub

End Class
