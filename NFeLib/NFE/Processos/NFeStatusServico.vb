' Asks the SEFAZ whether its service is running. EnviarSefaz fills consStatServ from ConfigServico
' with the version, environment and UF code, serializes it, and posts it to NFeStatusServico4. The
' retConsStatServ reply carries the status in cStat and the reason in xMotivo. Errors from the web
' service are copied to GetErros; exceptions are not caught.
Imports NFeLib.NFE.Utils
Imports NFeLib.NFE.BaseNF.Servicos.Status
Imports NFeLib.NFE.WebServices

Namespace NFE.Processos
    Public Class NFeStatusServico
        Inherits BaseEnvioSefaz(Of retConsStatServ)

        Public Sub New()
            Me.RetornoSefaz = Nothing
            Me.GetErros() = String.Empty
        End Sub

        Public Sub EnviarSefaz()
            '------------------------------------------------------
            ' Monta xml de envio do status do servidor
            '------------------------------------------------------
            Dim xmlStatus = New consStatServ() With {
                .versao = Me.ConfigServico.Versao,
                .tpAmb = Me.ConfigServico.TipoAmbiente,
                .cUF = Me.ConfigServico.CodigoUf,
                .xServ = "STATUS"
            }

            Dim xml As Xml.XmlDocument = FunctionNFe.Serializar(xmlStatus)

            '------------------------------------------------------
            ' Monta objeto de comunicaçao com WS
            '------------------------------------------------------
            Dim iWebServices As IWebService = New WebRequestWS(Me.ConfigServico, Me.CertificadoDigital,
                                                               "NFeStatusServico4")

            ' A Timeout of 0 means 60000 ms.
            iWebServices.Timeout = If(Me.Timeout = 0, 60000, Me.Timeout)
            Me.RetornoSefaz = iWebServices.NFeStatusServico(xml)

            Me.XmlRetornoSefaz = iWebServices.XmlRetornoSefaz

            Me.GetErros() = iWebServices.GetErros
        End Sub
    End Class

End Namespace
