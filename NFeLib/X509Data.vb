''' <summary>
''' Holds the certificate content as plain text for serialization.
''' </summary>
Public Class X509Data
    Public Property X509Certificate As String
End Class
