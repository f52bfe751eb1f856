' Handles two tabs of FrmCaldaiaL1: a forcing panel that packs the checked outputs, their chosen
' states, a duration and a byte from NUD_010V into command 12, and a firmware tab that picks an
' .MHX file, checks the name embedded in it and sends it to the selected slaves. Both paths build
' DatiTX from MATRICOLA_MASTER and address bytes, using Ind_L1 and Ind_L2 or zeros when CONN_DIR
' is set, then call SendCommand. The firmware tab keeps the chosen file's full path in
' LabelMHX.AccessibleDescription and its formatted form in LabelMHX.Text, and a change of that
' text decides whether ButtonInviaFW is enabled. After a successful transfer, follow-up work goes
' to Timer3, Timer4, Timer5 or TimerCD.
Partial Public Class FrmCaldaiaL1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by start and end: BF_end leaves T at 0, which the device receives as the end of
    ''' forcing, while BF_start sends the picker's duration in seconds.
    ''' </summary>
    Private Sub BF_Forzature_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BF_start.Click, BF_end.Click
        Dim T As Long = 0
        Dim Forz As Integer
        Dim V As Byte

        ' At least one of the six outputs must be checked, or nothing is sent.
        If Not CB_F1.Checked And Not CB_F2.Checked And Not CB_F3.Checked And Not CB_F4.Checked And Not CB_F5.Checked And Not CB_F6.Checked Then
            MsgBox(QWE(344), MsgBoxStyle.Critical)
            Exit Sub
        End If

        Label204.Focus()

        If sender.name = "BF_start" Then
            ' The picker's time of day is read as a duration, so 01:30:00 gives 1*3600 + 30*60 + 0
            ' = 5400 seconds.
            T = DTP_T.Value.Hour * 3600 + DTP_T.Value.Minute * 60 + DTP_T.Value.Second
            If T = 0 Then
                ' A zero duration on start needs confirmation and then becomes 65535, the value
                ' the code later treats as "no expiry" and never times out.
                If MsgBox(QWE(538), MsgBoxStyle.OkCancel + MsgBoxStyle.Critical + MsgBoxStyle.Question) <> MsgBoxResult.Ok Then Exit Sub
                T = 65535
            ElseIf T > 36000 Then
                ' Durations are clamped to 10 hours (36000 s), and the picker is reset so it shows
                ' the value that is actually sent.
                T = 36000
                DTP_T.Text = "10:00:00"
            End If
        End If

        ' NoClose and the disabled buttons keep the form open and stop a second command from
        ' starting while this one is in flight.
        NoClose = True
        BF_start.Enabled = False
        BF_end.Enabled = False
        CursorON(True, QWE(276))

        ' The frame order is serial string, first address byte, 3, 0, forcing mask, duration,
        ' second address byte, then the NUD_010V byte.
        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then
            DatiTX.Add(0)
        Else
            DatiTX.Add(Ind_L1)
        End If
        DatiTX.Add(3)
        DatiTX.Add(0)

        ' Each of outputs 1–5 has a pair of bits, where the low bit is selector index 0 and the
        ' high bit is index 1. For example, CB_F1 on index 1 plus CB_F4 on index 0 gives 2 + 64 +
        ' 1024 = 1090. An unchecked output leaves both of its bits at 0.
        Forz = 0
        If CB_F1.Checked Then
            If DUD_Bruc.SelectedIndex = 0 Then
                Forz = Forz Or 1
            ElseIf DUD_Bruc.SelectedIndex = 1 Then
                Forz = Forz Or 2
            End If
        End If
        If CB_F2.Checked Then
            If DUD_OutT6T7.SelectedIndex = 0 Then
                Forz = Forz Or 4
            ElseIf DUD_OutT6T7.SelectedIndex = 1 Then
                Forz = Forz Or 8
            End If
        End If
        If CB_F3.Checked Then
            If DUD_OutT6T8.SelectedIndex = 0 Then
                Forz = Forz Or 16
            ElseIf DUD_OutT6T8.SelectedIndex = 1 Then
                Forz = Forz Or 32
            End If
        End If
        If CB_F4.Checked Then
            If DUD_R1.SelectedIndex = 0 Then
                Forz = Forz Or 64
            ElseIf DUD_R1.SelectedIndex = 1 Then
                Forz = Forz Or 128
            End If
        End If
        If CB_F5.Checked Then
            If DUD_R2.SelectedIndex = 0 Then
                Forz = Forz Or 256
            ElseIf DUD_R2.SelectedIndex = 1 Then
                Forz = Forz Or 512
            End If
        End If
        ' Bit 1024 is set on every frame, whichever outputs are checked.
        Forz = Forz Or 1024
        LoadNumeric(Forz, 2)
        LoadNumeric(T, 2)

        If CONN_DIR Then
            DatiTX.Add(0)
        Else
            DatiTX.Add(Ind_L2)
        End If
        ' When CB_F6 is unchecked, 127 is sent in place of the NUD_010V value.
        V = 127
        If CB_F6.Checked Then
            V = Convert.ToByte(NUD_010V.Value)
        End If
        DatiTX.Add(V)

        ' On success, each checked output's label turns Khaki while forcing is active (T > 0,
        ' including 65535) and back to White after an end command (T = 0).
        If SendCommand(0, 12, False, False) Then
            If CB_F1.Checked Then
                If T > 0 Then
                    Label_Bruc.BackColor = Color.Khaki
                Else
                    Label_Bruc.BackColor = Color.White
                End If
            End If
            If CB_F2.Checked Then
                If T > 0 Then
                    Label_OutT6T7.BackColor = Color.Khaki
                Else
                    Label_OutT6T7.BackColor = Color.White
                End If
            End If
            If CB_F3.Checked Then
                If T > 0 Then
                    Label_OutT6T8.BackColor = Color.Khaki
                Else
                    Label_OutT6T8.BackColor = Color.White
                End If
            End If
            If CB_F4.Checked Then
                If T > 0 Then
                    Label_R1.BackColor = Color.Khaki
                Else
                    Label_R1.BackColor = Color.White
                End If
            End If
            If CB_F5.Checked Then
                If T > 0 Then
                    Label_R2.BackColor = Color.Khaki
                Else
                    Label_R2.BackColor = Color.White
                End If
            End If
            If CB_F6.Checked Then
                If T > 0 Then
                    Label_010V.BackColor = Color.Khaki
                Else
                    Label_010V.BackColor = Color.White
                End If
            End If
            ' Only a finite duration arms the one-shot timer. For example, 5400 s gives an
            ' Interval of 5,400,000 ms, and the maximum of 36000 s still fits the Integer
            ' interval. For 65535 or an end command, the timer is stopped, so Khaki labels stay
            ' until the user ends forcing.
            If T > 0 AndAlso T <> 65535 Then
                TimerForzatura.Interval = T * 1000
                TimerForzatura.Enabled = True
            Else
                TimerForzatura.Enabled = False
            End If
            CursorOFF(True, True)
        Else
            CursorOFF(True, True)
            ShowMsgBoxError(QWE(86))
        End If

        ' The buttons and NoClose are restored on both success and failure.
        BF_start.Enabled = True
        BF_end.Enabled = True
        NoClose = False
    End Sub

    ''' <summary>
    ''' Fires once when the forced duration has elapsed. Only labels still Khaki are reset, so
    ''' labels already cleared by an end command are left as they are.
    ''' </summary>
    Private Sub TimerForzatura_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerForzatura.Tick
        TimerForzatura.Enabled = False

        If Label_Bruc.BackColor = Color.Khaki Then Label_Bruc.BackColor = Color.White
        If Label_OutT6T7.BackColor = Color.Khaki Then Label_OutT6T7.BackColor = Color.White
        If Label_OutT6T8.BackColor = Color.Khaki Then Label_OutT6T8.BackColor = Color.White
        If Label_R1.BackColor = Color.Khaki Then Label_R1.BackColor = Color.White
        If Label_R2.BackColor = Color.Khaki Then Label_R2.BackColor = Color.White
        If Label_010V.BackColor = Color.Khaki Then Label_010V.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Each output's state selector is usable only while its checkbox is checked. The sender is
    ''' read late-bound.
    ''' </summary>
    Private Sub CB_F1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_F1.CheckedChanged
        DUD_Bruc.Enabled = sender.checked
    End Sub

    Private Sub CB_F2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_F2.CheckedChanged
        DUD_OutT6T7.Enabled = sender.checked
    End Sub

    Private Sub CB_F3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_F3.CheckedChanged
        DUD_OutT6T8.Enabled = sender.checked
    End Sub

    Private Sub CB_F4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_F4.CheckedChanged
        DUD_R1.Enabled = sender.checked
    End Sub

    Private Sub CB_F5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_F5.CheckedChanged
        DUD_R2.Enabled = sender.checked
    End Sub

    Private Sub CB_F6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_F6.CheckedChanged
        NUD_010V.Enabled = sender.checked
    End Sub

    ''' <summary>
    ''' Hidden Ctrl+Alt shortcuts. On tab TP4, R, P and A send codes 1, 2 and 3 with command 45
    ''' after a Yes confirmation. On TP2, Ctrl+Alt+W opens the password dialog only in direct
    ''' connection. Any other key exits without sending.
    ''' </summary>
    Private Sub TabControl1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TabControl1.KeyDown
        Dim ToSend As Byte = 0

        If TabControl1.SelectedTab.Name = "TP4" Then
            If e.Control AndAlso e.Alt AndAlso e.KeyCode = Keys.R Then
                If MsgBox(QWE(277), MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
                ToSend = 1
            ElseIf e.Control AndAlso e.Alt AndAlso e.KeyCode = Keys.P Then
                If MsgBox(QWE(359), MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
                ToSend = 2
            ElseIf e.Control AndAlso e.Alt AndAlso e.KeyCode = Keys.A Then
                If MsgBox(QWE(360), MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
                ToSend = 3
            Else
                Exit Sub
            End If
            CursorON(True, "")
            TabControl1.Enabled = False

            ' Unlike command 12, both address bytes come together here, and both are 0 in direct
            ' connection.
            LoadString(MATRICOLA_MASTER, 7)
            If CONN_DIR Then
                DatiTX.Add(0)
                DatiTX.Add(0)
            Else
                DatiTX.Add(Ind_L1)
                DatiTX.Add(Ind_L2)
            End If
            DatiTX.Add(ToSend)

            If SendCommand(0, 45, False, False) Then
                CursorOFF(True, False)
                MsgBox(QWE(135))
            Else
                CursorOFF(True, False)
                ShowMsgBoxError(QWE(81))
            End If
            TabControl1.Enabled = True
            TabControl1.Focus()
        ElseIf TabControl1.SelectedTab.Name = "TP2" Then
            If e.Control AndAlso e.Alt AndAlso e.KeyCode = Keys.W Then
                If CONN_DIR Then
                    FrmInsertPassword.ShowDialog()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Entering the firmware tab resets the file and list state, so the send button stays disabled
    ''' until a file is chosen again.
    ''' </summary>
    Private Sub TP6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TP6.Enter
        Dim I As Integer

        ListView1.Items.Clear()
        ButtonInviaFW.Enabled = False

        ComboBox1.Items.Clear()
        ComboBox1.Items.Add(QWE(4))
        ComboBox1.SelectedIndex = 0
        ' The second firmware family is offered only over the network, and only if at least one
        ' TabSlave row has Tipo 4. Exit For adds that entry once.
        If Not CONN_DIR Then
            For I = 1 To DatabaseDataSet.TabSlave.Rows.Count
                If DatabaseDataSet.TabSlave.Item(I - 1).Tipo = 4 Then
                    ComboBox1.Items.Add(QWE(57))
                    Exit For
                End If
            Next
        End If

        Form1.mnuLanguage.Enabled = False
        P_ChangeSlave.Visible = False
    End Sub

    ''' <summary>
    ''' Fills ListView1 with the IndSlave2 values of the TabSlave rows for the selected family (Tipo
    ''' 3 for the first entry, Tipo 4 for the second). It then looks up a firmware file for that
    ''' family's revision and stores the path found.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim I As Integer

        LabelMHX.Text = vbNullString
        ListView1.Items.Clear()

        Select Case ComboBox1.Text
            Case QWE(4)
                For I = 1 To DatabaseDataSet.TabSlave.Rows.Count
                    If DatabaseDataSet.TabSlave.Item(I - 1).Tipo = 3 Then
                        ListView1.Items.Add(DatabaseDataSet.TabSlave.Item(I - 1).IndSlave2)
                    End If
                Next
                LabelMHX.AccessibleDescription = FileFWFound(REVFW_598)
            Case QWE(57)
                For I = 1 To DatabaseDataSet.TabSlave.Rows.Count
                    If DatabaseDataSet.TabSlave.Item(I - 1).Tipo = 4 Then
                        ListView1.Items.Add(DatabaseDataSet.TabSlave.Item(I - 1).IndSlave2)
                    End If
                Next
                LabelMHX.AccessibleDescription = FileFWFound(REVFW_600)
        End Select
        ' When FileFWFound returns an empty path, LabelMHX.Text stays cleared, so
        ' LabelMHX_TextChanged keeps the send button disabled.
        If LabelMHX.AccessibleDescription <> "" Then
            LabelMHX.Text = FormatFW(LabelMHX.AccessibleDescription)
        End If

        ' The list is sized to its rows, 17 px each plus 4, so three slaves give 4 + 51 = 55 px.
        ' The select-all and deselect-all buttons appear only when there is more than one row, and
        ' the group box is stretched to end 10 px below them.
        ListView1.Height = 4 + (ListView1.Items.Count * 17)
        ButtonSelectFWC.Visible = (ListView1.Items.Count > 1)
        ButtonSelectFWC.Top = ListView1.Top + ListView1.Height + 10
        ButtonDeselectFWC.Visible = (ListView1.Items.Count > 1)
        ButtonDeselectFWC.Top = ButtonSelectFWC.Top + ButtonSelectFWC.Height + 2
        GroupBoxFW.Height = ButtonDeselectFWC.Top + ButtonDeselectFWC.Height + 10
    End Sub

    Private Sub LabelMHX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMHX.TextChanged
        ' Sending needs a file, plus either a checked slave or a direct connection, where no slave
        ' list is used.
        If LabelMHX.Text = vbNullString Then
            ButtonInviaFW.Enabled = False
        Else
            If (ListView1.CheckedIndices.Count > 0) OrElse CONN_DIR Then
                ButtonInviaFW.Enabled = True
            End If
        End If
    End Sub

    Private Sub ButtonSelectFW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSelectFW.Click
        Dim DirFw As Integer
        Dim FileName As String
        Dim RealName As String

        ' The last folder used is kept as the first line of a .dfw file named after the
        ' application title under DirAllUsers. Without that file, the dialog opens in Documents.
        DirFw = FreeFile()
        If IO.File.Exists(DirAllUsers & "\" & My.Application.Info.Title & ".dfw") Then
            FileOpen(DirFw, DirAllUsers & "\" & My.Application.Info.Title & ".dfw", OpenMode.Input)
            OpenFileDialog1.InitialDirectory = LineInput(DirFw)
            FileClose(DirFw)
        Else
            OpenFileDialog1.InitialDirectory = MySpecialFolders.GetSpecialFolder(MySpecialFolders.Folder.Documents, True)
        End If

        OpenFileDialog1.Filter = "Firmware files (*.MHX)|*.MHX"
        OpenFileDialog1.Title = sender.text
        OpenFileDialog1.FileName = vbNullString
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The label is cleared before validation, so a rejected file leaves no file selected and
        ' the send button disabled.
        LabelMHX.Text = vbNullString

        FileName = OpenFileDialog1.SafeFileName.Substring(0, OpenFileDialog1.SafeFileName.LastIndexOf("."))
        RealName = GetRealName(OpenFileDialog1.FileName)
        ' GetRealName gives the name the file itself carries. Direct connection and the first
        ' family accept only "FW0598AB", and the second family requires "FW0600AB". A matching
        ' second-family file reaches OK by falling out of the Select.
        If CONN_DIR Then
            If RealName.Contains("FW0598AB") Then
                GoTo OK
            Else
                GoTo Bad
            End If
        End If
        Select Case ComboBox1.Text
            Case QWE(4)
                If RealName.Contains("FW0598AB") Then
                    GoTo OK
                Else
                    GoTo Bad
                End If
            Case QWE(57)
                If Not RealName.Contains("FW0600AB") Then GoTo Bad
        End Select

OK:
        ' Only an accepted file updates the remembered folder, the stored path and the displayed
        ' name, and the displayed name in turn enables sending.
        DirFw = FreeFile()
        FileOpen(DirFw, DirAllUsers & "\" & My.Application.Info.Title & ".dfw", OpenMode.Output)
        Print(DirFw, IO.Path.GetDirectoryName(OpenFileDialog1.FileName))
        FileClose(DirFw)

        LabelMHX.AccessibleDescription = OpenFileDialog1.FileName
        LabelMHX.Text = FormatFW(LabelMHX.AccessibleDescription)
        Exit Sub

Bad:
        MsgBox(QWE(137), MsgBoxStyle.Critical)
    End Sub

    Private Sub ButtonSelectFWC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSelectFWC.Click
        For Each i As Object In ListView1.Items
            i.checked = True
        Next
    End Sub

    Private Sub ButtonDeselectFWC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeselectFWC.Click
        For Each i As Object In ListView1.Items
            i.checked = False
        Next
    End Sub

    ''' <summary>
    ''' In direct connection, this handler hands off to InviaFW_CD. Otherwise, it builds the slave
    ''' bitmask and ListSlave, confirms, validates the file and sends it.
    ''' </summary>
    Private Sub ButtonInviaFW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonInviaFW.Click
        Dim FileName As String
        Dim FWinside(2) As Byte
        Dim IsBoiler As Boolean
        Dim Index As Byte
        Dim Bit As Byte
        Dim Shift As Byte

        Label203.Focus()

        STOP_FW = False
        If CONN_DIR Then
            InviaFW_CD()
            Exit Sub
        End If

        If ComboBox1.SelectedIndex = 0 Then
            ' For the first family, row 0 is handled apart, so this loop starts at row 1. Each
            ' checked slave adds the pair (Ind_L1, Index) to ListSlave and sets bit (Index-1) of
            ' the two-byte mask. For example, Index 3 sets bit 2 of byte 0, and Index 11 gives
            ' Shift 1 and Bit 2, so FWinside(1) Or 4.
            For Slave As Byte = 1 To ListView1.Items.Count - 1
                If ListView1.Items(Slave).Checked Then
                    Index = Val(ListView1.Items.Item(Slave).Text)
                    ListSlave.Add(Ind_L1)
                    ListSlave.Add(Index)
                    Shift = (Index - 1) \ 8
                    Bit = (Index - 1) Mod 8
                    FWinside(Shift) = FWinside(Shift) Or 2 ^ Bit
                End If
            Next
            ' Row 0 of the first family is flagged by bit &H80 of byte 1 and listed with slave
            ' address 0.
            If ListView1.Items(0).Checked Then
                FWinside(1) = FWinside(1) Or &H80
                ListSlave.Add(Ind_L1)
                ListSlave.Add(0)
            End If
        Else
            For Slave As Byte = 0 To ListView1.Items.Count - 1
                If ListView1.Items(Slave).Checked Then
                    Index = Val(ListView1.Items.Item(Slave).Text)
                    ListSlave.Add(Ind_L1)
                    ListSlave.Add(Index)
                    Shift = (Index - 1) \ 8
                    Bit = (Index - 1) Mod 8
                    FWinside(Shift) = FWinside(Shift) Or 2 ^ Bit
                End If
            Next
        End If
        ' The third mask byte carries the Ind_L1 address.
        FWinside(2) = Ind_L1

        Dim I As Integer
        ' I = 1 means row 0 of the first family is the only target, because byte 0 is empty and
        ' byte 1 holds only the &H80 flag.
        If FWinside(0) = 0 AndAlso FWinside(1) = &H80 Then
            I = 1
        Else
            I = 0
        End If
        ' With DCD, selecting row 0 when the master's TipoMaster is 2 shows a warning and then
        ' continues without asking. The Try keeps IsBoiler False if no master row can be read.
        ' Otherwise, and without DCD whenever other slaves are targeted, the user must confirm.
        ' Cancelling empties ListSlave, so the pairs added above are not kept.
        If DCD Then
            IsBoiler = False
            Try
                IsBoiler = Form1.DatabaseDataSet.TabAnagraficaMaster.Item(0).TipoMaster = 2
            Catch
            End Try
            If ListView1.Items(0).Checked AndAlso IsBoiler Then
                MsgBox(QWE(140), MsgBoxStyle.Exclamation)
            Else
                If MsgBox(QWE(141), MsgBoxStyle.OkCancel + MsgBoxStyle.Critical + MsgBoxStyle.Question) <> MsgBoxResult.Ok Then
                    ListSlave.Clear()
                    Exit Sub
                End If
            End If
        Else
            If I = 0 Then
                If MsgBox(QWE(141), MsgBoxStyle.OkCancel + MsgBoxStyle.Critical + MsgBoxStyle.Question) <> MsgBoxResult.Ok Then
                    ListSlave.Clear()
                    Exit Sub
                End If
            End If
        End If

        CursorON(True, QWE(142))
        EnableAll(False)
        Me.Refresh()
        FileName = LabelMHX.AccessibleDescription
        ' An exception from CreaFileDat is treated the same as a file flagged by WrongFW.
        Try
            CreaFileDat(FileName)
        Catch
            WrongFW = True
        End Try
        If WrongFW Then
            CursorOFF(True, True)
            MsgBox(QWE(137), MsgBoxStyle.Critical)
            EnableAll(True)
            ListSlave.Clear()
        Else
            ' EnableAll(False) has disabled the form, and only ListView1 is enabled again while
            ' the transfer runs.
            ListView1.Enabled = True
            CursorON(True, QWE(143))
            ' SendFW takes the file, the value 17, the target mask and the progress bar, and
            ' reports success.
            If SendFW(FileName, 17, FWinside, myPB) Then
                Form1.StatusPB.Style = ProgressBarStyle.Marquee
                Chiamata(160, "")
                ' When only row 0 was targeted and TipoMaster is 2, row 0 is coloured Yellow and
                ' the next step depends on the link. DCD starts Timer5, and an Internet link is
                ' disconnected at once, with the installation form's buttons reset to their
                ' unconnected state. Other links start Timer4. All remaining cases wait and start
                ' Timer3.
                If I <> 0 AndAlso Form1.DatabaseDataSet.TabAnagraficaMaster.Item(0).TipoMaster = 2 Then
                    ColorLVRow(0, "Yellow")
                    Chiamata(160, "")
                    If DCD Then
                        Timer5.Enabled = True
                    ElseIf InternetSelected() Then
                        DisConnectBoard()
                        CursorOFF(True, True)
                        Form1.StatusLabel.Text = QWE(617)
                        MsgBox(QWE(146))
                        EnableAll(True)
                        FrmInstallazione.ButtonConnetti.Text = QWE(504)
                        FrmInstallazione.ButtonLeggi.Enabled = False
                        FrmInstallazione.ButtonInvia.Enabled = False
                        FrmInstallazione.ButtonGestionePassword.Enabled = False
                    Else
                        Timer4.Enabled = True
                    End If
                Else
                    Wait(10)
                    Timer3.Enabled = True
                End If
            Else
                ' On a failed send, the form is re-enabled and ListSlave is emptied so that the
                ' next attempt starts from a clean list.
                CursorOFF(True, True)
                ShowMsgBoxError(QWE(144))
                EnableAll(True)
                ListSlave.Clear()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Direct-connection send with no slave list. The two-byte mask carries only the &amp;H80 flag
    ''' in byte 1, the same flag used for row 0 in network mode.
    ''' </summary>
    Private Sub InviaFW_CD()
        Dim FWinside(1) As Byte
        ButtonInviaFW.Enabled = False
        ButtonSelectFW.Enabled = False
        ' Tx_Fw_InProgress and the disabled buttons stay set on success, because the method
        ' returns early once TimerCD is armed. They are restored here only after a wrong file or a
        ' failed send.
        Tx_Fw_InProgress = True

        CursorON(True, QWE(142))
        Me.Refresh()
        Dim FileName As String = LabelMHX.AccessibleDescription
        Try
            CreaFileDat(FileName)
        Catch
            WrongFW = True
        End Try
        If WrongFW Then
            CursorOFF(True, True)
            MsgBox(QWE(137), MsgBoxStyle.Critical)
        Else
            Form1.StatusLabel.Text = QWE(143)
            FWinside(1) = &H80
            If SendFW(FileName, 17, FWinside, myPB) Then
                CursorON(True, QWE(143))
                TimerCD.Enabled = True
                Exit Sub
            Else
                CursorOFF(True, True)
                ShowMsgBoxError(QWE(144))
            End If
        End If
        ButtonInviaFW.Enabled = True
        ButtonSelectFW.Enabled = True

        Tx_Fw_InProgress = False
    End Sub

End Class
