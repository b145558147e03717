' Sends a signed NF-e for authorization. EnviarSefaz wraps XmlDocAssinado in an enviNFe lot, posts
' it to NFeAutorizacao4, and stores the typed reply, the raw reply and any errors. When the
' reply's protocol has cStat 100, GerarXmlProcessado joins the signed document and the protocol
' into an nfeProc in XmlNFeProcessada. XmlDocAssinado, ConfigServico and CertificadoDigital must
' be set before the call.
Imports System.Xml
Imports NFeLib.NFE.Utils
Imports NFeLib.NFE.BaseNF.Servicos.Autorizacao
Imports NFeLib.NFE.WebServices

Namespace NFE.Processos

    Public Class NFeAutorizacao
        Inherits BaseEnvioSefaz(Of retEnviNFe)

        Private _indSinc As String

        Public Property XmlDocAssinado() As XmlDocument
        Public Property XmlNFeProcessada() As XmlDocument

        Public Sub New(indSinc As String)
            _indSinc = indSinc
            Me.RetornoSefaz = Nothing
            Me.GetErros() = String.Empty
        End Sub

        Public Sub EnviarSefaz()

            ' Every lot is sent with the same fixed idLote.
            Dim enviNFe1 = New enviNFe() With {
            .versao = Me.ConfigServico.Versao,
            .idLote = "000000000000001",
            .indSinc = _indSinc
        }

            Dim xmlEnviNFe As XmlDocument = FunctionNFe.Serializar(enviNFe1)

            ' Removes the declaration so that FirstChild is the NFe root element imported next;
            ' this changes the caller's document in place.
            If TypeOf XmlDocAssinado.FirstChild Is XmlDeclaration Then
                XmlDocAssinado.RemoveChild(XmlDocAssinado.FirstChild)
            End If

            ' Only the first node is copied into the lot, as a deep clone.
            xmlEnviNFe.DocumentElement.AppendChild(xmlEnviNFe.ImportNode(XmlDocAssinado.FirstChild, True))

            Dim iWebServices As IWebService = New WebRequestWS(Me.ConfigServico,
                                                               Me.CertificadoDigital, "NFeAutorizacao4")

            ' A Timeout of 0 means 60000 ms.
            iWebServices.Timeout = If(Me.Timeout = 0, 60000, Me.Timeout)
            Me.RetornoSefaz = iWebServices.NFeAutorizacao(xmlEnviNFe)
            Me.XmlRetornoSefaz = iWebServices.XmlRetornoSefaz
            ' The web service's errors come first, so a message GerarXmlProcessado stores below is kept.
            Me.GetErros = iWebServices.GetErros

            ' The conditions short-circuit in order, so protNFe is read only when a response
            ' exists, no error was reported and the reply holds one (a lot-level reply has none).
            ' Only cStat 100 leads to the nfeProc.
            If (Me.RetornoSefaz IsNot Nothing) AndAlso
                (iWebServices.GetErros.Length = 0) AndAlso
                (Me.RetornoSefaz.protNFe IsNot Nothing) AndAlso
                (Me.RetornoSefaz.protNFe.infProt.cStat = 100) Then
                Me.GerarXmlProcessado()
            End If

        End Sub

        Private Sub GerarXmlProcessado()
            Try
                Dim iProtNFe As BaseNF.Protocolo.protNFe = Me.RetornoSefaz.protNFe
                ' Modifies the protocol object held in RetornoSefaz itself; for example, an nProt
                ' of "123" gives the Id "ID123".
                iProtNFe.infProt.Id = "ID" & iProtNFe.infProt.nProt
                Dim nfeProtXml As XmlDocument = FunctionNFe.Serializar(iProtNFe)
                Dim xmlDoc As New XmlDocument
                ' GeraXmlNFeProc strips the declarations from both documents and places the signed
                ' NFe followed by protNFe inside nfeProc.
                xmlDoc = FunctionNFe.GeraXmlNFeProc(Me.ConfigServico.Versao,
                                                    Me.XmlDocAssinado,
                                                     nfeProtXml)

                Me.XmlNFeProcessada = xmlDoc

            Catch ex As Exception
                ' On any failure XmlNFeProcessada stays unset and the message replaces the web
                ' service's errors.
                Me.GetErros = ex.Message
            End Try
        End Sub
    End Class

End Namespace
