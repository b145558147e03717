Imports System.Xml.Serialization

Namespace Global.RM.MontarXml

    ''' <summary>
    ''' Identification group (ide). The codes are kept as text, as the layout writes them; cDV is
    ''' replaced by NFeXml.GerarNFe with the check digit of the access key it builds.
    ''' </summary>
    Public Class ide
        Public Property cUF As String
        Public Property cNF As String
        Public Property natOp As String
        Public Property [mod] As String
        Public Property serie As String
        Public Property nNF As String
        Public Property dhEmi As String
        Public Property dhSaiEnt As String
        Public Property tpNF As String
        Public Property idDest As String
        Public Property cMunFG As String
        Public Property tpImp As String
        Public Property tpEmis As String
        Public Property cDV As String
        Public Property tpAmb As String
        Public Property finNFe As String
        Public Property indFinal As String
        Public Property indPres As String
        Public Property procEmi As String
        Public Property verProc As String
        ''' <summary>
        ''' Set by NFeXml.GerarNFe only when a referenced key is given.
        ''' </summary>
        Public Property NFref As NFref
    End Class

    ''' <summary>
    ''' Referenced NF-e (ide/NFref), by access key.
    ''' </summary>
    Public Class NFref
        Public Property refNFe As String
    End Class

End Namespace
