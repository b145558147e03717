Imports System.Xml
Imports NFeLib
Imports NFeLib.NFE.BaseNF.Informacoes.Detalhes
Imports NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao
Imports NFeLib.NFE.Utils
Imports RM.Autorizacao
Imports RM.Diretorio.Pub
Imports RM.MontarXml

''' <summary>
''' Every test here fills and reads the members of DiretorioPublico, so they share one xUnit
''' collection, which keeps them from running in parallel with each other or with the DANFE tests
''' that call GerarXml.
''' </summary>
<Collection("DiretorioPublico")>
Public Class NFeXmlTests

    ''' <summary>
    ''' A 44-digit access key laid out by the NF-e standard from the values GerarXml sets: state 15,
    ''' then 2612 (the period passed to GerarNFe), CNPJ 12345678000195, model 55, series 001, number
    ''' 000000042, emission type 1, cNF 00001234 and check digit 3.
    ''' </summary>
    Public Const Chave As String = "15261212345678000195550010000000421000012343"

    ''' <summary>
    ''' Fills DiretorioPublico as FrmNotaFiscal.GerarEnviarNFe40 does for an invoice of two items
    ''' (CST 00 and CST 40), builds the NF-e with GerarNFe and serializes it with FunctionNFe.
    ''' </summary>
    Public Shared Function GerarXml() As XmlDocument
        ' The loops below only add to ListItensNFe, ListDup and ListPag, so the counts asserted
        ' later (two det, one dup) rely on the lists starting with no entries from an earlier
        ' test.
        DiretorioPublico.LimparMemoria()
        With DiretorioPublico.IdeNFe
            ' "1234" becomes "00001234", the eight-digit cNF that also sits in Chave just before
            ' its last digit.
            .cUF = "15" : .cNF = (Convert.ToInt64("1234")).ToString("00000000") : .natOp = "VENDA" : .mod = "55"
            .serie = "1" : .nNF = "42" : .dhEmi = "2026-12-15T10:00:00-03:00" : .dhSaiEnt = .dhEmi : .tpNF = 1
            .idDest = "1" : .indFinal = 0 : .indPres = 1 : .cMunFG = "1501402" : .tpImp = 1 : .tpEmis = 0 + 1
            ' cDV is left blank here, yet the test expects "3" in the built XML, the final digit
            ' of Chave.
            .cDV = "" : .tpAmb = 1 + 1 : .finNFe = 0 + 1 : .procEmi = 0 : .verProc = "4.0.2"
        End With
        ' With an empty reference no NFref is expected; the return-invoice test sets this to
        ' Chave.
        DiretorioPublico.RefenciaNFe.refNFe = ""
        DiretorioPublico.EmitenteNFe.CNPJ = "12345678000195"
        DiretorioPublico.EmitenteNFe.xNome = "EMPRESA TESTE LTDA"
        DiretorioPublico.EmitenteNFe.enderEmit = New enderEmit With {.xLgr = "RUA A", .nro = "10", .xBairro = "CENTRO", .cMun = "1501402", .xMun = "BELEM", .UF = "PA", .CEP = "66000000", .cPais = "1058", .xPais = "BRASIL"}
        DiretorioPublico.EmitenteNFe.IE = "151234567"
        DiretorioPublico.EmitenteNFe.CRT = "3"
        DiretorioPublico.DestinatarioNFe.CNPJ = "98765432000198"
        DiretorioPublico.DestinatarioNFe.xNome = "CLIENTE TESTE"
        DiretorioPublico.DestinatarioNFe.enderDest = New enderDest With {.xLgr = "RUA B", .nro = "--", .xBairro = "NAZARE", .cMun = "1501402", .xMun = "BELEM", .UF = "PA", .CEP = "66010000", .cPais = "1058", .xPais = "BRASIL"}
        DiretorioPublico.DestinatarioNFe.IE = "151111111"
        DiretorioPublico.DestinatarioNFe.indIEDest = 0 + 1

        For i = 1 To 2
            ' Each pass creates a new det before adding it, so the list holds two distinct items
            ' numbered "1" and "2".
            DiretorioPublico.ItensDetNFe = New Global.RM.MontarXml.det With {.nItem = i.ToString}
            ' Two units at 50 give vProd 100 for each item.
            DiretorioPublico.ItensDetNFe.prod = New prod With {.cProd = "P" & i, .cEAN = "SEM GTIN", .xProd = "PRODUTO " & i, .NCM = "94036000", .CEST = "", .indEscala = "S", .CFOP = "5102", .uCom = "UN", .qCom = 2, .vUnCom = 50, .vProd = CDec(String.Format("{0:0.00}", 100)), .cEANTrib = "SEM GTIN", .uTrib = "UN", .qTrib = 2, .vUnTrib = 50, .indTot = "1"}
            If i = 1 Then
                ' This item is taxed in full: ICMS 17% of 100 is 17.00, IPI 5% is 5.00, PIS 1.65
                ' and COFINS 7.60; the totals below repeat these figures.
                DiretorioPublico.ItensDetNFe.imposto = New Global.RM.MontarXml.imposto With {.vTotTrib = 31.5, .ICMS = New ICMS With {.ICMS00 = New ICMS00 With {.CST = "00", .orig = "0", .modBC = "3", .pICMS = 17.00D, .vBC = 100.00D, .vICMS = 17.00D}}, .IPI = New Global.RM.MontarXml.IPI With {.cEnq = "999", .cSelo = "0", .qSelo = "0", .IPITrib = New IPITrib With {.CST = "50", .vBC = 100.00D, .pIPI = 5.00D, .vIPI = 5.00D}}, .PIS = New Global.RM.MontarXml.PIS With {.PISAliq = New PISAliq With {.CST = "01", .pPIS = 1.65D, .vBC = 100.00D, .vPIS = 1.65D}}, .COFINS = New COFINS With {.COFINSAliq = New COFINSAliq With {.CST = "01", .pCOFINS = 7.60D, .vBC = 100.00D, .vCOFINS = 7.60D}}}
            Else
                ' CST 40 carries no ICMS base or value, so the only ICMS in the totals comes from
                ' item 1.
                DiretorioPublico.ItensDetNFe.imposto = New Global.RM.MontarXml.imposto With {.vTotTrib = 0, .ICMS = New ICMS With {.ICMS40 = New ICMS40 With {.CST = "40", .orig = "0"}}, .IPI = New Global.RM.MontarXml.IPI With {.cEnq = "999", .IPITrib = New IPITrib With {.CST = "50"}}, .PIS = New Global.RM.MontarXml.PIS With {.PISAliq = New PISAliq With {.CST = "01", .pPIS = "0", .vBC = "0", .vPIS = "0"}}, .COFINS = New COFINS With {.COFINSAliq = New COFINSAliq With {.CST = "01"}}}
            End If
            DiretorioPublico.ListItensNFe.Add(DiretorioPublico.ItensDetNFe)
        Next

        DiretorioPublico.TotaisNFe.ICMSTot = New Global.RM.MontarXml.ICMSTot()
        With DiretorioPublico.TotaisNFe.ICMSTot
            ' The totals match the items: vBC 100 and vICMS 17 come from item 1 alone, and vProd
            ' is 200 for the two items.
            .vBC = String.Format("{0:0.00}", 100) : .vICMS = String.Format("{0:0.00}", 17) : .vICMSDeson = New Decimal?(String.Format("{0:0.00}", 0))
            .vBCST = "0.00" : .vST = "0.00" : .vFCPST = "0.00" : .vProd = String.Format("{0:0.00}", 200) : .vFrete = "0.00" : .vSeg = "0.00"
            ' vNF 205 is vProd 200 plus vIPI 5.00; the bill, the instalment and the payment all
            ' repeat it.
            .vDesc = "0.00" : .vII = "0.00" : .vIPI = "5.00" : .vPIS = "1.65" : .vCOFINS = "7.60" : .vOutro = "0.00" : .vNF = String.Format("{0:0.00}", 205) : .vTotTrib = "31.50"
        End With
        DiretorioPublico.TranspNFe.modFrete = "9"
        DiretorioPublico.FaturaNFe.nFat = CStr(Convert.ToInt32("42"))
        DiretorioPublico.FaturaNFe.vOrig = "205.00" : DiretorioPublico.FaturaNFe.vDesc = 0 : DiretorioPublico.FaturaNFe.vLiq = "205.00"
        ' One instalment of the whole 205.00; the test reads its due date back as "2027-01-15".
        DiretorioPublico.dupNFe = New dup() With {.nDup = "001", .dVenc = New Date(2027, 1, 15), .vDup = 205.00D}
        DiretorioPublico.ListDup.Add(DiretorioPublico.dupNFe)
        DiretorioPublico.PagNFe = New Global.RM.MontarXml.pag() With {.detPag = New DetPag}
        DiretorioPublico.PagNFe.detPag.tPag = "01" : DiretorioPublico.PagNFe.detPag.vPag = FormatNumber(205.0) : DiretorioPublico.PagNFe.vTroco = "0"
        DiretorioPublico.ListPag.Add(DiretorioPublico.PagNFe)
        DiretorioPublico.InfoAdicional.infCpl = ":" & "PEDIDO 42"
        DiretorioPublico.InfoAdicional.infAdFisco = ""
        DiretorioPublico.VersaoXMl = "4.00"

        ' The result is kept in NFe4 as well as serialized, and DanfeTests imports the serialized
        ' root into an nfeProc.
        DiretorioPublico.NFe4 = NFeXml.GerarNFe(DiretorioPublico.VersaoXMl, DiretorioPublico.IdeNFe, DiretorioPublico.RefenciaNFe, DiretorioPublico.EmitenteNFe, DiretorioPublico.DestinatarioNFe, DiretorioPublico.ListItensNFe, DiretorioPublico.FaturaNFe, DiretorioPublico.ListDup, DiretorioPublico.TotaisNFe, DiretorioPublico.TranspNFe, DiretorioPublico.ListPag, DiretorioPublico.InfoAdicional, "2612")
        Return FunctionNFe.Serializar(DiretorioPublico.NFe4, Nothing)
    End Function

    <Fact>
    Public Sub GerarNFeBuildsTheKeyAndTheDocument()
        Dim doc = GerarXml()
        ' The elements live in the portalfiscal namespace, so the XPath queries below must use a
        ' prefix bound to it; unprefixed names would match nothing.
        Dim ns As New XmlNamespaceManager(doc.NameTable)
        ns.AddNamespace("n", "http://www.portalfiscal.inf.br/nfe")

        Assert.Equal("NFe", doc.DocumentElement.LocalName)
        Assert.Equal("http://www.portalfiscal.inf.br/nfe", doc.DocumentElement.NamespaceURI)
        Dim inf = doc.SelectSingleNode("/n:NFe/n:infNFe", ns)
        Assert.Equal("NFe" & Chave, inf.Attributes("Id").Value)
        Assert.Equal("3", inf.SelectSingleNode("n:ide/n:cDV", ns).InnerText)
        Assert.Null(inf.SelectSingleNode("n:ide/n:NFref", ns))
        ' Exactly two det elements, one per loop pass in GerarXml.
        Assert.Equal(2, inf.SelectNodes("n:det", ns).Count)
        Assert.Equal("17.00", inf.SelectSingleNode("n:det[@nItem='1']/n:imposto/n:ICMS/n:ICMS00/n:vICMS", ns).InnerText)
        Assert.Equal("40", inf.SelectSingleNode("n:det[@nItem='2']/n:imposto/n:ICMS/n:ICMS40/n:CST", ns).InnerText)
        Assert.Equal("205.00", inf.SelectSingleNode("n:total/n:ICMSTot/n:vNF", ns).InnerText)
        Assert.Equal("200.00", inf.SelectSingleNode("n:total/n:ICMSTot/n:vProd", ns).InnerText)
        Assert.Equal("2027-01-15", inf.SelectSingleNode("n:cobr/n:dup/n:dVenc", ns).InnerText)
        Assert.Equal("205.00", inf.SelectSingleNode("n:pag/n:detPag/n:vPag", ns).InnerText)

        ' Signed as the program signs it, it passes the validation the program runs before sending.
        Dim assinada = CertificadoDigital.Assinar(doc, "infNFe", TesteSefaz.Certificado())
        Assert.Equal("", ValidaXML.Validar(assinada, AppDomain.CurrentDomain.BaseDirectory & "\Xsd40\nfe_v4.00.xsd"))
    End Sub

    ''' <summary>
    ''' A return invoice references the key it returns (ide/NFref); with no bill number and no
    ''' instalment there is no billing group.
    ''' </summary>
    <Fact>
    Public Sub GerarNFeReferencesTheKeyAndLeavesOutEmptyBilling()
        ' GerarXml is run to fill DiretorioPublico; its returned document is not used, because
        ' three inputs change before GerarNFe is called again.
        GerarXml()
        DiretorioPublico.RefenciaNFe.refNFe = Chave
        ' A new fat carries no bill number, and clearing ListDup removes the one instalment, so
        ' nothing is left for a cobr group.
        DiretorioPublico.FaturaNFe = New fat()
        DiretorioPublico.ListDup.Clear()
        Dim nfe = NFeXml.GerarNFe(DiretorioPublico.VersaoXMl, DiretorioPublico.IdeNFe, DiretorioPublico.RefenciaNFe, DiretorioPublico.EmitenteNFe, DiretorioPublico.DestinatarioNFe, DiretorioPublico.ListItensNFe, DiretorioPublico.FaturaNFe, DiretorioPublico.ListDup, DiretorioPublico.TotaisNFe, DiretorioPublico.TranspNFe, DiretorioPublico.ListPag, DiretorioPublico.InfoAdicional, "2612")
        Dim doc = FunctionNFe.Serializar(nfe, Nothing)
        Dim ns As New XmlNamespaceManager(doc.NameTable)
        ns.AddNamespace("n", "http://www.portalfiscal.inf.br/nfe")

        Assert.Equal(Chave, doc.SelectSingleNode("/n:NFe/n:infNFe/n:ide/n:NFref/n:refNFe", ns).InnerText)
        ' An empty bill and no instalments must leave cobr out of the document entirely.
        Assert.Null(doc.SelectSingleNode("/n:NFe/n:infNFe/n:cobr", ns))
    End Sub

End Class
