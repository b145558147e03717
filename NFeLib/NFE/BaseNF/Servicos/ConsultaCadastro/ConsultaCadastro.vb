Imports System.Xml.Serialization

Namespace NFE.BaseNF.Servicos.ConsultaCadastro
    ''' <summary>
    ''' Taxpayer registry query (CadConsultaCadastro4).
    ''' </summary>
    <XmlRoot(ElementName:="ConsCad", Namespace:="http://www.portalfiscal.inf.br/nfe")>
    Public Class ConsCad
        ''' <summary>
        ''' versao is written as an attribute of ConsCad; infCons is written as its single child
        ''' element.
        ''' </summary>
        <XmlAttribute> Public Property versao() As String
        Public Property infCons() As infConsEnv
    End Class

    ''' <summary>
    ''' Only one of IE, CNPJ and CPF is set; the others stay Nothing and are not written.
    ''' </summary>
    Public Class infConsEnv
        Public Property xServ() As String
        ''' <summary>
        ''' UF is written after xServ and before the identifier, because XmlSerializer keeps the
        ''' order in which the properties are declared.
        ''' </summary>
        Public Property UF() As String
        Public Property IE() As String
        Public Property CNPJ() As String
        Public Property CPF() As String
    End Class

    <XmlRoot(ElementName:="retConsCad", Namespace:="http://www.portalfiscal.inf.br/nfe")>
    Public Class retConsCad
        <XmlAttribute> Public Property versao() As String
        Public Property infCons() As infConsRet
    End Class

    Public Class infConsRet
        Public Property verAplic() As String
        Public Property cStat() As String
        Public Property xMotivo() As String
        Public Property UF() As String
        Public Property IE() As String
        Public Property CNPJ() As String
        Public Property CPF() As String
        Public Property dhCons() As String
        Public Property cUF() As String
        ''' <summary>
        ''' Each infCad element in the reply becomes one list item, with no wrapper element, so
        ''' every registration returned in one reply is kept.
        ''' </summary>
        <XmlElement("infCad")> Public Property infCad() As List(Of infCad)
    End Class

    Public Class infCad
        Public Property IE() As String
        Public Property CNPJ() As String
        Public Property CPF() As String
        Public Property UF() As String
        Public Property cSit() As String
        Public Property indCredNFe() As String
        Public Property indCredCTe() As String
        Public Property xNome() As String
        Public Property xFant() As String
        Public Property xRegApur() As String
        Public Property CNAE() As String
        ''' <summary>
        ''' Dates stay as the reply's text; nothing here parses them, so an unexpected date format
        ''' does not stop deserialization.
        ''' </summary>
        Public Property dIniAtiv() As String
        Public Property dUltSit() As String
        ''' <summary>
        ''' The address is a nested element read into ender; when the reply has no ender element,
        ''' this property stays Nothing.
        ''' </summary>
        Public Property ender() As ender
    End Class

    Public Class ender
        Public Property xLgr() As String
        Public Property nro() As String
        Public Property xCpl() As String
        Public Property xBairro() As String
        Public Property cMun() As String
        Public Property xMun() As String
        ''' <summary>
        ''' CEP and cMun are Strings, so their digits are kept exactly as written, including leading
        ''' zeros.
        ''' </summary>
        Public Property CEP() As String
    End Class
End Namespace
