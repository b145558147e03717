' Request and reply shapes for the service status query. NFeStatusServico fills consStatServ, and
' FunctionNFe.Serializar turns it into XML with the nfe namespace as the default. The reply comes
' back typed as retConsStatServ.
Imports System.Xml.Serialization
Namespace NFE.BaseNF.Servicos.Status
#Region "Mensagem de Consulta do Status do Serviço"

    <XmlRoot(ElementName:="consStatServ",
             Namespace:="http://www.portalfiscal.inf.br/nfe",
             DataType:="string")>
    Public Class consStatServ
        <XmlAttribute> Public Property versao() As String
        Public Property tpAmb() As String
        Public Property cUF() As String
        ''' <summary>
        ''' Defaults to "STATUS", and NFeStatusServico also sets the same value explicitly.
        ''' </summary>
        Public Property xServ() As String = "STATUS"
    End Class
#End Region

#Region "20.2 Mensagem de Retorno da Consulta do Status do Serviço 4.00"
    <XmlRoot(ElementName:="retConsStatServ",
             Namespace:="http://www.portalfiscal.inf.br/nfe",
             DataType:="string")>
    Public Class retConsStatServ
        <XmlAttribute> Public Property versao() As String
        Public Property tpAmb() As String
        Public Property verAplic() As String
        ''' <summary>
        ''' Integer, unlike the other fields, so a non-numeric cStat in the reply makes
        ''' deserialization fail.
        ''' </summary>
        Public Property cStat() As Integer
        Public Property xMotivo() As String
        Public Property cUF() As String
    End Class
#End Region

End Namespace
