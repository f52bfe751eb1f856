Partial Public Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form

End Class
