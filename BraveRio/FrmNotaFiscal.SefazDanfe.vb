' These members of the invoice form drive the NF-e workflow straight from its bound fields. They
' build and send the invoice through helper routines called in a fixed order. They turn the
' authorized XML into a PDF through a web service, total the item grid into header fields, and
' call SEFAZ through NFeLib to void numbers, send correction letters and query status. SEFAZ
' answers are written into DadosNFeDataSet rows, saved through table adapters, and the returned
' XML is filed under a folder per emitter CNPJ and month ("Mês MM-yyyy"). Most handlers act on the
' current row of Cabecalho_NFeBindingSource, so that row must be the invoice meant.
Imports System.Net
Imports System.IO
Imports System.Data.SqlClient
Imports System.Text
Imports System.Xml
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports ConsultaCNPJ
Imports RM.Diretorio.Pub
Imports RM.MontarXml
Imports RM.Autorizacao


Partial Public Class FrmNotaFiscal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Steps run in this order: memory cleanup, tax refresh through the menu item, destination
    ''' indicators, municipality check, tax sums and item formatting. GerarEnviarNFe40 is always
    ''' last, so every earlier step has finished before the send starts.
    ''' </summary>
    Private Sub BtnGerarEnviarNFe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGerarEnviarNFe.Click

        DiretorioPublico.LimparMemoria()

        'limpar memoria antes dos processos
        '...............................................................................
        AtualizaImpostosToolStripMenuItem.PerformClick()

        MessageBox.Show("Certificado Selecionado,   " & TituloCertNFeEmitComboBox.Text, "Mensagem Certificado!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' A filled state registration marks the destination as an ICMS contributor and not a final
        ' consumer. With an empty one, only the final-consumer combo is set to "Sim", and the IE
        ' indicator box keeps whatever it held before.
        If InscricaoEstadualCadDestTextBox.Text <> "" Then
            IndInscEstadualDestNFeCabTextBox.Text = "1=Contribuinte ICMS (informar a IE do destinatário);"
            IndConsFinalNFeCabComboBox.Text = "0 - Não;"
        Else
            IndConsFinalNFeCabComboBox.Text = "1 - Sim;"
        End If
        ' TabPage5 is shown first and TabPage4 last, so TabPage4 is the page left in front.
        TabControl1.SelectedTab = TabPage5
        TabControl1.SelectedTab = TabPage4
        '...............................................................................
        VerificaCodigosMunicipios()

        SomarTributosGrid()

        Formatnumimpostositens()

        GerarEnviarNFe40()


    End Sub

    ''' <summary>
    ''' Copies readStream into writeStream in 256-byte chunks until Read returns 0. Only the
    ''' bytesRead count from each read is written, so a short last chunk is not padded. Both streams
    ''' are closed here, so callers must not use either one afterwards.
    ''' </summary>
    Private Sub ReadWriteStream(ByVal readStream As Stream, ByVal writeStream As Stream)
        Dim Length As Integer = 256
        Dim buffer As [Byte]() = New [Byte](Length - 1) {}
        Dim bytesRead As Integer = readStream.Read(buffer, 0, Length)
        ' Write the required bytes.
        'Ler stream e gravar 
        While bytesRead > 0
            writeStream.Write(buffer, 0, bytesRead)
            bytesRead = readStream.Read(buffer, 0, Length)
        End While
        readStream.Close()
        writeStream.Close()
    End Sub
    'pegando lendo e lendo xml e extraindo para string
    Private Function GetXml() As String

        ' The file is read from <CNPJ>\Xml\5 - Autorizadas\Mês MM-yyyy\<Id>.Xml, relative to the
        ' working directory, with MM-yyyy taken from today's date rather than the invoice's date.
        ' On any exception the message is shown and the function returns Nothing.
        Try
            Dim Mes As String = Date.Now.ToString("MM")
            Dim Ano As String = Date.Now.ToString("yyyy")
            Dim Environments As String = Mes & "-" & Ano
            'definir
            Dim diretorios As String = CnpjEmitenteTextBox.Text & "\Xml\5 - Autorizadas\" & "Mês " & Environments
            Dim reader As StreamReader = New StreamReader(diretorios & "\" & IdNFeCabTextBox.Text & ".Xml", System.Text.Encoding.GetEncoding("UTF-8"))
            Return reader.ReadToEnd()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Mensagem criar Pdf!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function
    'enviando para webdanfe transformar para PDF

    Public Sub TransformaXmlToPdfNaWebDanfe()
        ' The authorized XML is sent as the form field arquivoXml to the URL in the UrlWebDanfe
        ' setting. On HTTP 200 the response body is saved as <CNPJ>\Pdf\<Id>.Pdf under the working
        ' directory, and the DANFE print handler is then called. A wait form is shown while this
        ' runs.
        Dim cnpj As String = CnpjEmitenteTextBox.Text
        Dim FilePdf As String = System.IO.Directory.GetCurrentDirectory() & "\" & cnpj & "\"

        Dim wait As New WaitForm
        wait.WaitStart()

        Dim request As HttpWebRequest = HttpWebRequest.Create(My.Settings.UrlWebDanfe)
        Dim xml = GetXml()
        ' URL-encoding keeps characters such as & and = inside the XML from splitting the form
        ' body into extra fields.
        Dim data As String = "arquivoXml=" & WebUtility.UrlEncode(xml)
        ' Create a new encoding.
        Dim myEncoding As Encoding = Encoding.UTF8
        Dim sourceBytes As [Byte]() = myEncoding.GetBytes(data)
        ' Configure the web request.
        request.Method = "POST"
        request.ContentType = "application/x-www-form-urlencoded"
        ' ContentLength must match the bytes written next. That is the length of the UTF-8 byte
        ' array, which can exceed the character count when the data holds accented letters.
        request.ContentLength = sourceBytes.Length
        Dim requestStream As Stream = request.GetRequestStream()
        ' Write the stream. 
        requestStream.Write(sourceBytes, 0, sourceBytes.Length)
        requestStream.Close()
        ' Get the browser response.
        Dim response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)

        ' The PDF is written only for a 200 status. HttpWebRequest raises a WebException from
        ' GetResponse for error statuses.
        If response.StatusCode = HttpStatusCode.OK Then
            Console.WriteLine("Resposta do Servidor: " + response.StatusCode.ToString())
            ' Only the reader's BaseStream is used below, so the PDF bytes are copied raw and the
            ' UTF-8 setting decodes nothing.
            Dim reader As StreamReader = New StreamReader(response.GetResponseStream(), System.Text.Encoding.GetEncoding("UTF-8"))
            'especificando tipo de leitura quando houver acento.
            'gravando arquivo em PDF no HD

            Directory.CreateDirectory(FilePdf & "\Pdf\")
            Dim writeStream As New System.IO.FileStream(FilePdf & "\Pdf\" & IdNFeCabTextBox.Text & ".Pdf",
                                                        IO.FileMode.Create, IO.FileAccess.Write)
            ' ReadWriteStream closes the file before returning, so the PDF is complete on disk
            ' when the print handler opens it at the same path.
            ReadWriteStream(reader.BaseStream, writeStream)
            BtnImprimirDanfe_Click(BtnImprimirDanfe, EventArgs.Empty) ' the button may sit on a tab not in front, where it takes no click
        End If
        wait.WaitStop()
        wait = Nothing
    End Sub


    ''' <summary>
    ''' With CheckBoxGeraTributo checked and the CalcularTributosTabelaNCM setting on, the item's
    ''' approximate tax becomes product value × percent / 100. For example, 200 × 18 / 100 = 36.
    ''' Each enabled setting overwrites CNT instead of adding to it. With several settings on, the
    ''' last one in the order national, imported, state, municipal decides the total and the label.
    ''' An unchecked box resets the item total to "0".
    ''' </summary>
    Private Sub CalculaTributosPeloItem()
        If CheckBoxGeraTributo.Checked = True Then

            'vamos fazer calculos assim pois usamos os percentuais do item que dso do NCm e subtituito pelo do produto:
            Dim VProdutosItens As String = VProdutosItensNFeTextBox.Text

            ' Empty percent boxes are set to "0" first, so the implicit string-to-Double
            ' conversion on the next line has a number to read.
            If NacionalFederalTextBox.Text = "" Then NacionalFederalTextBox.Text = "0"
            Dim PNacionalFederal As Double = NacionalFederalTextBox.Text
            If ImportadosFederalTextBox.Text = "" Then ImportadosFederalTextBox.Text = "0"
            Dim PImportadosFederal As Double = ImportadosFederalTextBox.Text
            If EstadualTextBox.Text = "" Then EstadualTextBox.Text = "0"
            Dim PEstadual As Double = EstadualTextBox.Text
            If MunicipalTextBox.Text = "" Then MunicipalTextBox.Text = "0"
            Dim PMunicipal As Double = MunicipalTextBox.Text

            ' Without the NCM setting or any enabled rate, CNT keeps this existing box value. The
            ' box then keeps what was typed.
            If VTotalTribItensNFeTextBox.Text = "" Then VTotalTribItensNFeTextBox.Text = "0"
            'esse é o valor que realmente foi tirado do objeto
            'e o que vai valer para as calculadora do imposto:
            Dim CNT As Double = VTotalTribItensNFeTextBox.Text

            Dim CalcularTributosNCM As Boolean = My.Settings.CalcularTributosTabelaNCM

            If CalcularTributosNCM = True Then
                If My.Settings.CalcularNacionalfederal = True Then
                    CNT = CDec(VProdutosItens) * CDec(PNacionalFederal) / 100
                    LabelImpostoNFeNCM.Text = "Imposto Nacional Federal:   " & PNacionalFederal & "          Total Tributos: " & CNT
                    VTotalTribItensNFeTextBox.Text = CNT
                End If
                If My.Settings.CalcularImportadosFederal = True Then
                    CNT = CDec(VProdutosItens) * CDec(PImportadosFederal) / 100
                    LabelImpostoNFeNCM.Text = "Imposto Importados Federal:   " & PImportadosFederal & "         Total Tributos: " & CNT
                    VTotalTribItensNFeTextBox.Text = CNT
                End If
                If My.Settings.CalcularEstadual = True Then
                    CNT = CDec(VProdutosItens) * CDec(PEstadual) / 100
                    LabelImpostoNFeNCM.Text = "Imposto Estadual:   " & PEstadual & "           Total Tributos: " & CNT
                    VTotalTribItensNFeTextBox.Text = CNT
                End If
                If My.Settings.CalcularMunipal = True Then
                    CNT = CDec(VProdutosItens) * CDec(PMunicipal) / 100
                    LabelImpostoNFeNCM.Text = "Imposto Municipal:   " & PMunicipal & "           Tributos: " & CNT
                    VTotalTribItensNFeTextBox.Text = CNT
                End If
            Else
                ' In this branch the item's tax total is neither computed nor cleared, so a value
                ' typed by hand stays.
                LabelImpostoNFeNCM.Text = "Imposto Manual tributos não serão calculados automaticamente: "
            End If
        Else
            VTotalTribItensNFeTextBox.Text = "0"
        End If
    End Sub
    'quando sair ou obtiver os dados de qualquer grid faz somas
    Private Sub SomarTotalNFe()

        ' These are running sums over all item rows.
        Dim totFrete As Double
        Dim totSeg As Double
        Dim totDesc As Double
        Dim totOutro As Double
        Dim totBC As Double
        Dim totICMS As Double
        Dim totPIS As Double
        Dim totIPI As Double
        Dim totCOFINS As Double
        Dim totProd As Double
        Dim totTrib As Double

        ' Each value is parsed with ToDecimal, formatted as text with the CasasDecimais pattern,
        ' then converted back to Double before it is added. The header boxes, GravarItens and the
        ' formatted labels are all updated inside the loop, once per row. After the last row they
        ' hold the full sums. With no rows, the header boxes keep their earlier values.
        For Each row As DataGridViewRow In Itens_NFeDataGridView.Rows

            ' Freight, insurance, discount and other costs are read by column index 16 to 19, and
            ' the rest by column name. Reordering the grid's columns changes only what these first
            ' four read.
            Dim VFrete As Double = String.Format(My.Settings.CasasDecimais, row.Cells(16).Value.ToString().ToDecimal())
            Dim VSeguro As Double = String.Format(My.Settings.CasasDecimais, row.Cells(17).Value.ToString().ToDecimal())
            Dim VDesconto As Double = String.Format(My.Settings.CasasDecimais, row.Cells(18).Value.ToString().ToDecimal())
            Dim VOutro As Double = String.Format(My.Settings.CasasDecimais, row.Cells(19).Value.ToString().ToDecimal())
            'para icms ipi confins etc...
            Dim VIPI As Double = String.Format(My.Settings.CasasDecimais, row.Cells("vIPIImpItensNFe").Value.ToString().ToDecimal())
            Dim VICMS As Double = String.Format(My.Settings.CasasDecimais, row.Cells("vICMSImpItensNFe").Value.ToString().ToDecimal())
            Dim VCONFIS As Double = String.Format(My.Settings.CasasDecimais, row.Cells("vCofinsImpItensNFe").Value.ToString().ToDecimal())
            Dim VPIS As Double = String.Format(My.Settings.CasasDecimais, row.Cells("vPISImpItensNFe").Value.ToString().ToDecimal())
            Dim VBCICMS As Double = String.Format(My.Settings.CasasDecimais, row.Cells("vBaseCalcImpItensNFe").Value.ToString().ToDecimal())
            Dim VTotal As Double = String.Format(My.Settings.CasasDecimais, row.Cells("DataGridViewTextBoxColumn36").Value.ToString().ToDecimal())
            Dim VTribT As Double = String.Format(My.Settings.CasasDecimais, row.Cells("VTotalTribItensNFe").Value.ToString().ToDecimal())

            totFrete += VFrete
            totSeg += VSeguro
            totDesc += VDesconto
            totOutro += VOutro
            totBC += VBCICMS
            totICMS += VICMS
            totPIS += VPIS
            totIPI += VIPI
            totCOFINS += VCONFIS
            totProd += VTotal
            totTrib += VTribT

            VFreteNFeCabTextBox.Text = totFrete
            VSeguroNFeCabTextBox.Text = totSeg
            VDescontoNFeCabTextBox.Text = totDesc
            VOutroNFeCabTextBox.Text = totOutro
            VBaseCalcNFeCabTextBox.Text = totBC
            VICMSNFeCabTextBox.Text = totICMS
            VPISNFeCabTextBox.Text = totPIS
            VIPINFeCabTextBox.Text = totIPI
            VConfinsNFeCabTextBox.Text = totCOFINS

            VProdutosNFeCabTextBox.Text = totProd
            ' The note total is products + freight + insurance − discount + other + PIS + IPI +
            ' COFINS + ST; ICMS is not added. Example: 100 + 10 + 0 − 5 + 0 + 1.65 + 0 + 7.6 + 0 =
            ' 114.25. The substitution box text is converted to a number by the addition.
            VNotaFiscalNFeCabTextBox.Text = totProd + totFrete + totSeg - totDesc + totOutro + totPIS +
                totIPI + totCOFINS + VSubsTribNFeCabTextBox.Text
            VTotalTributosNFeCabTextBox.Text = totTrib

            GravarItens()


            LabelProdutosNota.Text = FormatNumber(VProdutosNFeCabTextBox.Text, 2)
            LabelValorNotaFiscal.Text = FormatNumber(VNotaFiscalNFeCabTextBox.Text, 2)

            ' The boxes are reformatted to two decimals with group separators. The running totals
            ' stay in the Double variables, so the next row's sum does not read this formatted
            ' text back.
            VProdutosNFeCabTextBox.Text = FormatNumber(VProdutosNFeCabTextBox.Text, 2)
            VNotaFiscalNFeCabTextBox.Text = FormatNumber(VNotaFiscalNFeCabTextBox.Text, 2)
        Next


        ' GravarNFe runs once after the loop, even when the grid has no rows.
        GravarNFe()
        On Error Resume Next
    End Sub


    ''' <summary>
    ''' With ImprimirDanfeDoPdf set, the PDF at the path TransformaXmlToPdfNaWebDanfe writes to is
    ''' opened. Otherwise the DanfeRetratoNFe report is shown modally. On any exception, such as a
    ''' PDF not yet created, the message is shown and the report form is used instead.
    ''' </summary>
    Private Sub BtnImprimirDanfe_Click(sender As Object, e As EventArgs) Handles BtnImprimirDanfe.Click
        Try
            If My.Settings.ImprimirDanfeDoPdf = True Then
                Abre(Directory.GetCurrentDirectory() & "\" & CnpjEmitenteTextBox.Text & "\Pdf\" & IdNFeCabTextBox.Text & ".Pdf")
            Else
                DanfeRetratoNFe.ShowDialog()
                DanfeRetratoNFe.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Mensagem Impressão Danfe!", MessageBoxButtons.OK, MessageBoxIcon.Error)

            DanfeRetratoNFe.ShowDialog()
            DanfeRetratoNFe.Close()
        End Try


    End Sub

    Private Sub BtnCancelarNFe_Click(sender As Object, e As EventArgs) Handles BtnCancelarNFe.Click


        Dim Selecao As Integer = MessageBox.Show("Cancelar NFe?", "Mensagem Cancelamento!", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        ' vbYes has the same value as DialogResult.Yes, so this compares the button the user
        ' chose.
        If Selecao = vbYes Then
            ProcessarEventoNFe("CANCELAR")

        End If

    End Sub

    ''' <summary>
    ''' A protocol row is removed only when its key box is empty, so rows holding a real key are
    ''' never deleted this way. GravarProtocoloStatus then saves the change.
    ''' </summary>
    Private Sub StatusInfoProt_NFeDataGridView_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles StatusInfoProt_NFeDataGridView.MouseDoubleClick
        If ChaveNFeInfoProtTextBox.Text = "" Then
            StatusInfoProt_NFeBindingSource.RemoveCurrent()
            GravarProtocoloStatus()
        End If
    End Sub

    Private Sub AtuallizaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AtuallizaToolStripMenuItem.Click



        CarregaDadosAtual()




    End Sub
    Private Sub BtnLocalizar_Click(sender As Object, e As EventArgs) Handles BtnLocalizar.Click

        FrmConsultaNFe.ShowDialog()
        FrmConsultaNFe.Close()

    End Sub

    Private Sub BtnInultilizar_Click(sender As Object, e As EventArgs) Handles BtnInultilizar.Click
        Dim Selecao As Integer = MessageBox.Show("Inutilizar o Número " & NumeroNFeCabTextBox.Text & " da NFe?", "Mensagem Inutilização!", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If Selecao <> vbYes Then Exit Sub

        ' The number of the open invoice is voided alone: the range starts and ends at it.
        Dim Nota As DadosNFeDataSet.Cabecalho_NFeRow = CType(CType(Cabecalho_NFeBindingSource.Current, DataRowView).Row, DadosNFeDataSet.Cabecalho_NFeRow)
        Dim parametros As New NFeLib.Classes.Structs.ParametrosInutilizacaoNFe
        ' The certificate is chosen by the emitter's certificate id. Year, CNPJ, series and number
        ' then fill the voiding request.
        parametros.SerieCertDigital = CertificadoDigital.SelecionarCertificado(IdCertEmitenteTextBox.Text)
        parametros.CodUF = My.Settings.UF
        parametros.UF = UFEmitenteComboBox.Text
        ' The voiding year is the current two-digit year, not the year of the invoice.
        parametros.Ano = Date.Now.ToString("yy")
        parametros.CnpjEmpresa = CnpjEmitenteTextBox.Text
        parametros.SerieNF = Nota.SerieNFeCab
        parametros.NumNFIni = Nota.NumeroNFeCab
        parametros.NumNFFin = Nota.NumeroNFeCab
        parametros.VersaoDados = "4.00"
        ' Combo position 0 becomes environment code 1 and position 1 becomes code 2.
        parametros.TipoAmbiente = TipoAmbienteNFeCabComboBox.SelectedIndex + 1
        parametros.Justificativa = "Numero " & Nota.NumeroNFeCab & " da NFe nao utilizado"

        Dim inutilizacao As New NFeLib.InutilizacaoNFe(parametros)
        inutilizacao.EnviarSefaz()
        ' A missing processed XML counts as failure. The library's error text is shown, and no row
        ' or file is written.
        If inutilizacao.GetXmlProcInut Is Nothing Then
            MessageBox.Show(inutilizacao.GetErros, "Mensagem Inutilização!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' The voided range is kept with the other voidings, tied to this invoice.
        Dim Inutilizada As DadosNFeDataSet.Inultilzacao_NFeRow = DadosNFeDataSet.Inultilzacao_NFe.NewInultilzacao_NFeRow()
        Inutilizada.ControleNFeCabInult = Nota.ControleNFeCab
        Inutilizada.CnpjEmpresaInult = parametros.CnpjEmpresa
        Inutilizada.ModNFeInult = My.Settings.Modelo
        Inutilizada.AnoInult = parametros.Ano
        Inutilizada.SerieInult = parametros.SerieNF
        Inutilizada.NumInicialInult = parametros.NumNFIni
        Inutilizada.NumFinalInult = parametros.NumNFFin
        Inutilizada.MotivoInult = parametros.Justificativa
        DadosNFeDataSet.Inultilzacao_NFe.AddInultilzacao_NFeRow(Inutilizada)
        ' The voiding row is saved to the database before the XML file is written and before the
        ' invoice flags change.
        Call New DadosNFeDataSetTableAdapters.Inultilzacao_NFeTableAdapter().Update(DadosNFeDataSet.Inultilzacao_NFe)

        Dim DataFinal As String = System.DateTime.Now.ToString("MM") & "-" & System.DateTime.Now.ToString("yyyy")
        ' The file is named Inut<series>-<start>-<end>.xml; series 1 and number 57 give
        ' Inut1-57-57.xml. It is filed under 8 - Inutilizadas in the current month's folder.
        NFeLib.NFE.Utils.FunctionNFe.SalvarXml(inutilizacao.GetXmlProcInut, CnpjEmitenteTextBox.Text & "\Xml\8 - Inutilizadas\" & "Mês " & DataFinal,
                                               "Inut" & parametros.SerieNF & "-" & parametros.NumNFIni & "-" & parametros.NumNFFin & ".xml")

        ' Only these four flags change. Authorized, denied and canceled keep their values before
        ' the header table is saved and the form reloaded.
        Nota.PendenteNFeCab = False
        Nota.RejeitadaNFeCab = False
        Nota.SemRetornoNFeCab = False
        Nota.InultilizadaNFeCab = True
        Cabecalho_NFeTableAdapter.Update(DadosNFeDataSet.Cabecalho_NFe)
        CarregaDadosAtual()
        MessageBox.Show(inutilizacao.GetRetInutNFe.infInut.cStat & " - " & inutilizacao.GetRetInutNFe.infInut.xMotivo, "Mensagem Inutilização!", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    Private Sub StatusNFeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StatusNFeToolStripMenuItem.Click

        VerificaStatusNFe()

    End Sub


    Public Sub ProcessarEventoNFe40(ByVal evento As String)
        ' "CCE": the correction letter open in FrmCCe, with its key, sequence and text, from the
        ' company and environment of the invoice FrmCCe holds (this window may be hidden and empty
        ' when FrmCCe comes from the main menu's invoice list).
        Dim Nota As DadosNFeDataSet.Cabecalho_NFeRow = CType(CType(FrmCCe.Cabecalho_NFeBindingSource.Current, DataRowView).Row, DadosNFeDataSet.Cabecalho_NFeRow)
        ' The company is looked up by the invoice's emitter control, and the first row found
        ' supplies the certificate, CNPJ and UF.
        Dim Empresa As New DadosNFeDataSet.Emitente_NFeDataTable
        Emitente_NFeTableAdapter.FillControle(Empresa, Nota.ControleEmitNFeCab)
        Dim parametros As New NFeLib.Classes.Structs.ParametrosEventoNFe
        parametros.CertDigital = CertificadoDigital.SelecionarCertificado(Empresa(0).IdCertEmitente)
        parametros.ChaveNFe = FrmCCe.ChaveNFeCCeTextBox.Text
        parametros.CnpjEmpresa = Empresa(0).CnpjEmitente
        ' The key begins with the UF code of the NF-e.
        parametros.CodUF = parametros.ChaveNFe.Substring(0, 2)
        parametros.UF = Empresa(0).UFEmitente
        ' Val reads the leading number of the stored environment text, so "2 - Homologação" gives
        ' 2.
        parametros.TipoAmbiente = Val(Nota.TipoAmbienteNFeCab)
        parametros.VersaoDados = "1.00"
        parametros.SeqEvento = FrmCCe.SeqEventoCCeTextBox.Text
        parametros.TipoEvento = NFeLib.TipoEvento.CartaCorrecao
        parametros.DescricaoEvento = "Carta de Correcao"
        parametros.TextoCorrecaoCCe = FrmCCe.TextoCorrecaoRichTextBox.Text

        Dim eventos As New NFeLib.EventosNFe(parametros)
        eventos.CCeNFe()
        ' A missing return from CCeNFe counts as failure. The errors are shown, and neither the
        ' letter row nor any file is touched.
        If eventos.GetRetEnvioEvento Is Nothing Then
            MessageBox.Show(eventos.GetErros, "Mensagem CCe!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' The letter as sent and the authority's answer go into the correction letter's row.
        Dim retorno As NFeLib.NFE.BaseNF.Servicos.RecepcaoEvento.infEventoRet = eventos.GetRetEnvioEvento.retEvento(0).infEvento
        Dim Carta As DadosNFeDataSet.CCe_NFeRow = CType(CType(FrmCCe.CCe_NFeBindingSource.Current, DataRowView).Row, DadosNFeDataSet.CCe_NFeRow)
        Carta.ChaveNFeCCe = parametros.ChaveNFe
        Carta.CNPJEmpresaCCe = parametros.CnpjEmpresa
        Carta.SeqEventoCCe = parametros.SeqEvento
        Carta.TextoCorrecao = parametros.TextoCorrecaoCCe
        Carta.cStatusCCe = retorno.cStat
        Carta.MotivoStatusCCe = retorno.xMotivo
        Carta.TipoEventoCCe = retorno.tpEvento
        Carta.EventoCCe = retorno.xEvento
        ' dhRegEvento carries a time zone offset, and Date.Parse converts it to local time before
        ' storing.
        Carta.DhRecbtoCCe = Date.Parse(retorno.dhRegEvento)
        ' ProtocoloCCe is set only when the answer carries a protocol number. Otherwise the row
        ' keeps its earlier value.
        If retorno.nProt IsNot Nothing Then Carta.ProtocoloCCe = retorno.nProt
        FrmCCe.CCe_NFeTableAdapter.Update(FrmCCe.DadosNFeDataSet.CCe_NFe)

        ' The event XML is saved only when the library produced one. It is named
        ' CCe<key>-<sequence>.xml and filed under the company CNPJ from the database, not the
        ' form's box.
        If eventos.GetXmlProcEvento IsNot Nothing Then
            Dim DataFinal As String = System.DateTime.Now.ToString("MM") & "-" & System.DateTime.Now.ToString("yyyy")
            NFeLib.NFE.Utils.FunctionNFe.SalvarXml(eventos.GetXmlProcEvento, parametros.CnpjEmpresa & "\Xml\9 - CCe\" & "Mês " & DataFinal,
                                                   "CCe" & parametros.ChaveNFe & "-" & parametros.SeqEvento & ".xml")
        End If
        MessageBox.Show(retorno.cStat & " - " & retorno.xMotivo, "Mensagem CCe!", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Public Sub CartaCorrecao()
    End Sub

    Private Sub ConsultaNFeSefaz()
        ' The key is the Id box with the "NFe" prefix removed. It is queried with the emitter's
        ' certificate and the environment from the combo position + 1.
        Dim Nota As DadosNFeDataSet.Cabecalho_NFeRow = CType(CType(Cabecalho_NFeBindingSource.Current, DataRowView).Row, DadosNFeDataSet.Cabecalho_NFeRow)
        Dim chave As String = IdNFeCabTextBox.Text.Replace("NFe", "")
        ' The key begins with the UF code of the NF-e.
        Dim consulta As New NFeLib.ProtocoloNFe(CertificadoDigital.SelecionarCertificado(IdCertEmitenteTextBox.Text), TipoAmbienteNFeCabComboBox.SelectedIndex + 1,
                                                chave, chave.Substring(0, 2), UFEmitenteComboBox.Text)
        consulta.EnviarSefaz()
        If consulta.GetRetConsSitNFe Is Nothing Then
            MessageBox.Show(consulta.GetErros, "Mensagem Consulta!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' The status SEFAZ keeps for the key becomes the invoice's status.
        Dim retorno As NFeLib.NFE.BaseNF.Servicos.ConsSitNFe.retConsSitNFe = consulta.GetRetConsSitNFe
        Dim Status As String = ""
        ' Code 100 means authorized; 101, 151 and 155 mean canceled; 110, 301 and 302 mean denied.
        ' Any other code leaves the flags unchanged, though the header is still saved and the
        ' answer shown.
        Select Case retorno.cStat
            Case "100"
                Status = "AutorizadaNFeCab"
            Case "101", "151", "155"
                Status = "CanceladaNFeCab"
            Case "110", "301", "302"
                Status = "DenegadaNFeCab"
        End Select
        If Status <> "" Then
            ' All seven status flags are written, with only the matching one set True. An invoice
            ' previously marked pending or rejected ends up with exactly one status.
            For Each Campo As String In {"PendenteNFeCab", "SemRetornoNFeCab", "AutorizadaNFeCab", "DenegadaNFeCab", "RejeitadaNFeCab", "CanceladaNFeCab", "InultilizadaNFeCab"}
                ' The row is indexed by column name, so each string must match a Cabecalho_NFe
                ' column exactly.
                Nota(Campo) = (Campo = Status)
            Next
        End If
        ' An invoice sent without an answer gets its authorization protocol from the query.
        If retorno.protNFe IsNot Nothing AndAlso Nota.GetStatusInfoProt_NFeRows().Length = 0 Then
            Dim Protocolo As DadosNFeDataSet.StatusInfoProt_NFeRow = DadosNFeDataSet.StatusInfoProt_NFe.NewStatusInfoProt_NFeRow()
            Protocolo.ControleNFeCabInfoProt = Nota.ControleNFeCab
            Protocolo.cStatusInfoProt = retorno.protNFe.infProt.cStat
            Protocolo.nProtocoloInfoProt = retorno.protNFe.infProt.nProt
            Protocolo.ChaveNFeInfoProt = retorno.protNFe.infProt.chNFe
            Protocolo.MotivoInfoProt = retorno.protNFe.infProt.xMotivo
            Protocolo.DhRecbtoInfoProt = Date.Parse(retorno.protNFe.infProt.dhRecbto)
            Protocolo.DigValidadorInfoProt = retorno.protNFe.infProt.digVal
            DadosNFeDataSet.StatusInfoProt_NFe.AddStatusInfoProt_NFeRow(Protocolo)
            StatusInfoProt_NFeTableAdapter.Update(DadosNFeDataSet.StatusInfoProt_NFe)
        End If
        Cabecalho_NFeTableAdapter.Update(DadosNFeDataSet.Cabecalho_NFe)
        CarregaDadosAtual()
        MessageBox.Show(retorno.cStat & " - " & retorno.xMotivo, "Mensagem Consulta!", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    Private Sub ConsultaNFeSefazDup()

    End Sub
    Private Sub BtnConsultaNFe_Click(sender As Object, e As EventArgs) Handles BtnConsultaNFe.Click
        Dim Selecao As Integer = MessageBox.Show("Consulta Situação NFe?", "Mensagem!", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If Selecao = vbYes Then
            ConsultaNFeSefaz()


        End If
    End Sub

    Private Sub ListaCFOPToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ListaCFOPToolStripMenuItem.Click
        FrmNatOperacao.Show()
    End Sub

    ''' <summary>
    ''' Does what BtnIncluirDup_Click does without its already-included check. The bill's origin and
    ''' net values both become the note total, with a discount of "0,0000".
    ''' </summary>
    Sub IncluirFatura2()
        IncluirFatura()
        NFaturaFatTextBox.Text = NumeroNFeCabTextBox.Text
        VOrigemFatTextBox.Text = VNotaFiscalNFeCabTextBox.Text
        VDescFatTextBox.Text = "0,0000"
        VLiquidoFatTextBox.Text = VNotaFiscalNFeCabTextBox.Text
        GravarFatura()

    End Sub

    Private Sub BtnIncluirDup_Click(sender As Object, e As EventArgs) Handles BtnIncluirDup.Click

        ' A filled net value means a bill already exists for this invoice, so a second one is
        ' refused.
        If VLiquidoFatTextBox.Text <> "" Then MessageBox.Show("Ja estar incluido a fatura, clique em gerar Parcelas", "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) : Exit Sub

        IncluirFatura()
        NFaturaFatTextBox.Text = NumeroNFeCabTextBox.Text
        VOrigemFatTextBox.Text = VNotaFiscalNFeCabTextBox.Text
        VDescFatTextBox.Text = "0,0000"
        VLiquidoFatTextBox.Text = VNotaFiscalNFeCabTextBox.Text
        GravarFatura()
    End Sub


    Private Sub TextBoxProdutoFB_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxProdutoFB.KeyDown
        ' Enter on an empty product box starts the whole generate-and-send click. Otherwise it
        ' opens a product search, chosen by the IntegrarNFeSistema setting.
        If e.KeyCode = Keys.Enter Then
            If TextBoxProdutoFB.Text = "" Then
                BtnGerarEnviarNFe.PerformClick()
                Exit Sub
            End If
            If My.Settings.IntegrarNFeSistema = True Then
                FrmConsultaProdutosLORVETRA.ShowDialog()
                FrmConsultaProdutosLORVETRA.Close()

            Else
                FrmConsultaProdutos.TextBoxPesquisa.Focus()
                FrmConsultaProdutos.ShowDialog()
                FrmConsultaProdutos.Close()
            End If
        End If
    End Sub


    Private Sub CNPJDestNFeCabMaskedTextBox_LostFocus(sender As Object, e As EventArgs) Handles CNPJDestNFeCabMaskedTextBox.LostFocus

        ' Text length picks the check: 14 characters for CNPJ and 11 for CPF. Any other length
        ' shows an error and returns focus to the box.
        If CNPJDestNFeCabMaskedTextBox.Text.Length = 14 Then
            Extension.ValidadeCnpj(CNPJDestNFeCabMaskedTextBox.Text)
        Else

            If CNPJDestNFeCabMaskedTextBox.Text.Length = 11 Then
                Extension.ValidadeCpf(CNPJDestNFeCabMaskedTextBox.Text)
            Else
                MessageBox.Show("CNPJ ou CPF inválidos", "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                CNPJDestNFeCabMaskedTextBox.Focus()
            End If
        End If
    End Sub

    Private Sub ConsultaDestinatario()
        'Versao consultado pelo campo de CNPJ ou CPF exatamente

        If My.Settings.IntegrarNFeSistema = True Then
            FrmConsultaClientes.ShowDialog()
            FrmConsultaClientes.Close()

        Else

            FrmConsultaDestinatarios.ShowDialog()
            FrmConsultaDestinatarios.Close()
        End If

    End Sub

    Private Sub BtnLocalizarDest_Click(sender As Object, e As EventArgs) Handles BtnLocalizarDest.Click
        ConsultaDestinatario()


    End Sub

    Sub FiltrarEmitente()
        ' The emitter list is refilled using the typed text as the control filter. The invoice
        ' header copies the emitter's name and control only while the invoice is pending.
        Emitente_NFeTableAdapter.FillControle(Me.DadosNFeDataSet.Emitente_NFe, TextBoxBuscarEmitente.Text)

        If PendenteNFeCabRadioButton.Checked = True Then
            NomeEmitNFeCabTextBox.Text = NomeEmitenteTextBox.Text
            ControleEmitNFeCabTextBox.Text = ControleEmitenteTextBox.Text
        End If

        GravarNFe()

        LabelEmpresa.Text = NomeEmitNFeCabTextBox.Text
        ' The chosen emitter's control is saved as EmitenteUltimo. Reload after Save leaves the
        ' in-memory settings matching what was stored.
        My.Settings.EmitenteUltimo = ControleEmitenteTextBox.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub TextBoxBuscarEmitente_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxBuscarEmitente.KeyDown
        If e.KeyCode = Keys.Enter Then
            FiltrarEmitente()

        End If
    End Sub

    Private Sub FrmNFe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CarregaDados()


    End Sub

    Private Sub ButtonNovaNFe_Click(sender As Object, e As EventArgs) Handles ButtonNovaNFe.Click
        ' The invoices are refilled for the current emitter first. The pending radio button then
        ' reflects the row the binding makes current, and if it is pending no new invoice may
        ' start.
        Cabecalho_NFeTableAdapter.FillControleeMITENTE(Me.DadosNFeDataSet.Cabecalho_NFe, ControleEmitenteTextBox.Text)
        If PendenteNFeCabRadioButton.Checked = True Then
            MessageBox.Show("Existe uma Nfe ainda não autorizada finalize a antiga nota para continuar")
            Exit Sub
        End If

        FrmOpcoesTipoNota.ShowDialog()
        FrmOpcoesTipoNota.Close()
    End Sub


    Private Sub TextBoxProdutoFB_GotFocus(sender As Object, e As EventArgs) Handles TextBoxProdutoFB.GotFocus
        TextBoxProdutoFB.BackColor = Color.Gold
    End Sub

    Private Sub TextBoxProdutoFB_LostFocus(sender As Object, e As EventArgs) Handles TextBoxProdutoFB.LostFocus
        TextBoxProdutoFB.BackColor = Color.White
    End Sub

    Private Sub CadastroDeProdutosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CadastroDeProdutosToolStripMenuItem.Click

        FrmCadastroProdutos.Show()

    End Sub

    Private Sub BtnGravarDup_Click(sender As Object, e As EventArgs) Handles BtnGravarDup.Click
        ' The bill is saved before its installments.
        GravarFatura()
        GravarDuplicatas()

    End Sub

    Sub GerarParcelasAutomatica()
        Dim NovaData As Date = CDate(DhEmissaoNFeCabMaskedTextBox.Text)
        NovaData = NovaData.AddDays(30)

        ' The loop runs Val(count) times because 1 is subtracted here. An empty combo gives Val =
        ' 0, so no installment is made.
        Dim qtdParcelas As Double = Val(FrmParcelasDup.QtdParcComboBox.Text) - 1
        For I = 0 To qtdParcelas

            IncluirDuplicatas()

            DVencimentoDupMaskedTextBox.Text = NovaData

            ' Going through a short date string and back drops the time of day from the due date.
            Dim DiaVencimento As Date = FormatDateTime(CDate(DVencimentoDupMaskedTextBox.Text), DateFormat.ShortDate)
            'SOMANDO se for uma a muitas
            DiaVencimento = DiaVencimento.AddDays(I * 30)
            VDuplicataDupTextBox.Text = FrmParcelasDup.ValorParcTextBox.Text
            DVencimentoDupMaskedTextBox.Text = DiaVencimento
            ' The installment number is "00" followed by the grid's row count after
            ' IncluirDuplicatas.
            NDuplicataDupTextBox.Text = "00" & Duplicatas_NFeDataGridView.RowCount.ToString()

            ControleNFeCabDupTextBox.Text = ControleNFeCabTextBox.Text

            Duplicatas_NFeBindingSource.EndEdit()
        Next
        FrmParcelasDup.Close()

    End Sub

    Sub GerarParcelasAutomatica2()
        Dim NovaData As Date = CDate(DhEmissaoNFeCabMaskedTextBox.Text)
        NovaData = NovaData.AddDays(30)

        ' Val(1) − 1 is 0, so the loop always makes exactly one installment. It is worth the
        ' bill's origin value and falls due 30 days after emission.
        Dim qtdParcelas As Double = Val(1) - 1
        For I = 0 To qtdParcelas

            IncluirDuplicatas()

            DVencimentoDupMaskedTextBox.Text = NovaData

            Dim DiaVencimento As Date = FormatDateTime(CDate(DVencimentoDupMaskedTextBox.Text), DateFormat.ShortDate)
            'SOMANDO se for uma a muitas
            DiaVencimento = DiaVencimento.AddDays(I * 30)
            VDuplicataDupTextBox.Text = VOrigemFatTextBox.Text
            DVencimentoDupMaskedTextBox.Text = DiaVencimento
            NDuplicataDupTextBox.Text = "00" & Duplicatas_NFeDataGridView.RowCount.ToString()

            ControleNFeCabDupTextBox.Text = ControleNFeCabTextBox.Text

            Duplicatas_NFeBindingSource.EndEdit()
        Next
        FrmParcelasDup.Close()

    End Sub

    Private Sub BtnGerarParcelas_Click(sender As Object, e As EventArgs) Handles BtnGerarParcelas.Click

        ' A filled installment number means installments already exist, so they are not generated
        ' again.
        If NDuplicataDupTextBox.Text <> "" Then MessageBox.Show("Parcelas ja estão geradas!", "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) : Exit Sub


        'seleciona duplicatas e quantidades
        FrmParcelasDup.ValorParcTextBox.Text = VLiquidoFatTextBox.Text
        FrmParcelasDup.ShowDialog()

    End Sub

    Private Sub BtnExcluirDup_Click(sender As Object, e As EventArgs) Handles BtnExcluirDup.Click
        ExcluirDuplicatas()

    End Sub

    Private Sub XmlDaNotaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles XmlDaNotaToolStripMenuItem.Click
        ' Any exception while opening the file is reported as the invoice not having been sent
        ' yet.
        Try
            Dim cnpj As String = CnpjEmitenteTextBox.Text
            Dim Diretorios As String = System.IO.Directory.GetCurrentDirectory & "\" & cnpj & "\"
            Abre(Diretorios & "Xml\4 - Enviados" & IdNFeCabTextBox.Text & ".Xml")
        Catch ex As Exception
            MessageBox.Show("Nota ainda não Enviada " & ex.Message, "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub PastaDoXmlToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PastaDoXmlToolStripMenuItem.Click
        Dim cnpj As String = CnpjEmitenteTextBox.Text
        Dim Diretorios As String = System.IO.Directory.GetCurrentDirectory & "\" & cnpj & "\"
        Abre(Diretorios & "Xml\")

    End Sub

    Private Sub PastaDoPdfToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PastaDoPdfToolStripMenuItem.Click
        Dim cnpj As String = CnpjEmitenteTextBox.Text
        Dim Diretorios As String = System.IO.Directory.GetCurrentDirectory & "\" & cnpj & "\"
        Abre(Diretorios & "Pdf\")

    End Sub


    Private Sub ModFreteTranspNFeCabComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ModFreteTranspNFeCabComboBox.SelectedIndexChanged
        ' Only the exact text "9 - Sem Frete." hides the transport panel; any other selection
        ' shows it.
        If ModFreteTranspNFeCabComboBox.Text = "9 - Sem Frete." Then
            PanelTransp.Visible = False
            Exit Sub
        End If
        PanelTransp.Visible = True
    End Sub

End Class
