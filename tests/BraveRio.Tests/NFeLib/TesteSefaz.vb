Imports System.Security.Cryptography.X509Certificates
Imports System.Xml
Imports NFeLib
Imports NFeLib.NFE.Processos
Imports NFeLib.NFE.WebServices
Imports RM.Autorizacao

''' <summary>
''' What the NFeLib tests share: the test certificate (CurrentUser My, picked by serial as the program does), the
''' company of that certificate, and a signed NF-e built by hand (the document model is not part of NFeLib's jobs).
''' </summary>
Public Module TesteSefaz

    Public Const Cnpj As String = "11222333000181"
    Public Const UF As String = "PA"
    Public Const CodUF As String = "15"
    Public Const Ambiente As String = "2"

    Private _certificado As X509Certificate2

    Private ReadOnly _trava As New Object()

    ''' <summary>
    ''' Picked once: CertificadoDigital keeps one shared store, so the test classes running side by side must not
    ''' open it together.
    ''' </summary>
    Public Function Certificado() As X509Certificate2
        SyncLock _trava
            If _certificado Is Nothing Then
                Dim store As New X509Store("MY", StoreLocation.CurrentUser)
                store.Open(OpenFlags.ReadOnly)
                Dim serie As String = store.Certificates.Cast(Of X509Certificate2)().First(Function(c) c.Subject.Contains(Cnpj)).SerialNumber
                store.Close()
                _certificado = CertificadoDigital.SelecionarCertificado(serie)
            End If
            Return _certificado
        End SyncLock
    End Function

    Public Function Config(servico As TipoServico) As ConfigWsUrls
        Return ConfigWsUrls.ConfigServico("1", UF, Ambiente, "55", servico)
    End Function

    ''' <summary>An access key of the company for number nNF, with its check digit from the library.</summary>
    Public Function NovaChave(nNF As Integer) As String
        Dim chave43 As String = CodUF & Date.Now.ToString("yyMM") & Cnpj & "55" & "001" & nNF.ToString("000000000") & "1" & "12345678"
        Return chave43 & Funcoes.CalculaDVModulo11(chave43)
    End Function

    Private _numero As Integer = CInt(Date.UtcNow.Ticks Mod 900000000L)

    Public Function ProximoNumero() As Integer
        Return Threading.Interlocked.Increment(_numero)
    End Function

    ''' <summary>A small NF-e 4.00 of the company to itself, signed with the test certificate.</summary>
    Public Function NFeAssinada(chave As String) As XmlDocument
        Dim dh As String = Date.Now.ToString("yyyy-MM-ddTHH:mm:sszzz")
        Dim xml As String =
            "<NFe xmlns=""http://www.portalfiscal.inf.br/nfe""><infNFe versao=""4.00"" Id=""NFe" & chave & """>" &
            "<ide><cUF>" & CodUF & "</cUF><cNF>" & chave.Substring(35, 8) & "</cNF><natOp>VENDA</natOp><mod>55</mod><serie>1</serie>" &
            "<nNF>" & CInt(chave.Substring(25, 9)) & "</nNF><dhEmi>" & dh & "</dhEmi><tpNF>1</tpNF><idDest>1</idDest>" &
            "<cMunFG>1501402</cMunFG><tpImp>1</tpImp><tpEmis>1</tpEmis><cDV>" & chave.Substring(43) & "</cDV><tpAmb>" & Ambiente & "</tpAmb>" &
            "<finNFe>1</finNFe><indFinal>0</indFinal><indPres>1</indPres><procEmi>0</procEmi><verProc>4.0.2</verProc></ide>" &
            "<emit><CNPJ>" & Cnpj & "</CNPJ><xNome>EMPRESA TESTE LTDA</xNome><enderEmit><xLgr>RUA A</xLgr><nro>1</nro><xBairro>CENTRO</xBairro>" &
            "<cMun>1501402</cMun><xMun>BELEM</xMun><UF>PA</UF><CEP>66000000</CEP></enderEmit><IE>151234567</IE><CRT>1</CRT></emit>" &
            "<dest><CNPJ>" & Cnpj & "</CNPJ><xNome>EMPRESA TESTE LTDA</xNome><enderDest><xLgr>RUA A</xLgr><nro>1</nro><xBairro>CENTRO</xBairro>" &
            "<cMun>1501402</cMun><xMun>BELEM</xMun><UF>PA</UF><CEP>66000000</CEP></enderDest><indIEDest>1</indIEDest><IE>151234567</IE></dest>" &
            "<det nItem=""1""><prod><cProd>1</cProd><cEAN>SEM GTIN</cEAN><xProd>PRODUTO</xProd><NCM>84713012</NCM><CFOP>5102</CFOP><uCom>UN</uCom>" &
            "<qCom>1.0000</qCom><vUnCom>100.00</vUnCom><vProd>100.00</vProd><cEANTrib>SEM GTIN</cEANTrib><uTrib>UN</uTrib><qTrib>1.0000</qTrib>" &
            "<vUnTrib>100.00</vUnTrib><indTot>1</indTot></prod><imposto><ICMS><ICMSSN102><orig>0</orig><CSOSN>102</CSOSN></ICMSSN102></ICMS>" &
            "<PIS><PISNT><CST>07</CST></PISNT></PIS><COFINS><COFINSNT><CST>07</CST></COFINSNT></COFINS></imposto></det>" &
            "<total><ICMSTot><vBC>0.00</vBC><vICMS>0.00</vICMS><vICMSDeson>0.00</vICMSDeson><vFCP>0.00</vFCP><vBCST>0.00</vBCST><vST>0.00</vST>" &
            "<vFCPST>0.00</vFCPST><vFCPSTRet>0.00</vFCPSTRet><vProd>100.00</vProd><vFrete>0.00</vFrete><vSeg>0.00</vSeg><vDesc>0.00</vDesc>" &
            "<vII>0.00</vII><vIPI>0.00</vIPI><vIPIDevol>0.00</vIPIDevol><vPIS>0.00</vPIS><vCOFINS>0.00</vCOFINS><vOutro>0.00</vOutro>" &
            "<vNF>100.00</vNF></ICMSTot></total><transp><modFrete>9</modFrete></transp>" &
            "<pag><detPag><tPag>01</tPag><vPag>100.00</vPag></detPag></pag></infNFe></NFe>"
        Dim doc As New XmlDocument()
        doc.LoadXml(xml)
        Return CertificadoDigital.Assinar(doc, "infNFe", Certificado())
    End Function

    ''' <summary>Sends a signed NF-e synchronously and returns its access key once authorized.</summary>
    Public Function NFeAutorizada() As String
        Dim chave As String = NovaChave(ProximoNumero())
        Dim envio As New NFeAutorizacao("1") With {
            .CertificadoDigital = Certificado(), .ConfigServico = Config(TipoServico.NFeAutorizacao), .XmlDocAssinado = NFeAssinada(chave)}
        envio.EnviarSefaz()
        Assert.Equal("100", envio.RetornoSefaz.protNFe.infProt.cStat)
        Return chave
    End Function

    Public Function ParametrosEvento(chave As String, tipo As TipoEvento, descricao As String) As Classes.Structs.ParametrosEventoNFe
        Return New Classes.Structs.ParametrosEventoNFe With {
            .CertDigital = Certificado(), .ChaveNFe = chave, .CnpjEmpresa = Cnpj, .UF = UF, .CodUF = CodUF,
            .TipoAmbiente = Ambiente, .VersaoDados = "1.00", .SeqEvento = 1, .TipoEvento = tipo, .DescricaoEvento = descricao}
    End Function

End Module
