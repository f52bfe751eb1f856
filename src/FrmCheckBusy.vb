Partial Public Class FrmCheckBusy
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' AccessibleName is the busy-marker file and AccessibleDescription the counter read from it.
    ''' An open FrmInstallazione rewrites that counter every second. A counter that moves within
    ''' PB.Maximum seconds means another session holds the database: the answer is Yes. A file
    ''' that stays unchanged was left behind by a session that is gone: it is deleted and the
    ''' answer is No, as it is when the file disappears.
    ''' </summary>
    Private Sub FrmCheckBusy_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        PB.Value = 0
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        PB.Value += 1
        Try
            If IO.File.ReadAllText(Me.AccessibleName) <> Me.AccessibleDescription Then
                Timer1.Stop()
                Me.DialogResult = DialogResult.Yes
                Exit Sub
            End If
        Catch
            Timer1.Stop()
            Me.DialogResult = DialogResult.No
            Exit Sub
        End Try
        If PB.Value >= PB.Maximum Then
            Timer1.Stop()
            sFileDelete(Me.AccessibleName)
            Me.DialogResult = DialogResult.No
        End If
    End Sub

End Class
