''' <summary>
''' Form derived from FrmVaporeL1 that sits 30 pixels down and right of the default FrmVaporeL1 when
''' activated, and on closing re-enables its tabs, zeroes IndV_L2 and refreshes its grid.
''' </summary>
Public Class FrmVaporeL2
    Inherits FrmVaporeL1
    Private Sub FrmVaporeL2_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        MyBase.Top = FrmVaporeL1.Top + 30
        MyBase.Left = FrmVaporeL1.Left + 30
    End Sub
    Overridable Sub FrmVaporeL2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        FrmVaporeL1.TabControl1.Enabled = True
        IndV_L2 = 0
        ' Any exception from the refresh is discarded, so closing still completes.
        Try
            FrmVaporeL1.RefreshDGV()
        Catch ex As Exception
        End Try
    End Sub
End Class
