' Stand-in for Microsoft.Reporting.WinForms (ReportViewer): the display and zoom modes that
' TabDanfeNFe sets (SetDisplayMode, ZoomMode). The stand-in keeps them; its plain view has no pages.

Public Enum DisplayMode
    Normal
    PrintLayout
End Enum

Public Enum ZoomMode
    Percent
    PageWidth
End Enum
