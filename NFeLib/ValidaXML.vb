Imports System.IO
Imports System.Text
Imports System.Xml
Imports System.Xml.Schema

''' <summary>
''' Checks an XML document against an XSD file.
''' </summary>
Public Module ValidaXML

    ''' <summary>
    ''' Returns an empty string when the document is valid, otherwise the validation messages.
    ''' A missing or unreadable XSD throws.
    ''' </summary>
    Public Function ValidarXML(xmlDoc As XmlDocument, arquivoXsd As String) As String
        Dim erros As New StringBuilder()
        Dim settings As New XmlReaderSettings()
        settings.ValidationType = ValidationType.Schema
        settings.Schemas.Add(Nothing, arquivoXsd)
        AddHandler settings.ValidationEventHandler, Sub(sender, e) erros.AppendLine(e.Message)

        Using reader As XmlReader = XmlReader.Create(New StringReader(xmlDoc.OuterXml), settings)
            While reader.Read()
            End While
        End Using

        Return erros.ToString().Trim()
    End Function

    Public Function Validar(xmlDoc As XmlDocument, arquivoXsd As String) As String
        Return ValidarXML(xmlDoc, arquivoXsd)
    End Function

End Module
