''' <summary>
''' Groups tax totals; ISSQNTot and RetTrib serialize under the element names ISSQNtot and retTrib.
''' </summary>
Public Class total
    Public Property ICMSTot As ICMSTot
    <System.Xml.Serialization.XmlElement("ISSQNtot")> Public Property ISSQNTot As ISSQNtot
    <System.Xml.Serialization.XmlElement("retTrib")> Public Property RetTrib As retTrib
End Class
