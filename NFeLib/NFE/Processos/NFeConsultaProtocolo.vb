' Looks up an NF-e's current status by its access key. EnviarSefaz builds consSitNFe with service
' CONSULTAR, the configured version and environment, and the key. It posts this to
' NFeConsultaProtocolo4 and stores the reply and the errors. There is no Try, so exceptions reach
' the caller.
Imports System.Xml
Imports NFeLib.NFE.Utils
Imports NFeLib.NFE.BaseNF.Servicos.ConsSitNFe
Imports NFeLib.NFE.WebServices

Namespace NFE.Processos
    Public Class NFeConsultaProtocolo
        Inherits BaseEnvioSefaz(Of retConsSitNFe)

        Private _chaveNFe As String = String.Empty
        Public Sub New(chaveNFe As String)
            _chaveNFe = chaveNFe
            Me.RetornoSefaz = Nothing
            Me.GetErros() = String.Empty
        End Sub
        ''' <summary>
        ''' Leaves the key empty and does not reset RetornoSefaz or GetErros, so GetErros stays
        ''' Nothing until EnviarSefaz runs.
        ''' </summary>
        Public Sub New()
            _chaveNFe = String.Empty
        End Sub

        Public Sub EnviarSefaz()
            Dim xmlConsultaNfe As New consSitNFe()
            xmlConsultaNfe.versao = Me.ConfigServico.Versao
            xmlConsultaNfe.tpAmb = Me.ConfigServico.TipoAmbiente
            xmlConsultaNfe.xServ = "CONSULTAR"
            xmlConsultaNfe.chNFe = _chaveNFe

            Dim nfeConsultaProtXml As XmlDocument = FunctionNFe.Serializar(xmlConsultaNfe)

            Dim iWebServices As IWebService = New WebRequestWS(Me.ConfigServico, Me.CertificadoDigital,
                                                       "NFeConsultaProtocolo4")

            ' A Timeout of 0 means 60000 ms.
            iWebServices.Timeout = If(Me.Timeout = 0, 60000, Me.Timeout)

            '------------------------------------------------------'
            'Executa a consulta
            '------------------------------------------------------'
            Me.RetornoSefaz = iWebServices.NFeConsultaProtocolo(nfeConsultaProtXml)
            Me.XmlRetornoSefaz = iWebServices.XmlRetornoSefaz

            Me.GetErros = iWebServices.GetErros
        End Sub
    End Class

End Namespace
