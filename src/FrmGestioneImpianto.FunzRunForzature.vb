' Handles the form's run command, device restart, timed output forcing, configuration edit and
' save buttons, and the monitor toggle. Each device command builds a frame in DatiTX with
' LoadString, LoadNumeric and address bytes (0 when CONN_DIR is set, otherwise the slave
' addresses), then calls SendCommand; replies are read from DatiRX. While an exchange runs, the
' handlers disable their buttons, show the busy cursor and set NoClose, and they restore all three
' before returning. The forcing handler colours status labels Khaki and arms TimerForzatura, whose
' tick turns them back to White. The forcing checkboxes enable the inputs that the forcing handler
' later packs into its bitmask.
Imports System.Runtime.InteropServices
Imports System.IO.MemoryStream
Imports System.Drawing.Imaging

Partial Public Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form

#Region "DEF IMPOSTAZIONI GENERALI"

    ''' <summary>
    ''' Sends the run request and then reads the device state back to decide whether RUN is shown.
    ''' Every path after the buttons are disabled ends at EXIT_FINISH, directly or through EXIT_ERR,
    ''' so the buttons and NoClose are always restored.
    ''' </summary>
    Private Sub Button_Funz_RUN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Funz_RUN.Click

        ' When Label_RunOff is hidden, only the label and button states are switched and no frame
        ' is sent.
        If Not Label_RunOff.Visible Then
            Label_Funz.Text = "RUN"
            Button_Funz_RUN.Enabled = False
            Button_Funz_OFF.Enabled = True
            Exit Sub
        End If

        Label646.Focus()
        If MsgBox(QWE(297), MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, Nothing) <> MsgBoxResult.Yes Then Exit Sub

        Button_Funz_OFF.Enabled = False
        Button_Funz_RUN.Enabled = False
        CursorON(True, "")

        'with msg not already opened
        NoClose = True

        ' First frame: the serial loaded with length 7, an address byte, &H4, a second address
        ' byte, &HA and the numeric value 1 (length 2). It is sent as command &HB.
        LoadString(MATRICOLA_MASTER, 7)

        If CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(CfgGen.IndSlave1)

        DatiTX.Add(&H4)

        If CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(CfgGen.IndSlave2)

        DatiTX.Add(&HA)

        LoadNumeric(1, 2)

        If Not SendCommand(0, &HB, False, False) Then GoTo EXIT_ERR

        ' Second frame: the same header without the &H4 byte, sent as command &HA. Its reply is
        ' the byte array read from DatiRX(0).
        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(CfgGen.IndSlave1)
        If CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(CfgGen.IndSlave2)
        DatiTX.Add(&HA)

        If Not SendCommand(0, &HA, False, False) Then GoTo EXIT_ERR
        CursorOFF(True, False)

        Dim TA() As Byte

        TA = CType(DatiRX(0), Byte())
        ' A reply shorter than six bytes is zero-padded so the indexes below cannot fail. Missing
        ' status bytes then read as 0, so the device is treated as not running.
        If TA.Length < 6 Then ReDim Preserve TA(5)

        Dim x As Integer

        If DB_Exist Then
            ' With a database, reply bytes 0 and 2 must match the values shown in Label_I1 and
            ' Label_I2. Otherwise the message lists each mismatch and the run state is left
            ' untouched.
            If CStr(TA(0)) <> Label_I1.Text OrElse CStr(TA(2)) <> Label_I2.Text Then
                Dim ms As String = ""
                If CStr(TA(0)) <> Label_I1.Text Then ms = QWE(252) & " = " & CStr(TA(0)) & " !" & vbCrLf
                If CStr(TA(2)) <> Label_I2.Text Then ms &= QWE(253) & " = " & CStr(TA(2)) & " !"
                MsgBox(QWE(296) & vbCrLf & ms, vbCritical)
                GoTo EXIT_FINISH
            End If
        End If

        ' Status word, low byte first. For example, TA(4)=3 and TA(5)=1 give 3+256=259; bit 0 is
        ' set, so the run branch is taken.
        x = TA(4) + TA(5) * 256
        If (x And &H1) Then
            CfgGen.TipoFunzionamento = 1
            If DB_Exist Then
                ' The mode is written to row 0 and the table is refilled. If the database fails,
                ' ErrorDB reports it, but the label still switches to RUN.
                DS_Row_CfgGen(0).TipoFunzionamento = CfgGen.TipoFunzionamento
                Try
                    Form1.TabGestioneImpiantoTableAdapter.Update(DS_Row_CfgGen)
                    Form1.TabGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabGestioneImpianto)
                Catch
                    ErrorDB("")
                End Try
            End If
            Label_Funz.Text = "RUN"
            FlashControl(Label_Funz, "Lime", 0.5D)
        Else
            ' With bit 0 clear, the label only flashes red and TipoFunzionamento keeps its
            ' previous value.
            FlashControl(Label_Funz, "Red", 0.5D)
        End If

EXIT_FINISH:

        Button_Funz_OFF.Enabled = True
        Button_Funz_RUN.Enabled = True

        NoClose = False
        Exit Sub

EXIT_ERR:
        CursorOFF(True, False)
        ShowMsgBoxError(Nothing)

        GoTo EXIT_FINISH

    End Sub

    ''' <summary>
    ''' Index 0 paints the left indicator black, index 1 the right one, and index 2 leaves both
    ''' white. The forcing handler encodes the same index into bits &amp;H40/&amp;H80.
    ''' </summary>
    Private Sub DUD_Forz_V1_SelectedItemChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DUD_Forz_V1.SelectedItemChanged
        Select Case DUD_Forz_V1.SelectedIndex
            Case 0 '0 closed
                Lab_closed_sx1.BackColor = Color.Black
                Lab_closed_dx1.BackColor = Color.White
            Case 1 '1 closed
                Lab_closed_sx1.BackColor = Color.White
                Lab_closed_dx1.BackColor = Color.Black
            Case 2 'void
                Lab_closed_sx1.BackColor = Color.White
                Lab_closed_dx1.BackColor = Color.White
        End Select
    End Sub

    ''' <summary>
    ''' Same mapping for the second valve selector; the forcing handler encodes it into bits
    ''' &amp;H100/&amp;H200.
    ''' </summary>
    Private Sub DUD_Forz_V2_SelectedItemChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DUD_Forz_V2.SelectedItemChanged
        Select Case DUD_Forz_V2.SelectedIndex
            Case 0 '0 closed
                Lab_closed_sx2.BackColor = Color.Black
                Lab_closed_dx2.BackColor = Color.White
            Case 1 '1 closed
                Lab_closed_sx2.BackColor = Color.White
                Lab_closed_dx2.BackColor = Color.Black
            Case 2 'void
                Lab_closed_sx2.BackColor = Color.White
                Lab_closed_dx2.BackColor = Color.White
        End Select
    End Sub

    ''' <summary>
    ''' Does nothing without a master serial. The frame has the same layout as the forcing frame and
    ''' uses the same command &amp;HC, but carries &amp;HFF where forcing sends 0, and every mask,
    ''' timeout and value byte is zero.
    ''' </summary>
    Private Sub B_Restart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Restart.Click

        If MATRICOLA_MASTER = "" Then Exit Sub

        If MsgBox(QWE(391), MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, Nothing) <> MsgBoxResult.Yes Then Exit Sub

        'with msg not already opened
        NoClose = True

        B_Restart.Enabled = False
        CursorON(True, "")

        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(Ind_L1)
        DatiTX.Add(&H4)
        DatiTX.Add(&HFF)
        DatiTX.Add(0)
        DatiTX.Add(0)
        DatiTX.Add(0)
        DatiTX.Add(0)
        If CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(Ind_L2)
        DatiTX.Add(0)
        DatiTX.Add(0)
        DatiTX.Add(0)

        If SendCommand(0, &HC, False, False) Then
            CursorOFF(True, False)
            FlashBorder(B_Restart, "Lime", 5, 0.5D)
        Else
            CursorOFF(True, False)
            ShowMsgBoxError(Nothing)
        End If

        B_Restart.Enabled = True

        NoClose = False

    End Sub

    ''' <summary>
    ''' Shared by BF_ON and BF_OFF, which are told apart by sender name. For OFF, sec stays 0, so
    ''' the forced labels turn White and the timer is stopped.
    ''' </summary>
    Private Sub BF_Forzature_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BF_ON.Click, BF_OFF.Click

        ' At least one output must be selected before anything is sent.
        If Not CB_F1.Checked AndAlso _
           Not CB_F2.Checked AndAlso _
           Not CB_F3.Checked AndAlso _
           Not CB_F4.Checked AndAlso _
           Not CB_F5.Checked AndAlso _
           Not CB_F6.Checked AndAlso _
           Not CB_F7.Checked Then MsgBox(QWE(344), MsgBoxStyle.Critical) : Exit Sub

        Label62.Focus()

        Dim ris As Integer, sec As Long = 0
        Dim v0_10 As Byte, v4_20 As Byte, V_PM As Byte

        If sender.name = "BF_ON" Then
            ' The timeout is the picker's time of day in seconds, e.g. 01:30:15 gives
            ' 3600+1800+15=5415. A zero timeout needs confirmation and becomes &HFFFF. Values
            ' above 36000 (10 hours) are clamped and the picker is reset to show the clamp.
            sec = DTP_Timeout.Value.Hour * 3600 + DTP_Timeout.Value.Minute * 60 + DTP_Timeout.Value.Second
            If sec = 0 Then
                If MsgBox(QWE(538), MsgBoxStyle.OkCancel + MsgBoxStyle.Exclamation, Nothing) <> MsgBoxResult.Ok Then Exit Sub
                sec = &HFFFF 'oltre le 10 ore
            Else
                If sec > 36000 Then sec = 36000 : DTP_Timeout.Text = "10:00:00"
            End If
        End If

        BF_ON.Enabled = False
        BF_OFF.Enabled = False

        CursorON(True, QWE(276))

        'with msg not already opened
        NoClose = True

        'cmd impostazione timeout
        'carremo solo le forzature, e inviamo il comando come il master
        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(Ind_L1)
        DatiTX.Add(&H4)
        DatiTX.Add(0)

        ' Two bits per output: P1 uses bits 0/1, P2 bits 2/3, PM bits 4/5, V1 bits 6/7 and V2 bits
        ' 8/9. Index 0 sets the lower bit, index 1 the upper bit, and index 2 sets both. PM sets
        ' both whenever its list does not hold exactly two items. Example: F1 at index 1 and F4 at
        ' index 2 give &H2 Or &H40 Or &H80 Or &H400 = &H4C2.
        ris = 0
        If CB_F1.Checked Then
            If DUD_Forz_P1.SelectedIndex = 0 Then ris = ris Or (&H1)
            If DUD_Forz_P1.SelectedIndex = 1 Then ris = ris Or (&H2)
        End If
        If CB_F2.Checked Then
            If DUD_Forz_P2.SelectedIndex = 0 Then ris = ris Or (&H4)
            If DUD_Forz_P2.SelectedIndex = 1 Then ris = ris Or (&H8)
        End If
        If CB_F3.Checked Then
            If DUD_Forz_PM.Items.Count = 2 Then
                If DUD_Forz_PM.SelectedIndex = 0 Then ris = ris Or (&H10)
                If DUD_Forz_PM.SelectedIndex = 1 Then ris = ris Or (&H20)
            Else
                ris = ris Or (&H10)
                ris = ris Or (&H20)
            End If
        End If
        If CB_F4.Checked Then
            If DUD_Forz_V1.SelectedIndex = 0 Then ris = ris Or (&H40)
            If DUD_Forz_V1.SelectedIndex = 1 Then ris = ris Or (&H80)
            If DUD_Forz_V1.SelectedIndex = 2 Then
                ris = ris Or (&H40)
                ris = ris Or (&H80)
            End If
        End If
        If CB_F5.Checked Then
            If DUD_Forz_V2.SelectedIndex = 0 Then ris = ris Or (&H100)
            If DUD_Forz_V2.SelectedIndex = 1 Then ris = ris Or (&H200)
            If DUD_Forz_V2.SelectedIndex = 2 Then
                ris = ris Or (&H100)
                ris = ris Or (&H200)
            End If
        End If
        ris = ris Or (&H400)
        LoadNumeric(ris, 2)
        LoadNumeric(sec, 2)
        If CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(Ind_L2)

        ' An analog output whose checkbox is clear is sent as &H7F; a checked one sends its
        ' numeric value as a byte.
        v0_10 = &H7F
        If CB_F6.Checked Then v0_10 = CType(NUD_Forz_0_10V.Value, Byte)
        DatiTX.Add(v0_10)

        v4_20 = &H7F
        If CB_F7.Checked Then v4_20 = CType(NUD_Forz_4_20mA.Value, Byte)
        DatiTX.Add(v4_20)

        V_PM = 0
        ' A PM value is sent only when both PM bits are set. It is the number before the first
        ' space of the selected text, e.g. "25 …" gives 25; otherwise 0 is sent.
        If (ris And &H10) <> 0 AndAlso (ris And &H20) <> 0 Then
            V_PM = CType(DUD_Forz_PM.Text.Substring(0, DUD_Forz_PM.Text.IndexOf(" ")), Byte)
        End If

        DatiTX.Add(V_PM)

        If SendCommand(0, &HC, False, False) Then
            ' On success, each checked output's label turns Khaki for ON and White for OFF. An ON
            ' with an unlimited timeout has sec=&HFFFF, so it also turns Khaki.
            If CB_F1.Checked Then If sec > 0 Then Label_Stato_P1.BackColor = Color.Khaki Else Label_Stato_P1.BackColor = Color.White
            If CB_F2.Checked Then If sec > 0 Then Label_Stato_P2.BackColor = Color.Khaki Else Label_Stato_P2.BackColor = Color.White
            If CB_F3.Checked Then If sec > 0 Then Label_Stato_PM.BackColor = Color.Khaki Else Label_Stato_PM.BackColor = Color.White
            If CB_F4.Checked Then If sec > 0 Then Label_Stato_V1.BackColor = Color.Khaki Else Label_Stato_V1.BackColor = Color.White
            If CB_F5.Checked Then If sec > 0 Then Label_Stato_V2.BackColor = Color.Khaki Else Label_Stato_V2.BackColor = Color.White
            If CB_F6.Checked Then If sec > 0 Then Label_Stato_0_10V.BackColor = Color.Khaki Else Label_Stato_0_10V.BackColor = Color.White
            If CB_F7.Checked Then If sec > 0 Then Label_Stato_4_20mA.BackColor = Color.Khaki Else Label_Stato_4_20mA.BackColor = Color.White
            ' The timer runs only for a finite ON timeout, in milliseconds (5415 s gives 5415000).
            ' For unlimited forcing the Khaki labels stay until OFF or ClearStato.
            If sec > 0 AndAlso sec <> &HFFFF Then TimerForzatura.Interval = sec * 1000 : TimerForzatura.Enabled = True Else TimerForzatura.Enabled = False
            CursorOFF(True, True)
        Else
            CursorOFF(True, True)
            ShowMsgBoxError(QWE(86))
        End If

        BF_ON.Enabled = True
        BF_OFF.Enabled = True

        NoClose = False

    End Sub

    ''' <summary>
    ''' One-shot: the timer disables itself and clears only the Khaki highlights, leaving labels of
    ''' other colours as they are. Nothing is sent to the device.
    ''' </summary>
    Private Sub TimerForzatura_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerForzatura.Tick

        TimerForzatura.Enabled = False

        If Label_Stato_P1.BackColor = Color.Khaki Then Label_Stato_P1.BackColor = Color.White
        If Label_Stato_P2.BackColor = Color.Khaki Then Label_Stato_P2.BackColor = Color.White
        If Label_Stato_PM.BackColor = Color.Khaki Then Label_Stato_PM.BackColor = Color.White
        If Label_Stato_V1.BackColor = Color.Khaki Then Label_Stato_V1.BackColor = Color.White
        If Label_Stato_V2.BackColor = Color.Khaki Then Label_Stato_V2.BackColor = Color.White
        If Label_Stato_0_10V.BackColor = Color.Khaki Then Label_Stato_0_10V.BackColor = Color.White
        If Label_Stato_4_20mA.BackColor = Color.Khaki Then Label_Stato_4_20mA.BackColor = Color.White

    End Sub

#End Region

#Region "DEF IMPOSTAZIONI FORZATURE"

    ''' <summary>
    ''' Each checkbox enables only its own forcing input, so unchecked outputs cannot be edited
    ''' before the forcing handler reads them.
    ''' </summary>
    Private Sub CB_F1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_F1.CheckedChanged
        DUD_Forz_P1.Enabled = sender.checked
    End Sub

    Private Sub CB_F2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_F2.CheckedChanged
        DUD_Forz_P2.Enabled = sender.checked
    End Sub

    Private Sub CB_F3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_F3.CheckedChanged
        DUD_Forz_PM.Enabled = sender.checked
    End Sub

    ''' <summary>
    ''' The valve checkboxes also show the open/closed indicator panel and left-align the selector
    ''' text while checked.
    ''' </summary>
    Private Sub CB_F4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_F4.CheckedChanged
        DUD_Forz_V1.Enabled = sender.checked
        Panel_Forz_OC1.Visible = sender.checked
        If sender.checked Then DUD_Forz_V1.TextAlign = HorizontalAlignment.Left Else DUD_Forz_V1.TextAlign = HorizontalAlignment.Center
    End Sub

    Private Sub CB_F5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_F5.CheckedChanged
        DUD_Forz_V2.Enabled = sender.checked
        Panel_Forz_OC2.Visible = sender.checked
        If sender.checked Then DUD_Forz_V2.TextAlign = HorizontalAlignment.Left Else DUD_Forz_V2.TextAlign = HorizontalAlignment.Center
    End Sub

    Private Sub CB_F6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_F6.CheckedChanged
        NUD_Forz_0_10V.Enabled = sender.checked
        Label77.Enabled = sender.checked
    End Sub

    Private Sub CB_F7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_F7.CheckedChanged
        NUD_Forz_4_20mA.Enabled = sender.checked
        Label80.Enabled = sender.checked
    End Sub

#End Region

#Region "DEF CONFIGURAZIONI"

    ''' <summary>
    ''' Both edit buttons, one per tab, unlock the configuration controls.
    ''' </summary>
    Private Sub ButtonM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonM.Click, ButtonM_A.Click
        EnableConf(True)
    End Sub

    ''' <summary>
    ''' Cancel locks the controls and calls SendCfgGenTo with "FORM" and 0, then moves focus to
    ''' Label15.
    ''' </summary>
    Private Sub ButtonA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA.Click, ButtonA_A.Click
        EnableConf(False)
        SendCfgGenTo("FORM", 0, True)
        Label15.Focus()
    End Sub

    ''' <summary>
    ''' The tab whose button was pressed is validated first. If the other tab's check then fails,
    ''' that tab is selected (1 for alarms, 0 for general) and nothing is saved.
    ''' </summary>
    Private Sub ButtonS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonS.Click, ButtonS_A.Click
        Select Case sender.name
            Case "ButtonS"
                If Not CheckCfgGen() Then Exit Sub
                If Not CheckCfgAlm() Then TabControl1.SelectedIndex = 1 : Exit Sub
            Case "ButtonS_A"
                If Not CheckCfgAlm() Then Exit Sub
                If Not CheckCfgGen() Then TabControl1.SelectedIndex = 0 : Exit Sub
        End Select
        'lo stato potrebbe non corrispondere alla nuova configurazione 
        ClearStato()
        EnableConf(False)
        LoadCfgGenFrom("FORM", 0)
        If DB_Exist Then SendCfgGenTo("DB", 0, True)
        If Not CONN_DIR AndAlso Not offline Then RefreshData(Ind_L1, Ind_L2, True)
        ' In offline mode, a save marks the offline data as not exported.
        If offline Then ModOfflineExported = False
    End Sub

    ''' <summary>
    ''' Blanks every status readout and resets the forcing highlights to White, which also discards
    ''' any Khaki left by an unlimited forcing.
    ''' </summary>
    Private Sub ClearStato()
        Label_TE.Text = ""
        Label_DO.Text = ""
        L_V_I1.Text = ""
        L_V_I2.Text = ""
        L_V_I3.Text = ""
        L_V_I4.Text = ""
        L_V_I5.Text = ""
        L_V_I6.Text = ""
        Label_Stato_P1.Text = "" : Label_Stato_P1.BackColor = Color.White
        Label_Stato_P2.Text = "" : Label_Stato_P2.BackColor = Color.White
        Label_Stato_PM.Text = "" : Label_Stato_PM.BackColor = Color.White
        Label_Stato_V1.Text = "" : Label_Stato_V1.BackColor = Color.White
        Label_Stato_V2.Text = "" : Label_Stato_V2.BackColor = Color.White
        Label_Stato_0_10V.Text = "" : Label_Stato_0_10V.BackColor = Color.White
        Label_Stato_4_20mA.Text = "" : Label_Stato_4_20mA.BackColor = Color.White
        Label_Cont_P1.Text = ""
        Label_Cont_P2.Text = ""
        Label_Cont_PM.Text = ""
        Label_Cont_V1.Text = ""
        Label_Cont_V2.Text = ""
        Label_SP_V1.Text = ""
        Label_SP_V2.Text = ""
        Label_SP_010V.Text = ""
        Label_SP_420mA.Text = ""
        Label_TA_V1.Text = ""
        Label_TA_V2.Text = ""
        Label_TA_010V.Text = ""
        Label_TA_420mA.Text = ""
        TA.ResetText()
        Label_P1.Text = ""
        Label_P2.Text = ""
        Label_P3.Text = ""
    End Sub

#End Region

#Region "DEF MONITOR"

    ''' <summary>
    ''' ActiveMonitor is flipped first. Starting runs TimerMonitor every 100 ms and disables every
    ''' control that sends commands or edits settings. Stopping restores those controls only if the
    ''' timer is still running.
    ''' </summary>
    Private Sub Button_Monitor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Monitor.Click

        ActiveMonitor = Not ActiveMonitor

        If ActiveMonitor Then

            'start monitor
            CursorON(True, QWE(29))

            LabelM.Visible = True

            TimerMonitor.Interval = 100
            TimerMonitor.Enabled = True

            ButtonM.Enabled = False
            ButtonL.Enabled = False
            ButtonI.Enabled = False

            BF_ON.Enabled = False
            BF_OFF.Enabled = False

            GB_Rec.Enabled = False

            Button_Funz_OFF.Enabled = False
            Button_Funz_RUN.Enabled = False
            P_ChangeSlave.Enabled = False

        ElseIf TimerMonitor.Enabled Then

            TimerMonitor.Enabled = False

            CursorOFF(True, True)

            LabelM.Visible = False

            ButtonM.Enabled = True
            ButtonL.Enabled = True
            ButtonI.Enabled = True

            BF_ON.Enabled = True
            BF_OFF.Enabled = True

            GB_Rec.Enabled = True

            Button_Funz_OFF.Enabled = True
            Button_Funz_RUN.Enabled = True
            P_ChangeSlave.Enabled = True

        Else

            Button_Monitor.Enabled = False

        End If

    End Sub

#End Region

End Class
