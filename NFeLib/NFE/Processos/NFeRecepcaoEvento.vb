' Sends an event lot to the event reception web service and keeps what comes back. The constructor
' stores the lot and clears the reply and errors; EnviarSefaz then builds the web-service client
' from the base class's configuration and certificate, posts the lot, and copies the parsed reply,
' raw XML and errors back. A failure is not thrown to the caller but ends up in GetErros.
Imports System.Xml
Imports NFeLib.NFE.BaseNF.Servicos.RecepcaoEvento
Imports NFeLib.NFE.WebServices

Namespace NFE.Processos
    ''' <summary>
    ''' Sends a lot of signed events (envEvento) to the event reception service.
    ''' </summary>
    Public Class NFeRecepcaoEvento
        Inherits BaseEnvioSefaz(Of retEnvEvento)

        Private _xmlLoteEvento As XmlDocument
        Private _loteAssinado As Boolean

        ''' <param name="loteAssinado">True when the events in the lot are already signed.</param>
        Public Sub New(xmlLoteEvento As XmlDocument, loteAssinado As Boolean)
            _xmlLoteEvento = xmlLoteEvento
            _loteAssinado = loteAssinado
            Me.RetornoSefaz = Nothing
            Me.GetErros() = String.Empty
        End Sub

        Public Sub EnviarSefaz()
            Try
                Dim iWebServices As IWebService = New WebRequestWS(Me.ConfigServico, Me.CertificadoDigital,
                                                                   "NFeRecepcaoEvento4")
                ' A Timeout of 0 means none was set, so the call waits 60000 ms (60 s).
                iWebServices.Timeout = If(Me.Timeout = 0, 60000, Me.Timeout)
                Me.RetornoSefaz = iWebServices.RecepcaoEvento(_xmlLoteEvento)
                Me.XmlRetornoSefaz = iWebServices.XmlRetornoSefaz
                Me.GetErros() = iWebServices.GetErros
            Catch ex As Exception
                ' Callers must check GetErros after the call, because RetornoSefaz keeps its
                ' earlier value (Nothing after construction) when the call throws.
                Me.GetErros() = ex.Message
            End Try
        End Sub
    End Class
End Namespace
