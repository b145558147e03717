' Emails an authorized NF-e XML file for one note to a chosen recipient. On load the form fills
' the emitter table and either the header for the note open in FrmNotaFiscal, which also prefills
' the recipient, or all headers, and it defaults month and year to the current ones. Typing a note
' number and pressing Enter reloads the header by that number and clicks OK, which runs
' EnviaEmail. EnviaEmail builds the XML path from the working directory, the emitter CNPJ text,
' the month-year and the note Id, applies the SMTP settings, asks for confirmation and sends while
' a wait form is shown.
Imports System.IO
Imports System.Windows.Forms
Imports System.Net.Mail
Imports System.Net
Imports ConsultaCNPJ
Imports System.Security.Cryptography
Imports RM.Autorizacao

Public Class FrmEnviaEmail

#Region "EnviaEmail"
    ''' <summary>
    ''' Holds the wait form only while a send runs and is reset to Nothing afterwards.
    ''' </summary>
    Dim Processo As ProcessoForm
#Region "EnviaEmail"

    Public Sub EnviaEmail()
        Dim ObjEmail As MailMessage = Nothing
        Dim SmtpServer As SmtpClient = Nothing
        Try

            Dim cnpjEmitente As String
            cnpjEmitente = CnpjEmitenteMaskedTextBox.Text


            Dim CaminhoAplicacao As String
            ' Rooted at the process working directory, not the executable folder; a CNPJ text
            ' "123" gives "<cwd>\123\".
            CaminhoAplicacao = Directory.GetCurrentDirectory() + "\" & cnpjEmitente & "\"

            Dim CaminhoPdf As String
            Dim CaminhoXmlEnviado As String

            Dim mes As String
            Dim ano As String
            Dim mesAno As String

            mes = ComboBoxMes.Text
            ano = ComboBoxAno.Text

            ' The month text and year text are joined with a hyphen, so "MM" and "yyyy" give
            ' "MM-yyyy", which names the "Mês" folder.
            mesAno = mes & "-" & ano

            Dim CaminhoXml5 As String
            CaminhoXml5 = CaminhoAplicacao + "Xml\5 - Autorizadas\Mês " + mesAno

            CaminhoPdf = CaminhoAplicacao + "\Pdf\" & IdNFeCabTextBox.Text & ".Pdf"
            CaminhoXmlEnviado = CaminhoXml5 + "\" & IdNFeCabTextBox.Text & ".Xml"

            ObjEmail = New MailMessage
            ObjEmail.Subject = My.Settings.EmailSubject
            ObjEmail.To.Add(ComboBoxEnvEmail.Text)
            ObjEmail.From = New System.Net.Mail.MailAddress(My.Settings.EmailFrom)
            ' Building the Attachment opens the file, so a missing XML throws here, before any
            ' confirmation, and the outer Catch shows the message.
            ObjEmail.Attachments.Add(New Attachment(CaminhoXmlEnviado))
            ObjEmail.Body = My.Settings.EmailBody


            SmtpServer = New SmtpClient(My.Settings.EmailSMTP)
            SmtpServer.EnableSsl = My.Settings.EmailSMTP_SSL

            Dim Body As String
            Body = My.Settings.EmailBody + Chr(10)


            SmtpServer.Credentials = New NetworkCredential(My.Settings.EmailAutentica, My.Settings.EmailSenhaAutentica)
            ' CInt throws on a non-numeric port setting, and the outer Catch handles it.
            SmtpServer.Port = CInt(My.Settings.EmailSMTPPorta)

            Dim SimNao As Integer
            SimNao = MessageBox.Show("Confirma o envio do arquivo Xml para o email " & ComboBoxEnvEmail.Text, "Mensagem!", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            ' Only Yes sends; No skips straight to the Finally that disposes both objects.
            If SimNao = vbYes Then
                Processo = New ProcessoForm
                Processo.WaitStart()
                Try
                    SmtpServer.Send(ObjEmail)
                Finally
                    Processo.WaitStop()
                    Processo = Nothing
                End Try
                ' Reached only when Send returns without an exception.
                My.Settings.EmailArquivosEnviados = True
                MessageBox.Show("Enviado!", "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Disposing the message also releases the attachment's file handle.
            If ObjEmail IsNot Nothing Then ObjEmail.Dispose()
            If SmtpServer IsNot Nothing Then SmtpServer.Dispose()
        End Try

    End Sub


#End Region

#End Region

    Private Sub FrmEnviaEmail_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Emitente_NFeTableAdapter.Fill(Me.DadosNFeDataSet.Emitente_NFe)

        If FrmNotaFiscal.Visible = True Then

            ' CInt throws if the FrmNotaFiscal control text is not an integer, and Load has no
            ' handler for it.
            Me.Cabecalho_NFeTableAdapter.FillControleNFeCab(Me.DadosNFeDataSet.Cabecalho_NFe, CInt(FrmNotaFiscal.ControleNFeCabTextBox.Text))
            ComboBoxEnvEmail.Text = Me.EmailDestNFeCabTextBox.Text

        Else
            Me.Cabecalho_NFeTableAdapter.Fill(Me.DadosNFeDataSet.Cabecalho_NFe)

        End If

        ' Two-digit month and four-digit year match the folder naming used by EnviaEmail.
        ComboBoxMes.Text = DateTime.Now.ToString("MM")
        ComboBoxAno.Text = DateTime.Now.ToString("yyyy")

        Me.TextBoxNumNFe.Focus()

    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        EnviaEmail()

    End Sub

    Private Sub BtnCancelar_Click(sender As Object, e As EventArgs) Handles BtnCancelar.Click
        Me.Close()
    End Sub

    Private Sub TextBoxNumNFe_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxNumNFe.KeyDown

        If e.KeyCode = Keys.Enter Then
            Try
                ' A failed lookup, including non-numeric text rejected by CInt, shows the error
                ' and returns without sending.
                Me.Cabecalho_NFeTableAdapter.FillNumNFe(Me.DadosNFeDataSet.Cabecalho_NFe, CInt(TextBoxNumNFe.Text))
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try
            ' Routes through btnOk_Click, so Enter behaves exactly like pressing OK.
            btnOk.PerformClick()
        End If

    End Sub

    Private Sub BtnVisualizaPDFNota_Click(sender As Object, e As EventArgs) Handles BtnVisualizaPDFNota.Click

        Try

            Dim cnpjEmitente As String
            cnpjEmitente = CnpjEmitenteMaskedTextBox.Text


            Dim CaminhoAplicacao As String
            CaminhoAplicacao = Directory.GetCurrentDirectory() + "\" & cnpjEmitente & "\"

            Dim CaminhoPdf As String

            ' With the setting off, the button does nothing and shows no message.
            If My.Settings.ImprimirDanfeDoPdf = True Then
                CaminhoPdf = CaminhoAplicacao + "\Pdf\" & IdNFeCabTextBox.Text & ".Pdf"
                Abre(CaminhoPdf)

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Mensagem Impressão Danfe!", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    Private Sub FrmEnviaEmail_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

End Class
