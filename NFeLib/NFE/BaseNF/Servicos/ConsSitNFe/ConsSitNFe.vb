Imports System.Xml.Serialization
Imports NFeLib.NFE.BaseNF.Protocolo

Namespace NFE.BaseNF.Servicos.ConsSitNFe
    ''' <summary>
    ''' Status query of one NF-e by access key (NFeConsultaProtocolo4).
    ''' </summary>
    <XmlRoot(ElementName:="consSitNFe", Namespace:="http://www.portalfiscal.inf.br/nfe")>
    Public Class consSitNFe
        ''' <summary>
        ''' versao is written as an XML attribute of consSitNFe; the other three properties become
        ''' child elements in the order they are declared.
        ''' </summary>
        <XmlAttribute> Public Property versao() As String
        Public Property tpAmb() As String
        Public Property xServ() As String
        Public Property chNFe() As String
    End Class

    <XmlRoot(ElementName:="retConsSitNFe", Namespace:="http://www.portalfiscal.inf.br/nfe")>
    Public Class retConsSitNFe
        <XmlAttribute> Public Property versao() As String
        Public Property tpAmb() As String
        Public Property verAplic() As String
        Public Property cStat() As String
        Public Property xMotivo() As String
        Public Property cUF() As String
        Public Property dhRecbto() As String
        Public Property chNFe() As String
        ''' <summary>
        ''' Reuses the protNFe type from the authorization replies, so the protocol read here has
        ''' the same infProt fields.
        ''' </summary>
        Public Property protNFe() As protNFe
        ''' <summary>
        ''' With XmlElement and no wrapper element, each procEventoNFe element in the reply becomes
        ''' one list item, kept in document order.
        ''' </summary>
        <XmlElement("procEventoNFe")> Public Property procEventoNFe() As List(Of RecepcaoEvento.procEventoNFe)
    End Class
End Namespace
