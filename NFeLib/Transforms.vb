''' <summary>
''' The XmlElement attribute writes list items as repeated sibling elements without a wrapper.
''' </summary>
Public Class Transforms
    <System.Xml.Serialization.XmlElement("")> Public Property Transform As List(Of Transform)
End Class
