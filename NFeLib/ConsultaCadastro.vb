' Queries the SEFAZ taxpayer-registry service for one CNPJ or CPF and keeps the reply. The
' constructor stores the certificate, environment, UF and document. EnviarSefaz then picks the
' UF's endpoint, runs an NFeConsultaCadastro process with a 60-second timeout, and keeps the reply
' twice: as an XmlDocument and as a deserialized retConsCad. Callers should check GetErros after
' EnviarSefaz. The result properties are meaningful only when it is empty.
Imports NFeLib.Classes
Imports NFeLib.NFE.BaseNF.Servicos.ConsultaCadastro
Imports NFeLib.NFE.WebServices
Imports NFeLib.NFE.Utils

Public Class ConsultaCadastro
    Private _erros As String = String.Empty
    Private _certificateDigit As Security.Cryptography.X509Certificates.X509Certificate2 = Nothing

    Private _UF As String = String.Empty
    Private _numDoc As String = String.Empty
    ''' <summary>
    ''' Defaults to CNPJ, but the constructor always overwrites it with its tipoDoc argument.
    ''' </summary>
    Private _tipoDoc As TypeDoc = TypeDoc.CNPJ
    Private _tipoAmbiente As String
    Private _versaoDados As String
    Private _codUF As String
    Private _retornoConsCad As retConsCad = Nothing
    Private _xmlRetornoConsCad As Xml.XmlDocument = Nothing

    Public Sub New(CertDig As Security.Cryptography.X509Certificates.X509Certificate2, ambiente As String, versaoDados As String, codUF As String, UF As String, numDoc As String, tipoDoc As TypeDoc)
        _certificateDigit = CertDig
        _versaoDados = versaoDados
        _tipoAmbiente = ambiente
        _codUF = codUF
        _UF = UF
        _numDoc = numDoc
        _tipoDoc = tipoDoc
    End Sub

    Public Property GetErros() As String
        Get
            Return _erros
        End Get
        Set(value As String)
            _erros = value
        End Set
    End Property

    Public Property GetXmlRetConsCad() As Xml.XmlDocument
        Get
            Return _xmlRetornoConsCad
        End Get
        Set(value As Xml.XmlDocument)
            _xmlRetornoConsCad = value
        End Set
    End Property

    Public Property GetRetConsCad() As retConsCad
        Get
            Return _retornoConsCad
        End Get
        Set(value As retConsCad)
            _retornoConsCad = value
        End Set
    End Property

    ''' <summary>
    ''' Errors and results from an earlier call are cleared at the start of each call.
    ''' </summary>
    Public Sub EnviarSefaz()
        _erros = String.Empty
        _xmlRetornoConsCad = Nothing
        _retornoConsCad = Nothing

        Try

            ' The endpoint is resolved from the UF and environment given to the constructor. The
            ' other arguments are fixed literals passed through unchanged.
            Dim _servico As Object = ConfigWsUrls.ConfigServico("1", _UF, _tipoAmbiente, "55", TipoServico.NfeConsultaCadastro)
            ' Typed as Object, so the properties set here and the EnviarSefaz and XmlRetornoSefaz
            ' calls below bind late at run time. A member mismatch shows up as an exception
            ' handled by the Catch below.
            Dim consultaCadastro As Object = New NFE.Processos.NFeConsultaCadastro(_UF, _numDoc, _tipoDoc) With {
                .CertificadoDigital = _certificateDigit,
                .ConfigServico = _servico,
                .Timeout = 60000
            }

            ''ENVIANDO A DE PEDIDO DE CONSULTA CADASTRO
            consultaCadastro.EnviarSefaz()

            Dim _xmlRetornoSefazTmp As Xml.XmlNode = consultaCadastro.XmlRetornoSefaz

            If _xmlRetornoSefazTmp IsNot Nothing Then
                ' The node is reparsed from its OuterXml into a new document. GetXmlRetConsCad
                ' therefore holds its own copy, and the same text is what gets deserialized on the
                ' next line.
                _xmlRetornoConsCad = New Xml.XmlDocument()
                _xmlRetornoConsCad.LoadXml(_xmlRetornoSefazTmp.OuterXml)
                _retornoConsCad = Funcoes.DeserializarNFe(Of NFE.BaseNF.Servicos.ConsultaCadastro.retConsCad)(_xmlRetornoSefazTmp.OuterXml)
            Else
                ' A Nothing reply counts as a communication failure. Both result properties stay
                ' Nothing, as they were cleared at the start.
                _erros = "FALHA DE COMUNICAÇÃO COM SEFAZ!!! TENTE MAIS TARDE."
            End If

        Catch ex As Exception
            ' Any failure (endpoint lookup, sending or deserialization) is reported only through
            ' GetErros. Results assigned before the failure stay in place.
            _erros = ex.Message
        End Try

    End Sub

End Class
