Imports System.Windows.Forms
Imports BraveRio

' The program's update by FTP (ModuleFTP, AtualizarNFe) against the FTP server on
' 127.0.0.1:2121 (vsftpd from Debian, user ftpuser1; its local root is BRAVERIO_FTP_ROOT).
<Collection("DadosNFe")>
Public Class AtualizacaoFtpTests

    ''' <summary>
    ''' The FTP user's local root: an upload must appear here, and files written here are what the
    ''' update downloads.
    ''' </summary>
    Private Shared ReadOnly RaizFtp As String = If(Environment.GetEnvironmentVariable("BRAVERIO_FTP_ROOT"), "/tmp/braverio-ftp")

    <Fact>
    Public Sub FileUploadedReachesTheServer()
        Dim marca = Janelas.Marca()
        ' The per-run mark in the file name keeps a file left by an earlier run from satisfying
        ' the assert.
        Dim local = Path.Combine(Path.GetTempPath(), "envio" & marca & ".txt")
        File.WriteAllText(local, "conteudo " & marca)
        ' The upload's box is answered OK; the result is then checked by reading the file straight
        ' from the server's folder, not through FTP.
        Janelas.Respondendo(DialogResult.OK, Sub() ModuleFTP.FtpUploadFile(local, "ftp://127.0.0.1:2121/envio" & marca & ".txt", ModuleFTP.usuarioftp, ModuleFTP.senhaftp))
        Assert.Equal("conteudo " & marca, File.ReadAllText(Path.Combine(RaizFtp, "envio" & marca & ".txt")))
    End Sub

    <Fact>
    Public Sub UpdateIsDownloadedIntoTheProgramFolder()
        Dim marca = Janelas.Marca()
        File.WriteAllText(Path.Combine(RaizFtp, "vUpdateNFe.zip"), "zip " & marca)
        File.WriteAllText(Path.Combine(RaizFtp, "ExtrairZipRMNFe.exe"), "exe " & marca)
        Dim pasta = Path.Combine(Path.GetTempPath(), "atualiza" & marca)
        Directory.CreateDirectory(pasta)
        ' The module's download folder is pointed at a fresh temp folder, so only this run's
        ' downloads can be found there.
        ModuleFTP.download_dir = pasta

        Dim atualizar = Janelas.Padrao(Of AtualizarNFe)()
        atualizar.Show()
        atualizar.BtnAtualizar.PerformClick()
        Dim limite = Date.Now.AddSeconds(30)
        ' The label may change only after the click returns, so events are pumped for up to 30
        ' seconds; DoEvents lets the form's handlers run on this thread meanwhile.
        While atualizar.Label1.Text <> "Atualização concluída!" AndAlso Date.Now < limite
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While

        ' Checked after the loop so a timeout fails showing the label's actual text.
        Assert.Equal("Atualização concluída!", atualizar.Label1.Text)
        ' The program's backslash paths (MONO_IOMAP) put the files in the folder.
        Assert.Equal("zip " & marca, File.ReadAllText(Path.Combine(pasta, "vUpdateNFe.zip")))
        Assert.Equal("exe " & marca, File.ReadAllText(Path.Combine(pasta, "ExtrairZipRMNFe.exe")))
        Janelas.Fecha(atualizar)
    End Sub

End Class
