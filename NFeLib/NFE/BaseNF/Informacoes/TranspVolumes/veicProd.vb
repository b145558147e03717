Namespace NFE.BaseNF.Informacoes.TranspVolumes

    ''' <summary>
    ''' New-vehicle detail (prod/veicProd). prod holds a place for it; nothing in the program fills
    ''' it.
    ''' </summary>
    Public Class veicProd
    End Class

End Namespace
