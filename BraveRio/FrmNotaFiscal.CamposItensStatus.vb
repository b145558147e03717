' Handles events on the note-editing form. Recipient and note-number lookups fill the typed
' dataset, then copy or reload fields. On item entry, focus and key events chain quantity, unit
' price, the NCM rate lookup and tax recalculation. The status radios decide which buttons are
' enabled. Much shared state lives in the bound text boxes and in LabelStatus, whose text the
' handlers compare as literal strings, so renaming a combo item or a status word means changing
' every matching comparison. Several item handlers turn KeyPreview on, so the form-level Escape
' handler sees keys first; GravarNFe and GravarItens are called after edits and status changes.
Imports RM.Autorizacao
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports RM.MontarXml
Imports RM.Diretorio.Pub
Imports System.ComponentModel

Partial Public Class FrmNotaFiscal

    ''' <summary>
    ''' Pressing Enter in the recipient-code box loads that recipient and copies its registration
    ''' fields into the note-header recipient fields.
    ''' </summary>
    Private Sub TextBoxBuscaCodDest_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxBuscaCodDest.KeyDown

        If e.KeyCode = Keys.Enter Then
            ' An empty or non-numeric code shows CInt's error and copies nothing. The table is
            ' filled before the copies below, which read the recipient fields after the fill.
            Try
                Me.Destinatario_NFeTableAdapter.FillControleDest(Me.DadosNFeDataSet.Destinatario_NFe, CInt(TextBoxBuscaCodDest.Text))
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try

            CNPJDestNFeCabMaskedTextBox.Text = CNPJCadDestMaskedTextBox.Text
            ' Only the name is normalised (upper-cased, trimmed, then passed through LimparTexto);
            ' every other field is copied as the registration box shows it.
            NomeDestNFeCabTextBox.Text = NomeCadDestTextBox.Text.ToUpper.Trim.LimparTexto
            LogradouroDestNFeCabTextBox.Text = LogradouroCadDestTextBox.Text
            BairroDestNFeCabTextBox.Text = BairroCadDestTextBox.Text

            CodMunDestNFeCabTextBox.Text = CodMunCadDestTextBox.Text
            MunicipioDestNFeCabTextBox.Text = MunicipioCadDestTextBox.Text
            UFDestNFeCabComboBox.Text = UFCadDestComboBox.Text

            CepDestNFeCabTextBox.Text = CepCadDestMaskedTextBox.Text
            CodPaisDestNFeCabTextBox.Text = CodPaisCadDestTextBox.Text
            NomePaisDestNFeCabTextBox.Text = NomePaisCadDestTextBox.Text
            FoneDestNFeCabTextBox.Text = FoneCadDestMaskedTextBox.Text
            IndInscEstadualDestNFeCabTextBox.Text = IndInscricaoEstadualCadDestTextBox.Text
            EmailDestNFeCabTextBox.Text = EmailCadDestTextBox.Text

        End If

    End Sub
    Private Sub BtnBuscarTransporta_Click(sender As Object, e As EventArgs) Handles BtnBuscarTransporta.Click
        ' Opens the carrier lookup as a modal default instance; whatever it fills on this form is
        ' set from inside that dialog.
        FrmConsultaTransportadora.ShowDialog()
        FrmConsultaTransportadora.Close()
    End Sub

#Region "Menu "
    Private Sub NovaNFeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NovaNFeToolStripMenuItem.Click
        ' The note-type choice dialog is modal, so the menu click returns only after it closes.
        FrmOpcoesTipoNota.ShowDialog()
        FrmOpcoesTipoNota.Close()
    End Sub
#End Region

    Private Sub BtnSair_Click(sender As Object, e As EventArgs) Handles BtnSair.Click
        Me.Close()

        GravarNFe()

    End Sub

    ''' <summary>
    ''' Only a Pendente note can be deleted; Rejeitada and Autorizada get a message, and the other
    ''' statuses fall through and do nothing.
    ''' </summary>
    Private Sub BtnExcluir_Click(sender As Object, e As EventArgs) Handles BtnExcluir.Click
        If RejeitadaNFeCabRadioButton.Checked = True Then
            Dim frm As New frmProcess
            frm.listBoxMsg.Items.Add("Nota não pode ser excluida!")
            frm.btnSair.Enabled = True
            frm.ShowDialog()
            frm.Close()

        End If
        If AutorizadaNFeCabRadioButton.Checked = True Then

            Dim frm2 As New frmProcess
            frm2.listBoxMsg.Items.Add("Nota não pode ser excluida, pois ja foi transmitida!")
            frm2.btnSair.Enabled = True
            frm2.ShowDialog()
            frm2.Close()

        End If
        If PendenteNFeCabRadioButton.Checked = True Then
            Dim resp As Integer
            resp = (MessageBox.Show("Excluir Nota?", "Mensagem!", MessageBoxButtons.YesNo, MessageBoxIcon.Information))
            If resp = DialogResult.Yes Then


                ' The five delete-then-write pairs each have their own Try, so a failure in one
                ' shows its message and the rest still run. Order: duplicatas, fatura, itens,
                ' status/protocol, and the header (NFe) last.
                Try
                    ExcluirDuplicatas()
                    GravarDuplicatas()
                Catch ex As Exception
                    Dim frm As New frmProcess
                    frm.listBoxMsg.Items.Add(ex.Message)
                    frm.btnSair.Enabled = True
                    frm.ShowDialog()
                    frm.Close()

                End Try


                Try
                    ExcluirFatura()
                    GravarFatura()
                Catch ex As Exception
                    Dim frm As New frmProcess
                    frm.listBoxMsg.Items.Add(ex.Message)
                    frm.btnSair.Enabled = True
                    frm.ShowDialog()
                    frm.Close()

                End Try


                Try
                    ExcluirItens()
                    GravarItens()

                Catch ex As Exception
                    Dim frm As New frmProcess
                    frm.listBoxMsg.Items.Add(ex.Message)
                    frm.btnSair.Enabled = True
                    frm.ShowDialog()
                    frm.Close()

                End Try


                Try
                    ExcluirStatusProtocolo()
                    GravarProtocoloStatus()

                Catch ex As Exception
                    Dim frm As New frmProcess
                    frm.listBoxMsg.Items.Add(ex.Message)
                    frm.btnSair.Enabled = True
                    frm.ShowDialog()
                    frm.Close()

                End Try


                Try

                    ExcluirNFe()
                    GravarNFe()
                    ' The delete button is disabled only when the header step finishes without an
                    ' exception.
                    BtnExcluir.Enabled = False

                Catch ex As Exception
                    Dim frm As New frmProcess
                    frm.listBoxMsg.Items.Add(ex.Message)
                    frm.btnSair.Enabled = True
                    frm.ShowDialog()
                    frm.Close()

                End Try

            End If
        End If
    End Sub

#Region "Alterar Cod status Pendente"
    ''' <summary>
    ''' One handler serves all seven status radios. Changing any status enables Gravar, and it fires
    ''' for both the radio being unchecked and the one being checked.
    ''' </summary>
    Private Sub PendenteNFeCabRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles _
        PendenteNFeCabRadioButton.CheckedChanged, SemRetornoNFeCabRadioButton.CheckedChanged, AutorizadaNFeCabRadioButton.CheckedChanged,
        DenegadaNFeCabRadioButton.CheckedChanged, RejeitadaNFeCabRadioButton.CheckedChanged, CanceladaNFeCabRadioButton.CheckedChanged,
        InultilizadaNFeCabRadioButton.CheckedChanged
        BtnGravar.Enabled = True

    End Sub
#End Region

    Private Sub BtnExcluirItem_Click(sender As Object, e As EventArgs) Handles BtnExcluirItem.Click
        ExcluirItens()
    End Sub

    Private Sub FrmNotaFiscal_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Closing this form by any path, including Escape or Sair, shows the main form again.
        FrmPrincipalNFe.Show()
    End Sub

    Private Sub PdfToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PdfToolStripMenuItem.Click

        ' The wait form is shown around the PDF conversion and is stopped only after
        ' TransformaXmlToPdfNaWebDanfe returns.
        Dim pleaseWait As New WaitForm
        pleaseWait.WaitStart()

        TransformaXmlToPdfNaWebDanfe()

        pleaseWait.WaitStop()
        pleaseWait = Nothing

    End Sub

    Private Sub TextBoxNumNFe_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxNumNFe.KeyDown

        If e.KeyCode = Keys.Enter Then
            ' Mono leaves the bound boxes on the last row shown when a search finds nothing; start the number blank.
            NumeroNFeCabTextBox.Text = ""
            Try
                Me.Cabecalho_NFeTableAdapter.FillNumNFe(Me.DadosNFeDataSet.Cabecalho_NFe, CInt(TextBoxNumNFe.Text))
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try
            ' The bound number box is the found/not-found signal: it stays blank after the fill
            ' only when no header row matched the typed number.
            If NumeroNFeCabTextBox.Text = "" Then
                MessageBox.Show("Numeração NFe não Existe! ", "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                CarregaDadosAtual()
                MessageBox.Show("NFe Encontrada! ", "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If

            ' Focus returns to the search box with its text selected, so the next number can be
            ' typed over it.
            TextBoxNumNFe.Focus()
            TextBoxNumNFe.SelectAll()
        End If

    End Sub

    ''' <summary>
    ''' The timer keeps pushing focus to the NCM box on each tick until that box turns Gold, which
    ''' its GotFocus handler does. The first tick focuses it, and the next tick sees Gold and
    ''' disables the timer.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If NCMItensNFeTextBox.BackColor = Color.Gold Then
            Timer1.Enabled = False
            Exit Sub
        End If

        NCMItensNFeTextBox.Focus()

    End Sub

    Private Sub QComercializacaoItensNFeTextBox_GotFocus(sender As Object, e As EventArgs) Handles QComercializacaoItensNFeTextBox.GotFocus
        QComercializacaoItensNFeTextBox.BackColor = Color.Gold

    End Sub

    Private Sub QComercializacaoItensNFeTextBox_LostFocus(sender As Object, e As EventArgs) Handles QComercializacaoItensNFeTextBox.LostFocus
        QComercializacaoItensNFeTextBox.BackColor = Color.White
        ' Leaving the commercial quantity copies it into the taxable quantity. This box's
        ' LostFocus also runs VTotalTribItensNFeTextBox_LostFocus, which re-sums taxes and resets
        ' CFOP/CST.
        QTributacaoItensNFeTextBox.Text = QComercializacaoItensNFeTextBox.Text
        ' With KeyPreview on, the form's KeyDown sees Escape before the focused box does.
        KeyPreview = True

    End Sub

    ''' <summary>
    ''' Enter on the "other expenses" value closes item entry: totals and grid taxes are recomputed,
    ''' then focus returns to the product search box. Any exception is swallowed, so a failure just
    ''' leaves focus where it was.
    ''' </summary>
    Private Sub VOutrosItensNFeTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles VOutrosItensNFeTextBox.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then

                KeyPreview = True
                SomarTotalNFe()

                SomarTributosGrid()
                TextBoxProdutoFB.Clear()
                TextBoxProdutoFB.Focus()
                TextBoxProdutoFB.SelectAll()
                KeyPreview = False
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Escape closes the form only when the key reaches it: either KeyPreview is on, or no child
    ''' control has taken the key.
    ''' </summary>
    Private Sub FrmNotaFiscal_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If

    End Sub

    Private Sub RefazerCalculosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefazerCalculosToolStripMenuItem.Click
        SomarTotalNFe()
    End Sub

    Private Sub NCMItensNFeTextBox_GotFocus(sender As Object, e As EventArgs) Handles NCMItensNFeTextBox.GotFocus
        NCMItensNFeTextBox.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' An empty or non-numeric NCM makes CInt throw, which is ignored. The IBPTAX table then keeps
    ''' its previous rows, and CalculaTributosPeloItem still runs with them.
    ''' </summary>
    Private Sub NCMItensNFeTextBox_LostFocus(sender As Object, e As EventArgs) Handles NCMItensNFeTextBox.LostFocus
        Try
            IBPTAX_NFeTableAdapter.FillCodNCM(DadosNFeDataSet.IBPTAX_NFe, CInt(NCMItensNFeTextBox.Text))
        Catch ex As Exception
        End Try

        CalculaTributosPeloItem()
        NCMItensNFeTextBox.BackColor = Color.White

    End Sub

    Private Sub NCMItensNFeTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles NCMItensNFeTextBox.KeyDown

        If e.KeyCode = Keys.Enter Then
            ' Enter on an empty NCM opens the NCM picker instead of leaving the box.
            If NCMItensNFeTextBox.Text = "" Then
                FrmNCM.ShowDialog()
                FrmNCM.Close()
                ' Mono gives the box no focus back when the picker closes, so leaving it would not
                ' look the picked NCM's rates up nor compute the item's taxes (LostFocus).
                NCMItensNFeTextBox.Focus()
            End If

            KeyPreview = True

        End If


    End Sub
    ''' <summary>
    ''' The first block maps the checked status radio to a label text, a panel colour, grid
    ''' read-only and button states. Sem Retorno sets no panel colour, so the previous colour stays.
    ''' </summary>
    Private Sub VerificaStatusToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VerificaStatusToolStripMenuItem.Click


        '   C A B E C A L H O 

        If PendenteNFeCabRadioButton.Checked = True Then
            LabelStatus.Text = "Pendente"
            PanelStatusNFe.BackColor = Color.Crimson

            Itens_NFeDataGridView.ReadOnly = False
            BtnCancelarNFe.Enabled = False
            BtnGravar.Enabled = False
            BtnGerarEnviarNFe.Enabled = True
            BtnInultilizar.Enabled = True

        End If
        If SemRetornoNFeCabRadioButton.Checked = True Then
            LabelStatus.Text = "Sem Retorno"
            Itens_NFeDataGridView.ReadOnly = False
            BtnCancelarNFe.Enabled = False
            BtnGravar.Enabled = False
            BtnImprimirDanfe.Enabled = False
            BtnGerarEnviarNFe.Enabled = True
            BtnInultilizar.Enabled = True

        End If
        If AutorizadaNFeCabRadioButton.Checked = True Then
            LabelStatus.Text = "Autorizada"
            PanelStatusNFe.BackColor = Color.CornflowerBlue
            Itens_NFeDataGridView.ReadOnly = True
            BtnGerarEnviarNFe.Enabled = False
            BtnExcluir.Enabled = False
            BtnGravar.Enabled = False
            BtnInultilizar.Enabled = False
            TituloCertNFeEmitComboBox.Enabled = False

        End If
        If DenegadaNFeCabRadioButton.Checked = True Then
            LabelStatus.Text = "Denegada"
            PanelStatusNFe.BackColor = Color.Red
            Itens_NFeDataGridView.ReadOnly = False
            BtnCancelarNFe.Enabled = False
            BtnImprimirDanfe.Enabled = False
            BtnCancelarNFe.Enabled = False
            BtnGerarEnviarNFe.Enabled = True

        End If
        If RejeitadaNFeCabRadioButton.Checked = True Then
            LabelStatus.Text = "Rejeitada"
            PanelStatusNFe.BackColor = Color.DarkSalmon
            Itens_NFeDataGridView.ReadOnly = False
            BtnCancelarNFe.Enabled = False
            BtnGravar.Enabled = False
            BtnImprimirDanfe.Enabled = False
            BtnCancelarNFe.Enabled = False
            BtnGerarEnviarNFe.Enabled = True
            BtnInultilizar.Enabled = True
        End If
        If CanceladaNFeCabRadioButton.Checked = True Then
            LabelStatus.Text = "Cancelada"
            PanelStatusNFe.BackColor = Color.MediumPurple
            Itens_NFeDataGridView.ReadOnly = True
            BtnGerarEnviarNFe.Enabled = False
            BtnExcluir.Enabled = False
            BtnGravar.Enabled = False
            BtnInultilizar.Enabled = False
            BtnCancelarNFe.Enabled = False
            BtnImprimirDanfe.Enabled = False
            TituloCertNFeEmitComboBox.Enabled = False

        End If
        If InultilizadaNFeCabRadioButton.Checked = True Then
            LabelStatus.Text = "Inutilizada"
            PanelStatusNFe.BackColor = Color.Green
            Itens_NFeDataGridView.ReadOnly = True
            BtnGerarEnviarNFe.Enabled = False
            BtnExcluir.Enabled = False
            BtnGravar.Enabled = False
            BtnInultilizar.Enabled = False
            BtnImprimirDanfe.Enabled = False
            BtnCancelarNFe.Enabled = False
            TituloCertNFeEmitComboBox.Enabled = False

            ComboboxFalse()
            BtnInultilizar.Enabled = False

        End If


        ' Setting each radio in turn fires CheckedChanged, which enables BtnGravar; the state the
        ' branches above chose is kept and put back below. From here on the label text is the only
        ' record of the status.
        Dim gravarHabilitado As Boolean = BtnGravar.Enabled
        PendenteNFeCabRadioButton.Checked = True
        SemRetornoNFeCabRadioButton.Checked = True
        AutorizadaNFeCabRadioButton.Checked = True
        DenegadaNFeCabRadioButton.Checked = True
        RejeitadaNFeCabRadioButton.Checked = True
        CanceladaNFeCabRadioButton.Checked = True
        InultilizadaNFeCabRadioButton.Checked = True

        ' Each status is restored from the label text. Pendente, Sem Retorno, Denegada and
        ' Rejeitada enable the combos; Autorizada, Cancelada and Inutilizada disable them.
        If LabelStatus.Text = "Pendente" Then
            PendenteNFeCabRadioButton.Checked = True
            ComboboxTrue()
        End If
        If LabelStatus.Text = "Sem Retorno" Then
            SemRetornoNFeCabRadioButton.Checked = True
            ComboboxTrue()

        End If
        If LabelStatus.Text = "Autorizada" Then
            AutorizadaNFeCabRadioButton.Checked = True
            ComboboxFalse()
        End If
        If LabelStatus.Text = "Denegada" Then
            DenegadaNFeCabRadioButton.Checked = True
            ComboboxTrue()

        End If

        If LabelStatus.Text = "Rejeitada" Then
            RejeitadaNFeCabRadioButton.Checked = True
            ComboboxTrue()

        End If
        If LabelStatus.Text = "Cancelada" Then
            CanceladaNFeCabRadioButton.Checked = True
            ComboboxFalse()

        End If
        If LabelStatus.Text = "Inutilizada" Then
            InultilizadaNFeCabRadioButton.Checked = True
            ComboboxFalse()

        End If
        ' The saved Gravar state is put back only after every radio change has fired its handler,
        ' then GravarNFe runs.
        BtnGravar.Enabled = gravarHabilitado
        GravarNFe()

    End Sub

    Private Sub BToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BToolStripMenuItem.Click

        ' Enables the cancel button whatever the current status, overriding what the status check
        ' set.
        BtnCancelarNFe.Enabled = True

    End Sub

    ''' <summary>
    ''' Leaving the unit price computes the product value as quantity times unit price, then copies
    ''' the price to the taxable unit price. Under a comma-decimal culture, quantity "3" and price
    ''' "2,50" give "7,50". Any conversion failure, for example an empty box, skips the tax
    ''' recalculation and GravarItens.
    ''' </summary>
    Private Sub VUnComercializacaoItensNFeTextBox_LostFocus(sender As Object, e As EventArgs) Handles VUnComercializacaoItensNFeTextBox.LostFocus

        Try

            VProdutosItensNFeTextBox.Text = CDec(QComercializacaoItensNFeTextBox.Text) * CDec(VUnComercializacaoItensNFeTextBox.Text)
            VUnTributacaoItensNFeTextBox.Text = VUnComercializacaoItensNFeTextBox.Text
            CalculaTributosPeloItem()
            GravarItens()
            KeyPreview = True
        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' Transport weight is filled only when an item is named and the CalculaPesoGas setting is on.
    ''' Gross and net weight are both 13 times the quantity, so quantity "4" gives 52, and the
    ''' volume count equals the quantity.
    ''' </summary>
    Private Sub CALCULAPESOTRANSPORTE()
        If NomeProdutoItensNFeTextBox.Text <> "" Then
            If My.Settings.CalculaPesoGas = True Then
                ' When the freight mode is "9 - Sem Frete.", the carrier picker is opened first,
                ' the transport panel is shown and the mode is switched before the same weights
                ' are set.
                If ModFreteTranspNFeCabComboBox.Text = "9 - Sem Frete." Then
                    FrmConsultaTransportadora.ShowDialog()
                    FrmConsultaTransportadora.Close()
                    PanelTransp.Visible = True
                    ModFreteTranspNFeCabComboBox.Text = "1 - Por conta do destinatário/remetente;"
                    TextBox1PesoTrans.Text = 13 * QComercializacaoItensNFeTextBox.Text
                    TextBox2LiquidoTrans.Text = 13 * QComercializacaoItensNFeTextBox.Text
                    QVolumesVolNFeCabTextBox.Text = QComercializacaoItensNFeTextBox.Text
                    NVolumesVolNFeCabTextBox.Text = 0
                Else

                    TextBox1PesoTrans.Text = 13 * QComercializacaoItensNFeTextBox.Text
                    TextBox2LiquidoTrans.Text = 13 * QComercializacaoItensNFeTextBox.Text
                    QVolumesVolNFeCabTextBox.Text = QComercializacaoItensNFeTextBox.Text
                    NVolumesVolNFeCabTextBox.Text = 0
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' The item-confirm button runs in this order: note totals, invoice, transport weight, tax
    ''' tabs, the CST 900 adjustment, and the default-tax recalculation (only when an item name is
    ''' present). Only then is GravarItens called and the money boxes reformatted.
    ''' </summary>
    Private Sub btngr_Click(sender As Object, e As EventArgs) Handles btngr.Click
        SomarTotalNFe()
        IncluirFatura2()


        CALCULAPESOTRANSPORTE()


        AtualizaTabControlsImpostos()
        ArrumacamposCST900()

        If NomeProdutoItensNFeTextBox.Text <> "" Then

            RecalculaAlteracaoItensTributacaoPadrao()
        End If
        GravarItens()

        ' FormatNumber parses the text and rewrites it with the current culture's grouping and
        ' decimals.
        VOrigemFatTextBox.Text = FormatNumber(VOrigemFatTextBox.Text)
        VLiquidoFatTextBox.Text = FormatNumber(VLiquidoFatTextBox.Text)

        VBaseCalcImpItensNFeTextBox.Text = FormatNumber(VBaseCalcImpItensNFeTextBox.Text)
        VICMSImpItensNFeTextBox.Text = FormatNumber(VICMSImpItensNFeTextBox.Text)


        TextBoxProdutoFB.Clear()
        TextBoxProdutoFB.Focus()
        TextBoxProdutoFB.SelectAll()
        ' Label formatting failures are caught and put the exception message into the note-value
        ' label instead.
        Try
            LabelProdutosNota.Text = FormatNumber(LabelProdutosNota.Text)
        Catch ex As Exception
            LabelValorNotaFiscal.Text = ex.Message
        End Try

        Try
            LabelValorNotaFiscal.Text = FormatNumber(LabelValorNotaFiscal.Text)
        Catch ex As Exception
            LabelValorNotaFiscal.Text = ex.Message
        End Try


        LabelProdutosNota.Text = FormatNumber(LabelProdutosNota.Text)
        LabelValorNotaFiscal.Text = FormatNumber(LabelValorNotaFiscal.Text)




    End Sub

    Private Sub ClienteHomologaçãoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClienteHomologaçãoToolStripMenuItem.Click
        ' Only with the environment combo exactly "2 - HOMOLOGAÇÃO" is the recipient name replaced
        ' by the homologation text and the header written.
        If TipoAmbienteNFeCabComboBox.Text = "2 - HOMOLOGAÇÃO" Then
            NomeDestNFeCabTextBox.Text = "NF-E EMITIDA EM AMBIENTE DE HOMOLOGACAO - SEM VALOR FISCAL"
            GravarNFe()
        End If
    End Sub

    Private Sub EmailToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EmailToolStripMenuItem.Click
        FrmEnviaEmail.ShowDialog()
        FrmEnviaEmail.Close()
    End Sub

    ''' <summary>
    ''' Sets the recipient municipality code from an exact, upper-case city-name match. Names not
    ''' listed leave the code unchanged, and "SAO JOSE" is matched only together with UF "SC".
    ''' </summary>
    Private Sub VerificaCodigosMunicipios()
        If MunicipioDestNFeCabTextBox.Text = "TUCURUI" Then
            CodMunDestNFeCabTextBox.Text = "1508100"
        ElseIf MunicipioDestNFeCabTextBox.Text = "TAILANDIA" Then
            CodMunDestNFeCabTextBox.Text = "1507953"
        ElseIf MunicipioDestNFeCabTextBox.Text = "NOVO REPARTIMENTO" Then
            CodMunDestNFeCabTextBox.Text = "1505064"

        ElseIf MunicipioDestNFeCabTextBox.Text = "TOME-ACU" Then
            CodMunDestNFeCabTextBox.Text = "1508001"

        ElseIf MunicipioDestNFeCabTextBox.Text = "MOJU" Then
            CodMunDestNFeCabTextBox.Text = "1504703"

        ElseIf MunicipioDestNFeCabTextBox.Text = "GOIANESIA" Then
            CodMunDestNFeCabTextBox.Text = "1503093"

        ElseIf MunicipioDestNFeCabTextBox.Text = "BELEM" Then
            CodMunDestNFeCabTextBox.Text = "1501402"
        ElseIf MunicipioDestNFeCabTextBox.Text = "SAO JOSE" And UFDestNFeCabComboBox.Text = "SC" Then
            CodMunDestNFeCabTextBox.Text = "4216602"

        End If

        ' The three checks are independent: each empty field shows its own message, so several may
        ' appear in a row, and the last Focus call decides where the cursor ends.
        If NomeDestNFeCabTextBox.Text = "" Then
            MessageBox.Show("Informar Destinatario")
            NomeDestNFeCabTextBox.Focus()
        End If

        If NomePaisDestNFeCabTextBox.Text = "" Then
            MessageBox.Show("Informar Nome do País no Destinatário!")
            NomePaisDestNFeCabTextBox.Focus()
        End If
        If IndInscEstadualDestNFeCabTextBox.Text = "" Then
            MessageBox.Show("Informar Tipo de Contribuinte no Destinatário!")
            IndInscEstadualDestNFeCabTextBox.Focus()
        End If

    End Sub
    ''' <summary>
    ''' Runs on LostFocus of five item boxes. After re-summing taxes it derives CFOP and CST from
    ''' the nature of operation and the purpose; the checks are sequential, so a later match
    ''' overwrites an earlier one. Example: "Venda de Mercadorias a Terceiros" with purpose "4 -
    ''' Devolução" ends with CFOP 6202 and CST 900.
    ''' </summary>
    Private Sub VTotalTribItensNFeTextBox_LostFocus(sender As Object, e As EventArgs) Handles QComercializacaoItensNFeTextBox.LostFocus, VDescontoItensNFeTextBox.LostFocus, NCMItensNFeTextBox.LostFocus, VUnComercializacaoItensNFeTextBox.LostFocus, VTotalTribItensNFeTextBox.LostFocus
        SomarTributosGrid()
        If NatOperacNFeCabComboBox.Text = "Venda de Mercadorias a Terceiros" Then
            CFOPItensNFeTextBox.Text = "6102"
            CSTImpItensNFeTextBox.Text = "102"
            ' The CRT text is compared numerically with 1; for any other value, CST 102 becomes
            ' "0".
            If RegimeContabilCRTEmitenteComboBox.Text <> 1 Then
                CSTImpItensNFeTextBox.Text = "0"
            End If
        End If
        If FinalidadeNFeCabComboBox.Text = "4 - Devolução" Then
            CSTImpItensNFeTextBox.Text = "900"
            CFOPItensNFeTextBox.Text = "6202"

        End If
        If NatOperacNFeCabComboBox.Text = "Venda de Mercadorias Fora do Estado/Madeiras" Then
            CFOPItensNFeTextBox.Text = "6101"
            CSTImpItensNFeTextBox.Text = "103"
            ' With the third-party box checked, the Madeiras nature is rewritten to "Venda de
            ' Mercadorias a Terceiros" with 6102/102. The CRT check for that nature applies only
            ' on the next pass through this handler.
            If CheckBoxVendaterceiras.Checked = True Then
                NatOperacNFeCabComboBox.Text = "Venda de Mercadorias a Terceiros"
                CFOPItensNFeTextBox.Text = "6102"
                CSTImpItensNFeTextBox.Text = "102"
            End If


        End If
        If NatOperacNFeCabComboBox.Text = "DEVOLUÇÃO DE VENDA FORA DO ESTADO" Then
            CFOPItensNFeTextBox.Text = "2202"
            CSTImpItensNFeTextBox.Text = "900"


        End If

        If NatOperacNFeCabComboBox.Text = "NFe de Entrada/Compra para Industrialização" Then
            CFOPItensNFeTextBox.Text = "1101"


        End If

        If NatOperacNFeCabComboBox.Text = "VENDA FORA DO ESTADO" Then
            CFOPItensNFeTextBox.Text = "6102"

        End If

        If NatOperacNFeCabComboBox.Text = "REMESSA P/ BENEFICIAMENTO DENTRO ESTADO" Then
            CFOPItensNFeTextBox.Text = "5901"

        End If
        If NatOperacNFeCabComboBox.Text = "REMESSA P/ BENEFICIAMENTO FORA ESTADO" Then
            CFOPItensNFeTextBox.Text = "6901"

        End If
        If NatOperacNFeCabComboBox.Text = "Remessa vasilhame para acondicionamento" Then
            CFOPItensNFeTextBox.Text = "5920"

        End If

        If NatOperacNFeCabComboBox.Text = "3102 Compra para Revenda/Comercializacao" Then
            CFOPItensNFeTextBox.Text = "3102"

        End If

    End Sub

    Private Sub VTotalTributosNFeCabTextBox_LostFocus(sender As Object, e As EventArgs) Handles VTotalTributosNFeCabTextBox.LostFocus

        ' The item's additional info becomes the default text from settings, a space, then the
        ' item's total-tax text.
        InfoAdicionalProdItensNFeRichTextBox.Text = My.Settings.InfAdicProdPadrao & " " & VTotalTribItensNFeTextBox.Text
        SomarTributosGrid()

    End Sub

End Class
