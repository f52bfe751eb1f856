Partial Public Class FrmRegistrazione
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows what the program holds about itself and its licence. It reads only: no level or
    ''' key is set here.
    ''' </summary>
    Private Sub FrmRegistrazione_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabelTitle.Text = My.Application.Info.Title
        TBVersione.Text = My.Application.Info.Version.ToString
        TBSerialHD.Text = SerialHD
        If CosmobileUnlocked Then TBKey.Text = KeyCosmobile Else TBKey.Text = ""
    End Sub

End Class
