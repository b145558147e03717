''' <summary>
''' Handles Panel1's Paint event with a handler that adds no drawing of its own.
''' </summary>
Public Class SplashScreen1
    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub
End Class
