''' <summary>
''' Program update: downloads vUpdateNFe.zip and the extractor from the FTP server (ModuleFTP) into
''' the program's folder, one after the other, and shows when the download ends.
''' </summary>
Public Class AtualizarNFe

    Private Sub BtnAtualizar_Click(sender As Object, e As EventArgs) Handles BtnAtualizar.Click
        Try
            BtnAtualizar.Enabled = False
            Label1.Text = "Baixando vUpdateNFe.zip..."
            ModuleFTP.GetSizeFile()
            Timer1.Start()
        Catch ex As Exception
            Label1.Text = ex.Message
            BtnAtualizar.Enabled = True
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try
            ' ModuleFTP clears both flags when a download ends; the extractor is fetched after the zip.
            If ModuleFTP.start_download Then Exit Sub
            If ModuleFTP.start_downloadzip Then Exit Sub
            If Label1.Text = "Baixando vUpdateNFe.zip..." Then
                Label1.Text = "Baixando ExtrairZipRMNFe.exe..."
                ModuleFTP.GetSizeFileZipExe()
            Else
                Timer1.Stop()
                Label1.Text = "Atualização concluída!"
                BtnAtualizar.Enabled = True
            End If
        Catch ex As Exception
            Timer1.Stop()
            Label1.Text = ex.Message
            BtnAtualizar.Enabled = True
        End Try
    End Sub

    Private Sub BtnSair_Click(sender As Object, e As EventArgs) Handles BtnSair.Click
        Me.Close()
    End Sub
End Class
