''' <summary>
''' Wait window shown while a long call (sending an e-mail) runs on the UI thread.
''' </summary>
Public Class ProcessoForm

    Public Sub WaitStart()
        Me.Show()
        Me.Refresh()
    End Sub

    Public Sub WaitStop()
        Me.Close()
    End Sub
End Class
