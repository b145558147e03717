Partial Class FrmConsultaNFe
    Inherits System.Windows.Forms.Form

End Class
