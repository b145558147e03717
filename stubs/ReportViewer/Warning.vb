' Stand-in for Microsoft.Reporting.WinForms (ReportViewer): the warnings that LocalReport.Render hands
' back (TabDanfeNFe passes a Warning() for them). The stand-in's rendering gives none.

Public NotInheritable Class Warning
End Class
