' Signs an XML document with an enveloped XML-DSig signature and picks the signing certificate
' from the current user's personal store. SelecionarCertificado opens the shared module-level
' store, filters it, and returns one certificate, either chosen in a dialog or matched by serial
' number; it closes the store again before returning. That certificate is then passed to Assinar
' along with the tag name of the element to sign. Assinar changes the caller's own document object
' and returns that same object.
Imports System.Security
Imports System.Security.Cryptography.Pkcs
Imports System.Security.Cryptography.X509Certificates
Imports System.Xml
Imports System.Security.Cryptography
Imports System.Security.Cryptography.Xml

Namespace Global.RM.Autorizacao

''' <summary>
''' Classe para assinatura digital e seleçào do certificado digital.
''' </summary>
Public Module CertificadoDigital

  Public Property ok As Boolean
  Public Property mensagem As String
  Public certificatesSel As X509Certificate2Collection
  Public store As New X509Store("MY", StoreLocation.CurrentUser)


  Public Function Assinar(docXML As XmlDocument,
                          pUri As String,
                          pCertificado As X509Certificate2) As XmlDocument
    Try
      Dim objCert2 As X509Certificate2 = pCertificado
      Dim objSignedXml As SignedXml
      Dim objRef As Reference
      Dim objKeyInfo As KeyInfo
      Dim objXmlDSig As XmlElement
      Dim objEnveloped As XmlDsigEnvelopedSignatureTransform
      Dim objC14N As XmlDsigC14NTransform

      Dim objDoc As New XmlDocument
      Dim atributos As XmlAttributeCollection

      objDoc.PreserveWhitespace = False
      ' From here objDoc refers to the caller's document, so the signature is appended to docXML
      ' itself rather than to a copy.
      objDoc = docXML

      objSignedXml = New SignedXml(objDoc)
      objSignedXml.SigningKey = objCert2.PrivateKey
      ' NF-e requires RSA-SHA1 with a SHA1 digest; newer frameworks default to SHA256.
      objSignedXml.SignedInfo.SignatureMethod = SignedXml.XmlDsigRSASHA1Url

      objRef = New Reference()
      objRef.DigestMethod = SignedXml.XmlDsigSHA1Url
      'Localizar elemento de assinatura pela Uri
      atributos = objDoc.GetElementsByTagName(pUri).Item(0).Attributes
      For Each atributo As XmlAttribute In atributos
        If atributo.Name = "Id" Then objRef.Uri = "#" + atributo.InnerText
      Next

      'Define informações da assinatura digital
      objEnveloped = New XmlDsigEnvelopedSignatureTransform
      ' The enveloped transform leaves the Signature element, appended inside the document at the
      ' end, out of the digest; C14N then canonicalizes the content before hashing.
      objRef.AddTransform(objEnveloped)
      objC14N = New XmlDsigC14NTransform()
      objRef.AddTransform(objC14N)
      objSignedXml.AddReference(objRef)
      objKeyInfo = New KeyInfo()
      objKeyInfo.AddClause(New KeyInfoX509Data(objCert2))
      objSignedXml.KeyInfo = objKeyInfo
      objSignedXml.ComputeSignature()
      objXmlDSig = objSignedXml.GetXml()

      ' The signature becomes the last child of the root element, not of the referenced element.
      objDoc.DocumentElement.AppendChild(objDoc.ImportNode(objXmlDSig, True))

      ' Removes a leading XML declaration from the returned document.
      If TypeOf objDoc.FirstChild Is XmlDeclaration Then
        objDoc.RemoveChild(objDoc.FirstChild)
      End If

      Return objDoc

    Catch er As Exception
      ' Rethrows with only the original message prefixed.
      Throw New Exception("Erro ao efetuar assinatura digital, detalhes: " + er.Message)

    End Try

  End Function

  Public Function SelecionarCertificado(CerSerie As String) As X509Certificate2
    Dim ch As New X509Certificate2()
    Try

      store.Open(OpenFlags.OpenExistingOnly)
      ' Keeps only certificates valid at the current time that allow digital signatures; validOnly
      ' True also drops certificates that fail validation.
      Dim certificates As X509Certificate2Collection = store.Certificates.Find(X509FindType.FindByTimeValid, DateTime.Now, True).Find(X509FindType.FindByKeyUsage, X509KeyUsageFlags.DigitalSignature, True)

      ' An empty serial number means the user picks from a dialog; otherwise the serial number is
      ' matched within the filtered set.
      If CerSerie = "" Then
        certificatesSel = X509Certificate2UI.SelectFromCollection(certificates, "Certificados Digitais", "Selecione o Certificado Digital para uso no aplicativo", X509SelectionFlag.SingleSelection)
        If certificatesSel.Count = 0 Then
          ch.Reset()
          Throw New Exception("Nenhum certificado digital foi selecionado ou o certificado selecionado está com problemas.")
        Else
          ch = certificatesSel(0)
        End If
      Else
        certificatesSel = certificates.Find(X509FindType.FindBySerialNumber, CerSerie, True)
        If certificatesSel.Count = 0 Then
          ch.Reset()
          Throw New Exception("Certificado digital não encontrado")
        Else
          ch = certificatesSel(0)
        End If
      End If

      Return ch
    Catch ex As Exception
      Throw New Exception(ex.Message)
    Finally
      ' Runs on success and on error, so the shared store is closed and each call reopens it.
      store.Close()
    End Try

  End Function

End Module

End Namespace
