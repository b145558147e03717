Imports System.Security.Cryptography.X509Certificates
Imports System.Xml
Imports NFeLib
Imports RM.MontarXml

Namespace Global.RM.Diretorio.Pub

    ''' <summary>
    ''' Shared state of one NF-e send: the parts the invoice window fills, the document GerarNFe
    ''' builds, and the XML at each step (generated, signed, validated, sent, authorized).
    ''' LimparMemoria starts a new send with empty parts and lists.
    ''' </summary>
    Public Module DiretorioPublico

        Public IdeNFe As New ide
        Public RefenciaNFe As New NFref
        Public EmitenteNFe As New emit
        Public DestinatarioNFe As New dest
        Public ItensDetNFe As det
        Public ListItensNFe As New List(Of det)
        Public TotaisNFe As New total
        Public TranspNFe As New transp
        Public FaturaNFe As New fat
        Public dupNFe As dup
        Public ListDup As New List(Of dup)
        Public PagNFe As pag
        Public ListPag As New List(Of pag)
        Public InfoAdicional As New infAdic
        Public VersaoXMl As String
        Public NFe4 As Global.RM.MontarXml.NFe

        Public XmlDoc As XmlDocument
        Public CertificadoDig As X509Certificate2
        Public XmlDocAssinado As XmlDocument
        Public ResultadoValidacao As String
        Public XmlDocAssinadoValidado As New XmlDocument
        Public XmlDocRetornoProtLote As New XmlDocument
        Public XmlDocAssinadoValidadoEnviado As XmlDocument
        Public XmlDocAssinadoValidadoEnviadoAutorizado As XmlDocument
        ''' <summary>
        ''' Serial of the certificate the authorization step picks.
        ''' </summary>
        Public _serieCertDig As String

        ''' <summary>
        ''' Empties every part and list and drops the documents of the last send.
        ''' </summary>
        Public Sub LimparMemoria()
            IdeNFe = New ide
            RefenciaNFe = New NFref
            EmitenteNFe = New emit
            DestinatarioNFe = New dest
            ItensDetNFe = Nothing
            ListItensNFe = New List(Of det)
            TotaisNFe = New total
            TranspNFe = New transp
            FaturaNFe = New fat
            dupNFe = Nothing
            ListDup = New List(Of dup)
            PagNFe = Nothing
            ListPag = New List(Of pag)
            InfoAdicional = New infAdic
            VersaoXMl = Nothing
            NFe4 = Nothing
            XmlDoc = Nothing
            CertificadoDig = Nothing
            XmlDocAssinado = Nothing
            ResultadoValidacao = Nothing
            XmlDocAssinadoValidado = New XmlDocument
            XmlDocRetornoProtLote = New XmlDocument
            XmlDocAssinadoValidadoEnviado = Nothing
            XmlDocAssinadoValidadoEnviadoAutorizado = Nothing
        End Sub

    End Module

End Namespace
