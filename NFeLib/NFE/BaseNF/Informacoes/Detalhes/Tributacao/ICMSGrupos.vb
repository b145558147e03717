Namespace NFE.BaseNF.Informacoes.Detalhes.Tributacao

    ''' <summary>
    ''' ICMS00 group (CST 00). XmlSerializer writes the elements in the order declared, the order of
    ''' the NF-e 4.00 layout.
    ''' </summary>
    Public Class ICMS00
        Public Property orig As String
        Public Property CST As String
        Public Property modBC As String
        Public Property vBC As Decimal
        Public Property pICMS As Decimal
        Public Property vICMS As Decimal
    End Class

    ''' <summary>
    ''' ICMS20 group (CST 20, reduced base). pRedBC is required by the layout, so it is always
    ''' written, 0 when nobody sets it.
    ''' </summary>
    Public Class ICMS20
        Public Property orig As String
        Public Property CST As String
        Public Property modBC As String
        Public Property pRedBC As Decimal
        Public Property vBC As Decimal
        Public Property pICMS As Decimal
        Public Property vICMS As Decimal
    End Class

    ''' <summary>
    ''' ICMS30 group. The ICMS container holds a place for it; nothing in the program fills it.
    ''' </summary>
    Public Class ICMS30
    End Class

    ''' <summary>
    ''' ICMS70 group. The ICMS container holds a place for it; nothing in the program fills it.
    ''' </summary>
    Public Class ICMS70
    End Class

    ''' <summary>
    ''' ICMS90 group (CST 90): own operation, then substitution, each written as set.
    ''' </summary>
    Public Class ICMS90
        Public Property orig As String
        Public Property CST As String
        Public Property modBC As String
        Public Property vBC As Decimal
        Public Property pICMS As Decimal
        Public Property vICMS As Decimal
        Public Property modBCST As String
        Public Property vBCST As Decimal
        Public Property pICMSST As Decimal
        Public Property vICMSST As Decimal
    End Class

End Namespace
