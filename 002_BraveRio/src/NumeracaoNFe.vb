Public Class NumeracaoNFe
    Public Shared Function GerarNumeroNFe(ByVal NumeroNFe As Integer) As Integer
        Dim Numero As Integer = NumeroNFe + 1
        Return Numero
    End Function

End Class
