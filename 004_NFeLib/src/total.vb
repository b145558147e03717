''' <summary>
''' A null section is left out of the XML entirely.
''' </summary>
Public Class total
    Public Property ICMSTot As ICMSTot
    Public Property ISSQNTot As ISSQNtot
    Public Property RetTrib As retTrib
End Class
