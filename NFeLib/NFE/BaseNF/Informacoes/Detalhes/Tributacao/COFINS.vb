' Gathers four COFINS variants as separate properties, and nothing here limits how many of them a
' caller fills.
Namespace NFE.BaseNF.Informacoes.Detalhes.Tributacao

    Public Class COFINS
        Public Property COFINSAliq As COFINSAliq
        Public Property COFINSQtde As COFINSQtde
        Public Property COFINSNT As COFINSNT
        Public Property COFINSOutr As COFINSOutr
    End Class
End Namespace
