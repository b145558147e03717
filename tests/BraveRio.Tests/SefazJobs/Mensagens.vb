Imports System.Reflection
Imports System.Windows.Forms

' Answers the message boxes a job shows with their default button (Yes / OK), where FechaMensagens only closes
' them (a closed Yes/No box answers Cancel); lets the test work in another window the job opens as a dialog, then
' closes it; returns "caption: text" of each box.
Public Module Mensagens

    Public Function Respondendo(job As Action, Optional naJanela As Action(Of Form) = Nothing) As List(Of String)
        Dim textos As New List(Of String)
        Dim vistas As New HashSet(Of Form)
        Using relogio As New Timer()
            relogio.Interval = 100
            AddHandler relogio.Tick,
                Sub()
                    For Each janela As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        If vistas.Contains(janela) Then Continue For
                        If janela.Modal AndAlso janela.AcceptButton IsNot Nothing Then
                            vistas.Add(janela)
                            Dim texto = janela.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                            textos.Add(janela.Text & ": " & If(texto Is Nothing, "", CStr(texto.GetValue(janela))))
                            janela.AcceptButton.PerformClick()
                        ElseIf janela.Modal AndAlso naJanela IsNot Nothing Then
                            ' Another window of the program: the test works in it, then it is closed (disposed
                            ' when its bound boxes keep it from closing under Mono).
                            vistas.Add(janela)
                            textos.Add(janela.Text)
                            naJanela(janela)
                            janela.Close()
                            If Not janela.IsDisposed Then janela.Dispose()
                        End If
                    Next
                End Sub
            relogio.Start()
            job()
        End Using
        Return textos
    End Function

End Module
