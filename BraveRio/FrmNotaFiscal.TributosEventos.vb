' Keeps the invoice form's item grid, header totals and SEFAZ exchanges in step, mostly by reading
' and writing Itens_NFeDataGridView cells by column index (9, 10 and 11 for the line total, 36 to
' 69 for taxes, 81 for total taxes) and the header row that Cabecalho_NFeBindingSource points to.
' Recalculation and summing steps write into the grid or header text boxes first, then GravarItens
' or GravarNFe stores them. The return flow copies the authorized invoice, turns the copy into an
' entry, swaps its CFOPs, saves it and checks its status, in that order. The SEFAZ handlers each
' pick the certificate from IdCertEmitenteTextBox and turn the environment combo index into
' 1-based tpAmb. Other forms are used through their default instances, and My.Settings holds
' choices that persist across runs.
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports System.Security.Cryptography
Imports RM.Autorizacao
Imports RM.MontarXml
Imports ConsultaCNPJ
Imports RM.Diretorio.Pub
Imports BraveRio.Util
Imports BraveRio.Class_SQLServer
Imports BraveRio.AlterarBancoDadosRmNessaMaquina
Partial Public Class FrmNotaFiscal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rounds each item's total-taxes cell (column 81) through the format in
    ''' My.Settings.CasasDecimais, writes the rounded value back, and shows the sum in the header.
    ''' With a two-place format, 1.236 and 2.001 become 1.24 and 2.00, so the header shows 3.24.
    ''' </summary>
    Private Sub SomarTributosGrid()
        Dim vttot As Double
        Dim vttotitem As Double
        For i = 0 To Itens_NFeDataGridView.RowCount - 1
            FrmWait.Refresh()
            ' String.Format returns text, and assigning it to a Double converts it back with the
            ' current culture; the rounding therefore comes only from the configured format.
            vttotitem = String.Format(My.Settings.CasasDecimais, Itens_NFeDataGridView.Rows(i).Cells(81).Value.ToString.ToDecimal)
            vttot += vttotitem

            ' The rounded value replaces the cell so that the grid agrees with the header sum.
            Itens_NFeDataGridView.Rows(i).Cells(81).Value = vttotitem
        Next
        ' The header is saved right after the sum so the stored total matches what is shown.
        VTotalTributosNFeCabTextBox.Text = FormatNumber(vttot)
        GravarNFe()
    End Sub


    ''' <summary>
    ''' Rewrites column 7 of every item row to the entry CFOP used by a return: 5201 and 5202 become
    ''' 1201 and 1202, 6201 and 6202 become 2201 and 2202, 5102 becomes 1202 and 6102 becomes 2202,
    ''' while 5405 becomes 5411 and 6403 becomes 6411. Codes not in the list stay as they are.
    ''' </summary>
    Private Sub MudaTodosCFOP()
        Dim CFOPAtual As String
        Dim NCFOP As String
        ' muda todos os cfop com referencia os 4 digitos
        For i = 0 To Itens_NFeDataGridView.RowCount - 1
            CFOPAtual = Itens_NFeDataGridView.Rows(i).Cells(7).Value
            FrmWait.Refresh()

            ' The tests run one after another on the already changed value, but no target code is
            ' also a source code, so each cell changes at most once: 6102 becomes 2202 and no
            ' later test matches 2202.
            If CFOPAtual = "6201" Then CFOPAtual = "2201"
            If CFOPAtual = "5201" Then CFOPAtual = "1201"
            If CFOPAtual = "6202" Then CFOPAtual = "2202"
            If CFOPAtual = "5202" Then CFOPAtual = "1202"
            If CFOPAtual = "5405" Then CFOPAtual = "5411"
            If CFOPAtual = "5405" Then CFOPAtual = "5411"
            If CFOPAtual = "6403" Then CFOPAtual = "6411"


            If CFOPAtual = "5102" Then CFOPAtual = "1202"
            If CFOPAtual = "6102" Then CFOPAtual = "2202"

            Itens_NFeDataGridView.Rows(i).Cells(7).Value = CFOPAtual

        Next
        ' The swapped codes are stored before the caller goes on to save the header.
        GravarItens()

    End Sub

    Private Sub CalcularTributosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CalcularTributosToolStripMenuItem.Click
        SomarTributosGrid()
    End Sub


    Private Sub EmitenteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EmitenteToolStripMenuItem.Click
        MessageBox.Show(My.Settings.EmitenteUltimo)

    End Sub

    ''' <summary>
    ''' ShowDialog blocks until the dialog closes; closing the default instance afterwards disposes
    ''' it, so the next use builds a fresh form instead of reusing an old state.
    ''' </summary>
    Private Sub ButtonMudarEmpresa_Click(sender As Object, e As EventArgs) Handles ButtonMudarEmpresa.Click
        FrmConsultaEmpresa.ShowDialog()
        FrmConsultaEmpresa.Close()

    End Sub

    Private Sub DanfeNFeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DanfeNFeToolStripMenuItem.Click
        DanfeRetratoNFe.ShowDialog()
        DanfeRetratoNFe.Close()

    End Sub

    ''' <summary>
    ''' Opens the online DANFE page through Abre and puts the access key on the clipboard for
    ''' pasting there.
    ''' </summary>
    Private Sub ImprimirDanfeOnlineToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImprimirDanfeOnlineToolStripMenuItem.Click
        Abre("https://www.fsist.com.br/")
        ' copia para area de transferencia para colar onde quiser
        Try

            ' Clipboard.SetText throws on an empty string, so an invoice without a key just leaves
            ' the clipboard as it was.
            Clipboard.SetText(ChaveNFeInfoProtTextBox.Text)
        Catch ex As Exception
        End Try


    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles ButtonDanfeOnline.Click
        MessageBox.Show("Pressione CTRL + V PARA COLAR A CHAVE DE ACESSO NO NAVEGADOR!")
        ' Reuses the menu item's handler, so the page and the clipboard behave the same from both
        ' places.
        ImprimirDanfeOnlineToolStripMenuItem.PerformClick()

    End Sub

    ''' <summary>
    ''' Refreshes the tax tabs, then adjusts the CST 900 fields, the same pair of calls the print
    ''' button makes.
    ''' </summary>
    Private Sub AtualizaImpostosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AtualizaImpostosToolStripMenuItem.Click
        ' eventos para calcular impostos quando estivar 
        AtualizaTabControlsImpostos()
        ArrumacamposCST900()

    End Sub

    Private Sub CartaDeCorreçãoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CartaDeCorreçãoToolStripMenuItem.Click

        FrmCCe.ShowDialog()
        FrmCCe.Close()

    End Sub

    Private Sub NumeroNFeCabTextBox_TextChanged(sender As Object, e As EventArgs) Handles NumeroNFeCabTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' The number, protocol and key boxes open for manual editing only after a double click.
    ''' </summary>
    Private Sub NumeroNFeCabTextBox_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles NumeroNFeCabTextBox.MouseDoubleClick
        NumeroNFeCabTextBox.ReadOnly = False

    End Sub

    ''' <summary>
    ''' Prints the DANFE after bringing every derived value up to date; an invoice that is not
    ''' authorized still prints, after a warning.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click

        If AutorizadaNFeCabRadioButton.Checked = False Then
            MessageBox.Show("Essa é uma impressão de demonstração a NFe não está autorizada pela sefaz!", "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        ' Totals come first, then the invoice and its amounts, so FormatNumber below works on
        ' values that were just filled in.
        SomarTotalNFe()

        IncluirFatura2()

        VOrigemFatTextBox.Text = FormatNumber(VOrigemFatTextBox.Text)
        VLiquidoFatTextBox.Text = FormatNumber(VLiquidoFatTextBox.Text)

        CALCULAPESOTRANSPORTE()
        AtualizaTabControlsImpostos()
        ArrumacamposCST900()

        ' The default-tax recalculation runs only when an item is selected in the item fields.
        If NomeProdutoItensNFeTextBox.Text <> "" Then

            RecalculaAlteracaoItensTributacaoPadrao()

        End If

        ' Items are stored before the report dialog opens, so what is printed matches what is
        ' saved.
        GravarItens()

        DanfeRetratoNFe.ShowDialog()
        DanfeRetratoNFe.Close()


    End Sub

    Private Sub NProtocoloInfoProtTextBox_TextChanged(sender As Object, e As EventArgs) Handles NProtocoloInfoProtTextBox.TextChanged

    End Sub

    Private Sub NProtocoloInfoProtTextBox_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles NProtocoloInfoProtTextBox.MouseDoubleClick
        NProtocoloInfoProtTextBox.ReadOnly = False
    End Sub

    ''' <summary>
    ''' Renames the current month's authorized XML from "&lt;key&gt;.xml" to "NFe&lt;key&gt;.xml" in
    ''' "&lt;CNPJ&gt;\Xml\5 - Autorizadas\Mês MM-yyyy" under the working directory, then makes the
    ''' web DANFE.
    ''' </summary>
    Private Sub RenomearArquivoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RenomearArquivoToolStripMenuItem.Click
        Dim Mes As String
        Dim Ano As String
        Dim NomeMes As String
        Dim Caminho As String
        Mes = DateTime.Now.ToString("MM")
        Ano = DateTime.Now.ToString("yyyy")

        NomeMes = Mes & "-" & Ano

        ' The folder uses today's month and year and the CNPJ from FrmPrincipalNFe, not the
        ' invoice's date, so an XML saved in an earlier month is looked for in the wrong folder.
        Caminho = FrmPrincipalNFe.CnpjEmitenteMaskedTextBox.Text & "\Xml\5 - Autorizadas\Mês " & NomeMes & "\"
        ' RenameFile takes a full path for the source but only a file name for the target, so the
        ' file stays in the same folder.
        My.Computer.FileSystem.RenameFile(Environment.CurrentDirectory & "\" & Caminho & ChaveNFeInfoProtTextBox.Text & ".xml", "NFe" & ChaveNFeInfoProtTextBox.Text & ".xml")

        TransformaXmlToPdfNaWebDanfe()


    End Sub

    ''' <summary>
    ''' Save writes the user setting to disk and Reload reads it back, so later reads of
    ''' PadraoCSTOutros see the stored value.
    ''' </summary>
    Private Sub CheckBoxCSToutros_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxCSToutros.CheckedChanged

        My.Settings.PadraoCSTOutros = CheckBoxCSToutros.Checked
        My.Settings.Save()
        My.Settings.Reload()

    End Sub

    Private Sub NCMItensNFeTextBox_TextChanged(sender As Object, e As EventArgs) Handles NCMItensNFeTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' Refills identification, totals and configuration for a new invoice, sets freight to none,
    ''' switches to the transport tab and marks the invoice as pending.
    ''' </summary>
    Private Sub ForçarNovaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ForçarNovaToolStripMenuItem.Click

        PreencheCamposIDe()
        PreencheTotaisNFe()
        CarregaConfiguracao()
        ModFreteTranspNFeCabComboBox.Text = "9 - Sem Frete."

        'Mudar para dados de transporte 
        TabControl1.SelectedTab = TabPage3

        PendenteNFeCabRadioButton.Checked = True


    End Sub

    Private Sub VUnComercializacaoItensNFeTextBox_TextChanged(sender As Object, e As EventArgs) Handles VUnComercializacaoItensNFeTextBox.TextChanged

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim Dao As New SQLServer2014
        Dao.AtualizaCidades()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim Dao As New SQLServer2014
        Dao.DropTabelaIBGe()

    End Sub

    ''' <summary>
    ''' Enter opens the IBGE city lookup with the typed text already filled in and selected, so
    ''' typing there replaces it.
    ''' </summary>
    Private Sub MunicipioDestNFeCabTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles MunicipioDestNFeCabTextBox.KeyDown

        If e.KeyCode = Keys.Enter Then
            ' Show is not modal, so this handler returns at once and the lookup stays open beside
            ' the invoice.
            CidadesIBGE.Show()
            CidadesIBGE.TextBox1.Focus()
            CidadesIBGE.TextBox1.Text = MunicipioDestNFeCabTextBox.Text
            CidadesIBGE.TextBox1.SelectAll()

        End If

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        CidadesIBGE.Show()
        CidadesIBGE.TextBox1.Focus()
        CidadesIBGE.TextBox1.Text = MunicipioDestNFeCabTextBox.Text
        CidadesIBGE.TextBox1.SelectAll()

    End Sub

    Private Sub MunicipioDestNFeCabTextBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MunicipioDestNFeCabTextBox.SelectedIndexChanged


    End Sub

    Private Sub ItensReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ItensReportToolStripMenuItem.Click
        ItensNFe.ShowDialog()
        ItensNFe.Close()

    End Sub

    ''' <summary>
    ''' Recomputes every item with the default rates from My.Settings, overwriting any manual
    ''' change: each tax base is the line total, and each value is base times rate over 100. With 10
    ''' units at 5.50 and a 18% ICMS rate, the total is 55 and ICMS is 9.90.
    ''' </summary>
    Private Sub RecalculaAlteracaoItensTributacaoPadrao()


        ' recalcula denovo caso tenha feito alteração manual
        Dim Qtd As Double
        Dim VUn As Double

        ' IMPOSTOS
        Dim BCICMS As Double
        Dim PICMS As Double
        Dim VICMS As Double
        Dim BCICMSST As Double
        Dim PICMSST As Double
        Dim VICMSST As Double
        Dim BCIPI As Double
        Dim PIPI As Double
        Dim VIPI As Double
        Dim BCPIS As Double
        Dim PPIS As Double
        Dim VPIS As Double
        Dim BCCOFINS As Double
        Dim PCOFINS As Double
        Dim VCOFINS As Double


        ' Runs only when the CRT combo's text is not 1; otherwise no cell changes.
        If RegimeContabilCRTEmitenteComboBox.Text <> 1 Then
            For i = 0 To Itens_NFeDataGridView.RowCount - 1

                ' Line total in cell 11 is cell 9 times cell 10; an empty cell makes CDbl throw.
                Itens_NFeDataGridView.Rows(i).Cells(11).Value = CDbl(Itens_NFeDataGridView.Rows(i).Cells(9).Value) * CDbl(Itens_NFeDataGridView.Rows(i).Cells(10).Value)

                ' icms cst 00
                Itens_NFeDataGridView.Rows(i).Cells(36).Value = Itens_NFeDataGridView.Rows(i).Cells(11).Value
                Itens_NFeDataGridView.Rows(i).Cells(37).Value = My.Settings.PercIcmsPadrao
                ' ICMS value is the base in cell 36 times the default rate, divided by 100.
                Itens_NFeDataGridView.Rows(i).Cells(38).Value = (Itens_NFeDataGridView.Rows(i).Cells(36).Value * My.Settings.PercIcmsPadrao) / 100


                ' Ipi
                Itens_NFeDataGridView.Rows(i).Cells(51).Value = Itens_NFeDataGridView.Rows(i).Cells(11).Value
                Itens_NFeDataGridView.Rows(i).Cells(52).Value = My.Settings.pIPIPadrao
                ' IPI (cells 51 to 53), PIS (56 to 58) and COFINS (67 to 69) follow the same base,
                ' rate and value pattern with their own default rates.
                Itens_NFeDataGridView.Rows(i).Cells(53).Value = (Itens_NFeDataGridView.Rows(i).Cells(51).Value.ToString.ToDecimal * My.Settings.pIPIPadrao) / 100

                Itens_NFeDataGridView.Rows(i).Cells(56).Value = Itens_NFeDataGridView.Rows(i).Cells(11).Value
                Itens_NFeDataGridView.Rows(i).Cells(57).Value = My.Settings.pPISPadrao
                Itens_NFeDataGridView.Rows(i).Cells(58).Value = (Itens_NFeDataGridView.Rows(i).Cells(56).Value.ToString.ToDecimal * My.Settings.pPISPadrao) / 100

                Itens_NFeDataGridView.Rows(i).Cells(67).Value = Itens_NFeDataGridView.Rows(i).Cells(11).Value
                Itens_NFeDataGridView.Rows(i).Cells(68).Value = My.Settings.pCofinsPadrao

                Itens_NFeDataGridView.Rows(i).Cells(69).Value = (Itens_NFeDataGridView.Rows(i).Cells(67).Value.ToString.ToDecimal * My.Settings.pCofinsPadrao) / 100

                ' These reads convert each tax cell with ToDecimal, so a cell holding nothing
                ' throws on ToString before conversion.
                BCICMS = Itens_NFeDataGridView.Rows(i).Cells(36).Value.ToString.ToDecimal
                PICMS = Itens_NFeDataGridView.Rows(i).Cells(37).Value.ToString.ToDecimal
                VICMS = Itens_NFeDataGridView.Rows(i).Cells(38).Value.ToString.ToDecimal

                BCICMSST = Itens_NFeDataGridView.Rows(i).Cells(42).Value.ToString.ToDecimal
                PICMSST = Itens_NFeDataGridView.Rows(i).Cells(43).Value.ToString.ToDecimal
                VICMSST = Itens_NFeDataGridView.Rows(i).Cells(44).Value.ToString.ToDecimal

                BCIPI = Itens_NFeDataGridView.Rows(i).Cells(51).Value.ToString.ToDecimal
                PIPI = Itens_NFeDataGridView.Rows(i).Cells(52).Value.ToString.ToDecimal
                VIPI = Itens_NFeDataGridView.Rows(i).Cells(53).Value.ToString.ToDecimal

                BCPIS = Itens_NFeDataGridView.Rows(i).Cells(56).Value.ToString.ToDecimal
                PPIS = Itens_NFeDataGridView.Rows(i).Cells(57).Value.ToString.ToDecimal
                VPIS = Itens_NFeDataGridView.Rows(i).Cells(58).Value.ToString.ToDecimal

                BCCOFINS = Itens_NFeDataGridView.Rows(i).Cells(67).Value.ToString.ToDecimal
                PCOFINS = Itens_NFeDataGridView.Rows(i).Cells(68).Value.ToString.ToDecimal
                VCOFINS = Itens_NFeDataGridView.Rows(i).Cells(69).Value.ToString.ToDecimal




                ' Commits any pending cell edit on the grid before moving to the next row.
                Itens_NFeDataGridView.EndEdit()


            Next



        End If



    End Sub



    ''' <summary>
    ''' Recomputes only the line total (cell 9 times cell 10) for every row, leaving the tax cells
    ''' as they are.
    ''' </summary>
    Private Sub RecalculaAlteracaoItens()

        ' recalcula denovo caso tenha feito alteração manual
        Dim Qtd As Double
        Dim VUn As Double
        For i = 0 To Itens_NFeDataGridView.RowCount - 1


            Itens_NFeDataGridView.Rows(i).Cells(11).Value = CDbl(Itens_NFeDataGridView.Rows(i).Cells(9).Value) * CDbl(Itens_NFeDataGridView.Rows(i).Cells(10).Value)

        Next

    End Sub

    Private Sub AtualizaTotaisToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AtualizaTotaisToolStripMenuItem.Click
        RecalculaAlteracaoItens()
    End Sub

    Private Sub CheckBoxcalculaPeso_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxcalculaPeso.CheckedChanged

    End Sub

    ' variavel para calcular total da nota
    Sub SomarNFe()
        ' The field SomaNFe and the header box are reset first, so calling this again does not add
        ' to an earlier total.
        VNotaFiscalNFeCabTextBox.Text = "0"
        SomaNFe = 0


        For Each r As DataGridViewRow In Me.Itens_NFeDataGridView.Rows
            SomaNFe += r.Cells(11).Value
        Next

        VNotaFiscalNFeCabTextBox.Text = FormatNumber(SomaNFe)
    End Sub

    ''' <summary>
    ''' Same pattern as SomarNFe, summing the ICMS values in cell 38 into SomavICMS and the header
    ''' ICMS box.
    ''' </summary>
    Sub SomarvICMS()
        VICMSNFeCabTextBox.Text = "0"
        SomavICMS = 0


        For Each r As DataGridViewRow In Me.Itens_NFeDataGridView.Rows
            SomavICMS += r.Cells(38).Value
        Next

        VICMSNFeCabTextBox.Text = FormatNumber(SomavICMS)
    End Sub

    Private Sub AtualizaTotalNFeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AtualizaTotalNFeToolStripMenuItem.Click
        SomarNFe()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Ler Xml Direto leaves the window open but hidden, and Mono's ShowDialog disables every open window, the
        ' dialog too when it is one of them: closing it first shows a fresh one, as Ler Xml Direto does.
        LerXml.Close()
        LerXml.ShowDialog()
        LerXml.Close()

    End Sub

    ''' <summary>
    ''' Runs LerXml's Button5 action without leaving the window on screen: a fresh instance is shown
    ''' so its controls exist, clicked, then hidden.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        LerXml.Close()
        LerXml.Show()
        LerXml.Button5.PerformClick()
        LerXml.Hide()

    End Sub

    Private Sub StatusServiçoNFeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StatusServiçoNFeToolStripMenuItem.Click
        ' The authorization service of the company's UF, in the invoice's environment.
        Dim status As New NFeLib.NFE.Processos.NFeStatusServico()
        ' The certificate comes from the emitter's certificate id, and the environment from the
        ' combo's index plus one, so index 0 sends 1.
        status.CertificadoDigital = CertificadoDigital.SelecionarCertificado(IdCertEmitenteTextBox.Text)
        status.ConfigServico = NFeLib.NFE.WebServices.ConfigWsUrls.ConfigServico("1", UFEmitenteComboBox.Text, TipoAmbienteNFeCabComboBox.SelectedIndex + 1, "55", NFeLib.TipoServico.NfeStatusServico)
        status.EnviarSefaz()
        ' A missing return means the request failed, and the library's error text is shown instead
        ' of a status.
        If status.RetornoSefaz Is Nothing Then
            MessageBox.Show(status.GetErros, "Status Serviço NFe!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            MessageBox.Show(status.RetornoSefaz.cStat & " - " & status.RetornoSefaz.xMotivo, "Status Serviço NFe!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub ChaveNFeInfoProtTextBox_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles ChaveNFeInfoProtTextBox.MouseDoubleClick
        ChaveNFeInfoProtTextBox.ReadOnly = False

    End Sub

    Private Sub CheckBoxcalculaPeso_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBoxcalculaPeso.MouseClick
        My.Settings.CalculaPesoGas = CheckBoxcalculaPeso.Checked
        My.Settings.Save()
        My.Settings.Reload()

    End Sub


    Private Sub ButtonBuscaVendas_Click(sender As Object, e As EventArgs) Handles ButtonBuscarVendas.Click
        FrmConsultaVendasRM.ShowDialog()
        FrmConsultaVendasRM.Close()


    End Sub

    ' retorno Mercadorias
    Private Sub BtnCancelaForaPrazo_Click_1(sender As Object, e As EventArgs) Handles BtnCancelaForaPrazo.Click

        ' Confirms the return, then builds an entry invoice that copies the authorized one; an
        ' invoice that is not authorized is refused.
        Dim opcao As Integer

        opcao = MessageBox.Show("Confirma Retorno da NFe", "Retorno NFe", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If opcao <> vbYes Then Exit Sub

        If AutorizadaNFeCabRadioButton.Checked = True Then   ' verificar se esta autorizada pra cancelar
            ' The copy becomes the current record, so every change below goes to the copy and the
            ' authorized invoice stays untouched.
            CopiaNFeAtual()
            Dim Codigo As String
            Codigo = IdNFeCabTextBox.Text
            ' The Id without its "NFe" prefix is the access key, kept as the reference only when
            ' none is set.
            Codigo = Codigo.Replace("NFe", "")

            If ReferenciaNFeCabTextBox.Text = "" Then
                ReferenciaNFeCabTextBox.Text = Codigo
            End If

            PendenteNFeCabRadioButton.Checked = True
            FinalidadeNFeCabComboBox.Text = "4 - Devolução"
            SerieNFeCabComboBox.Text = My.Settings.SerieNFe
            ' With Option Strict off, + between a numeric string and a number adds them, so "123"
            ' becomes "124".
            NumeroNFeCabTextBox.Text += Val(1)
            TpNFNfeCabComboBox.Text = "0 - ENTRADA"
            NatOperacNFeCabComboBox.Text = "DEVOLUÇÃO DE VENDA"
            ' The CFOP swap and the later check on 2201 depend on the type and nature set just
            ' above, and all of it is saved together by GravarNFe.
            MudaTodosCFOP()
            If CFOPItensNFeTextBox.Text = "2201" Then
                NatOperacNFeCabComboBox.Text = "DEVOLUÇÃO DE VENDA PARA INDUSTRIALIZAÇÃO"
            End If

            GravarNFe()

            VerificaStatusNFe()
        Else
            MessageBox.Show("NFe Não Autorizada para Retorno!")

        End If


    End Sub

    ' The authorized invoice stays as it is: its header and items are copied to a new invoice, shown in its place.
    Private Sub CopiaNFeAtual()
        ' Copies only columns that are not read-only, because writing a read-only column of a
        ' DataRow throws.
        Dim original As DataRow = CType(Cabecalho_NFeBindingSource.Current, DataRowView).Row
        Dim copia As DataRow = DadosNFeDataSet.Cabecalho_NFe.NewRow()
        For Each coluna As DataColumn In original.Table.Columns
            If Not coluna.ReadOnly Then copia(coluna) = original(coluna)
        Next
        DadosNFeDataSet.Cabecalho_NFe.Rows.Add(copia)
        ' MoveLast makes the new row current, relying on the added row being the last one in the
        ' binding source.
        Cabecalho_NFeBindingSource.MoveLast()
        ' The header is saved before the items, so the copy's ControleNFeCab read below is the
        ' value the items will point to.
        GravarNFe()
        ' Only item rows loaded in the dataset and related through Cabecalho_NFe_Itens_NFe are
        ' copied.
        For Each item As DataRow In original.GetChildRows("Cabecalho_NFe_Itens_NFe")
            Dim novo As DataRow = DadosNFeDataSet.Itens_NFe.NewRow()
            For Each coluna As DataColumn In item.Table.Columns
                If Not coluna.ReadOnly Then novo(coluna) = item(coluna)
            Next
            ' Each copied item is relinked to the new header instead of the original.
            novo("ControleNFeCabItensNFe") = copia("ControleNFeCab")
            DadosNFeDataSet.Itens_NFe.Rows.Add(novo)
        Next
        GravarItens()
        ' Reloads the form from the stored data so the fields show the saved copy.
        CarregaDadosAtual()
    End Sub

    ''' <summary>
    ''' Builds a notice mail with the emitter's CNPJ, name and phone, the access key and the
    ''' recipient, and sets up the SMTP client from My.Settings.
    ''' </summary>
    Sub EnviaEmailrm()

        Try
            Dim CNPJ As String
            CNPJ = CnpjEmitenteTextBox.Text

            Dim correio As New MailMessage
            correio.Subject = "NOTA FISCAL EMITIDA NA EMPRESA " & NomeEmitenteTextBox.Text
            correio.To.Add("avisos@sistema.example")
            ' MailAddress throws FormatException on a badly formed sender, which falls into the
            ' error box below.
            correio.From = New MailAddress(My.Settings.EmailFrom)
            correio.Body = "Foi Emitida uma NFe com sucesso na empresa Cnpj:" & CnpjEmitenteTextBox.Text & " " & FantasiaEmitenteTextBox.Text & " fone: " & Fone1EmitenteMaskedTextBox.Text & " Chave NFe " & ChaveNFeInfoProtTextBox.Text & " Para " & NomeDestNFeCabTextBox.Text

            Dim Smtp_Server As New SmtpClient("avisos@sistema.example")
            Smtp_Server.EnableSsl = My.Settings.EmailSMTP_SSL


            Dim Mensagem As String
            Mensagem = My.Settings.EmailBody & Chr(10)

            Smtp_Server.Credentials = New System.Net.NetworkCredential("avisos@sistema.example", System.Configuration.ConfigurationManager.AppSettings("SenhaEmailAvisos"))
            Smtp_Server.Port = My.Settings.EmailSMTPPorta
            MessageBox.Show("Enviado!", "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception

            MessageBox.Show(ex.Message, "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Sends either the cancellation or the recipient's confirmation for the current invoice's key,
    ''' then records a returned event as a new protocol row of that invoice.
    ''' </summary>
    Private Sub ProcessarEventoNFe(evento As String)
        ' "CANCELAR": the company cancels this invoice with its authorization protocol.
        ' "MANIFDEST": the company, as recipient of the NF-e of this key, confirms the operation.
        Dim Nota As DadosNFeDataSet.Cabecalho_NFeRow = CType(CType(Cabecalho_NFeBindingSource.Current, DataRowView).Row, DadosNFeDataSet.Cabecalho_NFeRow)
        Dim parametros As New NFeLib.Classes.Structs.ParametrosEventoNFe
        parametros.CertDigital = CertificadoDigital.SelecionarCertificado(IdCertEmitenteTextBox.Text)
        parametros.ChaveNFe = IdNFeCabTextBox.Text.Replace("NFe", "")
        parametros.CnpjEmpresa = CnpjEmitenteTextBox.Text
        ' The key begins with the UF code of the NF-e.
        parametros.CodUF = parametros.ChaveNFe.Substring(0, 2)
        parametros.UF = UFEmitenteComboBox.Text
        ' Combo index plus one gives tpAmb, the same mapping the status check uses.
        parametros.TipoAmbiente = TipoAmbienteNFeCabComboBox.SelectedIndex + 1
        parametros.VersaoDados = "1.00"
        ' SeqEvento is always 1 here, the first event of its type for the key.
        parametros.SeqEvento = 1

        Dim eventos As NFeLib.EventosNFe
        If evento = "CANCELAR" Then
            parametros.TipoEvento = NFeLib.TipoEvento.CancelamentoNFe
            parametros.DescricaoEvento = "Cancelamento"
            ' The protocol of the invoice's authorization.
            For Each Autorizacao As DadosNFeDataSet.StatusInfoProt_NFeRow In Nota.GetStatusInfoProt_NFeRows()
                ' With several protocols, the last one with cStat 100 wins; with none, no
                ' authorization protocol is set.
                If Not Autorizacao.IscStatusInfoProtNull AndAlso Autorizacao.cStatusInfoProt = 100 Then parametros.NumProtAutNFe = Autorizacao.nProtocoloInfoProt
            Next
            parametros.MotivoCancNFe = "Cancelamento da NFe numero " & NumeroNFeCabTextBox.Text & " a pedido do emitente"
            eventos = New NFeLib.EventosNFe(parametros)
            eventos.CancelamentoNFe()
        Else
            parametros.TipoEvento = NFeLib.TipoEvento.ConfirmacaoOperacao
            ' The recipient's events go to the national environment (cOrgao 91).
            parametros.CodUF = "91"
            parametros.UF = "AN"
            eventos = New NFeLib.EventosNFe(parametros)
            eventos.ManifestacaoDestinatario()
        End If
        ' A missing return means the request failed before SEFAZ answered, so nothing is stored.
        If eventos.GetRetEnvioEvento Is Nothing Then
            MessageBox.Show(eventos.GetErros, "Mensagem Evento!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' Only the first event return is read, since exactly one event is sent.
        Dim retorno As NFeLib.NFE.BaseNF.Servicos.RecepcaoEvento.infEventoRet = eventos.GetRetEnvioEvento.retEvento(0).infEvento
        ' The processed event XML is present only when SEFAZ registered the event; a rejection
        ' skips storage but still shows its cStat below.
        If eventos.GetXmlProcEvento IsNot Nothing Then
            ' The registered event joins the invoice's protocols.
            Dim Protocolo As DadosNFeDataSet.StatusInfoProt_NFeRow = DadosNFeDataSet.StatusInfoProt_NFe.NewStatusInfoProt_NFeRow()
            Protocolo.ControleNFeCabInfoProt = Nota.ControleNFeCab
            Protocolo.cStatusInfoProt = retorno.cStat
            Protocolo.nProtocoloInfoProt = retorno.nProt
            Protocolo.ChaveNFeInfoProt = retorno.chNFe
            Protocolo.MotivoInfoProt = retorno.xEvento & ": " & retorno.xMotivo
            ' Date.Parse reads the registration time SEFAZ sent back, and the cancellation date
            ' below reuses it.
            Protocolo.DhRecbtoInfoProt = Date.Parse(retorno.dhRegEvento)
            DadosNFeDataSet.StatusInfoProt_NFe.AddStatusInfoProt_NFeRow(Protocolo)
            StatusInfoProt_NFeTableAdapter.Update(DadosNFeDataSet.StatusInfoProt_NFe)
            ' Only cancellation saves the XML under "7 - Canceladas\Mês MM-yyyy" and flips the
            ' header from authorized to cancelled.
            If evento = "CANCELAR" Then
                Dim DataFinal As String = System.DateTime.Now.ToString("MM") & "-" & System.DateTime.Now.ToString("yyyy")
                NFeLib.NFE.Utils.FunctionNFe.SalvarXml(eventos.GetXmlProcEvento, CnpjEmitenteTextBox.Text & "\Xml\7 - Canceladas\" & "Mês " & DataFinal, "CancNFe" & parametros.ChaveNFe & ".xml")
                Nota.AutorizadaNFeCab = False
                Nota.CanceladaNFeCab = True
                Nota.DataCanceladaNFeCab = Protocolo.DhRecbtoInfoProt
                Cabecalho_NFeTableAdapter.Update(DadosNFeDataSet.Cabecalho_NFe)
            End If
            ' Reloads the form so the new protocol and flags show.
            CarregaDadosAtual()
        End If
        MessageBox.Show(retorno.cStat & " - " & retorno.xMotivo, "Mensagem Evento!", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub CancelarSVRSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CancelarSVRSToolStripMenuItem.Click
        ProcessarEventoNFe("CANCELAR")

    End Sub

    Private Sub ManisfestacaoDestinatarioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ManisfestacaoDestinatarioToolStripMenuItem.Click
        ProcessarEventoNFe("MANIFDEST")

    End Sub

    ''' <summary>
    ''' The key and its UF code come from the invoice Id as in the events, with "1.01" passed as the
    ''' service version.
    ''' </summary>
    Private Sub DownloadXMLToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DownloadXMLToolStripMenuItem.Click
        ' The nfeProc of this key from SEFAZ, saved where the authorized invoices are kept.
        Dim parametros As New NFeLib.Classes.Structs.ParametrosDownloadNFe
        parametros.CertDigital = CertificadoDigital.SelecionarCertificado(IdCertEmitenteTextBox.Text)
        parametros.TipoAmbiente = TipoAmbienteNFeCabComboBox.SelectedIndex + 1
        parametros.CnpjEmpresa = CnpjEmitenteTextBox.Text
        parametros.ChaveNFe = IdNFeCabTextBox.Text.Replace("NFe", "")
        parametros.CodUF = parametros.ChaveNFe.Substring(0, 2)
        parametros.UF = UFEmitenteComboBox.Text
        parametros.VersaoDados = "1.00"

        Dim download As New NFeLib.DownloadXmlNFe(parametros, "1.01")
        download.EnviarSefaz()
        If download.GetXmlProcNFe Is Nothing Then
            MessageBox.Show(download.GetErros, "Mensagem Download!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim DataFinal As String = System.DateTime.Now.ToString("MM") & "-" & System.DateTime.Now.ToString("yyyy")
        ' The nfeProc is saved as "NFe<key>.xml" in the folder for today's month and year, not the
        ' invoice's.
        NFeLib.NFE.Utils.FunctionNFe.SalvarXml(download.GetXmlProcNFe, CnpjEmitenteTextBox.Text & "\Xml\5 - Autorizadas\" & "Mês " & DataFinal, "NFe" & parametros.ChaveNFe & ".xml")
        MessageBox.Show("Xml da NFe " & parametros.ChaveNFe & " salvo!", "Mensagem Download!", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' The lookup uses My.Settings.UF and the recipient's UF and CNPJ, cleaned by LimparTexto
    ''' before sending.
    ''' </summary>
    Private Sub CadastroNaSefazDestinatarioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CadastroNaSefazDestinatarioToolStripMenuItem.Click
        ' The recipient's registration in the SEFAZ of its UF.
        Dim consulta As New NFeLib.ConsultaCadastro(CertificadoDigital.SelecionarCertificado(IdCertEmitenteTextBox.Text), TipoAmbienteNFeCabComboBox.SelectedIndex + 1, "2.00",
                                                    My.Settings.UF, UFDestNFeCabComboBox.Text, CNPJDestNFeCabMaskedTextBox.Text.LimparTexto, NFeLib.TypeDoc.CNPJ)
        consulta.EnviarSefaz()
        If consulta.GetRetConsCad Is Nothing Then
            MessageBox.Show(consulta.GetErros, "Mensagem Cadastro Sefaz!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' The answer starts with cStat and xMotivo, then adds one line per registration found,
        ' with name, IE and situation.
        Dim Mensagem As String = consulta.GetRetConsCad.infCons.cStat & " - " & consulta.GetRetConsCad.infCons.xMotivo
        If consulta.GetRetConsCad.infCons.infCad IsNot Nothing Then
            For Each cadastro In consulta.GetRetConsCad.infCons.infCad
                Mensagem = Mensagem & vbNewLine & cadastro.xNome & "  IE: " & cadastro.IE & "  Situação: " & cadastro.cSit
            Next
        End If
        MessageBox.Show(Mensagem, "Mensagem Cadastro Sefaz!", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub CheckBoxVendaterceiras_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxVendaterceiras.CheckedChanged
        My.Settings.VendaTerceiros = CheckBoxVendaterceiras.Checked
        My.Settings.Save()
        My.Settings.Reload()

    End Sub

    Private Sub CartaDeCorreçãoToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles CartaDeCorreçãoToolStripMenuItem1.Click
        FrmCCe.ShowDialog()
        FrmCCe.Close()
    End Sub


    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ConsultaProdutos()

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' Shows the XML held in DiretorioPublico.XmlDoc, state shared with other forms.
        MessageBox.Show(DiretorioPublico.XmlDoc.OuterXml)

    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Dim Dados As New det
        Dim ListComp As New List(Of det)

        ' Replaces the shared item and item list with new, empty objects.
        DiretorioPublico.ItensDetNFe = Dados
        DiretorioPublico.ListItensNFe = ListComp


    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' Clears the shared DiretorioPublico state through LimparMemoria.
        DiretorioPublico.LimparMemoria()


    End Sub

    Private Sub BtnAtualiza_Click(sender As Object, e As EventArgs) Handles BtnAtualiza.Click

    End Sub
End Class
