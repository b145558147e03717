Namespace NFE.BaseNF.Informacoes.Detalhes.Tributacao

    ''' <summary>
    ''' COFINS by rate. All four elements are required by the layout and always written.
    ''' </summary>
    Public Class COFINSAliq
        Public Property CST As String
        Public Property vBC As Decimal
        Public Property pCOFINS As Decimal
        Public Property vCOFINS As Decimal
    End Class

    ''' <summary>
    ''' COFINS by quantity. The COFINS container holds a place for it; nothing in the program
    ''' fills it.
    ''' </summary>
    Public Class COFINSQtde
    End Class

    ''' <summary>
    ''' COFINS for other operations, by rate. vCOFINS is required by the layout, so it is always
    ''' written, 0 when nobody sets it.
    ''' </summary>
    Public Class COFINSOutr
        Public Property CST As String
        Public Property vBC As Decimal
        Public Property pCOFINS As Decimal
        Public Property vCOFINS As Decimal
    End Class

End Namespace
