''' <summary>
''' Saves an XmlDocument to DiretorioXMl\NomeXml as UTF-8 without indentation, creating the
''' directory first if missing; the Using block closes the file even when saving throws.
''' </summary>
Public Class RetornoProtocoloXML
    Public Shared Sub SalvarXml(ByVal DocumentoXML As System.Xml.XmlDocument,
                                ByVal DiretorioXMl As String, ByVal NomeXml As String)
        If IO.Directory.Exists(DiretorioXMl) = False Then IO.Directory.CreateDirectory(DiretorioXMl)
        Using writer As New System.Xml.XmlTextWriter(DiretorioXMl & "\" & NomeXml, System.Text.Encoding.UTF8)
            writer.Formatting = System.Xml.Formatting.None
            DocumentoXML.Save(writer)
        End Using
    End Sub
End Class
