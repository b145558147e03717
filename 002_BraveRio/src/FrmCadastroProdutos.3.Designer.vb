Partial Class FrmCadastroProdutos
    Inherits System.Windows.Forms.Form

End Class
