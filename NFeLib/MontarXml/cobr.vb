Imports System.Xml.Serialization

Namespace Global.RM.MontarXml

    ''' <summary>
    ''' Billing (cobr): the invoice bill and its instalments.
    ''' </summary>
    Public Class cobr
        Public Property fat As fat
        <XmlElement("dup")> Public Property dup As List(Of dup)
    End Class

    ''' <summary>
    ''' The bill: number, original, discount and net values.
    ''' </summary>
    Public Class fat
        Public Property nFat As String
        Public Property vOrig As Decimal
        Public Property vDesc As Decimal
        Public Property vLiq As Decimal
    End Class

    ''' <summary>
    ''' One instalment: number, due date (written as yyyy-MM-dd) and value.
    ''' </summary>
    Public Class dup
        Public Property nDup As String
        <XmlElement(DataType:="date")> Public Property dVenc As Date
        Public Property vDup As Decimal
    End Class

    ''' <summary>
    ''' Payment group: one payment detail and the change.
    ''' </summary>
    Public Class pag
        Public Property detPag As DetPag
        Public Property vTroco As Decimal?

        Public Function ShouldSerializevTroco() As Boolean
            Return vTroco.HasValue
        End Function
    End Class

    ''' <summary>
    ''' Payment detail: means of payment and amount.
    ''' </summary>
    Public Class DetPag
        Public Property tPag As String
        Public Property vPag As Decimal
    End Class

    ''' <summary>
    ''' Additional information: text for the tax office, then for the taxpayer; empty texts are
    ''' left out.
    ''' </summary>
    Public Class infAdic
        Public Property infAdFisco As String
        Public Property infCpl As String

        Public Function ShouldSerializeinfAdFisco() As Boolean
            Return Not String.IsNullOrEmpty(infAdFisco)
        End Function

        Public Function ShouldSerializeinfCpl() As Boolean
            Return Not String.IsNullOrEmpty(infCpl)
        End Function
    End Class

End Namespace
