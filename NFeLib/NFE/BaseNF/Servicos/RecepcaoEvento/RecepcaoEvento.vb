' Defines the XML shapes for an event's processing result. procEvento and procEventoNFe each pair
' a sent evento with the retEvento returned for it, and retEvento holds the return's infEvento and
' an optional signature. The XmlRoot attributes fix each root element name and the portalfiscal
' nfe namespace for XmlSerializer. FunctionNFe.XmlEventoProcessado serializes procEventoNFe with
' only versao set, then appends the signed event and the serialized retEvento as child nodes.
Imports System.Xml.Serialization
Imports NFeLib.NFE.BaseNF.Servicos.RecepcaoEvento

Namespace NFE.BaseNF.Servicos.RecepcaoEvento
#Region "43. ANEXO VII - PROCESSAMENTO DO EVENTO DE CANCELAMENTO"
    <XmlRoot(Namespace:="http://www.portalfiscal.inf.br/nfe",
             ElementName:="procEvento",
             DataType:="string")>
    Public Class procEvento

        ''' <summary>
        ''' Written as an attribute of the root, not as a child element.
        ''' </summary>
        <XmlAttribute> Public Property versao As String
        Public Property evento As evento
        Public Property retEvento As retEvento
    End Class
#End Region

#Region "43.3 Arquivo de retorno do Pedido de Registro de Evento "

    <XmlRoot(Namespace:="http://www.portalfiscal.inf.br/nfe",
             ElementName:="retEvento",
             DataType:="string")>
    Public Class retEvento
        <XmlAttribute> Public Property versao() As String
        ''' <summary>
        ''' Created with the instance, so infEvento is not Nothing on a new retEvento;
        ''' deserialization replaces it with the parsed element.
        ''' </summary>
        Public Property infEvento As New infEventoRet
        Public Property Signature() As AssinaturaDig.Signature
        ''' <summary>
        ''' Returns False when no signature has been set.
        ''' </summary>
        Private Function ShouldSerializeSignature() As Boolean
            Return (Me.Signature IsNot Nothing)
        End Function
    End Class
#End Region

#Region "Evento - Processo de cancelamento de NFe"
    ''' <summary>
    ''' Same members as procEvento, but with procEventoNFe as the root element name.
    ''' </summary>
    <XmlRoot(Namespace:="http://www.portalfiscal.inf.br/nfe",
             ElementName:="procEventoNFe",
             DataType:="string")>
    Public Class procEventoNFe
        <XmlAttribute> Public Property versao As String
        Public Property evento As evento
        Public Property retEvento As retEvento
    End Class
#End Region

End Namespace
