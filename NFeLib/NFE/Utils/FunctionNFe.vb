Imports System.IO
Imports System.Text
Imports System.Xml
Imports System.Xml.Serialization
Imports NFeLib.NFE.BaseNF.Servicos.RecepcaoEvento

Namespace NFE.Utils
    ''' <summary>
    ''' Shared helpers only. The private constructor prevents instances.
    ''' </summary>
    Public NotInheritable Class FunctionNFe

        ' Impede que uma nova instância da classe seja criada
        Private Sub New()
        End Sub

        ''' <summary>
        ''' When strUrl is omitted it is Nothing and the NF-e namespace is used. Passing only this
        ''' unprefixed namespace stops XmlSerializer from adding its default xsi and xsd
        ''' declarations.
        ''' </summary>
        Public Shared Function Serializar(objectToSerialize As Object,
                                           Optional strUrl As String = vbNullString) As XmlDocument

            Dim xmlsn As New XmlSerializerNamespaces()
            If strUrl Is Nothing Then
                strUrl = "http://www.portalfiscal.inf.br/nfe"
            End If

            xmlsn.Add("", strUrl)


            Dim stm As Stream = New MemoryStream()
            Dim doc As New XmlDocument()

            ' Default writer settings emit an XML declaration. That is why the returned document's
            ' FirstChild is an XmlDeclaration, which callers strip before importing.
            Dim xmlWrite As XmlWriter = XmlWriter.Create(stm)
            Dim ser As New XmlSerializer(objectToSerialize.GetType())

            ser.Serialize(xmlWrite, objectToSerialize, xmlsn)

            ' Flush before rewinding so Load sees every byte. Position 0 makes it read from the
            ' start.
            xmlWrite.Flush()
            stm.Flush()
            stm.Position = 0
            doc.Load(stm)

            Return doc
        End Function

        ''' <summary>
        ''' Deserializar uma string em uma das classes da nota fiscal eletrônica ou evento. 
        ''' </summary>
        ''' <typeparam name="T">Tipo de classe. Exemplo NFeLib.NFE.BaseNF.Protocolo.protNFe</typeparam>
        ''' <param name="xml">Leiaute da nota fiscal eletrônica ou evento em xml</param>
        ''' <returns>Retorna um objeto da classe especificada no parâmetro T</returns>
        Public Shared Function DeserializarNFe(Of T As {Class, New})(xml As String) As T

            Dim ser As XmlSerializer = Nothing
            Dim doc As New XmlDocument
            Dim obj As T = Nothing
            obj = Nothing
            ' The instance only supplies the runtime type, and Deserialize returns a new object.
            ' Unlike DeserializeXml, malformed XML or a wrong root element throws to the caller.
            obj = Activator.CreateInstance(Of T)()
            Dim read As New StringReader(xml)
            ser = New XmlSerializer(obj.GetType())
            obj = DirectCast(ser.Deserialize(read), T)

            Return obj
        End Function

        ''' <summary>
        ''' Método para serializar o xml da nota fiscal eletrônica e o xml da resposta 
        ''' </summary>
        ''' <param name="versao">Versão versaoEnvio da nota fiscal eletrônica</param>
        ''' <param name="xmlAssinado">xmlAssinado da nota fiscal eletrônica</param>
        ''' <param name="xmlProtocolo">xmlProtocolo da nota fiscal eletrônica</param>
        ''' <returns>Retorna um objeto de documento XmlDocument com o xml da nota fiscal eletrônica e seu protocolo de resposta.</returns>
        Public Shared Function GeraXmlNFeProc(versao As String, xmlAssinado As XmlDocument, xmlProtocolo As XmlDocument) As XmlDocument
            ' Transforma em string o conteúdo do XmlDocument
            If TypeOf xmlAssinado.FirstChild Is XmlDeclaration Then
                ' Both input documents lose their declarations in place, so the caller's objects
                ' are changed.
                xmlAssinado.RemoveChild(xmlAssinado.FirstChild)
            End If

            If TypeOf xmlProtocolo.FirstChild Is XmlDeclaration Then
                xmlProtocolo.RemoveChild(xmlProtocolo.FirstChild)
            End If

            ' Declarations must be gone before joining, because a declaration inside the combined
            ' string would make LoadXml fail. The NFe always comes before its protocol.
            Dim xml As String = xmlAssinado.OuterXml & xmlProtocolo.OuterXml

            ' Cria o objeto tipo StringBuilder para gerar o xml de retorno.
            Dim sbRetorno As New StringBuilder

            ' Monta o xml
            sbRetorno.Append("<?xml version=" & Chr(34) & "1.0" & Chr(34) & " encoding=" & Chr(34) & "UTF-8" & Chr(34) & "?>")
            sbRetorno.Append("<nfeProc versao =" & Chr(34) & versao & Chr(34) & " xmlns=" & Chr(34) &
                             "http://www.portalfiscal.inf.br/nfe" & Chr(34) & ">")
            sbRetorno.Append(xml)
            sbRetorno.Append("</nfeProc>")

            Dim xmlDocRetorno As New XmlDocument()

            xmlDocRetorno.LoadXml(sbRetorno.ToString())
            ' Declares the ds and xsi prefixes on the root element after parsing.
            xmlDocRetorno.DocumentElement.SetAttribute("xmlns:ds", "http://www.w3.org/2000/09/xmldsig#")
            xmlDocRetorno.DocumentElement.SetAttribute("xmlns:xsi", "http://www.w3.org/2001/XMLSchema-instance")
            Return xmlDocRetorno
        End Function

        Public Shared Function GerarLoteEventoNFe(
            ByVal xmlEventos As XmlDocument,
            ByVal numLote As Integer,
            ByVal versao As String) As XmlDocument

            ' On a parse failure DeserializarNFe throws to the caller, so no empty event is
            ' wrapped.
            Dim _evento As evento = DeserializarNFe(Of evento)(xmlEventos.OuterXml)

            ' idLote is padded to 15 digits: 42 becomes "000000000000042".
            Dim envEvento1 = New envEvento() With {
                .versao = versao,
                .idLote = numLote.ToString("000000000000000"),
                .evento = _evento
            }

            Dim xmlEvento As XmlDocument = Serializar(envEvento1)

            Return xmlEvento
        End Function

        Public Shared Function XmlEventoProcessado(
            ByVal versao As String,
            ByVal xmlDocAssinado As XmlDocument,
            ByVal retornoEvento As retEvento) As XmlDocument

            '------------------------------------------------------
            ' Monta o xml do evento processado
            '------------------------------------------------------
            Dim envEveProc As New procEventoNFe()
            envEveProc.versao = versao
            ' Its evento and retEvento are Nothing, so the root is serialized with only versao.
            ' The nodes appended below then set the order: signed event first, return second.
            Dim xmlDoc As XmlDocument = Serializar(envEveProc)
            ' Changes the caller's signed document in place.
            If (TypeOf xmlDocAssinado.FirstChild Is XmlDeclaration) Then
                xmlDocAssinado.RemoveChild(xmlDocAssinado.FirstChild)
            End If

            ' After the declaration is removed, FirstChild must be the event element, or another
            ' node is appended instead.
            xmlDoc.DocumentElement.AppendChild(xmlDoc.ImportNode(xmlDocAssinado.FirstChild, True))


            ' Serializa o retorno do evento
            Dim xmlRetEvento As XmlDocument = Serializar(retornoEvento)

            If (TypeOf xmlRetEvento.FirstChild Is XmlDeclaration) Then
                xmlRetEvento.RemoveChild(xmlRetEvento.FirstChild)
            End If


            ' Geral o xml com o protocolo da Sefaz do evento

            xmlDoc.DocumentElement.AppendChild(xmlDoc.ImportNode(xmlRetEvento.FirstChild, True))

            Return xmlDoc

        End Function

        ''' <summary>
        ''' Math.Round uses round-half-to-even: 2.345 at 2 places gives 2.34 and 2.355 gives 2.36.
        ''' Places outside 0 to 28 throw.
        ''' </summary>
        Public Shared Function RoundDecimal(valor As Decimal, casasDecimais As Integer) As Decimal
            ' Round original, vai usar para calcular o resto
            Dim valorRound As Decimal = Math.Round(valor, casasDecimais)
            ' Formata para apresentar um ZERO no final
            Dim formatado As String = valorRound.ToString("F" & casasDecimais, System.Globalization.CultureInfo.CurrentCulture)
            ' Joga na decimal de novo e retorna para o usuário
            Return Decimal.Parse(formatado)
        End Function

        Public Shared Function RoundDecimal(valor As Decimal?, casasDecimais As Integer) As Decimal?
            ' Nothing stays Nothing.
            Return If(Not valor.HasValue, New Decimal?(), RoundDecimal(valor.Value, casasDecimais))
        End Function

        Public Shared Sub SalvarXml(xmlDoc As XmlDocument, pathDir As String,
                                    nameFile As String)
            If Not Directory.Exists(pathDir) Then
                ' Also creates any missing parent directories. The program's paths use "\", which
                ' becomes the system's separator so that the folders nest under Mono as well.
                Directory.CreateDirectory(pathDir.Replace("\"c, Path.DirectorySeparatorChar))

            End If
            ' An existing file with this name is overwritten. A name given as "\name" (so "\\" in the
            ' path) is the same file.
            Using xmlWriter As New XmlTextWriter((pathDir & "\" & nameFile).Replace("\"c, Path.DirectorySeparatorChar), Encoding.UTF8)
                ' No indentation or line breaks are added, so the saved text keeps the document's
                ' own whitespace.
                xmlWriter.Formatting = Formatting.None
                xmlDoc.Save(xmlWriter)
            End Using
        End Sub

#Region "Evento NFe"
        Public Shared Function GerarEventoNFe(
            ByVal versao As String,
            ByVal tipoAmbiente As String,
            ByVal seqEvento As String,
            ByVal chaveNFe As String,
            ByVal codigoUF As String,
            ByVal cnpjEmpresa As String,
            ByVal descricaoEvento As String,
            ByVal tipoEvento As TipoEvento,
            ByVal dataFormatoUTC As String) As evento

            ' "d" gives the enum's numeric value, and that number is used in Id and tpEvento.
            Dim strTipoEvento As String = tipoEvento.ToString("d")
            Dim evento = New evento()
            evento.infEvento = New infEventoEnv()
            ' Número sequencial do evento 
            evento.infEvento.nSeqEvento = seqEvento
            evento.versao = versao
            ' Id is "ID" + event type number + access key + sequence padded to 2 digits. Sequence
            ' "1" becomes "01", while "123" stays "123" because PadLeft never truncates.
            evento.infEvento.Id = "ID" & strTipoEvento & chaveNFe & evento.infEvento.nSeqEvento.PadLeft(2, "0"c)
            evento.infEvento.cOrgao = codigoUF
            evento.infEvento.tpAmb = tipoAmbiente
            evento.infEvento.CNPJ = cnpjEmpresa
            evento.infEvento.chNFe = chaveNFe
            evento.infEvento.dhEvento = dataFormatoUTC
            evento.infEvento.tpEvento = strTipoEvento
            evento.infEvento.verEvento = versao
            ' Relies on infEventoEnv creating its own detEvento, since none is created here.
            evento.infEvento.detEvento.versao = versao
            evento.infEvento.detEvento.descEvento = descricaoEvento

            ' Carta de Correção
            evento.infEvento.detEvento.xCorrecao = Nothing
            ' Optional fields are cleared so the serializer leaves them out. The caller sets the
            ' ones its event type needs after this returns.
            evento.infEvento.detEvento.xCondUso = Nothing
            ' Cancelamento 
            evento.infEvento.detEvento.nProt = Nothing
            evento.infEvento.detEvento.xJust = Nothing
            ' Carta de Correção
            evento.infEvento.detEvento.xCorrecao = Nothing
            evento.infEvento.detEvento.xCondUso = Nothing
            Return evento
        End Function

        ''' <summary>
        ''' Builds an envEvento holding only idLote, with versao fixed at "1.00" whatever the
        ''' configuration says. The caller appends the events.
        ''' </summary>
        Public Shared Function GeraLoteEventoNFe(numLote As Integer) As XmlDocument
            Dim strXmlEvento As New StringBuilder()

            strXmlEvento.Append("<?xml version=" & Chr(34) & "1.0" & Chr(34) & " encoding=" & Chr(34) & "utf-8" & Chr(34) & "?>")
            strXmlEvento.Append("<envEvento versao =" & Chr(34) & "1.00" &
                                Chr(34) & " xmlns=" & Chr(34) & "http://www.portalfiscal.inf.br/nfe" & Chr(34) & ">")
            strXmlEvento.AppendFormat("<idLote>{0}</idLote>", numLote.ToString("000000000000000"))
            strXmlEvento.Append("</envEvento>")

            ' Cria o objeto a ser retornado
            Dim xmlDocRetorno As New XmlDocument()
            xmlDocRetorno.LoadXml(strXmlEvento.ToString())

            Return xmlDocRetorno
        End Function

        ''' <summary>
        ''' Same Id rule as GerarEventoNFe, but tpAmb comes from configNFe, which must not be
        ''' Nothing. nProt and xJust are left as infEventoEnv created them.
        ''' </summary>
        Public Shared Function EventoNFe(
            ByVal configNFe As NFeConfig,
            ByVal chaveNFe As String,
            ByVal codigoUF As String,
            ByVal cnpjEmpresa As String,
            ByVal seqEvento As String,
            ByVal descricaoEvento As String,
            ByVal tipoEvento As TipoEvento,
            ByVal versaoEvento As String,
            ByVal dataFormatoUTC As String) As evento

            Dim strTipoEvento As String = tipoEvento.ToString("d")

            Dim evento = New evento()
            evento.infEvento = New infEventoEnv()
            ' Número sequencial do evento 
            evento.infEvento.nSeqEvento = seqEvento
            evento.versao = versaoEvento
            evento.infEvento.Id = "ID" & strTipoEvento & chaveNFe & evento.infEvento.nSeqEvento.PadLeft(2, "0"c)
            evento.infEvento.cOrgao = codigoUF
            evento.infEvento.tpAmb = configNFe.TipoAmbiente
            evento.infEvento.CNPJ = cnpjEmpresa
            evento.infEvento.chNFe = chaveNFe
            evento.infEvento.dhEvento = dataFormatoUTC
            evento.infEvento.tpEvento = strTipoEvento
            evento.infEvento.verEvento = versaoEvento
            evento.infEvento.detEvento.versao = versaoEvento
            evento.infEvento.detEvento.descEvento = descricaoEvento

            ' Carta de Correção
            evento.infEvento.detEvento.xCorrecao = Nothing

            evento.infEvento.detEvento.xCondUso = Nothing
            Return evento
        End Function

        ''' <summary>
        ''' If deserialization fails, the blank instance from Activator is returned rather than
        ''' Nothing, so bad or mismatched XML yields an empty T with no exception.
        ''' </summary>
        Public Shared Function DeserializeXml(Of T As {Class, New})(xml As String) As T
            Dim ser As XmlSerializer = Nothing

            Dim doc As New XmlDocument
            Dim objConfig As T = Nothing
            objConfig = Nothing

            Try
                objConfig = Activator.CreateInstance(Of T)()
                Dim read As New StringReader(xml)

                ser = New XmlSerializer(objConfig.GetType())
                objConfig = DirectCast(ser.Deserialize(read), T)

                Return objConfig
            Catch
                Return objConfig
            End Try
        End Function

#End Region
    End Class
End Namespace
