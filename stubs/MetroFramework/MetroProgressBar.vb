' Stand-in for MetroFramework: the styled progress bar of the wait window (FrmWait.MetroProgressBar1,
' whose Value FrmNotaFiscal.CarregaDadosLancarItem.vb sets from 10 to 100). A plain Windows Forms progress bar.

Namespace Controls

    Public Class MetroProgressBar
        Inherits ProgressBar
    End Class
End Namespace
