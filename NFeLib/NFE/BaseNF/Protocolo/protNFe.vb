Imports System.Xml.Serialization

Namespace NFE.BaseNF.Protocolo
    ''' <summary>
    ''' Protocol of one NF-e (protNFe 4.00): the authority's answer for that invoice.
    ''' </summary>
    <XmlRoot(ElementName:="protNFe", Namespace:="http://www.portalfiscal.inf.br/nfe")>
    Public Class protNFe
        <XmlAttribute> Public Property versao() As String
        Public Property infProt() As infProt
    End Class

    Public Class infProt
        ''' <summary>
        ''' Written only when set (NFeAutorizacao sets "ID" + nProt before building nfeProc).
        ''' </summary>
        <XmlAttribute> Public Property Id() As String
        Public Property tpAmb() As String
        Public Property verAplic() As String
        Public Property chNFe() As String
        Public Property dhRecbto() As String
        Public Property nProt() As String
        Public Property digVal() As String
        Public Property cStat() As String
        Public Property xMotivo() As String
    End Class
End Namespace
