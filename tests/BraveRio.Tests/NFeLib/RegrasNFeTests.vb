Imports NFeLib
Imports NFeLib.NFE.Processos

''' <summary>
''' The rules inside NFeLib: the access key's check digit, the event Id, the schema check before sending and the
''' error paths of the services.
''' </summary>
Public Class RegrasNFeTests

    <Fact>
    Public Sub DigitoDaChavePorModulo11()
        Assert.Equal(5, Funcoes.CalculaDVModulo11("1526121122233300018155001000000001112345678"))
        ' Remainders 1 and 0 both give digit 0.
        Assert.Equal(0, Funcoes.CalculaDVModulo11("1526121122233300018155001000000001112345605"))
        Assert.Equal(0, Funcoes.CalculaDVModulo11("1526121122233300018155001000000001112345613"))
        Assert.Throws(Of Exception)(Function() Funcoes.CalculaDVModulo11("152612112223330001815500100000000111234567"))
    End Sub

    <Fact>
    Public Sub IdDoEventoTemTipoChaveESequencia()
        Dim chave As String = "15261211222333000181550010000000011123456785"
        Dim evento = Funcoes.GerarEventoNFe(ParametrosEvento(chave, TipoEvento.CancelamentoNFe, "Cancelamento"))
        Assert.Equal("ID110111" & chave & "01", evento.infEvento.Id)
        Assert.Equal("110111", evento.infEvento.tpEvento)
        Assert.Equal("1", evento.infEvento.nSeqEvento)
    End Sub

    <Fact>
    Public Sub CancelamentoForaDoEsquemaNaoEEnviado()
        Dim parametros = ParametrosEvento("15261211222333000181550010000000011123456785", TipoEvento.CancelamentoNFe, "Cancelamento")
        parametros.NumProtAutNFe = "115260000000001"
        parametros.MotivoCancNFe = "curta"
        Dim eventos As New EventosNFe(parametros)
        eventos.CancelamentoNFe()

        Assert.Contains("xJust", eventos.GetErros)
        Assert.Null(eventos.GetRetEnvioEvento)
    End Sub

    <Fact>
    Public Sub ConsultaDeChaveDesconhecidaDevolveRejeicao()
        Dim consulta As New ProtocoloNFe(Certificado(), Ambiente, NovaChave(ProximoNumero()), CodUF, UF)
        consulta.EnviarSefaz()
        Assert.Equal("217", consulta.GetRetConsSitNFe.cStat)
        ' There is no protNFe to take, and that is told in GetErros.
        Assert.NotEqual("", consulta.GetErros)
    End Sub

    <Fact>
    Public Sub ServicoForaDoArFicaEmGetErros()
        Dim foraDoAr = Config(TipoServico.NfeStatusServico)
        foraDoAr.Url = "http://127.0.0.1:9/NFeStatusServico4.asmx"
        Dim status As New NFeStatusServico() With {.CertificadoDigital = Certificado(), .ConfigServico = foraDoAr}
        status.EnviarSefaz()
        Assert.Null(status.RetornoSefaz)
        Assert.NotEqual("", status.GetErros)
    End Sub

End Class
