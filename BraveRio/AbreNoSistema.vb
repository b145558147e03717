' Mono 6.8 hands no file, folder or address to xdg-open (its shell start gives up before trying it): there the
' program hands them over itself, with the system's separators. What exists nowhere fails as before.
Module AbreNoSistema

    Public Sub Abre(caminho As String)
        Try
            Process.Start(caminho)
        Catch When Type.GetType("Mono.Runtime") IsNot Nothing AndAlso (caminho.Contains("://") OrElse IO.File.Exists(caminho) OrElse IO.Directory.Exists(caminho))
            Process.Start("xdg-open", """" & caminho.Replace("\", "/") & """")
        End Try
    End Sub

End Module
