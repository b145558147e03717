Partial Class FrmConsultaVendasRM
    Inherits System.Windows.Forms.Form

End Class
