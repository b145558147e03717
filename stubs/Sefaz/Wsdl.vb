' Stand-in for the SEFAZ NF-e web services, used for runs and tests: a minimal WSDL (SOAP 1.2, document/literal)
' for GET <service>.asmx?wsdl, for clients that build their proxy from it. The service is the last path segment.
Imports <xmlns:wsdl="http://schemas.xmlsoap.org/wsdl/">
Imports <xmlns:soap12="http://schemas.xmlsoap.org/wsdl/soap12/">
Imports <xmlns:s="http://www.w3.org/2001/XMLSchema">

Public Module Wsdl

    Private ReadOnly Operacoes As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
        {"NFeStatusServico4", "nfeStatusServicoNF"}, {"NFeAutorizacao4", "nfeAutorizacaoLote"},
        {"NFeRetAutorizacao4", "nfeRetAutorizacaoLote"}, {"NFeConsultaProtocolo4", "nfeConsultaNF"},
        {"NFeRecepcaoEvento4", "nfeRecepcaoEvento"}, {"NFeInutilizacao4", "nfeInutilizacaoNF"},
        {"CadConsultaCadastro4", "consultaCadastro"}, {"NFeDistribuicaoDFe", "nfeDistDFeInteresse"}}

    Public Function Gerar(url As Uri) As String
        Dim servico = Path.GetFileNameWithoutExtension(url.AbsolutePath)
        Dim op As String = Nothing
        ' Any path, even one whose name matches no known service, gets a WSDL here, with
        ' nfeDadosMsg as its operation; a real SEFAZ server publishes WSDLs only for the services
        ' it hosts.
        If Not Operacoes.TryGetValue(servico, op) Then op = "nfeDadosMsg"
        Dim ns = "http://www.portalfiscal.inf.br/nfe/wsdl/" & servico
        ' The distribution service wraps nfeDadosMsg in its operation element; the 4.00 services send it bare.
        Dim envolto = op = "nfeDistDFeInteresse"
        Dim entrada = If(envolto, op, "nfeDadosMsg"), saida = If(envolto, op & "Response", "nfeResultMsg")
        Dim qualquer = <s:complexType mixed="true"><s:sequence><s:any/></s:sequence></s:complexType>
        Dim tipos = If(envolto,
            <s:schema elementFormDefault="qualified" targetNamespace=<%= ns %>>
                <s:element name=<%= entrada %>><s:complexType><s:sequence>
                    <s:element minOccurs="0" maxOccurs="1" name="nfeDadosMsg"><%= qualquer %></s:element>
                </s:sequence></s:complexType></s:element>
                <s:element name=<%= saida %>><s:complexType><s:sequence>
                    <s:element minOccurs="0" maxOccurs="1" name=<%= op & "Result" %>><%= qualquer %></s:element>
                </s:sequence></s:complexType></s:element>
            </s:schema>,
            <s:schema elementFormDefault="qualified" targetNamespace=<%= ns %>>
                <s:element name=<%= entrada %>><%= qualquer %></s:element>
                <s:element name=<%= saida %>><%= qualquer %></s:element>
            </s:schema>)
        Dim doc = <wsdl:definitions targetNamespace=<%= ns %>>
                      <wsdl:types><%= tipos %></wsdl:types>
                      <wsdl:message name="Entrada"><wsdl:part name="parameters" element=<%= "tns:" & entrada %>/></wsdl:message>
                      <wsdl:message name="Saida"><wsdl:part name=<%= If(envolto, "parameters", "nfeResultMsg") %> element=<%= "tns:" & saida %>/></wsdl:message>
                      <wsdl:portType name=<%= servico & "Soap12" %>>
                          <wsdl:operation name=<%= op %>><wsdl:input message="tns:Entrada"/><wsdl:output message="tns:Saida"/></wsdl:operation>
                      </wsdl:portType>
                      <wsdl:binding name=<%= servico & "Soap12" %> type=<%= "tns:" & servico & "Soap12" %>>
                          <soap12:binding transport="http://schemas.xmlsoap.org/soap/http"/>
                          <wsdl:operation name=<%= op %>>
                              <soap12:operation soapAction=<%= ns & "/" & op %> style="document"/>
                              <wsdl:input><soap12:body use="literal"/></wsdl:input>
                              <wsdl:output><soap12:body use="literal"/></wsdl:output>
                          </wsdl:operation>
                      </wsdl:binding>
                      <wsdl:service name=<%= servico %>>
                          <wsdl:port name=<%= servico & "Soap12" %> binding=<%= "tns:" & servico & "Soap12" %>>
                              <soap12:address location=<%= url.GetLeftPart(UriPartial.Path) %>/>
                          </wsdl:port>
                      </wsdl:service>
                  </wsdl:definitions>
        doc.Add(New XAttribute(XNamespace.Xmlns + "tns", ns))
        Return "<?xml version=""1.0"" encoding=""utf-8""?>" & doc.ToString()
    End Function

End Module
