' Posts an already signed disablement request to NFeInutilizacao4 as it stands, with no
' serialization here. The typed reply, the raw reply and the errors are kept, and any exception is
' turned into GetErros.
Imports NFeLib.NFE.WebServices
Imports NFeLib.NFE.BaseNF.Servicos.Inutilizacao

Namespace NFE.Processos
    Public Class NFeInutilizacao
        Inherits BaseEnvioSefaz(Of retInutNFe)

        Dim _xmlAssinado As Xml.XmlDocument

        Public Sub New(ByVal xmlAssinado As Xml.XmlDocument)
            _xmlAssinado = xmlAssinado
            Me.RetornoSefaz = Nothing
            Me.GetErros() = String.Empty
        End Sub
        Public Sub New()
        End Sub

        Public Sub EnviarSefaz()
            Try
                Dim iWebServices As IWebService = New WebRequestWS(Me.ConfigServico, Me.CertificadoDigital,
                                                                   "NFeInutilizacao4")
                ' A Timeout of 0 means 20000 ms here, shorter than the 60000 ms default of the
                ' other requests.
                iWebServices.Timeout = If(Me.Timeout = 0, 20000, Me.Timeout)
                Me.RetornoSefaz = iWebServices.NFeInutilizacao(_xmlAssinado)
                Me.XmlRetornoSefaz = iWebServices.XmlRetornoSefaz

                Me.XmlRetornoSefaz = iWebServices.XmlRetornoSefaz
                Me.GetErros() = iWebServices.GetErros
            Catch ex As Exception
                Me.GetErros() = ex.Message
            End Try
        End Sub
    End Class
End Namespace
