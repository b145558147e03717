Public Class FrmParcelasDup

    Private Sub BtnGerar_Click(sender As Object, e As EventArgs) Handles BtnGerar.Click
        ' GerarParcelasAutomatica reads QtdParcComboBox and ValorParcTextBox and closes this form.
        FrmNotaFiscal.GerarParcelasAutomatica()
    End Sub

    Private Sub BtnCancelar_Click(sender As Object, e As EventArgs) Handles BtnCancelar.Click
        Me.Close()
    End Sub

End Class
