Imports System.Windows.Forms

' Answers the message boxes that a job of the program shows (OK, or the default button) so that a
' test can run the job under Xvfb; returns the captions of the boxes.
Public Module FechaMensagens

    Public Function Durante(job As Action) As List(Of String)
        Dim textos As New List(Of String)
        Using relogio As New Timer()
            relogio.Interval = 100
            AddHandler relogio.Tick,
                Sub()
                    For Each janela As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        If janela.Modal Then
                            textos.Add(janela.Text)
                            janela.Close()
                        End If
                    Next
                End Sub
            relogio.Start()
            job()
        End Using
        Return textos
    End Function

End Module
