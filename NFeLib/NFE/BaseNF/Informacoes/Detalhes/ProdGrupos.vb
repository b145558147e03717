Namespace NFE.BaseNF.Informacoes.Detalhes

    ''' <summary>
    ''' Import declaration (prod/DI). prod holds a place for it; nothing in the program fills it.
    ''' </summary>
    Public Class DI
    End Class

    ''' <summary>
    ''' Export detail (prod/detExport). prod holds a place for it; nothing in the program fills it.
    ''' </summary>
    Public Class detExport
    End Class

    ''' <summary>
    ''' Batch of a traced product (prod/rastro): batch number and quantity, as the DANFE prints
    ''' them.
    ''' </summary>
    Public Class rastro
        Public Property nLote As String
        Public Property qLote As Decimal
    End Class

    ''' <summary>
    ''' Medicine detail (prod/med). prod holds a place for it; nothing in the program fills it.
    ''' </summary>
    Public Class med
    End Class

    ''' <summary>
    ''' Weapon detail (prod/arma). prod holds a place for it; nothing in the program fills it.
    ''' </summary>
    Public Class arma
    End Class

    ''' <summary>
    ''' Fuel detail (prod/comb). prod holds a place for it; nothing in the program fills it.
    ''' </summary>
    Public Class comb
    End Class

End Namespace
