Imports BraveRio
Imports BraveRio.DadosNFeDataSetTableAdapters

' An invoice inserted through the program's table adapters (issuer, header, two items, bill, authorization
' status, correction letter), for the report windows to read back.
Friend Class NotaDeTeste

    ''' <summary>
    ''' A shared constant, so the report tests can build paths such as
    ''' &lt;folder&gt;\&lt;Cnpj&gt;\Pdf from the class alone; the issuer row, the written XML and
    ''' every PDF path use this one value.
    ''' </summary>
    Friend Const Cnpj As String = "11222333000181"
    ''' <summary>
    ''' Eight hex characters of a fresh GUID, appended to names and texts so the assertions match
    ''' this test's rows and not rows that other runs left in the shared database.
    ''' </summary>
    Friend ReadOnly Marca As String = Guid.NewGuid().ToString("N").Substring(0, 8)
    ''' <summary>
    ''' Random.Next excludes its upper bound, so this ranges from 1 to 999999998; the same number is
    ''' the invoice number and the bill number, and it sits inside the key and the protocol.
    ''' </summary>
    Friend ReadOnly Numero As Integer = New Random().Next(1, 999999999)
    ''' <summary>
    ''' Fixed text, then the number padded to nine digits, then fixed text: 25 + 9 + 10 = 44
    ''' characters. Numero 42 puts 000000042 in the middle.
    ''' </summary>
    Friend ReadOnly Chave As String = "1525121122233300018155001" & Numero.ToString("000000000") & "1123456789"
    ''' <summary>
    ''' "1152500" followed by the number padded to at least eight digits: 42 gives 115250000000042.
    ''' A nine-digit number is not cut, so the protocol has 15 or 16 characters.
    ''' </summary>
    Friend ReadOnly Protocolo As String = "1152500" & Numero.ToString("00000000")
    ''' <summary>
    ''' Both controls are read back from their rows after each Update, so the child rows below can
    ''' point at the generated identities.
    ''' </summary>
    Friend ReadOnly ControleEmitente As Integer
    Friend ReadOnly ControleNFeCab As Integer

    ''' <summary>
    ''' Each table is saved through its own adapter before the next row is built. The header needs
    ''' the issuer's control, and every later row needs the header's control, which the test reads
    ''' from the row once its Update has run.
    ''' </summary>
    Friend Sub New()
        ' "Atualiza Campos": the program's schema on the SQL Server stand-in.
        Call New SQLServer2014().criarTabelaeCampos()
        Dim ds As New DadosNFeDataSet()
        Dim emitente = ds.Emitente_NFe.NewEmitente_NFeRow()
        emitente.CnpjEmitente = Cnpj
        emitente.NomeEmitente = "Empresa " & Marca
        emitente.UFEmitente = "PA"
        emitente.RegimeContabilCRTEmitente = "3"
        emitente.IdCertEmitente = ""
        ds.Emitente_NFe.AddEmitente_NFeRow(emitente)
        Call New Emitente_NFeTableAdapter().Update(ds.Emitente_NFe)
        ControleEmitente = emitente.ControleEmitente

        Dim cab = ds.Cabecalho_NFe.NewCabecalho_NFeRow()
        cab.ControleEmitNFeCab = ControleEmitente
        cab.NomeEmitNFeCab = emitente.NomeEmitente
        ' "NFe" plus the 44-character key: the form the DANFE test expects in IdNFeCab.
        cab.IdNFeCab = "NFe" & Chave
        cab.NumeroNFeCab = Numero
        cab.NomeDestNFeCab = "Cliente " & Marca
        ' 30.75 is 10.25 × 1 + 10.25 × 2, the sum of the two items below; the bill's net value
        ' matches it.
        cab.vNotaFiscalNFeCab = 30.75D
        cab.vProdutosNFeCab = 30.75D
        cab.vSubsTribNFeCab = 0D
        cab.DhEmissaoNFeCab = Date.Today
        cab.ModFreteTranspNFeCab = "9 - Sem Frete."
        cab.TipoAmbienteNFeCab = "2 - HOMOLOGAÇÃO"
        cab.PendenteNFeCab = False
        cab.AutorizadaNFeCab = True
        ds.Cabecalho_NFe.AddCabecalho_NFeRow(cab)
        Call New Cabecalho_NFeTableAdapter().Update(ds.Cabecalho_NFe)
        ControleNFeCab = cab.ControleNFeCab

        ' Item i has quantity i at 10.25 each, so the product values are 10.25 and 20.50; the
        ' items report test checks 20.5 on the second row.
        For i = 1 To 2
            Dim item = ds.Itens_NFe.NewItens_NFeRow()
            item.ControleNFeCabItensNFe = ControleNFeCab
            item.nItemNFe = i
            item.cProdutoItensNFe = "P" & i
            item.NomeProdutoItensNFe = "Produto " & i & " " & Marca
            item.qComercializacaoItensNFe = i
            item.vUnComercializacaoItensNFe = 10.25D
            item.vProdutosItensNFe = 10.25D * i
            ds.Itens_NFe.AddItens_NFeRow(item)
        Next
        ' A single Update inserts both item rows added in the loop.
        Call New Itens_NFeTableAdapter().Update(ds.Itens_NFe)

        Dim fatura = ds.Fatura_NFe.NewFatura_NFeRow()
        fatura.ControleNFeCabFat = ControleNFeCab
        ' The bill number equals the invoice number, which the DANFE test compares with
        ' nFaturaFat.
        fatura.nFaturaFat = Numero
        fatura.vLiquidoFat = 30.75D
        ds.Fatura_NFe.AddFatura_NFeRow(fatura)
        Call New Fatura_NFeTableAdapter().Update(ds.Fatura_NFe)

        Dim status = ds.StatusInfoProt_NFe.NewStatusInfoProt_NFeRow()
        status.ControleNFeCabInfoProt = ControleNFeCab
        status.ChaveNFeInfoProt = Chave
        status.nProtocoloInfoProt = Protocolo
        ' Status 100 carries the key and the protocol; the DANFE grid and its PDF read the
        ' protocol from this row.
        status.cStatusInfoProt = 100
        ds.StatusInfoProt_NFe.AddStatusInfoProt_NFeRow(status)
        Call New StatusInfoProt_NFeTableAdapter().Update(ds.StatusInfoProt_NFe)

        Dim cce = ds.CCe_NFe.NewCCe_NFeRow()
        cce.ControleNFeCabCCe = ControleNFeCab
        ' Sequence 1, with Marca in the text, so the correction letter print can be matched to
        ' this invoice.
        cce.SeqEventoCCe = 1
        cce.ChaveNFeCCe = Chave
        cce.TextoCorrecao = "Correção do endereço " & Marca
        ds.CCe_NFe.AddCCe_NFeRow(cce)
        Call New CCe_NFeTableAdapter().Update(ds.CCe_NFe)
    End Sub
End Class
