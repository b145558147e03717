''' <summary>
''' Vehicle plate, UF and RNTC as plain strings, with no checks or formatting.
''' </summary>
Public Class veicTransp
    Public Property placa As String
    Public Property UF As String
    Public Property RNTC As String
End Class
