Imports System.Globalization
Imports System.Threading
Imports System.Xml
Imports NFeLib
Imports NFeLib.Classes.Structs
Imports NFeLib.NFE.Processos
Imports RM.Autorizacao

''' <summary>
''' Each NFeLib service job through its public classes, against the SEFAZ stand-in (127.0.0.1:18080, from the
''' UrlsServWeb setting) with the test certificate.
''' </summary>
Public Class ServicosSefazTests

    <Fact>
    Public Sub StatusDoServicoResponde107()
        Dim status As New NFeStatusServico() With {.CertificadoDigital = Certificado(), .ConfigServico = Config(TipoServico.NfeStatusServico)}
        status.EnviarSefaz()
        Assert.Equal("", status.GetErros)
        Assert.Equal(107, status.RetornoSefaz.cStat)
    End Sub

    <Fact>
    Public Sub AutorizacaoSincronaDevolveProtocoloENFeProc()
        Dim chave As String = NovaChave(ProximoNumero())
        Dim assinada As XmlDocument = NFeAssinada(chave)
        Assert.Equal("", ValidaXML.Validar(assinada, AppDomain.CurrentDomain.BaseDirectory & "\Xsd40\nfe_v4.00.xsd"))
        Dim envio As New NFeAutorizacao("1") With {
            .CertificadoDigital = Certificado(), .ConfigServico = Config(TipoServico.NFeAutorizacao), .XmlDocAssinado = assinada}
        envio.EnviarSefaz()

        Assert.Equal("", envio.GetErros)
        Assert.Equal("100", envio.RetornoSefaz.protNFe.infProt.cStat)
        Assert.Equal(chave, envio.RetornoSefaz.protNFe.infProt.chNFe)
        Dim proc As XmlDocument = envio.XmlNFeProcessada
        Assert.Equal("nfeProc", proc.DocumentElement.LocalName)
        Assert.Equal("ID" & envio.RetornoSefaz.protNFe.infProt.nProt, proc.DocumentElement("protNFe")("infProt").GetAttribute("Id"))

        Dim repetido As New NFeAutorizacao("1") With {
            .CertificadoDigital = Certificado(), .ConfigServico = Config(TipoServico.NFeAutorizacao), .XmlDocAssinado = assinada}
        repetido.EnviarSefaz()
        Assert.Equal("204", repetido.RetornoSefaz.protNFe.infProt.cStat)
    End Sub

    <Fact>
    Public Sub AutorizacaoPorReciboEConsultaDoRetorno()
        ' The asynchronous reply carries the receipt and no protNFe.
        Dim chave As String = NovaChave(ProximoNumero())
        Dim envio As New NFeAutorizacao("0") With {
            .CertificadoDigital = Certificado(), .ConfigServico = Config(TipoServico.NFeAutorizacao), .XmlDocAssinado = NFeAssinada(chave)}
        envio.EnviarSefaz()
        Assert.Equal("103", envio.RetornoSefaz.cStat)
        Assert.Null(envio.XmlNFeProcessada)

        Dim retorno As New NFeRetAutorizacao(envio.RetornoSefaz.infRec.nRec) With {
            .CertificadoDigital = Certificado(), .ConfigServico = Config(TipoServico.NFeRetAutorizacao)}
        retorno.EnviarSefaz()
        Assert.Equal("104", retorno.RetornoSefaz.cStat)
        Assert.Equal(chave, retorno.RetornoSefaz.protNFe(0).infProt.chNFe)
        Assert.Equal("100", retorno.RetornoSefaz.protNFe(0).infProt.cStat)
    End Sub

    <Fact>
    Public Sub CancelamentoHomologadoAparecenaConsultaDoProtocolo()
        Dim chave As String = NFeAutorizada()
        Dim consulta As New ProtocoloNFe(Certificado(), Ambiente, chave, CodUF, UF)
        consulta.EnviarSefaz()
        Dim nProt As String = consulta.GetRetConsSitNFe.protNFe.infProt.nProt

        Dim parametros = ParametrosEvento(chave, TipoEvento.CancelamentoNFe, "Cancelamento")
        parametros.NumProtAutNFe = nProt
        parametros.MotivoCancNFe = "Pedido cancelado pelo cliente"
        Dim eventos As New EventosNFe(parametros)
        eventos.CancelamentoNFe()

        Assert.Equal("", eventos.GetErros)
        Assert.Equal("135", eventos.GetRetEnvioEvento.retEvento(0).infEvento.cStat)
        Assert.Equal("procEventoNFe", eventos.GetXmlProcEvento.DocumentElement.LocalName)
        Assert.NotNull(eventos.GetXmlRetEvento)

        consulta = New ProtocoloNFe(Certificado(), Ambiente, chave, CodUF, UF)
        consulta.EnviarSefaz()
        Assert.Equal("101", consulta.GetRetConsSitNFe.cStat)
        Assert.Equal("ID" & nProt, consulta.GetXmlProtocoloNFe.SelectSingleNode("protNFe/infProt/@Id").Value)
    End Sub

    <Fact>
    Public Sub CartaDeCorrecaoHomologada()
        Dim parametros = ParametrosEvento(NFeAutorizada(), TipoEvento.CartaCorrecao, "Carta de Correcao")
        parametros.TextoCorrecaoCCe = "Peso bruto correto: 12,5 kg"
        Dim eventos As New EventosNFe(parametros)
        eventos.CCeNFe()

        Assert.Equal("", eventos.GetErros)
        Assert.Equal("135", eventos.GetRetEnvioEvento.retEvento(0).infEvento.cStat)
        Assert.NotNull(eventos.GetXmlProcEvento)
    End Sub

    <Fact>
    Public Sub ManifestacaoDoDestinatarioConfirmaAOperacao()
        Dim eventos As New EventosNFe(ParametrosEvento(NFeAutorizada(), TipoEvento.ConfirmacaoOperacao, Nothing))
        eventos.ManifestacaoDestinatario()

        Assert.Equal("", eventos.GetErros)
        Assert.Equal("135", eventos.GetRetEnvioEvento.retEvento(0).infEvento.cStat)
        Assert.Equal("210200", eventos.GetRetEnvioEvento.retEvento(0).infEvento.tpEvento)
    End Sub

    <Fact>
    Public Sub InutilizacaoDeFaixaHomologadaComIdDaFaixa()
        Dim ini As Integer = ProximoNumero()
        ProximoNumero()
        Dim fim As Integer = ProximoNumero()
        Dim parametros As New ParametrosInutilizacaoNFe With {
            .SerieCertDigital = Certificado(), .CodUF = CodUF, .UF = UF, .Ano = Date.Now.ToString("yy"), .CnpjEmpresa = Cnpj,
            .SerieNF = "1", .NumNFIni = ini.ToString(), .NumNFFin = fim.ToString(), .VersaoDados = "4.00",
            .TipoAmbiente = Ambiente, .Justificativa = "Numeracao pulada por falha no sistema"}
        Dim inutilizacao As New InutilizacaoNFe(parametros)
        inutilizacao.EnviarSefaz()

        Assert.Equal("", inutilizacao.GetErros)
        Assert.Equal("102", inutilizacao.GetRetInutNFe.infInut.cStat)
        Dim id As String = "ID" & CodUF & Date.Now.ToString("yy") & Cnpj & "55" & "001" & ini.ToString("000000000") & fim.ToString("000000000")
        Assert.Equal(id, inutilizacao.GetXmlProcInut.SelectSingleNode("/*/*[local-name()='inutNFe']/*[local-name()='infInut']/@Id").Value)

        ' The same range again is refused, and the refusal reaches GetErros.
        inutilizacao = New InutilizacaoNFe(parametros)
        inutilizacao.EnviarSefaz()
        Assert.NotEqual("102", inutilizacao.GetRetInutNFe.infInut.cStat)
        Assert.Equal(inutilizacao.GetRetInutNFe.infInut.xMotivo, inutilizacao.GetErros)
        Assert.Null(inutilizacao.GetXmlProcInut)
    End Sub

    <Fact>
    Public Sub ConsultaCadastroPorCnpj()
        ' The registry knows the companies of the NF-e it has authorized.
        NFeAutorizada()
        Dim consulta As New ConsultaCadastro(Certificado(), Ambiente, "2.00", CodUF, UF, Cnpj, TypeDoc.CNPJ)
        consulta.EnviarSefaz()

        Assert.Equal("", consulta.GetErros)
        Assert.Equal("111", consulta.GetRetConsCad.infCons.cStat)
        Assert.Equal(Cnpj, consulta.GetRetConsCad.infCons.infCad(0).CNPJ)
    End Sub

    <Fact>
    Public Sub NotasDestinadasListaANFeRecebida()
        Dim chave As String = NFeAutorizada()
        Dim notas As New NotasDestinadasEmpresa("0", Cnpj, CodUF, Ambiente, "1.01", Certificado().SerialNumber)
        ' The summaries' dates are read back as dd/MM, in the program's culture.
        Dim cultura As CultureInfo = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo("pt-BR")
        Try
            notas.EnviarSefaz()
        Finally
            Thread.CurrentThread.CurrentCulture = cultura
        End Try

        Assert.Equal("", notas.GetErros)
        Assert.Contains(notas.GetRetNFeDestinadas.Cast(Of NFE.BaseNF.Servicos.DistribuicaoDFe.resNFe)(), Function(r) r.chNFe = chave)
        Assert.NotEqual("0", notas.UltimoNSURetSefaz)
    End Sub

    <Fact>
    Public Sub DownloadDoXmlDaNFeRecebida()
        Dim chave As String = NFeAutorizada()
        Dim download As New DownloadXmlNFe(New ParametrosDownloadNFe With {
            .CertDigital = Certificado(), .TipoAmbiente = Ambiente, .CodUF = CodUF, .UF = UF, .CnpjEmpresa = Cnpj,
            .ChaveNFe = chave, .VersaoDados = "1.00"}, "1.01")
        download.EnviarSefaz()

        Assert.Equal("", download.GetErros)
        Assert.Equal(chave, download.GetXmlProcNFe.SelectSingleNode("//*[local-name()='protNFe']/*[local-name()='infProt']/*[local-name()='chNFe']").InnerText)
    End Sub

End Class
