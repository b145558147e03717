Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Reflection
Imports System.Xml
Imports NFeLib.Danfes
Imports NFeLib.NFE.Utils
Imports RM.MontarXml

<Collection("DiretorioPublico")>
Public Class DanfeTests

    ''' <summary>
    ''' The landscape DANFE reads the authorized XML, built as AutorizacaoNFe builds it (an nfeProc
    ''' holding the NFe GerarNFe produced and its protocol), and draws it. Mono's print controllers
    ''' need an installed printer, so the pages go to a bitmap through the document's own PrintPage
    ''' handler. libgdiplus places text badly in millimetre units, but lines right: one separator
    ''' line is drawn under each item row.
    ''' </summary>
    <Fact>
    Public Sub DanfePaisagemDrawsTheItemsOfTheGeneratedNFe()
        Dim autorizada = FunctionNFe.Serializar(New nfeProc With {.versao = "4.00"}, Nothing)
        autorizada.DocumentElement.AppendChild(autorizada.ImportNode(NFeXmlTests.GerarXml().DocumentElement, True))
        Dim protocolo As New XmlDocument
        protocolo.LoadXml("<protNFe versao=""4.00"" xmlns=""http://www.portalfiscal.inf.br/nfe""><infProt><tpAmb>2</tpAmb><chNFe>" & NFeXmlTests.Chave &
                          "</chNFe><dhRecbto>2026-12-15T10:05:00-03:00</dhRecbto><nProt>315260000000001</nProt><cStat>100</cStat></infProt></protNFe>")
        autorizada.DocumentElement.AppendChild(autorizada.ImportNode(protocolo.DocumentElement, True))
        Dim doc = New DanfePaisagem(autorizada, "").RptPrintDocument
        Dim imprimir = GetType(PrintDocument).GetMethod("OnPrintPage", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim paginas As Integer = 0
        Dim e As PrintPageEventArgs
        Using pagina As New Bitmap(1169, 827), g = Graphics.FromImage(pagina)
            Do
                g.Clear(Color.White)
                e = New PrintPageEventArgs(g, New Rectangle(11, 11, 1147, 805), New Rectangle(0, 0, 1169, 827), New PageSettings())
                imprimir.Invoke(doc, {e})
                paginas += 1
            Loop While e.HasMorePages AndAlso paginas < 10
            ' Rows start at 115 mm; each item takes 2.8 mm and its 1 mm gap (96 dpi: 445 and 460).
            Dim separadores = Enumerable.Range(440, 50).Where(Function(y) pagina.GetPixel(756, y).R < 128).ToArray()
            Assert.Equal({445, 460}, separadores)
        End Using
        Assert.Equal(1, paginas)
    End Sub

End Class
