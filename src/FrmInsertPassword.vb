''' <summary>
''' Board password. On a direct connection the typed password logs in (command 49) and
''' Password_ConnDir_OK tells SendCommand whether to resend; otherwise (password management in
''' FrmInstallazione) it becomes the board's password (command 50) and the plant's stored one.
''' </summary>
Public Class FrmInsertPassword

    Private Sub FrmInsertPassword_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Password_ConnDir_OK = False
        TextBox1.Text = ""
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Dim Risposta As Byte
        CursorON(True, "")
        If CONN_DIR Then
            Risposta = SetPassword(49, TextBox1.Text, "")
            Password_ConnDir_OK = (Risposta = 2)
        Else
            Risposta = SetPassword(50, TextBox1.Text, "")
            If Risposta = 2 Then
                RealPassword = TextBox1.Text
                ' The stored password is the one SendCommand logs in with.
                FrmInstallazione.DatabaseDataSet.TabAnagraficaMaster(0).Password = TextBox1.Text
                Form1.TabAnagraficaMasterTableAdapter.Update(FrmInstallazione.DatabaseDataSet.TabAnagraficaMaster)
                Form1.TabAnagraficaMasterTableAdapter.Fill(Form1.DatabaseDataSet.TabAnagraficaMaster)
            End If
        End If
        CursorOFF(True, True)

        Select Case Risposta
            Case 2
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Case 0
                ShowMsgBoxError()
            Case Else
                MsgBox(QWE(390), MsgBoxStyle.Critical)
        End Select
    End Sub

End Class
