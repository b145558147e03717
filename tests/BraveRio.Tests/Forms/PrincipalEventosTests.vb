Imports System.Windows.Forms
Imports BraveRio

' Issue 12: the main window's menu opens the cancellation and number-voiding windows.
<Collection("DadosNFe")>
Public Class PrincipalEventosTests

    <Fact>
    Public Sub MenuOpensCancellationAndVoidingWindows()
        Dim principal = Janelas.Padrao(Of FrmPrincipalNFe)()
        principal.Show()
        principal.CancelamentoToolStripMenuItem.PerformClick()
        Assert.True(Janelas.Aberta(Of CancelamentoNFeChave)().Visible)
        Janelas.Fecha(Janelas.Aberta(Of CancelamentoNFeChave)())
        principal.InutilizacaoToolStripMenuItem.PerformClick()
        Assert.True(Janelas.Aberta(Of FrmInultilizar)().Visible)
        Janelas.Fecha(Janelas.Aberta(Of FrmInultilizar)())
        Janelas.Fecha(principal)
    End Sub

End Class
