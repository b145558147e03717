' Holds the three decimal values of a CIDE entry for an item, with no rounding or checks.
Namespace NFE.BaseNF.Informacoes.Detalhes.Tributacao

    Public Class CIDE
        Public Property qBCProd As Decimal
        Public Property vAliqProd As Decimal
        Public Property vCIDE As Decimal
    End Class
End Namespace
