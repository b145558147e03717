Imports System.Reflection
Imports System.Windows.Forms
Imports BraveRio
Imports BraveRio.DadosNFeDataSetTableAdapters
Imports NFeLib

' The invoice window's SEFAZ jobs, each from its button or menu item, against the SEFAZ and SQL Server stand-ins.
' Each test puts an invoice of the test company (to itself, so the company is also the recipient) in the database:
' authorized at the stand-in (key and protocol stored as the send stores them) or pending; the window opens on it.
<Collection("DadosNFe")>
Public Class NotaFiscalSefazTests
    Inherits TesteEmPortugues

    ''' <summary>
    ''' Nota sets both fields. Chave is set only for an authorized invoice, or by a test that reads
    ''' it back from the database, and the helpers below filter on Controle.
    ''' </summary>
    Private Controle As Integer
    Private Chave As String

    Public Sub New()
        JanelasSefaz.Preparar()
    End Sub

    ' Opens the window (the program's default instance) on a new invoice of the company.
    ' (aberta False: the invoice is only stored, for a job that starts elsewhere.)
    Private Function Nota(autorizada As Boolean, Optional comItem As Boolean = False, Optional aberta As Boolean = True) As Form
        ' A window left open by an earlier job is put away first.
        For Each janelaAberta In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Name = "FrmNotaFiscal").ToList()
            ' The list is copied first because disposing a form removes it from OpenForms during
            ' the loop. Matching by Name catches any window of that class.
            janelaAberta.Dispose()
        Next
        Dim ds As New DadosNFeDataSet()
        Dim cab = ds.Cabecalho_NFe.NewCabecalho_NFeRow()
        ' The full header is filled only when the invoice will be sent: it holds the fields the
        ' send reads.
        If comItem Then
            cab.InfNFeVersaoNFeCab = "4.00" : cab.CodUfNFeCab = TesteSefaz.CodUF : cab.CodNfNFeCab = "12345678"
            cab.NatOperacNFeCab = "VENDA" : cab.IndicadorPagNFeCab = "0 - pagamento à vista;" : cab.ModNFeCab = "55"
            cab.DhSaidaEntNFeCab = Date.Now : cab.TpNFNfeCab = "1 - SAÍDA" : cab.IdDestNFeCab = "1" : cab.CodMunFGNFeCab = "1501402"
            cab.TipoImpressNFeCab = "1 - DANFE normal, Retrato;" : cab.TipoEmissaoNFeCab = "1 - Normal - emissão normal;"
            cab.FinalidadeNFeCab = "1 - NF-e normal;" : cab.IndConsFinalNFeCab = "0 - Não;" : cab.IndPresencaNFeCab = "1 - Operação presencial;"
            cab.ProcEmissaoNFeCab = "0 - emissão de NF-e com aplicativo do contribuinte" : cab.VersaoProcNFeCab = "4.0.2"
            cab.LogradouroDestNFeCab = "RUA A" : cab.NumeroDestNFeCab = "1" : cab.BairroDestNFeCab = "CENTRO" : cab.CodMunDestNFeCab = "1501402"
            cab.MunicipioDestNFeCab = "BELEM" : cab.CepDestNFeCab = "66000000" : cab.CodPaisDestNFeCab = "1058" : cab.NomePaisDestNFeCab = "BRASIL"
            cab.IndInscEstadualDestNFeCab = "1=Contribuinte ICMS (informar a IE do destinatário);" : cab.InscricaoEstadualCadDest = "151234567"
            cab.ModFreteTranspNFeCab = "9 - Sem Frete." : cab.vProdutosNFeCab = 100D : cab.vNotaFiscalNFeCab = 100D
        End If
        ' The issuer and the recipient are the same test company, so jobs on the recipient also go
        ' to that company.
        cab.ControleEmitNFeCab = JanelasSefaz.Emitente : cab.NomeEmitNFeCab = "EMPRESA TESTE LTDA" : cab.SerieNFeCab = "1"
        cab.NumeroNFeCab = TesteSefaz.ProximoNumero() : cab.DhEmissaoNFeCab = Date.Now : cab.TipoAmbienteNFeCab = "2 - HOMOLOGAÇÃO"
        cab.CNPJDestNFeCab = TesteSefaz.Cnpj : cab.UFDestNFeCab = TesteSefaz.UF : cab.NomeDestNFeCab = "EMPRESA TESTE LTDA"
        ' The two flags are always opposite here: pending when not authorized, and the reverse.
        cab.PendenteNFeCab = Not autorizada : cab.AutorizadaNFeCab = autorizada
        If autorizada Then
            ' A key that the service has authorized; the header stores it with the "NFe" prefix.
            Chave = TesteSefaz.NFeAutorizada()
            cab.IdNFeCab = "NFe" & Chave
        End If
        ' Runs after the explicit assignments, so only the columns left null get defaults.
        Preenche(cab)
        ds.Cabecalho_NFe.AddCabecalho_NFeRow(cab)
        Call New Cabecalho_NFeTableAdapter().Update(ds.Cabecalho_NFe)
        ' Read after Update, like the other generated controls, and used by every child row and
        ' query below.
        Controle = cab.ControleNFeCab
        ' Rows left by an earlier invoice that had this number (the schema's identities may be reseeded).
        For Each filho In {"Itens_NFe.ControleNFeCabItensNFe", "Fatura_NFe.ControleNFeCabFat", "Duplicatas_NFe.ControleNFeCabDup", "StatusInfoProt_NFe.ControleNFeCabInfoProt", "CCe_NFe.ControleNFeCabCCe", "Inultilzacao_NFe.ControleNFeCabInult"}
            DadosNFeTests.Executa("DELETE FROM " & filho.Split("."c)(0) & " WHERE " & filho.Split("."c)(1) & " = " & Controle)
        Next
        If comItem Then
            Dim item = ds.Itens_NFe.NewItens_NFeRow()
            ' The item repeats the header's number and control; its value of 100 matches the
            ' header and bill totals.
            item.ControleNFeCabItensNFe = Controle : item.NumeroNFeCabItensNFe = cab.NumeroNFeCab : item.nItemNFe = 1 : item.cProdutoItensNFe = "1"
            item.cEANItensNFe = "SEM GTIN" : item.NomeProdutoItensNFe = "PRODUTO" : item.NCMItensNFe = "84713012" : item.CFOPItensNFe = 5102
            item.uComercializacaoItensNFe = "UN" : item.qComercializacaoItensNFe = 1D : item.vUnComercializacaoItensNFe = 100D : item.vProdutosItensNFe = 100D
            item.IndicadorTotal = 1 : item.OrigemImpItensNFe = "0" : item.CSTImpItensNFe = "102" : item.CSTPISImpItensNFe = "49" : item.CSTCofinsImpItensNFe = "49"
            Preenche(item)
            ds.Itens_NFe.AddItens_NFeRow(item)
            Call New Itens_NFeTableAdapter().Update(ds.Itens_NFe)
            Dim fatura = ds.Fatura_NFe.NewFatura_NFeRow()
            fatura.ControleNFeCabFat = Controle : fatura.nFaturaFat = cab.NumeroNFeCab : fatura.vOrigemFat = 100D : fatura.vDescFat = 0D : fatura.vLiquidoFat = 100D
            ds.Fatura_NFe.AddFatura_NFeRow(fatura)
            Call New Fatura_NFeTableAdapter().Update(ds.Fatura_NFe)
        End If
        ' The protocol is queried from the service, so the stored status row holds the same number
        ' the service returns.
        If autorizada Then
            Dim consulta As New ProtocoloNFe(TesteSefaz.Certificado(), TesteSefaz.Ambiente, Chave, TesteSefaz.CodUF, TesteSefaz.UF)
            consulta.EnviarSefaz()
            Dim status = ds.StatusInfoProt_NFe.NewStatusInfoProt_NFeRow()
            status.ControleNFeCabInfoProt = Controle : status.ChaveNFeInfoProt = Chave : status.cStatusInfoProt = 100
            status.nProtocoloInfoProt = consulta.GetRetConsSitNFe.protNFe.infProt.nProt
            ds.StatusInfoProt_NFe.AddStatusInfoProt_NFeRow(status)
            Call New StatusInfoProt_NFeTableAdapter().Update(ds.StatusInfoProt_NFe)
        End If
        ' With aberta False the invoice is only stored, and the caller opens whichever window it
        ' needs.
        If Not aberta Then Return Nothing
        Dim janela = Padrao("FrmNotaFiscal")
        ' Message boxes shown while the window opens are answered; their texts go into the failure
        ' message below.
        Dim abertura = Mensagens.Respondendo(Sub() janela.Show())
        ' On failure the message shows the expected control, the shown one and the boxes that were
        ' answered.
        Assert.True(Controle.ToString() = NaJanela(Of TextBox)(janela, "ControleNFeCabTextBox").Text, Controle & "<>" & NaJanela(Of TextBox)(janela, "ControleNFeCabTextBox").Text & " " & String.Join(" | ", abertura))
        Return janela
    End Function

    ' The fields the test leaves out hold what the program's own screens write there: empty text, zero, no.
    Private Shared Sub Preenche(linha As Data.DataRow)
        ' AutoIncrement columns and columns already set are skipped. Strings get "", Booleans get
        ' False, and any other type except Date and Byte() gets 0. A null Decimal column becomes
        ' 0, while a null Date stays null.
        For Each coluna As Data.DataColumn In linha.Table.Columns
            If coluna.AutoIncrement OrElse Not linha.IsNull(coluna) Then Continue For
            If coluna.DataType Is GetType(String) Then
                linha(coluna) = ""
            ElseIf coluna.DataType Is GetType(Boolean) Then
                linha(coluna) = False
            ElseIf coluna.DataType IsNot GetType(Date) AndAlso coluna.DataType IsNot GetType(Byte()) Then
                linha(coluna) = 0
            End If
        Next
    End Sub

    ' The windows are disposed, not closed: closing the invoice window brings up the main window, which these jobs
    ' don't use.

    ' The program's default instance of a window (My.Forms), the one its code names.
    Private Shared Function Padrao(nome As String) As Form
        ' MyProject and its Forms property are not public, so reflection is needed; reading a
        ' form's property creates the instance on first access.
        Dim projeto = GetType(SQLServer2014).Assembly.GetType("BraveRio.My.MyProject")
        Dim forms = projeto.GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        Return CType(forms.GetType().GetProperty(nome).GetValue(forms), Form)
    End Function

    Private Function Menu(janela As Form, nome As String) As List(Of String)
        ' Clicks the menu item and answers every box it raises, returning their texts.
        Return Mensagens.Respondendo(Sub() NaJanela(Of ToolStripMenuItem)(janela, nome).PerformClick())
    End Function

    Private Function Protocolos() As List(Of String)
        Dim lidos As New List(Of String)
        ' Only the rows of this test's invoice; each becomes "status protocol reason", for example
        ' "100 <protocol> <reason>".
        Using leitor = New SqlClient.SqlDataAdapter("SELECT cStatusInfoProt, nProtocoloInfoProt, MotivoInfoProt FROM StatusInfoProt_NFe WHERE ControleNFeCabInfoProt = " & Controle, DadosNFeTests.ConexaoDoPrograma)
            Dim tabela As New Data.DataTable()
            leitor.Fill(tabela)
            For Each linha As Data.DataRow In tabela.Rows
                lidos.Add(linha(0) & " " & linha(1) & " " & linha(2))
            Next
        End Using
        Return lidos
    End Function

    ' A grid's rows as its first two cells, the rows joined by ";".
    Private Shared Function Linhas(grade As DataGridView) As String
        ' FormattedValue is the text the grid shows, so a letter row reads like "1 135".
        Return String.Join(";", grade.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(0).FormattedValue & " " & r.Cells(1).FormattedValue))
    End Function

    Private Function Marcada(campo As String) As Boolean
        ' CBool turns the bit column of this invoice into True or False.
        Return CBool(DadosNFeTests.Executa("SELECT " & campo & " FROM Cabecalho_NFe WHERE ControleNFeCab = " & Controle))
    End Function

    <Fact>
    Public Sub EnviadaEAutorizada()
        ' The working folder is the program's, with its schemas.
        Directory.CreateDirectory(Path.Combine(Environment.CurrentDirectory, "Xsd40"))
        ' Preparar made a new, empty working folder, so the schemas are copied in for the send to
        ' find them under Xsd40.
        For Each xsd In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Xsd40"))
            File.Copy(xsd, Path.Combine(Environment.CurrentDirectory, "Xsd40", Path.GetFileName(xsd)))
        Next
        Dim janela = Nota(False, True)
        ' Only the city's name is typed; the assertion on cMun below checks the code the send
        ' derives from it.
        NaJanela(Of ComboBox)(janela, "MunicipioDestNFeCabTextBox").Text = "GOIANESIA"
        ' Clica brings the button's tab page to the front first.
        Dim textos = Mensagens.Respondendo(Sub() Clica(janela, "BtnGerarEnviarNFe"))
        janela.Dispose()
        Assert.True(Marcada("AutorizadaNFeCab"), String.Join(" | ", textos))
        ' Single requires exactly one status row after the send.
        Dim protocolo = Protocolos().Single()
        Assert.StartsWith("100 ", protocolo)
        ' The send made the key, so it is read back from the status row and used to find the XML.
        Chave = CStr(DadosNFeTests.Executa("SELECT ChaveNFeInfoProt FROM StatusInfoProt_NFe WHERE ControleNFeCabInfoProt = " & Controle))
        Dim proc As New Xml.XmlDocument()
        proc.Load(Arquivos("5 - Autorizadas").Single(Function(f) f.EndsWith("NFe" & Chave & ".xml")))
        Assert.Equal("nfeProc", proc.DocumentElement.LocalName)
        ' The recipient's city code, set from its name.
        Assert.Equal("1503093", proc.GetElementsByTagName("enderDest")(0)("cMun").InnerText)
        ' CSOSN 102 with PIS/COFINS CST 49: the IBS/CBS base is the item's value.
        Assert.Equal("100.00", proc.GetElementsByTagName("gIBSCBS")(0)("vBC").InnerText)
        ' 2.00 on the base of 100.00.
        Assert.Equal("2.00", proc.GetElementsByTagName("gCBS")(0)("vCBS").InnerText)
    End Sub

    <Fact>
    Public Sub ConsultaDevolveAAutorizacaoDeUmaNotaSemRetorno()
        Dim janela = Nota(True)
        ' Sent, but the answer never came: no protocol kept, status "Sem Retorno".
        DadosNFeTests.Executa("DELETE FROM StatusInfoProt_NFe WHERE ControleNFeCabInfoProt = " & Controle & "; UPDATE Cabecalho_NFe SET AutorizadaNFeCab = 0, SemRetornoNFeCab = 1 WHERE ControleNFeCab = " & Controle)
        ' Clicked after the rows change under the open window, and before the query.
        Mensagens.Respondendo(Sub() NaJanela(Of ToolStripMenuItem)(janela, "AtuallizaToolStripMenuItem").PerformClick())
        Dim textos = Mensagens.Respondendo(Sub() Clica(janela, "BtnConsultaNFe"))
        janela.Dispose()

        ' Texts are "caption: text", as Respondendo collects them.
        Assert.Contains("Mensagem Consulta!: 100 - Autorizado o uso da NF-e", textos)
        Assert.True(Marcada("AutorizadaNFeCab"))
        Assert.False(Marcada("SemRetornoNFeCab"))
        ' The query wrote a new status row whose protocol starts with 1.
        Assert.StartsWith("100 1", Protocolos().Single())
    End Sub

    <Fact>
    Public Sub CancelamentoPelaJanela()
        Dim janela = Nota(True)
        Mensagens.Respondendo(Sub() Clica(janela, "BtnCancelarNFe"))
        janela.Dispose()

        Assert.True(Marcada("CanceladaNFeCab"))
        ' The cancel adds a 135 row and leaves the authorization's 100 row in place.
        Assert.Contains(Protocolos(), Function(p) p.StartsWith("135 "))
        Assert.Contains(Protocolos(), Function(p) p.StartsWith("100 "))
        ' The cancel's XML is named "CancNFe" plus the key.
        Assert.Single(Arquivos("7 - Canceladas"), Function(f) f.EndsWith("CancNFe" & Chave & ".xml"))
        Dim consulta As New ProtocoloNFe(TesteSefaz.Certificado(), TesteSefaz.Ambiente, Chave, TesteSefaz.CodUF, TesteSefaz.UF)
        consulta.EnviarSefaz()
        ' The service now reports the key as cancelled.
        Assert.Equal("101", consulta.GetRetConsSitNFe.cStat)
    End Sub

    <Fact>
    Public Sub CartasDeCorrecaoComSequencia()
        Dim janela = Nota(True)
        ' FrmCCe opens as a dialog; its answers come in message boxes of their own.
        Dim textos As New List(Of String)
        Dim grades As String() = Nothing
        ' The second argument runs inside the modal FrmCCe; when it returns, Respondendo closes
        ' that window.
        Mensagens.Respondendo(
            Sub() NaJanela(Of ToolStripMenuItem)(janela, "CartaDeCorreçãoToolStripMenuItem").PerformClick(),
            Sub(carta)
                For Each texto In {"Peso bruto correto: 12,5 kg", "Volumes corretos: 3 caixas"}
                    ' Each letter is created, given its text, saved, and then sent; a nested
                    ' Respondendo answers the boxes the send shows.
                    Clica(carta, "ButtonNovaNFe")
                    NaJanela(Of RichTextBox)(carta, "TextoCorrecaoRichTextBox").Text = texto
                    Clica(carta, "BtnGravar")
                    textos.AddRange(Mensagens.Respondendo(Sub() Clica(carta, "BtnEnviar")))
                Next
                ' The grids are read while FrmCCe is still open, before Respondendo closes it.
                grades = {Linhas(NaJanela(Of DataGridView)(carta, "CCe_NFeDataGridView")), Linhas(NaJanela(Of DataGridView)(carta, "DataGridView1"))}
            End Sub)
        janela.Dispose()

        ' Both sends must report 135.
        Assert.Equal(2, textos.Where(Function(t) t = "Mensagem CCe!: 135 - Evento registrado e vinculado a NF-e").Count())
        ' One row per letter in both grids: its sequence and text, its sequence and status.
        Assert.Equal({"1 Peso bruto correto: 12,5 kg;2 Volumes corretos: 3 caixas", "1 135;2 135"}, grades)
        Dim cartas As New Data.DataTable()
        Using leitor As New SqlClient.SqlDataAdapter("SELECT SeqEventoCCe, cStatusCCe, ProtocoloCCe, ControleNFeCabCCe FROM CCe_NFe WHERE ChaveNFeCCe = '" & Chave & "' ORDER BY SeqEventoCCe", DadosNFeTests.ConexaoDoPrograma)
            leitor.Fill(cartas)
        End Using
        ' The sequence numbers go 1 then 2, in that order because of ORDER BY.
        Assert.Equal({1, 2}, cartas.Rows.Cast(Of Data.DataRow)().Select(Function(r) CInt(r(0))))
        ' Every letter has status 135 and is linked to this invoice's control.
        Assert.All(cartas.Rows.Cast(Of Data.DataRow)(), Sub(r) Assert.Equal({"135", Controle.ToString()}, {r(1).ToString(), r(3).ToString()}))
        ' One XML per letter in the CCe folder.
        Assert.Equal(2, Arquivos("9 - CCe").Count(Function(f) f.Contains(Chave)))
    End Sub

    ' The same job from the main window: its menu opens the invoice list, Enter on the invoice opens FrmCCe on a
    ' letter filled for it; the letter sent is kept and printed.
    <Fact>
    Public Sub CartaDeCorrecaoPeloMenuPrincipal()
        ' Only stored: this job starts from the main window.
        Nota(True, aberta:=False)
        Dim principal As FrmPrincipalNFe = Padrao("FrmPrincipalNFe")
        principal.Show()
        ' The list window and the letter window are then taken from My.Forms, the same default
        ' instances that the menu and Enter opened.
        principal.CartaCorrecaoToolStripMenuItem.PerformClick()
        Dim lista As FrmConsultaNFe = Padrao("FrmConsultaNFe")
        ' Selects the invoice's row in the list before Enter is pressed.
        lista.Cabecalho_NFeBindingSource.Position = lista.Cabecalho_NFeBindingSource.Find("ControleNFeCab", Controle)
        Janelas.Tecla(lista.Cabecalho_NFeDataGridView, Keys.Enter)
        Dim carta As FrmCCe = Padrao("FrmCCe")
        ' Only the text is typed; there is no New or Save click here, unlike
        ' CartasDeCorrecaoComSequencia.
        carta.TextoCorrecaoRichTextBox.Text = "Peso bruto correto: 12,5 kg"
        Dim textos = Mensagens.Respondendo(Sub() Clica(carta, "BtnEnviar"))
        Dim grades = {Linhas(carta.CCe_NFeDataGridView), Linhas(carta.DataGridView1)}
        ' Button1 opens the print as a dialog; Mostrado reads it and cancels it.
        Dim impressa = Mostrado(Sub() Clica(carta, "Button1"))
        ' Disposed, not closed, like the invoice windows.
        carta.Dispose()
        principal.Dispose()

        Assert.Equal({"Mensagem CCe!: 135 - Evento registrado e vinculado a NF-e"}, textos)
        Assert.Equal({"1 Peso bruto correto: 12,5 kg", "1 135"}, grades)
        Dim cartas As New Data.DataTable()
        Using leitor As New SqlClient.SqlDataAdapter("SELECT SeqEventoCCe, cStatusCCe, ControleNFeCabCCe, CNPJEmpresaCCe, ProtocoloCCe FROM CCe_NFe WHERE ChaveNFeCCe = '" & Chave & "'", DadosNFeTests.ConexaoDoPrograma)
            leitor.Fill(cartas)
        End Using
        Dim salva = cartas.Rows.Cast(Of Data.DataRow)().Single()
        ' As the first letter for this key it gets sequence 1, and it is stored with status 135,
        ' this invoice's control and the company's CNPJ.
        Assert.Equal({"1", "135", Controle.ToString(), TesteSefaz.Cnpj}, {salva(0).ToString(), salva(1).ToString(), salva(2).ToString(), salva(3).ToString()})
        Assert.NotEqual("", salva(4).ToString())
        Assert.Single(Arquivos("9 - CCe"), Function(f) f.Contains(Chave))
        ' The print shows this invoice's Id and the letter's text.
        Assert.Equal({"NFe" & Chave, "Peso bruto correto: 12,5 kg"}, {impressa("CabNFe").Single()("IdNFeCab"), impressa("CCeNFe").Single()("TextoCorrecao")})
    End Sub

    <Fact>
    Public Sub InutilizacaoDoNumeroPelaJanela()
        Dim janela = Nota(False)
        ' A pending invoice: its number is voided from the invoice window.
        Dim textos = Mensagens.Respondendo(Sub() Clica(janela, "BtnInultilizar"))
        janela.Dispose()

        Assert.Contains("Mensagem Inutilização!: 102 - Inutilizacao de numero homologado", textos)
        Assert.True(Marcada("InultilizadaNFeCab"))
        ' A single number, so the range row has the same start and end.
        Dim numero = DadosNFeTests.Executa("SELECT NumInicialInult FROM Inultilzacao_NFe WHERE ControleNFeCabInult = " & Controle & " AND NumFinalInult = NumInicialInult")
        ' The file name ends in "-<number>-<number>.xml".
        Assert.Single(Arquivos("8 - Inutilizadas"), Function(f) f.EndsWith("-" & numero & "-" & numero & ".xml"))
    End Sub

    <Fact>
    Public Sub StatusDoServicoMostrado()
        Dim janela = Nota(False)
        ' A pending invoice is enough, because the status query does not depend on it.
        Dim textos = Menu(janela, "StatusServiçoNFeToolStripMenuItem")
        janela.Dispose()
        Assert.Contains("Status Serviço NFe!: 107 - Servico em Operacao", textos)
    End Sub

    <Fact>
    Public Sub ManifestacaoDoDestinatario()
        Dim janela = Nota(True)
        Dim textos = Menu(janela, "ManisfestacaoDestinatarioToolStripMenuItem")
        janela.Dispose()
        Assert.Contains("Mensagem Evento!: 135 - Evento registrado e vinculado a NF-e", textos)
        ' The event is stored among the status rows with 135 and a reason that contains
        ' "Confirmacao da Operacao".
        Assert.Contains(Protocolos(), Function(p) p.StartsWith("135 ") AndAlso p.Contains("Confirmacao da Operacao"))
    End Sub

    <Fact>
    Public Sub ConsultaCadastroDoDestinatario()
        Dim janela = Nota(True)
        Dim textos = Menu(janela, "CadastroNaSefazDestinatarioToolStripMenuItem")
        janela.Dispose()
        ' The recipient query answers 111 and shows the IE stored for the company.
        Assert.Contains(textos, Function(t) t.StartsWith("Mensagem Cadastro Sefaz!: 111 - ") AndAlso t.Contains("IE: 151234567"))
    End Sub

    <Fact>
    Public Sub DownloadDoXmlDaNFe()
        Dim janela = Nota(True)
        ' Menu's box texts are not needed; the test checks the file the download wrote.
        Menu(janela, "DownloadXMLToolStripMenuItem")
        janela.Dispose()
        Dim proc As New Xml.XmlDocument()
        proc.Load(Arquivos("5 - Autorizadas").Single(Function(f) f.EndsWith("NFe" & Chave & ".xml")))
        ' The downloaded file is the authorized nfeProc, and its protocol holds this key.
        Assert.Equal(Chave, proc.SelectSingleNode("//*[local-name()='protNFe']//*[local-name()='chNFe']").InnerText)
    End Sub

End Class
