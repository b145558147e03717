' Stand-in for MetroFramework: the styled form that the program's wait window (FrmWait, which
' FrmNotaFiscal shows while it loads an invoice) is made of. A plain Windows Forms form.

Namespace Forms

    Public Class MetroForm
        Inherits Form
    End Class
End Namespace
