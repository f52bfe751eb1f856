' Manages the parameter controls of the configuration form and the buttons around them. Each
' parameter control's tooltip holds a "group.parameter" key (for example "01.07"), which is split
' and used as the two indexes into Cfg.MatPar. The entry found there links the control to its
' companion labels, and the handlers copy Enabled or Visible changes onto those labels. Tab
' changes drive CheckButton, which shows or hides the command buttons. Edit mode is switched
' between DisableConf and EnableConf, Ctrl+Alt key combinations send maintenance frames to the
' device, and ShowFWs turns a firmware header into Cfg.RevFW.
Imports System.Data.Sql
Imports System.Data.SqlServerCe
Imports System.ComponentModel

Partial Public Class FrmDegasatori
    Inherits Form

#Region " Parametrizzazione "
    ''' <summary>
    ''' True only for a NumericUpDownT or LabelT whose AccessibleDescription is exactly "SI". Any
    ''' other control type falls off the end of the function and gets the Boolean default, False.
    ''' </summary>
    Private Function CtrlVisible(ByVal C As Control) As Boolean
        If TypeOf C Is NumericUpDownT Then 'controlli sezione Inputs
            Return C.AccessibleDescription = "SI"
        ElseIf TypeOf C Is LabelT Then
            Return C.AccessibleDescription = "SI"
        End If
    End Function
    ''' <summary>
    ''' The sender's tooltip "group.parameter" is split on the dot, and CInt turns each part into a
    ''' Cfg.MatPar index, so "01.07" becomes MatPar(1, 7). A tooltip with no dot leaves no s(1), and
    ''' the lookup throws. Every label in that entry's listLbl then takes the sender's Enabled
    ''' state, so the labels grey out together with their control.
    ''' </summary>
    Private Sub NumericUpDownT_EnabledChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim s() As String = Split(ToolTipPar.GetToolTip(sender), ".")
        If Cfg.MatPar(CInt(s(0)), CInt(s(1))).listLbl Is Nothing Then Exit Sub
        For x As Integer = 1 To Cfg.MatPar(CInt(s(0)), CInt(s(1))).listLbl.Count
            Cfg.MatPar(CInt(s(0)), CInt(s(1))).listLbl(x - 1).Enabled = sender.Enabled
        Next
    End Sub
    ''' <summary>
    ''' Same lookup as the Enabled handler, but it copies Visible, so hiding a control also hides
    ''' every label listed for it.
    ''' </summary>
    Private Sub NumericUpDownT_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim s() As String = Split(ToolTipPar.GetToolTip(sender), ".")
        If Cfg.MatPar(CInt(s(0)), CInt(s(1))).listLbl Is Nothing Then Exit Sub
        For x As Integer = 1 To Cfg.MatPar(CInt(s(0)), CInt(s(1))).listLbl.Count
            Cfg.MatPar(CInt(s(0)), CInt(s(1))).listLbl(x - 1).Visible = sender.Visible
        Next
    End Sub
    ''' <summary>
    ''' If the user clears the box and leaves it, the text is rebuilt from the control's current
    ''' Value, so the field never stays blank.
    ''' </summary>
    Private Sub NumericUpDownT_LostFocus(ByVal sender As Object, ByVal e As EventArgs)
        If sender.Text = "" Then sender.Text = sender.Value
    End Sub
    ''' <summary>
    ''' Same key lookup and propagation as the NumericUpDownT handler, applied when a LabelT changes
    ''' its Enabled state.
    ''' </summary>
    Private Sub LabelT_EnabledChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim s() As String = Split(ToolTipPar.GetToolTip(sender), ".")
        If Cfg.MatPar(CInt(s(0)), CInt(s(1))).listLbl Is Nothing Then Exit Sub
        For x As Integer = 1 To Cfg.MatPar(CInt(s(0)), CInt(s(1))).listLbl.Count
            Cfg.MatPar(CInt(s(0)), CInt(s(1))).listLbl(x - 1).Enabled = sender.Enabled
        Next
    End Sub
    ''' <summary>
    ''' Copies a LabelT's Visible state to the labels listed in its MatPar entry.
    ''' </summary>
    Private Sub LabelT_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim s() As String = Split(ToolTipPar.GetToolTip(sender), ".")
        If Cfg.MatPar(CInt(s(0)), CInt(s(1))).listLbl Is Nothing Then Exit Sub
        For x As Integer = 1 To Cfg.MatPar(CInt(s(0)), CInt(s(1))).listLbl.Count
            Cfg.MatPar(CInt(s(0)), CInt(s(1))).listLbl(x - 1).Visible = sender.Visible
        Next
    End Sub
    ''' <summary>
    ''' ParS uses the same "group.parameter" format as the tooltips. A true condition hands the
    ''' target to SetVisEnab, and a false one only disables it, so Visible is not touched on that
    ''' path.
    ''' </summary>
    Private Sub EnabPar(ByVal ParS As String, ByVal CondizioneParM As Boolean)
        'ParS: ParN.Num, es. 11.4
        Dim s() As String = Split(ParS, ".")
        ' An entry with a numeric control is handled through that control. Otherwise the entry's
        ' ListLblT labels are processed one by one.
        If Cfg.MatPar(CInt(s(0)), CInt(s(1))).NUDT IsNot Nothing Then
            If CondizioneParM Then
                Me.SetVisEnab(Cfg.MatPar(CInt(s(0)), CInt(s(1))).NUDT)
            Else
                Cfg.MatPar(CInt(s(0)), CInt(s(1))).NUDT.Enabled = False
            End If
        Else
            ' Goes through ListLblT, which is a separate member from the listLbl used by the
            ' change handlers.
            For x As Integer = 1 To Cfg.MatPar(CInt(s(0)), CInt(s(1))).ListLblT.Count
                If CondizioneParM Then
                    Me.SetVisEnab(Cfg.MatPar(CInt(s(0)), CInt(s(1))).ListLblT(x - 1))
                Else
                    Cfg.MatPar(CInt(s(0)), CInt(s(1))).ListLblT(x - 1).Enabled = False
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Sets the Minimum of the entry's numeric control. If the entry has no control, the call does
    ''' nothing.
    ''' </summary>
    Private Sub SetMin(ByVal ParS As String, ByVal Value As Decimal)
        'ParS: ParN.Num, es. 11.4
        Dim s() As String = Split(ParS, ".")
        If Cfg.MatPar(CInt(s(0)), CInt(s(1))).NUDT IsNot Nothing Then
            Dim Ctrl As NumericUpDownT
            Ctrl = Cfg.MatPar(CInt(s(0)), CInt(s(1))).NUDT
            Ctrl.Minimum = Value
        End If
    End Sub
    ''' <summary>
    ''' Only the control keyed "01.07" reacts here. Its late-bound Value is passed to the Byte
    ''' overload of Set_bar_PSI, so the control groups follow that value as the user edits it.
    ''' </summary>
    Private Sub NumericUpDownT_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim s As String = ToolTipPar.GetToolTip(sender)
        Select Case s
            Case "01.07"
                Set_bar_PSI(sender.Value)
        End Select
    End Sub
    ''' <summary>
    ''' Reads the same parameter directly, MatPar(1, 7) matching the "01.07" key. Convert.ToByte
    ''' throws on a value outside 0 to 255.
    ''' </summary>
    Private Sub Set_bar_PSI()
        Set_bar_PSI(Convert.ToByte(Cfg.MatPar(1, 7).NUDT.Value))
    End Sub
    ''' <summary>
    ''' Switches between two mutually exclusive groups of labels and numeric fields. A value of 0
    ''' enables the first group and disables the second, and any nonzero value (1, 2 and so on) does
    ''' the reverse. Each control set in one branch is set to the opposite state in the other
    ''' branch, so the two groups are never enabled at once.
    ''' </summary>
    Private Sub Set_bar_PSI(ByVal Val As Byte)
        If Val = 0 Then
            'unita' di misura ecc
            Me.Label33.Enabled = True
            Me.NumericUpDownT36.Enabled = True
            Me.Label35.Enabled = False
            Me.NumericUpDownT38.Enabled = False
            'in IN
            Me.Label34.Enabled = True
            Me.NumericUpDownT37.Enabled = True
            Me.Label36.Enabled = False
            Me.NumericUpDownT39.Enabled = False
            Me.Label39.Enabled = True
            Me.NumericUpDownT42.Enabled = True
            Me.Label40.Enabled = False
            Me.NumericUpDownT43.Enabled = False
            Me.Label44.Enabled = True
            Me.NumericUpDownT47.Enabled = True
            Me.Label45.Enabled = True
            Me.NumericUpDownT48.Enabled = True
            Me.Label46.Enabled = True
            Me.NumericUpDownT49.Enabled = True
            Me.Label47.Enabled = False
            Me.NumericUpDownT50.Enabled = False
            Me.Label48.Enabled = False
            Me.NumericUpDownT51.Enabled = False
            Me.Label49.Enabled = False
            Me.NumericUpDownT52.Enabled = False
            Me.Label65.Enabled = True
            Me.LabelT21.Enabled = True
            Me.Label104.Enabled = False
            Me.LabelT93.Enabled = False
        Else
            'unita' di misura ecc
            Me.Label33.Enabled = False
            Me.NumericUpDownT36.Enabled = False
            Me.Label35.Enabled = True
            Me.NumericUpDownT38.Enabled = True
            'in IN
            Me.Label34.Enabled = False
            Me.NumericUpDownT37.Enabled = False
            Me.Label36.Enabled = True
            Me.NumericUpDownT39.Enabled = True
            Me.Label39.Enabled = False
            Me.NumericUpDownT42.Enabled = False
            Me.Label40.Enabled = True
            Me.NumericUpDownT43.Enabled = True
            Me.Label44.Enabled = False
            Me.NumericUpDownT47.Enabled = False
            Me.Label45.Enabled = False
            Me.NumericUpDownT48.Enabled = False
            Me.Label46.Enabled = False
            Me.NumericUpDownT49.Enabled = False
            Me.Label47.Enabled = True
            Me.NumericUpDownT50.Enabled = True
            Me.Label48.Enabled = True
            Me.NumericUpDownT51.Enabled = True
            Me.Label49.Enabled = True
            Me.NumericUpDownT52.Enabled = True
            Me.Label65.Enabled = False
            Me.LabelT21.Enabled = False
            Me.Label104.Enabled = True
            Me.LabelT93.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Collects the tooltip keys of every NumericUpDownT directly inside Cin, and inside one level
    ''' of child containers. Grandchildren are not searched. The result is the shared field Lst
    ''' itself, not a copy.
    ''' </summary>
    Public Function GetListNUDT(ByVal Cin As Control) As String()
        ' A Lst left shorter than 255 by an earlier call is regrown to 255 slots and the counter
        ' restarts at 0. More than 255 keys would overflow the array.
        If Lst.Length < 255 Then
            ReDim Preserve Lst(254)
            nLst = 0
        End If
        Dim C As Object
        Dim Ts As String
        Dim i As Control
        Dim Tsi As String
        ' Controls with an empty tooltip have no key and are skipped.
        For Each C In Cin.Controls
            If TypeOf C Is NumericUpDownT Then 'controlli sezione Inputs
                Ts = ToolTipPar.GetToolTip(C)
                If Ts <> "" Then
                    Lst(nLst) = Ts
                    nLst += 1
                End If
            ElseIf C.HasChildren Then
                For Each i In C.Controls
                    If TypeOf i Is NumericUpDownT Then
                        Tsi = ToolTipPar.GetToolTip(i)
                        If Tsi <> "" Then
                            Lst(nLst) = Tsi
                            nLst += 1
                        End If
                    End If
                Next
            End If
        Next
        ' Trims Lst to the number of keys found. With nothing found this becomes ReDim Lst(-1),
        ' which leaves an empty array.
        ReDim Preserve Lst(nLst - 1)
        Return Lst
    End Function

#End Region

#Region " Configurazione "

    Private Sub TabControl1_TabIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TabControl1.SelectedIndexChanged
        CheckButton()
    End Sub
    Private Sub TabControl_GEN_TabIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TabControl_GEN.SelectedIndexChanged
        CheckButton()
    End Sub
    Private Sub TabControl_INF_TabIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TabControl_INF.SelectedIndexChanged
        CheckButton()
    End Sub
    Private Sub TabControl_OPE_TabIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TabControl_OPE.SelectedIndexChanged
        CheckButton()
    End Sub
    ''' <summary>
    ''' CheckButton runs first. When the forcing page is selected, its labels are then refreshed
    ''' from the current numeric fields. A negative index means no page is selected, so there is
    ''' nothing to refresh.
    ''' </summary>
    Private Sub TabControl_SER_TabIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TabControl_SER.SelectedIndexChanged
        CheckButton()
        If Me.TabControl_SER.SelectedIndex < 0 Then Exit Sub
        If Me.TabControl_SER.SelectedTab.Name = TabPage_Forzature.Name Then
            SetInOutName()
        End If
    End Sub
    ''' <summary>
    ''' Chooses button visibility from the selected main tab and sub-tab through three flags. The
    ''' CMR flag controls ButtonIsel, M, A, S and Iall, plus OF and SF when CONN_DIR is set. The ADM
    ''' flag controls ButtonL, and the INF flag controls CheckBoxMonitor. Every early GoTo leaves
    ''' all flags False, so every one of these buttons ends up hidden.
    ''' </summary>
    Private Sub CheckButton()
        Dim Lvl0 As Integer
        Dim NextTabControlIndex_ADM As Boolean = False
        Dim NextTabControlIndex_CMR As Boolean = False
        Dim NextTabControlIndex_INF As Boolean = False
        ' The panel is always made visible, even when every button inside it ends up hidden.
        PanelButton.Visible = True
        If Me.TabControl1.SelectedIndex < 0 Then GoTo Exit_Sub
        Select Case Me.TabControl1.SelectedTab.Name

            Case ""
                GoTo Exit_Sub

            Case Me.Tab_Service.Name
                Lvl0 = 3
                ' A service tab with no pages hides everything. A selected page other than Sistema
                ' or Forzature also leaves all flags False.
                If Me.TabControl_SER.TabPages.Count = 0 Then
                    NextTabControlIndex_CMR = False
                    NextTabControlIndex_ADM = False
                Else
                    Select Case Me.TabControl_SER.SelectedTab.Name
                        Case Me.TabPage_Sistema.Name
                            NextTabControlIndex_CMR = True
                            NextTabControlIndex_ADM = True
                        Case Me.TabPage_Forzature.Name
                            NextTabControlIndex_ADM = True
                            NextTabControlIndex_INF = True
                    End Select
                End If

            Case Me.Tab_Generali.Name
                Lvl0 = 4
                ' With no sub-page selected, or with the Uscite page selected, all buttons are
                ' hidden. Any other general page shows the CMR and ADM groups.
                If Me.TabControl_GEN.SelectedIndex < 0 Then GoTo Exit_Sub
                Select Case Me.TabControl_GEN.SelectedTab.Name
                    Case Me.TabPage_Uscite.Name
                        GoTo Exit_Sub
                    Case Else
                        NextTabControlIndex_CMR = True
                        NextTabControlIndex_ADM = True
                End Select

            Case Me.Tab_Operativi.Name
                Lvl0 = 1
                NextTabControlIndex_CMR = True
                NextTabControlIndex_ADM = True

            Case Me.Tab_Informazione.Name
                Lvl0 = 2
                NextTabControlIndex_ADM = True
                NextTabControlIndex_INF = True


        End Select
' Every path, including each early exit, arrives here, so visibility is applied once from the
' final flag values.
Exit_Sub:
        CheckBoxMonitor.Cursor = Cursors.Arrow
        CheckBoxMonitor.Visible = NextTabControlIndex_INF
        ButtonL.Visible = NextTabControlIndex_ADM
        ButtonIsel.Visible = NextTabControlIndex_CMR
        ButtonM.Visible = NextTabControlIndex_CMR
        ButtonA.Visible = NextTabControlIndex_CMR
        ButtonS.Visible = NextTabControlIndex_CMR
        ' OF and SF follow the CMR flag only when CONN_DIR is set. Otherwise they stay hidden
        ' whatever tab is active.
        If CONN_DIR Then
            ButtonOF.Visible = NextTabControlIndex_CMR
            ButtonSF.Visible = NextTabControlIndex_CMR
        Else
            ButtonOF.Visible = False
            ButtonSF.Visible = False
        End If
        ButtonIall.Visible = NextTabControlIndex_CMR
    End Sub
    Private Sub EnableButton(ByVal Enab As Boolean)
        PanelButton.Enabled = Enab
    End Sub
    ''' <summary>
    ''' Copies the current text of each numeric field into the matching caption on the forcing page.
    ''' </summary>
    Private Sub SetInOutName()
        Me.LabelF_OC1.Text = Me.NumericUpDownT25.Text
        Me.LabelF_OC2.Text = Me.NumericUpDownT26.Text
        Me.LabelF_OT1.Text = Me.NumericUpDownT27.Text
        Me.LabelF_V1A.Text = Me.NumericUpDownT28.Text
        Me.LabelF_V1B.Text = Me.NumericUpDownT29.Text
        Me.LabelF_V2A.Text = Me.NumericUpDownT30.Text
        Me.LabelF_V2B.Text = Me.NumericUpDownT31.Text
        Me.LabelF_V3A.Text = Me.NumericUpDownT33.Text
        Me.LabelF_V3B.Text = Me.NumericUpDownT34.Text
        Me.LabelF_IC1.Text = Me.NumericUpDownT32.Text
        Me.LabelF_IC2.Text = Me.NumericUpDownT13.Text
        Me.LabelF_IC3.Text = Me.NumericUpDownT14.Text
        Me.LabelF_PT1.Text = Me.NumericUpDownT15.Text
        Me.LabelF_PT2.Text = Me.NumericUpDownT16.Text
        Me.LabelF_PT3.Text = Me.NumericUpDownT17.Text
        Me.LabelF_PT4.Text = Me.NumericUpDownT18.Text
        Me.LabelF_PT5.Text = Me.NumericUpDownT19.Text
        Me.LabelF_PT6.Text = Me.NumericUpDownT20.Text
        Me.LabelF_PT7.Text = Me.NumericUpDownT21.Text
        Me.LabelF_PT8.Text = Me.NumericUpDownT22.Text
        Me.LabelF_PT9.Text = Me.NumericUpDownT23.Text
        Me.LabelF_PT10.Text = Me.NumericUpDownT24.Text
    End Sub
    ''' <summary>
    ''' Hidden key commands on the information tab. They work only when LivDeg is 1 and both Ctrl
    ''' and Alt are held. On the alarm page, R (key code 82) and A (key code 65) act on alarms, and
    ''' on the counters page R resets the counters. Each command needs a Yes in the confirmation
    ''' box.
    ''' </summary>
    Private Sub TabControl1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown, _
                TabControl1.KeyDown, TabControl_INF.KeyDown
        ' Any other LivDeg value ignores every key combination.
        If LivDeg <> 1 Then Exit Sub
        If e.Control AndAlso e.Alt Then
            If Me.TabControl1.SelectedTab Is Me.Tab_Informazione Then
                Dim SubTabIndex As Integer
                If Me.TabControl_INF.SelectedTab Is Me.TabPage_Allarmi Then
                    SubTabIndex = 1
                ElseIf Me.TabControl_INF.SelectedTab Is Me.TabPage_Contatori Then
                    SubTabIndex = 2
                End If
                ' SubTabIndex stays 0 on any other information page, so no command is sent there.
                If SubTabIndex = 1 Then ' tab allarmi
                    If e.KeyCode = 82 Then 'Storico Reset all
                        'Reset ALLARME --------------------------------------------------------------
                        If MsgBox(QWE(709), MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                            CursorON(True)
                            ' Builds an 8-byte frame: 0, the two slave address bytes from Cfg, 12,
                            ' 0, 100, a command byte and 255. The three commands differ only in
                            ' that seventh byte: 2 here, 3 for accept-all and 1 for the counter
                            ' reset.
                            DatiTX.Add(0)
                            DatiTX.Add(Cfg.IndSlave1)
                            DatiTX.Add(Cfg.IndSlave2)
                            DatiTX.Add(12)
                            DatiTX.Add(0)
                            DatiTX.Add(100)
                            DatiTX.Add(2)
                            DatiTX.Add(255)
                            ' A failed send jumps to Exit_Sub, which restores the cursor and shows
                            ' an error. On success a confirmation appears and TimerAutoRead is
                            ' restarted.
                            If SendCommand(0, &H41) = False Then GoTo Exit_Sub
                            CursorOFF(True)
                            MsgBox(QWE(135), MsgBoxStyle.Information)
                            TimerAutoRead.Start()
                        End If
                        '----------------------------------------------------------------------------
                    ElseIf e.KeyCode = 65 Then 'Accept all
                        'ACCEPTED ALLARME -----------------------------------------------------------
                        If MsgBox(QWE(632), MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                            ' Same frame as the reset, with 3 as the command byte.
                            DatiTX.Add(0)
                            DatiTX.Add(Cfg.IndSlave1)
                            DatiTX.Add(Cfg.IndSlave2)
                            DatiTX.Add(12)
                            DatiTX.Add(0)
                            DatiTX.Add(100)
                            DatiTX.Add(3)
                            DatiTX.Add(255)
                            If SendCommand(0, &H41) = False Then GoTo Exit_Sub
                            CursorOFF(True)
                            MsgBox(QWE(135), MsgBoxStyle.Information)
                            TimerAutoRead.Start()
                        End If
                        '----------------------------------------------------------------------------
                    End If
                ElseIf SubTabIndex = 2 Then ' Tab Contatori
                    'Resetta i contatori
                    If e.KeyCode = 82 Then ' R(eset)
                        ' Counter reset, sent as the same frame with command byte 1.
                        If MsgBox(QWE(630), MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                            CursorON(True)
                            DatiTX.Add(0)
                            DatiTX.Add(Cfg.IndSlave1)
                            DatiTX.Add(Cfg.IndSlave2)
                            DatiTX.Add(12)
                            DatiTX.Add(0)
                            DatiTX.Add(100)
                            DatiTX.Add(1)
                            DatiTX.Add(255)
                            If SendCommand(0, &H41) = False Then GoTo Exit_Sub
                            CursorOFF(True)
                            MsgBox(QWE(135), MsgBoxStyle.Information)
                            TimerAutoRead.Start()
                        End If
                    End If
                End If
                ' Leaves here so that the normal path never reaches the error handling below the
                ' label.
                Exit Sub
' Reached only through a failed SendCommand.
Exit_Sub:
                CursorOFF(True)
                ShowMsgBoxError(QWE(81))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Leaves edit mode. Modifica and the other command buttons become usable, the two buttons used
    ''' while editing (ButtonA and ButtonS) are disabled, and every existing numeric control in
    ''' MatPar is locked through myEnabled.
    ''' </summary>
    Private Sub DisableConf()
        Me.ButtonM.Enabled = True
        Me.ButtonA.Enabled = False
        Me.ButtonS.Enabled = False
        Me.ButtonL.Enabled = True
        Me.ButtonIall.Enabled = True
        Me.ButtonIsel.Enabled = True
        Me.ButtonOF.Enabled = True
        Me.ButtonSF.Enabled = True
        Me.BFstart.Enabled = True
        Me.BFstop.Enabled = True
        ' Covers indexes 1 to MaxB by 1 to MaxP, and skips entries that have no numeric control.
        For b As Integer = 1 To MaxB
            For p As Integer = 1 To MaxP
                If Cfg.MatPar(b, p).NUDT IsNot Nothing Then Cfg.MatPar(b, p).NUDT.myEnabled = False
            Next
        Next
        ' Processes pending window messages so the new button and control states are painted
        ' before the method returns.
        Application.DoEvents()
    End Sub
    'Con il tasto Modifica abilito tutto a cominciare dal caricamento avanzato
    Private Sub EnableConf()
        ' Mirror image of DisableConf: each button gets the opposite state, and every numeric
        ' control is unlocked through myEnabled.
        Me.ButtonM.Enabled = False
        Me.ButtonA.Enabled = True
        Me.ButtonS.Enabled = True
        Me.ButtonL.Enabled = False
        Me.ButtonIall.Enabled = False
        Me.ButtonIsel.Enabled = False
        Me.ButtonOF.Enabled = False
        Me.ButtonSF.Enabled = False
        Me.BFstart.Enabled = False
        Me.BFstop.Enabled = False
        For b As Integer = 1 To MaxB
            For p As Integer = 1 To MaxP
                If Cfg.MatPar(b, p).NUDT IsNot Nothing Then Cfg.MatPar(b, p).NUDT.myEnabled = True
            Next
        Next
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Enters edit mode.
    ''' </summary>
    Private Sub ButtonM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonM.Click
        EnableConf()
    End Sub
    ''' <summary>
    ''' Calls SendCfgTo with "FORM" and then leaves edit mode.
    ''' </summary>
    Private Sub ButtonA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA.Click
        SendCfgTo("FORM")
        DisableConf()
    End Sub
    ''' <summary>
    ''' Reads the configuration from the form with LoadCfgFrom("FORM") before leaving edit mode.
    ''' </summary>
    Private Sub ButtonS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonS.Click
        LoadCfgFrom("FORM")
        ' Without CONN_DIR, the configuration is also passed to SendCfgTo("DB") and the grid is
        ' refreshed.
        If Not CONN_DIR Then
            SendCfgTo("DB")
            RefreshDGV()
        End If
        DisableConf()
    End Sub

    ''' <summary>
    ''' Reads the firmware header from a device reply and stores a readable revision string in
    ''' Cfg.RevFW.
    ''' </summary>
    Private Sub ShowFWs(ByVal BufferRX() As Byte)
        ' A short reply is padded with zero bytes to 25, so the reads of bytes 0 to 5 below cannot
        ' go out of range. The padding applies only to this local reference.
        If BufferRX.Length < 25 Then ReDim Preserve BufferRX(24)
        'Byte Index: Description
        'Header
        '0-1: FW_ID Base 0xFFFF
        '2: FW_ver
        '3: FW_subver
        '4: FW_bild
        '5: FW_test
        Dim FWID As UInt16 = BufferRX(0) + BufferRX(1) * 256
        ' FWID is built low byte first: bytes 0x34 and 0x12 give 0x34 + 0x12 * 256 = 0x1234. A
        ' zero ID leaves Cfg.RevFW unchanged.
        If FWID > 0 Then
            Dim st As String
            Dim cp As Byte = BufferRX(2)
            ' The revision text comes from the sub-version byte (3) and the build byte (4) through
            ' FW_to_string.
            st = FW_to_string(BufferRX(3), BufferRX(4))
            ' A nonzero test byte adds a suffix. For example, a test byte of 2 appends " T2".
            If BufferRX(5) > 0 Then st &= " T" & BufferRX(5)
            Cfg.RevFW = st
        End If

    End Sub

#End Region


End Class
