''' <summary>
''' Returns the next number; Integer.MaxValue makes the addition overflow and throw.
''' </summary>
Public Class NumeracaoNFe
    Public Shared Function GerarNumeroNFe(ByVal NumeroNFe As Integer) As Integer
        Return NumeroNFe + 1
    End Function

End Class
