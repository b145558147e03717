''' <summary>
''' Form whose shown behaviour is closing itself when btnSair is clicked.
''' </summary>
Public Class frmProcess

    Private Sub btnSair_Click(sender As Object, e As EventArgs) Handles btnSair.Click
        Me.Close()
    End Sub

End Class
