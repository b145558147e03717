' Renders a landscape DANFE for one electronic invoice onto a System.Drawing PrintDocument, with
' every coordinate in millimetres on a frame running from (2, 2) to (287, 201). A constructor
' loads the invoice, either as an NFe object with protocol data or from an XmlDocument it probes
' and deserializes, then wires BeginPrint and PrintPage and exposes the document through
' RptPrintDocument. Each PrintPage call recomputes the page count and draws the header. Page 1
' then gets the full layout (grid, labels, invoice data, first items), and later pages get the
' remaining items under a repeated column header. The pages are chained through shared fields:
' contadorProdutos holds how many items are already drawn, pagina advances at the end of
' ImprimirDetalhes, HasMorePages is raised when rows overflow while items remain, and
' InicioImpressao resets both counters before each print run. CalculaTotalPaginas repeats the
' row-height arithmetic of ImprimirDetalhes, so the two must change together.
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.IO
Imports System.Xml
Imports System.Xml.XPath
Imports System.Text.RegularExpressions
Imports BarcodeLib

Namespace Danfes
''' <summary>
''' Satisfies IDanfe through RptPrintDocument; printing is driven by the PrintDocument events wired
''' in the constructors, not by direct calls.
''' </summary>
Public Class DanfePaisagem
    Implements IDanfe

    ''' <summary>
    ''' Number of det items already drawn in the current print run; ImprimirDetalhes skips that many
    ''' items to resume where the previous page stopped, and InicioImpressao zeroes it.
    ''' </summary>
    Dim contadorProdutos As Integer = 0
    ''' <summary>
    ''' 1-based number of the page being drawn; ImprimirDanfe branches on it and the header prints
    ''' it in FOLHA n/total. Only ImprimirDetalhes advances it, at its very end.
    ''' </summary>
    Dim pagina As Integer = 1
    ''' <summary>
    ''' Page count shown in FOLHA n/total, recomputed by CalculaTotalPaginas at the start of every
    ''' page.
    ''' </summary>
    Dim totalPaginas As Integer
    ''' <summary>
    ''' Invoice being rendered; set by either constructor and read by every drawing method.
    ''' </summary>
    Dim nfe As Global.RM.MontarXml.NFe
    Dim protocolo As String 'Protocolo fornecido pela Sefaz no perído de Homologacao/Producao
    ''' <summary>
    ''' Held already formatted as dd/MM/yyyy HH:mm:ss; the header prints it after protocolo only
    ''' when protocolo is non-empty.
    ''' </summary>
    Dim dhRecbto As String 'Data e hora do recebimento do Protocolo fornecido pela Sefaz no perído de Homologacao/Producao

    'Fontes que serão utilizadas pelo Objeto
    Dim font12B As System.Drawing.Font = New System.Drawing.Font("Times New Roman", 12, FontStyle.Bold)
    Dim font12 As System.Drawing.Font = New System.Drawing.Font("Times New Roman", 12, FontStyle.Regular)

    Dim Font11 As System.Drawing.Font = New System.Drawing.Font("Times New Roman", 11, FontStyle.Regular)
    Dim font6 As System.Drawing.Font = New System.Drawing.Font("Times New Roman", 6, FontStyle.Regular)
    Dim font6Courier As System.Drawing.Font = New System.Drawing.Font("Courier New", 6, FontStyle.Regular)
    Dim font6B As System.Drawing.Font = New System.Drawing.Font("Times New Roman", 6, FontStyle.Bold)
    Dim font5 As System.Drawing.Font = New System.Drawing.Font("Times New Roman", 5, FontStyle.Regular)
    ''' <summary>
    ''' Courier New bold at 5 pt, the face of the rotated section titles in ImprimirTextos.
    ''' </summary>
    Dim font5B As System.Drawing.Font = New System.Drawing.Font("Courier New", 5, FontStyle.Bold)
    Dim font12S As System.Drawing.Font = New System.Drawing.Font("Times New Roman", 12, FontStyle.Underline)
    Dim font8 As System.Drawing.Font = New System.Drawing.Font("Times New Roman", 8, FontStyle.Regular)
    Dim font7 As System.Drawing.Font = New System.Drawing.Font("Times New Roman", 7, FontStyle.Regular)
    Dim font10 As System.Drawing.Font = New System.Drawing.Font("Times New Roman", 10, FontStyle.Regular)
    Dim font10B As System.Drawing.Font = New System.Drawing.Font("Times New Roman", 10, FontStyle.Bold)

    Dim font10S As System.Drawing.Font = New System.Drawing.Font("Times New Roman", 10, FontStyle.Underline)
    Dim font8B As System.Drawing.Font = New System.Drawing.Font("Times New Roman", 8, FontStyle.Bold)
    ''' <summary>
    ''' Used only for the line listing the cobr/dup entries in ImprimirDados.
    ''' </summary>
    Dim FontArial7 As System.Drawing.Font = New System.Drawing.Font("Arial", 7, FontStyle.Bold)


    ''' <summary>
    ''' The document callers print or preview; its BeginPrint and PrintPage handlers are attached by
    ''' the constructors, so all DANFE drawing happens inside that print run.
    ''' </summary>
    Public Property RptPrintDocument As PrintDocument Implements IDanfe.RptPrintDocument
    ''' <summary>
    ''' Footer text drawn at the bottom right of every page by ImprimirDetalhes.
    ''' </summary>
    Dim msgSoftWareHouse As String = String.Empty

    ''' <summary>
    ''' Uses an NFe object built by the caller; the protocol number and receipt time are taken as
    ''' given rather than read from XML.
    ''' </summary>
    Public Sub New(nfeRef As Global.RM.MontarXml.NFe, numProt As String, dataProt As String, msgSoftWareHouse As String)
        Me.msgSoftWareHouse = msgSoftWareHouse
        Dim printDoc As New PrintDocument

        nfe = nfeRef
        protocolo = numProt
        ' Convert.ToDateTime reads dataProt under the current culture and throws on text it cannot
        ' parse, so a bad date fails construction rather than printing.
        dhRecbto = Convert.ToDateTime(dataProt).ToString("dd/MM/yyyy HH:mm:ss")

        AddHandler printDoc.BeginPrint, AddressOf InicioImpressao
        AddHandler printDoc.PrintPage, AddressOf ImprimirDanfe
        ' Landscape is set on the default page settings so every page inherits it; the layout
        ' assumes the long side is horizontal, reaching x 287 and y 201.
        printDoc.DefaultPageSettings.Landscape = True
        ' With OriginAtMargins False the drawing origin is not shifted by the margins below, so
        ' the millimetre positions used elsewhere are measured from the Graphics origin, not from
        ' the margin.
        printDoc.OriginAtMargins = False
        ' Margins are in hundredths of an inch, so 11 is about 2.8 mm on each side.
        printDoc.DefaultPageSettings.Margins = New System.Drawing.Printing.Margins(11, 11, 11, 11)
        RptPrintDocument = printDoc
    End Sub

    ''' <summary>
    ''' Accepts the raw XML of either a bare NFe or an nfeProc wrapper carrying the authorisation
    ''' protocol, and picks the deserialisation target by probing the document.
    ''' </summary>
    Public Sub New(xmlDoc As XmlDocument, msgSoftWareHouse As String)
        Me.msgSoftWareHouse = msgSoftWareHouse
        Dim printDoc As New PrintDocument
        nfe = New Global.RM.MontarXml.NFe

        ' The XML is re-serialised and stripped of default-namespace declarations only so the
        ' unprefixed XPath paths below match; both deserialisation calls still receive the
        ' untouched xmlDoc.OuterXml.
        Dim doc As XDocument = XDocument.Parse(xmlDoc.OuterXml)
        Dim xmlString As String = Regex.Replace(doc.ToString(), "xmlns="".+""", String.Empty)
        Dim doc2 = XDocument.Parse(xmlString)

        ' A protNFe/infProt/chNFe element marks a processed invoice: its nProt and dhRecbto feed
        ' the header, and the NFe is taken out of the deserialised nfeProc. Otherwise protocolo
        ' stays Nothing and the header leaves the protocol cell empty.
        If (doc2.XPathSelectElements("nfeProc/protNFe/infProt/chNFe").Count > 0) Then
            protocolo = doc2.XPathSelectElements("nfeProc/protNFe/infProt/nProt").FirstOrDefault().Value
            dhRecbto = Convert.ToDateTime(doc2.XPathSelectElements("nfeProc/protNFe/infProt/dhRecbto").FirstOrDefault().Value).ToString("dd/MM/yyyy HH:mm:ss")
            Dim nfeProc = FuncoesNFe.DeserializarNFe(Of nfeProc)(xmlDoc.OuterXml)
            nfe = nfeProc.NFe
        Else
            nfe = FuncoesNFe.DeserializarNFe(Of Global.RM.MontarXml.NFe)(xmlDoc.OuterXml)
        End If


        ' Same page setup as the other constructor; keep both in step when changing it.
        AddHandler printDoc.BeginPrint, AddressOf InicioImpressao
        AddHandler printDoc.PrintPage, AddressOf ImprimirDanfe
        printDoc.DefaultPageSettings.Landscape = True
        printDoc.OriginAtMargins = False
        printDoc.DefaultPageSettings.Margins = New System.Drawing.Printing.Margins(11, 11, 11, 11)
        RptPrintDocument = printDoc
    End Sub

    ''' <summary>
    ''' Raised at the start of each print run, so the same document can be printed or previewed
    ''' again starting from page 1 with no items consumed.
    ''' </summary>
    Private Sub InicioImpressao(sender As Object, e As Printing.PrintEventArgs)
        pagina = 1
        contadorProdutos = 0
    End Sub

    ''' <summary>
    ''' Called once per page. The total is computed before the header because the header prints
    ''' FOLHA n/total, and the header must precede ImprimirDetalhes because that method increments
    ''' pagina at its end.
    ''' </summary>
    Private Sub ImprimirDanfe(sender As Object, e As Printing.PrintPageEventArgs)
        CalculaTotalPaginas()
        ImprimirCabecalho(e)
        ' Page 1 draws the grid, labels and invoice-level data before the items; later pages draw
        ' the items first and then only the item table frame and its column titles.
        If (pagina = 1) Then
            ImprimirDesenhoDeRetangulos(e)
            ImprimirTextos(e)
            ImprimirDados(e)
            ImprimirDetalhes(e)
        Else
            ImprimirDetalhes(e)
            ImprimirCamposDemaisPaginas(e)
        End If
    End Sub

    ''' <summary>
    ''' Dry run of the vertical layout in ImprimirDetalhes. It walks every item and adds the same
    ''' heights: 2.8 mm for the item line, 2.8 mm for each full group of three lots and for any
    ''' leftover lots, and 1 mm for the separator. It counts a new page whenever the cursor passes
    ''' the current limit while items remain. Any change to row heights or limits in
    ''' ImprimirDetalhes must be mirrored here, or FOLHA n/total will disagree with the real page
    ''' count.
    ''' </summary>
    Private Sub CalculaTotalPaginas()

        Dim YProdutoFimPagina As Single = 0
        Dim YProduto As Single = 0
        Dim contador As Integer = 0

        Dim lote As Integer
        Dim textoLote As String

        ' Page 1's item area starts at y 115 mm, just under its column titles.
        YProduto = 115

        ' The count always runs from page 1, whatever page is being printed.
        YProdutoFimPagina = 160

        totalPaginas = 1

        contador = 0

        For Each produto As det In nfe.infNFe.det
            contador += 1
            YProduto += 2.8F
            lote = 0
            textoLote = String.Empty
            ' Lots go three per line: an item with four lots adds 2.8 (item line) + 2.8 (first
            ' three lots) + 2.8 (the fourth) + 1, i.e. 9.4 mm.
            For Each medicamento In produto.prod.rastro
                lote += 1
                textoLote += If(String.IsNullOrEmpty(textoLote), Nothing, " ") + "Lote: " + medicamento.nLote + " Qtd: " + Convert.ToDecimal(medicamento.qLote).ToString("#.##", FuncoesNFe.ptBR)
                If lote = 3 Then
                    lote = 0
                    textoLote = String.Empty
                    YProduto += 2.8F
                End If
            Next
            If textoLote <> String.Empty Then
                YProduto += 2.8F
            End If
            'Verifica se vai extrapolar a área destinada ao conteúdo dos produtos yProdutoFimPagina
            YProduto += 1
            ' With plain items each row takes 3.8 mm. Page 1 overflows after the 12th item (115 +
            ' 12 × 3.8 = 160.6 > 160), and a continuation page from 52 to 195 holds 38 (52 + 38 ×
            ' 3.8 = 196.4), so sixty items give 12 + 38 + 10 and totalPaginas = 3. The contador
            ' test stops a page being added after the last item.
            If (YProduto > YProdutoFimPagina And contador < nfe.infNFe.det.Count) Then
                totalPaginas += 1
                ' Continuation pages use the 52–195 band, the same limits ImprimirDetalhes uses.
                YProduto = 52
                YProdutoFimPagina = 195
            End If

        Next

    End Sub

    ''' <summary>
    ''' Draws what every page repeats: the outer frame, the rotated receipt stub on the left, the
    ''' issuer block, the DANFE box with FOLHA n/total, the access-key barcode and key text, the
    ''' operation nature and protocol, and the issuer IE, IE-ST and CNPJ.
    ''' </summary>
    Private Sub ImprimirCabecalho(graphicsSaida As Printing.PrintPageEventArgs)
        Dim pen As New Pen(Brushes.Black, 0.2F)

        ' Fix truncates this to 27, the x of the rotation centre used for the receipt stub text.
        Dim larguraR3 As Double = 27.5

        ' The header is the first thing drawn on each page, so it sets millimetres before any
        ' coordinate is used.
        graphicsSaida.Graphics.PageUnit = GraphicsUnit.Millimeter

        ' desenha o quadrado com o numero da pagina
        graphicsSaida.Graphics.DrawRectangle(pen, 157, 14, 5, 5)

        ' linhas externas do topo do DANFE
        graphicsSaida.Graphics.DrawLine(pen, 2, 201, 2, 2)

        ' dados emitente
        graphicsSaida.Graphics.DrawLine(pen, 23, 201, 23, 2)
        ' The rule at x 12 from y 36 down separates the stub's title column (x 2–12) from its
        ' fill-in column (x 12–23); the box above y 36 holds the invoice number and series.
        graphicsSaida.Graphics.DrawLine(pen, 12, 201, 12, 36)
        graphicsSaida.Graphics.DrawLine(pen, 2, 36, 23, 36)

        ' dados destinatário
        graphicsSaida.Graphics.DrawLine(pen, 12, 137, 23, 137)

        ' NOTA FISCAL
        graphicsSaida.Graphics.DrawLine(pen, 287, 201, 287, 2)
        ' Rows under the header: y 33–40 holds operation nature and protocol, y 40–47 holds IE,
        ' IE-ST and CNPJ. Labels sit 0.2 mm and values 3.2 mm below each rule.
        graphicsSaida.Graphics.DrawLine(pen, 23, 33, 287, 33)
        graphicsSaida.Graphics.DrawLine(pen, 23, 40, 287, 40)
        graphicsSaida.Graphics.DrawLine(pen, 23, 47, 287, 47)

        ' linhas internas do topo do DANFE
        graphicsSaida.Graphics.DrawLine(pen, 2, 2, 287, 2)
        graphicsSaida.Graphics.DrawLine(pen, 2, 201, 287, 201)

        ' NOTA FISCAL
        graphicsSaida.Graphics.DrawLine(pen, 130, 2, 130, 33)
        ' x 130–166 is the DANFE title box; x 166–287 holds the barcode (to y 15), the access key
        ' (15–22) and the consultation text (22–33).
        graphicsSaida.Graphics.DrawLine(pen, 166, 2, 166, 40)
        ' Splits the y 40–47 row into the IE, IE-ST and CNPJ cells whose labels start at x 25, 113
        ' and 202.
        graphicsSaida.Graphics.DrawLine(pen, 112, 40, 112, 47)
        graphicsSaida.Graphics.DrawLine(pen, 201, 40, 201, 47)

        graphicsSaida.Graphics.DrawLine(pen, 166, 15, 287, 15)
        graphicsSaida.Graphics.DrawLine(pen, 166, 22, 287, 22)

        ' DANFE
        graphicsSaida.Graphics.DrawString("NOTA", font12, Brushes.Black, 6.3F, 2)
        graphicsSaida.Graphics.DrawString("FISCAL", font12, Brushes.Black, 5.3F, 6)
        graphicsSaida.Graphics.DrawString("Nº", font12B, Brushes.Black, 10.3F, 11)
        ' Invoice number padded to nine digits with quoted literal dots, which stops them being
        ' read as decimal separators: nNF 1234 prints as 000.001.234. Int32.Parse throws if nNF is
        ' not an integer.
        graphicsSaida.Graphics.DrawString((Int32.Parse(nfe.infNFe.ide.nNF).ToString("000'.'000'.'000", FuncoesNFe.ptBR)), font10B, Brushes.Black, 2.6F, 17)
        graphicsSaida.Graphics.DrawString("SÉRIE " & nfe.infNFe.ide.serie, font12, Brushes.Black, 5.0F, 24)

        ' The logo is read from LogoNFe.jpg in the process's current working directory; when the
        ' file is absent the area stays blank.
        Dim CaminhoLogo As String = Directory.GetCurrentDirectory & "\LogoNFe.jpg"
        If File.Exists(CaminhoLogo) Then
            graphicsSaida.Graphics.DrawImage(Image.FromFile(CaminhoLogo), 24, 3, 35, 28)
        End If

        Dim xLgr As String = String.Empty
        Dim xMun As String = String.Empty
        Dim uf As String = String.Empty
        Dim cep As String = String.Empty
        Dim fone As String = String.Empty

        With nfe.infNFe.emit.enderEmit
            xLgr = .xLgr
            ' The street number is appended only when both street and number are present.
            If Not String.IsNullOrEmpty(xLgr) AndAlso Not String.IsNullOrEmpty(.nro) Then
                xLgr = xLgr & ", " & .nro
            End If
            xMun = .xMun
            uf = .UF
            ' Convert.ToInt32 drops a leading zero and the 00000-000 mask restores it: CEP
            ' 01310100 becomes 01310-100.
            cep = "CEP: " & Convert.ToInt32(.CEP).ToString("00000-000", FuncoesNFe.ptBR)
            fone = "FONE: " & .fone
        End With

        ' DADOS DO EMITENTE
        graphicsSaida.Graphics.DrawString(nfe.infNFe.emit.xNome.QuebrarString(30), font10B, Brushes.Black, 60, 5, New StringFormat)
        graphicsSaida.Graphics.DrawString(xLgr, font7, Brushes.Black, 60, 15, New StringFormat)
        graphicsSaida.Graphics.DrawString(nfe.infNFe.emit.enderEmit.xBairro & " - " & cep, font7, Brushes.Black, 60, 19)
        ' UF is appended after a comma only when present.
        graphicsSaida.Graphics.DrawString(xMun & If(String.IsNullOrEmpty(uf), Nothing, ", " & uf), font7, Brushes.Black, 60, 23)
        graphicsSaida.Graphics.DrawString(fone, font7, Brushes.Black, 60, 27)

        ' DANFE
        graphicsSaida.Graphics.DrawString("DANFE", font12B, Brushes.Black, 140, 2)
        graphicsSaida.Graphics.DrawString("DOCUMENTO AUXILIAR DA", font7, Brushes.Black, 131.2F, 7)
        graphicsSaida.Graphics.DrawString("NOTA FISCAL ELETRÔNICA", font7, Brushes.Black, 131.5F, 10)
        graphicsSaida.Graphics.DrawString("0 - ENTRADA", font7, Brushes.Black, 134.5F, 13.5F)
        graphicsSaida.Graphics.DrawString("1 - SAÍDA", font7, Brushes.Black, 134.5F, 17)
        graphicsSaida.Graphics.DrawString("N.º " + (Int32.Parse(nfe.infNFe.ide.nNF).ToString("000'.'000'.'000", FuncoesNFe.ptBR)), font10B, Brushes.Black, 131.5F, 21)
        graphicsSaida.Graphics.DrawString("SÉRIE " & nfe.infNFe.ide.serie, font10B, Brushes.Black, 131.5F, 25)
        ' Read before ImprimirDetalhes increments pagina, so this shows the page being drawn.
        graphicsSaida.Graphics.DrawString("FOLHA " & pagina & "/" & totalPaginas, font10B, Brushes.Black, 131.5F, 29)

        ' DADOS GERAIS
        Dim chaveNfe As String = nfe.infNFe.Id.Replace("NFe", "")

        ' The access key is the infNFe Id without its NFe prefix, encoded in Code 128 set C into a
        ' 280 × 40 pixel image.
        Dim b As New Barcode
        Dim Width As Integer = 280
        Dim Height As Integer = 40
        b.Alignment = AlignmentPositions.LEFT

        ' Inside this class the bare name TYPE resolves to the nested enum declared at the end of
        ' the class, not to a same-named imported type.
        Dim tipo As TYPE = TYPE.CODE128C
        Dim img As Image = b.Encode(tipo, chaveNfe.Trim, Color.Black, Color.White, Width, Height)

        Dim g As Graphics = graphicsSaida.Graphics
        ' The bitmap is scaled into a 100 × 11 mm box at (178, 3), the cell above the y 15 rule.
        g.DrawImage(img, 178, 3, 100, 11)

        g.DrawString("CHAVE DE ACESSO", font6, Brushes.Black, 167.0F, 15.2F)
        g.DrawString("Consulta de autenticidade no portal nacional da NF-e", Font11, Brushes.Black, 167.0F, 22.0F)
        g.DrawString("www.nfe.fazenda.gov.br/portal", Font11, Brushes.Black, 167.0F, 26.0F)
        g.DrawString("ou no site da Sefaz Autorizadora", Font11, Brushes.Black, 220.9F, 26.0F)
        g.DrawString("NATUREZA DA OPERAÇÃO", font6, Brushes.Black, 25.0F, 33.2F)
        g.DrawString("PROTOCOLO DE AUTORIZAÇÃO DE USO", font6, Brushes.Black, 167.0F, 33.2F)
        g.DrawString("INSCRIÇÃO ESTADUAL", font6, Brushes.Black, 25.0F, 40.2F)
        g.DrawString("INSCR. ESTADUAL DO SUBST. TRIBUT.", font6, Brushes.Black, 113.0F, 40.2F)
        g.DrawString("CNPJ", font6, Brushes.Black, 202.0F, 40.2F)

        'Formatação da Chave
        Dim chave As String = String.Empty
        ' Groups the key four characters at a time with a space after each group, trailing one
        ' included: a 44-character key yields 11 groups.
        Dim cont As Integer = 0
        For i As Int16 = 0 To chaveNfe.Length - 1
            cont += 1
            chave += chaveNfe.Substring(i, 1)
            If cont = 4 Then
                cont = 0
                chave += " "
            End If
        Next
        g.DrawString(chave, font8B, Brushes.Black, 167.0F, 18.0F)
        ' tpNF is written inside the small 5 mm box at (157, 14), beside the 0 - ENTRADA / 1 -
        ' SAÍDA legend.
        g.DrawString(nfe.infNFe.ide.tpNF, font10, Brushes.Black, 158.0F, 14.5F)

        g.DrawString(nfe.infNFe.ide.natOp, font10, Brushes.Black, 25.0F, 36.2F)
        ' The protocol cell is filled only when the XML carried protNFe or the caller supplied a
        ' number.
        If Not String.IsNullOrEmpty(protocolo) Then g.DrawString(protocolo + " - " + dhRecbto, font10, Brushes.Black, 167.0F, 36.2F)

        g.DrawString(nfe.infNFe.emit.IE, font10, Brushes.Black, 25.0F, 43.2F)
        g.DrawString(nfe.infNFe.emit.IEST, font10, Brushes.Black, 113.0F, 43.2F)

        ' CNPJ mask with quoted literals: 12345678000195 prints as 12.345.678/0001-95.
        g.DrawString(Convert.ToInt64(nfe.infNFe.emit.CNPJ).ToString("00'.'000'.'000'/'0000'-'00", FuncoesNFe.ptBR), font10, Brushes.Black, 202.0F, 43.2F)

        'Verso da nota
        Dim sf As StringFormat = Nothing
        ' The transform is rotated 180° about (27, 65) and the vertical string format makes each
        ' line read bottom-to-top. A point (x, y) in the rotated space lands at (54 − x, 130 − y),
        ' so (48, −71) puts RECEBEMOS DE at x 6 on the bottom edge, y 201.
        Dim rot As Point = New Point
        ' Graphics.Transform returns a copy, so the rotation takes effect only when it is assigned
        ' back.
        Dim pm As Matrix = g.Transform
        sf = New StringFormat(StringFormatFlags.DirectionVertical)
        rot = New System.Drawing.Point(CInt(Fix(larguraR3)), 65)
        pm.RotateAt(180.0F, rot)
        g.Transform = pm
        rot = New System.Drawing.Point(48, (-71))

        g.Transform = pm
        g.DrawString("RECEBEMOS DE " & nfe.infNFe.emit.xNome, font8B, Brushes.Black, rot, sf)
        rot = New Point(45, (-71))

        g.Transform = pm
        g.DrawString("OS PRODUTOS OU SERVIÇOS CONSTANTES NA NOTA FISCAL ELETRÔNICA INDICADA AO LADO", font6, Brushes.Black, rot, sf)
        ' (42, −71) and (42, −6) land at x 12, y 201 and y 136: the fill-in column, on either side
        ' of the rule at y 137.
        rot = New Point(42, (-71))

        g.Transform = pm
        g.DrawString("DATA E HORA", font6, Brushes.Black, rot, sf)
        rot = New Point(42, (-6))

        g.Transform = pm
        g.DrawString("IDENTIFICAÇÃO DO RECEBEDOR", font6, Brushes.Black, rot, sf)
        ' Resets only the world transform; PageUnit stays in millimetres for the methods that draw
        ' after this one.
        g.ResetTransform()
        'Final da Verso
    End Sub

    ''' <summary>
    ''' Fills page 1's data cells drawn by ImprimirDesenhoDeRetangulos and labelled by
    ''' ImprimirTextos. These cover recipient, cobr/dup entries, dates, tax totals, carrier and
    ''' volumes, ISSQN and additional info. Each value sits 3 mm under its label, e.g. label at 47.2
    ''' and value at 50.2.
    ''' </summary>
    Private Sub ImprimirDados(graphicsSaida As Printing.PrintPageEventArgs)

        Dim g As Graphics = graphicsSaida.Graphics

        g.PageUnit = GraphicsUnit.Millimeter
        Dim _cnpjdest As String = String.Empty
        Dim _cpfdest As String = String.Empty
        Dim endestre As String = String.Empty

        ' DESTINATÁRIO
        _cnpjdest = String.Empty
        _cpfdest = String.Empty
        endestre = String.Empty

        With nfe.infNFe.dest
            ' A recipient with a CNPJ shows it; otherwise the CPF is masked, e.g. 12345678909 as
            ' 123.456.789-09.
            If .CNPJ IsNot Nothing Then
                _cnpjdest = Convert.ToInt64(.CNPJ).ToString("00'.'000'.'000'/'0000'-'00", FuncoesNFe.ptBR)
            Else
                _cpfdest = Convert.ToInt64(.CPF).ToString("000'.'000'.'000'-'00", FuncoesNFe.ptBR)
            End If
        End With

        With nfe.infNFe.dest.enderDest
            endestre = .xLgr
            ' As for the issuer, the number is appended only when both street and number are
            ' present.
            If Not String.IsNullOrEmpty(endestre) AndAlso Not String.IsNullOrEmpty(.nro) Then
                endestre = endestre & ", " & .nro
            End If
        End With

        g.DrawString(nfe.infNFe.dest.xNome, font10, Brushes.Black, 31.0F, 50.2F)
        g.DrawString(If(Not String.IsNullOrEmpty(_cnpjdest), _cnpjdest, _cpfdest), font10, Brushes.Black, 187.0F, 50.2F)

        g.DrawString(endestre, font10, Brushes.Black, 31.0F, 57.2F)
        g.DrawString(nfe.infNFe.dest.enderDest.xBairro, font10, Brushes.Black, 156.0F, 57.2F)
        ' Same CEP mask as the issuer's address.
        g.DrawString(Convert.ToInt32(nfe.infNFe.dest.enderDest.CEP).ToString("00000-000", FuncoesNFe.ptBR), font10, Brushes.Black, 210, 57.2F)

        g.DrawString(nfe.infNFe.dest.enderDest.xMun, font10, Brushes.Black, 31.0F, 64.2F)
        g.DrawString(nfe.infNFe.dest.enderDest.fone, font10, Brushes.Black, 126.0F, 64.2F)
        g.DrawString(nfe.infNFe.dest.enderDest.UF, font10, Brushes.Black, 175.0F, 64.2F)
        g.DrawString(nfe.infNFe.dest.IE, font10, Brushes.Black, 187.0F, 64.2F)

        Dim valoresDupicatas As String = String.Empty
        ' Every cobr dup goes on one line at y 71, joined by "  |  ", each as Venc with a
        ' dd/MM/yyyy date and Valor with N format. Without cobr the line is empty, and drawing at
        ' a point means a long list is not wrapped.
        If nfe.infNFe.cobr IsNot Nothing Then
            For Each dup In nfe.infNFe.cobr.dup
                valoresDupicatas +=
                    If(valoresDupicatas = String.Empty, Nothing, "  |  ") +
                    "Venc: " + Convert.ToDateTime(dup.dVenc).ToString("dd/MM/yyyy") +
                    " Valor: " + Convert.ToDecimal(dup.vDup).ToString("N", FuncoesNFe.ptBR)
            Next
        End If
        g.DrawString(valoresDupicatas, FontArial7, Brushes.Black, 31, 71)

        ' The emission date, then the entry/exit date and its time.
        g.DrawString(Convert.ToDateTime(nfe.infNFe.ide.dhEmi).ToString("dd/MM/yyyy"), font10, Brushes.Black, 247.0F, 50.2F)
        g.DrawString(Convert.ToDateTime(nfe.infNFe.ide.dhSaiEnt).ToString("dd/MM/yyyy"), font10, Brushes.Black, 247.0F, 57.2F)
        g.DrawString(Convert.ToDateTime(nfe.infNFe.ide.dhSaiEnt).ToString("HH:mm:ss"), font10, Brushes.Black, 247.0F, 64.2F)

        ' CALCULO DO IMPOSTO
        Dim sf2 As New StringFormat()
        ' Far alignment right-justifies each total inside a rectangle as wide as its cell, so
        ' amounts line up against the cell's right edge.
        sf2.Alignment = StringAlignment.Far
        g.DrawString(Convert.ToDecimal(nfe.infNFe.total.ICMSTot.vBC).ToString("N", FuncoesNFe.ptBR), font10, Brushes.Black, New RectangleF(31.0F, 78.2F, 51, font10.Height), sf2)
        g.DrawString(Convert.ToDecimal(nfe.infNFe.total.ICMSTot.vICMS).ToString("N", FuncoesNFe.ptBR), font10, Brushes.Black, New RectangleF(83.0F, 78.2F, 51, font10.Height), sf2)
        g.DrawString(Convert.ToDecimal(nfe.infNFe.total.ICMSTot.vBCST).ToString("N", FuncoesNFe.ptBR), font10, Brushes.Black, New RectangleF(135, 78.2F, 51, font10.Height), sf2)
        g.DrawString(Convert.ToDecimal(nfe.infNFe.total.ICMSTot.vProd).ToString("N", FuncoesNFe.ptBR), font10, Brushes.Black, New RectangleF(236.0F, 78.2F, 42, font10.Height), sf2)
        g.DrawString(Convert.ToDecimal(nfe.infNFe.total.ICMSTot.vFrete).ToString("N", FuncoesNFe.ptBR), font10, Brushes.Black, New RectangleF(31.0F, 85.2F, 43, font10.Height), sf2)
        g.DrawString(Convert.ToDecimal(nfe.infNFe.total.ICMSTot.vSeg).ToString("N", FuncoesNFe.ptBR), font10, Brushes.Black, New RectangleF(76.0F, 85.2F, 40, font10.Height), sf2)
        g.DrawString(Convert.ToDecimal(nfe.infNFe.total.ICMSTot.vDesc).ToString("N", FuncoesNFe.ptBR), font10, Brushes.Black, New RectangleF(118, 85.2F, 40, font10.Height), sf2)
        g.DrawString(Convert.ToDecimal(nfe.infNFe.total.ICMSTot.vOutro).ToString("N", FuncoesNFe.ptBR), font10, Brushes.Black, New RectangleF(160, 85.2F, 40, font10.Height), sf2)
        g.DrawString(Convert.ToDecimal(nfe.infNFe.total.ICMSTot.vIPI).ToString("N", FuncoesNFe.ptBR), font10, Brushes.Black, New RectangleF(202, 85.2F, 40, font10.Height), sf2)
        g.DrawString(Convert.ToDecimal(nfe.infNFe.total.ICMSTot.vNF).ToString("N", FuncoesNFe.ptBR), font10, Brushes.Black, New RectangleF(236, 85.2F, 42, font10.Height), sf2)

        ' TRANSPORTADOR
        If nfe.infNFe.transp IsNot Nothing Then
            Dim cnpj As String = String.Empty
            Dim cpf As String = String.Empty
            Dim rntc As String = String.Empty
            Dim placa As String = String.Empty
            Dim ufVeic As String = String.Empty

            If nfe.infNFe.transp IsNot Nothing Then
                If nfe.infNFe.transp.transporta IsNot Nothing Then
                    If nfe.infNFe.transp.transporta.CNPJ IsNot Nothing Then cnpj = Convert.ToInt64(nfe.infNFe.transp.transporta.CNPJ).ToString("00'.'000'.'000'/'0000'-'00", FuncoesNFe.ptBR)
                    If nfe.infNFe.transp.transporta.CPF IsNot Nothing Then cpf = Convert.ToInt64(nfe.infNFe.transp.transporta.CPF).ToString("000'.'000'.'000'-'00", FuncoesNFe.ptBR)
                    g.DrawString(nfe.infNFe.transp.transporta.xNome, font10, Brushes.Black, 31.0F, 92.2F)
                End If
                ' modFrete lands inside the small box at (161, 92) drawn by
                ' ImprimirDesenhoDeRetangulos, beside the 0-EMITENTE / 1-DESTINATARIO legend.
                g.DrawString(nfe.infNFe.transp.modFrete, font10, Brushes.Black, 162.0F, 92.2F)
            End If

            If nfe.infNFe.transp.veicTransp IsNot Nothing Then
                g.DrawString(nfe.infNFe.transp.veicTransp.RNTC, font10, Brushes.Black, 168.0F, 92.2F)
                g.DrawString(nfe.infNFe.transp.veicTransp.placa, font10, Brushes.Black, 196.0F, 92.2F)
                g.DrawString(nfe.infNFe.transp.veicTransp.UF, font10, Brushes.Black, 232.0F, 92.2F)
            End If

            ' CNPJ wins over CPF when both are set, since cnpj is tested first.
            g.DrawString(If(Not String.IsNullOrEmpty(cnpj), cnpj, cpf), font10, Brushes.Black, 244.0F, 92.2F)


            If nfe.infNFe.transp.transporta IsNot Nothing Then
                g.DrawString(nfe.infNFe.transp.transporta.xEnder, font10, Brushes.Black, 31.0F, 99.2F)
                g.DrawString(nfe.infNFe.transp.transporta.xMun, font10, Brushes.Black, 144.0F, 99.2F)
                g.DrawString(nfe.infNFe.transp.transporta.UF, font10, Brushes.Black, 232.0F, 99.2F)
                g.DrawString(nfe.infNFe.transp.transporta.IE, font10, Brushes.Black, 244.0F, 99.2F)
            End If

            If nfe.infNFe.transp.vol IsNot Nothing Then
                g.DrawString(nfe.infNFe.transp.vol.qVol.ToString(), font10, Brushes.Black, 31.0F, 106.2F)
                g.DrawString(nfe.infNFe.transp.vol.esp, font10, Brushes.Black, 65.0F, 106.2F)
                g.DrawString(nfe.infNFe.transp.vol.marca, font10, Brushes.Black, 101.0F, 106.2F)
                g.DrawString(nfe.infNFe.transp.vol.nVol, font10, Brushes.Black, 144.0F, 106.2F)
            End If
        End If

        ' CALCULO DO ISSQN
        If nfe.infNFe.total.ISSQNTot IsNot Nothing Then
            ' ISSQN values print only when ISSQNTot exists, with a fixed 0.00 format instead of
            ' the FuncoesNFe.ptBR N format used for the ICMS totals.
            g.DrawString(nfe.infNFe.emit.IM, font10, Brushes.Black, 31.0F, 166.2F)
            g.DrawString(nfe.infNFe.total.ISSQNTot.vServ.ToString("0.00"), font10, Brushes.Black, 97.0F, 166.2F)
            g.DrawString(nfe.infNFe.total.ISSQNTot.vBC.ToString("0.00"), font10, Brushes.Black, 160.0F, 166.2F)
            g.DrawString(nfe.infNFe.total.ISSQNTot.vISS.ToString("0.00"), font10, Brushes.Black, 226.0F, 166.2F)
        End If

        ' DADOS ADICIONAIS

        sf2.Alignment = StringAlignment.Near
        ' sf2 is reused with Near alignment; the layout rectangle makes infCpl wrap within 190 ×
        ' 30 mm and cuts off what does not fit.
        If nfe.infNFe.infAdic IsNot Nothing Then
            g.DrawString(nfe.infNFe.infAdic.infCpl, font5, Brushes.Black, New RectangleF(31.0F, 173.2F, 190, 30), sf2)
        End If
    End Sub

    ''' <summary>
    ''' Frame for the item table on continuation pages. Column rules run from y 47 to the bottom
    ''' edge at the same x positions as page 1 (64, 136 … 279), and the column titles sit in a 5 mm
    ''' band above the rule at y 52. It runs after ImprimirDetalhes and reads no page state.
    ''' </summary>
    Private Sub ImprimirCamposDemaisPaginas(graphicsSaida As Printing.PrintPageEventArgs)

        Dim g As Graphics = graphicsSaida.Graphics


        g.PageUnit = GraphicsUnit.Millimeter
        Dim pen As New Pen(Brushes.Black, 0.1F)
        ' The rule at y 52 matches the continuation start YProduto = 52 in ImprimirDetalhes and
        ' CalculaTotalPaginas.
        g.DrawLine(pen, 23, 52, 287, 52)
        g.DrawLine(pen, 64, 47, 64, 201)
        g.DrawLine(pen, 136, 47, 136, 201)
        g.DrawLine(pen, 146, 47, 146, 201)
        g.DrawLine(pen, 151, 47, 151, 201)
        g.DrawLine(pen, 157, 47, 157, 201)
        g.DrawLine(pen, 163, 47, 163, 201)
        g.DrawLine(pen, 171, 47, 171, 201)
        g.DrawLine(pen, 187, 47, 187, 201)
        g.DrawLine(pen, 201, 47, 201, 201)
        g.DrawLine(pen, 214, 47, 214, 201)
        g.DrawLine(pen, 226, 47, 226, 201)
        g.DrawLine(pen, 244, 47, 244, 201)
        g.DrawLine(pen, 259, 47, 259, 201)
        g.DrawLine(pen, 269, 47, 269, 201)
        g.DrawLine(pen, 279, 47, 279, 201)

        g.DrawString("CÓDIGO", font5, Brushes.Black, 34.0F, 48.2F)
        g.DrawString("DESCRIÇÃO DOS PRODUTOS/SERVIÇOS", font5, Brushes.Black, 78.0F, 48.2F)
        g.DrawString("NCM/SH", font5, Brushes.Black, 137.0F, 48.2F)
        g.DrawString("CST", font5, Brushes.Black, 146.5F, 48.2F)
        g.DrawString("CFOP", font5, Brushes.Black, 151.5F, 48.2F)
        g.DrawString("UNID", font5, Brushes.Black, 157.5F, 48.2F)
        g.DrawString("QUANT.", font5, Brushes.Black, 163.5F, 48.2F)
        g.DrawString("VALOR UNIT", font5, Brushes.Black, 171.5F, 48.2F)
        g.DrawString("VALOR TOTAL", font5, Brushes.Black, 187.5F, 48.2F)
        g.DrawString("B.CALC.ICMS", font5, Brushes.Black, 201.1F, 48.2F)
        g.DrawString("VALOR ICMS", font5, Brushes.Black, 214.5F, 48.2F)
        g.DrawString("B.CALC.ICMS ST", font5, Brushes.Black, 227.3F, 48.2F)
        g.DrawString("VALOR ICMS ST", font5, Brushes.Black, 244.5F, 48.2F)
        g.DrawString("VALOR IPI", font5, Brushes.Black, 259.5F, 48.2F)
        ' The ALÍQ titles are split over two lines (47.5 and 49.8) to fit the 10 mm and 8 mm
        ' columns at x 269–279 and 279–287.
        g.DrawString("ALÍQ", font5, Brushes.Black, 271.5F, 47.5F)
        g.DrawString("ICMS", font5, Brushes.Black, 271.5F, 49.8F)
        g.DrawString("ALÍQ", font5, Brushes.Black, 281.0F, 47.5F)
        g.DrawString("IPI", font5, Brushes.Black, 282.0F, 49.8F)
    End Sub

    ''' <summary>
    ''' Draws item rows from the first item not yet printed, moving a vertical cursor down the page.
    ''' When a row ends past the limit and items remain, it sets HasMorePages and stops, leaving
    ''' contadorProdutos at the resume point. It then writes the footer message and advances pagina.
    ''' </summary>
    Private Sub ImprimirDetalhes(graphicsSaida As Printing.PrintPageEventArgs)
        Dim YProduto As Single = 0
        Dim yProdutoFimPagina As Integer = 0
        Dim contador As Integer = 0
        Dim sf3 As New StringFormat()
        Dim lote As Integer = 0
        Dim textoLote As String = Nothing

        Dim pen As New Pen(Brushes.Black, 0.1F)
        sf3.Alignment = StringAlignment.Center
        ' Page 1 rows run from y 115 to 160, above the ISSQN band at 163; later pages run from 52
        ' to 195.
        If pagina = 1 Then
            YProduto = 115

        Else
            YProduto = 52

        End If
        If pagina = 1 Then
            yProdutoFimPagina = 160
        Else
            yProdutoFimPagina = 195
        End If
        Dim g As Graphics = graphicsSaida.Graphics
        contador = 0
        For Each produto As det In nfe.infNFe.det
            ' Items before contadorProdutos were drawn on earlier pages and are skipped; contador
            ' is the item's position in det.
            If contador >= contadorProdutos Then
                Dim vlr_aliq_ipi As String = String.Empty
                Dim vlr_ipi As String = String.Empty
                Dim Vlr_bcICMS As String = String.Empty
                Dim Vlr_icms As String = String.Empty
                Dim Vlr_aliq_icms As String = String.Empty
                Dim Vlr_bcICMSSub As String = String.Empty
                Dim Vlr_ICMSSub As String = String.Empty
                Dim CST As String = String.Empty
                ' IPI cells stay blank unless the item has IPITrib.
                If produto.imposto.IPI IsNot Nothing AndAlso produto.imposto.IPI.IPITrib IsNot Nothing Then
                    vlr_aliq_ipi = Convert.ToDecimal(produto.imposto.IPI.IPITrib.pIPI).ToString("N", FuncoesNFe.ptBR)
                    vlr_ipi = Convert.ToDecimal(produto.imposto.IPI.IPITrib.vIPI).ToString("N", FuncoesNFe.ptBR)
                End If

                ' GetIcms is given the emitter's CRT and the item along with the CST and ICMS
                ' strings drawn below.
                FuncoesNFe.GetIcms(nfe.infNFe.emit.CRT, produto, CST, Vlr_bcICMS, Vlr_icms, Vlr_aliq_icms, Vlr_bcICMSSub, Vlr_ICMSSub)

                g.DrawString(produto.prod.cProd, font6, Brushes.Black, 31.0F, YProduto)
                g.DrawString(produto.prod.xProd, font6, Brushes.Black, 65.0F, YProduto)
                g.DrawString(produto.prod.NCM, font6, Brushes.Black, 136.5F, YProduto)
                g.DrawString(CST, font6, Brushes.Black, 146.5F, YProduto)
                g.DrawString(produto.prod.CFOP, font6, Brushes.Black, 151.5F, YProduto)
                g.DrawString(produto.prod.uCom, font6, Brushes.Black, 157.5F, YProduto)
                ' Numeric cells are centred in fixed-width rectangles so they stay between their
                ' column rules.
                g.DrawString(produto.prod.qCom.ToString("0.00"), font6, Brushes.Black, New RectangleF(164.0F, YProduto, 8, font6.Height), sf3)
                g.DrawString(Convert.ToDecimal(produto.prod.vUnCom).ToString("N", FuncoesNFe.ptBR), font6, Brushes.Black, New RectangleF(175.0F, YProduto, 17, font6.Height), sf3)
                g.DrawString(Convert.ToDecimal(produto.prod.vProd).ToString("N", FuncoesNFe.ptBR), font6, Brushes.Black, New RectangleF(190.0F, YProduto, 15, font6.Height), sf3)
                g.DrawString(Vlr_bcICMS, font6, Brushes.Black, New RectangleF(204.0F, YProduto, 14, font6.Height), sf3)
                g.DrawString(Vlr_icms, font6, Brushes.Black, New RectangleF(217.0F, YProduto, 12, font6.Height), sf3)
                g.DrawString(Vlr_bcICMSSub, font6, Brushes.Black, New RectangleF(231.0F, YProduto, 16, font6.Height), sf3)
                g.DrawString(Vlr_ICMSSub, font6, Brushes.Black, New RectangleF(247.0F, YProduto, 15, font6.Height), sf3)
                g.DrawString(vlr_ipi, font6, Brushes.Black, New RectangleF(261.0F, YProduto, 10, font6.Height), sf3)

                g.DrawString(Vlr_aliq_icms, font6, Brushes.Black, New RectangleF(271, YProduto, 10, font6.Height), sf3)
                g.DrawString(vlr_aliq_ipi, font6, Brushes.Black, New RectangleF(279, YProduto, 10, font6.Height), sf3)
                YProduto += 2.8F
                lote = 0
                textoLote = String.Empty
                ' Lots from rastro are printed under the description at x 65, three per line, each
                ' as Lote and Qtd. The #.## mask drops trailing decimals, so a quantity of 10
                ' prints as 10 and zero prints nothing.
                For Each medicamento In produto.prod.rastro
                    lote += 1
                    textoLote += If(String.IsNullOrEmpty(textoLote), Nothing, " ") + "Lote: " + medicamento.nLote + " Qtd: " + Convert.ToDecimal(medicamento.qLote).ToString("#.##", FuncoesNFe.ptBR)
                    If lote = 3 Then
                        g.DrawString(textoLote, font5, Brushes.Black, 65, YProduto)
                        lote = 0
                        textoLote = String.Empty
                        YProduto += 2.8F
                    End If

                Next
                If textoLote <> String.Empty Then
                    g.DrawString(textoLote, font5, Brushes.Black, 65, YProduto)
                    YProduto += 2.8F
                End If

                ' Separator under the item. On page 1 it starts at x 31, right of the grey title
                ' strip; on later pages it starts at x 23, the frame's inner edge.
                g.DrawLine(pen, If(pagina = 1, 31, 23), YProduto, 287, YProduto)
                YProduto += 1
                contadorProdutos += 1
                ' The test runs after the whole item is drawn, so an item never splits across
                ' pages and a row may end slightly past the limit (160.6 on page 1 with plain
                ' items). When no items remain, each drawn item resets HasMorePages to False.
                If YProduto > yProdutoFimPagina AndAlso contadorProdutos < nfe.infNFe.det.Count Then
                    graphicsSaida.HasMorePages = True
                    Exit For
                Else
                    graphicsSaida.HasMorePages = False
                End If
            End If
            contador += 1

        Next


        Dim sf As StringFormat = New StringFormat
        ' Footer text just below the frame's bottom rule at y 201; drawn at a point, so it is not
        ' wrapped.
        g.DrawString(msgSoftWareHouse, font6, Brushes.Black, 250, 201.5, sf)
        ' Advanced here and nowhere else, so the next PrintPage call takes the continuation branch
        ' in ImprimirDanfe.
        pagina += 1
    End Sub

    ''' <summary>
    ''' Static labels for page 1's cells, placed 0.2 mm under each row rule, plus the section titles
    ''' rotated into the grey strips at x 25–30.
    ''' </summary>
    Private Sub ImprimirTextos(graphicsSaida As Printing.PrintPageEventArgs)

        ' Fix truncates these when used, so 27.5, 25.5, 43.5 and 18.5 act as 27, 25, 43 and 18.
        Dim larguraR3 As Double = 27.5
        Dim larguraR5 As Double = 25.5

        Dim Larg03 As Double = 43.5
        Dim Larg04 As Double = 18.5

        Dim g As Graphics = graphicsSaida.Graphics
        g.PageUnit = GraphicsUnit.Millimeter

        ' DETINATÁRIO
        g.DrawString("NOME/RAZÃO SOCIAL", font6, Brushes.Black, 31.0F, 47.2F)
        g.DrawString("CNPJ/CPF", font6, Brushes.Black, 187.0F, 47.2F)
        g.DrawString("DATA DA EMISSÃO", font6, Brushes.Black, 247.0F, 47.2F)
        g.DrawString("ENDEREÇO", font6, Brushes.Black, 31.0F, 54.2F)
        g.DrawString("BAIRRO/DESTRITO", font6, Brushes.Black, 156.0F, 54.2F)
        g.DrawString("CEP", font6, Brushes.Black, 210.0F, 54.2F)
        g.DrawString("DATA DA ENTRADA/SAÍDA", font6, Brushes.Black, 247.0F, 54.2F)
        g.DrawString("MUNICIPIO", font6, Brushes.Black, 31.0F, 61.2F)
        g.DrawString("FONE/FAX", font6, Brushes.Black, 126.0F, 61.2F)
        g.DrawString("UF", font6, Brushes.Black, 175.0F, 61.2F)
        g.DrawString("INSCRIÇÃO ESTADUAL", font6, Brushes.Black, 187.0F, 61.2F)
        g.DrawString("HORA DA ENTRADA/SAÍDA", font6, Brushes.Black, 247.0F, 61.2F)

        ' CALCULO DO IMPOSTO
        g.DrawString("BASE DE CÁLCULO DO ICMS", font6, Brushes.Black, 31.0F, 75.2F)
        g.DrawString("VALOR DO ICMS", font6, Brushes.Black, 83.0F, 75.2F)
        g.DrawString("BASE DE CÁLCULO DO ICMS ST", font6, Brushes.Black, 135.0F, 75.2F)
        g.DrawString("VALOR DO ICMS SUBSTITUIÇÃO", font6, Brushes.Black, 188.0F, 75.2F)
        g.DrawString("VALOR TOTAL DOS PRODUTOS", font6, Brushes.Black, 242.0F, 75.2F)
        g.DrawString("VALOR DO FRETE", font6, Brushes.Black, 31.0F, 82.2F)
        g.DrawString("VALOR SEGURO", font6, Brushes.Black, 76.0F, 82.2F)
        g.DrawString("DESCONTO", font6, Brushes.Black, 118.0F, 82.2F)
        g.DrawString("OUTRAS DESPESAS", font6, Brushes.Black, 160.0F, 82.2F)
        g.DrawString("VALOR DO IPI", font6, Brushes.Black, 202.0F, 82.2F)
        g.DrawString("VALOR TOTAL DA NOTA", font6, Brushes.Black, 244.0F, 82.2F)

        ' TRANSPORTADOR 
        g.DrawString("NOME/RAZÃO SOCIAL", font6, Brushes.Black, 31.0F, 89.2F)
        g.DrawString("FRETE POR CONTA", font6, Brushes.Black, 144.0F, 89.2F)
        g.DrawString("CÓDIGO ANTT", font6, Brushes.Black, 168.0F, 89.2F)
        g.DrawString("PLACA DO VEÍCULO", font6, Brushes.Black, 196.0F, 89.2F)
        g.DrawString("UF", font6, Brushes.Black, 232.0F, 89.2F)
        g.DrawString("CNPJ/CPF", font6, Brushes.Black, 244.0F, 89.2F)
        g.DrawString("0-EMITENTE", font5, Brushes.Black, 145.0F, 91.6F)
        g.DrawString("1-DESTINATARIO", font5, Brushes.Black, 145.0F, 94.0F)

        g.DrawString("ENDEREÇO", font6, Brushes.Black, 31.0F, 96.2F)
        g.DrawString("MUNICÍPIO", font6, Brushes.Black, 144.0F, 96.2F)
        g.DrawString("UF", font6, Brushes.Black, 232.0F, 96.2F)
        g.DrawString("INSCRIÇÃO ESTADUAL", font6, Brushes.Black, 244.0F, 96.2F)
        g.DrawString("QUANTIDADE", font6, Brushes.Black, 31.0F, 103.2F)
        g.DrawString("ESPÉCIE", font6, Brushes.Black, 65.0F, 103.2F)
        g.DrawString("MARCA", font6, Brushes.Black, 101.0F, 103.2F)
        g.DrawString("NÚMERO", font6, Brushes.Black, 144.0F, 103.2F)
        g.DrawString("PESO BRUTO", font6, Brushes.Black, 197.0F, 103.2F)
        g.DrawString("PESO LÍQUIDO", font6, Brushes.Black, 245.0F, 103.2F)

        'DADOS PRODUTOS
        g.DrawString("CÓDIGO", font5, Brushes.Black, 34.0F, 111.2F)
        g.DrawString("DESCRIÇÃO DOS PRODUTOS/SERVIÇOS", font5, Brushes.Black, 78.0F, 111.2F)
        g.DrawString("NCM/SH", font5, Brushes.Black, 137.0F, 111.2F)
        g.DrawString("CST", font5, Brushes.Black, 146.5F, 111.2F)
        g.DrawString("CFOP", font5, Brushes.Black, 151.5F, 111.2F)
        g.DrawString("UNID", font5, Brushes.Black, 157.5F, 111.2F)
        g.DrawString("QUANT.", font5, Brushes.Black, 163.5F, 111.2F)
        g.DrawString("VALOR UNIT", font5, Brushes.Black, 171.5F, 111.2F)
        g.DrawString("VALOR TOTAL", font5, Brushes.Black, 187.5F, 111.2F)
        g.DrawString("B. CALC. ICMS", font5, Brushes.Black, 201.1F, 111.2F)
        g.DrawString("VALOR ICMS", font5, Brushes.Black, 214.5F, 111.2F)
        g.DrawString("B. CALC. ICMS ST", font5, Brushes.Black, 227.3F, 111.2F)
        g.DrawString("VALOR ICMS ST", font5, Brushes.Black, 244.5F, 111.2F)
        g.DrawString("VALOR IPI", font5, Brushes.Black, 259.5F, 111.2F)
        g.DrawString("ALÍQ", font5, Brushes.Black, 271.5F, 110.5F)
        g.DrawString("ICMS", font5, Brushes.Black, 271.5F, 112.5F)
        g.DrawString("ALÍQ", font5, Brushes.Black, 281.0F, 110.5F)
        g.DrawString("IPI", font5, Brushes.Black, 282.0F, 112.5F)

        ' CALCULO DO ISSQN
        g.DrawString("INSCRIÇÃO MUNICIPAL", font6, Brushes.Black, 31.0F, 163.2F)
        g.DrawString("VALOR TOTAL DOS SERVIÇOS", font6, Brushes.Black, 97.0F, 163.2F)
        g.DrawString("BASE DE CALCULO ISSQN", font6, Brushes.Black, 160.0F, 163.2F)
        g.DrawString("VALOR DO ISSQN", font6, Brushes.Black, 226.0F, 163.2F)

        ' DADOS ADICIONAIS
        g.DrawString("INFORMAÇÕES COMPLEMENTARES", font6, Brushes.Black, 31.0F, 170.2F)
        g.DrawString("RESERVADO AO FISCO", font6, Brushes.Black, 224.0F, 170.2F)

        '---------------------------------------------

        'DADOS DOS CABEÇALHOS VERTICAIS
        Dim sf As StringFormat = Nothing
        Dim rot As Point = New Point

        ' Same 180° rotation about (27, 65) as the receipt stub, so (x, y) maps to (54 − x, 130 −
        ' y). DESTINATÁRIO/ starts at (27, 65) and REMETENTE at (29, 64), side by side in the grey
        ' strip filled at y 49–66.
        Dim pm As Matrix = g.Transform
        sf = New StringFormat(StringFormatFlags.DirectionVertical)
        rot = New System.Drawing.Point(CInt(Fix(larguraR3)), 65)
        pm.RotateAt(180.0F, rot)
        g.Transform = pm
        g.DrawString("DESTINATÁRIO/", font5B, Brushes.Black, rot, sf)

        rot = New System.Drawing.Point(CInt(Fix(larguraR5)), 66)
        g.Transform = pm
        g.DrawString("REMETENTE", font5B, Brushes.Black, rot, sf)

        rot = New System.Drawing.Point(CInt(Fix(larguraR3)), 55)
        g.Transform = pm
        g.DrawString("FATURA", font5B, Brushes.Black, rot, sf)

        ' CÁLCULO and IMPOSTO at y 43 land at page y 87 and read upward through the strip filled
        ' at 77–87.
        rot = New System.Drawing.Point(CInt(Fix(larguraR3)), CInt(Fix(Larg03)))
        g.Transform = pm
        g.DrawString("CÁLCULO", font5B, Brushes.Black, rot, sf)

        rot = New System.Drawing.Point(CInt(Fix(larguraR5)), CInt(Fix(Larg03)))
        g.Transform = pm
        g.DrawString("IMPOSTO", font5B, Brushes.Black, rot, sf)

        rot = New System.Drawing.Point(CInt(Fix(larguraR3)), CInt(Fix(Larg04)))
        g.Transform = pm
        g.DrawString("TRANSPORTADOR/VOLUMES", font5B, Brushes.Black, rot, sf)

        rot = New System.Drawing.Point(26, 22)
        g.Transform = pm
        g.DrawString("TRANSPORTADOS", font5B, Brushes.Black, rot, sf)

        ' (27, −23) maps to page y 153, inside the item strip filled from 114 to 160.
        rot = New System.Drawing.Point(CInt(Fix(larguraR3)), -23)
        g.Transform = pm
        g.DrawString("DADOS DOS PRODUTOS/SERVIÇOS", font5B, Brushes.Black, rot, sf)

        If pagina = 1 Then
            ' (27, −41) and (25, −40) map to (27, 171) and (29, 170), inside the ISSQN strip
            ' filled at 162–172.
            rot = New System.Drawing.Point(CInt(Fix(larguraR3)), -41)
            g.Transform = pm
            g.DrawString("CÁLCULO", font5B, Brushes.Black, rot, sf)

            rot = New System.Drawing.Point(CInt(Fix(larguraR5)), -40)
            g.Transform = pm
            g.DrawString("ISSQN", font5B, Brushes.Black, rot, sf)
        End If

        rot = New System.Drawing.Point(CInt(Fix(larguraR3)), -66)
        g.Transform = pm
        g.DrawString("DADOS ADICIONAIS", font5B, Brushes.Black, rot, sf)
        ' Resetting matters because ImprimirDados draws next in plain page coordinates.
        g.ResetTransform()
    End Sub

    ''' <summary>
    ''' Page 1 grid. Horizontal rules every 7 mm from y 54 to 110 form the recipient, tax, carrier
    ''' and volume rows, and vertical segments split each row into the cells whose labels
    ''' ImprimirTextos places. Column rules from 110 to 163 frame the item table, and grey fills at
    ''' x 25–30 back the rotated section titles.
    ''' </summary>
    Public Sub ImprimirDesenhoDeRetangulos(graphicsSaida As Printing.PrintPageEventArgs)
        Dim g As Graphics = graphicsSaida.Graphics
        Dim pen As New Pen(Brushes.Black, 0.1F)
        g.PageUnit = GraphicsUnit.Millimeter
        ' Box for the modFrete digit written at (162, 92.2).
        g.DrawRectangle(pen, 161, 92, 4, 4)

        ' DESTINARARIO 
        g.DrawLine(pen, 31, 54, 287, 54)
        g.DrawLine(pen, 31, 61, 287, 61)
        g.DrawLine(pen, 31, 68, 287, 68)
        g.DrawLine(pen, 31, 75, 287, 75)
        g.DrawLine(pen, 31, 82, 287, 82)
        g.DrawLine(pen, 31, 89, 287, 89)
        g.DrawLine(pen, 31, 96, 287, 96)
        g.DrawLine(pen, 31, 103, 287, 103)
        g.DrawLine(pen, 31, 110, 287, 110)
        g.DrawLine(pen, 31, 163, 287, 163)
        g.DrawLine(pen, 31, 170, 287, 170)
        g.DrawLine(pen, 186, 47, 186, 54)
        g.DrawLine(pen, 246, 47, 246, 54)
        g.DrawLine(pen, 155, 54, 155, 61)
        g.DrawLine(pen, 209, 54, 209, 61)
        g.DrawLine(pen, 246, 54, 246, 61)
        g.DrawLine(pen, 125, 61, 125, 68)
        g.DrawLine(pen, 174, 61, 174, 68)
        g.DrawLine(pen, 186, 61, 186, 68)
        g.DrawLine(pen, 246, 61, 246, 68)
        g.DrawLine(pen, 82, 75, 82, 82)
        g.DrawLine(pen, 134, 75, 134, 82)
        g.DrawLine(pen, 187, 75, 187, 82)
        g.DrawLine(pen, 241, 75, 241, 82)
        g.DrawLine(pen, 75, 82, 75, 89)
        g.DrawLine(pen, 117, 82, 117, 89)
        g.DrawLine(pen, 159, 82, 159, 89)
        g.DrawLine(pen, 201, 82, 201, 89)
        g.DrawLine(pen, 243, 82, 243, 89)
        g.DrawLine(pen, 143, 89, 143, 96)
        g.DrawLine(pen, 167, 89, 167, 96)
        g.DrawLine(pen, 195, 89, 195, 96)
        g.DrawLine(pen, 231, 89, 231, 96)
        g.DrawLine(pen, 243, 89, 243, 96)
        g.DrawLine(pen, 143, 96, 143, 103)
        g.DrawLine(pen, 231, 96, 231, 103)
        g.DrawLine(pen, 243, 96, 243, 103)
        g.DrawLine(pen, 64, 103, 64, 110)
        g.DrawLine(pen, 100, 103, 100, 110)
        g.DrawLine(pen, 143, 103, 143, 110)
        g.DrawLine(pen, 196, 103, 196, 110)
        g.DrawLine(pen, 244, 103, 244, 110)

        ' transportador
        g.DrawLine(pen, 31, 115, 287, 115)

        ' detalhes produtos
        g.DrawLine(pen, 64, 110, 64, 163)
        g.DrawLine(pen, 136, 110, 136, 163)
        g.DrawLine(pen, 146, 110, 146, 163)
        g.DrawLine(pen, 151, 110, 151, 163)
        g.DrawLine(pen, 157, 110, 157, 163)
        g.DrawLine(pen, 163, 110, 163, 163)
        g.DrawLine(pen, 171, 110, 171, 163)
        g.DrawLine(pen, 187, 110, 187, 163)
        g.DrawLine(pen, 201, 110, 201, 163)
        g.DrawLine(pen, 214, 110, 214, 163)
        g.DrawLine(pen, 226, 110, 226, 163)
        g.DrawLine(pen, 244, 110, 244, 163)
        g.DrawLine(pen, 259, 110, 259, 163)
        g.DrawLine(pen, 269, 110, 269, 163)
        g.DrawLine(pen, 279, 110, 279, 163)

        ' calculo do ISSQN
        g.DrawLine(pen, 96, 163, 96, 170)
        g.DrawLine(pen, 159, 163, 159, 170)
        g.DrawLine(pen, 225, 163, 225, 170)

        ' dados adicionais
        g.DrawLine(pen, 223, 170, 223, 201)

        ' Each fill sits behind one rotated title from ImprimirTextos; moving a section means
        ' moving both.
        g.FillRectangle(Brushes.LightGray, 25, 49, 5, 17)
        g.FillRectangle(Brushes.LightGray, 25, 68, 5, 7)
        g.FillRectangle(Brushes.LightGray, 25, 77, 5, 10)
        g.FillRectangle(Brushes.LightGray, 25, 89, 5, 23)
        g.FillRectangle(Brushes.LightGray, 25, 114, 5, 46)
        g.FillRectangle(Brushes.LightGray, 25, 162, 5, 10)
        g.FillRectangle(Brushes.LightGray, 25, 173, 5, 27)
    End Sub

    ''' <summary>
    ''' Outlines r with rounded corners of diameter d: four 90° arcs in d × d squares at the
    ''' corners, joined by straight sides inset by d \ 2. For r = (0, 0, 40, 20) and d = 8 the top
    ''' side runs from x 4 to 36.
    ''' </summary>
    Private Sub DrawRoundedRectangle(ByVal g As System.Drawing.Graphics, ByVal r As System.Drawing.Rectangle, ByVal d As Integer, ByVal p As System.Drawing.Pen)

        g.DrawArc(p, CType(r.X, Integer), CType(r.Y, Integer), d, d, 180, 90)
        g.DrawLine(p, CType((r.X + (d \ 2)), Integer), CType(r.Y, Integer), CType((r.X - (d \ 2) + r.Width), Integer), CType(r.Y, Integer))
        g.DrawArc(p, CType(((r.X + r.Width) _
                            - d), Integer), CType(r.Y, Integer), d, d, 270, 90)
        g.DrawLine(p, CType(r.X, Integer), CType((r.Y + (d \ 2)), Integer), CType(r.X, Integer), CType(((r.Y - (d \ 2)) _
                            + r.Height), Integer))
        g.DrawLine(p, CType((r.X + r.Width), Integer), CType((r.Y + (d \ 2)), Integer), CType((r.X + r.Width), Integer), CType(((r.Y - (d \ 2)) _
                            + r.Height), Integer))
        g.DrawLine(p, CType((r.X + (d \ 2)), Integer), CType((r.Y + r.Height), Integer), CType((r.X - (d \ 2) + r.Width), Integer), CType((r.Y + r.Height), Integer))
        g.DrawArc(p, CType(r.X, Integer), CType(((r.Y + r.Height) _
                            - d), Integer), d, d, 90, 90)
        g.DrawArc(p, CType(((r.X + r.Width) _
                            - d), Integer), CType(((r.Y + r.Height) _
                            - d), Integer), d, d, 0, 90)

    End Sub

    ''' <summary>
    ''' The explicit values fix each member's number; ImprimirCabecalho picks CODE128C (30) and
    ''' passes it to Barcode.Encode.
    ''' </summary>
    Public Enum TYPE As Integer
        UNSPECIFIED = 0
        UPCA = 1
        UPCE = 2
        UPC_SUPPLEMENTAL_2DIGIT = 3
        UPC_SUPPLEMENTAL_5DIGIT = 4
        EAN13 = 5
        EAN8 = 6
        Interleaved2of5 = 7
        Standard2of5 = 8
        Industrial2of5 = 9
        CODE39 = 10
        CODE39Extended = 11
        Codabar = 12
        PostNet = 13
        BOOKLAND = 14
        ISBN = 15
        JAN13 = 16
        MSI_Mod10 = 17
        MSI_2Mod10 = 18
        MSI_Mod11 = 19
        MSI_Mod11_Mod10 = 20
        Modified_Plessey = 21
        CODE11 = 22
        USD8 = 23
        UCC12 = 24
        UCC13 = 25
        LOGMARS = 26
        CODE128 = 27
        CODE128A = 28
        CODE128B = 29
        CODE128C = 30
        ITF14 = 31
        CODE93 = 32
        TELEPEN = 33
        FIM = 34
        PHARMACODE = 35
    End Enum
End Class
End Namespace
