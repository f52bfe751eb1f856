' StateView decodes a 72-byte status buffer, taken from the first entry of DatiRX, into the form's
' display fields, with multi-byte values stored low byte first. Bytes 69 and 70 decide which
' optional sections are refreshed, and with CheckConf it also checks device bits against Cfg. The
' forcing handlers send AttivaForzatura requests, mark the affected field Khaki, and start
' one-shot timers that clear the mark. The firmware handlers fill ComboBox1 and resolve a firmware
' path into LabelFWN.AccessibleDescription, and LabelFWN's text decides whether sending is
' enabled.
Imports System.IO

Partial Public Class FrmContabilizzazione
    Inherits System.Windows.Forms.Form

#Region " View "
    Private Function StateView(Optional ByVal CheckConf As Boolean = False) As Boolean
        ' Status is indexed 0 to 71, and each multi-byte field below is little-endian, so bytes
        ' (b0, b1, b2) give b0 + b1*256 + b2*65536.
        Dim Status() As Byte = GetBuffer(DatiRX(0), 72)

        Dim Tmp, Tmp1 As Long

        ' Bytes 2-3 give the low 16 bits and bytes 53-54 the high 16 bits; for example 0x34,0x12
        ' and 0x78,0x56 combine to 0x56781234.
        Tmp = Status(2) + (Status(3) * 256)
        Tmp1 = Status(53) + (Status(54) * 256)
        TA.Text = GetAlmString(Tmp1 * 256 * 256 + Tmp, 1, True, False)

        Dim Tmp5, Tmp6, Tmp7 As Long
        Dim Tmp8, Tmp9 As Byte

        ' Bits &H4 and &H20 only ever set Khaki here and never restore the colour; the reset comes
        ' from TimerForz_Tick or from BF_Click with a zero time.
        Tmp = Status(4)
        If (Tmp And &H1) Then L1.Text = QWE(288) Else L1.Text = QWE(287)
        If (Tmp And &H2) Then L2_F1.Text = "ON" Else L2_F1.Text = "OFF"
        If (Tmp And &H4) Then L2_F1.BackColor = Color.Khaki
        If (Tmp And &H10) Then L2_F2.Text = "ON" Else L2_F2.Text = "OFF"
        If (Tmp And &H20) Then L2_F2.BackColor = Color.Khaki

        ' Byte 71 holds scale bits: &H4 for bytes 17-19, &H1 and &H2 for bytes 20-25, &H10 and
        ' &H20 for bytes 26-31, and a set bit multiplies the raw value by 1000.
        Tmp8 = Status(71)

        ' Bytes 0x10,0x27,0x00 give 10000, shown with three decimals as 10.000 (the separators
        ' follow the current culture).
        Tmp = Status(5) + (Status(6) * 256) + (Status(7) * 256 * 256)
        L3.Text = FormatNumber(Tmp / 1000, 3)

        Tmp = Status(8) + (Status(9) * 256) + (Status(10) * 256 * 256)
        L4.Text = FormatNumber(Tmp / 10, 1)

        Tmp = Status(11) + (Status(12) * 256) + (Status(13) * 256 * 256)
        L5.Text = FormatNumber(Tmp / 10, 1)

        Tmp = Status(14) + (Status(15) * 256) + (Status(16) * 256 * 256)
        L6.Text = FormatNumber(Tmp / 1000, 3)

        Tmp = Status(17) + (Status(18) * 256) + (Status(19) * 256 * 256)

        ' With the scale bit, a raw 5 becomes 5000 and is shown as 5.000 instead of 0.005.
        If (Tmp8 And &H4) Then Tmp = Tmp * 1000

        L7.Text = FormatNumber(Tmp / 1000, 3)

        ' When Livello is 3 or more, these two fields are not rewritten and keep their previous
        ' text.
        If Livello < 3 Then
            Tmp = Status(20) + (Status(21) * 256) + (Status(22) * 256 * 256)
            If (Tmp8 And &H1) Then Tmp = Tmp * 1000

            L8.Text = FormatNumber(Tmp / 10, 1)

            Tmp = Status(23) + (Status(24) * 256) + (Status(25) * 256 * 256)
            If (Tmp8 And &H2) Then Tmp = Tmp * 1000

            L9.Text = FormatNumber(Tmp / 10, 1)
        End If

        Tmp = Status(26) + (Status(27) * 256) + (Status(28) * 256 * 256)
        If (Tmp8 And &H10) Then Tmp = Tmp * 1000
        ' These counts are assigned as plain integers, with no decimal formatting.
        L10.Text = Tmp

        Tmp = Status(29) + (Status(30) * 256) + (Status(31) * 256 * 256)
        If (Tmp8 And &H20) Then Tmp = Tmp * 1000
        L11.Text = Tmp

        L12.Text = FormatNumber(Status(49) + (Status(50) * 256) + (Status(51) * 256 * 256), 0)
        ' A byte 52 value of 255 leaves L25 unchanged, as does a clear bit &H20 in
        ' ImpostazioniKronos.
        If (Cfg.ImpostazioniKronos And &H20) AndAlso Status(52) <> 255 Then L25.Text = Status(52)

        Tmp6 = Status(69)
        Tmp7 = Status(70)
        Dim OptClimaATT_MA_Att, OptModuloKron_Att As Boolean


        ' OptClimaATT_MA_Att needs bits &H1 and &H4 of byte 69. OptModuloKron_Att also needs bits
        ' &H2, &H8 and &H10 and a byte 70 of exactly 2; for example &H1F with 2 sets both, while
        ' &H1F with 1 sets only the first.
        If (Tmp6 And &H1) = 0 Then
            OptClimaATT_MA_Att = False
        Else
            If (Tmp6 And &H4) = 0 Then OptClimaATT_MA_Att = False Else OptClimaATT_MA_Att = True
        End If

        If OptClimaATT_MA_Att Then
            If (Tmp6 And &H2) = 0 Then
                OptModuloKron_Att = False
            Else
                If (Tmp6 And &H8) = 0 Then
                    OptModuloKron_Att = False
                Else
                    If (Tmp6 And &H10) = 0 Then
                        OptModuloKron_Att = False
                    Else
                        If Tmp7 <> 2 Then
                            OptModuloKron_Att = False
                        Else
                            OptModuloKron_Att = True
                        End If
                    End If
                End If
            End If
        Else
            OptModuloKron_Att = False
        End If

        Tmp9 = Status(41)

        ' Bit 7 of byte 41 takes precedence over bit 0.
        If Tmp9 And &H80 Then L16.Text = QWE(22) _
        Else If Tmp9 And &H1 Then L16.Text = QWE(24) _
        Else L16.Text = QWE(23)

        If OptClimaATT_MA_Att Then
            Dim DataTmp As DateTime
            Dim StrMSGDate As String
            Dim TipAGG As Byte

            ' Bytes 34, 33, 32, 35 and 36 are read in that order, as day/month/year hours:minutes.
            StrMSGDate = Format(Status(34), "00") & _
                         "/" & Format(Status(33), "00") & _
                         "/" & GetYear(Status(32), True) & _
                         "   " & Format(Status(35), "00") & _
                         ":" & Format(Status(36), "00")

            ' Converting the string to DateTime uses the current culture; if it fails, L13 keeps
            ' its previous text.
            Try
                DataTmp = StrMSGDate
                L13.Text = StrMSGDate
            Catch
            End Try

            L14.Text = Format((Status(37) + (Status(38) * 256)) / 10, "0.0")
            L15.Text = Complemento2_2Byte_Dec(Status(39), Status(40), 32767)
            ' An empty result from the two-byte conversion is replaced by QWE(418).
            If L15.Text = "" Then L15.Text = QWE(418)

            ' Integer division binds tighter than And, so this takes bits 1-2 of byte 41; for
            ' example &H0C gives 6 And 3 = 2. A value of 3 leaves L17 unchanged.
            TipAGG = Tmp9 \ 2 And &H3
            If TipAGG = 0 Then
                L17.Text = QWE(362)
                L14.Text = Nothing
            ElseIf TipAGG = 1 Then
                L17.Text = QWE(201)
            ElseIf TipAGG = 2 Then
                L17.Text = QWE(197)
            End If

            If Tmp9 And &H8 Then L18.Text = QWE(210) Else L18.Text = QWE(5)
            If Tmp9 And &H10 Then L20.Text = QWE(210) Else L20.Text = QWE(5)

            ' Bits 5-6 are only read when bits 1-2 are non-zero; a value of 3 in bits 5-6 leaves
            ' L19 unchanged.
            If (Tmp9 \ 2 And &H3) = 0 Then
                L19.Text = QWE(362)
            Else
                Select Case (Tmp9 \ 32) And &H3
                    Case 0
                        L19.Text = QWE(362)
                        If ((Tmp9 \ 2) And &H3) = 2 Then L14.Text = Nothing

                    Case 1
                        L19.Text = QWE(269)

                    Case 2
                        L19.Text = QWE(268)

                End Select
            End If

            L23.Text = Format((Status(42) + (Status(43) * 256)) / 10, "0.0")
            L22.Text = Format((Status(44) + (Status(45) * 256)) / 10, "0.0")
            ' L21 is only refreshed when bit &H10 is set, and otherwise keeps its old text.
            If (Tmp9 And &H10) Then L21.Text = Format((Status(46) + (Status(47) * 256)) / 10, "0.0")

            If OptModuloKron_Att Then
                L90.Text = Format((Status(55) + (Status(56) * 256)) / 10, "0.0")
                L91.Text = Complemento2_2Byte_Dec(Status(57), Status(58), 32767)

                If L91.Text = "" Then L91.Text = QWE(418)

                ' Tmp8 can be reused for byte 59 because the byte 71 scale bits have already been
                ' applied above.
                Tmp8 = Status(59)

                ' This decoding mirrors the byte 41 logic, applied to byte 59 and its own set of
                ' fields.
                TipAGG = Tmp8 \ 2 And &H3
                If TipAGG = 0 Then
                    L93.Text = QWE(362)
                    L90.Text = Nothing
                ElseIf TipAGG = 1 Then
                    L93.Text = QWE(201)
                ElseIf TipAGG = 2 Then
                    L93.Text = QWE(197)
                End If

                If Tmp8 And &H8 Then L92.Text = QWE(210) Else L92.Text = QWE(5)

                If (Tmp8 \ 2 And &H3) = 0 Then
                    L94.Text = QWE(362)
                Else
                    Select Case (Tmp8 \ 32) And &H3
                        Case 0
                            L94.Text = QWE(362)
                            If ((Tmp8 \ 2) And &H3) = 2 Then L90.Text = Nothing

                        Case 1
                            L94.Text = QWE(269)

                        Case 2
                            L94.Text = QWE(268)

                    End Select
                End If

                L96.Text = Format((Status(60) + (Status(61) * 256)) / 10, "0.0")
                L95.Text = Format((Status(62) + (Status(63) * 256)) / 10, "0.0")
            End If

        End If

        ' This field and the time below are refreshed whatever the option bits say.
        L99.Text = Complemento2_2Byte_Dec_AD(Status(64), Status(65))

        ' The value is a count of minutes shown as hours : minutes; for example 125 gives 02 : 05.
        Tmp5 = Status(66) + (Status(67) * 256) + (Status(68) * 256 * 256)
        L98.Text = Format(Tmp5 \ 60, "00") & " : " & Format(Tmp5 Mod 60, "00")

        ' Each check returns False at the first mismatch, so the TB7 colour is only updated if the
        ' first two checks pass.
        If CheckConf Then
            If ((Tmp6 And &H8) <> 0) <> ((Cfg.ImpostazioniClima And &H8) <> 0) Then Return False
            If ((Tmp6 And &H2) <> 0) <> Cfg.FW_Kronos.Contains("e") Then Return False
            If (Tmp6 And 1) = 0 AndAlso (Tmp6 And 2) <> 0 AndAlso Cfg.FW_Kronos.Contains("e") Then TB7.ForeColor = Color.DarkGray Else TB7.ForeColor = SystemColors.WindowText
            If Cfg.TipoModulo <> Tmp7 Then Return False
            If ((Tmp6 And &H10) <> 0) <> ((Cfg.ImpostazioniClima And &H10) <> 0) Then Return False
        End If

        Return True
    End Function

    Private Sub CB_Forz_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB6.CheckedChanged, CB7.CheckedChanged
        ' Late binding on sender.name and sender.checked needs Option Strict Off.
        Select Case sender.name
            Case "CB6"
                DUD14.Enabled = sender.checked
            Case "CB7"
                DUD15.Enabled = sender.checked
        End Select
    End Sub

    Private Sub CB_Forz_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB6.EnabledChanged, CB7.EnabledChanged
        ' Unchecking a disabled box raises CheckedChanged, which in turn disables its dropdown.
        If sender.enabled = False Then sender.checked = False
    End Sub

    ''' <summary>
    ''' Each call creates a separate timer with the label in Tag; TimeOut is in seconds, so 90 gives
    ''' 90000 ms.
    ''' </summary>
    Private Sub SetTimerForz(ByVal TimeOut As Long, ByVal L As Label)
        Dim TimerForz As New Timer
        TimerForz.Interval = TimeOut * 1000
        TimerForz.Tag = L
        TimerForz.Enabled = True
        AddHandler TimerForz.Tick, AddressOf TimerForz_Tick
    End Sub

    Private Sub TimerForz_Tick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Disabling the timer on its first tick makes it fire only once; the colour is only reset
        ' if it is still Khaki.
        sender.enabled = False
        If sender.tag.BackColor = Color.Khaki Then sender.tag.BackColor = Color.White
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Nothing is sent when MATRICOLA_MASTER is empty or the user declines; NoClose stays True
        ' while the request runs.
        If MATRICOLA_MASTER = "" Then Exit Sub
        If MsgBox(QWE(391), vbYesNo + vbCritical + vbQuestion) <> vbYes Then Exit Sub
        NoClose = True
        GroupBox2.Enabled = False
        CursorON(True, "")

        If AttivaForzatura(Cfg.IndSlave, 0, 0, 255, 0, 0) Then
            CursorOFF(True, False)
            FlashBorder(Button3, "Lime", 5, 0.5)
        Else
            CursorOFF(True, False)
            ShowMsgBoxError(Nothing)
        End If

        GroupBox2.Enabled = True
        NoClose = False
    End Sub

    Private Sub BF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BF_ON.Click, BF_OFF.Click
        ' At least one box must be checked. BF_OFF sends a time of 0, while BF_ON needs a non-zero
        ' duration.
        If CB6.Checked = False AndAlso CB7.Checked = False Then MsgBox(QWE(344), vbCritical) : Exit Sub
        Dim DIS, NumF As Byte
        Dim TempoF As Long = 0
        ' Only the time part of DTPF is used; for example 01:30:15 gives 3600 + 1800 + 15 = 5415
        ' seconds.
        If sender.name = "BF_ON" Then TempoF = DTPF.Value.Hour * 3600 + DTPF.Value.Minute * 60 + DTPF.Value.Second : If TempoF = 0 Then MsgBox(QWE(85), vbCritical) : Exit Sub

        BF_ON.Enabled = False : BF_OFF.Enabled = False : ButtonLS.Enabled = False
        NoClose = True

        If CB6.Checked Then
            DIS = 0
            ' A SelectedIndex of -1 cannot be converted to Byte, so the exception is swallowed and
            ' DIS stays 0.
            Try : DIS = DUD14.SelectedIndex : Catch : End Try

            If AttivaForzatura(Cfg.IndSlave, 0, GruppiImp.Impianto, FORZ1, DIS, TempoF) Then
                If TempoF > 0 Then L2_F1.BackColor = Color.Khaki : SetTimerForz(TempoF, L2_F1) Else L2_F1.BackColor = Color.White
            Else
                ' A failure in the first forcing skips the second one, while a failure in the
                ' second only shows the error.
                ShowMsgBoxError(QWE(86)) : GoTo POI
            End If
        End If
        If CB7.Checked Then
            NumF = 0
            Try : NumF = DUD15.SelectedIndex : Catch : End Try

            If AttivaForzatura(Cfg.IndSlave, 0, GruppiImp.Impianto, FORZ2, NumF, TempoF) Then
                If TempoF > 0 Then L2_F2.BackColor = Color.Khaki : SetTimerForz(TempoF, L2_F2) Else L2_F2.BackColor = Color.White
            Else
                ShowMsgBoxError(QWE(86))
            End If
        End If
' Every path ends here, re-enabling the buttons and clearing NoClose.
POI:
        BF_ON.Enabled = True : BF_OFF.Enabled = True : ButtonLS.Enabled = True
        NoClose = False
    End Sub

#End Region

#Region " AGG_FLASH "

    ''' <summary>
    ''' The list is rebuilt on every entry to the tab. Setting index 0 fires ComboBox1_TextChanged
    ''' before the Kronos item is added, and that item only appears when bit 0 of ImpostazioniKronos
    ''' is set.
    ''' </summary>
    Private Sub TP4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TP4.Enter
        LabelFWN.Text = Nothing
        ComboBox1.Items.Clear()
        ComboBox1.Items.Add(QWE(139))
        ComboBox1.SelectedIndex = 0

        If Cfg.ImpostazioniKronos And &H1 Then ComboBox1.Items.Add("Kronos")
    End Sub

    Private Sub ComboBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged, ComboBox1.SelectedIndexChanged
        LabelFWN.Text = Nothing
        LabelFWN.AccessibleDescription = Nothing

        ' AccessibleDescription holds the full firmware path, while Text shows the formatted name.
        ' Board code 0 is treated like 545; another board code leaves no firmware to send.
        Select Case ComboBox1.Text
            Case QWE(139)
                Label66.Visible = False
                LabelFWN.AccessibleDescription = FileFWFound(REVFW_544)

            Case "Kronos"
                Select Case CodiceSchedaKronos
                    Case 0, 545
                        Label66.Text = "(ICI Kronos)"
                        Label66.Visible = True
                        LabelFWN.AccessibleDescription = FileFWFound(REVFW_545)

                    Case 623
                        Label66.Text = "(e-kronos)"
                        Label66.Visible = True
                        LabelFWN.AccessibleDescription = FileFWFound(REVFW_623)


                End Select

        End Select

        ' When no path is found, Text stays empty, so LabelFWN_TextChanged keeps ButtonInviaFW
        ' disabled.
        If LabelFWN.AccessibleDescription <> "" Then LabelFWN.Text = FormatFW(LabelFWN.AccessibleDescription)

    End Sub

    Private Sub LabelFWN_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelFWN.TextChanged
        ButtonInviaFW.Enabled = LabelFWN.Text <> ""
    End Sub

    Private Sub ButtonSelectFW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSelectFW.Click

        ' The .dfw file stores the last-used folder on its first line and seeds the dialog's
        ' starting folder.
        Dim Nf As Integer = FreeFile()
        Dim FWN, Ver, Dev As String
        If File.Exists(DirAllUsers + "\" + My.Application.Info.Title + ".dfw") = True Then
            FileOpen(Nf, DirAllUsers + "\" + My.Application.Info.Title + ".dfw", OpenMode.Input)
            OpenFileDialog1.InitialDirectory = LineInput(Nf)
            FileClose(Nf)
        Else
            OpenFileDialog1.InitialDirectory = MySpecialFolders.GetSpecialFolder(MySpecialFolders.Folder.Documents, True)
        End If

        OpenFileDialog1.Filter = "Firmware files (*.MHX)|*.MHX"

        OpenFileDialog1.Title = sender.text
        OpenFileDialog1.FileName = Nothing

        If OpenFileDialog1.ShowDialog <> Windows.Forms.DialogResult.OK Then Exit Sub

        LabelFWN.Text = Nothing

        FWN = OpenFileDialog1.SafeFileName.Substring(0, OpenFileDialog1.SafeFileName.LastIndexOf("."))
        ' The name from GetRealName must contain the token for the selected device and board;
        ' board codes other than 0, 545 and 623 skip the check.
        Ver = GetRealName(OpenFileDialog1.FileName)

        Dev = ComboBox1.Text

        Select Case Dev
            Case QWE(139)
                If Ver.Contains("FW0544A") = False Then GoTo NO_MHX_VALIDO

            Case "Kronos"
                Select Case CodiceSchedaKronos
                    Case 0, 545
                        If Ver.Contains("FW0545A") = False Then GoTo NO_MHX_VALIDO

                    Case 623
                        If Ver.Contains("FW0623AA") = False Then GoTo NO_MHX_VALIDO

                End Select
        End Select


        Nf = FreeFile()

        ' The folder is saved with forward slashes, and LineInput reads it back on the next
        ' selection.
        FileOpen(Nf, DirAllUsers + "\" + My.Application.Info.Title + ".dfw", OpenMode.Output)
        Print(Nf, IO.Path.GetDirectoryName(OpenFileDialog1.FileName.Replace("\", "/")))
        FileClose(Nf)

        ' The full path goes into AccessibleDescription, the same place ComboBox1_TextChanged uses
        ' for the send step.
        LabelFWN.AccessibleDescription = OpenFileDialog1.FileName
        LabelFWN.Text = FormatFW(LabelFWN.AccessibleDescription)

        Exit Sub

' An invalid file leaves LabelFWN empty, because it was cleared before validation, so sending
' stays disabled.
NO_MHX_VALIDO:
        MsgBox(QWE(137), vbCritical)
    End Sub

#End Region

End Class
