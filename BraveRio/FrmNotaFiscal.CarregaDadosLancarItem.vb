' Loads one NF-e and its related tables into DadosNFeDataSet through the table adapters, then sets
' the form's tabs, buttons and group boxes from the note's status and from My.Settings.
' CarregaDadosAtual loads by the header control number and CarregaDados loads by the emitter
' control number. Both follow the same order: walk the tab pages, fill the tables, rebind the
' detail grids, walk the tax tabs, run VerificaStatusNFe (which ends in GravarNFe), then run
' CarregaConfiguracao. FrmWait shows progress while this runs, and frmProcess collects error
' messages. The two LançarItem methods fill the fields of a newly included item from one of two
' product lookup forms, then end the binding source's edit.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Imports RM.MontarXml.Util
Imports RM.MontarXml.CriarNFeProc
Imports RM.Autorizacao.Download
Imports RM.Diretorio.Pub

Partial Public Class FrmNotaFiscal
    Inherits System.Windows.Forms.Form

#Region "Metodos"
    ''' <summary>
    ''' Shows each main tab page once, in the order 6, 5, 4, 3, 1, and leaves TabPage4 selected.
    ''' Between switches it moves the wait bar through fixed steps (10, 25, 57, 79, 87, 95, 100) and
    ''' mirrors each value in Label2 as text such as "57%". The values are strings converted to
    ''' integers on assignment, so they must stay within the bar's range. Refresh repaints the wait
    ''' form after each step because this code runs synchronously.
    ''' </summary>
    Private Sub AtualizaTabcontros()
        FrmWait.MetroProgressBar1.Value = "10"
        FrmWait.Label2.Text = FrmWait.MetroProgressBar1.Value & "%"
        FrmWait.Refresh()
        TabControl1.SelectedTab = TabPage6
        FrmWait.MetroProgressBar1.Value = "25"
        FrmWait.Label2.Text = FrmWait.MetroProgressBar1.Value & "%"
        FrmWait.Refresh()
        TabControl1.SelectedTab = TabPage5
        FrmWait.MetroProgressBar1.Value = "57"
        FrmWait.Label2.Text = FrmWait.MetroProgressBar1.Value & "%"
        FrmWait.Refresh()
        TabControl1.SelectedTab = TabPage4
        FrmWait.MetroProgressBar1.Value = "79"
        FrmWait.Label2.Text = FrmWait.MetroProgressBar1.Value & "%"
        FrmWait.Refresh()
        TabControl1.SelectedTab = TabPage3
        FrmWait.MetroProgressBar1.Value = "87"
        FrmWait.Label2.Text = FrmWait.MetroProgressBar1.Value & "%"
        FrmWait.Refresh()
        TabControl1.SelectedTab = TabPage1
        FrmWait.MetroProgressBar1.Value = "95"
        FrmWait.Label2.Text = FrmWait.MetroProgressBar1.Value & "%"
        FrmWait.Refresh()
        TabControl1.SelectedTab = TabPage4
        FrmWait.MetroProgressBar1.Value = "100"
        FrmWait.Label2.Text = FrmWait.MetroProgressBar1.Value & "%"
        FrmWait.Refresh()
    End Sub
    ''' <summary>
    ''' Does the same walk for the tax tab control and ends on the ICMS page. frmProcess is
    ''' repainted only after the first, third and last switches.
    ''' </summary>
    Private Sub AtualizaTabControlsImpostos()
        TabControlImposto.SelectedTab = TabPageInfoAdprod
        frmProcess.Refresh()
        TabControlImposto.SelectedTab = TabPageIIitens
        TabControlImposto.SelectedTab = TabPageISSQNitens
        frmProcess.Refresh()
        TabControlImposto.SelectedTab = TabPagePISItens
        TabControlImposto.SelectedTab = TabPageIPIItens
        TabControlImposto.SelectedTab = TabPageCofinsItens
        TabControlImposto.SelectedTab = TabPageICMSItens
        frmProcess.Refresh()
    End Sub
    ''' <summary>
    ''' Applies the freight, status and setting rules after a load. The transport panel is only ever
    ''' hidden here, never shown again. The freight text must match exactly, including the final
    ''' period.
    ''' </summary>
    Private Sub VerificaModFrete()
        If ModFreteTranspNFeCabComboBox.Text = "9 - Sem Frete." Then
            PanelTransp.Visible = False
        End If

        If AutorizadaNFeCabRadioButton.Checked Then
            BtnGerarEnviarNFe.Enabled = False
        End If

        ' GroupBox9 follows the PermitirAlterarStatusNFe setting in both directions. The two rules
        ' above only hide or disable.
        If My.Settings.PermitirAlterarStatusNFe = False Then
            GroupBox9.Enabled = False
        Else
            GroupBox9.Enabled = True
        End If

        If frmProcess.Visible = True Then
            frmProc.Focus()

        End If
    End Sub
    ''' <summary>
    ''' Reloads the NFe whose control number is already in ControleNFeCabTextBox; that box is read
    ''' before the header fill, so the caller must set it first. The emitter is chosen by
    ''' My.Settings.EmitenteUltimo. Any exception skips the remaining steps, including
    ''' VerificaStatusNFe and CarregaConfiguracao, and is reported in frmProcess as a missing NFe
    ''' number. FrmWait is closed on both paths because the Close comes after the Try.
    ''' </summary>
    Public Sub CarregaDadosAtual()
        FrmWait.Show()
        FrmWait.Refresh()
        Try

            AtualizaTabcontros()
            FrmWait.Refresh()
            Me.Emitente_NFeTableAdapter.FillControle(Me.DadosNFeDataSet.Emitente_NFe, My.Settings.EmitenteUltimo)
            FrmWait.Refresh()
            Me.Cabecalho_NFeTableAdapter.FillControleNFeCab(Me.DadosNFeDataSet.Cabecalho_NFe, ControleNFeCabTextBox.Text)
            FrmWait.Refresh()
            ' These four fills take no parameter, unlike the two above, so no key narrows them
            ' here.
            Me.Itens_NFeTableAdapter.Fill(Me.DadosNFeDataSet.Itens_NFe)
            FrmWait.Refresh()
            Me.Duplicatas_NFeTableAdapter.Fill(Me.DadosNFeDataSet.Duplicatas_NFe)
            FrmWait.Refresh()
            Me.Fatura_NFeTableAdapter.Fill(Me.DadosNFeDataSet.Fatura_NFe)
            FrmWait.Refresh()
            Me.StatusInfoProt_NFeTableAdapter.Fill(Me.DadosNFeDataSet.StatusInfoProt_NFe)
            FrmWait.Refresh()
            ' Mono maps a grid's columns only when it is bound: bind the detail grids again now that their lists
            ' hold rows (GerarEnviarNFe40, SomarTotalNFe and the tax jobs read the items from the grid).
            Itens_NFeDataGridView.DataSource = Nothing : Itens_NFeDataGridView.DataSource = Itens_NFeBindingSource
            Duplicatas_NFeDataGridView.DataSource = Nothing : Duplicatas_NFeDataGridView.DataSource = Duplicatas_NFeBindingSource
            StatusInfoProt_NFeDataGridView.DataSource = Nothing : StatusInfoProt_NFeDataGridView.DataSource = StatusInfoProt_NFeBindingSource
            ' For a pending note, the header takes its emitter name and control from the emitter
            ' fields just loaded. Notes in any other status keep what their header row holds.
            If PendenteNFeCabRadioButton.Checked = True Then
                NomeEmitNFeCabTextBox.Text = NomeEmitenteTextBox.Text
                ControleEmitNFeCabTextBox.Text = ControleEmitenteTextBox.Text
            End If

            ' Order matters here. VerificaStatusNFe reads the status radios after the header fill
            ' and ends by calling GravarNFe. VerificaModFrete then reads the freight mode and may
            ' disable the send button again for an authorized note.
            AtualizaTabControlsImpostos()
            VerificaStatusNFe()
            CarregaConfiguracao()
            VerificaModFrete()
            ' The company label is read from the header after the pending case may have copied the
            ' emitter name into it.
            LabelEmpresa.Text = NomeEmitNFeCabTextBox.Text

        Catch ex As Exception
            frmProcess.Show()
            frmProcess.Label2.Text = ""
            frmProcess.listBoxMsg.Items.Add("Numeração de NFe não existe no banco de dados! " & ex.Message)
        End Try
        FrmWait.Close()
    End Sub
    ''' <summary>
    ''' Loads the header by the emitter's control number rather than by an NFe number, and reads
    ''' ControleEmitenteTextBox only after the emitter fill. Unlike CarregaDadosAtual, it neither
    ''' shows FrmWait nor closes it on success; it only repaints it. It also repeats the
    ''' VerificaModFrete rules inline, without the frmProc focus step.
    ''' </summary>
    Private Sub CarregaDados()
        Try

            AtualizaTabcontros()
            Me.Emitente_NFeTableAdapter.FillControle(Me.DadosNFeDataSet.Emitente_NFe, My.Settings.EmitenteUltimo)
            FrmWait.Refresh()
            Me.Cabecalho_NFeTableAdapter.FillControleeMITENTE(Me.DadosNFeDataSet.Cabecalho_NFe, (ControleEmitenteTextBox.Text))
            FrmWait.Refresh()
            Me.Itens_NFeTableAdapter.Fill(Me.DadosNFeDataSet.Itens_NFe)
            FrmWait.Refresh()
            Me.Duplicatas_NFeTableAdapter.Fill(Me.DadosNFeDataSet.Duplicatas_NFe)
            FrmWait.Refresh()
            Me.Fatura_NFeTableAdapter.Fill(Me.DadosNFeDataSet.Fatura_NFe)
            FrmWait.Refresh()
            Me.StatusInfoProt_NFeTableAdapter.Fill(Me.DadosNFeDataSet.StatusInfoProt_NFe)
            FrmWait.Refresh()
            ' Mono maps a grid's columns only when it is bound: bind the detail grids again now that their lists
            ' hold rows (GerarEnviarNFe40, SomarTotalNFe and the tax jobs read the items from the grid).
            Itens_NFeDataGridView.DataSource = Nothing : Itens_NFeDataGridView.DataSource = Itens_NFeBindingSource
            Duplicatas_NFeDataGridView.DataSource = Nothing : Duplicatas_NFeDataGridView.DataSource = Duplicatas_NFeBindingSource
            StatusInfoProt_NFeDataGridView.DataSource = Nothing : StatusInfoProt_NFeDataGridView.DataSource = StatusInfoProt_NFeBindingSource

            FrmWait.Refresh()
            AtualizaTabControlsImpostos()
            VerificaStatusNFe()

            CarregaConfiguracao()

            FrmWait.Refresh()

            If ModFreteTranspNFeCabComboBox.Text = "9 - Sem Frete." Then
                PanelTransp.Visible = False
            End If

            If AutorizadaNFeCabRadioButton.Checked Then
                BtnGerarEnviarNFe.Enabled = False
            End If

            If My.Settings.PermitirAlterarStatusNFe = False Then
                GroupBox9.Enabled = False
            Else
                GroupBox9.Enabled = True
            End If

            ' Tells the user whether taxes are computed automatically, based on the
            ' CalcularTributosManualmente setting.
            If My.Settings.CalcularTributosManualmente = True Then
                LabelImpostoNFeNCM.Text = "Imposto Manual tributos não serão calculados automaticamente: "
            Else
                LabelImpostoNFeNCM.Text = "Imposto tributos serão calculados automaticamente: "
            End If
            LabelEmpresa.Text = NomeEmitNFeCabTextBox.Text
            TextBoxProdutoFB.Focus()

            ' The defaults for these two check boxes come from settings on each successful load.
            CheckBoxCSToutros.Checked = My.Settings.PadraoCSTOutros
            CheckBoxVendaterceiras.Checked = My.Settings.VendaTerceiros
            ' frmProcess is closed on success as well as on failure.
            frmProcess.Close()
            frmProcess.Refresh()

        Catch ex As Exception
            ' Every exception from the load lands here. The message is added to frmProcess's list
            ' after that form is closed, and the user sees a message box that includes the
            ' exception text.
            frmProcess.Close()
            frmProcess.Refresh()
            FrmWait.Close()
            frmProcess.listBoxMsg.Items.Add("Não existe NFe no banco de dados! " & ex.Message)
            MessageBox.Show("Certificado digital não instalado! " & ex.Message, "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
        ' Runs after the Try, so the gas weight check box follows CalculaPesoGas even when loading
        ' failed.
        CheckBoxcalculaPeso.Checked = My.Settings.CalculaPesoGas
    End Sub
    ''' <summary>
    ''' Enables group boxes 1 to 6, 10, 12 and 13 together. GroupBox9 is left out; it is set from a
    ''' setting in VerificaModFrete and CarregaDados.
    ''' </summary>
    Private Sub ComboboxTrue()
        GroupBox1.Enabled = True
        GroupBox2.Enabled = True
        GroupBox3.Enabled = True
        GroupBox4.Enabled = True
        GroupBox5.Enabled = True
        GroupBox6.Enabled = True
        GroupBox10.Enabled = True
        GroupBox12.Enabled = True
        GroupBox13.Enabled = True


    End Sub
    ''' <summary>
    ''' Disables the same nine group boxes that ComboboxTrue enables. VerificaStatusNFe picks one of
    ''' the two from the status.
    ''' </summary>
    Private Sub ComboboxFalse()
        GroupBox1.Enabled = False
        GroupBox2.Enabled = False
        GroupBox3.Enabled = False
        GroupBox4.Enabled = False
        GroupBox5.Enabled = False
        GroupBox6.Enabled = False
        GroupBox10.Enabled = False
        GroupBox12.Enabled = False
        GroupBox13.Enabled = False

    End Sub
    ''' <summary>
    ''' Verifca status da NFe, dependendo
    ''' do status desabilita e habilita botoes de acordo
    ''' com o status da nota
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub VerificaStatusNFe()
        ' The seven status checks are separate Ifs, not an ElseIf chain, so if more than one radio
        ' were checked, the later block would win the label and buttons. A control that a block
        ' does not set keeps its previous state; for example, Sem Retorno keeps the panel colour
        ' of the status shown before it.
        If PendenteNFeCabRadioButton.Checked Then
            LabelStatus.Text = "Pendente"
            PanelStatusNFe.BackColor = Color.Crimson

            Itens_NFeDataGridView.ReadOnly = False

            BtnCancelarNFe.Enabled = False
            BtnGravar.Enabled = False
            BtnGerarEnviarNFe.Enabled = True
            BtnInultilizar.Enabled = True
            BtnImprimirDanfe.Enabled = False
            BtnExcluir.Enabled = True


        End If

        If SemRetornoNFeCabRadioButton.Checked Then
            LabelStatus.Text = "Sem Retorno"

            Itens_NFeDataGridView.ReadOnly = False

            BtnCancelarNFe.Enabled = False
            BtnGravar.Enabled = False
            BtnImprimirDanfe.Enabled = False
            BtnGerarEnviarNFe.Enabled = True
            BtnInultilizar.Enabled = True
            BtnImprimirDanfe.Enabled = False


        End If

        ' For an authorized note, the item grid becomes read-only and cancel, print and query are
        ' enabled. BtnConsultaNFe is enabled only in this block. TituloCertNFeEmitComboBox is
        ' disabled here and in the Cancelada and Inutilizada blocks, and nothing in this method
        ' enables it again.
        If AutorizadaNFeCabRadioButton.Checked Then
            LabelStatus.Text = "Autorizada"
            PanelStatusNFe.BackColor = Color.CornflowerBlue

            Itens_NFeDataGridView.ReadOnly = True

            BtnGerarEnviarNFe.Enabled = False
            BtnExcluir.Enabled = False
            BtnCancelarNFe.Enabled = True
            BtnGravar.Enabled = False
            BtnInultilizar.Enabled = False
            TituloCertNFeEmitComboBox.Enabled = False
            BtnImprimirDanfe.Enabled = True
            BtnConsultaNFe.Enabled = True
        End If

        ' Denegada leaves BtnGravar, BtnExcluir and BtnInultilizar as they were.
        If DenegadaNFeCabRadioButton.Checked Then
            LabelStatus.Text = "Denegada"
            PanelStatusNFe.BackColor = Color.Red

            Itens_NFeDataGridView.ReadOnly = False

            BtnCancelarNFe.Enabled = False
            BtnImprimirDanfe.Enabled = False
            BtnCancelarNFe.Enabled = False
            BtnGerarEnviarNFe.Enabled = True
            BtnImprimirDanfe.Enabled = False


        End If

        If RejeitadaNFeCabRadioButton.Checked Then
            LabelStatus.Text = "Rejeitada"
            PanelStatusNFe.BackColor = Color.DarkSalmon

            Itens_NFeDataGridView.ReadOnly = False

            BtnCancelarNFe.Enabled = False
            BtnGravar.Enabled = False
            BtnImprimirDanfe.Enabled = False
            BtnCancelarNFe.Enabled = False
            BtnGerarEnviarNFe.Enabled = True
            BtnInultilizar.Enabled = True
            BtnImprimirDanfe.Enabled = False


        End If

        If CanceladaNFeCabRadioButton.Checked Then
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
            BtnImprimirDanfe.Enabled = False

        End If

        ' Inutilizada disables the nine group boxes at once, and the label-based block below does
        ' it again.
        If InultilizadaNFeCabRadioButton.Checked Then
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
            BtnImprimirDanfe.Enabled = False

        End If
        ' Sets every status radio in turn, ending with InultilizadaNFeCabRadioButton. The block
        ' below then re-checks the radio whose text matches LabelStatus, so the label chosen above
        ' decides the final radio. If no radio was checked on entry, LabelStatus keeps its earlier
        ' text; if that text matches none of the seven, the Inutilizada radio stays checked.
        PendenteNFeCabRadioButton.Checked = True
        SemRetornoNFeCabRadioButton.Checked = True
        AutorizadaNFeCabRadioButton.Checked = True
        DenegadaNFeCabRadioButton.Checked = True
        RejeitadaNFeCabRadioButton.Checked = True
        CanceladaNFeCabRadioButton.Checked = True
        InultilizadaNFeCabRadioButton.Checked = True

        ' For example, with Autorizada checked on entry, the label reads "Autorizada", that radio
        ' is checked again and ComboboxFalse locks the group boxes. Pendente, Sem Retorno,
        ' Denegada and Rejeitada unlock them instead.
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

        ' Every status check ends in GravarNFe, so both load methods run it while loading.
        GravarNFe()

    End Sub
#End Region
#Region "Metodos Impaldos"
    ''' <summary>
    ''' Fills the item being added from FrmConsultaProdutosLORVETRA after incluirItens runs.
    ''' Quantity is 1, and the unit price and total are both set to the first retail price, so a
    ''' price of 12,50 gives a total of 12,50. Tax values are zeroed rather than read from the
    ''' product, except origin and CST.
    ''' </summary>
    Public Sub LançarItemNFeIntegrado()
        incluirItens()

        TextBoxProdutoFB.Text = FrmConsultaProdutosLORVETRA.ProdutoEstoqueTextBox.Text
        ' The item number is the grid's row count read after incluirItens; with three rows it
        ' becomes "3".
        NItemNFeTextBox.Text = Itens_NFeDataGridView.RowCount.ToString()
        CProdutoItensNFeTextBox.Text = FrmConsultaProdutosLORVETRA.CodigoBarrasEstoqueTextBox.Text
        ' Cleared here, but later set to "SEM GTIN", as is the taxable GTIN.
        CEANItensNFeTextBox.Text = ""
        NomeProdutoItensNFeTextBox.Text = FrmConsultaProdutosLORVETRA.ProdutoEstoqueTextBox.Text
        NCMItensNFeTextBox.Text = FrmConsultaProdutosLORVETRA.NCMSHEstoqueTextBox.Text
        NveOpcItensNFeTextBox.Text = "0"
        EXTIPEItensNFeTextBox.Text = "0"
        CESTItensNFeTextBox.Text = "0000000"
        CFOPItensNFeTextBox.Text = FrmConsultaProdutosLORVETRA.CFOPSaidaPdEstoqueTextBox.Text

        UComercializacaoItensNFeTextBox.Text = FrmConsultaProdutosLORVETRA.UnidadeEstoqueTextBox.Text
        QComercializacaoItensNFeTextBox.Text = "1"
        VUnComercializacaoItensNFeTextBox.Text = FrmConsultaProdutosLORVETRA.PrVendaVarejo1EstoqueTextBox.Text
        VProdutosItensNFeTextBox.Text = FrmConsultaProdutosLORVETRA.PrVendaVarejo1EstoqueTextBox.Text
        CEANTributacaoItensNFeTextBox.Text = ""
        UTributacaoItensNFeTextBox.Text = FrmConsultaProdutosLORVETRA.UnidadeEstoqueTextBox.Text
        QTributacaoItensNFeTextBox.Text = "1"
        VUnTributacaoItensNFeTextBox.Text = FrmConsultaProdutosLORVETRA.PrVendaVarejo1EstoqueTextBox.Text

        ' Money fields use a comma as the decimal separator, as everywhere in this file.
        VFreteItensNFeTextBox.Text = "0,0000"
        VSeguroItensNFeTextBox.Text = "0,0000"
        VDescontoItensNFeTextBox.Text = "0,0000"
        VOutrosItensNFeTextBox.Text = "0,0000"
        OrigemImpItensNFeTextBox.Text = FrmConsultaProdutosLORVETRA.OrigemTrbEstoqueTextBox.Text
        CSTImpItensNFeTextBox.Text = FrmConsultaProdutosLORVETRA.SituacaoTrbEstoqueTextBox.Text

        ModBaseCalcImpItensNFeTextBox.Text = "0"
        PRedBCImpItensNFeTextBox.Text = "0"
        VBaseCalcImpItensNFeTextBox.Text = "0"
        PICMSImpItensNFeTextBox.Text = "0"
        VICMSImpItensNFeTextBox.Text = "0"
        CEANTributacaoItensNFeTextBox.Text = "SEM GTIN"
        CEANItensNFeTextBox.Text = "SEM GTIN"

        ModBaseCalcSTImpItensNFeTextBox.Text = "0,0000"
        PMVASTImpItensNFeTextBox.Text = "0,0000"
        PRedBCSTImpItensNFeTextBox.Text = "0,0000"
        VBaseCalcSTImpItensNFeTextBox.Text = "0,0000"
        PICMSSTImpItensNFeTextBox.Text = "0,0000"
        VICMSSTImpItensNFeTextBox.Text = "0,0000"

        VBaseCalcSTRetImpItensNFeTextBox.Text = "0,0000"
        VICMSRetImpItensNFeTextBox.Text = "0,0000"
        VBCSTDestImpItensNFeTextBox.Text = "0,0000"
        VICMSSTDestImpItensNFeTextBox.Text = "0,0000"
        MotDestICMSImpItensNFeTextBox.Text = "0,0000"
        PBCOpImpItensNFeTextBox.Text = "0,0000"
        ' Every new item gets "PA" as the ST state and "1" as IndicadorTotal.
        UFSTImpItensNFeComboBox.Text = "PA"
        PCredSNImpItensNFeTextBox.Text = "0,0000"
        VCredICMSSNImpItensNFeTextBox.Text = "0,0000"
        VICMSDesonImpItensNFeTextBox.Text = "0,0000"
        VICMSOpImpItensNFeTextBox.Text = "0,0000"
        PDifImpItensNFeTextBox.Text = "0,0000"
        VICMSDIFImpItensNFeTextBox.Text = "0,0000"
        IndicadorTotalComboBox.Text = "1"
        PIPIImpItensNFeTextBox.Text = "0"
        NumeroNFeCabItensNFeTextBox.Text = NumeroNFeCabTextBox.Text
        ' Runs last so that every field above is set before the binding source ends the current
        ' edit.
        Itens_NFeBindingSource.EndEdit()
    End Sub
    ''' <summary>
    ''' Works like LançarItemNFeIntegrado but reads FrmConsultaProdutos. It takes the ICMS base,
    ''' rate and value from the product and derives the CFOP from the destination. Unlike the
    ''' integrated path, it keeps the product's CEAN and sets only the taxable GTIN to "SEM GTIN".
    ''' </summary>
    Public Sub LançarItemNFe()
        incluirItens()

        TextBoxProdutoFB.Text = FrmConsultaProdutos.NomeProdutoCadItensNFeTextBox.Text
        NItemNFeTextBox.Text = Itens_NFeDataGridView.RowCount.ToString()
        CProdutoItensNFeTextBox.Text = FrmConsultaProdutos.CProdutoCadItensNFeTextBox.Text
        CEANItensNFeTextBox.Text = FrmConsultaProdutos.CEANCadItensNFeTextBox.Text
        NomeProdutoItensNFeTextBox.Text = FrmConsultaProdutos.NomeProdutoCadItensNFeTextBox.Text
        NCMItensNFeTextBox.Text = FrmConsultaProdutos.NCMCadItensNFeTextBox.Text
        CESTItensNFeTextBox.Text = "0000000"
        NveOpcItensNFeTextBox.Text = FrmConsultaProdutos.NveOpcCadItensNFeTextBox.Text
        EXTIPEItensNFeTextBox.Text = FrmConsultaProdutos.EXTIPECadItensNFeTextBox.Text

        ' Destination "1" keeps the product's CFOP, and any other destination gives "6102". Then a
        ' product CFOP of "5405" with destination "2" becomes "6404". Trace: product 5405 with
        ' destination 2 gives 6404; with destination 3 it gives 6102.
        If IdDestNFeCabComboBox.Text = "1" Then
            CFOPItensNFeTextBox.Text = FrmConsultaProdutos.CFOPCadItensNFeTextBox.Text
        Else
            CFOPItensNFeTextBox.Text = "6102"
        End If

        If FrmConsultaProdutos.CFOPCadItensNFeTextBox.Text = "5405" And IdDestNFeCabComboBox.Text = "2" Then
            CFOPItensNFeTextBox.Text = "6404"
        End If

        UComercializacaoItensNFeTextBox.Text = FrmConsultaProdutos.UComercializacaoCadItensNFeComboBox.Text
        QComercializacaoItensNFeTextBox.Text = FrmConsultaProdutos.QComercializacaoCadItensNFeTextBox.Text
        ' CDec parses by the current culture and throws on empty or non-numeric text, so both
        ' boxes must hold numbers before the total is computed. For example, "2" and "10,50" give
        ' 21,00 under a comma-decimal culture.
        VUnComercializacaoItensNFeTextBox.Text = FrmConsultaProdutos.VUnComercializacaoCadItensNFeTextBox.Text
        ' The product total is the lookup's quantity times its unit price.
        VProdutosItensNFeTextBox.Text = CDec(QComercializacaoItensNFeTextBox.Text) * CDec(VUnComercializacaoItensNFeTextBox.Text)

        CEANTributacaoItensNFeTextBox.Text = FrmConsultaProdutos.CEANTributacaoCadItensNFeTextBox.Text
        UTributacaoItensNFeTextBox.Text = FrmConsultaProdutos.UTributacaoCadItensNFeComboBox.Text
        QTributacaoItensNFeTextBox.Text = FrmConsultaProdutos.QTributacaoCadItensNFeTextBox.Text
        VUnTributacaoItensNFeTextBox.Text = FrmConsultaProdutos.VUnTributacaoCadItensNFeTextBox.Text
        VFreteItensNFeTextBox.Text = "0,0000"
        VSeguroItensNFeTextBox.Text = "0,0000"
        VDescontoItensNFeTextBox.Text = "0,0000"
        VOutrosItensNFeTextBox.Text = "0,0000"
        OrigemImpItensNFeTextBox.Text = FrmConsultaProdutos.OrigemImpCadItensNFeTextBox.Text
        CSTImpItensNFeTextBox.Text = FrmConsultaProdutos.CSTImpCadItensNFeTextBox.Text
        ModBaseCalcImpItensNFeTextBox.Text = FrmConsultaProdutos.ModBaseCalcImpCadItensNFeTextBox.Text
        PRedBCImpItensNFeTextBox.Text = FrmConsultaProdutos.PRedBCImpCadItensNFeTextBox.Text
        VBaseCalcImpItensNFeTextBox.Text = FrmConsultaProdutos.VBaseCalcImpCadItensNFeTextBox.Text
        PICMSImpItensNFeTextBox.Text = FrmConsultaProdutos.PICMSImpCadItensNFeTextBox.Text
        VICMSImpItensNFeTextBox.Text = FrmConsultaProdutos.VICMSImpCadItensNFeTextBox.Text
        ' Replaces the taxable GTIN copied from the product above. The commercial CEAN keeps the
        ' product's value.
        CEANTributacaoItensNFeTextBox.Text = "SEM GTIN"
        ModBaseCalcSTImpItensNFeTextBox.Text = "0,0000"
        PMVASTImpItensNFeTextBox.Text = "0,0000"
        PRedBCSTImpItensNFeTextBox.Text = "0,0000"
        VBaseCalcSTImpItensNFeTextBox.Text = "0,0000"
        PICMSSTImpItensNFeTextBox.Text = "0,0000"
        VICMSSTImpItensNFeTextBox.Text = "0,0000"

        VBaseCalcSTRetImpItensNFeTextBox.Text = "0,0000"
        VICMSRetImpItensNFeTextBox.Text = "0,0000"
        VBCSTDestImpItensNFeTextBox.Text = "0,0000"
        VICMSSTDestImpItensNFeTextBox.Text = "0,0000"
        MotDestICMSImpItensNFeTextBox.Text = "0,0000"
        PBCOpImpItensNFeTextBox.Text = "0,0000"
        UFSTImpItensNFeComboBox.Text = "PA"
        PCredSNImpItensNFeTextBox.Text = "0,0000"
        VCredICMSSNImpItensNFeTextBox.Text = "0,0000"
        VICMSDesonImpItensNFeTextBox.Text = "0,0000"
        VICMSOpImpItensNFeTextBox.Text = "0,0000"
        PDifImpItensNFeTextBox.Text = "0,0000"
        VICMSDIFImpItensNFeTextBox.Text = "0,0000"
        IndicadorTotalComboBox.Text = "1"
        PIPIImpItensNFeTextBox.Text = "0"
        NumeroNFeCabItensNFeTextBox.Text = NumeroNFeCabTextBox.Text

        ' Ends the edit only after all fields, including the computed total, are set.
        Itens_NFeBindingSource.EndEdit()

    End Sub
#End Region
End Class
