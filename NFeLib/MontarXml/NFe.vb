Imports System.Xml.Serialization
Imports NFeLib

Namespace Global.RM.MontarXml

    ''' <summary>
    ''' The NF-e document root. Its children inherit the NF-e namespace of the root element.
    ''' </summary>
    <XmlRoot("NFe", Namespace:="http://www.portalfiscal.inf.br/nfe")>
    Public Class NFe
        Public Property infNFe As infNFe
    End Class

    ''' <summary>
    ''' The signed part of the NF-e. Id is "NFe" followed by the 44-digit access key. The groups are
    ''' declared in the order of the 4.00 layout; a group left Nothing is not written.
    ''' </summary>
    Public Class infNFe
        <XmlAttribute> Public Property versao As String
        <XmlAttribute> Public Property Id As String
        Public Property ide As ide
        Public Property emit As emit
        Public Property dest As dest
        <XmlElement("det")> Public Property det As List(Of det)
        Public Property total As total
        Public Property transp As transp
        Public Property cobr As cobr
        <XmlElement("pag")> Public Property pag As List(Of pag)
        Public Property infAdic As infAdic
    End Class

    ''' <summary>
    ''' The authorized NF-e: the signed NFe followed by its authorization protocol. The program
    ''' serializes only the versao and appends both nodes itself; the DANFE reads NFe back from it.
    ''' </summary>
    <XmlRoot("nfeProc", Namespace:="http://www.portalfiscal.inf.br/nfe")>
    Public Class nfeProc
        <XmlAttribute> Public Property versao As String
        Public Property NFe As NFe
    End Class

End Namespace
