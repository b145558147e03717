Public Class NumeracaoNFe
    ''' <summary>
    ''' Returns NumeroNFe + 1, e.g. 41 gives 42; nothing is stored.
    ''' </summary>
    Public Shared Function GerarNumeroNFe(ByVal NumeroNFe As Integer) As Integer
        NumeroNFe = NumeroNFe + 1
        Return NumeroNFe
    End Function

End Class
