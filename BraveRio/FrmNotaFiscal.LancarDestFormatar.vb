' Fills and formats the invoice form's fields and saves them. It picks a product through a lookup
' dialog and computes header totals from the item quantity and price. It copies recipient data
' from either the recipient lookup form or the client lookup form into the recipient header, or
' falls back to placeholders and the issuer's own location. Before items are saved, empty tax
' fields get defaults and all values are formatted. The save button writes issuer, items, protocol
' status and invoice in a fixed order. All state lives in the form's controls and in the lookup
' forms' default instances, so those forms must still hold the chosen record when the copy methods
' run.
Imports System.Data.OleDb
Imports System.Net.Mail
Imports System.Data.SqlClient
Imports ConsultaCNPJ
Imports System.Globalization
Imports BraveRio.FilaLote
Imports MetroFramework
Imports RM.Autorizacao
Imports RM.MontarXml

Partial Public Class FrmNotaFiscal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens one of two product lookup dialogs, chosen by the IntegrarNFeSistema setting.
    ''' ShowDialog blocks until the user closes it, and the item fields are read only after that.
    ''' </summary>
    Private Sub ConsultaProdutos()

        If My.Settings.IntegrarNFeSistema = True Then
            FrmConsultaProdutosLORVETRA.ShowDialog()
            FrmConsultaProdutosLORVETRA.Close()
        Else
            FrmConsultaProdutos.ShowDialog()
            FrmConsultaProdutos.Close()

        End If
        ' Quantity is reset to 1 before the tax update runs, so the update always works from a
        ' quantity of 1, not whatever the previous item had; the total follows it.
        QComercializacaoItensNFeTextBox.Text = 1
        ' With quantity 1 the item total equals the unit price, e.g. a unit price of 12,50 gives a
        ' total of 12,50.
        VProdutosItensNFeTextBox.Text = VUnComercializacaoItensNFeTextBox.Text
        AtualizaImpostosToolStripMenuItem.PerformClick()

    End Sub
    ''' <summary>
    ''' Zeroes the base, then sets both the products total and the invoice total to quantity times
    ''' the item total field, e.g. 3 × 12,50 = 37,5. CDbl parses with the current culture, so an
    ''' empty or non-numeric field throws. The message is then shown, but the base has already been
    ''' zeroed.
    ''' </summary>
    Public Sub CalculaTotaisNFe()
        Try
            ' Written as a literal with a comma separator and four places, while the two totals
            ' below get the default Double-to-text conversion with no fixed places.
            VBaseCalcNFeCabTextBox.Text = "0,0000"
            VProdutosNFeCabTextBox.Text = CDbl(QComercializacaoItensNFeTextBox.Text) * CDbl(VProdutosItensNFeTextBox.Text)
            VNotaFiscalNFeCabTextBox.Text = CDbl(QComercializacaoItensNFeTextBox.Text) * CDbl(VProdutosItensNFeTextBox.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Copies each recipient field from the recipient lookup form into the invoice header. Only the
    ''' name is changed: upper-cased, trimmed and passed through LimparTexto. Exceptions are
    ''' swallowed, so a failure midway leaves earlier fields updated and later ones unchanged, with
    ''' no message.
    ''' </summary>
    Public Sub LancarDest()
        Try
            CNPJDestNFeCabMaskedTextBox.Text = FrmConsultaDestinatarios.CNPJCadDestMaskedTextBox.Text
            NomeDestNFeCabTextBox.Text = FrmConsultaDestinatarios.NomeCadDestTextBox.Text.ToUpper.Trim.LimparTexto
            LogradouroDestNFeCabTextBox.Text = FrmConsultaDestinatarios.LogradouroCadDestTextBox.Text
            BairroDestNFeCabTextBox.Text = FrmConsultaDestinatarios.BairroCadDestTextBox.Text
            CodMunDestNFeCabTextBox.Text = FrmConsultaDestinatarios.CodMunCadDestTextBox.Text
            MunicipioDestNFeCabTextBox.Text = FrmConsultaDestinatarios.MunicipioCadDestTextBox.Text
            UFDestNFeCabComboBox.Text = FrmConsultaDestinatarios.UFCadDestComboBox.Text
            CepDestNFeCabTextBox.Text = FrmConsultaDestinatarios.CepCadDestMaskedTextBox.Text
            CodPaisDestNFeCabTextBox.Text = FrmConsultaDestinatarios.CodPaisCadDestTextBox.Text
            NomePaisDestNFeCabTextBox.Text = FrmConsultaDestinatarios.NomePaisCadDestTextBox.Text
            FoneDestNFeCabTextBox.Text = FrmConsultaDestinatarios.FoneCadDestMaskedTextBox.Text
            IndInscEstadualDestNFeCabTextBox.Text = FrmConsultaDestinatarios.IndInscricaoEstadualCadDestTextBox.Text
            EmailDestNFeCabTextBox.Text = FrmConsultaDestinatarios.EmailCadDestTextBox.Text
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Copies a client record from the client lookup form into the recipient header. The document
    ''' number comes from the CNPJ field when the legal-person box is checked, and from the CPF
    ''' field when the natural-person box is checked. If both are checked the CPF wins, being
    ''' assigned last; if neither is, the previous number stays. Exceptions are swallowed as in
    ''' LancarDest.
    ''' </summary>
    Public Sub LancarCliente()
        Try
            If FrmConsultaClientes.JuridicaClienteCheckBox.Checked = True Then
                Dim cnpj As String = FrmConsultaClientes.CGCClienteTextBox.Text
                cnpj = FrmConsultaClientes.CGCClienteTextBox.Text.Replace(".", "")
                cnpj = FrmConsultaClientes.CGCClienteTextBox.Text.Replace("-", "")
                cnpj = FrmConsultaClientes.CGCClienteTextBox.Text.Replace("/", "")
                CNPJDestNFeCabMaskedTextBox.Text = cnpj.Replace(".", "")

            End If
            If FrmConsultaClientes.FisicaClienteCheckBox.Checked = True Then
                Dim cpf As String = FrmConsultaClientes.CpfClienteTextBox.Text
                cpf = FrmConsultaClientes.CpfClienteTextBox.Text.Replace(".", "")
                cpf = FrmConsultaClientes.CpfClienteTextBox.Text.Replace("-", "")
                CNPJDestNFeCabMaskedTextBox.Text = cpf.Replace(".", "")
            End If
            ' The name gets the same normalization as in LancarDest, so both sources produce the
            ' same form.
            NomeDestNFeCabTextBox.Text = FrmConsultaClientes.NomeClienteTextBox.Text.ToUpper.Trim.LimparTexto
            LogradouroDestNFeCabTextBox.Text = FrmConsultaClientes.EnderecoClienteTextBox.Text
            BairroDestNFeCabTextBox.Text = FrmConsultaClientes.BairroClienteTextBox.Text
            CodMunDestNFeCabTextBox.Text = FrmConsultaClientes.CodMunicipioClienteTextBox.Text
            MunicipioDestNFeCabTextBox.Text = FrmConsultaClientes.CidadeClienteTextBox.Text
            UFDestNFeCabComboBox.Text = FrmConsultaClientes.EstadoClienteTextBox.Text
            InscricaoEstadualCadDestTextBox.Text = FrmConsultaClientes.InscricaoEstadClienteTextBox.Text
            CepDestNFeCabTextBox.Text = FrmConsultaClientes.CepClienteTextBox.Text
            ' Country code and name are fixed to Brazil rather than read from the client record.
            CodPaisDestNFeCabTextBox.Text = "1058"
            NomePaisDestNFeCabTextBox.Text = "BRASIL"
            ' Strips parentheses and hyphens, e.g. "(21)3333-4444" becomes "2133334444". Spaces
            ' and any other characters are kept.
            Dim Telefone As String = FrmConsultaClientes.TelefoneClienteTextBox.Text
            Telefone = Telefone.Replace("(", "")
            Telefone = Telefone.Replace(")", "")
            Telefone = Telefone.Replace("-", "")
            FoneDestNFeCabTextBox.Text = Telefone
            ' The indicator is always set to the full option 9 text, even though the client's
            ' state registration number is copied above.
            IndInscEstadualDestNFeCabTextBox.Text = "9=Não Contribuinte, que pode ou não possuir Inscrição Estadual no Cadastro de Contribuintes do ICMS."
            EmailDestNFeCabTextBox.Text = FrmConsultaClientes.EMailClienteTextBox.Text
            ' Runs after both branches. BtnGravar_Click repeats the same hyphen removal after
            ' saving.
            CNPJDestNFeCabMaskedTextBox.Text = CNPJDestNFeCabMaskedTextBox.Text.Replace("-", "")
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Fills the recipient header when no recipient is chosen. Name, street and district become
    ''' "--", the location is copied from the issuer's postal code, city, city code and state, the
    ''' country is Brazil and the indicator is 9. Document number, phone and e-mail are left as they
    ''' were.
    ''' </summary>
    Public Sub PREENCHECAMPSODESTINATARIOSSETIVERVAZIO()

        NomeDestNFeCabTextBox.Text = "--"
        LogradouroDestNFeCabTextBox.Text = "--"
        BairroDestNFeCabTextBox.Text = "--"
        CepDestNFeCabTextBox.Text = CepEmitenteTextBox.Text
        MunicipioDestNFeCabTextBox.Text = MunicipioEmitenteTextBox.Text
        CodMunDestNFeCabTextBox.Text = CodMunEmitenteTextBox.Text
        UFDestNFeCabComboBox.Text = UFEmitenteComboBox.Text
        CodPaisDestNFeCabTextBox.Text = "1058"
        NomePaisDestNFeCabTextBox.Text = "BRASIL"
        IndInscEstadualDestNFeCabTextBox.Text = "9=Não Contribuinte, que pode ou não possuir Inscrição Estadual no Cadastro de Contribuintes do ICMS."
    End Sub
    Private Sub BtnConsultaItens_Click(sender As Object, e As EventArgs) Handles BtnConsultaItens.Click
        ConsultaProdutos()
    End Sub
    ''' <summary>
    ''' Validate pushes the focused control's pending value into its binding, and EndEdit commits
    ''' the current row edit to the dataset. Only then does the table adapter write the changed
    ''' Emitente_NFe rows, so skipping either earlier step can leave the last typed value unsaved.
    ''' </summary>
    Private Sub GravarEmitente()

        Me.Validate()
        Me.Emitente_NFeBindingSource.EndEdit()
        Me.Emitente_NFeTableAdapter.Update(Me.DadosNFeDataSet.Emitente_NFe)

    End Sub
    ''' <summary>
    ''' Saves issuer, items, protocol status and invoice in that order, then shows the issuer name
    ''' and disables the button. There is no exception handling here, so an exception escaping one
    ''' save skips the saves after it and leaves the button enabled.
    ''' </summary>
    Private Sub BtnGravar_Click(sender As Object, e As EventArgs) Handles BtnGravar.Click
        GravarEmitente()
        GravarItens()
        GravarProtocoloStatus()
        GravarNFe()
        LabelEmpresa.Text = NomeEmitNFeCabTextBox.Text
        BtnGravar.Enabled = False
        CNPJDestNFeCabMaskedTextBox.Text = CNPJDestNFeCabMaskedTextBox.Text.Replace("-", "")

    End Sub
    ''' <summary>
    ''' Makes Enter act as Tab for text boxes, combo boxes, date pickers, check boxes and masked
    ''' text boxes. Marking the key handled keeps the Enter from reaching the control itself. The
    ''' form sees keys typed into its controls only when its KeyPreview property is on.
    ''' </summary>
    Private Sub FrmNFe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        If TypeOf ActiveControl Is System.Windows.Forms.TextBox Then

            ' Character code 13 is the carriage return sent by the Enter key.
            If Asc(e.KeyChar) = 13 Then

                SendKeys.Send("{TAB}")
                e.Handled = True

            End If
        End If

        If TypeOf ActiveControl Is System.Windows.Forms.ComboBox Then

            If Asc(e.KeyChar) = 13 Then

                SendKeys.Send("{TAB}")
                e.Handled = True

            End If
        End If

        If TypeOf ActiveControl Is System.Windows.Forms.DateTimePicker Then

            If Asc(e.KeyChar) = 13 Then

                SendKeys.Send("{TAB}")
                e.Handled = True

            End If
        End If

        If TypeOf ActiveControl Is System.Windows.Forms.CheckBox Then

            If Asc(e.KeyChar) = 13 Then

                SendKeys.Send("{TAB}")
                e.Handled = True

            End If
        End If

        If TypeOf ActiveControl Is System.Windows.Forms.MaskedTextBox Then

            If Asc(e.KeyChar) = 13 Then

                SendKeys.Send("{TAB}")
                e.Handled = True

            End If
        End If
    End Sub
    ''' <summary>
    ''' Reformats the net value, the item ICMS base and the item ICMS value with FormatNumber, which
    ''' uses the current culture and two decimal places by default. There is no empty check, so an
    ''' empty or non-numeric field throws.
    ''' </summary>
    Sub Formatnumimpostositens()

        VLiquidoFatTextBox.Text = FormatNumber(VLiquidoFatTextBox.Text)
        VBaseCalcImpItensNFeTextBox.Text = FormatNumber(VBaseCalcImpItensNFeTextBox.Text)
        VICMSImpItensNFeTextBox.Text = FormatNumber(VICMSImpItensNFeTextBox.Text)
    End Sub

    ''' <summary>
    ''' Always uses two decimals and a dot separator, with no thousands grouping, whatever the
    ''' machine culture. For example, 1234.5 gives "1234.50", whereas FormatNumber would follow the
    ''' current culture.
    ''' </summary>
    Public Function D2(ByVal valor As Decimal) As String
        Return valor.ToString("0.00", System.Globalization.CultureInfo.InvariantCulture)

    End Function
    ''' <summary>
    ''' Prepares the item tax fields for saving. For ICMS, IPI, PIS and COFINS, each empty base,
    ''' rate and value becomes "0" before FormatNumber, so formatting cannot fail on an empty item
    ''' field. The method ends by saving the items, so callers need not call GravarItens themselves.
    ''' </summary>
    Private Sub ArrumacamposCST900()
        If VBaseCalcImpItensNFeTextBox.Text = "" Then
            VBaseCalcImpItensNFeTextBox.Text = "0"
        End If
        VBaseCalcImpItensNFeTextBox.Text = FormatNumber(VBaseCalcImpItensNFeTextBox.Text)
        If PICMSImpItensNFeTextBox.Text = "" Then
            PICMSImpItensNFeTextBox.Text = "0"
        End If
        PICMSImpItensNFeTextBox.Text = FormatNumber(PICMSImpItensNFeTextBox.Text)
        If VICMSImpItensNFeTextBox.Text = "" Then
            VICMSImpItensNFeTextBox.Text = "0"
        End If
        VICMSImpItensNFeTextBox.Text = FormatNumber(VICMSImpItensNFeTextBox.Text)

        '             IPI

        If CSTIPIImpItensNFeTextBox.Text = "" Then
            ' The IPI situation code defaults to the literal 99, while the PIS and COFINS defaults
            ' come from settings.
            CSTIPIImpItensNFeTextBox.Text = "99"
        End If
        If VBaseCalcIPIImpItensNFeTextBox.Text = "" Then
            VBaseCalcIPIImpItensNFeTextBox.Text = "0"
        End If
        VBaseCalcIPIImpItensNFeTextBox.Text = FormatNumber(VBaseCalcIPIImpItensNFeTextBox.Text)
        If PIPIImpItensNFeTextBox.Text = "" Then
            PIPIImpItensNFeTextBox.Text = "0"
        End If
        PIPIImpItensNFeTextBox.Text = FormatNumber(PIPIImpItensNFeTextBox.Text)
        If VIPIImpItensNFeTextBox.Text = "" Then
            VIPIImpItensNFeTextBox.Text = "0"
        End If
        VIPIImpItensNFeTextBox.Text = FormatNumber(VIPIImpItensNFeTextBox.Text)

        '         PIS

        If CSTPISImpItensNFeTextBox.Text = "" Then
            CSTPISImpItensNFeTextBox.Text = My.Settings.CstPISPadrao
        End If
        If VBaseCalcPISImpItensNFeTextBox.Text = "" Then
            VBaseCalcPISImpItensNFeTextBox.Text = "0"
        End If
        VBaseCalcPISImpItensNFeTextBox.Text = FormatNumber(VBaseCalcPISImpItensNFeTextBox.Text)
        If PPISImpItensNFeTextBox.Text = "" Then
            PPISImpItensNFeTextBox.Text = "0"
        End If
        PPISImpItensNFeTextBox.Text = FormatNumber(PPISImpItensNFeTextBox.Text)
        If VPISImpItensNFeTextBox.Text = "" Then
            VPISImpItensNFeTextBox.Text = "0"
        End If
        VPISImpItensNFeTextBox.Text = FormatNumber(VPISImpItensNFeTextBox.Text)

        '        COFINS

        If CSTCofinsImpItensNFeTextBox.Text = "" Then
            CSTCofinsImpItensNFeTextBox.Text = My.Settings.CstCofinsPadrao
        End If
        If VBaseCalcCofinsImpItensNFeTextBox.Text = "" Then
            VBaseCalcCofinsImpItensNFeTextBox.Text = "0"
        End If
        VBaseCalcCofinsImpItensNFeTextBox.Text = FormatNumber(VBaseCalcCofinsImpItensNFeTextBox.Text)
        If PCofinsImpItensNFeTextBox.Text = "" Then
            PCofinsImpItensNFeTextBox.Text = "0"
        End If
        PCofinsImpItensNFeTextBox.Text = FormatNumber(PCofinsImpItensNFeTextBox.Text)
        If VCofinsImpItensNFeTextBox.Text = "" Then
            VCofinsImpItensNFeTextBox.Text = "0"
        End If
        VCofinsImpItensNFeTextBox.Text = FormatNumber(VCofinsImpItensNFeTextBox.Text)

        '         TOTAIS NFe

        VBaseCalcNFeCabTextBox.Text = FormatNumber(VBaseCalcNFeCabTextBox.Text)
        VICMSNFeCabTextBox.Text = FormatNumber(VICMSNFeCabTextBox.Text)
        VIPINFeCabTextBox.Text = FormatNumber(VIPINFeCabTextBox.Text)
        VPISNFeCabTextBox.Text = FormatNumber(VPISNFeCabTextBox.Text)
        VConfinsNFeCabTextBox.Text = FormatNumber(VConfinsNFeCabTextBox.Text)
        ' Item fields are formatted a second time. FormatNumber's own output parses back to the
        ' same number in the same culture, so the text stays the same.
        PICMSImpItensNFeTextBox.Text = FormatNumber(PICMSImpItensNFeTextBox.Text)
        VBaseCalcImpItensNFeTextBox.Text = FormatNumber(VBaseCalcImpItensNFeTextBox.Text)
        VICMSImpItensNFeTextBox.Text = FormatNumber(VICMSImpItensNFeTextBox.Text)
        VBaseCalcIPIImpItensNFeTextBox.Text = FormatNumber(VBaseCalcIPIImpItensNFeTextBox.Text)
        VIPIImpItensNFeTextBox.Text = FormatNumber(VIPIImpItensNFeTextBox.Text)
        PPISImpItensNFeTextBox.Text = FormatNumber(PPISImpItensNFeTextBox.Text)
        VBaseCalcPISImpItensNFeTextBox.Text = FormatNumber(VBaseCalcPISImpItensNFeTextBox.Text)
        VPISImpItensNFeTextBox.Text = FormatNumber(VPISImpItensNFeTextBox.Text)
        VBaseCalcNFeCabTextBox.Text = FormatNumber(VBaseCalcNFeCabTextBox.Text)
        VICMSNFeCabTextBox.Text = FormatNumber(VICMSNFeCabTextBox.Text)
        VIPINFeCabTextBox.Text = FormatNumber(VIPINFeCabTextBox.Text)
        VPISNFeCabTextBox.Text = FormatNumber(VPISNFeCabTextBox.Text)
        VOutroNFeCabTextBox.Text = FormatNumber(VOutroNFeCabTextBox.Text)
        VNotaFiscalNFeCabTextBox.Text = FormatNumber(VNotaFiscalNFeCabTextBox.Text)
        VProdutosNFeCabTextBox.Text = FormatNumber(VProdutosNFeCabTextBox.Text)
        ' Items are saved only after every field above is in formatted form.
        GravarItens()

    End Sub
End Class
