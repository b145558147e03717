' Carries only a CST code string for the COFINSNT variant.
Namespace NFE.BaseNF.Informacoes.Detalhes.Tributacao

    Public Class COFINSNT
        Public Property CST As String
    End Class
End Namespace
