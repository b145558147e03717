Public Class FrmConsultaEmpresa

    Private Sub FrmConsultaEmpresa_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Emitente_NFeTableAdapter.Fill(Me.DadosNFeDataSet.Emitente_NFe)
    End Sub

    ''' <summary>
    ''' The chosen company's code goes to the invoice window's emitter search box, and
    ''' FiltrarEmitente loads it there and remembers it in the settings.
    ''' </summary>
    Private Sub BtnSelecionar_Click(sender As Object, e As EventArgs) Handles BtnSelecionar.Click
        If Emitente_NFeBindingSource.Current Is Nothing Then Exit Sub
        FrmNotaFiscal.TextBoxBuscarEmitente.Text = CType(Emitente_NFeBindingSource.Current, DataRowView)("ControleEmitente").ToString
        FrmNotaFiscal.FiltrarEmitente()
        Me.Close()
    End Sub

    Private Sub BtnCancelar_Click(sender As Object, e As EventArgs) Handles BtnCancelar.Click
        Me.Close()
    End Sub

End Class
