' Downloads the authorized NF-e XML for one access key through the national DFe distribution
' service. EnviarSefaz serializes a distDFeInt request for the company CNPJ and key and sends it.
' It then gunzips each returned docZip and keeps the first procNFe document in GetXmlProcNFe. If
' the first reply has no procNFe, ManifestarDestinatario registers a ciência-da-operação event.
' When the event is accepted, it calls EnviarSefaz again, so the two methods recurse. The
' _tentativasEnvio counter limits this to a single manifestation. Outcome messages go to GetErros.
Imports NFeLib.Classes
Imports NFeLib.NFE.BaseNF.Servicos.DownloadNFe
Imports NFeLib.NFE.BaseNF.Servicos.DistribuicaoDFe
Imports System.Xml
Imports NFeLib.NFE.WebServices
Imports NFeLib.Classes.Structs

Public Class DownloadXmlNFe
    Private _erros As String = String.Empty
    Private _certificateDigit As Security.Cryptography.X509Certificates.X509Certificate2 = Nothing

    Private _parametros As ParametrosDownloadNFe
    Private _xmlProcEvento As Xml.XmlDocument = Nothing

    Private _retDownload As retDownloadNFe = Nothing
    Private _xmlRetDownload As Xml.XmlNode = Nothing
    Private _xmlProcNFe As XmlDocument = Nothing

    Private _urlManifDest As String = String.Empty
    ''' <summary>
    ''' Starts at 1 and is raised to 2 before the manifestation. The nested EnviarSefaz, and any
    ''' later call on this instance, therefore skips the manifestation branch.
    ''' </summary>
    Private _tentativasEnvio As Int16 = 1
    Private _versaoManifDest As String

    Public Sub New(parametros As ParametrosDownloadNFe, versaoManifDest As String)
        _parametros = parametros
        ' The certificate comes from the parameters and is reused both for the download request
        ' and for the manifestation event.
        _certificateDigit = parametros.CertDigital
        _versaoManifDest = versaoManifDest

    End Sub

    Public Property GetErros() As String
        Get
            Return _erros
        End Get
        Set(value As String)
            _erros = value
        End Set
    End Property

    Public Property GetXmlProcNFe() As XmlDocument
        Get
            Return _xmlProcNFe
        End Get
        Set(value As XmlDocument)
            _xmlProcNFe = value
        End Set
    End Property

    Public Property GetRetDownloadNFe() As retDownloadNFe
        Get
            Return _retDownload
        End Get
        Set(value As retDownloadNFe)
            _retDownload = value
        End Set
    End Property

    Public Sub EnviarSefaz()
        Try

            Dim distNFEInt = New distDFeInt() With {
                    .versao = _versaoManifDest,
                    .tpAmb = _parametros.TipoAmbiente,
                    .cUFAutor = _parametros.CodUF,
                    .CNPJ = _parametros.CnpjEmpresa,
                    .consChNFe = New consChNFe() With {.chNFe = _parametros.ChaveNFe}
                }

            Dim _xmlDoc As XmlDocument = Serializar(distNFEInt)

            Dim _namespace As New XmlNamespaceManager(_xmlDoc.NameTable)
            _namespace.AddNamespace("n", "http://www.portalfiscal.inf.br/nfe")

            Dim _servico = ConfigWsUrls.ConfigServico("1", "AN", _parametros.TipoAmbiente, "55", TipoServico.NFeDistribuicaoDFe)
            Dim service As IWebService = New WebRequestWS(_servico, _certificateDigit, "NFeDistribuicaoDFe")

            With service
                .Timeout = 200000
            End With

            Dim _resp As retDistDFeInt = service.NFeDistribuicaoDFe(_xmlDoc)

            ' A Nothing response returns without touching _erros or the results.
            If _resp Is Nothing Then Exit Sub
            ' An empty batch is not an exception. The service's cStat and xMotivo are reported as
            ' the error text.
            If _resp.loteDistDFeInt.docZip.Count = 0 Then
                _erros = _resp.cStat & " " & _resp.xMotivo
                Exit Sub
            End If

            ' Runs only on the first attempt, and only when no returned entry's schema mentions
            ' procNFe. With `And`, both sides are evaluated even on later attempts.
            If _tentativasEnvio = 1 And (_resp.loteDistDFeInt.docZip.ToList().Where(Function(x) x.schema.Contains("procNFe")).ToList().Count = 0) Then
                _tentativasEnvio += 1
                ManifestarDestinatario()
                ' ManifestarDestinatario queries again on 135; a procNFe found there ends this call.
                If _xmlProcNFe IsNot Nothing Then Exit Sub
            End If

            ' Each docZip value is base64 text that DecompressGZip turns into an XML string.
            For Each itemDocZip As docZip In _resp.loteDistDFeInt.docZip
                Dim _docXml As New XmlDocument
                Try
                    _docXml.LoadXml(DecompressGZip(itemDocZip.Value))
                Catch
                    ' If the decompressed text fails to parse, it is decompressed again and every
                    ' "&" is dropped before a second parse. A second failure goes to the outer
                    ' Catch.
                    Dim _xmlStr = DecompressGZip(itemDocZip.Value)
                    _docXml.LoadXml(_xmlStr.Replace("&", ""))
                End Try
                ' Every attribute on the root element is stripped, including any versao attribute
                ' or namespace declaration written as an attribute.
                _docXml.DocumentElement.RemoveAllAttributes()

                ' The first procNFe entry wins. It clears any status text set by earlier entries
                ' and ends the call.
                If itemDocZip.schema.Contains("procNFe") Then
                    _xmlProcNFe = _docXml
                    _erros = String.Empty
                    Exit Sub
                End If

                ' For entries that are not procNFe, the response status is recorded. If the loop
                ' ends without a procNFe, this status is what GetErros returns.
                _erros = _resp.cStat & " " & _resp.xMotivo
            Next

        Catch ex As Exception
            _erros = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Sends sequence 1 of a CienciaOperacao event for the same key, company, UF and environment.
    ''' It reuses the download parameters and certificate.
    ''' </summary>
    Private Sub ManifestarDestinatario()

        Try

            ''ENVIAR SEFAZ MANIFESTA DESTINATARIO
            Dim eventos As New EventosNFe(New ParametrosEventoNFe With {
                    .CertDigital = _certificateDigit,
                    .ChaveNFe = _parametros.ChaveNFe,
                   .CnpjEmpresa = _parametros.CnpjEmpresa,
                   .UF = _parametros.UF,
                   .CodUF = _parametros.CodUF,
                     .TipoAmbiente = _parametros.TipoAmbiente,
                    .VersaoDados = _parametros.VersaoDados,
                     .Timeout = _parametros.Timeout,
                    .TipoEvento = TipoEvento.CienciaOperacao,
                    .SeqEvento = 1})


            eventos.ManifestacaoDestinatario()

            ' Only a reply with no reported errors is examined. Errors from EventosNFe are not
            ' copied into _erros.
            If eventos.GetRetEnvioEvento IsNot Nothing And eventos.GetErros.Length = 0 Then
                ' Only the first retEvento is checked. A cStat of 135 triggers a new download
                ' attempt. Any other status returns to the caller, whose loop then processes the
                ' original response.
                If eventos.GetRetEnvioEvento.retEvento(0).infEvento.cStat = 135 Then
                    EnviarSefaz()
                End If
            End If


        Catch ex As Exception
            _erros = ex.Message
        End Try

    End Sub

End Class
