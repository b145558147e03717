' Lists, zips and emails one month's XML files for one issuer. Every handler builds the same
' folder path from the issuer text box, the XML kind combo and the month and year combos. Load
' preselects the previous month and keeps the open and zip buttons off. Listing the files turns
' them on. Zipping creates the archive only if it is absent, then calls EnviaEmail and closes the
' form.
Imports System.IO
Imports RM.MontarXml
Imports Ionic.Zip
Imports System.Net.Mail

Public Class FrmArquivosXml

    ''' <summary>
    ''' Wait form shown during sending; it is a field so the Catch block in EnviaEmail can still
    ''' stop it after a failure.
    ''' </summary>
    Dim Processo As ProcessoForm

#Region "Criar Variaveis"
    Private Sub CriarVariveis_Mostrar_Conteudo()
        Dim cnpjEmitente As String = Me.CnpjEmitenteMaskedTextBox.Text
        Dim diretorio As String = Directory.GetCurrentDirectory() & "\" & cnpjEmitente & "\"
        Dim mes As String = Me.ComboBoxMes.Text ' Montamos todo o caminho da pasta
        Dim ano As String = Me.ComboBoxAno.Text
        Dim Mes_Ano As String = mes + "-" + ano
        ' For example, if the current directory is C:\App, the issuer text is X, the kind is K and
        ' the month and year are 03 and 2024, the path is C:\App\X\Xml\K\Mês 03-2024.
        Dim Caminho As String = diretorio + "Xml" + "\" & Me.ComboBoxXmls.Text & "\" & "Mês" & " " & Mes_Ano
        Try
            Me.ListBox1.Items.Clear() 'Limpa o Itens do objeto
            ' GetFiles throws if the folder does not exist; the Catch then shows the error, and
            ' the buttons keep their earlier state.
            For Each Arquivo In Directory.GetFiles(Caminho) 'Vai pegar todos in arquivos da pasta
                Me.Refresh()
                Me.ListBox1.Items.Add(Arquivo) ' Coloca os arquivos da pasta no ListBox
            Next
            Me.Label1.Text = Me.ListBox1.Items.Count.ToString + " Arquivos Encontrados na Pasta!"

            Me.BtnAbrirPastaXml.Enabled = True
            Me.BtnZipar.Enabled = True
            ' Nothing in this form turns the show button back on, so the list can only be built
            ' once per opening.
            Me.BtnMostrarArquivos.Enabled = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CriarVariveis_CarregaLoad()
        Dim mes As String = Date.Now.ToString("MM")
        Dim ano As String = Date.Now.ToString("yyyy")
        ' mes is a string such as "03"; late-bound arithmetic turns it into 2, stored back as "2".
        ' January gives "0".
        Dim mesAnterior As String = mes - Val(1)
        ' January rolls back to month 12 of the previous year.
        If mesAnterior = "0" Then
            mesAnterior = "12"
            ano = Date.Now.AddYears(-1).ToString("yyyy")
        End If
        ' The string is compared numerically; months 1 to 9 go through Extension.ZeroaEsquerda,
        ' while 10 to 12 are used as they are.
        If mesAnterior < 10 Then
            Me.ComboBoxMes.Text = Extension.ZeroaEsquerda(mesAnterior.ToUpper.Trim)
        Else
            Me.ComboBoxMes.Text = mesAnterior
        End If
        Me.ComboBoxAno.Text = ano
        Me.Emitente_NFeTableAdapter.Fill(Me.DadosNFeDataSet.Emitente_NFe)
        ' Opening and zipping stay off until files have been listed for the chosen month.
        Me.BtnAbrirPastaXml.Enabled = False
        Me.BtnZipar.Enabled = False
    End Sub
#End Region

#Region "Botao"

    Private Sub BtnMostrarArquivos_Click(sender As System.Object, e As System.EventArgs) Handles BtnMostrarArquivos.Click
        CriarVariveis_Mostrar_Conteudo()
    End Sub

    Private Sub Form1_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        CriarVariveis_CarregaLoad()
    End Sub

    Private Sub BtnAbrirPastaXmlEnviados_Click(sender As Object, e As System.EventArgs) Handles BtnAbrirPastaXml.Click
        Try
            Dim cnpjEmitente As String = Me.CnpjEmitenteMaskedTextBox.Text
            Dim diretorio As String = Directory.GetCurrentDirectory() & "\" & cnpjEmitente & "\"
            Dim mes As String = Me.ComboBoxMes.Text ' Montamos todo o caminho da pasta
            Dim ano As String = Me.ComboBoxAno.Text
            Dim Mes_Ano As String = mes + "-" + ano
            Dim Caminho As String = diretorio + "Xml" + "\" & Me.ComboBoxXmls.Text & "\" & "Mês" & " " & Mes_Ano
            ' Any error while opening the folder is swallowed, so the user gets no message.
            Abre(Caminho)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SairToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles SairToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub MostrarArquivosXmlToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles MostrarArquivosXmlToolStripMenuItem.Click
        Me.BtnMostrarArquivos.PerformClick()
    End Sub

    Private Sub AbrirPastaXmlToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles AbrirPastaXmlToolStripMenuItem.Click
        Me.BtnAbrirPastaXml.PerformClick()
    End Sub

#End Region

    ''' <summary>
    ''' Attaches the zip from the month folder and builds the message from My.Settings. It asks for
    ''' confirmation, then sends synchronously between WaitStart and WaitStop. If the zip is
    ''' missing, creating the Attachment throws and the error is shown.
    ''' </summary>
    Public Sub EnviaEmail()
        Dim Email As System.Net.Mail.MailMessage = Nothing
        Dim smtp As System.Net.Mail.SmtpClient = Nothing
        Try
            Me.BtnZipar.Enabled = False
            Dim cnpjEmitente As String = Me.CnpjEmitenteMaskedTextBox.Text
            Dim diretorio As String = Directory.GetCurrentDirectory() & "\" & cnpjEmitente & "\"
            Dim mes As String = Me.ComboBoxMes.Text ' Montamos todo o caminho da pasta
            Dim ano As String = Me.ComboBoxAno.Text
            Dim Mes_Ano As String = mes + "-" + ano
            Dim Caminho As String = diretorio + "Xml" + "\" & Me.ComboBoxXmls.Text & "\" & "Mês" & " " & Mes_Ano

            Dim Arquivos As String = Caminho + "\" & "Arquivos Xml" & " " & "Mês" & " " & Mes_Ano & ".Zip"

            Email = New System.Net.Mail.MailMessage

            'define o assunto da mensagem
            Email.Subject = My.Settings.EmailSubject
            'Informa o email de quem vai receber
            Email.[To].Add(My.Settings.EmailToAdd)
            'Informa o email de quem está enviando
            Email.From = New System.Net.Mail.MailAddress(My.Settings.EmailFrom)
            'Adiciona o anexo
            Email.Attachments.Add(New System.Net.Mail.Attachment(Arquivos))

            'preenche o corpo do email
            Email.Body = My.Settings.EmailBody

            'define o servidor de SMTP
            smtp = New System.Net.Mail.SmtpClient(My.Settings.EmailSMTP)
            smtp.EnableSsl = My.Settings.EmailSMTP_SSL

            Dim Msg As String

            Msg = My.Settings.EmailBody & vbLf

            'Informando os dados de autenticação SMTP
            smtp.Credentials = New System.Net.NetworkCredential(My.Settings.EmailAutentica, My.Settings.EmailSenhaAutentica)
            ' CInt throws if the port setting is not numeric; the Catch below reports it.
            smtp.Port = CInt(My.Settings.EmailSMTPPorta)

            Dim Resp As Integer = MessageBox.Show("Confirma o envio dos arquivos para o email" & " " & My.Settings.EmailToAdd, "Mensagem!", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If Resp = DialogResult.Yes Then
                Processo = New ProcessoForm
                Processo.WaitStart()
                smtp.Send(Email)
                Processo.WaitStop()
                Processo = Nothing
                ' Set only after Send returns without an exception; declining the prompt leaves it
                ' unchanged.
                My.Settings.EmailArquivosEnviados = True
                MessageBox.Show("Enviado!", "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            ' Stops the wait form when Send fails, so it is not left open.
            If Processo IsNot Nothing Then
                Processo.WaitStop()
            End If
            Processo = Nothing
            MessageBox.Show(ex.Message, "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Disposing the message also releases the attachment's hold on the zip file.
            If Email IsNot Nothing Then Email.Dispose()
            If smtp IsNot Nothing Then smtp.Dispose()
        End Try
        Me.BtnZipar.Enabled = True
    End Sub

    Private Sub BtnZipar_Click(sender As Object, e As System.EventArgs) Handles BtnZipar.Click
        Dim cnpjEmitente As String = Me.CnpjEmitenteMaskedTextBox.Text
        Dim diretorio As String = Directory.GetCurrentDirectory() & "\" & cnpjEmitente & "\"
        Dim mes As String = Me.ComboBoxMes.Text ' Montamos todo o caminho da pasta
        Dim ano As String = Me.ComboBoxAno.Text
        Dim Mes_Ano As String = mes + "-" + ano
        Dim Caminho As String = diretorio + "Xml" + "\" & Me.ComboBoxXmls.Text & "\" & "Mês" & " " & Mes_Ano

        ' An existing archive is not rebuilt, so files added to the folder after the first zip are
        ' not in the mailed archive.
        Dim existe As Boolean = File.Exists(Caminho + "\" + "Arquivos Xml" & " " & "Mês" & " " & Mes_Ano & ".Zip")
        If existe = True Then ' Verifica se o arquivo ja existe
            MessageBox.Show("Arquivo ja estava zipado!", "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            ' The archive is written inside the same folder it compresses.
            Using zip As New ZipFile(Caminho + "\" + "Arquivos Xml" & " " & "Mês" & " " & Mes_Ano & ".Zip")
                zip.AddDirectory(Caminho)
                zip.Save()
                zip.Dispose()
            End Using

        End If
        ' Email runs for both a new and an existing archive. The form closes even if the user
        ' declined or the send failed.
        EnviaEmail()
        Me.Close()
    End Sub


    Private Sub FrmArquivosXml_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the form, as the Sair menu item does.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub


End Class
