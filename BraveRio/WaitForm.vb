''' <summary>
''' Shows itself with WaitStart, repainting at once via Refresh, and closes itself with WaitStop.
''' </summary>
Public Class WaitForm

    Public Sub WaitStart()
        Me.Show()
        Me.Refresh()
    End Sub

    Public Sub WaitStop()
        Me.Close()
    End Sub

End Class
