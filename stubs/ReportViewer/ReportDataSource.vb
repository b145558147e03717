' Stand-in for Microsoft.Reporting.WinForms (ReportViewer): a named data source of a report, as the
' report forms' designers set it (Name, Value = a BindingSource over the DadosNFeDataSet table).

Public Class ReportDataSource

    Public Property Name As String

    Public Property Value As Object

    ''' <summary>The rows of Value: a list, a BindingSource, or a DataTable/DataSet (IListSource).</summary>
    Friend Function Itens() As IEnumerable
        If TypeOf Value Is IListSource Then Return CType(Value, IListSource).GetList()
        Return TryCast(Value, IEnumerable)
    End Function

    ''' <summary>The columns of Value's rows.</summary>
    Friend Function Colunas() As PropertyDescriptorCollection
        Dim lista = Itens()
        If lista Is Nothing Then Return New PropertyDescriptorCollection(Nothing)
        Return ListBindingHelper.GetListItemProperties(lista)
    End Function
End Class
