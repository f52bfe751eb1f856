Partial Class FrmClima
    Inherits System.Windows.Forms.Form

End Class
