' Stand-in for the SEFAZ NF-e web services, used for runs and tests: the checks it makes on what it receives, the
' access key (modulo 11 check digit, the fields it is made of) and the XML signature (enveloped, RSA-SHA1, C14N,
' referring to the Id of infNFe/infEvento/infInut) against the X509 certificate carried inside the Signature.
Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Cryptography.Xml

''' <summary>A rejection: the cStat and xMotivo the answer carries.</summary>
Public Class Rejeicao
    Inherits Exception
    Public ReadOnly Property CStat As Integer
    Public Sub New(cStat As Integer, xMotivo As String)
        MyBase.New(xMotivo)
        Me.CStat = cStat
    End Sub
End Class

Public Module Verificacao

    ''' <summary>Text of the child elements along the path of local names, or "" where one is missing.</summary>
    Public Function Txt(e As XmlElement, ParamArray caminho As String()) As String
        Dim atual = Filho(e, caminho)
        Return If(atual Is Nothing, "", atual.InnerText.Trim())
    End Function

    Public Function Filho(e As XmlElement, ParamArray caminho As String()) As XmlElement
        Dim atual = e
        For Each nome In caminho
            If atual Is Nothing Then Return Nothing
            atual = atual.ChildNodes.OfType(Of XmlElement)().FirstOrDefault(Function(x) x.LocalName = nome)
        Next
        Return atual
    End Function

    ''' <summary>Modulo 11 with weights 2 to 9 from the right; remainders 0 and 1 give 0.</summary>
    Public Function DigitoChave(chave43 As String) As Integer
        Dim soma = 0, peso = 2
        For i = chave43.Length - 1 To 0 Step -1
            soma += (AscW(chave43(i)) - 48) * peso
            peso = If(peso = 9, 2, peso + 1)
        Next
        Dim resto = soma Mod 11
        Return If(resto < 2, 0, 11 - resto)
    End Function

    Public Function ChaveValida(chave As String) As Boolean
        Return chave IsNot Nothing AndAlso chave.Length = 44 AndAlso chave.All(Function(c) Char.IsDigit(c)) AndAlso
               DigitoChave(chave.Substring(0, 43)) = AscW(chave(43)) - 48
    End Function

    Public Function SoDigitos(s As String) As Boolean
        Return s.Length > 0 AndAlso s.All(Function(c) Char.IsDigit(c))
    End Function

    ''' <summary>
    ''' Checks the Signature child of the element against the certificate in its KeyInfo, with the NF-e standard:
    ''' one reference to "#" + the Id of the inf element, enveloped + C14N transforms, SHA-1 digest, RSA-SHA1
    ''' signature. The element is checked on its own, as the signer had it. Returns the DigestValue.
    ''' </summary>
    Public Function VerificarAssinatura(alvo As XmlElement, nomeInf As String) As String
        Dim doc As New XmlDocument With {.PreserveWhitespace = True}
        doc.LoadXml(alvo.OuterXml)
        Dim inf = Filho(doc.DocumentElement, nomeInf)
        Dim assinatura = doc.DocumentElement.ChildNodes.OfType(Of XmlElement)().FirstOrDefault(
            Function(x) x.LocalName = "Signature" AndAlso x.NamespaceURI = SignedXml.XmlDsigNamespaceUrl)
        If inf Is Nothing OrElse assinatura Is Nothing Then
            Throw New Rejeicao(225, "Rejeicao: Falha no Schema XML (" & alvo.LocalName & " sem " & If(inf Is Nothing, nomeInf, "Signature") & ")")
        End If

        Dim sx As New SignedXml(doc)
        Try
            sx.LoadXml(assinatura)
        Catch ex As Exception
            Throw New Rejeicao(298, "Rejeicao: Assinatura difere do padrao do Sistema")
        End Try
        Dim refs = sx.SignedInfo.References.OfType(Of Reference)().ToList()
        Dim padrao = sx.SignedInfo.SignatureMethod = SignedXml.XmlDsigRSASHA1Url AndAlso
                     sx.SignedInfo.CanonicalizationMethod = SignedXml.XmlDsigC14NTransformUrl AndAlso
                     refs.Count = 1 AndAlso refs(0).DigestMethod = SignedXml.XmlDsigSHA1Url AndAlso
                     refs(0).Uri = "#" & inf.GetAttribute("Id") AndAlso
                     refs(0).TransformChain.Count = 2 AndAlso
                     TypeOf refs(0).TransformChain(0) Is XmlDsigEnvelopedSignatureTransform AndAlso
                     TypeOf refs(0).TransformChain(1) Is XmlDsigC14NTransform
        If Not padrao Then Throw New Rejeicao(298, "Rejeicao: Assinatura difere do padrao do Sistema")

        Dim cert As X509Certificate2 = Nothing
        Try
            Dim dados = sx.KeyInfo.OfType(Of KeyInfoX509Data)().FirstOrDefault()
            If dados IsNot Nothing AndAlso dados.Certificates.Count > 0 Then
                cert = X509CertificateLoader.LoadCertificate(DirectCast(dados.Certificates(0), X509Certificate).GetRawCertData())
            End If
        Catch
            cert = Nothing
        End Try
        If cert Is Nothing OrElse cert.GetRSAPublicKey() Is Nothing Then
            Throw New Rejeicao(290, "Rejeicao: Certificado Assinatura invalido")
        End If
        If DateTime.Now < cert.NotBefore OrElse DateTime.Now > cert.NotAfter Then
            Throw New Rejeicao(291, "Rejeicao: Certificado Assinatura Data Validade")
        End If
        If Not sx.CheckSignature(cert, True) Then
            Throw New Rejeicao(297, "Rejeicao: Assinatura difere do calculado")
        End If
        Return Convert.ToBase64String(refs(0).DigestValue)
    End Function

End Module
