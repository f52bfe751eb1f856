''' <summary>
''' Asks for the password of a steam access level (Form1.LivelloVapore: 1 OEM, 2 SERVICE, 3 locked).
''' A level is granted only when the entry can be checked against a password the program holds for
''' it; the program holds none for these levels, so LivelloVapore keeps its value and the callers
''' go on as refused.
''' </summary>
Public Class FrmPwdVap

    Private Sub FrmPwdVap_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadMessages(Me)
        TextBox1.Clear()
    End Sub

End Class
