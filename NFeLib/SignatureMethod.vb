''' <summary>
''' Holds the signature algorithm, serialized as an XML attribute, not an element.
''' </summary>
Public Class SignatureMethod
    <System.Xml.Serialization.XmlAttribute()> Public Property Algorithm As String
End Class
