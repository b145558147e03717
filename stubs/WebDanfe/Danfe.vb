' Stand-in for the web DANFE service (not the real service): the DANFE's text, taken from the posted NF-e's values
' (access key, number, series, dates, protocol, issuer, recipient, items, totals, transport, additional information).

Module Danfe

    Private ReadOnly Ns As XNamespace = "http://www.portalfiscal.inf.br/nfe"

    Function Chave(nfe As XDocument) As String
        Dim inf = nfe.Descendants(Ns + "infNFe").FirstOrDefault()
        If inf Is Nothing Then Throw New ArgumentException("no infNFe in the posted XML")
        Return CStr(inf.Attribute("Id")).Replace("NFe", "")
    End Function

    Function Linhas(nfe As XDocument) As List(Of String)
        Dim inf = nfe.Descendants(Ns + "infNFe").FirstOrDefault()
        If inf Is Nothing Then Throw New ArgumentException("no infNFe in the posted XML")
        Dim ide = inf.Element(Ns + "ide"), emit = inf.Element(Ns + "emit"), dest = inf.Element(Ns + "dest")
        Dim prot = nfe.Descendants(Ns + "infProt").FirstOrDefault()
        Dim l As New List(Of String)
        l.Add("DANFE - Documento Auxiliar da Nota Fiscal Eletrônica")
        l.Add("Chave de acesso: " & Chave(nfe))
        l.Add("Nº " & V(ide, "nNF") & "  Série " & V(ide, "serie") & "  Modelo " & V(ide, "mod") & "  " &
              If(V(ide, "tpNF") = "0", "0 - Entrada", "1 - Saída") & "  Emissão " & V(ide, "dhEmi"))
        l.Add("Natureza da operação: " & V(ide, "natOp"))
        If prot IsNot Nothing Then
            l.Add("Protocolo de autorização: " & V(prot, "nProt") & " " & V(prot, "dhRecbto") & " (" & V(prot, "cStat") & " " & V(prot, "xMotivo") & ")")
        Else
            l.Add("Sem protocolo de autorização")
        End If
        l.Add("")
        l.Add("Emitente: " & V(emit, "xNome") & "  CNPJ " & V(emit, "CNPJ") & V(emit, "CPF") & "  IE " & V(emit, "IE"))
        l.Add("    " & Endereco(emit?.Element(Ns + "enderEmit")))
        l.Add("Destinatário: " & V(dest, "xNome") & "  CNPJ/CPF " & V(dest, "CNPJ") & V(dest, "CPF") & V(dest, "idEstrangeiro") & "  IE " & V(dest, "IE"))
        l.Add("    " & Endereco(dest?.Element(Ns + "enderDest")))
        For Each dup In inf.Descendants(Ns + "dup")
            l.Add("Duplicata " & V(dup, "nDup") & "  vencimento " & V(dup, "dVenc") & "  valor " & V(dup, "vDup"))
        Next
        l.Add("")
        l.Add("Produtos / serviços")
        For Each det In inf.Elements(Ns + "det")
            Dim prod = det.Element(Ns + "prod")
            l.Add(CStr(det.Attribute("nItem")) & ") " & V(prod, "cProd") & " " & V(prod, "xProd") & "  NCM " & V(prod, "NCM") &
                  "  CFOP " & V(prod, "CFOP") & "  " & V(prod, "qCom") & " " & V(prod, "uCom") & " x " & V(prod, "vUnCom") &
                  " = " & V(prod, "vProd"))
        Next
        Dim tot = inf.Element(Ns + "total")?.Element(Ns + "ICMSTot")
        l.Add("")
        l.Add("Base ICMS " & V(tot, "vBC") & "  ICMS " & V(tot, "vICMS") & "  Base ST " & V(tot, "vBCST") & "  ICMS ST " & V(tot, "vST") &
              "  Produtos " & V(tot, "vProd"))
        l.Add("Frete " & V(tot, "vFrete") & "  Seguro " & V(tot, "vSeg") & "  Desconto " & V(tot, "vDesc") & "  Outras " & V(tot, "vOutro") &
              "  IPI " & V(tot, "vIPI") & "  Total da nota " & V(tot, "vNF"))
        Dim transp = inf.Element(Ns + "transp")
        l.Add("Frete por conta: " & V(transp, "modFrete") & "  Transportador: " & V(transp?.Element(Ns + "transporta"), "xNome"))
        Dim adic = inf.Element(Ns + "infAdic")
        If adic IsNot Nothing Then l.Add("Informações complementares: " & V(adic, "infCpl"))
        Return l
    End Function

    Private Function Endereco(e As XElement) As String
        If e Is Nothing Then Return ""
        Return V(e, "xLgr") & ", " & V(e, "nro") & " - " & V(e, "xBairro") & " - " & V(e, "xMun") & "/" & V(e, "UF") & "  CEP " & V(e, "CEP")
    End Function

    Private Function V(pai As XElement, nome As String) As String
        If pai Is Nothing Then Return ""
        Dim e = pai.Element(Ns + nome)
        Return If(e Is Nothing, "", e.Value)
    End Function
End Module
