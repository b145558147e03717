Public Class FrmNotasPorEmpresa

    Sub AplicaEmpresa()
        For Each rows As DataGridViewRow In Cabecalho_NFeDataGridView.Rows()
            ' Cell 15 is the NomeEmitNFeCab column; reordering the grid's columns changes which
            ' field receives the name. The name goes into the row's field bound to that column:
            ' Mono's grid does not write a cell value set in code back to its row.
            rows.DataBoundItem(Cabecalho_NFeDataGridView.Columns(15).DataPropertyName) = NomeEmitenteTextBox.Text
        Next

        SalvarempresaCab()
    End Sub
    Private Sub SalvarempresaCab()
        Validate()
        ' Commits the pending row edit so Update sees it.
        Cabecalho_NFeBindingSource.EndEdit()
        Cabecalho_NFeTableAdapter.Update(DadosNFeDataSet.Cabecalho_NFe)
    End Sub

    Private Sub FrmNotasPorEmpresa_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Emitente_NFeTableAdapter.Fill(DadosNFeDataSet.Emitente_NFe)
        Cabecalho_NFeTableAdapter.Fill(DadosNFeDataSet.Cabecalho_NFe)
        Itens_NFeTableAdapter.Fill(DadosNFeDataSet.Itens_NFe)
        ' Mono maps a grid's columns only when it is bound: bind the invoices grid again now that its list holds rows.
        Cabecalho_NFeDataGridView.DataSource = Nothing : Cabecalho_NFeDataGridView.DataSource = Cabecalho_NFeBindingSource
    End Sub

    ' Under Mono another company's invoices are read at the place of the invoice chosen before (past their
    ' end, or at none where the company had none) until they are in: the first invoice is chosen, and the
    ' items let go of their relation, before the invoices change.
    Private Sub Emitente_NFeBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles Emitente_NFeBindingSource.CurrentChanged
        Cabecalho_NFeBindingSource.Position = 0
        Itens_NFeBindingSource.DataMember = ""
    End Sub

    ' Mono drops the relation the designer names (before the source), and the handler above lets it go: it
    ' is named again, and the items grid bound again (Mono maps its columns only then), for each invoice
    ' chosen, the first one after the fills too.
    Private Sub Cabecalho_NFeBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles Cabecalho_NFeBindingSource.CurrentChanged
        Itens_NFeBindingSource.DataMember = "Cabecalho_NFe_Itens_NFe"
        Itens_NFeDataGridView.DataSource = Nothing : Itens_NFeDataGridView.DataSource = Itens_NFeBindingSource
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        AplicaEmpresa()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click, SairToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
