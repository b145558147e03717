' Cancels an authorized NF-e by its access key. Loading the form fills the issuer table, and the
' button builds one cancellation event from the typed key, protocol and number, signed with the
' current issuer's certificate. The event is sent through EventosNFe, and the outcome is checked
' in order: first the proc XML, then the return message, then the collected errors.
Imports System.Security.Cryptography.X509Certificates
Imports NFeLib
Imports NFeLib.Classes.Structs
Imports NFeLib.NFE.Utils.FunctionNFe
Imports RM.Autorizacao

Public Class CancelamentoNFeChave

    Private Sub CancelamentoNFeChave_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Every issuer is listed; the navigator picks the company whose certificate signs.
        Me.Emitente_NFeTableAdapter.Fill(Me.DadosNFeDataSet.Emitente_NFe)
    End Sub

    ''' <summary>
    ''' Sends the cancellation event for the key and authorization protocol typed in the window,
    ''' signed with the certificate of the issuer shown, and saves the event's proc XML under
    ''' "7 - Canceladas".
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Current follows the navigator, so the issuer whose certificate and UF are used is the
        ' one on screen.
        Dim emitente As DadosNFeDataSet.Emitente_NFeRow = CType(CType(Emitente_NFeBindingSource.Current, DataRowView).Row, DadosNFeDataSet.Emitente_NFeRow)
        Dim chave As String = TextBoxChave.Text.Replace("NFe", "").Trim

        Dim certificado As X509Certificate2 = CertificadoDigital.SelecionarCertificado(emitente.IdCertEmitente)
        ' The certificate subject is shown so the user can see who signed the event.
        TituloCertNFeEmitComboBox.Text = certificado.Subject

        Dim parametros As New ParametrosEventoNFe
        parametros.CertDigital = certificado
        parametros.ChaveNFe = chave
        parametros.NumProtAutNFe = TextBoxProtocolo.Text.Trim
        parametros.MotivoCancNFe = "Cancelamento da NFe numero " & TextBoxNumero.Text & " a pedido do emitente"
        parametros.CnpjEmpresa = CnpjEmitenteMaskedTextBox.Text
        ' The key begins with the UF code of the NF-e.
        parametros.CodUF = chave.Substring(0, 2)
        parametros.UF = emitente.UFEmitente
        parametros.TipoAmbiente = TextBoxTbAmb.Text
        parametros.VersaoDados = "1.00"
        parametros.SeqEvento = 1
        parametros.TipoEvento = TipoEvento.CancelamentoNFe
        parametros.DescricaoEvento = "Cancelamento"

        Dim eventos As New EventosNFe(parametros)
        eventos.CancelamentoNFe()

        If eventos.GetXmlProcEvento IsNot Nothing Then
            ' The folder is named by month, so a run in March gives "Mês 03-" followed by the
            ' four-digit year.
            Dim DataFinal As String = System.DateTime.Now.ToString("MM") & "-" & System.DateTime.Now.ToString("yyyy")
            SalvarXml(eventos.GetXmlProcEvento, CnpjEmitenteMaskedTextBox.Text & "\Xml\7 - Canceladas\" & "Mês " & DataFinal, "CancNFe" & chave & ".xml")
            ' Only one event is sent, so only the first retEvento entry is read.
            MessageBox.Show(eventos.GetRetEnvioEvento.retEvento(0).infEvento.cStat & " - " & eventos.GetRetEnvioEvento.retEvento(0).infEvento.xMotivo, "Mensagem Cancelamento!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf eventos.GetRetEnvioEvento IsNot Nothing Then
            ' There is a return but no proc XML, so nothing is saved and SEFAZ's status is shown
            ' as a warning.
            MessageBox.Show(eventos.GetRetEnvioEvento.retEvento(0).infEvento.cStat & " - " & eventos.GetRetEnvioEvento.retEvento(0).infEvento.xMotivo, "Mensagem Cancelamento!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            MessageBox.Show(eventos.GetErros, "Mensagem Cancelamento!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
