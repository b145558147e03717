Imports System.Net
Imports System.Text
Imports System.Xml
Imports RM.Autorizacao

''' <summary>
''' An NF-e signed by the program's CertificadoDigital with the test certificate (.ci/make-test-certificate.sh), sent
''' to the SEFAZ stand-in, which .ci/run starts on 127.0.0.1:18080.
''' </summary>
Public Class SefazAutorizacaoTests

    Private Const Url As String = "http://127.0.0.1:18080/ws/NFeAutorizacao4.asmx"
    Private Const SerieCertificado As String = "4E46455445535445"

    <Fact>
    Public Sub SignedNFeIsAuthorizedOnceThenRejectedAsDuplicate()
        Dim nfe = NFeAssinada()

        Dim primeira = Enviar(nfe)
        Assert.Equal("100", Campo(primeira, "cStat"))
        Assert.Matches("^\d{15}$", Campo(primeira, "nProt"))

        Dim segunda = Enviar(nfe)
        Assert.Equal("204", Campo(segunda, "cStat"))
    End Sub

    <Fact>
    Public Sub NFeChangedAfterSigningIsRejected()
        Dim nfe = NFeAssinada()
        nfe.GetElementsByTagName("vNF")(0).InnerText = "999.00"

        Assert.Equal("297", Campo(Enviar(nfe), "cStat"))
    End Sub

    ''' <summary>A small NF-e of the test company, with a number of its own and its access key.</summary>
    Private Shared Function NFeAssinada() As XmlDocument
        Dim nNF = (DateTime.UtcNow.Ticks \ 10000000L) Mod 900000000L
        Dim cNF = New Random().Next(10000000, 99999999).ToString()
        Dim chave43 = "15" & DateTime.Now.ToString("yyMM") & "11222333000181" & "55" & "001" & nNF.ToString("D9") & "1" & cNF
        Dim cDV = DigitoVerificador(chave43)
        Dim xml = "<NFe xmlns=""http://www.portalfiscal.inf.br/nfe""><infNFe versao=""4.00"" Id=""NFe" & chave43 & cDV & """>" &
            "<ide><cUF>15</cUF><cNF>" & cNF & "</cNF><natOp>VENDA</natOp><mod>55</mod><serie>1</serie><nNF>" & nNF & "</nNF>" &
            "<dhEmi>" & DateTime.Now.ToString("yyyy-MM-dd'T'HH:mm:ss") & "-03:00</dhEmi><tpNF>1</tpNF><tpEmis>1</tpEmis>" &
            "<cDV>" & cDV & "</cDV><tpAmb>2</tpAmb></ide>" &
            "<emit><CNPJ>11222333000181</CNPJ><xNome>EMPRESA TESTE</xNome><enderEmit><xLgr>RUA A</xLgr><nro>1</nro>" &
            "<xBairro>CENTRO</xBairro><cMun>1501402</cMun><xMun>BELEM</xMun><UF>PA</UF><CEP>66000000</CEP></enderEmit><IE>150000001</IE></emit>" &
            "<total><ICMSTot><vNF>100.00</vNF></ICMSTot></total></infNFe></NFe>"
        Dim doc As New XmlDocument()
        doc.LoadXml(xml)
        Return CertificadoDigital.Assinar(doc, "infNFe", CertificadoDigital.SelecionarCertificado(SerieCertificado))
    End Function

    Private Shared Function DigitoVerificador(chave43 As String) As Integer
        Dim soma = 0, peso = 2
        For i = chave43.Length - 1 To 0 Step -1
            soma += (AscW(chave43(i)) - 48) * peso
            peso = If(peso = 9, 2, peso + 1)
        Next
        Return If(soma Mod 11 < 2, 0, 11 - soma Mod 11)
    End Function

    ''' <summary>Posts a synchronous lot with the NF-e and returns the reply's protNFe.</summary>
    Private Shared Function Enviar(nfe As XmlDocument) As XmlDocument
        Dim envelope = "<?xml version=""1.0"" encoding=""utf-8""?><soap12:Envelope xmlns:soap12=""http://www.w3.org/2003/05/soap-envelope""><soap12:Body>" &
            "<nfeDadosMsg xmlns=""http://www.portalfiscal.inf.br/nfe/wsdl/NFeAutorizacao4"">" &
            "<enviNFe versao=""4.00"" xmlns=""http://www.portalfiscal.inf.br/nfe""><idLote>1</idLote><indSinc>1</indSinc>" &
            nfe.DocumentElement.OuterXml & "</enviNFe></nfeDadosMsg></soap12:Body></soap12:Envelope>"
        Using cliente As New WebClient()
            cliente.Headers(HttpRequestHeader.ContentType) = "application/soap+xml; charset=utf-8"
            cliente.Encoding = Encoding.UTF8
            Dim resposta As New XmlDocument()
            resposta.LoadXml(cliente.UploadString(Url, envelope))
            Dim prot As New XmlDocument()
            prot.LoadXml(resposta.GetElementsByTagName("protNFe", "http://www.portalfiscal.inf.br/nfe")(0).OuterXml)
            Return prot
        End Using
    End Function

    Private Shared Function Campo(doc As XmlDocument, nome As String) As String
        Return doc.GetElementsByTagName(nome, "http://www.portalfiscal.inf.br/nfe")(0).InnerText
    End Function

End Class
