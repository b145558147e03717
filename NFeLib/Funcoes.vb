' Shared helpers for the NF-e services. They serialize objects to XML with the NF-e namespace as
' default and deserialize XML back into typed objects. They also gzip and base64 documents,
' compute the modulo-11 check digit of a 43-digit key, and build event and event-batch XML.
' Finally, they wrap a signed document with its protocol into nfeProc or ProcInutNFe.
' ConsultaCadastro uses DeserializarNFe. DownloadXmlNFe uses Serializar and DecompressGZip, which
' reads its stream through ToByteArray.
Imports System.IO
Imports System.Text
Imports System.Xml
Imports System.Xml.Serialization
Imports NFeLib.NFE.BaseNF.Servicos

Public Module Funcoes

    ''' <summary>
    ''' Serializa objeto para xml
    ''' </summary>
    Public Function Serializar(xsdPropriedades As Object) As XmlDocument

        ' Maps the empty prefix to the NF-e namespace so elements are written unprefixed in that
        ' namespace.
        Dim ns = New XmlSerializerNamespaces()
        ns.Add("", "http://www.portalfiscal.inf.br/nfe")

        Dim _xs As New XmlSerializer(xsdPropriedades.GetType())

        Dim sw As New StringWriter()

        _xs.Serialize(sw, xsdPropriedades, ns)
        Dim xmlDoc As XmlDocument = New XmlDocument()
        ' The serializer writes to a string, which is parsed back into a new XmlDocument returned
        ' to the caller.
        xmlDoc.LoadXml(sw.ToString)
        Return xmlDoc
    End Function

    ''' <summary>
    ''' Same result shape as Serializar, but written through an XmlWriter into a MemoryStream.
    ''' </summary>
    Public Function Serialize(objectToSerialize As Object) As XmlDocument
        Dim ns = New XmlSerializerNamespaces()
        ns.Add("", "http://www.portalfiscal.inf.br/nfe")

        Dim memoryStream As Stream = New MemoryStream()
        Dim xmlDoc As XmlDocument = New XmlDocument()
        Dim xmlTextWriter = XmlWriter.Create(memoryStream)
        Dim xmlSerializer As New XmlSerializer(objectToSerialize.GetType())

        xmlSerializer.Serialize(xmlTextWriter, objectToSerialize, ns)
        xmlTextWriter.Flush()
        memoryStream.Flush()

        ' The stream must be rewound after flushing, or Load would start reading at the end and
        ' find no content.
        memoryStream.Position = 0
        xmlDoc.Load(memoryStream)

        Return xmlDoc
    End Function

    ''' <summary>
    ''' Deserializa objeto a partir de uma string xml
    ''' </summary>
    Public Function Deserializar(xsdPropriedades As Object, xml As String) As Object

        Dim sr As New StringReader(xml)

        Dim _xs As New XmlSerializer(xsdPropriedades.GetType())

        xsdPropriedades = _xs.Deserialize(sr)

        Return xsdPropriedades
    End Function

    Public Function DeserializarNFe(Of T As {New, Class})(xml As String) As T

        Dim _xs As XmlSerializer = Nothing
        Dim xmlDoc As New XmlDocument
        Dim objeto As T
        objeto = Nothing

        Try
            ' An instance is created only to obtain the runtime type for the XmlSerializer.
            objeto = Activator.CreateInstance(Of T)()

            Dim sr As New StringReader(xml)
            _xs = New XmlSerializer(objeto.GetType())
            objeto = _xs.Deserialize(sr)


            Return objeto
        Catch ex As Exception
            ' Exceptions are rethrown unchanged, so callers receive parsing errors directly.
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Seeds a Random from 4 bytes of the cryptographic generator. Swaps the bounds if they are
    ''' reversed. The upper bound is exclusive: RandomNumber(10) returns 0 to 9. RandomNumber(5, 5)
    ''' returns 5.
    ''' </summary>
    Public Function RandomNumber(ByVal MaxNumber As Integer, Optional ByVal MinNumber As Integer = 0) As Integer
        Dim seed(3) As Byte
        Using rng As System.Security.Cryptography.RandomNumberGenerator = System.Security.Cryptography.RandomNumberGenerator.Create()
            rng.GetBytes(seed)
        End Using
        Dim rnd As New Random(BitConverter.ToInt32(seed, 0))

        If MinNumber > MaxNumber Then
            Dim t = MinNumber
            MinNumber = MaxNumber
            MaxNumber = t
        End If

        Return rnd.Next(MinNumber, MaxNumber)
    End Function

    Public Function CalculaDVModulo11(chaveNFE As String) As Integer
        ' The key must be exactly 43 characters. Any non-digit character makes Convert.ToInt32
        ' throw.
        If chaveNFE.Length <> 43 Then Throw New Exception("Chave inválida, não é possível calcular o digito verificador")

        Dim _pesos As String = "4329876543298765432987654329876543298765432"
        Dim _total As Integer = 0
        Dim _resultado As Integer
        Dim _digito As Integer

        ' Each key digit is multiplied by the weight digit at the same position, and the products
        ' are summed.
        For i As Integer = 0 To chaveNFE.Length - 1
            Dim _num As Integer = Convert.ToInt32(chaveNFE(i).ToString)
            Dim _peso As Integer = Convert.ToInt32(_pesos(i).ToString)

            _total += _peso * _num
        Next

        _resultado = _total Mod 11
        ' Example: a total of 250 gives 250 Mod 11 = 8, so the digit is 3. A total of 243 gives
        ' remainder 1 and digit 10; a total of 242 gives remainder 0 and digit 11. Both map to 0
        ' below.
        _digito = 11 - _resultado

        If _digito = 0 OrElse _digito > 9 Then
            Return 0
        Else
            Return _digito
        End If
    End Function

    Public Function GerarEventoNFe(parametrosEventoNFe As Classes.Structs.ParametrosEventoNFe) As RecepcaoEvento.evento
        ' The numeric value of the TipoEvento enum becomes both part of the Id and the tpEvento
        ' field.
        Dim _tpEvento As String = CInt(parametrosEventoNFe.TipoEvento).ToString
        Dim _evento As New RecepcaoEvento.evento()


        _evento.infEvento = New RecepcaoEvento.infEventoEnv()
        _evento.infEvento.nSeqEvento = CStr(parametrosEventoNFe.SeqEvento)

        _evento.versao = parametrosEventoNFe.VersaoDados
        ' The Id is "ID", then the event type, then the key, then the sequence padded to two
        ' digits. For example, SeqEvento 1 contributes "01".
        _evento.infEvento.Id = "ID" & _tpEvento & parametrosEventoNFe.ChaveNFe & _evento.infEvento.nSeqEvento.ToString.PadLeft(2, "0"c)
        _evento.infEvento.cOrgao = parametrosEventoNFe.CodUF
        _evento.infEvento.tpAmb = parametrosEventoNFe.TipoAmbiente
        _evento.infEvento.CNPJ = parametrosEventoNFe.CnpjEmpresa
        _evento.infEvento.chNFe = parametrosEventoNFe.ChaveNFe
        ' Local time with its UTC offset, for example the zzz part giving "-03:00".
        _evento.infEvento.dhEvento = DateTime.Now.ToString("yyyy-MM-ddTHH:mm:sszzz")
        _evento.infEvento.tpEvento = _tpEvento
        _evento.infEvento.verEvento = parametrosEventoNFe.VersaoDados


        _evento.infEvento.detEvento.versao = parametrosEventoNFe.VersaoDados
        ' Only the version and description of detEvento are filled. The correction,
        ' usage-condition, protocol and justification fields are set to Nothing.
        _evento.infEvento.detEvento.descEvento = parametrosEventoNFe.DescricaoEvento
        _evento.infEvento.detEvento.xCorrecao = Nothing
        _evento.infEvento.detEvento.xCondUso = Nothing
        _evento.infEvento.detEvento.nProt = Nothing
        _evento.infEvento.detEvento.xJust = Nothing
        _evento.infEvento.detEvento.xCorrecao = Nothing
        _evento.infEvento.detEvento.xCondUso = Nothing


        Return _evento

    End Function


    Public Function GerarLoteEventoNFe(xmlEventos As XmlDocument, numLote As Integer, versaoDados As String) As XmlDocument

        Dim _envEvento = New RecepcaoEvento.envEvento()

        ' The batch number is zero-padded to 15 digits. For example, 42 becomes "000000000000042".
        _envEvento.idLote = numLote.ToString("000000000000000")
        _envEvento.versao = versaoDados
        ' The batch is serialized without events. The caller's document is then imported as a
        ' child of the envEvento root.
        _envEvento.evento = Nothing
        Dim _xml As Object = Serialize(_envEvento)


        ' xmlEventos must have the event element as its FirstChild. ImportNode with True copies
        ' that node and its whole subtree into the new document.
        _xml.DocumentElement.AppendChild(_xml.ImportNode(xmlEventos.FirstChild, True))

        Return _xml
    End Function

    ''' <summary>
    ''' Removes any XML declaration from both input documents, modifying the caller's documents. It
    ''' then concatenates the signed document and the protocol inside an nfeProc root carrying the
    ''' given versao.
    ''' </summary>
    Public Function GeraXmlNFeProc(versao As String, xmlAssinado As XmlDocument, xmlProtocolo As XmlDocument) As XmlDocument


        If TypeOf xmlAssinado.FirstChild Is XmlDeclaration Then
            xmlAssinado.RemoveChild(xmlAssinado.FirstChild)
        End If

        If TypeOf xmlProtocolo.FirstChild Is XmlDeclaration Then
            xmlProtocolo.RemoveChild(xmlProtocolo.FirstChild)
        End If

        ' The declarations are removed first because a declaration cannot appear in the middle of
        ' the combined text.
        Dim _xmlNFeAutorizada = xmlAssinado.OuterXml & xmlProtocolo.OuterXml
        Dim strXmlNFeProc = New StringBuilder
        Dim strRetornoSefaz As String = String.Empty

        strXmlNFeProc.Append("<?xml version=""1.0"" encoding=""UTF-8""?>")
        strXmlNFeProc.Append("<nfeProc versao =""" & versao & """ xmlns=""http://www.portalfiscal.inf.br/nfe"">")
        strXmlNFeProc.Append(_xmlNFeAutorizada)
        strXmlNFeProc.Append("</nfeProc>")

        strRetornoSefaz = strXmlNFeProc.ToString

        Dim _xmlDoc As XmlDocument = New XmlDocument()

        _xmlDoc.LoadXml(strXmlNFeProc.ToString)
        ' Declares the ds and xsi prefixes on the nfeProc root of the parsed result.
        _xmlDoc.DocumentElement.SetAttribute("xmlns:ds", "http://www.w3.org/2000/09/xmldsig#")
        _xmlDoc.DocumentElement.SetAttribute("xmlns:xsi", "http://www.w3.org/2001/XMLSchema-instance")
        Return _xmlDoc

    End Function

    ''' <summary>
    ''' Same steps as GeraXmlNFeProc, but the root is ProcInutNFe and no ds or xsi declarations are
    ''' added.
    ''' </summary>
    Public Function GeraXmlInutNFeProc(versao As String, xmlAssinado As XmlDocument, xmlProtocolo As XmlDocument) As XmlDocument


        If TypeOf xmlAssinado.FirstChild Is XmlDeclaration Then
            xmlAssinado.RemoveChild(xmlAssinado.FirstChild)
        End If

        If TypeOf xmlProtocolo.FirstChild Is XmlDeclaration Then
            xmlProtocolo.RemoveChild(xmlProtocolo.FirstChild)
        End If

        Dim _xmlNFeAutorizada = xmlAssinado.OuterXml & xmlProtocolo.OuterXml
        Dim strXmlNFeProc = New StringBuilder
        Dim strRetornoSefaz As String = String.Empty

        strXmlNFeProc.Append("<?xml version=""1.0"" encoding=""UTF-8""?>")
        strXmlNFeProc.Append("<ProcInutNFe  versao =""" & versao & """ xmlns=""http://www.portalfiscal.inf.br/nfe"">")
        strXmlNFeProc.Append(_xmlNFeAutorizada)
        strXmlNFeProc.Append("</ProcInutNFe>")

        strRetornoSefaz = strXmlNFeProc.ToString

        Dim _xmlDoc As XmlDocument = New XmlDocument()

        _xmlDoc.LoadXml(strXmlNFeProc.ToString)
        Return _xmlDoc

    End Function


    Public Function RemoveNamespaces(xml As String) As String
        ' Matches xmlns or xmlns:prefix declarations and xsi:name attributes with double-quoted
        ' values. For example, both xmlns="..." and xsi:schemaLocation="..." are removed, leaving
        ' their surrounding spaces.
        Dim Regex = "xmlns(:\w+)?=""([^""]+)""|xsi(:\w+)?=""([^""]+)"""
        Return System.Text.RegularExpressions.Regex.Replace(xml, Regex, "")
    End Function

    Public Function DecompressGZip(textBase64 As String) As String
        Dim doc As Byte() = Convert.FromBase64String(textBase64)
        Dim dezipado() As Byte
        Using ms0 As New MemoryStream()
            ms0.Write(doc, 0, doc.Length)
            ' With leaveOpen True, ms0 stays open when gz is disposed. The rewind before reading
            ' lets gz decompress from the first written byte.
            Using gz As New IO.Compression.GZipStream(ms0, IO.Compression.CompressionMode.Decompress, True)
                ms0.Position = 0
                dezipado = ToByteArray(gz)
            End Using
        End Using
        Return Encoding.UTF8.GetString(dezipado)
    End Function

    Public Function DecompressGZip(bytes As Byte()) As String
        Dim dezipado() As Byte
        Using ms0 As New MemoryStream()
            ms0.Write(bytes, 0, bytes.Length)
            Using gz As New IO.Compression.GZipStream(ms0, IO.Compression.CompressionMode.Decompress, True)
                ms0.Position = 0
                dezipado = ToByteArray(gz)

            End Using
        End Using
        Return Encoding.UTF8.GetString(dezipado)
    End Function

    Public Function CompresGZip(texto As String) As String
        Dim doc As Byte() = Encoding.UTF8.GetBytes(texto)
        Dim zipado() As Byte
        Using ms0 As New MemoryStream()
            ' gz must be disposed before ms0 is read, so all compressed data is written into ms0.
            ' leaveOpen True keeps ms0 usable afterwards.
            Using gz As New IO.Compression.GZipStream(ms0, IO.Compression.CompressionMode.Compress, True)
                gz.Write(doc, 0, doc.Length)
            End Using
            ms0.Position = 0
            zipado = ToByteArray(ms0)
        End Using
        Return Convert.ToBase64String(zipado)
    End Function

    Public Function ToByteArray(stream As Stream) As Byte()
        Dim total As Integer = 0
        Dim ListaByte As New List(Of Byte)
        ' Reads in 131072-byte chunks until Read returns 0, copying only the count bytes actually
        ' read from each chunk.
        Dim b(131071) As Byte
        Dim count As Integer = 0
        Do While InlineAssignHelper(count, stream.Read(b, 0, 131072)) > 0
            total += count
            For i As Integer = 0 To (count - 1)
                ListaByte.Add(b(i))
            Next
        Loop
        Return ListaByte.ToArray
    End Function

    ''' <summary>
    ''' Assigns value to target and returns it, which lets the loop above store and test the read
    ''' count in one expression.
    ''' </summary>
    Private Function InlineAssignHelper(Of T)(ByRef target As T, ByVal value As T) As T
        target = value
        Return value
    End Function

End Module
