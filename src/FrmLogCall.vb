''' <summary>
''' Log of the automatic calls: shows what ChiamataAutomatica has logged so far (SB); ShowInfo
''' appends the new lines while the window is open.
''' </summary>
Public Class FrmLogCall

    Private Sub FrmLogCall_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = ChiamataAutomatica.SB.ToString
        TextBox1.SelectionStart = TextBox1.TextLength
        TextBox1.ScrollToCaret()
    End Sub

End Class
