''' <summary>
''' Asks for the installation ID to connect with when the installation has none yet. The ID is
''' left in IDetermTemp; closing without OK leaves it empty, which the caller takes as cancelled.
''' </summary>
Public Class FrmInsertID

    Private Sub FrmInsertID_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        IDetermTemp = ""
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        IDetermTemp = TextBox1.Text.Trim
    End Sub

End Class
