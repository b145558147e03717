Imports System.Xml.Serialization

Namespace NFE.BaseNF.Servicos.DownloadNFe
    ''' <summary>
    ''' Reply of the NF-e download by key.
    ''' </summary>
    <XmlRoot(ElementName:="retDownloadNFe", Namespace:="http://www.portalfiscal.inf.br/nfe")>
    Public Class retDownloadNFe
        ''' <summary>
        ''' Only the status fields are mapped; by default XmlSerializer skips any other element in
        ''' the reply, so nothing else it carries is read into this class.
        ''' </summary>
        <XmlAttribute> Public Property versao() As String
        Public Property tpAmb() As String
        Public Property verAplic() As String
        Public Property cStat() As String
        Public Property xMotivo() As String
        Public Property dhResp() As String
    End Class
End Namespace
