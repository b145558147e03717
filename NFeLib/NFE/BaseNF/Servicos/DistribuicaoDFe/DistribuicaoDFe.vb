Imports System.Xml.Serialization

Namespace NFE.BaseNF.Servicos.DistribuicaoDFe
    ''' <summary>
    ''' Request of the national DF-e distribution: by last NSU (distNSU) or by access key
    ''' (consChNFe).
    ''' </summary>
    <XmlRoot(ElementName:="distDFeInt", Namespace:="http://www.portalfiscal.inf.br/nfe")>
    Public Class distDFeInt
        <XmlAttribute> Public Property versao() As String
        Public Property tpAmb() As String
        Public Property cUFAutor() As String
        Public Property CNPJ() As String
        Public Property distNSU() As distNSU
        Public Property consChNFe() As consChNFe
    End Class

    Public Class distNSU
        Public Property ultNSU() As String
    End Class

    Public Class consChNFe
        Public Property chNFe() As String
    End Class

    <XmlRoot(ElementName:="retDistDFeInt", Namespace:="http://www.portalfiscal.inf.br/nfe")>
    Public Class retDistDFeInt
        <XmlAttribute> Public Property versao() As String
        Public Property tpAmb() As String
        Public Property verAplic() As String
        Public Property cStat() As String
        Public Property xMotivo() As String
        Public Property dhResp() As String
        Public Property ultNSU() As String
        Public Property maxNSU() As String
        ''' <summary>
        ''' A reply without documents has no lote; the empty one kept here then holds no docZip.
        ''' </summary>
        Public Property loteDistDFeInt() As New loteDistDFeInt
    End Class

    Public Class loteDistDFeInt
        <XmlElement("docZip")> Public Property docZip() As New List(Of docZip)
    End Class

    ''' <summary>
    ''' One document, gzip-compressed and base64-encoded in Value.
    ''' </summary>
    Public Class docZip
        <XmlAttribute> Public Property NSU() As String
        <XmlAttribute> Public Property schema() As String
        <XmlText> Public Property Value() As String
    End Class

    ''' <summary>
    ''' Common type of the documents listed for the company.
    ''' </summary>
    Public Class resConsDest
    End Class

    ''' <summary>
    ''' Summary of an NF-e issued to the company (resNFe).
    ''' </summary>
    <XmlRoot(ElementName:="resNFe", Namespace:="http://www.portalfiscal.inf.br/nfe")>
    Public Class resNFe
        Inherits resConsDest
        <XmlIgnore> Public Property NSU() As String
        Public Property chNFe() As String
        Public Property CNPJ() As String
        Public Property xNome() As String
        Public Property IE() As String
        Public Property tpNF() As String
        Public Property vNF() As Decimal
        Public Property digVal() As String
        Public Property dhRecbto() As Date
        Public Property cSitNFe() As String
        <XmlIgnore> Public Property cSitConf() As String
        <XmlIgnore> Public Property dEmi() As Date
    End Class
End Namespace
