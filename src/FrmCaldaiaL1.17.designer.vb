Partial Class FrmCaldaiaL1
    Inherits System.Windows.Forms.Form

End Class
