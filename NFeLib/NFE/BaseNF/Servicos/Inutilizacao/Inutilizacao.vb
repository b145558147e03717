Imports System.Xml.Serialization

Namespace NFE.BaseNF.Servicos.Inutilizacao
    ''' <summary>
    ''' Request to void a range of numbers (NFeInutilizacao4); infInut is signed through its Id.
    ''' </summary>
    <XmlRoot(ElementName:="inutNFe", Namespace:="http://www.portalfiscal.inf.br/nfe")>
    Public Class inutNFe
        <XmlAttribute> Public Property versao() As String
        Public Property infInut() As infInutEnv
    End Class

    Public Class infInutEnv
        ''' <summary>
        ''' Id is an attribute of infInut, not a child element; the signature reference points at
        ''' the value set here.
        ''' </summary>
        <XmlAttribute> Public Property Id() As String
        Public Property tpAmb() As String
        Public Property xServ() As String
        Public Property cUF() As String
        Public Property ano() As String
        Public Property CNPJ() As String
        ''' <summary>
        ''' The brackets escape the VB keyword Mod; XmlSerializer still writes the element as mod.
        ''' </summary>
        Public Property [mod]() As String
        Public Property serie() As String
        ''' <summary>
        ''' nNFIni and nNFFin are the first and last numbers of the voided range; as Strings they
        ''' are written exactly as given, including leading zeros.
        ''' </summary>
        Public Property nNFIni() As String
        Public Property nNFFin() As String
        Public Property xJust() As String
    End Class

    <XmlRoot(ElementName:="retInutNFe", Namespace:="http://www.portalfiscal.inf.br/nfe")>
    Public Class retInutNFe
        <XmlAttribute> Public Property versao() As String
        Public Property infInut() As infInutRet
    End Class

    Public Class infInutRet
        ''' <summary>
        ''' The reply repeats the request's fields except xJust and adds verAplic, cStat, xMotivo,
        ''' dhRecbto and nProt, all kept as text.
        ''' </summary>
        <XmlAttribute> Public Property Id() As String
        Public Property tpAmb() As String
        Public Property verAplic() As String
        Public Property cStat() As String
        Public Property xMotivo() As String
        Public Property cUF() As String
        Public Property ano() As String
        Public Property CNPJ() As String
        Public Property [mod]() As String
        Public Property serie() As String
        Public Property nNFIni() As String
        Public Property nNFFin() As String
        Public Property dhRecbto() As String
        Public Property nProt() As String
    End Class
End Namespace
