Imports System.Security.Cryptography.X509Certificates
Imports System.Text
Imports System.Xml

Imports NFeLib.Classes.Structs
Imports NFeLib.NFE.Processos
Imports NFeLib.NFE.WebServices

Imports NotasDestinadasDFe = NFeLib.NFE.BaseNF.Servicos.DistribuicaoDFe
Imports NFeLib.NFE.BaseNF.Servicos
Imports NFeLib.NFE.BaseNF.Servicos.ConsSitNFe
Imports NFeLib.NFE.BaseNF
Imports NFeLib.NFE.Utils

''' <summary>
''' Classe para manifestar o Destinatário da NFe perante o SEFAZ e enviar os Eventos de Cancelamento e Carta de Correção
''' </summary>
''' <remarks></remarks>
Public Class EventosNFe
    ''' <summary>
    ''' Objeto da estrutura ParametrosEventoNFe
    ''' </summary>
    ''' <remarks></remarks>
    Private _parametroEvento As ParametrosEventoNFe

    Private _erros As String
    Private _xmlProcEvento As XmlDocument
    Private _retEnvioEvento As RecepcaoEvento.retEnvEvento
    Private _xmlRetEvento As XmlNode
    Private _certificateDigit As X509Certificate2

    Public Sub New(parametros As ParametrosEventoNFe)
        _erros = String.Empty
        _xmlProcEvento = Nothing
        _retEnvioEvento = Nothing
        _xmlRetEvento = Nothing
        _certificateDigit = Nothing

        _certificateDigit = parametros.CertDigital
        _parametroEvento = parametros
    End Sub

    Public Property GetErros() As String
        Get
            Return _erros
        End Get
        Set(value As String)
            _erros = value
        End Set
    End Property

    Public Property GetXmlProcEvento() As XmlDocument
        Get
            Return _xmlProcEvento
        End Get
        Set(value As XmlDocument)
            _xmlProcEvento = value
        End Set
    End Property

    Public Property GetRetEnvioEvento() As RecepcaoEvento.retEnvEvento
        Get
            Return _retEnvioEvento
        End Get
        Set(value As RecepcaoEvento.retEnvEvento)
            _retEnvioEvento = value
        End Set
    End Property

    Public Property GetXmlRetEvento() As XmlNode
        Get
            Return _xmlRetEvento
        End Get
        Set(value As XmlNode)
            _xmlRetEvento = value
        End Set
    End Property

    ''' <summary>
    ''' Emite Evento de Cancelemento da NFe
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub CancelamentoNFe()
        Try
            Dim _eventoNFe As New RecepcaoEvento.evento
            Dim _xmlEvento As XmlDocument
            Dim _xmlAssinado As XmlDocument
            Dim _erro As String

            'Gerar o Evento da Nfe
            _eventoNFe = Funcoes.GerarEventoNFe(_parametroEvento)

            _eventoNFe.infEvento.detEvento.nProt = _parametroEvento.NumProtAutNFe
            _eventoNFe.infEvento.detEvento.xJust = _parametroEvento.MotivoCancNFe

            _xmlEvento = Funcoes.Serialize(_eventoNFe)
            ' Validation runs on the signed document, so the schema check also covers the
            ' signature added here.
            _xmlAssinado = CertificadoDigital.Assinar(_xmlEvento, "infEvento", _certificateDigit)
            _erro = ValidaXML.ValidarXML(_xmlAssinado, My.Application.Info.DirectoryPath & "\EventoCanc\eventoCancNFe_v1.00.xsd")

            ' A non-empty validation message stops the send and becomes GetErros; nothing
            ' reaches the authority.
            If _erro.Length = 0 Then
                EnviarSefaz(_xmlAssinado)
            Else
                _erros = _erro
            End If

        Catch ex As Exception
            ' Exceptions are not rethrown; callers find failures only through GetErros.
            _erros = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Emite Carta de Correcao Eletronica.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub CCeNFe()
        Try

            Dim _eventoNFe As New RecepcaoEvento.evento
            Dim _xmlEvento As XmlDocument
            Dim _xmlAssinado As XmlDocument
            Dim _erro As String

            'Gerar o Evento da Nfe
            _eventoNFe = Funcoes.GerarEventoNFe(_parametroEvento)

            _eventoNFe.infEvento.detEvento.xCorrecao = _parametroEvento.TextoCorrecaoCCe
            ' Fixed text sent in every correction letter; the CCe schema checked below
            ' validates it with the rest of the event.
            _eventoNFe.infEvento.detEvento.xCondUso = _
                "A Carta de Correção é disciplinada pelo § 1º-A do art. 7º do Convênio S/N, de 15 de dezembro de 1970 e pode ser utilizada para regularização de erro ocorrido na emissão de documento fiscal, desde que o erro não esteja relacionado com: I - as variáveis que determinam o valor do imposto tais como: base de cálculo, alíquota, diferença de preço, quantidade, valor da operação ou da prestação; II - a correção de dados cadastrais que implique mudança do remetente ou do destinatário; III - a data de emissão ou de saída."

            _xmlEvento = Funcoes.Serialize(_eventoNFe)
            _xmlAssinado = CertificadoDigital.Assinar(_xmlEvento, "infEvento", _certificateDigit)
            _erro = ValidaXML.ValidarXML(_xmlAssinado, My.Application.Info.DirectoryPath & "\CCe\CCe_v1.00.xsd")

            If _erro.Length = 0 Then
                EnviarSefaz(_xmlAssinado)
            Else
                _erros = _erro
            End If

        Catch ex As Exception
            _erros = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Destinatario da operação informa para o Emissor da NFe, que reconhece  é ciente da existencia da NFe.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ManifestacaoDestinatario()
        Dim descEvento As String = String.Empty

        ' A TipoEvento outside these four leaves the description empty.
        Select Case _parametroEvento.TipoEvento
            Case TipoEvento.ConfirmacaoOperacao
                descEvento = "Confirmacao da Operacao"
            Case TipoEvento.CienciaOperacao
                descEvento = "Ciencia da Operacao"
            Case TipoEvento.DesconhecimentoOperacao
                descEvento = "Desconhecimento da Operacao"
            Case TipoEvento.OperacaoNaoRealizada
                descEvento = "Operacao nao Realizada"
        End Select

        'Gerar o Evento da Nfe        
        Dim _eventoNFe As New RecepcaoEvento.evento

        ' Must be set before GerarEventoNFe, which builds the event from these parameters.
        _parametroEvento.DescricaoEvento = descEvento

        _eventoNFe = Funcoes.GerarEventoNFe(_parametroEvento)

        ' This path has no Try block, so exceptions from building or signing reach the caller;
        ' errors while sending still land in GetErros.
        Dim xml As XmlDocument = Funcoes.Serialize(_eventoNFe)
        Dim xmlAssinado As XmlDocument = CertificadoDigital.Assinar(xml, "infEvento", _certificateDigit)

        EnviarSefaz(xmlAssinado)
    End Sub

    Private Sub EnviarSefaz(ByVal xmlAssinado As XmlDocument)
        Try
            ' The lot carries a single event and is numbered 1.
            Dim _xmlLoteEvento = Funcoes.GerarLoteEventoNFe(xmlAssinado, 1, _parametroEvento.VersaoDados)
            Dim _configServico = ConfigWsUrls.ConfigServico("1", _parametroEvento.UF, _parametroEvento.TipoAmbiente, "55", TipoServico.RecepcaoEvento)
            ' Shared by all three events. A signed event only becomes a proc document when the
            ' authority answers 135; any other status leaves GetXmlProcEvento unchanged and
            ' only GetRetEnvioEvento and GetXmlRetEvento filled, so callers must check the status themselves.
            Dim nfe = New Global.NFeLib.NFE.Processos.NFeRecepcaoEvento(_xmlLoteEvento, True)
            nfe.CertificadoDigital = _certificateDigit
            nfe.ConfigServico = _configServico

            nfe.EnviarSefaz()
            If nfe.XmlRetornoSefaz IsNot Nothing Then
                _retEnvioEvento = nfe.RetornoSefaz
                _xmlRetEvento = nfe.XmlRetornoSefaz

                ' If any step of the chain is Nothing the comparison is not True, so no proc
                ' document is built and no error text is set.
                If _retEnvioEvento?.retEvento(0)?.infEvento?.cStat = 135 Then
                    GerarXmlEventoProc(_parametroEvento.VersaoDados, xmlAssinado, _retEnvioEvento.retEvento(0))
                End If
            Else
                _erros = "FALHA DE COMUNICAÇÃO COM SEFAZ!!! TENTE MAIS TARDE."
            End If

        Catch ex As Exception
            _erros = ex.Message
        End Try
    End Sub

    Private Sub GerarXmlEventoProc(ByVal versao As String, ByVal xmlEventoAssinado As XmlDocument, ByVal retEventoNFe As RecepcaoEvento.retEvento)
        Dim proc As New RecepcaoEvento.procEventoNFe()
        proc.versao = versao
        Dim xmlAuxRetEvento As XmlDocument
        Dim doc As XmlDocument = Funcoes.Serialize(proc)

        ' The declaration must go before ImportNode, otherwise FirstChild would be the
        ' declaration and not the root element. This changes the signed document passed in.
        If TypeOf xmlEventoAssinado.FirstChild Is XmlDeclaration Then
            xmlEventoAssinado.RemoveChild(xmlEventoAssinado.FirstChild)
        End If

        ' ImportNode makes a deep copy because nodes cannot be appended across documents. The
        ' proc holds the signed event first and the authority's retEvento after it.
        doc.DocumentElement.AppendChild(doc.ImportNode(xmlEventoAssinado.FirstChild, True))
        xmlAuxRetEvento = Funcoes.Serialize(retEventoNFe)

        If TypeOf xmlAuxRetEvento.FirstChild Is XmlDeclaration Then
            xmlAuxRetEvento.RemoveChild(xmlAuxRetEvento.FirstChild)
        End If

        doc.DocumentElement.AppendChild(doc.ImportNode(xmlAuxRetEvento.FirstChild, True))

        Me.GetXmlProcEvento = doc
    End Sub
End Class

''' <summary>
''' Classe para calcular a Inutilização de Numeração da NFe.
''' </summary>
''' <remarks>Não existe a possibilidade de Desfazer a Inutilização da Numeração</remarks>
Public Class InutilizacaoNFe
    Private _erros As String
    Private _parametrosInutNFe As ParametrosInutilizacaoNFe
    Private _certificateDigit As X509Certificate2
    Private _envInutNFe As Inutilizacao.inutNFe
    Private _xmlRetInutilizacaoNFe As XmlDocument

    Private _retInutilizacaoNFe As Inutilizacao.retInutNFe
    Private _xmlProcInut As XmlDocument

    Public Sub New(ByVal parametros As ParametrosInutilizacaoNFe)
        _erros = String.Empty
        _certificateDigit = Nothing
        _envInutNFe = Nothing
        _xmlRetInutilizacaoNFe = Nothing
        _retInutilizacaoNFe = Nothing
        _xmlProcInut = Nothing

        _certificateDigit = parametros.SerieCertDigital
        _parametrosInutNFe = parametros
    End Sub

    ''' <summary>
    ''' Carrega ou retorna Mensagem de Erro gerado no processo de Inutilização.
    ''' </summary>
    ''' <value>Mensagem de Erro</value>
    ''' <returns>Mensagem de Erro</returns>
    ''' <remarks></remarks>
    Public Property GetErros() As String
        Get
            Return _erros
        End Get
        Set(value As String)
            _erros = value
        End Set
    End Property

    ''' <summary>
    ''' Retorna objeto retInutNF 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property GetRetInutNFe() As Inutilizacao.retInutNFe
        Get
            Return _retInutilizacaoNFe
        End Get
        Set(value As Inutilizacao.retInutNFe)
            _retInutilizacaoNFe = value
        End Set
    End Property

    ''' <summary>
    ''' retorna XmlDocument do Processo de Inutilizacao da NFe
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property GetXmlProcInut() As XmlDocument
        Get
            Return _xmlProcInut
        End Get
        Set(value As XmlDocument)
            _xmlProcInut = value
        End Set
    End Property

    ''' <summary>
    ''' Enviar Solicitação de Inutilização da NFe para o Sefaz.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub EnviarSefaz()
        Try
            ' Id layout is "ID" + UF code + year + CNPJ + model 55 + series (3 digits) + first
            ' number (9 digits) + last number (9 digits).
            Dim _cabecID As New System.Text.StringBuilder 'Monta o Cabecalho da Tag ID

            _cabecID.Append("ID")
            _cabecID.Append(_parametrosInutNFe.CodUF)
            _cabecID.Append(_parametrosInutNFe.Ano)
            _cabecID.Append(_parametrosInutNFe.CnpjEmpresa)
            _cabecID.Append("55")
            ' Series "1" becomes "001" and first number 15 becomes "000000015"; non-numeric
            ' input throws and is caught below.
            _cabecID.Append(String.Format("{0:000}", Convert.ToInt32(_parametrosInutNFe.SerieNF)))
            _cabecID.Append(String.Format("{0:000000000}", Convert.ToInt64(_parametrosInutNFe.NumNFIni)))
            _cabecID.Append(String.Format("{0:000000000}", Convert.ToInt64(_parametrosInutNFe.NumNFFin)))

            'Estruturar o XML para Assinar Digitalmente
            _envInutNFe = New Inutilizacao.inutNFe
            _envInutNFe.versao = _parametrosInutNFe.VersaoDados
            _envInutNFe.infInut = New Inutilizacao.infInutEnv
            _envInutNFe.infInut.Id = _cabecID.ToString
            _envInutNFe.infInut.tpAmb = _parametrosInutNFe.TipoAmbiente
            _envInutNFe.infInut.xServ = "INUTILIZAR"
            _envInutNFe.infInut.cUF = _parametrosInutNFe.CodUF
            _envInutNFe.infInut.ano = _parametrosInutNFe.Ano
            _envInutNFe.infInut.CNPJ = _parametrosInutNFe.CnpjEmpresa
            ' Model is fixed at 55 here and in the Id, so both stay in step.
            _envInutNFe.infInut.mod = "55"
            _envInutNFe.infInut.serie = _parametrosInutNFe.SerieNF
            _envInutNFe.infInut.nNFIni = _parametrosInutNFe.NumNFIni
            _envInutNFe.infInut.nNFFin = _parametrosInutNFe.NumNFFin
            _envInutNFe.infInut.xJust = _parametrosInutNFe.Justificativa

            'Serializar Objeto para gerar o XmlDocument
            Dim _xmlInutNFe As XmlDocument = Funcoes.Serialize(_envInutNFe)

            'Assinar o XmlDocument Digitalmente
            Dim _xmlAssinado As XmlDocument = CertificadoDigital.Assinar(_xmlInutNFe, "infInut", _certificateDigit)
            Dim erro As String

            'Validar Arquivo XML com o XSD
            erro = ValidaXML.ValidarXML(_xmlAssinado, My.Application.Info.DirectoryPath & "\Xsd\inutNFe_v4.00.xsd")

            ' A schema error returns before any request is made.
            If erro.Length = 0 Then
                'Criar o Objeto com as Configurações Basicas
                Dim _configServico = ConfigWsUrls.ConfigServico("1", _parametrosInutNFe.UF, _parametrosInutNFe.TipoAmbiente, "55", TipoServico.NfeInutilizacao)

                'Criar o Objeto para que seja Enviada Inutilização da NFe
                Dim nfe = New NFeInutilizacao(_xmlAssinado) With {.CertificadoDigital = _certificateDigit, .ConfigServico = _configServico, .Timeout = 60000}

                'Emitir Inutilização da Nfe para o Sefaz
                nfe.EnviarSefaz()

                'Carrega o Xml de Retorno do Sefaz
                Dim xmlRetornoSefaz As XmlNode = nfe.XmlRetornoSefaz

                If xmlRetornoSefaz IsNot Nothing Then
                    'Carrega o Retorno do Sefaz
                    _retInutilizacaoNFe = nfe.RetornoSefaz

                    ' Only status 102 produces the proc document; any other status leaves
                    ' GetXmlProcInut as Nothing.
                    If _retInutilizacaoNFe.infInut.cStat = 102 Then
                        'Remover o NameSpace do Xmlnamespace para gerar o Processo de Inutilizacao da NFe
                        Dim _xmlRetiradoNamespace As String = Funcoes.RemoveNamespaces(xmlRetornoSefaz.OuterXml)

                        'Carrega o Xml Inutilização da NFe sem NameSpaces
                        Dim xmlProcInut As New XmlDocument
                        xmlProcInut.LoadXml(_xmlRetiradoNamespace)

                        _xmlProcInut = New XmlDocument
                        _xmlProcInut = Funcoes.GeraXmlInutNFeProc(_parametrosInutNFe.VersaoDados, _xmlAssinado, xmlProcInut)
                    Else
                        _erros = _retInutilizacaoNFe.infInut.xMotivo
                    End If
                Else
                    _erros = "FALHA DE COMUNICAÇÃO COM SEFAZ!!! TENTE MAIS TARDE."
                End If
            Else
                _erros = erro
                Exit Sub
            End If

        Catch ex As Exception
            _erros = ex.Message
        End Try
    End Sub
End Class

''' <summary>
''' Classe para Consulta de Notas Fiscais de Produto Destinadas a Empresa pelo Sefaz
''' Para consultar as notas Destinadas o Sefaz pede que sejam efetuadas para a Empresa de 10 em 10 minutos
''' </summary>
''' <remarks></remarks>
Public Class NotasDestinadasEmpresa

    Private _erros As String
    Private _ultimoNSUCons As String 'Passar o último NSU da Consulta
    Private _cnpjEmpresa As String
    Private _codUFEmpresa As String
    Private _tipoAmbiente As String
    Private _versaoDados As String
    Private _certificateDigit As X509Certificate2
    Private _lstRetNFeDest As List(Of NotasDestinadasDFe.resConsDest)

    Public Sub New(ByVal ultimoNSUCons As String, ByVal cnpjEmpresa As String, ByVal codUFEmpresa As String, ByVal tipoAmbiente As String, _
                   ByVal versaoDados As String, ByVal serieCertDig As String)

        _erros = String.Empty
        _ultimoNSUCons = "0"
        _cnpjEmpresa = String.Empty
        _codUFEmpresa = String.Empty
        _tipoAmbiente = String.Empty
        _versaoDados = String.Empty
        _certificateDigit = Nothing
        _lstRetNFeDest = Nothing

        _ultimoNSUCons = ultimoNSUCons
        _cnpjEmpresa = cnpjEmpresa
        _codUFEmpresa = codUFEmpresa
        _tipoAmbiente = tipoAmbiente
        _versaoDados = versaoDados

        ' The certificate is looked up by serial once, at construction, and reused for every
        ' query.
        _certificateDigit = CertificadoDigital.SelecionarCertificado(serieCertDig)

    End Sub

    Public Property GetErros() As String
        Get
            Return _erros
        End Get
        Set(value As String)
            _erros = value
        End Set
    End Property

    Private m_UltimoNSURetSefaz As String

    Public Property UltimoNSURetSefaz() As String
        Get
            Return m_UltimoNSURetSefaz
        End Get
        Set(value As String)
            m_UltimoNSURetSefaz = value
        End Set
    End Property

    Public Property GetRetNFeDestinadas() As List(Of NotasDestinadasDFe.resConsDest)
        Get
            Return _lstRetNFeDest
        End Get
        Set(value As List(Of NotasDestinadasDFe.resConsDest))
            _lstRetNFeDest = value
        End Set
    End Property

    ''' <summary>
    ''' Enviar Consulta de Notas Fiscais de Produtos Destinadas a Empresa Pelo Sefaz e Retornar Objeto RetNFeDest com as informações Destinadas
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub EnviarSefaz()
        ' Returned documents end up in GetRetNFeDestinadas and the last NSU in
        ' UltimoNSURetSefaz; errors end up in GetErros, never as exceptions.
        Try
            Dim distDFe As NotasDestinadasDFe.retDistDFeInt = Nothing
            Dim _cStat As String = "138"
            Dim _maxNSU As String = "9".PadLeft(15, "9"c)
            ' Reset so a failed run does not leave the value from an earlier run.
            Me.UltimoNSURetSefaz = "0"

            ' Each call starts a new list; an exception part-way through leaves the documents
            ' gathered up to that point.
            _lstRetNFeDest = New List(Of NotasDestinadasDFe.resConsDest)

            Dim consDist As New NotasDestinadasDFe.distDFeInt
            consDist.versao = _versaoDados
            consDist.tpAmb = _tipoAmbiente
            consDist.cUFAutor = _codUFEmpresa
            consDist.CNPJ = _cnpjEmpresa
            consDist.distNSU = New NotasDestinadasDFe.distNSU
            ' NSU is sent with 15 digits: "123" becomes "000000000000123".
            consDist.distNSU.ultNSU = _ultimoNSUCons.PadLeft(15, "0"c)

            Dim xml As XmlDocument = Funcoes.Serialize(consDist)
            Dim nsManager As New XmlNamespaceManager(xml.NameTable)
            nsManager.AddNamespace("n", "http://www.portalfiscal.inf.br/nfe")

            ' Distribution uses the national environment "AN" instead of the company's UF; the
            ' UF code still goes in cUFAutor.
            Dim config As ConfigWsUrls = ConfigWsUrls.ConfigServico("1", "AN", _tipoAmbiente, "55", TipoServico.NFeDistribuicaoDFe)
            Dim _ws As IWebService = New WebRequestWS(config, _certificateDigit, "NFeDistribuicaoDFe")
            Dim contUltNsu As Integer = 0

            ' 200000 milliseconds is 200 seconds per call.
            _ws.Timeout = 200000

            ' Status 138 means documents were returned, so the query repeats from the last NSU
            ' received; any other status ends the loop, and a Nothing response forces "0" to
            ' stop it.
            While _cStat = "138"
                contUltNsu = contUltNsu + 1
                ' Keeps the Windows Forms message loop running while these blocking calls
                ' repeat on the UI thread.
                Application.DoEvents()

                distDFe = _ws.NFeDistribuicaoDFe(xml)

                If distDFe IsNot Nothing Then
                    _cStat = distDFe.cStat

                    ' On 656 the previous maxNSU is kept.
                    If _cStat <> "656" Then
                        _maxNSU = distDFe.maxNSU
                    End If

                    If distDFe.cStat = "138" Then

                        Me.UltimoNSURetSefaz = distDFe.ultNSU

                        'Altera o Valor do NS passado na consulta, para o retorno do Sefaz e refaz a consulta
                        'Usado esta consulta para que seja verificado quais são as notas mais antigas, refazendo a consulta até que seja zerado o NS
                        xml.SelectSingleNode("n:distDFeInt/n:distNSU/n:ultNSU", nsManager).InnerText = Me.UltimoNSURetSefaz.PadLeft(15, "0"c)

                        For Each itemDoc As NotasDestinadasDFe.docZip In distDFe.loteDistDFeInt.docZip
                            Dim conteudo As String = Funcoes.DecompressGZip(itemDoc.Value)
                            Dim xmlDoc As New XmlDocument
                            Dim xmlNamespace As XmlNamespaceManager = Nothing

                            xmlDoc.LoadXml(conteudo)
                            ' Element namespaces are fixed when the XML is parsed, so the
                            ' lookups below still need the n: prefix after the root attributes
                            ' are removed.
                            xmlDoc.DocumentElement.RemoveAllAttributes()

                            ' The schema name is matched by substring; documents of any other
                            ' schema are skipped.
                            If itemDoc.schema.Contains("resNFe") Then
                                Dim resNFe As NotasDestinadasDFe.resNFe = Funcoes.DeserializarNFe(Of NotasDestinadasDFe.resNFe)(xmlDoc.OuterXml)

                                resNFe.NSU = itemDoc.NSU
                                ' Formatting as dd/MM/yyyy and parsing back keeps only the
                                ' date; parsing uses the current culture, which must read
                                ' dd/MM.
                                resNFe.dEmi = Convert.ToDateTime(resNFe.dhRecbto.ToString("dd/MM/yyyy"))
                                resNFe.cSitConf = String.Empty
                                _lstRetNFeDest.Add(resNFe)

                            ElseIf itemDoc.schema.Contains("procNFe") Then
                                xmlNamespace = New XmlNamespaceManager(xmlDoc.NameTable)
                                xmlNamespace.AddNamespace("n", "http://www.portalfiscal.inf.br/nfe")

                                Dim resNFe As New NotasDestinadasDFe.resNFe()
                                resNFe.chNFe = xmlDoc.SelectSingleNode("n:nfeProc/n:protNFe/n:infProt/n:chNFe", xmlNamespace).InnerText

                                resNFe.CNPJ = xmlDoc.SelectSingleNode("n:nfeProc/n:NFe/n:infNFe/n:emit/n:CNPJ", xmlNamespace).InnerText
                                resNFe.cSitConf = String.Empty
                                ' Full invoices are always recorded with situation "1".
                                resNFe.cSitNFe = "1"
                                ' Unlike the summary branch, this keeps the time of day of the
                                ' receipt.
                                resNFe.dEmi = Convert.ToDateTime(xmlDoc.SelectSingleNode("n:nfeProc/n:protNFe/n:infProt/n:dhRecbto", xmlNamespace).InnerText)
                                resNFe.dhRecbto = Convert.ToDateTime(xmlDoc.SelectSingleNode("n:nfeProc/n:protNFe/n:infProt/n:dhRecbto", xmlNamespace).InnerText)
                                resNFe.digVal = xmlDoc.SelectSingleNode("n:nfeProc/n:protNFe/n:infProt/n:digVal", xmlNamespace).InnerText
                                resNFe.IE = If(xmlDoc.SelectSingleNode("n:nfeProc/n:NFe/n:infNFe/n:emit/n:IE", xmlNamespace).InnerText, String.Empty)
                                resNFe.NSU = itemDoc.NSU
                                resNFe.tpNF = xmlDoc.SelectSingleNode("n:nfeProc/n:NFe/n:infNFe/n:ide/n:tpNF", xmlNamespace).InnerText
                                ' Convert.ToDecimal parses with the current culture, so the
                                ' dot is swapped for a comma; this expects a culture whose
                                ' decimal separator is the comma.
                                resNFe.vNF = Convert.ToDecimal(xmlDoc.SelectSingleNode("n:nfeProc/n:NFe/n:infNFe/n:total/n:ICMSTot/n:vNF", xmlNamespace).InnerText.Replace(".", ","))
                                resNFe.xNome = xmlDoc.SelectSingleNode("n:nfeProc/n:NFe/n:infNFe/n:emit/n:xNome", xmlNamespace).InnerText

                                _lstRetNFeDest.Add(resNFe)
                            End If
                        Next
                    End If

                    ' The 656 message is reported through GetErros, and the loop ends because
                    ' the status is no longer 138.
                    If _cStat = "656" Then
                        _erros = distDFe.xMotivo
                    End If
                Else
                    _cStat = "0"
                End If
            End While

        Catch ex As Exception
            _erros = ex.Message
        End Try
    End Sub
End Class

''' <summary>
''' Classe para consultar a situação da NFe no Sefaz por meio da Chave da Nota
''' </summary>
''' <remarks>
''' Utilizada para verificar se a Nota Fiscal está Emitida, Cancelada ou Inutilizada.
''' Possibilita gerar o XmlProtNfe da NFe, utilizado para Envio do Email da NFe para o 
''' Cliente.
''' </remarks>
Public Class ProtocoloNFe
    Private _erros As String
    Private _xmlProtocoloNFe As XmlDocument
    Private _xmlRetConsSitNFe As XmlDocument
    Private _retConsSituacaoNFe As retConsSitNFe
    Private _certificateDigit As X509Certificate2
    Private _tipoAmbiente As String
    Private _chaveNFe As String
    Private _codUf As String
    Private _uf As String

    Public Sub New(ByVal CertDig As X509Certificate2, ByVal tipoAmbiente As String, ByVal chaveNFe As String, ByVal codUF As String, ByVal uf As String)
        _erros = String.Empty
        _xmlProtocoloNFe = Nothing
        _xmlRetConsSitNFe = Nothing
        _retConsSituacaoNFe = Nothing
        _certificateDigit = Nothing

        _certificateDigit = CertDig
        _chaveNFe = chaveNFe
        _tipoAmbiente = tipoAmbiente
        _codUf = codUF
        _uf = uf
    End Sub

    ''' <summary>
    ''' Retorna Mensagem de Erro gerado na Consulta da Chave da NFe.
    ''' </summary>
    ''' <value>Erro</value>
    ''' <returns>Mensagem de Erro</returns>
    ''' <remarks></remarks>
    Public Property GetErros() As String
        Get
            Return _erros
        End Get
        Set(value As String)
            _erros = value
        End Set
    End Property

    ''' <summary>
    ''' Carrega ou retorna objeto RetConsSitNRF correspondente ao XmlDocument RetConsSitNFe
    ''' </summary>
    ''' <value>RetConsSitNFe</value>
    ''' <returns>RetConsSitNFe</returns>
    ''' <remarks></remarks>
    Public Property GetRetConsSitNFe() As retConsSitNFe
        Get
            Return _retConsSituacaoNFe
        End Get
        Set(value As retConsSitNFe)
            _retConsSituacaoNFe = value
        End Set
    End Property

    ''' <summary>
    ''' Carrega ou retorna XmlDocuemt com a Consulta ao Sefaz pela Chave da NFe. 
    ''' </summary>
    ''' <value>XmlRetConsSitNFe</value>
    ''' <returns>XmlRetConsSitNFe</returns>
    ''' <remarks></remarks>
    Public Property GetXmlRetConsSitNFe() As XmlDocument
        Get
            Return _xmlRetConsSitNFe
        End Get
        Set(value As XmlDocument)
            _xmlRetConsSitNFe = value
        End Set
    End Property

    ''' <summary>
    ''' retorna o XmlDocument com o Protocolo da NFe
    ''' </summary>
    ''' <value></value>
    ''' <returns>XmlProtocoloNFe</returns>
    ''' <remarks></remarks>
    Public Property GetXmlProtocoloNFe() As XmlDocument
        Get
            Return _xmlProtocoloNFe
        End Get
        Set(value As XmlDocument)
            _xmlProtocoloNFe = value
        End Set
    End Property

    ''' <summary>
    ''' Enviar a Consulta da Chave da Nota Fiscal Para o Sefaz
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub EnviarSefaz()
        Try
            Dim _configServico = ConfigWsUrls.ConfigServico("1", _uf, _tipoAmbiente, "55", TipoServico.NfeConsultaProtocolo)

            Dim consultaNFe = New NFeConsultaProtocolo(_chaveNFe) With {
                .CertificadoDigital = _certificateDigit,
                .ConfigServico = _configServico,
                .Timeout = 60000
                }

            consultaNFe.EnviarSefaz()

            If consultaNFe.XmlRetornoSefaz IsNot Nothing Then
                _xmlRetConsSitNFe = consultaNFe.XmlRetornoSefaz
                _retConsSituacaoNFe = consultaNFe.RetornoSefaz

                ' Namespaces are removed so the unprefixed XPath below can match.
                Dim _xmlRetiradaNamespace As String = Funcoes.RemoveNamespaces(_xmlRetConsSitNFe.OuterXml)

                ' carrega o xml do protocolo sem o Namespace
                Dim xmlTemp As New XmlDocument
                xmlTemp.LoadXml(_xmlRetiradaNamespace)

                ' cria o node para o xmlprotocolonfe
                _xmlProtocoloNFe = New XmlDocument
                ' If the response has no protNFe, SelectSingleNode returns Nothing and the
                ' resulting exception ends up in GetErros.
                _xmlProtocoloNFe.LoadXml(xmlTemp.SelectSingleNode("retConsSitNFe/protNFe").OuterXml)

                Dim _nProtocolo = _xmlProtocoloNFe.SelectSingleNode("protNFe/infProt/nProt").InnerText
                Dim xmlAttId As XmlAttribute = _xmlProtocoloNFe.CreateAttribute("Id")
                ' Protocol number 123 gives the Id "ID123".
                xmlAttId.Value = "ID" & _nProtocolo

                _xmlProtocoloNFe.SelectSingleNode("protNFe/infProt").Attributes.Append(xmlAttId)

            Else
                ' With no response, the error text comes from the query object.
                _erros = consultaNFe.GetErros
            End If

        Catch ex As Exception
            _erros = ex.Message
        End Try
    End Sub
End Class
