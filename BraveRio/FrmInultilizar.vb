Imports NFeLib
Imports NFeLib.Classes.Structs
Imports NFeLib.NFE.Utils.FunctionNFe
Imports RM.Autorizacao

''' <summary>
''' Controls and bindings are built in the designer partial; hand-written logic belongs here.
''' </summary>
Public Class FrmInultilizar

    Private Sub FrmInultilizar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Inultilzacao_NFeTableAdapter.Fill(Me.DadosNFeDataSet.Inultilzacao_NFe)
        ' The current company gives the CNPJ, the UF and the certificate of the request.
        Dim emitente As New DadosNFeDataSetTableAdapters.Emitente_NFeTableAdapter
        emitente.FillControle(Me.DadosNFeDataSet.Emitente_NFe, My.Settings.EmitenteUltimo)

        ' A new range of the company, this year, the configured series.
        Inultilzacao_NFeBindingSource.AddNew()
        ' Mono's AddNew leaves the binding on the record shown before; the new row is the last one.
        Inultilzacao_NFeBindingSource.MoveLast()
        CnpjEmpresaInultMaskedTextBox.Text = Me.DadosNFeDataSet.Emitente_NFe(0).CnpjEmitente
        ModNFeInultComboBox.Text = My.Settings.Modelo
        AnoInultComboBox.Text = Date.Now.ToString("yy")
        SerieInultTextBox.Text = My.Settings.SerieNFe
        TipoAmbienteNFeCabComboBox.Text = My.Settings.Ambiente
    End Sub

    ''' <summary>
    ''' Sends the voiding of the range shown to SEFAZ; a range it voids (102) is saved in
    ''' Inultilzacao_NFe and its proc XML under "8 - Inutilizadas".
    ''' </summary>
    Private Sub BtnOK_Click(sender As Object, e As EventArgs) Handles BtnOK.Click
        ' Every bound box writes its text into the row, not only the focused one.
        Me.ValidateChildren()
        Me.Inultilzacao_NFeBindingSource.EndEdit()

        Dim emitente As DadosNFeDataSet.Emitente_NFeRow = Me.DadosNFeDataSet.Emitente_NFe(0)
        Dim parametros As New ParametrosInutilizacaoNFe
        parametros.SerieCertDigital = CertificadoDigital.SelecionarCertificado(emitente.IdCertEmitente)
        parametros.CodUF = My.Settings.UF
        parametros.UF = emitente.UFEmitente
        parametros.Ano = AnoInultComboBox.Text
        parametros.CnpjEmpresa = CnpjEmpresaInultMaskedTextBox.Text
        parametros.SerieNF = SerieInultTextBox.Text
        parametros.NumNFIni = NumInicialInultComboBox.Text
        parametros.NumNFFin = NumFinalInultComboBox.Text
        parametros.VersaoDados = "4.00"
        parametros.TipoAmbiente = TipoAmbienteNFeCabComboBox.Text.Substring(0, 1)
        parametros.Justificativa = MotivoInultRichTextBox.Text

        Dim inutilizacao As New InutilizacaoNFe(parametros)
        inutilizacao.EnviarSefaz()

        If inutilizacao.GetXmlProcInut IsNot Nothing Then
            Me.TableAdapterManager.UpdateAll(Me.DadosNFeDataSet)
            Dim DataFinal As String = System.DateTime.Now.ToString("MM") & "-" & System.DateTime.Now.ToString("yyyy")
            SalvarXml(inutilizacao.GetXmlProcInut, CnpjEmpresaInultMaskedTextBox.Text & "\Xml\8 - Inutilizadas\" & "Mês " & DataFinal,
                      "Inut" & parametros.SerieNF & "-" & parametros.NumNFIni & "-" & parametros.NumNFFin & ".xml")
            MessageBox.Show(inutilizacao.GetRetInutNFe.infInut.cStat & " - " & inutilizacao.GetRetInutNFe.infInut.xMotivo, "Mensagem Inutilização!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show(inutilizacao.GetErros, "Mensagem Inutilização!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub BtnCancelar_Click(sender As Object, e As EventArgs) Handles BtnCancelar.Click
        Me.Close()
    End Sub

    Private Sub Inultilzacao_NFeBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles Inultilzacao_NFeBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.Inultilzacao_NFeBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DadosNFeDataSet)
    End Sub
End Class
