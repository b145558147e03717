''' <summary>
''' Gives the number that follows the given invoice number, so 41 gives 42; Integer.MaxValue throws
''' OverflowException.
''' </summary>
Public Class NumeracaoNFe
    Public Shared Function GerarNumeroNFe(ByVal NumeroNFe As Integer) As Integer
        Return NumeroNFe + 1
    End Function

End Class
