''' <summary>
''' Groups canonicalization method, signature method and reference as child elements for
''' serialization.
''' </summary>
Public Class SignedInfo
    Public Property CanonicalizationMethod As CanonicalizationMethod
    Public Property SignatureMethod As SignatureMethod
    Public Property Reference As Reference
End Class
