''' <summary>
''' Holds one transform algorithm, serialized as an XML attribute, not an element.
''' </summary>
Public Class Transform

    <System.Xml.Serialization.XmlAttribute()> Public Property Algorithm As String

End Class
