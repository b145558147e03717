Imports System.Xml.Serialization
Imports NFeLib.NFE.BaseNF.Protocolo

Namespace NFE.BaseNF.Servicos.Autorizacao
    ''' <summary>
    ''' Lot sent to NFeAutorizacao4. The signed NFe elements are appended to the serialized lot.
    ''' </summary>
    <XmlRoot(ElementName:="enviNFe", Namespace:="http://www.portalfiscal.inf.br/nfe")>
    Public Class enviNFe
        <XmlAttribute> Public Property versao() As String
        Public Property idLote() As String
        Public Property indSinc() As String
    End Class

    ''' <summary>
    ''' Reply of NFeAutorizacao4: infRec for a lot taken by receipt, protNFe for a synchronous lot.
    ''' </summary>
    <XmlRoot(ElementName:="retEnviNFe", Namespace:="http://www.portalfiscal.inf.br/nfe")>
    Public Class retEnviNFe
        <XmlAttribute> Public Property versao() As String
        Public Property tpAmb() As String
        Public Property verAplic() As String
        Public Property cStat() As String
        Public Property xMotivo() As String
        Public Property cUF() As String
        Public Property dhRecbto() As String
        Public Property infRec() As infRec
        Public Property protNFe() As protNFe
    End Class

    Public Class infRec
        Public Property nRec() As String
        Public Property tMed() As String
    End Class

    ''' <summary>
    ''' Query of a lot's result by its receipt number (NFeRetAutorizacao4).
    ''' </summary>
    <XmlRoot(ElementName:="consReciNFe", Namespace:="http://www.portalfiscal.inf.br/nfe")>
    Public Class consReciNFe
        <XmlAttribute> Public Property versao() As String
        Public Property tpAmb() As String
        Public Property nRec() As String
    End Class

    <XmlRoot(ElementName:="retConsReciNFe", Namespace:="http://www.portalfiscal.inf.br/nfe")>
    Public Class retConsReciNFe
        <XmlAttribute> Public Property versao() As String
        Public Property tpAmb() As String
        Public Property verAplic() As String
        Public Property nRec() As String
        Public Property cStat() As String
        Public Property xMotivo() As String
        Public Property cUF() As String
        Public Property dhRecbto() As String
        <XmlElement("protNFe")> Public Property protNFe() As List(Of protNFe)
    End Class
End Namespace
