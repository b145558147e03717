Imports System.ComponentModel
Imports System.IO
Imports System.Net
Imports System.Threading

Module ModuleFTP
    Dim FrmAtualiza As AtualizarNFe

    Public usuarioftp As String = System.Configuration.ConfigurationManager.AppSettings("UsuarioFtpAtualizacao")
    Public senhaftp As String = System.Configuration.ConfigurationManager.AppSettings("SenhaFtpAtualizacao")
    Public ftp_root As String = System.Configuration.ConfigurationManager.AppSettings("UrlFtpAtualizacao")
    Public download_dir As String = Application.StartupPath

    Private WithEvents WClient As New WebClient

    Public MaxValue As String
    Public TH1 As Thread

    Public start_download As Boolean
    Public start_downloadzip As Boolean


    Public Sub GetSizeFile()
        Dim dr As FtpWebRequest = WebRequest.Create(ftp_root & "/vUpdateNFe.zip")

        '-----------------------------------------------------------------------------------------------------
        'Coloca dados de Login
        dr.Credentials = New NetworkCredential(usuarioftp, senhaftp) 'Passa o login se ele sabe, não precisa de crendenciais
        '-----------------------------------------------------------------------------------------------------

        dr.Method = "SIZE"
        Dim frs As FtpWebResponse = dr.GetResponse 'Faz um FTP Response 
        Dim tamano As String = frs.ContentLength 'Pega o tamanho do response

        MaxValue = tamano.ToString

        start_download = True
        TH1 = New Thread(AddressOf DownloadFile)
        TH1.IsBackground = True
        TH1.Start()

    End Sub

    Public Sub GetSizeFileZipExe()
        Dim dr As FtpWebRequest = WebRequest.Create(ftp_root & "/ExtrairZipRMNFe.exe")

        '-----------------------------------------------------------------------------------------------------
        'Coloca dados de Login
        dr.Credentials = New NetworkCredential(usuarioftp, senhaftp) 'Passa o login se ele sabe, não precisa de crendenciais
        '-----------------------------------------------------------------------------------------------------

        dr.Method = "SIZE"
        Dim frs As FtpWebResponse = dr.GetResponse 'Faz um FTP Response 
        Dim tamano As String = frs.ContentLength 'Pega o tamanho do response

        MaxValue = tamano.ToString

        start_downloadzip = True
        TH1 = New Thread(AddressOf DownloadFileZipExe)
        TH1.IsBackground = True
        TH1.Start()

    End Sub

    Private Sub DownloadFile()
        Dim URLADD As New Uri(ftp_root & "/vUpdateNFe.zip")

        '-----------------------------------------------------------------------------------------------------
        'Coloca dados de Login
        WClient.Credentials = New NetworkCredential(usuarioftp, senhaftp) 'Passa o login se ele sabe, não precisa de crendenciais
        '-----------------------------------------------------------------------------------------------------

        WClient.DownloadFileAsync(URLADD, download_dir & "\vUpdateNFe.zip") 'Pega o arquivo FTP e salva

    End Sub

    Private Sub DownloadFileZipExe()
        Dim URLADD As New Uri(ftp_root & "/ExtrairZipRMNFe.exe")

        '-----------------------------------------------------------------------------------------------------
        'Coloca dados de Login
        WClient.Credentials = New NetworkCredential(usuarioftp, senhaftp) 'Passa o login se ele sabe, não precisa de crendenciais
        '-----------------------------------------------------------------------------------------------------

        WClient.DownloadFileAsync(URLADD, download_dir & "\ExtrairZipRMNFe.exe") 'Pega o arquivo FTP e salva

    End Sub

    Sub WClient_DownloadFileCompleted(ByVal sender As Object, ByVal e As AsyncCompletedEventArgs) Handles WClient.DownloadFileCompleted
        start_download = False
        start_downloadzip = False
    End Sub


    Public Sub FtpUploadFile(ByVal filetoupload As String, ByVal ftpuri As String, ByVal ftpusername As String, ByVal ftppassword As String)
        Dim request As FtpWebRequest = WebRequest.Create(ftpuri)

        Try

            request.Method = WebRequestMethods.Ftp.UploadFile
            request.Credentials = New NetworkCredential(ftpusername, ftppassword)

            Dim fileData = System.IO.File.ReadAllBytes(filetoupload)
            request.ContentLength = fileData.Length
            Using requestStream As Stream = request.GetRequestStream()
                requestStream.Write(fileData, 0, fileData.Length)
                requestStream.Close()

            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        MessageBox.Show("Process Complete")
    End Sub
End Module
