Namespace NFE.BaseNF.Informacoes.Detalhes.Tributacao

    ''' <summary>
    ''' Simples Nacional CSOSN 101 (with credit). pCredSN and vCredICMSSN are required by the
    ''' layout, so they are always written, 0 when nobody sets them.
    ''' </summary>
    Public Class ICMSSN101
        Public Property orig As String
        Public Property CSOSN As String
        Public Property pCredSN As Decimal
        Public Property vCredICMSSN As Decimal
    End Class

    ''' <summary>
    ''' CSOSN 201. The ICMS container holds a place for it; nothing in the program fills it.
    ''' </summary>
    Public Class ICMSSN201
    End Class

    ''' <summary>
    ''' CSOSN 202/203. The ICMS container holds a place for it; nothing in the program fills it.
    ''' </summary>
    Public Class ICMSSN202
    End Class

    ''' <summary>
    ''' CSOSN 500 (ICMS already charged by substitution): only origin and code.
    ''' </summary>
    Public Class ICMSSN500
        Public Property orig As String
        Public Property CSOSN As String
    End Class

    ''' <summary>
    ''' CSOSN 900. The own-operation and substitution values are optional groups in the layout:
    ''' each value is written only once it is set, so an item with just CSOSN and orig stays valid.
    ''' </summary>
    Public Class ICMSSN900
        Public Property orig As String
        Public Property CSOSN As String
        Public Property modBC As String
        Public Property vBC As Decimal?
        Public Property pICMS As Decimal?
        Public Property vICMS As Decimal?
        Public Property modBCST As String
        Public Property vBCST As Decimal?
        Public Property pICMSST As Decimal?
        Public Property vICMSST As Decimal?

        Public Function ShouldSerializevBC() As Boolean
            Return vBC.HasValue
        End Function

        Public Function ShouldSerializepICMS() As Boolean
            Return pICMS.HasValue
        End Function

        Public Function ShouldSerializevICMS() As Boolean
            Return vICMS.HasValue
        End Function

        Public Function ShouldSerializevBCST() As Boolean
            Return vBCST.HasValue
        End Function

        Public Function ShouldSerializepICMSST() As Boolean
            Return pICMSST.HasValue
        End Function

        Public Function ShouldSerializevICMSST() As Boolean
            Return vICMSST.HasValue
        End Function
    End Class

End Namespace
