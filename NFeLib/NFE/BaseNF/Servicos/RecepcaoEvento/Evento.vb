Imports System.Xml.Serialization

Namespace NFE.BaseNF.Servicos.RecepcaoEvento
    ''' <summary>
    ''' One NF-e event (cancellation, CC-e, recipient manifestation); infEvento is signed through its
    ''' Id.
    ''' </summary>
    <XmlRoot(ElementName:="evento", Namespace:="http://www.portalfiscal.inf.br/nfe")>
    Public Class evento
        <XmlAttribute> Public Property versao() As String
        Public Property infEvento() As infEventoEnv
        ''' <summary>
        ''' Kept when a signed event is read back (FunctionNFe.GerarLoteEventoNFe); Nothing is not
        ''' written.
        ''' </summary>
        <XmlElement(Namespace:="http://www.w3.org/2000/09/xmldsig#")>
        Public Property Signature() As AssinaturaDig.Signature
    End Class

    Public Class infEventoEnv
        <XmlAttribute> Public Property Id() As String
        Public Property cOrgao() As String
        Public Property tpAmb() As String
        Public Property CNPJ() As String
        Public Property chNFe() As String
        Public Property dhEvento() As String
        Public Property tpEvento() As String
        Public Property nSeqEvento() As String
        Public Property verEvento() As String
        ''' <summary>
        ''' Created with the event, because the builders fill its fields without creating it.
        ''' </summary>
        Public Property detEvento() As New detEvento
    End Class

    ''' <summary>
    ''' The fields of every event type; the ones left Nothing are not written, so the order fits
    ''' each layout (cancellation: descEvento, nProt, xJust; CC-e: descEvento, xCorrecao, xCondUso).
    ''' </summary>
    Public Class detEvento
        <XmlAttribute> Public Property versao() As String
        Public Property descEvento() As String
        Public Property nProt() As String
        Public Property xJust() As String
        Public Property xCorrecao() As String
        Public Property xCondUso() As String
    End Class

    ''' <summary>
    ''' Lot of events sent to NFeRecepcaoEvento4.
    ''' </summary>
    <XmlRoot(ElementName:="envEvento", Namespace:="http://www.portalfiscal.inf.br/nfe")>
    Public Class envEvento
        <XmlAttribute> Public Property versao() As String
        Public Property idLote() As String
        Public Property evento() As evento
    End Class

    <XmlRoot(ElementName:="retEnvEvento", Namespace:="http://www.portalfiscal.inf.br/nfe")>
    Public Class retEnvEvento
        <XmlAttribute> Public Property versao() As String
        Public Property idLote() As String
        Public Property tpAmb() As String
        Public Property verAplic() As String
        Public Property cOrgao() As String
        Public Property cStat() As String
        Public Property xMotivo() As String
        <XmlElement("retEvento")> Public Property retEvento() As List(Of retEvento)
    End Class

    Public Class infEventoRet
        <XmlAttribute> Public Property Id() As String
        Public Property tpAmb() As String
        Public Property verAplic() As String
        Public Property cOrgao() As String
        Public Property cStat() As String
        Public Property xMotivo() As String
        Public Property chNFe() As String
        Public Property tpEvento() As String
        Public Property xEvento() As String
        Public Property nSeqEvento() As String
        Public Property CNPJDest() As String
        Public Property CPFDest() As String
        Public Property emailDest() As String
        Public Property dhRegEvento() As String
        Public Property nProt() As String
    End Class
End Namespace
