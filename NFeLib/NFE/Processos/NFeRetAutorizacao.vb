' Asks for the outcome of a lot sent for authorization, using the receipt number given to the
' constructor. EnviarSefaz serializes consReciNFe with nRec, the environment and the version, and
' posts it to NFeRetAutorizacao4. It stores the retConsReciNFe reply, the raw XML and the errors.
' Unlike NFeAutorizacao it builds no nfeProc, and without a Try any exception reaches the caller.
Imports NFeLib.NFE.BaseNF.Servicos.Autorizacao
Imports NFeLib.NFE.Utils
Imports NFeLib.NFE.WebServices
Namespace NFE.Processos
    Public Class NFeRetAutorizacao
        Inherits BaseEnvioSefaz(Of retConsReciNFe)

        ''' <summary>
        ''' Replaced by the constructor's argument, the only way to create this class.
        ''' </summary>
        Dim _numRecRetEnviNFe As String = "0"

        Public Sub New(numeroRecibo As String)
            _numRecRetEnviNFe = numeroRecibo
            Me.RetornoSefaz = Nothing
            Me.GetErros() = String.Empty
        End Sub

        Public Sub EnviarSefaz()

            '------------------------------------------------------
            ' Monta xml de envio
            '------------------------------------------------------
            Dim xmlConsultaRecibo As New consReciNFe()
            xmlConsultaRecibo.nRec = _numRecRetEnviNFe
            xmlConsultaRecibo.tpAmb = Me.ConfigServico.TipoAmbiente
            xmlConsultaRecibo.versao = Me.ConfigServico.Versao


            Dim xmlRetEnviNFe As Xml.XmlDocument = FunctionNFe.Serializar(xmlConsultaRecibo)

            '------------------------------------------------------
            ' Monta objeto de comunicaçao com WS
            '------------------------------------------------------
            Dim iWebServices As IWebService = New WebRequestWS(Me.ConfigServico, Me.CertificadoDigital,
                                                               "NFeRetAutorizacao4")

            ' A Timeout of 0 means 60000 ms.
            iWebServices.Timeout = If(Me.Timeout = 0, 60000, Me.Timeout)
            Me.RetornoSefaz = iWebServices.NFeRetAutorizacao(xmlRetEnviNFe)

            Me.XmlRetornoSefaz = iWebServices.XmlRetornoSefaz

            Me.GetErros() = iWebServices.GetErros
        End Sub
    End Class
End Namespace
