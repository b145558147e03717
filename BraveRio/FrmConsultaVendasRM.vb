Partial Public Class FrmConsultaVendasRM
    Inherits System.Windows.Forms.Form

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Closing does not save: edits not yet written by the save button are dropped.
        Close()
    End Sub

    Private Sub TAB_VENDABindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        ' Validate commits the value still being typed in the focused cell, so it reaches the
        ' bound row before the save.
        Me.Validate()
        ' EndEdit pushes the current row's pending edit into the table; without it, the last
        ' edited sale would be left out of UpdateAll.
        Me.TAB_VENDABindingSource.EndEdit()
        ' Writes the inserted, changed and deleted rows of every table in the dataset in one call.
        ' Any database error is raised to the caller, since nothing here catches it.
        Me.TableAdapterManager.UpdateAll(Me.DadosNFeDataSet)

    End Sub

    Private Sub FrmConsultaVendasRM_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Mono drops the relation named in the designer while both binding sources initialize;
        ' naming it again, and resetting the sales source once filled, lets the sold items follow
        ' the sale there too.
        TAB_VENDA_PRODUTOSBindingSource.DataMember = "TAB_VENDA_TAB_VENDA_PRODUTOS"
        ' Sold items are filled before the sales, so both tables in the dataset are loaded by the
        ' time the grid shows the sales.
        Me.TAB_VENDA_PRODUTOSTableAdapter.Fill(Me.DadosNFeDataSet.TAB_VENDA_PRODUTOS)
        Me.TAB_VENDATableAdapter.Fill(Me.DadosNFeDataSet.TAB_VENDA)
        TAB_VENDABindingSource.ResetBindings(True)
        ' Mono maps a grid's columns only when it is bound: bind the items grid again now that its list holds rows.
        TAB_VENDA_PRODUTOSDataGridView.DataSource = Nothing : TAB_VENDA_PRODUTOSDataGridView.DataSource = TAB_VENDA_PRODUTOSBindingSource

    End Sub

End Class
