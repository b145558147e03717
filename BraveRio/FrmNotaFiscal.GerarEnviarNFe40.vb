' Builds an NF-e electronic invoice from the invoice form, then signs it, validates it and hands
' it on for sending. Header controls, the item grid, the header totals, and the transport,
' billing, installment and payment boxes are copied into shared objects on DiretorioPublico. All
' of those objects are then passed in one call to NFeXml.GerarNFe. The result is serialized and
' saved, signed over its infNFe element with the certificate named in IdCertEmitenteTextBox, saved
' again, and checked by ValidaXML.Validar. Only when validation returns an empty message is a
' third copy saved and AutorizacaoNFe.EnviaLoteNFeTLS30 called with this form. A frmProcess window
' reports each stage as it goes.
Imports RM.Autorizacao
Imports RM.Diretorio.Pub
Imports RM.MontarXml

Partial Public Class FrmNotaFiscal
    Inherits Form


#Region "Função Gerar Nota 4.0"
    ''' <summary>
    ''' Everything runs on the UI thread in one pass: header, items, totals, transport, billing,
    ''' payment, XML, signing, validation, send. The only planned early exit is a failed validation.
    ''' A box or grid cell that does not convert throws out of the method instead, which leaves the
    ''' progress window open and DiretorioPublico partly filled. Every part is written into shared
    ''' DiretorioPublico fields, and nothing here empties the lists it appends to (ListItensNFe,
    ''' ListDup, ListPag). Those lists must therefore be empty on entry, or the XML carries entries
    ''' left over from an earlier call.
    ''' </summary>
    Private Sub GerarEnviarNFe40()
        ' Row index for the item loop, running from 0 to RowCount - 1 of Itens_NFeDataGridView.
        Dim i As Integer
        ' These fifteen totals are not summed from the grid rows. After the item loop they are
        ' read from the header text boxes and go, in this form, into the ICMSTot group.
        Dim totBC As Double
        Dim totICMS As Double
        Dim totBCST As Double
        Dim totST As Double
        Dim totProd As Double
        Dim totFrete As Double
        Dim totSeg As Double
        Dim totDesc As Double
        Dim totII As Double
        Dim totIPI As Double
        Dim totPIS As Double
        Dim totCOFINS As Double
        Dim totOutro As Double
        Dim totNF As Double
        Dim totTrib As Double

        ' Two-digit year followed by two-digit month, taken from the emission date box and passed
        ' as the last argument of NFeXml.GerarNFe. It always comes from the box, even when dhEmi
        ' itself is taken from the clock.
        Dim vAno As String

        ' A new progress window is created on every call and kept on top. Its bar is stepped
        ' through 20, 35, 45, 55, 65 and 75 as the stages finish, and most updates copy the bar
        ' value followed by "%" into Label1.
        frmProc = New frmProcess()
        frmProc.Show()
        frmProc.PictureBox1.BringToFront()

        frmProc.PictureBoxSemStatus.SendToBack()

        frmProc.PictureBox2.SendToBack()
        frmProc.TopMost = True
        frmProc.ProgressBar1.Value = 20
        frmProc.Label1.Text = frmProc.ProgressBar1.Value & "%"
        ' cUF, mod and serie take the visible combo text, so whatever text an entry shows is
        ' exactly what is written into the identification group.
        DiretorioPublico.IdeNFe.cUF = CodUfNFeCabComboBox.Text
        ' Convert.ToInt64 followed by the format "00000000" pads with zeros to eight digits, so
        ' "4521" becomes "00004521". Longer numbers are not cut: "123456789" stays nine digits.
        ' Text that is not an integer throws FormatException before anything else is built.
        DiretorioPublico.IdeNFe.cNF = (Convert.ToInt64(CodNfNFeCabTextBox.Text)).ToString("00000000")
        DiretorioPublico.IdeNFe.natOp = NatOperacNFeCabComboBox.Text
        DiretorioPublico.IdeNFe.mod = ModNFeCabComboBox.Text
        DiretorioPublico.IdeNFe.serie = SerieNFeCabComboBox.Text
        ' The invoice number is copied as typed, with no padding or conversion, unlike cNF just
        ' above.
        DiretorioPublico.IdeNFe.nNF = NumeroNFeCabTextBox.Text
        'dessa forma para meu cliente entender e mudar

        If My.Settings.Permitir_Alterar_Data_Envio = True Then
            ' With this setting on, only the day comes from the two masked boxes; the time of day
            ' and UTC offset still come from the clock at this moment. In a custom format the
            ' leading T is copied literally and zzz writes the offset as ±hh:mm, so Time looks
            ' like T14:05:09-03:00 and is appended directly to the yyyy-MM-dd day. dhEmi and
            ' dhSaiEnt share one Time string, so they can differ only in the day.
            Dim Time As String = DateTime.Now.ToString("THH:mm:sszzz")
            Dim Data As String = Convert.ToDateTime(DhEmissaoNFeCabMaskedTextBox.Text).ToString("yyyy-MM-dd")
            Dim Data2 As String = Convert.ToDateTime(DhSaidaEntNFeCabMaskedTextBox.Text).ToString("yyyy-MM-dd")
            Dim novadataEnvio As String = Data & Time
            Dim novadataEnvio2 As String = Data2 & Time
            DiretorioPublico.IdeNFe.dhEmi = novadataEnvio
            DiretorioPublico.IdeNFe.dhSaiEnt = novadataEnvio2
        Else
            ' With the setting off, both timestamps come from the clock in the same
            ' yyyy-MM-ddTHH:mm:sszzz shape, and the two date boxes are ignored here. The emission
            ' box is still parsed further down for vAno, so it must hold a valid date either way.
            DiretorioPublico.IdeNFe.dhEmi = DateTime.Now.ToString("yyyy-MM-ddTHH:mm:sszzz")
            DiretorioPublico.IdeNFe.dhSaiEnt = DateTime.Now.ToString("yyyy-MM-ddTHH:mm:sszzz")
        End If

        'essa é a forma correta (3) qdo entrega futura, 0 e 1 normal de acordo com a nota de saída ou ena
        DiretorioPublico.IdeNFe.tpNF = TpNFNfeCabComboBox.SelectedIndex
        ' idDest takes the combo's visible text, while the fields around it take SelectedIndex.
        ' Reordering these combos changes the written code for the index-based fields but not for
        ' this one.
        DiretorioPublico.IdeNFe.idDest = IdDestNFeCabComboBox.Text

        'consumidor final ou não final
        DiretorioPublico.IdeNFe.indFinal = IndConsFinalNFeCabComboBox.SelectedIndex
        ' indFinal, indPres, tpImp and procEmi use the zero-based SelectedIndex directly, so the
        ' first entry yields 0. With nothing selected, SelectedIndex is -1 and -1 is written. The
        ' combo order must match the codes the XML expects.
        DiretorioPublico.IdeNFe.indPres = IndPresencaNFeCabComboBox.SelectedIndex
        DiretorioPublico.IdeNFe.cMunFG = CodMunFGNFeCabTextBox.Text
        DiretorioPublico.IdeNFe.tpImp = TipoImpressNFeCabComboBox.SelectedIndex
        ' tpEmis, tpAmb and finNFe add one to the index, so the first entry yields 1 and an empty
        ' selection yields 0. finNFe is checked again at the payment step, where the values 3 and
        ' 4 (the third and fourth entries) change the payment type.
        DiretorioPublico.IdeNFe.tpEmis = TipoEmissaoNFeCabComboBox.SelectedIndex + 1
        ' The check digit is copied from the box as typed. Nothing in this method derives it from
        ' the other identification fields.
        DiretorioPublico.IdeNFe.cDV = CDVerificadorNFeCabTextBox.Text
        DiretorioPublico.IdeNFe.tpAmb = TipoAmbienteNFeCabComboBox.SelectedIndex + 1
        DiretorioPublico.IdeNFe.finNFe = FinalidadeNFeCabComboBox.SelectedIndex + 1
        DiretorioPublico.IdeNFe.procEmi = ProcEmissaoNFeCabComboBox.SelectedIndex
        DiretorioPublico.IdeNFe.verProc = VersaoProcNFeCabTextBox.Text
        ' Convert.ToDateTime on the masked text throws if the box does not hold a complete date.
        ' This line runs on both timestamp paths.
        vAno = Convert.ToDateTime(DhEmissaoNFeCabMaskedTextBox.Text).ToString("yyMM")

        ' Refresh repaints the progress window at once. The work runs on the UI thread without
        ' yielding, so without Refresh the message would appear only after the long steps that
        ' follow.
        frmProc.listBoxMsg.Items.Add("Criando Xml NFe...")
        frmProc.Refresh()

        ' The reference key is assigned on every call, even when the box is empty. No test here
        ' decides whether a referenced note applies.
        DiretorioPublico.RefenciaNFe.refNFe = ReferenciaNFeCabTextBox.Text

        ' Name fields go through ToUpper, Trim and LimparTexto in that order. The CNPJ is cleaned
        ' the same way here, but later steps use the raw CnpjEmitenteTextBox text rather than this
        ' cleaned value: the IE length test and every save folder path.
        DiretorioPublico.EmitenteNFe.CNPJ = CnpjEmitenteTextBox.Text.ToUpper().Trim().LimparTexto()
        DiretorioPublico.EmitenteNFe.xNome = NomeEmitenteTextBox.Text.ToUpper().Trim().LimparTexto()
        DiretorioPublico.EmitenteNFe.xFant = FantasiaEmitenteTextBox.Text.ToUpper().Trim().LimparTexto()

        ' A new enderEmit is created on each call, so address values set during an earlier invoice
        ' do not carry into this one.
        DiretorioPublico.EmitenteNFe.enderEmit = New enderEmit()
        ' Left(60) runs before commas are removed and before Trim, so the limit applies to the raw
        ' text and the stored value can end up shorter than 60. Commas are stripped from street
        ' and district only, not from city or country names.
        DiretorioPublico.EmitenteNFe.enderEmit.xLgr = (LogradouroEmitenteTextBox.Text.ToUpper().Left(60)).Replace(",", "").Trim.LimparTexto
        ' The street number becomes "S/N" when the raw text is exactly "0", or when the trimmed
        ' and cleaned text is empty. Any other value, such as "12", is sent trimmed, uppercased
        ' and cleaned.
        DiretorioPublico.EmitenteNFe.enderEmit.nro = If(NumeroEmitenteTextBox.Text = "0" OrElse NumeroEmitenteTextBox.Text.Trim.ToUpper().LimparTexto = String.Empty, "S/N", NumeroEmitenteTextBox.Text.Trim.ToUpper().LimparTexto)
        DiretorioPublico.EmitenteNFe.enderEmit.xBairro = (BairroEmitenteTextBox.Text.ToUpper().Left(60)).Replace(",", "").Trim().LimparTexto
        ' The municipality code is cleaned but not uppercased or cut.
        DiretorioPublico.EmitenteNFe.enderEmit.cMun = CodMunEmitenteTextBox.Text.ToString.LimparTexto
        DiretorioPublico.EmitenteNFe.enderEmit.xMun = (MunicipioEmitenteTextBox.Text.ToUpper().Left(60)).Trim().LimparTexto
        DiretorioPublico.EmitenteNFe.enderEmit.UF = UFEmitenteComboBox.Text.Trim().ToUpper.LimparTexto
        ' CEP and country code are copied without ToUpper, Trim or LimparTexto, unlike the other
        ' emitter address fields, so any punctuation typed into those boxes is kept.
        DiretorioPublico.EmitenteNFe.enderEmit.CEP = CepEmitenteTextBox.Text.ToString
        DiretorioPublico.EmitenteNFe.enderEmit.cPais = CodPaisEmitenteTextBox.Text.ToString
        DiretorioPublico.EmitenteNFe.enderEmit.xPais = (NomePaisEmitenteTextBox.Text.ToUpper().Left(60)).Trim().LimparTexto
        ' The phone is sent only when the masked text is longer than 8 characters; otherwise fone
        ' is Nothing. The length is measured on the box text before ValuesNumeric runs, so any
        ' mask characters present in Text count toward the 8.
        DiretorioPublico.EmitenteNFe.enderEmit.fone = If(Fone1EmitenteMaskedTextBox.Text.Length > 8, ValuesNumeric(Fone1EmitenteMaskedTextBox.Text.LimparTexto), Nothing)
        DiretorioPublico.EmitenteNFe.enderEmit.xCpl = Nothing

        ' The emitter IE is "ISENTO" when the box holds exactly "0". Otherwise the box text is
        ' used only when the raw CNPJ box is exactly 14 characters long. So IE "123" with a
        ' 14-digit CNPJ text gives "123", while the same IE with an 18-character formatted CNPJ
        ' text gives "ISENTO".
        DiretorioPublico.EmitenteNFe.IE = If(IEEmitenteTextBox.Text = "0", "ISENTO", If(CnpjEmitenteTextBox.Text.Length = 14, IEEmitenteTextBox.Text, "ISENTO"))

        ' The same CRT combo text is later converted with CDbl and compared with "1" for every
        ' item row, so it must hold a bare number. Text such as "1 - something" would throw in the
        ' item loop.
        DiretorioPublico.EmitenteNFe.CRT = RegimeContabilCRTEmitenteComboBox.Text.ToString

        ' One box feeds both CNPJ and CPF, and the text length decides which is set: 14 characters
        ' fill CNPJ, 11 fill CPF, and any other length, for instance 18, leaves both as Nothing.
        DiretorioPublico.DestinatarioNFe.CNPJ = If(CNPJDestNFeCabMaskedTextBox.Text.Length = 14, CNPJDestNFeCabMaskedTextBox.Text, Nothing)
        DiretorioPublico.DestinatarioNFe.CPF = If(CNPJDestNFeCabMaskedTextBox.Text.Length = 11, CNPJDestNFeCabMaskedTextBox.Text, Nothing)
        DiretorioPublico.DestinatarioNFe.xNome = NomeDestNFeCabTextBox.Text.ToUpper().Trim().LimparTexto

        ' A new enderDest is built on each call. The street number is always "--" and the
        ' complement Nothing, so no destination number from the form reaches the XML.
        DiretorioPublico.DestinatarioNFe.enderDest = New enderDest()
        DiretorioPublico.DestinatarioNFe.enderDest.xLgr = (LogradouroDestNFeCabTextBox.Text.ToUpper().Left(60)).Replace(",", "").Trim.LimparTexto
        DiretorioPublico.DestinatarioNFe.enderDest.xCpl = Nothing
        DiretorioPublico.DestinatarioNFe.enderDest.xBairro = (BairroDestNFeCabTextBox.Text.ToUpper().Left(60)).Replace(",", "").Trim.LimparTexto
        DiretorioPublico.DestinatarioNFe.enderDest.nro = "--"
        ' cMun is cut with Left(60), trimmed and cleaned, but not uppercased.
        DiretorioPublico.DestinatarioNFe.enderDest.cMun = (CodMunDestNFeCabTextBox.Text.ToString.Left(60)).Trim.LimparTexto
        DiretorioPublico.DestinatarioNFe.enderDest.xMun = (MunicipioDestNFeCabTextBox.Text.ToUpper().Left(60)).Trim.LimparTexto
        ' Unlike the emitter UF, the destination UF is only uppercased, not trimmed or cleaned.
        ' The raw combo text is also compared with the emitter UF text in the ICMS 00 and 20
        ' branches to choose whether ICMSUFDest is added.
        DiretorioPublico.DestinatarioNFe.enderDest.UF = UFDestNFeCabComboBox.Text.ToUpper
        ' The destination CEP is copied raw, like the emitter's.
        DiretorioPublico.DestinatarioNFe.enderDest.CEP = CepDestNFeCabTextBox.Text
        DiretorioPublico.DestinatarioNFe.enderDest.cPais = CodPaisDestNFeCabTextBox.Text.ToUpper.Trim.LimparTexto
        DiretorioPublico.DestinatarioNFe.enderDest.xPais = NomePaisDestNFeCabTextBox.Text.ToUpper.Trim.LimparTexto
        ' Same rule as the emitter phone: longer than 8 characters on the box text, otherwise
        ' Nothing.
        DiretorioPublico.DestinatarioNFe.enderDest.fone = If(FoneDestNFeCabTextBox.Text.Length > 8, ValuesNumeric(FoneDestNFeCabTextBox.Text.LimparTexto), Nothing)

        ' The destination IE is copied raw. An empty box stays an empty string, and that emptiness
        ' is what the ICMS 00 and 20 branches test when choosing among their three variants.
        DiretorioPublico.DestinatarioNFe.IE = InscricaoEstadualCadDestTextBox.Text
        ' The control is read both by Text and by SelectedIndex. When its text differs from the
        ' long literal for option 9, the code is the index plus one, so the first entry gives 1
        ' and the second 2. Only an exact match with that literal writes "9". If the entry's
        ' wording differs by even one character, the index rule is applied to it.
        DiretorioPublico.DestinatarioNFe.indIEDest = If(IndInscEstadualDestNFeCabTextBox.Text <> "9=Não Contribuinte, que pode ou não possuir Inscrição Estadual no Cadastro de Contribuintes do ICMS.", IndInscEstadualDestNFeCabTextBox.SelectedIndex + 1, "9")
        DiretorioPublico.DestinatarioNFe.email = EmailDestNFeCabTextBox.Text.ToUpper.Trim.LimparTexto

        ' Each grid row becomes one det. Cells are read by fixed column index, so the column order
        ' of Itens_NFeDataGridView is part of the contract: 0 item number, 1 code, 2 EAN, 3
        ' description, 4 NCM, 7 CFOP, 8 unit, 9 quantity, 10 unit price, 11 product value, 16 to
        ' 19 freight, insurance, discount and other, 24 order, 31 origin, 33 tax code, 66
        ' PIS/COFINS selector, 80 CEST, 81 total tax. Most reads use Value.ToString, so a Nothing
        ' value throws.
        For i = 0 To Me.Itens_NFeDataGridView.RowCount - 1 Step 1
            ' A new det and prod are created on each iteration. The list entries are therefore
            ' separate objects, even though each one passes through the single shared ItensDetNFe
            ' field.
            Dim DetItens As New Global.RM.MontarXml.det With {
                .nItem = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(0).Value.ToString
            }
            ' Commercial and taxable data share cells: cEANTrib repeats cell 2, uTrib cell 8,
            ' qTrib cell 9 and vUnTrib cell 10. Spaces are removed from code, NCM, CEST and unit.
            ' indEscala is always "S", and indTot is one header combo text applied to every item.
            ' An empty order cell becomes Nothing.
            Dim ProdItem As New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.prod With {
                .cProd = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(1).Value.ToString.Replace(" ", ""),
                .cEAN = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(2).Value.ToString,
                .xProd = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(3).Value.ToString.Trim.LimparTexto,
                .NCM = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(4).Value.ToString.Replace(" ", ""),
                .CEST = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(80).Value.ToString.Replace(" ", ""),
                .indEscala = "S",
                .CFOP = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(7).Value,
                .uCom = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(8).Value.ToString.Replace(" ", ""),
                .qCom = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(9).Value.ToString.ToDecimal,
                .vUnCom = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(10).Value.ToString.ToDecimal,
                .vProd = CDec(String.Format(My.Settings.CasasDecimais, Me.Itens_NFeDataGridView.Rows.Item(i).Cells(11).Value.ToString.ToDecimal)),
                .cEANTrib = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(2).Value.ToString,
                .uTrib = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(8).Value.ToString.Replace(" ", ""),
                .qTrib = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(9).Value.ToString.ToDecimal,
                .vUnTrib = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(10).Value.ToString.ToDecimal,
                .vFrete = CDec(String.Format(My.Settings.CasasDecimais, Me.Itens_NFeDataGridView.Rows.Item(i).Cells(16).Value.ToString.ToDecimal)),
                .vSeg = CDec(String.Format(My.Settings.CasasDecimais, Me.Itens_NFeDataGridView.Rows.Item(i).Cells(17).Value.ToString.ToDecimal)),
                .vDesc = CDec(String.Format(My.Settings.CasasDecimais, Me.Itens_NFeDataGridView.Rows.Item(i).Cells(18).Value.ToString.ToDecimal)),
                .vOutro = CDec(String.Format(My.Settings.CasasDecimais, Me.Itens_NFeDataGridView.Rows.Item(i).Cells(19).Value.ToString.ToDecimal)),
                .indTot = IndicadorTotalComboBox.Text,
                .xPed = If(Me.Itens_NFeDataGridView.Rows.Item(i).Cells(24).Value.ToString = "", Nothing, Me.Itens_NFeDataGridView.Rows.Item(i).Cells(24).Value)
            }
            ' vProd, vFrete, vSeg, vDesc and vOutro were each formatted with the CasasDecimais
            ' setting and parsed back with CDec. The setting therefore fixes their decimals, and
            ' it must produce text that CDec can read in the current culture. Quantities and unit
            ' prices skip this round trip and keep whatever precision ToDecimal returns.
            DetItens.prod = ProdItem
            ' ItensDetNFe is the shared slot that the tax branches below write imposto into. It is
            ' appended to ListItensNFe only at the end of the iteration, so every branch runs
            ' before that Add. A row that matches no branch is still added, with no imposto
            ' assigned by this method.
            DiretorioPublico.ItensDetNFe = DetItens

            ' The empty Then means the setting turns the text off. Otherwise infAdProd is the
            ' default text from settings, uppercased and cleaned, followed directly by the cell 81
            ' total-tax value in the CasasDecimais format, with no separator inserted.
            If My.Settings.DesabilitaInformaTributosNoItem = True Then
            Else
                DiretorioPublico.ItensDetNFe.infAdProd = (My.Settings.InfAdicProdPadrao.ToUpper.Trim.LimparTexto) & String.Format(My.Settings.CasasDecimais, CDec(Me.Itens_NFeDataGridView.Rows.Item(i).Cells(81).Value.ToString.ToDecimal))
            End If

            '***** IMPOSTOS *****

            If Me.Itens_NFeDataGridView.Rows.Item(i).Cells(33).Value.ToString.ToDecimal = "101" Then
                ' Cell 33 is turned into a number and compared with a string literal, here and in
                ' every branch below. Visual Basic converts the literal to a number for such a
                ' comparison, so a cell holding "0101" still matches "101". Code 101 gets
                ' ICMSSN101 with origin from cell 31, IPI cEnq "999" with CST 50, and zero PIS and
                ' COFINS with CST 01. vTotTrib comes from cell 81.
                Dim vTotTrib101 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(81).Value.ToString.ToDecimal
                DiretorioPublico.ItensDetNFe.imposto = New Global.RM.MontarXml.imposto With {.vTotTrib = vTotTrib101, .ICMS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS With {.ICMSSN101 = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMSSN101 With {.CSOSN = "101", .orig = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(31).Value.ToString.ToDecimal}}, .IPI = New Global.RM.MontarXml.IPI With {.cEnq = "999", .IPITrib = New Global.RM.MontarXml.IPITrib With {.CST = "50"}}, .PIS = New Global.RM.MontarXml.PIS With {.PISAliq = New Global.RM.MontarXml.PISAliq With {.CST = "01", .pPIS = "0", .vBC = "0", .vPIS = "0"}}, .COFINS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINS With {.COFINSAliq = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINSAliq With {.CST = "01"}}}
            End If
            ' These IBS/CBS values take the item's product value as base, with fixed 2% rates. They
            ' are computed for every row but reach the XML only in the 102 branch with PIS CST 49.
            Dim vBcIbsCbs As Decimal = ProdItem.vProd
            Dim _pIBSUF As Decimal = 2
            ' Worked example: vProd 150.00 gives 150.00 × 2 / 100 = 3.00 for both vIBSUF and
            ' vIBSMUN, and 6.00 for vIBS. Math.Round on a Decimal rounds half to even by default,
            ' so vProd 1.25 gives 0.025, which rounds to 0.02, not 0.03.
            Dim vIBSUF As Decimal = Math.Round(((vBcIbsCbs * _pIBSUF) / 100), 2)
            Dim _pIBSMUN As Decimal = 2
            Dim vIBSMUN As Decimal = Math.Round(((vBcIbsCbs * _pIBSMUN) / 100), 2)
            Dim vIBS As Decimal = vIBSUF + vIBSMUN

            ' A 102 code with CRT above 1 asks the user once per such row. Yes rewrites cell 33 to
            ' "0", and because the CST 00 block further down re-reads cell 33 in this same
            ' iteration, the row then gets an ICMS00 group. No leaves 102 in place, and no later
            ' block matches it. And, not AndAlso, is used, so CDbl on the CRT text runs for every
            ' row, not only for 102 rows.
            If Me.Itens_NFeDataGridView.Rows.Item(i).Cells(33).Value.ToString.ToDecimal = "102" And CDbl(RegimeContabilCRTEmitenteComboBox.Text) > 1 Then
                Dim mResposta101 As Integer = MessageBox.Show("Sua empresa não é do simples nacional confirma a correção automática do CST/CSOSN?", "ERRO DE CST", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                If mResposta101 = DialogResult.Yes Then
                    ' EndEdit commits the pending cell change to the binding source's data, so the
                    ' rewritten code stays in the grid data after this call, not only in the XML.
                    Me.Itens_NFeDataGridView.Rows(i).Cells(33).Value = "0"
                    Me.Itens_NFeBindingSource.EndEdit()
                End If
            Else
                ' With CRT text exactly "1", cell 66 picks the PIS/COFINS shape for a 102 row. 1
                ' gives Aliq groups with CST 01 and zeros; 4, 7 and 8 give NT groups carrying that
                ' same code; 49 gives Outr groups plus IBS/CBS. Cell 66 is also compared
                ' numerically, so "1" and "01" both match. Any other cell 66 value leaves the row
                ' without imposto. None of the 102 variants builds an IPI group.
                If Me.Itens_NFeDataGridView.Rows.Item(i).Cells(33).Value.ToString.ToDecimal = "102" And RegimeContabilCRTEmitenteComboBox.Text = "1" And Me.Itens_NFeDataGridView.Rows.Item(i).Cells(66).Value.ToString.ToDecimal = "01" Then
                    Dim vTotTrib102 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(81).Value.ToString.ToDecimal
                    DiretorioPublico.ItensDetNFe.imposto = New Global.RM.MontarXml.imposto With {.vTotTrib = vTotTrib102, .ICMS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS With {.ICMSSN102 = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMSSN102 With {.CSOSN = "102", .orig = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(31).Value.ToString.ToDecimal}}, .PIS = New Global.RM.MontarXml.PIS With {.PISAliq = New Global.RM.MontarXml.PISAliq With {.CST = "01", .pPIS = "0", .vBC = "0", .vPIS = "0"}}, .COFINS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINS With {.COFINSAliq = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINSAliq With {.CST = "01"}}}
                End If

                ' Codes 04, 07 and 08 differ only in the CST written into the PISNT and COFINSNT
                ' groups; the CSOSN stays "102".
                If Me.Itens_NFeDataGridView.Rows.Item(i).Cells(33).Value.ToString.ToDecimal = "102" And RegimeContabilCRTEmitenteComboBox.Text = "1" And Me.Itens_NFeDataGridView.Rows.Item(i).Cells(66).Value.ToString.ToDecimal = "04" Then
                    Dim vTotTrib104 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(81).Value.ToString.ToDecimal
                    DiretorioPublico.ItensDetNFe.imposto = New Global.RM.MontarXml.imposto With {.vTotTrib = vTotTrib104, .ICMS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS With {.ICMSSN102 = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMSSN102 With {.CSOSN = "102", .orig = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(31).Value.ToString.ToDecimal}}, .PIS = New Global.RM.MontarXml.PIS With {.PISNT = New Global.RM.MontarXml.PISNT With {.CST = "04"}}, .COFINS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINS With {.COFINSNT = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINSNT With {.CST = "04"}}}
                End If

                If Me.Itens_NFeDataGridView.Rows.Item(i).Cells(33).Value.ToString.ToDecimal = "102" And RegimeContabilCRTEmitenteComboBox.Text = "1" And Me.Itens_NFeDataGridView.Rows.Item(i).Cells(66).Value.ToString.ToDecimal = "07" Then
                    Dim vTotTrib107 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(81).Value.ToString.ToDecimal
                    DiretorioPublico.ItensDetNFe.imposto = New Global.RM.MontarXml.imposto With {.vTotTrib = vTotTrib107, .ICMS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS With {.ICMSSN102 = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMSSN102 With {.CSOSN = "102", .orig = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(31).Value.ToString.ToDecimal}}, .PIS = New Global.RM.MontarXml.PIS With {.PISNT = New Global.RM.MontarXml.PISNT With {.CST = "07"}}, .COFINS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINS With {.COFINSNT = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINSNT With {.CST = "07"}}}
                End If

                If Me.Itens_NFeDataGridView.Rows.Item(i).Cells(33).Value.ToString.ToDecimal = "102" And RegimeContabilCRTEmitenteComboBox.Text = "1" And Me.Itens_NFeDataGridView.Rows.Item(i).Cells(66).Value.ToString.ToDecimal = "08" Then
                    Dim vTotTrib108 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(81).Value.ToString.ToDecimal
                    DiretorioPublico.ItensDetNFe.imposto = New Global.RM.MontarXml.imposto With {.vTotTrib = vTotTrib108, .ICMS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS With {.ICMSSN102 = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMSSN102 With {.CSOSN = "102", .orig = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(31).Value.ToString.ToDecimal}}, .PIS = New Global.RM.MontarXml.PIS With {.PISNT = New Global.RM.MontarXml.PISNT With {.CST = "08"}}, .COFINS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINS With {.COFINSNT = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINSNT With {.CST = "08"}}}
                End If
                'CST = 49
                If Me.Itens_NFeDataGridView.Rows.Item(i).Cells(33).Value.ToString.ToDecimal = "102" And RegimeContabilCRTEmitenteComboBox.Text = "1" And Me.Itens_NFeDataGridView.Rows.Item(i).Cells(66).Value.ToString.ToDecimal = "49" Then
                    Dim vTotTrib102 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(81).Value.ToString.ToDecimal
                    ' Only this branch sends the IBSCBS group, with CST "000" and cClassTrib
                    ' "000001" fixed. vCBS repeats the 2% formula inline on the same base.
                    DiretorioPublico.ItensDetNFe.imposto = New Global.RM.MontarXml.imposto With {.vTotTrib = vTotTrib102, .ICMS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS With {.ICMSSN102 = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMSSN102 With {.CSOSN = "102", .orig = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(31).Value.ToString.ToDecimal}}, .PIS = New Global.RM.MontarXml.PIS With {.PISOutr = New Global.RM.MontarXml.PISOutr With {.CST = "49"}}, .COFINS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINS With {.COFINSOutr = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINSOutr With {.CST = "49"}}, .IBSCBS = New Global.RM.MontarXml.IBSCBS With {.CST = "000", .cClassTrib = "000001", .gIBSCBS = New Global.RM.MontarXml.gIBSCBS With {.vBC = D2(vBcIbsCbs), .gIBSUF = New Global.RM.MontarXml.gIBSUF With {.pIBSUF = _pIBSUF, .vIBSUF = D2(vIBSUF)}, .gIBSMun = New Global.RM.MontarXml.gIBSMun With {.pIBSMun = _pIBSMUN, .vIBSMun = D2(vIBSMUN)}, .vIBS = D2(vIBS), .gCBS = New Global.RM.MontarXml.gCBS With {.pCBS = 2, .vCBS = D2(Math.Round(((vBcIbsCbs * 2) / 100), 2))}}}}
                End If

            End If

            '#######################

            '##SN Simples Nacional'##

            '#######################

            'CST =103
            If Me.Itens_NFeDataGridView.Rows.Item(i).Cells(33).Value.ToString.ToDecimal = "103" Then
                ' For 103, a CRT above 1 rewrites cell 33 to "0" without asking, unlike 102. The
                ' CST 00 block later in this iteration then builds ICMS00 for the row. Otherwise
                ' the row gets ICMSSN102 carrying CSOSN "103" and NT groups with CST 07, whatever
                ' cell 66 holds.
                If Me.Itens_NFeDataGridView.Rows.Item(i).Cells(33).Value.ToString.ToDecimal = "103" And CDbl(RegimeContabilCRTEmitenteComboBox.Text) > 1 Then
                    Me.Itens_NFeDataGridView.Rows(i).Cells(33).Value = "0"
                    Me.Itens_NFeBindingSource.EndEdit()
                Else
                    Dim vTotTrib103 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(81).Value.ToString.ToDecimal
                    DiretorioPublico.ItensDetNFe.imposto = New Global.RM.MontarXml.imposto With {.vTotTrib = vTotTrib103, .ICMS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS With {.ICMSSN102 = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMSSN102 With {.CSOSN = "103", .orig = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(31).Value.ToString.ToDecimal}}, .PIS = New Global.RM.MontarXml.PIS With {.PISNT = New Global.RM.MontarXml.PISNT With {.CST = "07"}}, .COFINS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINS With {.COFINSNT = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINSNT With {.CST = "07"}}}
                End If
            End If

            'CST 40'
            If Me.Itens_NFeDataGridView.Rows.Item(i).Cells(33).Value.ToString.ToDecimal = "40" Then
                ' Code 40 builds ICMS40 with origin only, IPI cEnq "999" with CST 50, and zero PIS
                ' and COFINS with CST 01. It does not depend on CRT or cell 66.
                Dim vTotTrib40 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(81).Value.ToString.ToDecimal
                DiretorioPublico.ItensDetNFe.imposto = New Global.RM.MontarXml.imposto With {.vTotTrib = vTotTrib40, .ICMS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS With {.ICMS40 = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS40 With {.CST = "40", .orig = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(31).Value.ToString.ToDecimal}}, .IPI = New Global.RM.MontarXml.IPI With {.cEnq = "999", .IPITrib = New Global.RM.MontarXml.IPITrib With {.CST = "50"}}, .PIS = New Global.RM.MontarXml.PIS With {.PISAliq = New Global.RM.MontarXml.PISAliq With {.CST = "01", .pPIS = "0", .vBC = "0", .vPIS = "0"}}, .COFINS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINS With {.COFINSAliq = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINSAliq With {.CST = "01"}}}
            End If

            'CST 400'
            If Me.Itens_NFeDataGridView.Rows.Item(i).Cells(33).Value.ToString.ToDecimal = "400" Then
                ' Code 400 is sent inside the ICMSSN102 group with CSOSN "400". No IPI group is
                ' built, and CRT plays no part.
                Dim vTotTrib400 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(81).Value.ToString.ToDecimal
                DiretorioPublico.ItensDetNFe.imposto = New Global.RM.MontarXml.imposto With {.vTotTrib = vTotTrib400, .ICMS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS With {.ICMSSN102 = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMSSN102 With {.CSOSN = "400", .orig = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(31).Value.ToString.ToDecimal}}, .PIS = New Global.RM.MontarXml.PIS With {.PISAliq = New Global.RM.MontarXml.PISAliq With {.CST = "01", .pPIS = "0", .vBC = "0", .vPIS = "0"}}, .COFINS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINS With {.COFINSAliq = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINSAliq With {.CST = "01"}}}
            End If

            'CST 500'
            If Me.Itens_NFeDataGridView.Rows.Item(i).Cells(33).Value.ToString.ToDecimal = "500" And CDbl(RegimeContabilCRTEmitenteComboBox.Text) = 1 Then
                ' Under CRT 1, code 500 sends ICMSSN500 with origin only, and cell 66 chooses
                ' PIS/COFINS: 1 gives Aliq groups with CST 01 and zeros, 7 and 8 give NT groups,
                ' and 49 gives Outr groups with zero PIS values. There is no 4 case here, so a 500
                ' row with cell 66 at 4 gets no imposto.
                Dim vTotTrib500 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(81).Value.ToString.ToDecimal
                Dim vBC As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(36).Value.ToString.ToDecimal
                Dim pICMS As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(37).Value.ToString.ToDecimal
                Dim vICMS As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(38).Value.ToString.ToDecimal
                Dim vBCST As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(42).Value.ToString.ToDecimal
                Dim pICMSST As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(43).Value.ToString.ToDecimal
                Dim vICMSST As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(44).Value.ToString.ToDecimal
                Dim vBC_IPI As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(51).Value.ToString.ToDecimal
                Dim pIPI As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(52).Value.ToString.ToDecimal
                Dim vIPI As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(53).Value.ToString.ToDecimal
                Dim vBC_PIS As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(56).Value.ToString.ToDecimal
                Dim pPIS As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(57).Value.ToString.ToDecimal
                Dim vPIS As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(58).Value.ToString.ToDecimal
                Dim vBCSTRet As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(67).Value.ToString.ToDecimal
                Dim pST As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(68).Value.ToString.ToDecimal
                Dim vICMSSTRet As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(69).Value.ToString.ToDecimal
                If Me.Itens_NFeDataGridView.Rows.Item(i).Cells(33).Value.ToString.ToDecimal = "500" And RegimeContabilCRTEmitenteComboBox.Text = "1" And Me.Itens_NFeDataGridView.Rows.Item(i).Cells(66).Value.ToString.ToDecimal = "01" Then
                    DiretorioPublico.ItensDetNFe.imposto = New Global.RM.MontarXml.imposto With {.vTotTrib = vTotTrib500, .ICMS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS With {.ICMSSN500 = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMSSN500 With {.CSOSN = "500", .orig = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(31).Value.ToString.ToDecimal}}, .PIS = New Global.RM.MontarXml.PIS With {.PISAliq = New Global.RM.MontarXml.PISAliq With {.CST = "01", .pPIS = "0", .vBC = "0", .vPIS = "0"}}, .COFINS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINS With {.COFINSAliq = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINSAliq With {.CST = "01"}}}
                End If
                If Me.Itens_NFeDataGridView.Rows.Item(i).Cells(33).Value.ToString.ToDecimal = "500" And RegimeContabilCRTEmitenteComboBox.Text = "1" And Me.Itens_NFeDataGridView.Rows.Item(i).Cells(66).Value.ToString.ToDecimal = "07" Then
                    DiretorioPublico.ItensDetNFe.imposto = New Global.RM.MontarXml.imposto With {.vTotTrib = vTotTrib500, .ICMS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS With {.ICMSSN500 = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMSSN500 With {.CSOSN = "500", .orig = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(31).Value.ToString.ToDecimal}}, .PIS = New Global.RM.MontarXml.PIS With {.PISNT = New Global.RM.MontarXml.PISNT With {.CST = "07"}}, .COFINS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINS With {.COFINSNT = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINSNT With {.CST = "07"}}}
                End If
                If Me.Itens_NFeDataGridView.Rows.Item(i).Cells(33).Value.ToString.ToDecimal = "500" And RegimeContabilCRTEmitenteComboBox.Text = "1" And Me.Itens_NFeDataGridView.Rows.Item(i).Cells(66).Value.ToString.ToDecimal = "08" Then
                    DiretorioPublico.ItensDetNFe.imposto = New Global.RM.MontarXml.imposto With {.vTotTrib = vTotTrib500, .ICMS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS With {.ICMSSN500 = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMSSN500 With {.CSOSN = "500", .orig = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(31).Value.ToString.ToDecimal}}, .PIS = New Global.RM.MontarXml.PIS With {.PISNT = New Global.RM.MontarXml.PISNT With {.CST = "08"}}, .COFINS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINS With {.COFINSNT = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINSNT With {.CST = "08"}}}
                End If
                If Me.Itens_NFeDataGridView.Rows.Item(i).Cells(33).Value.ToString.ToDecimal = "500" And RegimeContabilCRTEmitenteComboBox.Text = "1" And Me.Itens_NFeDataGridView.Rows.Item(i).Cells(66).Value.ToString.ToDecimal = "49" Then
                    DiretorioPublico.ItensDetNFe.imposto = New Global.RM.MontarXml.imposto With {.vTotTrib = vTotTrib500, .ICMS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS With {.ICMSSN500 = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMSSN500 With {.CSOSN = "500", .orig = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(31).Value.ToString.ToDecimal}}, .PIS = New Global.RM.MontarXml.PIS With {.PISOutr = New Global.RM.MontarXml.PISOutr With {.CST = "49", .pPIS = "0", .vBC = "0", .vPIS = "0"}}, .COFINS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINS With {.COFINSOutr = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINSOutr With {.CST = "49"}}}
                End If

            ElseIf Me.Itens_NFeDataGridView.Rows.Item(i).Cells(33).Value.ToString.ToDecimal = "500" And CDbl(RegimeContabilCRTEmitenteComboBox.Text) > 1 Then
                ' Under a CRT above 1, a 500 row is rewritten to "60" without asking. The CST 60
                ' block further down re-reads cell 33 in this same iteration, so the row is sent
                ' as ICMS60. A CRT of 1 takes the branch above. A CRT below 1 matches neither test
                ' and leaves the row without imposto.
                Me.Itens_NFeDataGridView.Rows(i).Cells(33).Value = "60"
                Me.Itens_NFeBindingSource.EndEdit()
            End If


            'CST 900'
            If My.Settings.PadraoCSTOutros = True Then
                ' With PadraoCSTOutros on, a 900 row always gets a fixed layout: ICMSSN900 with
                ' CSOSN and origin only; IPI with CST 99, zero base, rate and value, and cSelo and
                ' qSelo "0"; and PIS and COFINS Outr groups with CST 49 and zeros. None of the
                ' row's rate or value cells reaches the XML in this mode.
                If Me.Itens_NFeDataGridView.Rows.Item(i).Cells(33).Value.ToString.ToDecimal = "900" Then
                    Dim vTotTrib90 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(81).Value.ToString.ToDecimal
                    Dim vBC90 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(36).Value.ToString.ToDecimal
                    Dim pICMS90 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(37).Value.ToString.ToDecimal
                    Dim vICMS90 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(38).Value.ToString.ToDecimal
                    Dim vBCST90 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(42).Value.ToString.ToDecimal
                    Dim pICMSST90 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(43).Value.ToString.ToDecimal
                    Dim vICMSST90 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(44).Value.ToString.ToDecimal
                    Dim vBC_IPI90 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(51).Value.ToString.ToDecimal
                    Dim pIPI90 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(52).Value.ToString.ToDecimal
                    Dim vIPI90 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(53).Value.ToString.ToDecimal
                    Dim vBC_PIS90 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(56).Value.ToString.ToDecimal
                    Dim pPIS90 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(57).Value.ToString.ToDecimal
                    Dim vPIS90 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(58).Value.ToString.ToDecimal
                    Dim vBCSTRet90 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(67).Value.ToString.ToDecimal
                    Dim pST90 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(68).Value.ToString.ToDecimal
                    Dim vICMSSTRet90 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(69).Value.ToString.ToDecimal
                    DiretorioPublico.ItensDetNFe.imposto = New Global.RM.MontarXml.imposto With {
                            .vTotTrib = vTotTrib90,
                            .ICMS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS With {
                                .ICMSSN900 = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMSSN900 With {
                                    .CSOSN = "900",
                                    .orig = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(31).Value.ToString.ToDecimal
                                }
                            },
                            .IPI = New Global.RM.MontarXml.IPI With {
                                .cEnq = "999",
                                .cSelo = "0",
                                .qSelo = "0",
                                .IPITrib = New Global.RM.MontarXml.IPITrib With {
                                    .CST = "99",
                                    .vBC = CDec(String.Format(My.Settings.CasasDecimais, "0")),
                                    .pIPI = "0",
                                    .vIPI = CDec(String.Format(My.Settings.CasasDecimais, "0"))
                                }
                            },
                            .PIS = New Global.RM.MontarXml.PIS With {
                                .PISOutr = New Global.RM.MontarXml.PISOutr With {
                                    .CST = "49",
                                    .pPIS = "0",
                                    .vBC = CDec(String.Format(My.Settings.CasasDecimais, "0")),
                                    .vPIS = CDec(String.Format(My.Settings.CasasDecimais, "0"))
                                }
                            },
                            .COFINS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINS With {
                                .COFINSOutr = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINSOutr With {
                                    .CST = "49",
                                    .pCOFINS = "0",
                                    .vBC = "0"
                                }
                            }
                        }

                End If
            End If
            ''Terceiro Bloco gerar pela NT
            'CST 900'
            If My.Settings.PadraoCSTOutros = False Then
                ' With the setting off and CheckBoxNT ticked, a 900 row sends ICMS base, rate and
                ' value from cells 36 to 38 and ST from 42 to 44, with modBC and modBCST both "0".
                ' The IPI, PIS and COFINS CSTs come from three form text boxes whose text does not
                ' change as the loop moves between rows, so every 900 item gets the same codes.
                ' PIS and COFINS go into NT groups carrying only the CST.
                If CheckBoxNT.Checked = True Then
                    If Me.Itens_NFeDataGridView.Rows.Item(i).Cells(33).Value.ToString.ToDecimal = "900" Then
                        Dim vTotTribCstNt As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(81).Value.ToString.ToDecimal
                        Dim vBCNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(36).Value.ToString.ToDecimal
                        Dim pICMSNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(37).Value.ToString.ToDecimal
                        Dim vICMSNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(38).Value.ToString.ToDecimal
                        Dim vBCSTNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(42).Value.ToString.ToDecimal
                        Dim pICMSSTNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(43).Value.ToString.ToDecimal
                        Dim vICMSSTNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(44).Value.ToString.ToDecimal
                        Dim vBC_IPINT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(51).Value.ToString.ToDecimal
                        Dim pIPINT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(52).Value.ToString.ToDecimal
                        Dim vIPINT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(53).Value.ToString.ToDecimal
                        Dim vBC_PISNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(56).Value.ToString.ToDecimal
                        Dim pPISNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(57).Value.ToString.ToDecimal
                        Dim vPISNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(58).Value.ToString.ToDecimal
                        Dim vBCSTRetNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(67).Value.ToString.ToDecimal
                        Dim pSTNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(68).Value.ToString.ToDecimal
                        Dim vICMSSTRetNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(69).Value.ToString.ToDecimal
                        ' Each ICMS and IPI number passes through String.Format with CasasDecimais
                        ' and back through CDec, so the setting decides the decimals sent. IPI
                        ' base, rate and value come from cells 51, 52 and 53.
                        DiretorioPublico.ItensDetNFe.imposto = New Global.RM.MontarXml.imposto With {
                            .vTotTrib = vTotTribCstNt,
                            .ICMS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS With {
                                .ICMSSN900 = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMSSN900 With {
                                    .CSOSN = "900",
                                    .orig = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(31).Value.ToString.ToDecimal,
                                    .modBC = "0",
                                    .pICMS = CDec(String.Format(My.Settings.CasasDecimais, pICMSNT)),
                                    .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBCNT)),
                                    .vICMS = CDec(String.Format(My.Settings.CasasDecimais, vICMSNT)),
                                    .modBCST = "0",
                                    .vBCST = CDec(String.Format(My.Settings.CasasDecimais, vBCSTNT)),
                                    .pICMSST = CDec(String.Format(My.Settings.CasasDecimais, pICMSSTNT)),
                                    .vICMSST = CDec(String.Format(My.Settings.CasasDecimais, vICMSSTNT))
                                }
                            },
                            .IPI = New Global.RM.MontarXml.IPI With {
                                .cEnq = "999",
                                .cSelo = "0",
                                .qSelo = "0",
                                .IPITrib = New Global.RM.MontarXml.IPITrib With {
                                    .CST = CSTIPIImpItensNFeTextBox.Text,
                                    .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBC_IPINT)),
                                    .pIPI = CDec(String.Format(My.Settings.CasasDecimais, pIPINT)),
                                    .vIPI = CDec(String.Format(My.Settings.CasasDecimais, vIPINT))
                                }
                            },
                            .PIS = New Global.RM.MontarXml.PIS With {
                                .PISNT = New Global.RM.MontarXml.PISNT With {
                                    .CST = CSTPISImpItensNFeTextBox.Text
                                }
                            },
                            .COFINS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINS With {
                                .COFINSNT = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINSNT With {
                                    .CST = CSTCofinsImpItensNFeTextBox.Text
                                }
                            }
                        }

                    End If
                End If
            End If
            '# Bloco Gereneco Coneção ICMS Retido

            If My.Settings.PadraoCSTOutros = False Then
                ' This is the third 900 path. It differs from the CheckBoxNT path in modBC "3"
                ' instead of "0", and in PISAliq/COFINSAliq CST 01 filled from cells 57, 56, 58
                ' and 67, 68, 69 in place of the NT groups.
                If CheckBoxNT.Checked = False Then
                    ' With the setting off, CheckBoxNT clear and CheckBoxICmsRetido ticked, none
                    ' of the three 900 paths runs, and a 900 row is added without imposto.
                    If CheckBoxICmsRetido.Checked = False Then
                        If Me.Itens_NFeDataGridView.Rows.Item(i).Cells(33).Value.ToString.ToDecimal = "900" Then
                            Dim vTotTribCstNtSn As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(81).Value.ToString.ToDecimal
                            Dim vBCNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(36).Value.ToString.ToDecimal
                            Dim pICMSNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(37).Value.ToString.ToDecimal
                            Dim vICMSNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(38).Value.ToString.ToDecimal
                            Dim vBCSTNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(42).Value.ToString.ToDecimal
                            Dim pICMSSTNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(43).Value.ToString.ToDecimal
                            Dim vICMSSTNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(44).Value.ToString.ToDecimal
                            Dim vBC_IPINT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(51).Value.ToString.ToDecimal
                            Dim pIPINT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(52).Value.ToString.ToDecimal
                            Dim vIPINT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(53).Value.ToString.ToDecimal
                            Dim vBC_PISNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(56).Value.ToString.ToDecimal
                            Dim pPISNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(57).Value.ToString.ToDecimal
                            Dim vPISNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(58).Value.ToString.ToDecimal
                            Dim vBCSTRetNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(67).Value.ToString.ToDecimal
                            Dim pSTNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(68).Value.ToString.ToDecimal
                            Dim vICMSSTRetNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(69).Value.ToString.ToDecimal
                            ' Worked example: cells 56, 57, 58 holding 100, 1.65, 1.65 and cells
                            ' 67, 68, 69 holding 100, 7.6, 7.6 give PIS base 100, rate 1.65, value
                            ' 1.65 and COFINS base 100, rate 7.6, value 7.6, each after the
                            ' CasasDecimais round trip. No value is recomputed from base and rate.
                            DiretorioPublico.ItensDetNFe.imposto = New Global.RM.MontarXml.imposto With {
                                .vTotTrib = vTotTribCstNtSn,
                                .ICMS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS With {
                                    .ICMSSN900 = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMSSN900 With {
                                        .CSOSN = "900",
                                        .orig = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(31).Value.ToString.ToDecimal,
                                        .modBC = "3",
                                        .pICMS = CDec(String.Format(My.Settings.CasasDecimais, pICMSNT)),
                                        .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBCNT)),
                                        .vICMS = CDec(String.Format(My.Settings.CasasDecimais, vICMSNT)),
                                        .modBCST = "0",
                                        .vBCST = CDec(String.Format(My.Settings.CasasDecimais, vBCSTNT)),
                                        .pICMSST = CDec(String.Format(My.Settings.CasasDecimais, pICMSSTNT)),
                                        .vICMSST = CDec(String.Format(My.Settings.CasasDecimais, vICMSSTNT))
                                    }},
                                .IPI = New Global.RM.MontarXml.IPI With {
                                    .cEnq = "999",
                                    .cSelo = "0",
                                    .qSelo = "0",
                                    .IPITrib = New Global.RM.MontarXml.IPITrib With {
                                        .CST = CSTIPIImpItensNFeTextBox.Text,
                                        .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBC_IPINT)),
                                        .pIPI = CDec(String.Format(My.Settings.CasasDecimais, pIPINT)),
                                        .vIPI = CDec(String.Format(My.Settings.CasasDecimais, vIPINT))
                                    }},
                                .PIS = New Global.RM.MontarXml.PIS With {
                                    .PISAliq = New Global.RM.MontarXml.PISAliq With {
                                        .CST = "01",
                                        .pPIS = CDec(String.Format(My.Settings.CasasDecimais, pPISNT)),
                                        .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBC_PISNT)),
                                        .vPIS = CDec(String.Format(My.Settings.CasasDecimais, vPISNT))
                                    }
                                },
                                .COFINS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINS With {
                                    .COFINSAliq = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINSAliq With {
                                        .CST = "01",
                                        .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBCSTRetNT)),
                                        .pCOFINS = CDec(String.Format(My.Settings.CasasDecimais, pSTNT)),
                                        .vCOFINS = CDec(String.Format(My.Settings.CasasDecimais, vICMSSTRetNT))
                                    }
                                }
                            }
                        End If
                    End If
                End If
            End If
            '# Fim da geração do icms Retido
            'CST 60'
            If Me.Itens_NFeDataGridView.Rows.Item(i).Cells(33).Value.ToString.ToDecimal = "60" Then
                ' Code 60 arrives here either from the grid or from the 500 rewrite earlier in
                ' this iteration. ICMS60 carries only CST and origin. PIS with CST 01 takes its
                ' rate from cell 57, while its base and value are fixed at "0". COFINS with CST 01
                ' has nothing else set, and no IPI group is built.
                Dim vBC60 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(36).Value.ToString.ToDecimal
                Dim pICMS60 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(37).Value.ToString.ToDecimal
                Dim vICMS60 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(38).Value.ToString.ToDecimal
                Dim vBCST60 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(42).Value.ToString.ToDecimal
                Dim pICMSST60 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(43).Value.ToString.ToDecimal
                Dim vICMSST60 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(44).Value.ToString.ToDecimal
                Dim vBC_IPI60 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(51).Value.ToString.ToDecimal
                Dim pIPI60 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(52).Value.ToString.ToDecimal
                Dim vIPI60 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(53).Value.ToString.ToDecimal
                Dim vBC_PIS60 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(56).Value.ToString.ToDecimal
                Dim pPIS60 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(57).Value.ToString.ToDecimal
                Dim vPIS60 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(58).Value.ToString.ToDecimal
                Dim vBCSTRet60 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(67).Value.ToString.ToDecimal
                Dim pST60 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(68).Value.ToString.ToDecimal
                Dim vICMSSTRet60 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(69).Value.ToString.ToDecimal
                Dim vTotTrib60 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(81).Value.ToString.ToDecimal
                DiretorioPublico.ItensDetNFe.imposto = New Global.RM.MontarXml.imposto With {.vTotTrib = vTotTrib60, .ICMS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS With {.ICMS60 = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS60 With {.CST = "60", .orig = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(31).Value.ToString.ToDecimal}}, .PIS = New Global.RM.MontarXml.PIS With {.PISAliq = New Global.RM.MontarXml.PISAliq With {.CST = "01", .pPIS = CDec(String.Format(My.Settings.CasasDecimais, pPIS60)), .vBC = "0", .vPIS = "0"}}, .COFINS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINS With {.COFINSAliq = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINSAliq With {.CST = "01"}}}
            End If

            'CST 51'
            If Me.Itens_NFeDataGridView.Rows.Item(i).Cells(33).Value.ToString.ToDecimal = "51" Then
                ' Code 51 ignores cell 31 and always sends origin "0". PIS and COFINS go as NT
                ' groups with CST 07, and no IPI group is built.
                Dim vTotTrib0 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(81).Value.ToString.ToDecimal
                DiretorioPublico.ItensDetNFe.imposto = New Global.RM.MontarXml.imposto With {.vTotTrib = vTotTrib0, .ICMS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS With {.ICMS51 = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS51 With {.CST = "51", .orig = "0"}}, .PIS = New Global.RM.MontarXml.PIS With {.PISNT = New Global.RM.MontarXml.PISNT With {.CST = "07"}}, .COFINS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINS With {.COFINSNT = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINSNT With {.CST = "07"}}}
            End If
            'CST 00'
            If Me.Itens_NFeDataGridView.Rows.Item(i).Cells(33).Value.ToString.ToDecimal = "0" Then
                ' The "0" literal matches any cell 33 that converts to zero, such as "00", and
                ' also rows rewritten to "0" by the 102 and 103 checks above. Unlike the other
                ' branches, these reads assign Cell.Value straight to Double through implicit
                ' conversion rather than ToString.ToDecimal, so a DBNull or non-numeric cell
                ' throws InvalidCastException here. The origin is likewise passed as the raw cell
                ' value.
                Dim vTotTrib00 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(81).Value
                Dim vBC00 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(36).Value
                Dim pICMS00 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(37).Value
                Dim vICMS00 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(38).Value
                Dim vBCST00 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(42).Value
                Dim pICMSST00 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(43).Value
                Dim vICMSST00 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(44).Value
                Dim vBC_IPI00 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(51).Value
                Dim pIPI00 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(52).Value
                Dim vIPI00 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(53).Value
                Dim vBC_PIS00 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(56).Value
                Dim pPIS00 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(57).Value
                Dim vPIS00 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(58).Value
                Dim vBCSTRet00 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(67).Value
                Dim pST00 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(68).Value
                Dim vICMSSTRet00 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(69).Value

                ' All three variants send the same ICMS00, IPI, PIS and COFINS content; only the
                ' third adds ICMSUFDest. A non-empty destination IE always takes the first. An
                ' empty IE with equal emitter and destination UF texts takes the second. An empty
                ' IE with different UFs takes the third. COFINS takes its rate, base and value
                ' from cells 68, 67 and 69.
                If InscricaoEstadualCadDestTextBox.Text <> "" Then
                    ' IPI is always present in code 00 rows, with the CST from
                    ' CSTIPIImpItensNFeTextBox, base, rate and value from cells 51, 52 and 53, and
                    ' cSelo and qSelo "0". ICMS00 uses modBC "3" with base, rate and value from
                    ' cells 36, 37 and 38.
                    DiretorioPublico.ItensDetNFe.imposto = New Global.RM.MontarXml.imposto With {
                        .vTotTrib = vTotTrib00,
                        .ICMS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS With {
                            .ICMS00 = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS00 With {
                                .CST = "00",
                                .orig = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(31).Value,
                                .modBC = "3",
                                .pICMS = CDec(String.Format(My.Settings.CasasDecimais, pICMS00)),
                                .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBC00)),
                                .vICMS = CDec(String.Format(My.Settings.CasasDecimais, vICMS00))
                            }},
                        .IPI = New Global.RM.MontarXml.IPI With {
                            .cEnq = "999",
                            .cSelo = "0",
                            .qSelo = "0",
                            .IPITrib = New Global.RM.MontarXml.IPITrib With {
                                .CST = CSTIPIImpItensNFeTextBox.Text,
                                .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBC_IPI00)),
                                .pIPI = CDec(String.Format(My.Settings.CasasDecimais, pIPI00)),
                                .vIPI = CDec(String.Format(My.Settings.CasasDecimais, vIPI00))
                            }},
                        .PIS = New Global.RM.MontarXml.PIS With {
                            .PISAliq = New Global.RM.MontarXml.PISAliq With {
                                .CST = "01",
                                .pPIS = CDec(String.Format(My.Settings.CasasDecimais, pPIS00)),
                                .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBC_PIS00)),
                                .vPIS = CDec(String.Format(My.Settings.CasasDecimais, vPIS00))
                            }
                        },
                        .COFINS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINS With {
                            .COFINSAliq = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINSAliq With {
                                .CST = "01",
                                .pCOFINS = CDec(String.Format(My.Settings.CasasDecimais, pST00)),
                                .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBCSTRet00)),
                                .vCOFINS = CDec(String.Format(My.Settings.CasasDecimais, vICMSSTRet00))
                            }
                        }
                    }

                ElseIf InscricaoEstadualCadDestTextBox.Text = "" And UFEmitenteComboBox.Text = UFDestNFeCabComboBox.Text Then
                    DiretorioPublico.ItensDetNFe.imposto = New Global.RM.MontarXml.imposto With {
                        .vTotTrib = vTotTrib00,
                        .ICMS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS With {
                            .ICMS00 = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS00 With {
                                .CST = "00",
                                .orig = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(31).Value,
                                .modBC = "3",
                                .pICMS = CDec(String.Format(My.Settings.CasasDecimais, pICMS00)),
                                .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBC00)),
                                .vICMS = CDec(String.Format(My.Settings.CasasDecimais, vICMS00))
                            }},
                        .IPI = New Global.RM.MontarXml.IPI With {
                            .cEnq = "999",
                            .cSelo = "0",
                            .qSelo = "0",
                            .IPITrib = New Global.RM.MontarXml.IPITrib With {
                                .CST = CSTIPIImpItensNFeTextBox.Text,
                                .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBC_IPI00)),
                                .pIPI = CDec(String.Format(My.Settings.CasasDecimais, pIPI00)),
                                .vIPI = CDec(String.Format(My.Settings.CasasDecimais, vIPI00))
                            }},
                        .PIS = New Global.RM.MontarXml.PIS With {
                            .PISAliq = New Global.RM.MontarXml.PISAliq With {
                                .CST = "01",
                                .pPIS = CDec(String.Format(My.Settings.CasasDecimais, pPIS00)),
                                .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBC_PIS00)),
                                .vPIS = CDec(String.Format(My.Settings.CasasDecimais, vPIS00))
                            }
                        },
                        .COFINS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINS With {
                            .COFINSAliq = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINSAliq With {
                                .CST = "01",
                                .pCOFINS = CDec(String.Format(My.Settings.CasasDecimais, pST00)),
                                .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBCSTRet00)),
                                .vCOFINS = CDec(String.Format(My.Settings.CasasDecimais, vICMSSTRet00))
                            }
                        }
                    }

                Else
                    ' The ICMSUFDest values are fixed literals, not row data: the FCP base and
                    ' both shared values are zero, and the rates come from the strings "2,00",
                    ' "18.00", "12.00" and "100,00". String is not IFormattable, so any numeric
                    ' specifier in CasasDecimais leaves these strings unchanged, and CDec parses
                    ' only some of them.
                    DiretorioPublico.ItensDetNFe.imposto = New Global.RM.MontarXml.imposto With {
                        .vTotTrib = vTotTrib00,
                        .ICMS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS With {
                            .ICMS00 = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS00 With {
                                .CST = "00",
                                .orig = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(31).Value,
                                .modBC = "3",
                                .pICMS = CDec(String.Format(My.Settings.CasasDecimais, pICMS00)),
                                .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBC00)),
                                .vICMS = CDec(String.Format(My.Settings.CasasDecimais, vICMS00))
                            }},
                        .IPI = New Global.RM.MontarXml.IPI With {
                            .cEnq = "999",
                            .cSelo = "0",
                            .qSelo = "0",
                            .IPITrib = New Global.RM.MontarXml.IPITrib With {
                                .CST = CSTIPIImpItensNFeTextBox.Text,
                                .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBC_IPI00)),
                                .pIPI = CDec(String.Format(My.Settings.CasasDecimais, pIPI00)),
                                .vIPI = CDec(String.Format(My.Settings.CasasDecimais, vIPI00))
                            }},
                        .PIS = New Global.RM.MontarXml.PIS With {
                            .PISAliq = New Global.RM.MontarXml.PISAliq With {
                                .CST = "01",
                                .pPIS = CDec(String.Format(My.Settings.CasasDecimais, pPIS00)),
                                .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBC_PIS00)),
                                .vPIS = CDec(String.Format(My.Settings.CasasDecimais, vPIS00))
                            }
                        },
                        .COFINS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINS With {
                            .COFINSAliq = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINSAliq With {
                                .CST = "01",
                                .pCOFINS = CDec(String.Format(My.Settings.CasasDecimais, pST00)),
                                .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBCSTRet00)),
                                .vCOFINS = CDec(String.Format(My.Settings.CasasDecimais, vICMSSTRet00))
                            }
                        },
                        .ICMSUFDest = New Global.RM.MontarXml.ICMSUFDest With {
                            .vBCFCPUFDest = CDec(String.Format(My.Settings.CasasDecimais, "0")),
                            .pFCPUFDest = CDec(String.Format(My.Settings.CasasDecimais, "2,00")),
                            .pICMSUFDest = String.Format(My.Settings.CasasDecimais, "18.00"),
                            .pICMSInter = String.Format(My.Settings.CasasDecimais, "12.00"),
                            .pICMSInterPart = CDec(String.Format(My.Settings.CasasDecimais, "100,00")),
                            .vICMSUFDest = String.Format(My.Settings.CasasDecimais, "0"),
                            .vICMSUFRemet = String.Format(My.Settings.CasasDecimais, "0")
                        }
                    }

                End If

            End If
            'CST 20'
            If Me.Itens_NFeDataGridView.Rows.Item(i).Cells(33).Value.ToString.ToDecimal = "20" Then
                ' Code 20 always sends origin "0" regardless of cell 31, and modBC "3", with no
                ' IPI group. PIS comes from cells 56 to 58 and COFINS from cells 67 to 69. The
                ' same three-way split on destination IE and UF as for code 00 decides whether
                ' ICMSUFDest, with the same fixed rates, is added.
                Dim vTotTrib20 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(81).Value.ToString.ToDecimal
                Dim vBC20 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(36).Value.ToString.ToDecimal
                Dim pICMS20 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(37).Value.ToString.ToDecimal
                Dim vICMS20 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(38).Value.ToString.ToDecimal
                Dim vBCST20 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(42).Value.ToString.ToDecimal
                Dim pICMSST20 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(43).Value.ToString.ToDecimal
                Dim vICMSST20 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(44).Value.ToString.ToDecimal
                Dim vBC_IPI20 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(51).Value.ToString.ToDecimal
                Dim pIPI20 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(52).Value.ToString.ToDecimal
                Dim vIPI20 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(53).Value.ToString.ToDecimal
                Dim vBC_PIS20 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(56).Value.ToString.ToDecimal
                Dim pPIS20 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(57).Value.ToString.ToDecimal
                Dim vPIS20 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(58).Value.ToString.ToDecimal
                Dim vBCSTRet20 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(67).Value.ToString.ToDecimal
                Dim pST20 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(68).Value.ToString.ToDecimal
                Dim vICMSSTRet20 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(69).Value.ToString.ToDecimal

                '#############################################
                '## parte variando com ICMS INTERESTADUAL SN ##
                If InscricaoEstadualCadDestTextBox.Text <> "" Then
                    DiretorioPublico.ItensDetNFe.imposto = New Global.RM.MontarXml.imposto With {
                            .vTotTrib = vTotTrib20,
                            .ICMS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS With {
                                .ICMS20 = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS20 With {
                                    .CST = "20",
                                    .orig = "0",
                                    .modBC = "3",
                                    .pICMS = CDec(String.Format(My.Settings.CasasDecimais, pICMS20)),
                                    .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBC20)),
                                    .vICMS = CDec(String.Format(My.Settings.CasasDecimais, vICMS20))
                                }
                            },
                            .PIS = New Global.RM.MontarXml.PIS With {
                                .PISAliq = New Global.RM.MontarXml.PISAliq With {
                                    .CST = "01",
                                    .pPIS = CDec(String.Format(My.Settings.CasasDecimais, pPIS20)),
                                    .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBC_PIS20)),
                                    .vPIS = CDec(String.Format(My.Settings.CasasDecimais, vPIS20))
                                }
                            },
                            .COFINS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINS With {
                                .COFINSAliq = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINSAliq With {
                                    .CST = "01",
                                    .pCOFINS = CDec(String.Format(My.Settings.CasasDecimais, pST20)),
                                    .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBCSTRet20)),
                                    .vCOFINS = CDec(String.Format(My.Settings.CasasDecimais, vICMSSTRet20))
                                }
                            }
                        }

                ElseIf InscricaoEstadualCadDestTextBox.Text = "" And UFEmitenteComboBox.Text = UFDestNFeCabComboBox.Text Then
                    DiretorioPublico.ItensDetNFe.imposto = New Global.RM.MontarXml.imposto With {
                            .vTotTrib = vTotTrib20,
                            .ICMS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS With {
                                .ICMS20 = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS20 With {
                                    .CST = "20",
                                    .orig = "0",
                                    .modBC = "3",
                                    .pICMS = CDec(String.Format(My.Settings.CasasDecimais, pICMS20)),
                                    .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBC20)),
                                    .vICMS = CDec(String.Format(My.Settings.CasasDecimais, vICMS20))
                                }
                            },
                            .PIS = New Global.RM.MontarXml.PIS With {
                                .PISAliq = New Global.RM.MontarXml.PISAliq With {
                                    .CST = "01",
                                    .pPIS = CDec(String.Format(My.Settings.CasasDecimais, pPIS20)),
                                    .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBC_PIS20)),
                                    .vPIS = CDec(String.Format(My.Settings.CasasDecimais, vPIS20))
                                }
                            },
                            .COFINS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINS With {
                                .COFINSAliq = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINSAliq With {
                                    .CST = "01",
                                    .pCOFINS = CDec(String.Format(My.Settings.CasasDecimais, pST20)),
                                    .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBCSTRet20)),
                                    .vCOFINS = CDec(String.Format(My.Settings.CasasDecimais, vICMSSTRet20))
                                }
                            }
                        }

                Else
                    '#################################################################
                    'Bloco dica ICMS SN
                    DiretorioPublico.ItensDetNFe.imposto = New Global.RM.MontarXml.imposto With {
                                .vTotTrib = vTotTrib20,
                                .ICMS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS With {
                                    .ICMS20 = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS20 With {
                                        .CST = "20",
                                        .orig = "0",
                                        .modBC = "3",
                                        .pICMS = CDec(String.Format(My.Settings.CasasDecimais, pICMS20)),
                                        .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBC20)),
                                        .vICMS = CDec(String.Format(My.Settings.CasasDecimais, vICMS20))
                                    }
                                },
                                .PIS = New Global.RM.MontarXml.PIS With {
                                    .PISAliq = New Global.RM.MontarXml.PISAliq With {
                                        .CST = "01",
                                        .pPIS = CDec(String.Format(My.Settings.CasasDecimais, pPIS20)),
                                        .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBC_PIS20)),
                                        .vPIS = CDec(String.Format(My.Settings.CasasDecimais, vPIS20))
                                    }
                                },
                                .COFINS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINS With {
                                    .COFINSAliq = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINSAliq With {
                                        .CST = "01",
                                        .pCOFINS = CDec(String.Format(My.Settings.CasasDecimais, pST20)),
                                        .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBCSTRet20)),
                                        .vCOFINS = CDec(String.Format(My.Settings.CasasDecimais, vICMSSTRet20))
                                    }
                                },
                                .ICMSUFDest = New Global.RM.MontarXml.ICMSUFDest With {
                                    .vBCFCPUFDest = CDec(String.Format(My.Settings.CasasDecimais, "0")),
                                    .pFCPUFDest = CDec(String.Format(My.Settings.CasasDecimais, "2,00")),
                                    .pICMSUFDest = String.Format(My.Settings.CasasDecimais, "18.00"),
                                    .pICMSInter = String.Format(My.Settings.CasasDecimais, "12.00"),
                                    .pICMSInterPart = CDec(String.Format(My.Settings.CasasDecimais, "100,00")),
                                    .vICMSUFDest = String.Format(My.Settings.CasasDecimais, "0"),
                                    .vICMSUFRemet = String.Format(My.Settings.CasasDecimais, "0")
                                }
                            }
                    '########################################################


                End If
            End If

            'CST 90'
            If My.Settings.PadraoCSTOutros = True Then
                ' Code 90 with PadraoCSTOutros on mirrors the fixed 900 layout, but in an ICMS90
                ' group with CST "90" and origin fixed at "0" instead of cell 31.
                If Me.Itens_NFeDataGridView.Rows.Item(i).Cells(33).Value.ToString.ToDecimal = "90" Then
                    Dim vTotTrib90 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(81).Value.ToString.ToDecimal
                    Dim vBC90 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(36).Value.ToString.ToDecimal
                    Dim pICMS90 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(37).Value.ToString.ToDecimal
                    Dim vICMS90 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(38).Value.ToString.ToDecimal
                    Dim vBCST90 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(42).Value.ToString.ToDecimal
                    Dim pICMSST90 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(43).Value.ToString.ToDecimal
                    Dim vICMSST90 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(44).Value.ToString.ToDecimal
                    Dim vBC_IPI90 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(51).Value.ToString.ToDecimal
                    Dim pIPI90 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(52).Value.ToString.ToDecimal
                    Dim vIPI90 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(53).Value.ToString.ToDecimal
                    Dim vBC_PIS90 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(56).Value.ToString.ToDecimal
                    Dim pPIS90 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(57).Value.ToString.ToDecimal
                    Dim vPIS90 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(58).Value.ToString.ToDecimal
                    Dim vBCSTRet90 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(67).Value.ToString.ToDecimal
                    Dim pST90 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(68).Value.ToString.ToDecimal
                    Dim vICMSSTRet90 As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(69).Value.ToString.ToDecimal
                    DiretorioPublico.ItensDetNFe.imposto = New Global.RM.MontarXml.imposto With {
                            .vTotTrib = vTotTrib90,
                            .ICMS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS With {
                                .ICMS90 = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS90 With {
                                    .CST = "90",
                                    .orig = "0"
                                }
                            },
                            .IPI = New Global.RM.MontarXml.IPI With {
                                .cEnq = "999",
                                .cSelo = "0",
                                .qSelo = "0",
                                .IPITrib = New Global.RM.MontarXml.IPITrib With {
                                    .CST = "99",
                                    .vBC = CDec(String.Format(My.Settings.CasasDecimais, "0")),
                                    .pIPI = "0",
                                    .vIPI = CDec(String.Format(My.Settings.CasasDecimais, "0"))
                                }
                            },
                            .PIS = New Global.RM.MontarXml.PIS With {
                                .PISOutr = New Global.RM.MontarXml.PISOutr With {
                                    .CST = "49",
                                    .pPIS = "0",
                                    .vBC = CDec(String.Format(My.Settings.CasasDecimais, "0")),
                                    .vPIS = CDec(String.Format(My.Settings.CasasDecimais, "0"))
                                }
                            },
                            .COFINS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINS With {
                                .COFINSOutr = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINSOutr With {
                                    .CST = "49",
                                    .pCOFINS = "0",
                                    .vBC = "0"
                                }
                            }
                        }

                End If
            End If


            '# Bloco Gereneco Coneção ICMS Retido
            If My.Settings.PadraoCSTOutros = False Then
                ' Code 90 with the setting off and CheckBoxNT ticked matches the NT path for 900
                ' field by field. The differences are that the group is ICMS90 and the origin is
                ' always "0"; the IPI, PIS and COFINS CSTs again come from the three form text
                ' boxes.
                If CheckBoxNT.Checked = True Then
                    If Me.Itens_NFeDataGridView.Rows.Item(i).Cells(33).Value.ToString.ToDecimal = "90" Then
                        Dim vTotTribCstNt As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(81).Value.ToString.ToDecimal
                        Dim vBCNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(36).Value.ToString.ToDecimal
                        Dim pICMSNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(37).Value.ToString.ToDecimal
                        Dim vICMSNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(38).Value.ToString.ToDecimal
                        Dim vBCSTNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(42).Value.ToString.ToDecimal
                        Dim pICMSSTNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(43).Value.ToString.ToDecimal
                        Dim vICMSSTNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(44).Value.ToString.ToDecimal
                        Dim vBC_IPINT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(51).Value.ToString.ToDecimal
                        Dim pIPINT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(52).Value.ToString.ToDecimal
                        Dim vIPINT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(53).Value.ToString.ToDecimal
                        Dim vBC_PISNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(56).Value.ToString.ToDecimal
                        Dim pPISNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(57).Value.ToString.ToDecimal
                        Dim vPISNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(58).Value.ToString.ToDecimal
                        Dim vBCSTRetNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(67).Value.ToString.ToDecimal
                        Dim pSTNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(68).Value.ToString.ToDecimal
                        Dim vICMSSTRetNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(69).Value.ToString.ToDecimal
                        DiretorioPublico.ItensDetNFe.imposto = New Global.RM.MontarXml.imposto With {
                            .vTotTrib = vTotTribCstNt,
                            .ICMS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS With {
                                .ICMS90 = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS90 With {
                                    .CST = "90",
                                    .orig = "0",
                                    .modBC = "0",
                                    .pICMS = CDec(String.Format(My.Settings.CasasDecimais, pICMSNT)),
                                    .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBCNT)),
                                    .vICMS = CDec(String.Format(My.Settings.CasasDecimais, vICMSNT)),
                                    .modBCST = "0",
                                    .vBCST = CDec(String.Format(My.Settings.CasasDecimais, vBCSTNT)),
                                    .pICMSST = CDec(String.Format(My.Settings.CasasDecimais, pICMSSTNT)),
                                    .vICMSST = CDec(String.Format(My.Settings.CasasDecimais, vICMSSTNT))
                                }
                            },
                            .IPI = New Global.RM.MontarXml.IPI With {
                                .cEnq = "999",
                                .cSelo = "0",
                                .qSelo = "0",
                                .IPITrib = New Global.RM.MontarXml.IPITrib With {
                                    .CST = CSTIPIImpItensNFeTextBox.Text,
                                    .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBC_IPINT)),
                                    .pIPI = CDec(String.Format(My.Settings.CasasDecimais, pIPINT)),
                                    .vIPI = CDec(String.Format(My.Settings.CasasDecimais, vIPINT))
                                }
                            },
                            .PIS = New Global.RM.MontarXml.PIS With {
                                .PISNT = New Global.RM.MontarXml.PISNT With {
                                    .CST = CSTPISImpItensNFeTextBox.Text
                                }
                            },
                            .COFINS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINS With {
                                .COFINSNT = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINSNT With {
                                    .CST = CSTCofinsImpItensNFeTextBox.Text
                                }
                            }
                        }

                    End If
                End If
            End If
            '# Fim da geração do icms Retido
            If My.Settings.PadraoCSTOutros = False Then
                ' This mirrors the third 900 path for code 90: modBC "3", with PIS/COFINS CST 01
                ' taken from cells 57, 56, 58 and 67, 68, 69. With CheckBoxICmsRetido ticked, a
                ' code 90 item gets no imposto unless PadraoCSTOutros or CheckBoxNT is set.
                If CheckBoxNT.Checked = False Then
                    If CheckBoxICmsRetido.Checked = False Then
                        If Me.Itens_NFeDataGridView.Rows.Item(i).Cells(33).Value.ToString.ToDecimal = "90" Then
                            Dim vTotTribCstNtSn As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(81).Value.ToString.ToDecimal
                            Dim vBCNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(36).Value.ToString.ToDecimal
                            Dim pICMSNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(37).Value.ToString.ToDecimal
                            Dim vICMSNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(38).Value.ToString.ToDecimal
                            Dim vBCSTNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(42).Value.ToString.ToDecimal
                            Dim pICMSSTNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(43).Value.ToString.ToDecimal
                            Dim vICMSSTNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(44).Value.ToString.ToDecimal
                            Dim vBC_IPINT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(51).Value.ToString.ToDecimal
                            Dim pIPINT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(52).Value.ToString.ToDecimal
                            Dim vIPINT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(53).Value.ToString.ToDecimal
                            Dim vBC_PISNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(56).Value.ToString.ToDecimal
                            Dim pPISNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(57).Value.ToString.ToDecimal
                            Dim vPISNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(58).Value.ToString.ToDecimal
                            Dim vBCSTRetNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(67).Value.ToString.ToDecimal
                            Dim pSTNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(68).Value.ToString.ToDecimal
                            Dim vICMSSTRetNT As Double = Me.Itens_NFeDataGridView.Rows.Item(i).Cells(69).Value.ToString.ToDecimal
                            DiretorioPublico.ItensDetNFe.imposto = New Global.RM.MontarXml.imposto With {
                            .vTotTrib = vTotTribCstNtSn,
                            .ICMS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS With {
                                .ICMS90 = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.ICMS90 With {
                                    .CST = "90",
                                    .orig = "0",
                                    .modBC = "3",
                                    .pICMS = CDec(String.Format(My.Settings.CasasDecimais, pICMSNT)),
                                    .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBCNT)),
                                    .vICMS = CDec(String.Format(My.Settings.CasasDecimais, vICMSNT)),
                                    .modBCST = "0",
                                    .vBCST = CDec(String.Format(My.Settings.CasasDecimais, vBCSTNT)),
                                    .pICMSST = CDec(String.Format(My.Settings.CasasDecimais, pICMSSTNT)),
                                    .vICMSST = CDec(String.Format(My.Settings.CasasDecimais, vICMSSTNT))
                                }
                            },
                            .IPI = New Global.RM.MontarXml.IPI With {
                                .cEnq = "999",
                                .cSelo = "0",
                                .qSelo = "0",
                                .IPITrib = New Global.RM.MontarXml.IPITrib With {
                                    .CST = CSTIPIImpItensNFeTextBox.Text,
                                    .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBC_IPINT)),
                                    .pIPI = CDec(String.Format(My.Settings.CasasDecimais, pIPINT)),
                                    .vIPI = CDec(String.Format(My.Settings.CasasDecimais, vIPINT))
                                }
                            },
                            .PIS = New Global.RM.MontarXml.PIS With {
                                .PISAliq = New Global.RM.MontarXml.PISAliq With {
                                    .CST = "01",
                                    .pPIS = CDec(String.Format(My.Settings.CasasDecimais, pPISNT)),
                                    .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBC_PISNT)),
                                    .vPIS = CDec(String.Format(My.Settings.CasasDecimais, vPISNT))
                                }
                            },
                            .COFINS = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINS With {
                                .COFINSAliq = New Global.NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.COFINSAliq With {
                                    .CST = "01",
                                    .vBC = CDec(String.Format(My.Settings.CasasDecimais, vBCSTRetNT)),
                                    .pCOFINS = CDec(String.Format(My.Settings.CasasDecimais, pSTNT)),
                                    .vCOFINS = CDec(String.Format(My.Settings.CasasDecimais, vICMSSTRetNT))
                                }
                            }
                        }
                        End If
                    End If
                End If
            End If
            '# Fim da geração do icms Retido

            DiretorioPublico.ListItensNFe.Add(DiretorioPublico.ItensDetNFe)
        Next

        ' The item loop is finished at this point, and the header totals are read next.
        frmProc.listBoxMsg.Items.Add("Verificando Formato Xml")
        frmProc.Refresh()
        'definindo totais da nota!!!
        totBC = VBaseCalcNFeCabTextBox.Text
        ' Each header box is converted implicitly to Double in the current culture, so an empty or
        ' non-numeric box throws InvalidCastException before GravarNFe runs. The values are taken
        ' exactly as the header shows them; nothing here recomputes them from the item rows.
        totICMS = VICMSNFeCabTextBox.Text
        totBCST = VBCSTNFeCabTextBox.Text
        totST = VSubsTribNFeCabTextBox.Text
        totProd = VProdutosNFeCabTextBox.Text
        totFrete = VFreteNFeCabTextBox.Text
        totSeg = VSeguroNFeCabTextBox.Text
        totDesc = VDescontoNFeCabTextBox.Text
        totII = VIINFeCabTextBox.Text
        totIPI = VIPINFeCabTextBox.Text
        totPIS = VPISNFeCabTextBox.Text
        totCOFINS = VConfinsNFeCabTextBox.Text
        totOutro = VOutroNFeCabTextBox.Text
        totNF = VNotaFiscalNFeCabTextBox.Text
        totTrib = VTotalTributosNFeCabTextBox.Text
        ' GravarNFe runs after the items are built and the totals read, but before ICMSTot,
        ' transport, billing and payment are filled and before the XML is generated. Moving it
        ' changes which of these parts are already set when it executes.
        GravarNFe()

        ' A new ICMSTot is created on each call. Each total becomes the CasasDecimais-formatted
        ' text of the Double read from the header, and implicit conversion turns that text into
        ' the property's type.
        DiretorioPublico.TotaisNFe.ICMSTot = New Global.RM.MontarXml.ICMSTot()
        DiretorioPublico.TotaisNFe.ICMSTot.vBC = String.Format(My.Settings.CasasDecimais, totBC)
        DiretorioPublico.TotaisNFe.ICMSTot.vICMS = String.Format(My.Settings.CasasDecimais, totICMS)
        ' vICMSDeson and vIPI are always sent as zero, whatever the items contain.
        DiretorioPublico.TotaisNFe.ICMSTot.vICMSDeson = New Decimal?(String.Format(My.Settings.CasasDecimais, 0))
        DiretorioPublico.TotaisNFe.ICMSTot.vBCST = String.Format(My.Settings.CasasDecimais, totBCST)
        DiretorioPublico.TotaisNFe.ICMSTot.vST = String.Format(My.Settings.CasasDecimais, totST)

        ' vFCPST is fixed at zero, as is vICMSDeson.
        DiretorioPublico.TotaisNFe.ICMSTot.vFCPST = String.Format(My.Settings.CasasDecimais, 0)

        DiretorioPublico.TotaisNFe.ICMSTot.vProd = String.Format(My.Settings.CasasDecimais, totProd)
        DiretorioPublico.TotaisNFe.ICMSTot.vFrete = String.Format(My.Settings.CasasDecimais, totFrete)
        DiretorioPublico.TotaisNFe.ICMSTot.vSeg = String.Format(My.Settings.CasasDecimais, totSeg)
        DiretorioPublico.TotaisNFe.ICMSTot.vDesc = String.Format(My.Settings.CasasDecimais, totDesc)
        DiretorioPublico.TotaisNFe.ICMSTot.vII = String.Format(My.Settings.CasasDecimais, totII)
        ' vIPI is the header IPI box value, formatted like the totals around it.
        DiretorioPublico.TotaisNFe.ICMSTot.vIPI = String.Format(My.Settings.CasasDecimais, totIPI)
        DiretorioPublico.TotaisNFe.ICMSTot.vPIS = String.Format(My.Settings.CasasDecimais, totPIS)
        DiretorioPublico.TotaisNFe.ICMSTot.vCOFINS = String.Format(My.Settings.CasasDecimais, totCOFINS)
        DiretorioPublico.TotaisNFe.ICMSTot.vOutro = String.Format(My.Settings.CasasDecimais, totOutro)
        DiretorioPublico.TotaisNFe.ICMSTot.vNF = String.Format(My.Settings.CasasDecimais, totNF)
        DiretorioPublico.TotaisNFe.ICMSTot.vTotTrib = String.Format(My.Settings.CasasDecimais, totTrib)
        ' Only the exact text "9 - Sem Frete." yields "9", and it also skips all carrier, vehicle
        ' and volume data. Any other selection writes its zero-based index as the freight mode, so
        ' the first entry gives 0.
        If Me.ModFreteTranspNFeCabComboBox.Text = "9 - Sem Frete." Then
            DiretorioPublico.TranspNFe.modFrete = "9"
        Else
            DiretorioPublico.TranspNFe.modFrete = Me.ModFreteTranspNFeCabComboBox.SelectedIndex
            ' Empty transport boxes get placeholders written into the controls themselves, so the
            ' defaults remain visible on the form afterwards. The IE box works the other way: "--"
            ' becomes empty, so it is later sent as Nothing. The "0" placed in the two weight
            ' boxes keeps the later CDec calls from failing on empty text.
            If EnderecoTransportaNFeCabTextBox.Text = "" Then EnderecoTransportaNFeCabTextBox.Text = "--"
            If QVolumesVolNFeCabTextBox.Text = "" Then QVolumesVolNFeCabTextBox.Text = "0"
            If NVolumesVolNFeCabTextBox.Text = "" Then NVolumesVolNFeCabTextBox.Text = "0"
            If TextBox1PesoTrans.Text = "" Then TextBox1PesoTrans.Text = "0"
            If TextBox2LiquidoTrans.Text = "" Then TextBox2LiquidoTrans.Text = "0"
            If InscEstadualTransportaNFeCabTextBox.Text = "--" Then InscEstadualTransportaNFeCabTextBox.Text = ""
            If MarcaVolNFeCabTextBox.Text = "" Then MarcaVolNFeCabTextBox.Text = "--"
            If EspecieVolNFeCabComboBox.Text = "" Then EspecieVolNFeCabComboBox.Text = "--"

            ' The three choices are separate Ifs, so the last one ticked wins: the null-carrier
            ' radio overrides both checkboxes, and CPF overrides CNPJ. With none ticked,
            ' transporta keeps whatever DiretorioPublico already held. The CPF variant reads the
            ' same CnpjTransportaNFeCabTextBox, and an empty IE is sent as Nothing.
            If CheckBoxCnpj.Checked = True Then DiretorioPublico.TranspNFe.transporta = New Global.NFeLib.transporta With {.CNPJ = CnpjTransportaNFeCabTextBox.Text, .CPF = Nothing, .xNome = NomeTransportaNFeCabTextBox.Text, .IE = If(InscEstadualTransportaNFeCabTextBox.Text = "", Nothing, InscEstadualTransportaNFeCabTextBox.Text), .xEnder = EnderecoTransportaNFeCabTextBox.Text, .xMun = MunicipioTransportaNFeCabTextBox.Text, .UF = UFTransportaNFeCabComboBox.Text}
            If CheckBoxCPF.Checked = True Then DiretorioPublico.TranspNFe.transporta = New Global.NFeLib.transporta With {.CNPJ = Nothing, .CPF = CnpjTransportaNFeCabTextBox.Text, .xNome = NomeTransportaNFeCabTextBox.Text, .IE = If(InscEstadualTransportaNFeCabTextBox.Text = "", Nothing, InscEstadualTransportaNFeCabTextBox.Text), .xEnder = EnderecoTransportaNFeCabTextBox.Text, .xMun = MunicipioTransportaNFeCabTextBox.Text, .UF = UFTransportaNFeCabComboBox.Text}
            If RadioButtonCPFTransNulo.Checked = True Then DiretorioPublico.TranspNFe.transporta = New Global.NFeLib.transporta With {.CNPJ = Nothing, .CPF = Nothing, .xNome = Nothing, .IE = Nothing, .xEnder = Nothing, .xMun = Nothing, .UF = Nothing}
            ' Vehicle data is built only when a vehicle UF is chosen. In that case an empty plate
            ' or RNTC is sent as Nothing.
            If UFVeicNFeCabComboBox.Text = "" Then
            Else
                DiretorioPublico.TranspNFe.veicTransp = New Global.NFeLib.veicTransp With {.placa = If(PlacaVeicNFeCabTextBox.Text = "", Nothing, PlacaVeicNFeCabTextBox.Text), .UF = If(UFVeicNFeCabComboBox.Text = "", Nothing, UFVeicNFeCabComboBox.Text), .RNTC = If(RNTCVeicNFeCabTextBox.Text = "", Nothing, RNTCVeicNFeCabTextBox.Text)}
            End If
            ' The volume uses the defaulted box texts, so blank quantity and numbering are sent as
            ' "0" and blank species and brand as "--". Gross and net weight are parsed with CDec
            ' in the current culture.
            DiretorioPublico.TranspNFe.vol = New Global.NFeLib.vol() With {.qVol = QVolumesVolNFeCabTextBox.Text, .esp = EspecieVolNFeCabComboBox.Text, .marca = MarcaVolNFeCabTextBox.Text, .nVol = NVolumesVolNFeCabTextBox.Text, .pesoB = CDec(TextBox1PesoTrans.Text), .pesoL = CDec(TextBox2LiquidoTrans.Text)}
        End If


        Dim oV As Double
        Dim vL As Double
        Dim oVV As String
        Dim vLL As String

        ' Billing is filled only when an invoice number is present. RadioButtonDou and
        ' RadioButtonDec choose between two conversion routes for the same boxes. With neither
        ' ticked, FaturaNFe is left as it was. vDesc is zero on both routes.
        If NFaturaFatTextBox.Text = "" Then
        Else
            If RadioButtonDou.Checked Then
                ' This route converts the box text implicitly to Double in the current culture,
                ' then to Decimal through ToDecimal before formatting with CasasDecimais.
                oV = VOrigemFatTextBox.Text
                vL = VLiquidoFatTextBox.Text
                ' CStr(Convert.ToInt32(...)) drops leading zeros, so "0042" becomes "42".
                ' Non-integer text throws FormatException.
                DiretorioPublico.FaturaNFe.nFat = CStr(Convert.ToInt32(NFaturaFatTextBox.Text))
                DiretorioPublico.FaturaNFe.vOrig = String.Format(My.Settings.CasasDecimais, oV.ToDecimal())
                DiretorioPublico.FaturaNFe.vDesc = 0
                DiretorioPublico.FaturaNFe.vLiq = String.Format(My.Settings.CasasDecimais, vL.ToDecimal())

            End If
            If RadioButtonDec.Checked Then
                ' This route keeps the text as a String, converts it with ToDecimal, formats it
                ' with CasasDecimais and parses the result back with CDec.
                oVV = VOrigemFatTextBox.Text
                vLL = VLiquidoFatTextBox.Text
                DiretorioPublico.FaturaNFe.nFat = Convert.ToInt32(NFaturaFatTextBox.Text)
                DiretorioPublico.FaturaNFe.vOrig = CDec(String.Format(My.Settings.CasasDecimais, oVV.ToDecimal()))
                DiretorioPublico.FaturaNFe.vDesc = 0
                DiretorioPublico.FaturaNFe.vLiq = CDec(String.Format(My.Settings.CasasDecimais, vLL.ToDecimal()))


            End If
        End If
        ' Each installment grid row yields one dup: cell 0 is the number, cell 1 the due date,
        ' cell 2 the value. The value is read implicitly into Double, formatted with CasasDecimais
        ' and parsed back with CDec. A new dup is created per row, so the ListDup entries are
        ' distinct objects.
        For Each row As DataGridViewRow In Duplicatas_NFeDataGridView.Rows
            DiretorioPublico.dupNFe = New dup()

            Dim ValorPar As Double = row.Cells(2).Value
            DiretorioPublico.dupNFe.nDup = row.Cells(0).Value
            DiretorioPublico.dupNFe.dVenc = row.Cells(1).Value
            DiretorioPublico.dupNFe.vDup = CDec(String.Format(My.Settings.CasasDecimais, ValorPar))

            DiretorioPublico.ListDup.Add(DiretorioPublico.dupNFe)

        Next

        ' Exactly one payment entry is built per invoice, and it always holds a single DetPag.
        DiretorioPublico.PagNFe = New Global.RM.MontarXml.pag() With {
                .detPag = New Global.RM.MontarXml.DetPag
            }
        ' The payment amount is read again from the invoice total text box, separately from the
        ' totNF value used in ICMSTot.
        Dim ValorPag As Double = VNotaFiscalNFeCabTextBox.Text

        ' finNFe was set from the purpose combo's index plus one, so the third and fourth entries
        ' give 3 and 4. Those send payment type "90" with no amount or change. Every other purpose
        ' sends type "01", the invoice total as vPag and change "0".
        If DiretorioPublico.IdeNFe.finNFe = 3 Or DiretorioPublico.IdeNFe.finNFe = 4 Then
            DiretorioPublico.PagNFe.detPag.tPag = "90"
        Else
            DiretorioPublico.PagNFe.detPag.tPag = "01"
            ' The amount is read again from the invoice total box, and FormatNumber applies the
            ' machine's regional settings for separators and decimals. vPag's text therefore
            ' follows the locale rather than the CasasDecimais setting used elsewhere.
            DiretorioPublico.PagNFe.detPag.vPag = FormatNumber(ValorPag)
            DiretorioPublico.PagNFe.vTroco = "0"
        End If
        DiretorioPublico.ListPag.Add(DiretorioPublico.PagNFe)

        ' infCpl always starts with ":", so an empty complementary box still sends ":". infAdFisco
        ' is sent as typed.
        DiretorioPublico.InfoAdicional.infCpl = ":" & InfComplementarNFeCabRichTextBox.Text
        DiretorioPublico.InfoAdicional.infAdFisco = InfAdicionalFiscalRichTextBox.Text
        frmProc.listBoxMsg.Items.Add("Localizando Certificado....")

        frmProc.Refresh()
        frmProc.ProgressBar1.Value = 35

        frmProc.Label1.Text = frmProc.ProgressBar1.Value & "%"
        frmProc.Refresh()

        ' The XML version comes from settings. Every part built above, plus vAno, is passed to
        ' NFeXml.GerarNFe in this single call, which is where the shared objects are first
        ' combined into one document.
        DiretorioPublico.VersaoXMl = My.Settings.VersaoXMLSefa
        DiretorioPublico.NFe4 = Global.RM.MontarXml.NFeXml.GerarNFe(DiretorioPublico.VersaoXMl, DiretorioPublico.IdeNFe, DiretorioPublico.RefenciaNFe, DiretorioPublico.EmitenteNFe, DiretorioPublico.DestinatarioNFe, DiretorioPublico.ListItensNFe, DiretorioPublico.FaturaNFe, DiretorioPublico.ListDup, DiretorioPublico.TotaisNFe, DiretorioPublico.TranspNFe, DiretorioPublico.ListPag, DiretorioPublico.InfoAdicional, vAno)

        ' The generated Id is shown in IdNFeCabTextBox. That box text then names every saved file
        ' and per-invoice folder that follows.
        IdNFeCabTextBox.Text = DiretorioPublico.NFe4.infNFe.Id

        ' Serialization happens once, and the same XmlDoc is both saved unsigned and passed to the
        ' signer.
        DiretorioPublico.XmlDoc = Global.NFeLib.NFE.Utils.FunctionNFe.Serializar(DiretorioPublico.NFe4, Nothing)

        '' Salvar o XML na Pasta Padrão antes de assinar
        Global.NFeLib.NFE.Utils.FunctionNFe.SalvarXml(DiretorioPublico.XmlDoc, CnpjEmitenteTextBox.Text & "\Xml" & "\1 - Gerados", IdNFeCabTextBox.Text & ".Xml")
        ' Two unsigned copies are saved: "<Id>.Xml" in "1 - Gerados" under the emitter CNPJ text,
        ' and "Line.xml" in a subfolder named after the Id. The validated stage repeats this
        ' two-file pattern with "LineAss.xml".
        Global.NFeLib.NFE.Utils.FunctionNFe.SalvarXml(DiretorioPublico.XmlDoc, CnpjEmitenteTextBox.Text & "\Xml" & "\1 - Gerados" & "\" & IdNFeCabTextBox.Text, "Line.xml")

        '' Criar o Arquivo XML para Assinar'
        frmProc.ProgressBar1.Value = 45

        ' The certificate is chosen by the identifier in IdCertEmitenteTextBox, and it must be
        ' selected before the signing call that uses it.
        DiretorioPublico.CertificadoDig = CertificadoDigital.SelecionarCertificado(IdCertEmitenteTextBox.Text)

        ' Signing targets the element named "infNFe". The signed document is saved to "2 - Gerados
        ' e Assinados" before validation runs.
        DiretorioPublico.XmlDocAssinado = CertificadoDigital.Assinar(DiretorioPublico.XmlDoc, "infNFe", DiretorioPublico.CertificadoDig)
        Global.NFeLib.NFE.Utils.FunctionNFe.SalvarXml(DiretorioPublico.XmlDocAssinado, CnpjEmitenteTextBox.Text & "\Xml" & "\2 - Gerados e Assinados", IdNFeCabTextBox.Text & ".Xml")
        frmProc.ProgressBar1.Value = 55
        frmProc.Label1.Text = frmProc.ProgressBar1.Value & "%"
        frmProc.Refresh()
        ' Validation runs on the signed document against the schema at pathXsdV_40. The result is
        ' a message text, and a length of zero means success.
        DiretorioPublico.ResultadoValidacao = ValidaXML.Validar(DiretorioPublico.XmlDocAssinado, pathXsdV_40)

        ' On failure the progress window is closed, the validation text is shown in a message box,
        ' and the method returns without saving to folder 3 or sending. Files in folders 1 and 2
        ' remain, and everything written to DiretorioPublico stays as it is.
        If DiretorioPublico.ResultadoValidacao.Length <> 0 Then
            frmProc.listBoxMsg.Items.Add("Erro na Validação da Nota!!!")
            frmProc.listBoxMsg.Items.Add("Resultado: " & DiretorioPublico.ResultadoValidacao)
            frmProc.btnSair.Enabled = True
            frmProc.Close()
            MessageBox.Show(DiretorioPublico.ResultadoValidacao, " Erro na validação!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        Else

            ' On success the progress bar moves to 65, and the signed document is stored as
            ' XmlDocAssinadoValidado and saved as "<Id>.Xml" and "LineAss.xml" under "3 - Gerados
            ' Assinados e Validados".
            frmProc.listBoxMsg.Items.Add("NFe 4.2 2023 Gerada Assinada e Válidada com Sucesso!!!")
            frmProc.listBoxMsg.Items.Add("---------------------------------------------------------------------------------------------------------------")
            Me.Refresh()
            frmProc.ProgressBar1.Value = 65
            frmProc.Label1.Text = frmProc.ProgressBar1.Value & "%"
            frmProc.Refresh()
            DiretorioPublico.XmlDocAssinadoValidado = DiretorioPublico.XmlDocAssinado
            Global.NFeLib.NFE.Utils.FunctionNFe.SalvarXml(DiretorioPublico.XmlDocAssinadoValidado, CnpjEmitenteTextBox.Text & "\Xml" & "\3 - Gerados Assinados e Validados", IdNFeCabTextBox.Text & ".Xml")
            Global.NFeLib.NFE.Utils.FunctionNFe.SalvarXml(DiretorioPublico.XmlDocAssinadoValidado, CnpjEmitenteTextBox.Text & "\Xml" & "\3 - Gerados Assinados e Validados" & "\" & IdNFeCabTextBox.Text, "LineAss.xml")

            frmProc.ProgressBar1.Value = 75
            frmProc.listBoxMsg.Items.Add("Localizando XML para conferência de Valores!!!")
            frmProc.Label1.Text = frmProc.ProgressBar1.Value & "%"
            frmProc.Refresh()
            ' The progress window is closed at 75%, before the send begins.
            frmProc.Close()

            ' EnviaLoteNFeTLS30 receives this form itself, and it is reached only after validation
            ' passes and all three save stages have run. Anything it reads from the invoice must
            ' already be in DiretorioPublico or on the form at this point.
            AutorizacaoNFe.EnviaLoteNFeTLS30(Me)

        End If

    End Sub
#End Region


End Class
