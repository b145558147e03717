' Stand-in for the SEFAZ NF-e web services, used for runs and tests: the services, each answering the content of
' nfeDadosMsg (dispatched on its root element) with the reply of the NF-e 4.00 layout, from the request and from
' the kept state, with the layout's cStat/xMotivo codes for what it checks.
Imports System.IO.Compression
Imports <xmlns="http://www.portalfiscal.inf.br/nfe">

''' <summary>
''' Answers each NF-e web-service request from one shared state, Estado.Atual. Atender picks the
''' handler by the root element's name while holding Estado.Trava. After every recognised request it
''' saves the state with Estado.Gravar. Each NF-e that passes authorization is stored with its
''' protocol, and later protocol queries, events, number-range voids and registry queries read those
''' stored notes. Authorization also adds a distribution entry for the recipient, and the 210200 and
''' 210210 events add another one for the full NF-e.
''' </summary>
Public Module Servicos

    Private Const VerAplic As String = "SEFAZ-STANDIN-4.00"
    Private ReadOnly UFs As New Dictionary(Of String, String) From {
        {"RO", "11"}, {"AC", "12"}, {"AM", "13"}, {"RR", "14"}, {"PA", "15"}, {"AP", "16"}, {"TO", "17"}, {"MA", "21"},
        {"PI", "22"}, {"CE", "23"}, {"RN", "24"}, {"PB", "25"}, {"PE", "26"}, {"AL", "27"}, {"SE", "28"}, {"BA", "29"},
        {"MG", "31"}, {"ES", "32"}, {"RJ", "33"}, {"SP", "35"}, {"PR", "41"}, {"SC", "42"}, {"RS", "43"}, {"MS", "50"},
        {"MT", "51"}, {"GO", "52"}, {"DF", "53"}, {"AN", "91"}}

    Private ReadOnly Property E As Estado
        Get
            Return Estado.Atual
        End Get
    End Property

    Private Function Agora() As String
        Return DateTimeOffset.Now.ToString("yyyy-MM-dd'T'HH:mm:sszzz")
    End Function

    Private Function Bruto(xml As String) As XElement
        Return XElement.Parse(xml, LoadOptions.PreserveWhitespace)
    End Function

    Private Function Texto(x As XElement) As String
        Return x.ToString(SaveOptions.DisableFormatting)
    End Function

    ''' <summary>Nothing when the root element names no service.</summary>
    Public Function Atender(msg As XmlElement) As XElement
        SyncLock Estado.Trava
            Dim r As XElement
            Select Case msg.LocalName
                Case "consStatServ" : r = StatusServico(msg)
                Case "enviNFe" : r = Autorizacao(msg)
                Case "consReciNFe" : r = RetAutorizacao(msg)
                Case "consSitNFe" : r = ConsultaProtocolo(msg)
                Case "envEvento" : r = RecepcaoEvento(msg)
                Case "inutNFe" : r = Inutilizacao(msg)
                Case "ConsCad" : r = ConsultaCadastro(msg)
                Case "distDFeInt" : r = DistribuicaoDFe(msg)
                Case Else : Return Nothing
            End Select
            Estado.Gravar()
            Return r
        End SyncLock
    End Function

    ' ---- NFeStatusServico4 ----
    Private Function StatusServico(msg As XmlElement) As XElement
        ' Always answers 107 with tMed 1 and ignores the request apart from echoing tpAmb and cUF;
        ' the real SEFAZ service reports its live status and can answer other codes, such as 108
        ' or 109, when it is stopped.
        Return <retConsStatServ versao="4.00">
                   <tpAmb><%= Txt(msg, "tpAmb") %></tpAmb>
                   <verAplic><%= VerAplic %></verAplic>
                   <cStat>107</cStat>
                   <xMotivo>Servico em Operacao</xMotivo>
                   <cUF><%= Txt(msg, "cUF") %></cUF>
                   <dhRecbto><%= Agora() %></dhRecbto>
                   <tMed>1</tMed>
               </retConsStatServ>
    End Function

    ' ---- NFeAutorizacao4: indSinc 1 answers the protocol at once, 0 gives a receipt for NFeRetAutorizacao4 ----
    Private Function Autorizacao(msg As XmlElement) As XElement
        Dim nfes = msg.ChildNodes.OfType(Of XmlElement)().Where(Function(x) x.LocalName = "NFe").ToList()
        Dim primeira = If(nfes.Count > 0, Filho(nfes(0), "infNFe", "ide"), Nothing)
        Dim cUF = If(primeira Is Nothing, "", Txt(primeira, "cUF")), tpAmb = If(primeira Is Nothing, "", Txt(primeira, "tpAmb"))
        Dim sinc = Txt(msg, "indSinc") = "1"
        Dim cStat As Integer, xMotivo As String
        If nfes.Count = 0 OrElse nfes.Count > 50 Then
            cStat = 225 : xMotivo = "Rejeicao: Falha no Schema XML do lote de NFe"
        ElseIf sinc AndAlso nfes.Count > 1 Then
            cStat = 452 : xMotivo = "Rejeicao: Solicitada resposta sincrona para Lote com mais de uma NF-e (indSinc=1)"
        End If
        If cStat <> 0 Then
            Return <retEnviNFe versao="4.00">
                       <tpAmb><%= tpAmb %></tpAmb><verAplic><%= VerAplic %></verAplic>
                       <cStat><%= cStat %></cStat><xMotivo><%= xMotivo %></xMotivo>
                       <cUF><%= cUF %></cUF><dhRecbto><%= Agora() %></dhRecbto>
                   </retEnviNFe>
        End If

        Dim prots = nfes.Select(Function(n) AutorizarNFe(n)).ToList()
        If sinc Then
            Return <retEnviNFe versao="4.00">
                       <tpAmb><%= tpAmb %></tpAmb><verAplic><%= VerAplic %></verAplic>
                       <cStat>104</cStat><xMotivo>Lote processado</xMotivo>
                       <cUF><%= cUF %></cUF><dhRecbto><%= Agora() %></dhRecbto>
                       <%= prots(0) %>
                   </retEnviNFe>
        End If
        ' The batch has already been checked and authorized at receipt, so a later
        ' NFeRetAutorizacao4 query for this receipt always gets 104; the real service processes
        ' asynchronous batches later and can answer 105 (Lote em processamento) meanwhile.
        Dim lote As New Lote With {.NRec = E.NovoRecibo(cUF), .CUF = cUF, .TpAmb = tpAmb, .DhRecbto = Agora(),
                                   .Protocolos = prots.Select(Function(p) Texto(p)).ToList()}
        E.Lotes(lote.NRec) = lote
        Return <retEnviNFe versao="4.00">
                   <tpAmb><%= tpAmb %></tpAmb><verAplic><%= VerAplic %></verAplic>
                   <cStat>103</cStat><xMotivo>Lote recebido com sucesso</xMotivo>
                   <cUF><%= cUF %></cUF><dhRecbto><%= lote.DhRecbto %></dhRecbto>
                   <infRec><nRec><%= lote.NRec %></nRec><tMed>1</tMed></infRec>
               </retEnviNFe>
    End Function

    ''' <summary>Checks one NF-e and, when it passes, authorizes and keeps it. Returns its protNFe.</summary>
    Private Function AutorizarNFe(nfe As XmlElement) As XElement
        Dim inf = Filho(nfe, "infNFe")
        Dim ide = Filho(inf, "ide")
        Dim id = If(inf Is Nothing, "", inf.GetAttribute("Id"))
        Dim chave = If(id.StartsWith("NFe"), id.Substring(3), id)
        Dim tpAmb = Txt(ide, "tpAmb"), digVal = ""
        ' Only the access key, the signature, duplicate keys or numbers, and voided numbers are
        ' checked; the real SEFAZ service runs many more validations (schema, emitter
        ' registration, dates, totals and others) before it authorizes an NF-e.
        Try
            If inf Is Nothing OrElse ide Is Nothing Then Throw New Rejeicao(225, "Rejeicao: Falha no Schema XML da NFe")
            Dim cnpj = Txt(inf, "emit", "CNPJ")
            If cnpj = "" Then cnpj = Txt(inf, "emit", "CPF")
            Dim dhEmi = Txt(ide, "dhEmi")
            Dim campos = {Txt(ide, "cUF").PadLeft(2, "0"c), If(dhEmi.Length >= 7, dhEmi.Substring(2, 2) & dhEmi.Substring(5, 2), ""),
                          cnpj.PadLeft(14, "0"c), Txt(ide, "mod").PadLeft(2, "0"c), Txt(ide, "serie").PadLeft(3, "0"c),
                          Txt(ide, "nNF").PadLeft(9, "0"c), Txt(ide, "tpEmis"), Txt(ide, "cNF").PadLeft(8, "0"c)}
            Dim composta = String.Concat(campos)
            If composta.Length <> 43 OrElse Not SoDigitos(composta) OrElse Not SoDigitos(Txt(ide, "cDV")) Then
                Throw New Rejeicao(502, "Rejeicao: Erro na Chave de Acesso - Campo Id nao corresponde a concatenacao dos campos correspondentes")
            End If
            If DigitoChave(composta).ToString() <> Txt(ide, "cDV") Then
                Throw New Rejeicao(253, "Rejeicao: Digito Verificador da chave de acesso composta invalida")
            End If
            If composta & Txt(ide, "cDV") <> chave Then
                Throw New Rejeicao(502, "Rejeicao: Erro na Chave de Acesso - Campo Id nao corresponde a concatenacao dos campos correspondentes")
            End If
            digVal = VerificarAssinatura(nfe, "infNFe")

            Dim modelo = Txt(ide, "mod"), serie = CInt(Txt(ide, "serie")), nNF = CLng(Txt(ide, "nNF"))
            Dim mesma As Nota = Nothing
            If E.Notas.TryGetValue(chave, mesma) Then
                Throw New Rejeicao(204, "Rejeicao: Duplicidade de NF-e [nProt:" & mesma.NProt & "][dhAut:" & mesma.DhRecbto & "]")
            End If
            Dim outra = E.Notas.Values.FirstOrDefault(Function(n) n.CnpjEmit = cnpj AndAlso n.Modelo = modelo AndAlso n.Serie = serie AndAlso
                                                          n.NNF = nNF AndAlso n.CUF = campos(0) AndAlso n.TpAmb = tpAmb)
            If outra IsNot Nothing Then
                Throw New Rejeicao(539, "Rejeicao: Duplicidade de NF-e com diferenca na Chave de Acesso [chNFe:" & outra.Chave &
                                   "][nProt:" & outra.NProt & "][dhAut:" & outra.DhRecbto & "]")
            End If
            If E.Inutilizacoes.Any(Function(i) i.Cnpj = cnpj AndAlso i.Modelo = modelo AndAlso i.Serie = serie AndAlso nNF >= i.Inicio AndAlso nNF <= i.Fim) Then
                Throw New Rejeicao(206, "Rejeicao: NF-e ja esta inutilizada na Base de dados da SEFAZ")
            End If

            Dim dest = Filho(inf, "dest")
            Dim nota As New Nota With {.Chave = chave, .CUF = campos(0), .TpAmb = tpAmb, .CnpjEmit = cnpj, .Modelo = modelo,
                                       .Serie = serie, .NNF = nNF, .DigVal = digVal, .Situacao = 100, .DhRecbto = Agora(),
                                       .NProt = E.NovoProtocolo(campos(0)), .NFeXml = nfe.OuterXml,
                                       .DocDest = If(dest Is Nothing, "", Txt(dest, "CNPJ") & Txt(dest, "CPF"))}
            Dim prot = <protNFe versao="4.00">
                           <infProt>
                               <tpAmb><%= tpAmb %></tpAmb><verAplic><%= VerAplic %></verAplic>
                               <chNFe><%= chave %></chNFe><dhRecbto><%= nota.DhRecbto %></dhRecbto>
                               <nProt><%= nota.NProt %></nProt><digVal><%= digVal %></digVal>
                               <cStat>100</cStat><xMotivo>Autorizado o uso da NF-e</xMotivo>
                           </infProt>
                       </protNFe>
            nota.ProtXml = Texto(prot)
            E.Notas(chave) = nota
            Conhecer(Filho(inf, "emit"), "enderEmit", Txt(ide, "cUF"))
            If dest IsNot Nothing Then Conhecer(dest, "enderDest", Nothing)
            E.Distribuir(nota.DocDest, "resNFe", chave)
            Return prot
        Catch r As Rejeicao
            Return <protNFe versao="4.00">
                       <infProt>
                           <tpAmb><%= tpAmb %></tpAmb><verAplic><%= VerAplic %></verAplic>
                           <chNFe><%= chave %></chNFe><dhRecbto><%= Agora() %></dhRecbto>
                           <%= If(digVal = "", Nothing, <digVal><%= digVal %></digVal>) %>
                           <cStat><%= r.CStat %></cStat><xMotivo><%= r.Message %></xMotivo>
                       </infProt>
                   </protNFe>
        End Try
    End Function

    ''' <summary>Keeps the company of an emit or dest element for CadConsultaCadastro4.</summary>
    Private Sub Conhecer(parte As XmlElement, nomeEnder As String, cUF As String)
        If parte Is Nothing Then Return
        Dim doc = Txt(parte, "CNPJ") & Txt(parte, "CPF")
        If doc = "" Then Return
        Dim ender = Filho(parte, nomeEnder)
        Dim uf = Txt(ender, "UF")
        If uf = "" AndAlso cUF IsNot Nothing Then uf = UFs.FirstOrDefault(Function(p) p.Value = cUF).Key
        E.Cadastros(doc) = New Cadastro With {
            .Doc = doc, .IE = Txt(parte, "IE"), .UF = uf, .XNome = Txt(parte, "xNome"), .XFant = Txt(parte, "xFant"),
            .XLgr = Txt(ender, "xLgr"), .Nro = Txt(ender, "nro"), .XCpl = Txt(ender, "xCpl"), .XBairro = Txt(ender, "xBairro"),
            .CMun = Txt(ender, "cMun"), .XMun = Txt(ender, "xMun"), .CEP = Txt(ender, "CEP")}
    End Sub

    ' ---- NFeRetAutorizacao4 ----
    Private Function RetAutorizacao(msg As XmlElement) As XElement
        Dim nRec = Txt(msg, "nRec")
        Dim lote As Lote = Nothing
        If Not E.Lotes.TryGetValue(nRec, lote) Then
            Return <retConsReciNFe versao="4.00">
                       <tpAmb><%= Txt(msg, "tpAmb") %></tpAmb><verAplic><%= VerAplic %></verAplic><nRec><%= nRec %></nRec>
                       <cStat>106</cStat><xMotivo>Rejeicao: Lote nao localizado</xMotivo>
                       <cUF><%= If(nRec.Length >= 2, nRec.Substring(0, 2), "") %></cUF><dhRecbto><%= Agora() %></dhRecbto>
                   </retConsReciNFe>
        End If
        Return <retConsReciNFe versao="4.00">
                   <tpAmb><%= lote.TpAmb %></tpAmb><verAplic><%= VerAplic %></verAplic><nRec><%= nRec %></nRec>
                   <cStat>104</cStat><xMotivo>Lote processado</xMotivo>
                   <cUF><%= lote.CUF %></cUF><dhRecbto><%= lote.DhRecbto %></dhRecbto>
                   <%= lote.Protocolos.Select(Function(p) Bruto(p)) %>
               </retConsReciNFe>
    End Function

    ' ---- NFeConsultaProtocolo4 ----
    Private Function ConsultaProtocolo(msg As XmlElement) As XElement
        Dim chave = Txt(msg, "chNFe")
        Dim nota As Nota = Nothing
        Dim cStat As Integer, xMotivo As String
        If Not ChaveValida(chave) Then
            cStat = 236 : xMotivo = "Rejeicao: Chave de Acesso com digito verificador invalido"
        ElseIf Not E.Notas.TryGetValue(chave, nota) Then
            cStat = 217 : xMotivo = "Rejeicao: NF-e nao consta na base de dados da SEFAZ"
        ElseIf nota.Situacao = 101 Then
            cStat = 101 : xMotivo = "Cancelamento de NF-e homologado"
        Else
            cStat = 100 : xMotivo = "Autorizado o uso da NF-e"
        End If
        Return <retConsSitNFe versao="4.00">
                   <tpAmb><%= Txt(msg, "tpAmb") %></tpAmb><verAplic><%= VerAplic %></verAplic>
                   <cStat><%= cStat %></cStat><xMotivo><%= xMotivo %></xMotivo>
                   <cUF><%= If(chave.Length >= 2, chave.Substring(0, 2), "") %></cUF><dhRecbto><%= Agora() %></dhRecbto>
                   <chNFe><%= chave %></chNFe>
                   <%= If(nota Is Nothing, Nothing, Bruto(nota.ProtXml)) %>
                   <%= If(nota Is Nothing, Nothing, nota.Eventos.Select(Function(ev) Bruto(ev.ProcXml))) %>
               </retConsSitNFe>
    End Function

    ' ---- NFeRecepcaoEvento4: cancellation, CC-e, recipient manifestation ----
    Private Function RecepcaoEvento(msg As XmlElement) As XElement
        Dim eventos = msg.ChildNodes.OfType(Of XmlElement)().Where(Function(x) x.LocalName = "evento").ToList()
        Dim primeiro = If(eventos.Count > 0, Filho(eventos(0), "infEvento"), Nothing)
        Dim tpAmb = If(primeiro Is Nothing, "", Txt(primeiro, "tpAmb")), cOrgao = If(primeiro Is Nothing, "", Txt(primeiro, "cOrgao"))
        If eventos.Count = 0 OrElse eventos.Count > 20 Then
            Return <retEnvEvento versao="1.00">
                       <idLote><%= Txt(msg, "idLote") %></idLote><tpAmb><%= tpAmb %></tpAmb><verAplic><%= VerAplic %></verAplic>
                       <cOrgao><%= cOrgao %></cOrgao><cStat>225</cStat><xMotivo>Rejeicao: Falha no Schema XML do lote de eventos</xMotivo>
                   </retEnvEvento>
        End If
        Return <retEnvEvento versao="1.00">
                   <idLote><%= Txt(msg, "idLote") %></idLote><tpAmb><%= tpAmb %></tpAmb><verAplic><%= VerAplic %></verAplic>
                   <cOrgao><%= cOrgao %></cOrgao><cStat>128</cStat><xMotivo>Lote de Evento Processado</xMotivo>
                   <%= eventos.Select(Function(ev) RegistrarEvento(ev)) %>
               </retEnvEvento>
    End Function

    Private Function RegistrarEvento(ev As XmlElement) As XElement
        Dim inf = Filho(ev, "infEvento")
        Dim chave = Txt(inf, "chNFe"), tpEvento = Txt(inf, "tpEvento"), seqTxt = Txt(inf, "nSeqEvento")
        Dim autor = Txt(inf, "CNPJ") & Txt(inf, "CPF")
        Dim cStat = 135, xMotivo = "Evento registrado e vinculado a NF-e", nProt As String = Nothing
        Try
            Dim seq As Integer
            If inf Is Nothing OrElse Not Integer.TryParse(seqTxt, seq) Then Throw New Rejeicao(225, "Rejeicao: Falha no Schema XML do evento")
            If inf.GetAttribute("Id") <> "ID" & tpEvento & chave & seq.ToString("00") Then
                Throw New Rejeicao(572, "Rejeicao: Erro Atributo ID do evento nao corresponde a concatenacao dos campos (ID + tpEvento + chNFe + nSeqEvento)")
            End If
            If Not ChaveValida(chave) Then Throw New Rejeicao(236, "Rejeicao: Chave de Acesso com digito verificador invalido")
            VerificarAssinatura(ev, "infEvento")
            Dim nota As Nota = Nothing
            If Not E.Notas.TryGetValue(chave, nota) Then Throw New Rejeicao(494, "Rejeicao: Chave de Acesso inexistente")
            Dim repetido = nota.Eventos.Any(Function(x) x.TpEvento = tpEvento AndAlso x.NSeq = seq)

            Select Case tpEvento
                ' A cancellation is accepted however long ago the NF-e was authorized; the real
                ' service rejects a cancellation requested after the legal time limit.
                Case "110111"
                    If autor <> nota.CnpjEmit Then Throw New Rejeicao(574, "Rejeicao: O autor do evento diverge do emissor da NF-e")
                    If nota.Situacao = 101 Then Throw New Rejeicao(573, "Rejeicao: Duplicidade de evento")
                    If Txt(inf, "detEvento", "nProt") <> nota.NProt Then
                        Throw New Rejeicao(222, "Rejeicao: Protocolo de Autorizacao de Uso difere do cadastrado")
                    End If
                Case "110110"
                    If autor <> nota.CnpjEmit Then Throw New Rejeicao(574, "Rejeicao: O autor do evento diverge do emissor da NF-e")
                    If nota.Situacao = 101 Then Throw New Rejeicao(580, "Rejeicao: O evento exige uma NF-e autorizada")
                    If seq < 1 OrElse seq > 20 Then Throw New Rejeicao(594, "Rejeicao: O numero de sequencia do evento informado e maior que o permitido")
                    If repetido Then Throw New Rejeicao(573, "Rejeicao: Duplicidade de evento")
                Case "210200", "210210", "210220", "210240"
                    If autor <> nota.DocDest Then Throw New Rejeicao(574, "Rejeicao: O autor do evento diverge do destinatario da NF-e")
                    If repetido Then Throw New Rejeicao(573, "Rejeicao: Duplicidade de evento")
                Case Else
                    Throw New Rejeicao(491, "Rejeicao: O tpEvento informado invalido")
            End Select

            nProt = E.NovoProtocolo(nota.CUF)
            Dim ret = RetEvento(inf, cStat, xMotivo, nProt)
            Dim proc = <procEventoNFe versao="1.00"><%= Bruto(ev.OuterXml) %><%= ret %></procEventoNFe>
            nota.Eventos.Add(New Evento With {.TpEvento = tpEvento, .NSeq = seq, .Autor = autor, .NProt = nProt, .ProcXml = Texto(proc)})
            If tpEvento = "110111" Then nota.Situacao = 101
            ' After the recipient's acknowledgment or confirmation the full NF-e is handed to it.
            If tpEvento = "210200" OrElse tpEvento = "210210" Then E.Distribuir(nota.DocDest, "procNFe", chave)
            Return ret
        Catch r As Rejeicao
            Return RetEvento(inf, r.CStat, r.Message, Nothing)
        End Try
    End Function

    Private Function RetEvento(inf As XmlElement, cStat As Integer, xMotivo As String, nProt As String) As XElement
        Return <retEvento versao="1.00">
                   <infEvento>
                       <%= If(nProt Is Nothing, Nothing, New XAttribute("Id", "ID" & nProt)) %>
                       <tpAmb><%= Txt(inf, "tpAmb") %></tpAmb><verAplic><%= VerAplic %></verAplic><cOrgao><%= Txt(inf, "cOrgao") %></cOrgao>
                       <cStat><%= cStat %></cStat><xMotivo><%= xMotivo %></xMotivo>
                       <chNFe><%= Txt(inf, "chNFe") %></chNFe><tpEvento><%= Txt(inf, "tpEvento") %></tpEvento>
                       <xEvento><%= Txt(inf, "detEvento", "descEvento") %></xEvento><nSeqEvento><%= Txt(inf, "nSeqEvento") %></nSeqEvento>
                       <dhRegEvento><%= Agora() %></dhRegEvento>
                       <%= If(nProt Is Nothing, Nothing, <nProt><%= nProt %></nProt>) %>
                   </infEvento>
               </retEvento>
    End Function

    ' ---- NFeInutilizacao4 ----
    Private Function Inutilizacao(msg As XmlElement) As XElement
        Dim inf = Filho(msg, "infInut")
        Dim cnpj = Txt(inf, "CNPJ"), modelo = Txt(inf, "mod")
        Dim cStat = 102, xMotivo = "Inutilizacao de numero homologado", nProt As String = Nothing
        Try
            Dim serie As Integer, ini As Long, fim As Long
            If inf Is Nothing OrElse Not Integer.TryParse(Txt(inf, "serie"), serie) OrElse Not Long.TryParse(Txt(inf, "nNFIni"), ini) OrElse
               Not Long.TryParse(Txt(inf, "nNFFin"), fim) OrElse ini > fim Then
                Throw New Rejeicao(225, "Rejeicao: Falha no Schema XML do pedido de inutilizacao")
            End If
            VerificarAssinatura(msg, "infInut")
            Dim mesmaSerie = E.Inutilizacoes.Where(Function(i) i.Cnpj = cnpj AndAlso i.Modelo = modelo AndAlso i.Serie = serie).ToList()
            If mesmaSerie.Any(Function(i) i.Inicio = ini AndAlso i.Fim = fim) Then
                Throw New Rejeicao(563, "Rejeicao: Ja existe pedido de Inutilizacao com a mesma faixa de inutilizacao")
            End If
            If mesmaSerie.Any(Function(i) i.Inicio <= fim AndAlso ini <= i.Fim) Then
                Throw New Rejeicao(256, "Rejeicao: Uma NF-e da faixa ja esta inutilizada na Base de dados da SEFAZ")
            End If
            If E.Notas.Values.Any(Function(n) n.CnpjEmit = cnpj AndAlso n.Modelo = modelo AndAlso n.Serie = serie AndAlso n.NNF >= ini AndAlso n.NNF <= fim) Then
                Throw New Rejeicao(241, "Rejeicao: Um numero da faixa ja foi utilizado")
            End If
            nProt = E.NovoProtocolo(Txt(inf, "cUF"))
            E.Inutilizacoes.Add(New Inutilizacao With {.Cnpj = cnpj, .Modelo = modelo, .Serie = serie, .Inicio = ini, .Fim = fim, .NProt = nProt})
        Catch r As Rejeicao
            cStat = r.CStat : xMotivo = r.Message
        End Try
        Return <retInutNFe versao="4.00">
                   <infInut>
                       <%= If(nProt Is Nothing, Nothing, New XAttribute("Id", "ID" & nProt)) %>
                       <tpAmb><%= Txt(inf, "tpAmb") %></tpAmb><verAplic><%= VerAplic %></verAplic>
                       <cStat><%= cStat %></cStat><xMotivo><%= xMotivo %></xMotivo><cUF><%= Txt(inf, "cUF") %></cUF>
                       <ano><%= Txt(inf, "ano") %></ano><CNPJ><%= cnpj %></CNPJ><mod><%= modelo %></mod><serie><%= Txt(inf, "serie") %></serie>
                       <nNFIni><%= Txt(inf, "nNFIni") %></nNFIni><nNFFin><%= Txt(inf, "nNFFin") %></nNFFin>
                       <dhRecbto><%= Agora() %></dhRecbto>
                       <%= If(nProt Is Nothing, Nothing, <nProt><%= nProt %></nProt>) %>
                   </infInut>
               </retInutNFe>
    End Function

    ' ---- CadConsultaCadastro4: answers from the companies seen in authorized NF-e ----
    Private Function ConsultaCadastro(msg As XmlElement) As XElement
        Dim inf = Filho(msg, "infCons")
        Dim uf = Txt(inf, "UF"), cnpj = Txt(inf, "CNPJ"), cpf = Txt(inf, "CPF"), ie = Txt(inf, "IE")
        Dim cad = E.Cadastros.Values.FirstOrDefault(Function(c) c.UF = uf AndAlso
            ((cnpj <> "" AndAlso c.Doc = cnpj) OrElse (cpf <> "" AndAlso c.Doc = cpf) OrElse (ie <> "" AndAlso c.IE = ie)))
        Dim cUF As String = Nothing
        UFs.TryGetValue(uf, cUF)
        Dim qual = If(cnpj <> "", "CNPJ", If(cpf <> "", "CPF", "IE"))
        ' cSit, indCredNFe and indCredCTe are fixed at 1, 1 and 4 for every company found; the
        ' real service takes them from its taxpayer registry.
        Return <retConsCad versao="2.00">
                   <infCons>
                       <verAplic><%= VerAplic %></verAplic>
                       <cStat><%= If(cad Is Nothing, 259, 111) %></cStat>
                       <xMotivo><%= If(cad Is Nothing, "Rejeicao: " & qual & " da consulta nao cadastrado como contribuinte na UF", "Consulta cadastro com uma ocorrencia") %></xMotivo>
                       <UF><%= uf %></UF>
                       <%= If(cnpj <> "", <CNPJ><%= cnpj %></CNPJ>, If(cpf <> "", <CPF><%= cpf %></CPF>, <IE><%= ie %></IE>)) %>
                       <dhCons><%= Agora() %></dhCons>
                       <cUF><%= cUF %></cUF>
                       <%= If(cad Is Nothing, Nothing,
                           <infCad>
                               <IE><%= cad.IE %></IE>
                               <%= If(cad.Doc.Length = 11, <CPF><%= cad.Doc %></CPF>, <CNPJ><%= cad.Doc %></CNPJ>) %>
                               <UF><%= cad.UF %></UF><cSit>1</cSit><indCredNFe>1</indCredNFe><indCredCTe>4</indCredCTe>
                               <xNome><%= cad.XNome %></xNome>
                               <%= If(cad.XFant = "", Nothing, <xFant><%= cad.XFant %></xFant>) %>
                               <ender>
                                   <xLgr><%= cad.XLgr %></xLgr><nro><%= cad.Nro %></nro>
                                   <%= If(cad.XCpl = "", Nothing, <xCpl><%= cad.XCpl %></xCpl>) %>
                                   <xBairro><%= cad.XBairro %></xBairro><cMun><%= cad.CMun %></cMun><xMun><%= cad.XMun %></xMun>
                                   <CEP><%= cad.CEP %></CEP>
                               </ender>
                           </infCad>) %>
                   </infCons>
               </retConsCad>
    End Function

    ' ---- NFeDistribuicaoDFe: distNSU, consNSU, consChNFe ----
    Private Function DistribuicaoDFe(msg As XmlElement) As XElement
        Dim doc = Txt(msg, "CNPJ") & Txt(msg, "CPF")
        Dim minhas = E.Distribuicao.Where(Function(d) d.Doc = doc).ToList()
        Dim maxNSU = If(minhas.Count = 0, 0L, minhas.Max(Function(d) d.NSU))
        Dim achados As New List(Of Distribuido)
        Dim ultNSU = maxNSU
        Dim cStat = 138, xMotivo = "Documento localizado"
        If Filho(msg, "distNSU") IsNot Nothing Then
            Dim ult = CLng("0" & Txt(msg, "distNSU", "ultNSU"))
            achados = minhas.Where(Function(d) d.NSU > ult).OrderBy(Function(d) d.NSU).Take(50).ToList()
            If achados.Count > 0 Then ultNSU = achados.Last().NSU Else ultNSU = Math.Max(ult, maxNSU)
        ElseIf Filho(msg, "consNSU") IsNot Nothing Then
            Dim nsu = CLng("0" & Txt(msg, "consNSU", "NSU"))
            achados = minhas.Where(Function(d) d.NSU = nsu).ToList()
        Else
            Dim chave = Txt(msg, "consChNFe", "chNFe")
            Dim nota As Nota = Nothing
            If Not ChaveValida(chave) Then
                cStat = 236 : xMotivo = "Rejeicao: Chave de Acesso com digito verificador invalido"
            ElseIf Not E.Notas.TryGetValue(chave, nota) Then
                cStat = 137 : xMotivo = "Nenhum documento localizado"
            ElseIf doc <> nota.CnpjEmit AndAlso doc <> nota.DocDest Then
                cStat = 640 : xMotivo = "Rejeicao: CNPJ/CPF do interessado nao possui permissao para consultar esta NF-e"
            Else
                ' The emitter gets the full NF-e; the recipient gets the summary until it acknowledges the operation.
                Dim ciente = nota.Eventos.Any(Function(x) x.Autor = doc AndAlso (x.TpEvento = "210200" OrElse x.TpEvento = "210210"))
                Dim tipo = If(doc = nota.CnpjEmit OrElse ciente, "procNFe", "resNFe")
                Dim nsu = minhas.Where(Function(d) d.Chave = chave).Select(Function(d) d.NSU).DefaultIfEmpty(0).Max()
                achados.Add(New Distribuido With {.NSU = nsu, .Doc = doc, .Tipo = tipo, .Chave = chave})
            End If
        End If
        If cStat = 138 AndAlso achados.Count = 0 Then cStat = 137 : xMotivo = "Nenhum documento localizado"

        ' Only NF-e documents are distributed here, as a resNFe summary or a full nfeProc; the
        ' real service also distributes event documents, such as resEvento and procEventoNFe, to
        ' the parties of the NF-e.
        Return <retDistDFeInt versao=<%= If(msg.GetAttribute("versao") = "", "1.01", msg.GetAttribute("versao")) %>>
                   <tpAmb><%= Txt(msg, "tpAmb") %></tpAmb><verAplic><%= VerAplic %></verAplic>
                   <cStat><%= cStat %></cStat><xMotivo><%= xMotivo %></xMotivo><dhResp><%= Agora() %></dhResp>
                   <ultNSU><%= ultNSU.ToString("D15") %></ultNSU><maxNSU><%= maxNSU.ToString("D15") %></maxNSU>
                   <%= If(achados.Count = 0, Nothing,
                       <loteDistDFeInt>
                           <%= achados.Select(Function(d) <docZip NSU=<%= d.NSU.ToString("D15") %>
                                                              schema=<%= If(d.Tipo = "procNFe", "procNFe_v4.00.xsd", "resNFe_v1.01.xsd") %>>
                                                              <%= Compactar(Documento(d)) %></docZip>) %>
                       </loteDistDFeInt>) %>
               </retDistDFeInt>
    End Function

    ''' <summary>The resNFe summary or the nfeProc of a distributed NF-e, as the NF-e is now.</summary>
    Private Function Documento(d As Distribuido) As String
        Dim nota = E.Notas(d.Chave)
        If d.Tipo = "procNFe" Then
            Return Texto(<nfeProc versao="4.00"><%= Bruto(nota.NFeXml) %><%= Bruto(nota.ProtXml) %></nfeProc>)
        End If
        Dim nfe As New XmlDocument With {.PreserveWhitespace = True}
        nfe.LoadXml(nota.NFeXml)
        Dim inf = Filho(nfe.DocumentElement, "infNFe")
        Dim emit = Filho(inf, "emit")
        Return Texto(<resNFe versao="1.01">
                         <chNFe><%= nota.Chave %></chNFe>
                         <%= If(Txt(emit, "CNPJ") <> "", <CNPJ><%= Txt(emit, "CNPJ") %></CNPJ>, <CPF><%= Txt(emit, "CPF") %></CPF>) %>
                         <xNome><%= Txt(emit, "xNome") %></xNome><IE><%= Txt(emit, "IE") %></IE>
                         <dhEmi><%= Txt(inf, "ide", "dhEmi") %></dhEmi><tpNF><%= Txt(inf, "ide", "tpNF") %></tpNF>
                         <vNF><%= Txt(inf, "total", "ICMSTot", "vNF") %></vNF><digVal><%= nota.DigVal %></digVal>
                         <dhRecbto><%= nota.DhRecbto %></dhRecbto><nProt><%= nota.NProt %></nProt>
                         <cSitNFe><%= If(nota.Situacao = 101, 3, 1) %></cSitNFe>
                     </resNFe>)
    End Function

    Private Function Compactar(xml As String) As String
        Using ms As New MemoryStream()
            Using gz As New GZipStream(ms, CompressionLevel.Optimal, True)
                Dim bytes = Encoding.UTF8.GetBytes(xml)
                gz.Write(bytes, 0, bytes.Length)
            End Using
            Return Convert.ToBase64String(ms.ToArray())
        End Using
    End Function

End Module
