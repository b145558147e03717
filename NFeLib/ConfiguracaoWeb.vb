Public Class ConfiguracaoWeb
    Inherits WSUrls

    ''' <summary>
    ''' Returns fixed settings for the homologation event reception service of PA; only the servico
    ''' argument comes from the caller.
    ''' </summary>
    Public Shared Function ServicoConfiguracao(ByVal servico As TipoServico) As ConfiguracaoWeb
        Dim Configuracao As ConfiguracaoWeb = New ConfiguracaoWeb
        ' Definir as configurações do Serviço Web
        Configuracao.Servico = "RecepcaoEvento"          ' Configurações relativas a autorização de uso
        Configuracao.Versao = "1.00"               ' Versão 1.00
        Configuracao.Url = "https://hom.sefazvirtual.fazenda.gov.br/RecepcaoEvento/RecepcaoEvento.asmx" ' WebService oficial da SEFAZ
        Configuracao.SefazAut = "SVAN" ' Sefaz responsável não existe para a UF usará o Ambiente Nacional - AN
        ' TpAmb 2 selects the homologation environment and matches the hom URL above; change both
        ' together for production.
        Configuracao.TpAmb = "2"
        Configuracao.NomeClasse = "RecepcaoEvento"
        Configuracao.TagResultSoap = "nfeRecepcaoEventoResult" ' Nome do resultado da cadeia de dados (SOAP/XML)
        ' SoapAction, NomeClasse and TagResultSoap must all refer to the same RecepcaoEvento
        ' operation as the Url; change them together.
        Configuracao.SoapAction = "http://www.portalfiscal.inf.br/nfe/wsdl/RecepcaoEvento/nfeRecepcaoEvento"
        ' UF and CodUF must describe the same state, so change them as a pair.
        Configuracao.UF = "PA"                            ' UF que será feita a autorização
        Configuracao.Servico = servico  ' StatusServico ou Versao ou Autorizacao ou RetAutorizacao
        Configuracao.CodUF = "15"                         ' Código do Estado na Receita Federal Ex.: PR.:41
        Configuracao.ModNF = "55"         ' Definir o modelo do Documento Fiscal 55=NF-e/  65=NFC-e
        Return Configuracao
    End Function

    ''' <summary>
    ''' Produces the same settings as ServicoConfiguracao for the given servico; every value below
    ''' is fixed.
    ''' </summary>
    Public Shared Function ServicoConfiguracao1(ByVal Wservico As String, ByVal Wversao As String,
                                               ByVal Wurl As String, ByVal WSefazAuto As String,
                                               ByVal tpAmb As String, ByVal modNF As String,
                                               ByVal WNomeClasse As String, ByVal WtagResulSoap As String,
                                               ByVal WSoapAction As String, ByVal UF As String,
                                               ByVal UFNome As String, ByVal UFCod As String,
                                               ByVal UFSefaAuto As String, ByVal UFSefaContigencia As String,
                                               ByVal servico As TipoServico) As ConfiguracaoWeb
        Dim Configuracao As ConfiguracaoWeb = New ConfiguracaoWeb
        ' Definir as configurações do Serviço Web
        Configuracao.Servico = "RecepcaoEvento"          ' Configurações relativas a autorização de uso
        Configuracao.Versao = "1.00"               ' Versão 1.00
        Configuracao.Url = "https://hom.sefazvirtual.fazenda.gov.br/RecepcaoEvento/RecepcaoEvento.asmx" ' WebService oficial da SEFAZ
        Configuracao.SefazAut = "SVAN" ' Sefaz responsável não existe para a UF usará o Ambiente Nacional - AN
        Configuracao.TpAmb = "2"
        Configuracao.NomeClasse = "RecepcaoEvento"
        Configuracao.TagResultSoap = "nfeRecepcaoEventoResult" ' Nome do resultado da cadeia de dados (SOAP/XML)
        Configuracao.SoapAction = "http://www.portalfiscal.inf.br/nfe/wsdl/RecepcaoEvento/nfeRecepcaoEvento"
        Configuracao.UF = "PA"                            ' UF que será feita a autorização
        Configuracao.Servico = servico  ' StatusServico ou Versao ou Autorizacao ou RetAutorizacao
        Configuracao.CodUF = "15"                         ' Código do Estado na Receita Federal Ex.: PR.:41
        Configuracao.ModNF = "55"         ' Definir o modelo do Documento Fiscal 55=NF-e/  65=NFC-e
        Return Configuracao
    End Function

End Class
