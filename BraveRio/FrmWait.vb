''' <summary>
''' Declares the class with no members, fields or event handlers of its own.
''' </summary>
Public Class FrmWait

End Class
