''' <summary>
''' Turns the inherited FrmVaporeL1 layout into a reduced view. On Shown it hides or removes most
''' tabs, buttons and inputs, and sizes the window to the remaining tab control. It also places
''' itself 30 pixels down and right of the default FrmVaporeL1 instance. Closing it re-enables that
''' instance's tab control and user label.
''' </summary>
Public Class FrmVaporeFoto
    Inherits FrmVaporeL1

    Private Sub FrmVaporeFoto_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.Name = "FrmVaporeFoto"
        ' My.Forms creates the default FrmVaporeL1 instance if none exists, so this offset is
        ' always relative to that instance.
        Me.Top = My.Forms.FrmVaporeL1.Top + 30
        Me.Left = My.Forms.FrmVaporeL1.Left + 30

        Me.Icon = My.Resources.BINOCULR
        TabControl1.Anchor = AnchorStyles.None
        PanelButton.Dock = DockStyle.None
        PanelButton.Top = TabControl1.Height + 100
        PanelButton.Visible = False    ' Load's CheckButton shows it in a direct session, before this form has its name

        LabelStatusID.Visible = False
        LabelUser.Visible = False

        TabControl1.Top = LabelStatusID.Height
        TabControl1.Left = 0
        ' The client area matches only the tab control, so PanelButton, moved 100 pixels below it,
        ' lies outside the visible area.
        Me.ClientSize = New System.Drawing.Size(TabControl1.Width, TabControl1.Height)

        TabControl1.TabPages.Remove(TP_Ind)
        TabControl1.TabPages.Remove(TP_LAN)
        TabControl1.TabPages.Remove(TP_Test)
        TabControl1.TabPages.Remove(TP_Firmware)
        TabControl1.SelectedTab.Show()    ' under Mono the page taking TP_Ind's place stays hidden until shown

        TabControl5.TabPages.Remove(TP_Stato_Foto)

        ButtonIdt.Visible = False
        ButtonIdpct.Visible = False

        NumericUpDownT237.myEnabled = False
        NumericUpDownT236.myEnabled = False
        NumericUpDownT235.myEnabled = False
        NumericUpDownT238.myEnabled = False
        NumericUpDownT239.myEnabled = False
        NumericUpDownT240.myEnabled = False
        NumericUpDownT241.myEnabled = False

        Label494.Visible = False
        DTPF.Visible = False
        BFstop.Visible = False
        BFstart.Visible = False

        GroupBox25.Height = GroupBox24.Height

        ' Only direct children of group boxes on TP_Stato_Out are checked. Any whose tooltip does
        ' not start with "27." is hidden.
        For Each x As Control In TP_Stato_Out.Controls
            If TypeOf x Is GroupBox Then
                For Each y As Object In x.Controls
                    If Not ToolTipPar.GetToolTip(y).StartsWith("27.") Then
                        y.visible = False
                    End If
                Next
            End If
        Next

    End Sub

    Public Overrides Sub SetTitles()
        Me.Text = SetMenu.QWE(811) & "  -  " & Me.AccessibleName
    End Sub

    ''' <summary>
    ''' The empty override keeps the base Selecting logic from running, so tab changes here are
    ''' never cancelled.
    ''' </summary>
    Public Overrides Sub TabControl1_Selecting(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles TabControl1.Selecting
    End Sub

    Public Overridable Sub FrmVaporeFoto_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Forms.FrmVaporeL1.TabControl1.Enabled = True
        My.Forms.FrmVaporeL1.LabelUser.Enabled = True
    End Sub
End Class
