' Plain settings holder; of its properties, FunctionNFe.EventoNFe reads only TipoAmbiente, which
' it copies into the event's tpAmb.
Namespace NFE
    Public Class NFeConfig
        Public Property TipoImpDanfe As String
        Public Property TipoAmbiente() As String
        Public Property TipoEmissao As String
        Public Property VersaoProc As String
        Public Property NFeSerie As String

        Public Property NumBuscaRespWS As Integer
        Public Property IntervaloBuscaWS As Integer
        Public Property TimeoutWS As Integer

        Public Property IWebService As String
    End Class
End Namespace 'NameSpace NFE
