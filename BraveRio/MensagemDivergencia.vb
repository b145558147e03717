''' <summary>
''' Dialog where Button2 only closes the form, while Button1 first calls LerXml.AlteraValorNFeXml,
''' then closes it.
''' </summary>
Public Class MensagemDivergencia
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Runs before Close, so the form stays open until this call returns.
        LerXml.AlteraValorNFeXml()
        Me.Close()
    End Sub
End Class
