''' <summary>
''' Controls, layout and the issuer record binding are all set up in InitializeComponent.
''' </summary>
Public Class CancelamentoNFeChave

End Class
