' Stand-in for Microsoft.Reporting.WinForms (ReportViewer): the server report of a viewer, of which
' TabDanfeNFe's designer sets only BearerToken (to Nothing). No report server is used here.

Public Class ServerReport

    Public Property BearerToken As String
End Class
