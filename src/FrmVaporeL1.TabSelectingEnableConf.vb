' Keeps a form's controls in step with one another. Paired EnabledChanged handlers keep each
' summary label enabled whenever either of its two source labels is enabled. The Selecting
' handlers block tab changes while a transfer is running, and otherwise call CheckButton, which
' shows or hides the toolbar buttons for the selected tab path. Ctrl+Alt shortcuts and ButtonAA
' fill DatiTX with a frame and send it through SendCommand(0, 65, ...). ButtonM enters edit mode,
' and ButtonA or ButtonS leave it through EnableConf/DisableConf. ShowFWs formats a fixed-layout
' byte reply into firmware labels.
Partial Public Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Created here rather than placed by the designer; EnableConf shows it and DisableConf hides
    ''' it, and nothing else in this class touches it.
    ''' </summary>
    Private ButtonPrOrMod As New System.Windows.Forms.Button

    ''' <summary>
    ''' Each handler below reacts to a change on either of its two source labels, so it reads both
    ''' instead of using sender. For example, if LabelT179 is disabled while LabelT189 stays
    ''' enabled, Label483 remains enabled.
    ''' </summary>
    Private Sub Label483_EnabledChanged(sender As Object, e As EventArgs) Handles LabelT189.EnabledChanged, LabelT179.EnabledChanged
        Label483.Enabled = (LabelT179.Enabled OrElse LabelT189.Enabled)
    End Sub

    Private Sub Label488_EnabledChanged(sender As Object, e As EventArgs) Handles LabelT178.EnabledChanged, LabelT177.EnabledChanged
        Label488.Enabled = (LabelT178.Enabled OrElse LabelT177.Enabled)
    End Sub

    Private Sub Label151_EnabledChanged(sender As Object, e As EventArgs) Handles LabelT198.EnabledChanged, LabelT188.EnabledChanged
        Label151.Enabled = (LabelT188.Enabled OrElse LabelT198.Enabled)
    End Sub

    Private Sub Label169_EnabledChanged(sender As Object, e As EventArgs) Handles LabelT197.EnabledChanged, LabelT187.EnabledChanged
        Label169.Enabled = (LabelT187.Enabled OrElse LabelT197.Enabled)
    End Sub

    Private Sub Label167_EnabledChanged(sender As Object, e As EventArgs) Handles LabelT196.EnabledChanged, LabelT186.EnabledChanged
        Label167.Enabled = (LabelT186.Enabled OrElse LabelT196.Enabled)
    End Sub

    Private Sub Label162_EnabledChanged(sender As Object, e As EventArgs) Handles LabelT195.EnabledChanged, LabelT185.EnabledChanged
        Label162.Enabled = (LabelT185.Enabled OrElse LabelT195.Enabled)
    End Sub

    Private Sub Label160_EnabledChanged(sender As Object, e As EventArgs) Handles LabelT194.EnabledChanged, LabelT184.EnabledChanged
        Label160.Enabled = (LabelT184.Enabled OrElse LabelT194.Enabled)
    End Sub

    Private Sub Label165_EnabledChanged(sender As Object, e As EventArgs) Handles LabelT193.EnabledChanged, LabelT183.EnabledChanged
        Label165.Enabled = (LabelT183.Enabled OrElse LabelT193.Enabled)
    End Sub

    Private Sub Label485_EnabledChanged(sender As Object, e As EventArgs) Handles LabelT192.EnabledChanged, LabelT182.EnabledChanged
        Label485.Enabled = (LabelT182.Enabled OrElse LabelT192.Enabled)
    End Sub

    Private Sub Label481_EnabledChanged(sender As Object, e As EventArgs) Handles LabelT191.EnabledChanged, LabelT181.EnabledChanged
        Label481.Enabled = (LabelT181.Enabled OrElse LabelT191.Enabled)
    End Sub

    Private Sub Label480_EnabledChanged(sender As Object, e As EventArgs) Handles LabelT190.EnabledChanged, LabelT180.EnabledChanged
        Label480.Enabled = (LabelT180.Enabled OrElse LabelT190.Enabled)
    End Sub

    Public Overridable Sub TabControl1_Selecting(sender As Object, e As System.Windows.Forms.TabControlCancelEventArgs) Handles TabControl1.Selecting
        ' Cancelling Selecting keeps the current tab. NoClose is True during ButtonAA's send, and
        ' the same guard applies while ButtonDLRead shows image index 1.
        If NoClose OrElse ButtonDLRead.ImageIndex = 1 Then
            e.Cancel = True
            Return
        End If
        ' Selecting is raised before the selection changes, so CheckButton reads the SelectedTab
        ' values as they are at this moment, not e.TabPage.
        CheckButton()
    End Sub

    Private Sub TabControl2_Selecting(sender As Object, e As System.Windows.Forms.TabControlCancelEventArgs)
        If NoClose OrElse ButtonDLRead.ImageIndex = 1 Then
            e.Cancel = True
            Return
        End If
        CheckButton()
    End Sub

    Private Sub TabControl3_Selecting(sender As Object, e As System.Windows.Forms.TabControlCancelEventArgs) Handles TabControl3.Selecting
        If NoClose OrElse ButtonDLRead.ImageIndex = 1 Then
            e.Cancel = True
            Return
        End If
        CheckButton()
    End Sub

    Private Sub TabControl4_5_6_7_Selecting(sender As Object, e As System.Windows.Forms.TabControlCancelEventArgs) Handles TabControl4.Selecting, TabControl5.Selecting, TabControl6.Selecting, TabControl7.Selecting
        If NoClose OrElse ButtonDLRead.ImageIndex = 1 Then
            e.Cancel = True
            Return
        End If
        CheckButton()
    End Sub

    Private Sub CheckButton()
        ' If any open form is named FrmVaporeFoto, only the panel is hidden, and every button
        ' keeps the visibility it was last given.
        For Each f As Object In Application.OpenForms
            If f.Name = "FrmVaporeFoto" Then
                PanelButton.Visible = False
                Return
            End If
        Next
        Dim pars As Boolean = False
        Dim allarmi As Boolean = False
        Dim ConfAlm As Boolean = False
        PanelButton.Visible = True
        ' For example, TP_StatoAllarmi with TP_Stato_Lmv37 and TabControl6 on
        ' TP_LMV37_OssigenoPotenza gives allarmi and pars True, which shows ButtonL and the
        ' parameter buttons and hides CheckBoxMonitor. Any other TabControl5 page except the two
        ' hidden ones shows ButtonL and CheckBoxMonitor only.
        Select Case TabControl1.SelectedTab.Name
            Case "TP_StatoAllarmi"
                Select Case TabControl5.SelectedTab.Name
                    Case "TP_DataLogger", "TP_Stato_Foto"
                        PanelButton.Visible = False
                    Case "TP_Stato_Lmv37"
                        allarmi = True
                        pars = TabControl6.SelectedTab.Name = "TP_LMV37_OssigenoPotenza"
                    Case Else
                        allarmi = True
                        ConfAlm = True
                End Select
            Case "TP_Configurazione", "TP_Generatore", "TP_DatiContatori"
                pars = True
                allarmi = True
            Case Else
                PanelButton.Visible = False
        End Select
        CheckBoxMonitor.Cursor = Cursors.Arrow
        CheckBoxMonitor.Visible = ConfAlm
        ButtonL.Visible = allarmi
        ButtonIsel.Visible = pars
        ButtonM.Visible = pars
        ButtonA.Visible = pars
        ButtonS.Visible = pars

        ' When CONN_DIR is True, ButtonOF and ButtonSF are not touched here and keep their earlier
        ' visibility.
        If Not CONN_DIR Then
            ButtonOF.Visible = pars
            ButtonSF.Visible = pars
        End If
        ButtonIall.Visible = pars
    End Sub

    ''' <summary>
    ''' These shortcuts act only while TP_DatiContatori is selected and only after a Yes
    ''' confirmation. Each appends eight bytes to DatiTX: zero, the two Cfg slave address values, 8,
    ''' and four values. The two keys differ only in the last four bytes: 0,100,3,255 for R and
    ''' 1,13,26,1 for E.
    ''' </summary>
    Private Sub TabControl1_KeyDown(sender As Object, e As KeyEventArgs) Handles TabControl1.KeyDown
        If TabControl1.SelectedTab Is TP_DatiContatori Then
            If e.Control = True AndAlso e.Alt = True AndAlso e.KeyCode = Keys.R Then
                If MsgBox(SetMenu.QWE(630), vbExclamation + vbYesNo) = vbYes Then
                    CursorON(True, "")
                    DatiTX.Add(0)
                    DatiTX.Add(Cfg.IndSlave1)
                    DatiTX.Add(Cfg.IndSlave2)
                    DatiTX.Add(8)
                    DatiTX.Add(0) 'lng
                    DatiTX.Add(100)
                    DatiTX.Add(3)
                    DatiTX.Add(255)
                    ' CursorOFF runs before either message box on both outcomes; on failure the
                    ' handler exits after the error.
                    If Not SendCommand(0, 65, False, False) Then
                        CursorOFF(True, False)
                        ShowMsgBoxError(SetMenu.QWE(81))
                        Exit Sub
                    End If
                    CursorOFF(True, False)
                    MsgBox(SetMenu.QWE(135), MsgBoxStyle.Information)
                End If
            ElseIf e.Control = True AndAlso e.Alt = True AndAlso e.KeyCode = Keys.E Then
                If MsgBox(SetMenu.QWE(631), vbExclamation + vbYesNo) = vbYes Then
                    CursorON(True, "")
                    DatiTX.Add(0)
                    DatiTX.Add(Cfg.IndSlave1)
                    DatiTX.Add(Cfg.IndSlave2)
                    DatiTX.Add(8)
                    DatiTX.Add(1) 'lng
                    DatiTX.Add(13)
                    DatiTX.Add(26)
                    DatiTX.Add(1)
                    If Not SendCommand(0, 65, False, False) Then
                        CursorOFF(True, False)
                        ShowMsgBoxError(SetMenu.QWE(81))
                        Exit Sub
                    End If
                    CursorOFF(True, False)
                    MsgBox(SetMenu.QWE(135), MsgBoxStyle.Information)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Works only while TP_Stato_Alm is the TabControl5 page. A sends 0,100,8,255 and R sends
    ''' 0,100,5,255 after the same header as the other shortcuts.
    ''' </summary>
    Private Sub TabControl5_KeyDown(sender As Object, e As KeyEventArgs) Handles TabControl5.KeyDown
        If TabControl5.SelectedTab Is TP_Stato_Alm Then
            If e.Control = True AndAlso e.Alt = True AndAlso e.KeyCode = Keys.A Then
                If MsgBox(SetMenu.QWE(632), vbExclamation + vbYesNo) = vbYes Then
                    CursorON(True, "")
                    DatiTX.Add(0)
                    DatiTX.Add(Cfg.IndSlave1)
                    DatiTX.Add(Cfg.IndSlave2)
                    DatiTX.Add(8)
                    DatiTX.Add(0) 'lng
                    DatiTX.Add(100)
                    DatiTX.Add(8)
                    DatiTX.Add(255)
                    If Not SendCommand(0, 65, False, False) Then
                        CursorOFF(True, False)
                        ShowMsgBoxError(SetMenu.QWE(81))
                        Exit Sub
                    End If
                    CursorOFF(True, False)
                    MsgBox(SetMenu.QWE(135), MsgBoxStyle.Information)
                End If
            ElseIf e.Control = True AndAlso e.Alt = True AndAlso e.KeyCode = Keys.R Then
                If MsgBox(SetMenu.QWE(709), vbExclamation + vbYesNo) = vbYes Then
                    CursorON(True, "")

                    DatiTX.Add(0)
                    DatiTX.Add(Cfg.IndSlave1)
                    DatiTX.Add(Cfg.IndSlave2)
                    DatiTX.Add(8)
                    DatiTX.Add(0) 'lng
                    DatiTX.Add(100)
                    DatiTX.Add(5)
                    DatiTX.Add(255)
                    If Not SendCommand(0, 65, False, False) Then
                        CursorOFF(True, False)
                        ShowMsgBoxError(SetMenu.QWE(81))
                        Exit Sub
                    End If
                    ' Only on a successful R send, ButtonL_Click is invoked directly with Nothing
                    ' as event args, before CursorOFF, so that handler must accept a null e.
                    ButtonL_Click(ButtonL, Nothing)
                    CursorOFF(True, False)
                    MsgBox(SetMenu.QWE(135), MsgBoxStyle.Information)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Setting NoClose makes every Selecting handler cancel tab changes until the send finishes.
    ''' ButtonL and ButtonAA stay disabled for the same span. The frame ends with 1,100,10,1 after
    ''' the usual header.
    ''' </summary>
    Private Sub ButtonAA_Click_1(sender As Object, e As EventArgs) Handles ButtonAA.Click
        NoClose = True
        ButtonL.Enabled = False
        ButtonAA.Enabled = False
        CursorON(True, "")
        DatiTX.Add(0)
        DatiTX.Add(Cfg.IndSlave1)
        DatiTX.Add(Cfg.IndSlave2)
        DatiTX.Add(8)
        DatiTX.Add(1) 'lng
        DatiTX.Add(100) 'ind
        DatiTX.Add(10) 'val0
        DatiTX.Add(1)
        Dim ok As Boolean = SendCommand(0, 65, False, False)
        CursorOFF(True, False)
        If ok Then
            ' Only a successful send flashes the clicked button's border in lime; a failure shows
            ' message 81 instead.
            FlashBorder(sender, "Lime", 5, 0.5D)
        Else
            ShowMsgBoxError(SetMenu.QWE(81))
        End If
        ' Runs after either outcome, so the buttons and tab switching come back whether or not the
        ' send succeeded.
        ButtonL.Enabled = True
        ButtonAA.Enabled = True
        NoClose = False
    End Sub

    ''' <summary>
    ''' Leaves edit mode: ButtonM is enabled, ButtonA and ButtonS are disabled, and the other action
    ''' buttons are enabled again.
    ''' </summary>
    Private Sub DisableConf()
        ButtonM.Enabled = True
        ButtonA.Enabled = False
        ButtonS.Enabled = False
        ButtonL.Enabled = True
        ButtonIall.Enabled = True
        ButtonIsel.Enabled = True
        ButtonOF.Enabled = True
        ButtonSF.Enabled = True
        BFstart.Enabled = True
        BFstop.Enabled = True

        ' MatPar is walked from index 1 to MaxB by 1 to MaxP. Entries with no NUDT control are
        ' skipped.
        For r As Integer = 1 To MaxB
            For c As Integer = 1 To MaxP
                If Not Cfg.MatPar(r, c).NUDT Is Nothing Then
                    ' Row 1, columns 2 to 8 keep their current myEnabled value. For example,
                    ' MatPar(1,5) stays as it was, while MatPar(1,1) and MatPar(2,5) are disabled.
                    ' Because EnableConf enables them, they stay enabled after edit mode ends.
                    If r = 1 AndAlso c >= 2 AndAlso c <= 8 Then

                    Else
                        Cfg.MatPar(r, c).NUDT.myEnabled = False
                    End If
                End If
            Next
        Next
        TB_LOC.ReadOnly = True
        TB_LOC.BackColor = System.Drawing.Color.Lavender
        ButtonPrOrMod.Visible = False
        ' Pending window messages, including repaints from the changes above, are processed before
        ' PanelPO is disabled.
        Application.DoEvents()
        PanelPO.Enabled = False
    End Sub

    ''' <summary>
    ''' Mirror of DisableConf, except that every non-null NUDT is enabled, with no exception for row
    ''' 1.
    ''' </summary>
    Private Sub EnableConf()
        ButtonM.Enabled = False
        ButtonA.Enabled = True
        ButtonS.Enabled = True
        ButtonL.Enabled = False
        ButtonIall.Enabled = False
        ButtonIsel.Enabled = False
        ButtonOF.Enabled = False
        ButtonSF.Enabled = False
        BFstart.Enabled = False
        BFstop.Enabled = False

        For r As Integer = 1 To MaxB
            For c As Integer = 1 To MaxP
                If Not Cfg.MatPar(r, c).NUDT Is Nothing Then
                    Cfg.MatPar(r, c).NUDT.myEnabled = True
                End If
            Next
        Next
        TB_LOC.ReadOnly = False
        TB_LOC.BackColor = System.Drawing.Color.White
        ButtonPrOrMod.Visible = True
        Application.DoEvents()
        PanelPO.Enabled = True
    End Sub

    Private Sub ButtonM_Click(sender As Object, e As EventArgs) Handles ButtonM.Click
        EnableConf()
    End Sub

    Private Sub ButtonA_Click(sender As Object, e As EventArgs) Handles ButtonA.Click
        ' Calls SendCfgTo with "FORM" before returning to view mode.
        SendCfgTo("FORM")
        DisableConf()
    End Sub

    Private Sub ButtonS_Click(sender As Object, e As EventArgs) Handles ButtonS.Click
        ' LoadCfgFrom("FORM") always runs. Only without CONN_DIR is SendCfgTo("DB") called and the
        ' grid refreshed, and view mode is restored in both cases.
        LoadCfgFrom("FORM")

        If Not CONN_DIR Then
            SendCfgTo("DB")
            RefreshDGV()
        End If
        DisableConf()
    End Sub

    ''' <summary>
    ''' Pads the buffer to 25 bytes, and ReDim Preserve fills the added bytes with zero, so a short
    ''' reply reads as empty blocks. Blocks start at offsets 0, 6, 12 and 19: a little-endian 16-bit
    ''' length, a type byte, two bytes passed to FW_to_string, and a byte appended as " T" and its
    ''' value when nonzero. Byte 18 holds the board index.
    ''' </summary>
    Private Sub ShowFWs(BufferRX() As Byte)
        If BufferRX.Length < 25 Then ReDim Preserve BufferRX(24)
        Dim lenFW, lenFWE1, lenFWE2 As UInt16
        Dim tlFW, ltFWE1, ltFWE2 As String
        Dim tFW, tFWE1, tFWE2, numB As Byte
        ' Low byte first: bytes 0x10 and 0x01 give 16 + 1 * 256 = 272, which is nonzero, so the
        ' block is shown.
        lenFW = BufferRX(0) + BufferRX(1) * 256
        ' The main firmware string goes to Cfg.RevFW rather than to a label. A zero length leaves
        ' Cfg.RevFW unchanged, unlike the L_FWE labels, which are cleared.
        If lenFW > 0 Then
            tFW = BufferRX(2)
            tlFW = FW_to_string(BufferRX(3), BufferRX(4))
            If BufferRX(5) > 0 Then tlFW += " T" & BufferRX(5)
            Cfg.RevFW = tlFW
        End If

        lenFWE1 = BufferRX(6) + BufferRX(7) * 256
        If lenFWE1 > 0 Then
            tFWE1 = BufferRX(8)
            ltFWE1 = FW_to_string(BufferRX(9), BufferRX(10))
            If BufferRX(11) > 0 Then ltFWE1 += " T" & BufferRX(11)
            ' The label is rewritten only if it does not already contain the string, so extra text
            ' added around it elsewhere is kept.
            If Not L_FWE1.Text.Contains(ltFWE1) Then L_FWE1.Text = ltFWE1
        Else
            L_FWE1.Text = ""
        End If

        lenFWE2 = BufferRX(12) + BufferRX(13) * 256
        If lenFWE2 > 0 Then
            tFWE2 = BufferRX(14)
            ltFWE2 = FW_to_string(BufferRX(15), BufferRX(16))
            If BufferRX(17) > 0 Then ltFWE2 += " T" & BufferRX(17)
            If Not L_FWE2.Text.Contains(ltFWE2) Then L_FWE2.Text = ltFWE2
        Else
            L_FWE2.Text = ""
        End If

        ' Removes the previous suffix starting one character before "(" (the space added below),
        ' so repeated calls do not stack suffixes. "(" must not be the first character, or Remove
        ' gets a negative index.
        If Label502.Text.Contains("(") Then
            Label502.Text = Label502.Text.Remove(Label502.Text.IndexOf("(") - 1)
        End If
        numB = BufferRX(18)
        ' The shown number is the byte plus 1, computed as Integer: byte 0 gives " (B1)" in red,
        ' and byte 2 gives " (B3)" in black.
        Label502.Text &= " (B" & BufferRX(18) + 1 & ")"
        Label502.AccessibleDescription = " (B" & BufferRX(18) + 1 & ")"
        If numB = 0 Then
            Label502.ForeColor = Color.Red
        Else
            Label502.ForeColor = Color.Black
        End If


        Dim lenFWE3 As UInt16
        Dim tlFWE3 As String
        Dim tFWE3 As Byte
        ' The fourth block sits after the board byte and ends at index 24, the last index the
        ' padding above guarantees.
        lenFWE3 = BufferRX(19) + BufferRX(20) * 256
        If lenFWE3 > 0 Then
            tFWE3 = BufferRX(21)
            tlFWE3 = FW_to_string(BufferRX(22), BufferRX(23))
            If BufferRX(24) > 0 Then tlFWE3 += " T" & BufferRX(24)
            If Not L_FWE3.Text.Contains(tlFWE3) Then L_FWE3.Text = tlFWE3
        Else
            L_FWE3.Text = ""
        End If

    End Sub

End Class
