' State shared by each SEFAZ request class. Callers set ConfigServico, CertificadoDigital and
' optionally Timeout before EnviarSefaz. The subclass then fills RetornoSefaz as T,
' XmlRetornoSefaz and GetErros. A Timeout of 0 lets each subclass pick its own default.
Imports System.Security.Cryptography.X509Certificates
Imports System.Xml
Imports System.Xml.Serialization
Imports NFeLib.NFE.WebServices

Namespace NFE.Processos
    Public Class BaseEnvioSefaz(Of T)
        Public Property Timeout() As Integer
        Public Property GetErros() As String

        <XmlIgnore> Public Property ConfigServico() As ConfigWsUrls
        <XmlIgnore> Public Property CertificadoDigital() As X509Certificate2
        Public Property XmlAssinaturaDigital() As XmlElement

        Public Property RetornoSefaz() As T
        Public Property XmlRetornoSefaz() As XmlDocument

    End Class


End Namespace
