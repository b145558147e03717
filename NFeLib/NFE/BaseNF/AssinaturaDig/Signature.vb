Imports System.Xml.Serialization

Namespace NFE.BaseNF.AssinaturaDig
    ''' <summary>
    ''' XML signature (xmldsig) as it stands in a signed document; the pieces are the root classes
    ''' SignedInfo, SignatureMethod, Transforms, Transform and X509Data.
    ''' </summary>
    <XmlType(Namespace:="http://www.w3.org/2000/09/xmldsig#")>
    <XmlRoot(ElementName:="Signature", Namespace:="http://www.w3.org/2000/09/xmldsig#")>
    Public Class Signature
        Public Property SignedInfo() As SignedInfo
        Public Property SignatureValue() As String
        Public Property KeyInfo() As KeyInfo
    End Class
End Namespace

''' <summary>
''' The xmldsig namespace on each of these types keeps its elements in the signature namespace when
''' they are written inside Signature.
''' </summary>
<XmlType(Namespace:="http://www.w3.org/2000/09/xmldsig#")>
Public Class CanonicalizationMethod
    <XmlAttribute()> Public Property Algorithm As String
End Class

<XmlType(Namespace:="http://www.w3.org/2000/09/xmldsig#")>
Public Class Reference
    ''' <summary>
    ''' In xmldsig the URI names the signed element by "#" followed by its Id attribute.
    ''' </summary>
    <XmlAttribute()> Public Property URI As String
    Public Property Transforms As Transforms
    Public Property DigestMethod As DigestMethod
    ''' <summary>
    ''' In xmldsig this is the base64 digest of the referenced element after the Transforms are
    ''' applied.
    ''' </summary>
    Public Property DigestValue As String
End Class

<XmlType(Namespace:="http://www.w3.org/2000/09/xmldsig#")>
Public Class DigestMethod
    <XmlAttribute()> Public Property Algorithm As String
End Class

<XmlType(Namespace:="http://www.w3.org/2000/09/xmldsig#")>
Public Class KeyInfo
    ''' <summary>
    ''' In xmldsig this holds the signer's certificate.
    ''' </summary>
    Public Property X509Data As X509Data
End Class
