' Controls when the Modbus form may switch tabs or close, using button states and a shared offline
' flag. A tab change is refused while that tab's button is disabled; otherwise the first tab
' refreshes block data and the second starts a timer. Closing while offline and not yet exported
' asks the user to confirm and can be cancelled. After closing, offline mode re-enables the main
' form's menus and grid, clears the TabModbus table and resets the flag. Online mode instead
' re-enables the tab control of one of two setup forms, chosen by an installation list index.
Partial Public Class FrmModbus
    Inherits System.Windows.Forms.Form

    Friend WithEvents ButtonM As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabModbusBindingSource1 As System.Windows.Forms.BindingSource

    Dim ModOfflineExported As Boolean
    Private Sub TabControl1_Selecting(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles TabControl1.Selecting
        Dim TabName As String
        TabName = e.TabPage.Name
        Select Case TabName
            Case "TabPage1"
                ' Each tab has its own guard button, ButtonLG for TabPage1 and ButtonM for
                ' TabPage2; setting e.Cancel keeps the current tab selected.
                If ButtonLG.Enabled = False Then
                    e.Cancel = True
                Else
                    ' Both branches call FillBlock. Offline mode then calls SetColorEdit1(True),
                    ' while online mode detaches the binding source by setting its DataSource to
                    ' Nothing.
                    If offline Then
                        FillBlock()
                        SetColorEdit1(True)
                    Else
                        FillBlock()
                        TabModbusBindingSource1.DataSource = Nothing
                    End If
                End If

            Case "TabPage2"
                If ButtonM.Enabled = False Then
                    e.Cancel = True
                Else
                    Timer1.Start()
                End If


        End Select
    End Sub

    Private Sub FrmModbus_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If offline = True Then
            If ModOfflineExported = False Then
                ' MsgBox returns 2 when the user picks Cancel, which keeps the form open; choosing
                ' OK lets it close.
                If MsgBox(QWE(550), MsgBoxStyle.Critical + MsgBoxStyle.OkCancel) = 2 Then
                    e.Cancel = True
                End If
            End If
        End If
    End Sub

    Private Sub FrmModbus_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If offline = True Then
            Form1.mnuFile.Enabled = True
            Form1.mnuComDir.Enabled = True
            Form1.mnuChiamateAut.Enabled = True
            Form1.DGV.Enabled = True
            ' This runs only once the close is final, so the offline TabModbus rows are discarded
            ' and offline is set back to False before the main form is used again.
            Form1.DatabaseDataSet.TabModbus.Clear()
            offline = False
        Else
            ' Index 3 selects the FrmVaporeL1 setup screen. Any other index re-enables FrmBririzo.
            If FrmInstallazione.DUD1.SelectedIndex = 3 Then
                FrmVaporeL1.TabControl1.Enabled = True
            Else
                FrmBririzo.TabControl1.Enabled = True
            End If
        End If
    End Sub

End Class
