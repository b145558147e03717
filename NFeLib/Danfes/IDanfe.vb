' Contract for report classes exposing the PrintDocument they print through.
Imports System.Drawing.Printing

Namespace Danfes
Public Interface IDanfe
    Property RptPrintDocument As PrintDocument
End Interface
End Namespace
