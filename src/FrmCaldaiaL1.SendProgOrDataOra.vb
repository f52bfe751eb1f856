' Handles the boiler controller's time-program page. It moves the clock and season settings held
' in CfgProgOr between the form controls, the board and the database, and it reads or writes the
' three 84-byte hourly program tables kept in ProgrammiOrari. Every board exchange builds DatiTX
' with LoadString(MATRICOLA_MASTER, 7), two slave address bytes (both 0 when CONN_DIR) and a block
' selector byte. It then calls SendCommand with 42 to write or 43 to read, and takes replies from
' DatiRX(0). The read and write handlers hold NoClose and disable the page's controls during the
' exchange. Writes are followed by a read-back, so the form shows what the board returns.
Partial Public Class FrmCaldaiaL1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Routes CfgProgOr to one of three targets chosen by an exact, case-sensitive string; any
    ''' other value does nothing.
    ''' </summary>
    Public Sub SendProgOrTo(ByVal Destination As String)

        Select Case Destination
            Case "DB"
                Try
                    ' Only the first row of DS_RowC is written, and the adapter then refills the
                    ' shared TabCaldaia table so other views see the saved row.
                    DS_RowC(0).ImpostazProgrOraria = CfgProgOr.ImpostazProgOraria
                    DS_RowC(0).DataInizioInverno = CfgProgOr.DataInizioInverno
                    DS_RowC(0).DataFineInverno = CfgProgOr.DataFineInverno
                    DS_RowC(0).DataInizioEstate = CfgProgOr.DataInizioEstate
                    DS_RowC(0).DataFineEstate = CfgProgOr.DataFineEstate
                    Form1.TabCaldaiaTableAdapter.Update(DS_RowC)
                    Form1.TabCaldaiaTableAdapter.FillOrd(Form1.DatabaseDataSet.TabCaldaia)
                Catch
                    ' Any exception from the copy, update or refill ends here, and the later steps
                    ' of this case are skipped.
                    ErrorDB("")
                End Try

            Case "BOARD"
                Dim H_II, H_FI, H_IE, H_FE, H_OIG, H_OIH, H_OIM, H_OIN, H_OIS As Byte
                Dim G_II, G_FI, G_IE, G_FE, G_OI As Byte

                ' Only builds the payload with selector 0; the caller must call SendCommand(0, 42,
                ' ...) right after, or the buffer is never sent.
                LoadString(MATRICOLA_MASTER, 7)
                If CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(Cfg.IndSlave1)
                If CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(Cfg.IndSlave2)
                DatiTX.Add(0)
                DatiTX.Add(CfgProgOr.ImpostazProgOraria)
                ' Each two-character slice is converted implicitly to Byte, so "07" becomes 7 and
                ' non-numeric text throws; the fixed positions 8, 3, 0, 11, 14 and 17 require the
                ' string to keep that exact layout.
                H_OIG = CfgProgOr.DataOraProgOraria_PC.Substring(8, 2)
                G_OI = CfgProgOr.DataOraProgOraria_PC.Substring(3, 2)
                H_OIH = CfgProgOr.DataOraProgOraria_PC.Substring(0, 2)
                H_OIM = CfgProgOr.DataOraProgOraria_PC.Substring(11, 2)
                H_OIN = CfgProgOr.DataOraProgOraria_PC.Substring(14, 2)
                H_OIS = CfgProgOr.DataOraProgOraria_PC.Substring(17, 2)
                ' Season dates are sliced at positions 3 and 0, so each date string needs
                ' two-digit fields separated by one character.
                G_IE = CfgProgOr.DataInizioEstate.Substring(3, 2)
                H_IE = CfgProgOr.DataInizioEstate.Substring(0, 2)
                G_FE = CfgProgOr.DataFineEstate.Substring(3, 2)
                H_FE = CfgProgOr.DataFineEstate.Substring(0, 2)
                G_II = CfgProgOr.DataInizioInverno.Substring(3, 2)
                H_II = CfgProgOr.DataInizioInverno.Substring(0, 2)
                G_FI = CfgProgOr.DataFineInverno.Substring(3, 2)
                H_FI = CfgProgOr.DataFineInverno.Substring(0, 2)

                ' The board reads these bytes by position: clock fields first, then summer start,
                ' summer end, winter start and winter end, each as the pair at 3 followed by the
                ' pair at 0.
                DatiTX.Add(H_OIG)
                DatiTX.Add(G_OI)
                DatiTX.Add(H_OIH)
                DatiTX.Add(H_OIM)
                DatiTX.Add(H_OIN)
                DatiTX.Add(H_OIS)
                DatiTX.Add(G_IE)
                DatiTX.Add(H_IE)
                DatiTX.Add(G_FE)
                DatiTX.Add(H_FE)
                DatiTX.Add(G_II)
                DatiTX.Add(H_II)
                DatiTX.Add(G_FI)
                DatiTX.Add(H_FI)

            Case "FORM"
                ' Bits 1–2 of the settings byte pick the season value, e.g. 13 \ 2 = 6 and 6 And 3
                ' = 2.
                CC(DUD_Stagione, (CLng(CfgProgOr.ImpostazProgOraria) \ 2) And 3)
                ' Bit 3 (value 8) and bit 4 (value 16) are tested; any nonzero result converts to
                ' Checked = True.
                CB_Stagione.Checked = CfgProgOr.ImpostazProgOraria And 8
                CB_Ora.Checked = CfgProgOr.ImpostazProgOraria And 16
                LabelDataOraScheda.Text = CfgProgOr.DataOraProgOraria_Scheda

                ' Each picker is paired with its label; DTP_ValueChanged hides the label once the
                ' user changes that picker.
                SetDTP(DTP_II, CfgProgOr.DataInizioInverno, Label_H_II)
                SetDTP(DTP_FI, CfgProgOr.DataFineInverno, Label_H_FI)
                SetDTP(DTP_IE, CfgProgOr.DataInizioEstate, Label_H_IE)
                SetDTP(DTP_FE, CfgProgOr.DataFineEstate, Label_H_FE)
        End Select
    End Sub

    Private Sub DTP_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DTP_OI.ValueChanged, DTP_IE.ValueChanged, DTP_II.ValueChanged, DTP_FI.ValueChanged, DTP_FE.ValueChanged

        ' The late-bound name loses its four-character prefix, so "DTP_IE" selects "IE"; a renamed
        ' picker silently matches no case.
        Select Case sender.name.substring(4)
            Case "IE"
                If Label_H_IE.Visible Then Label_H_IE.Visible = False
            Case "FE"
                If Label_H_FE.Visible Then Label_H_FE.Visible = False
            Case "II"
                If Label_H_II.Visible Then Label_H_II.Visible = False
            Case "FI"
                If Label_H_FI.Visible Then Label_H_FI.Visible = False
            Case "OI"
                ' The time picker reacts only while InModifica is True; otherwise the event is
                ' ignored.
                If InModifica = False Then Exit Sub
                If Label_H_OI.Visible Then Label_H_OI.Visible = False
                ' Midnight is turned into one minute past, so "00:00" is never left in this
                ' picker.
                If DTP_OI.Text = "00:00" Then DTP_OI.Text = "00:01"
        End Select

    End Sub

    Private Sub ButtonLeggi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLeggi.Click

        NoClose = True
        ButtonLeggi.Enabled = False
        ButtonInvia.Enabled = False
        GB1.Enabled = False
        P_ChangeSlave.Enabled = False
        CursorON(True, QWE(260))

        'Lettura Prog Orario Giorno
        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(Cfg.IndSlave1)
        If CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(Cfg.IndSlave2)
        DatiTX.Add(1)
        ' A failed read jumps to L0, skipping the remaining blocks, the view refresh and Chiamata.
        If SendCommand(0, 43, False, False) = False Then GoTo L0
        ' Selector 1, 2 and 3 replies land at offsets 0, 84 and 168, giving 252 bytes in all.
        Array.ConstrainedCopy(DatiRX(0), 0, ProgrammiOrari, 0, 84)

        'Lettura Prog Orario Sabato
        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(Cfg.IndSlave1)
        If CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(Cfg.IndSlave2)
        DatiTX.Add(2)
        If SendCommand(0, 43, False, False) = False Then GoTo L0
        Array.ConstrainedCopy(DatiRX(0), 0, ProgrammiOrari, 84, 84)

        'Lettura Prog Orario Festivi
        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(Cfg.IndSlave1)
        If CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(Cfg.IndSlave2)
        DatiTX.Add(3)
        If SendCommand(0, 43, False, False) = False Then GoTo L0
        Array.ConstrainedCopy(DatiRX(0), 0, ProgrammiOrari, 168, 84)

        ProgramsView()

        ' Both Add calls belong to the single-line If, so ListSlave gets the pair only when either
        ' address is nonzero.
        If Ind_L1 > 0 OrElse Ind_L2 > 0 Then ListSlave.Add(Ind_L1) : ListSlave.Add(Ind_L2)
        Chiamata(230, "")

        CursorOFF(True, True)
        FlashProgOr(Panel1, True)

        GoTo L1
' Both paths fall through to L1, so the controls and NoClose are restored after success or
' failure.
L0:     CursorOFF(True, True)
        ShowMsgBoxError(QWE(261))

L1:     ButtonLeggi.Enabled = True
        ButtonInvia.Enabled = True
        GB1.Enabled = True
        P_ChangeSlave.Enabled = True
        NoClose = False

    End Sub

    Private Sub ButtonInvia_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonInvia.Click

        Dim x As Byte

        NoClose = True
        ButtonLeggi.Enabled = False
        ButtonInvia.Enabled = False
        GB1.Enabled = False
        P_ChangeSlave.Enabled = False
        CursorON(True, QWE(262))

        ' 21 rows by 48 columns; each cell counts the red labels found for that row and column.
        Dim Matrice(20, 47) As Byte : Dim cl As Object

        For Each cl In Panel1.Controls
            If TypeOf cl IsNot System.Windows.Forms.Panel Then Continue For
            If cl.BackColor = System.Drawing.Color.LightGreen Then

                ' Only LightGreen panels are read; the digits after the first character give the
                ' 1-based row, e.g. "P3" becomes row index 2.
                Dim j As Byte = cl.Name.Substring(1)

                For Each cln As Windows.Forms.Panel In cl.Controls
                    ' Characters 4–5 of the inner panel name give the 1-based column; a name
                    ' without two digits there throws.
                    Dim i As Byte = cln.Name.Substring(4, 2)
                    For Each clla As Windows.Forms.Label In cln.Controls
                        If clla.BackColor = Color.Red Then
                            Matrice(j - 1, i - 1) += 1
                        End If
                    Next
                Next
            End If
        Next

        x = 0
        For hour As Integer = 0 To 20
            For bin = 0 To 47 Step 4
                ' Four neighbouring columns pack into one byte at 2 bits each (weights 1, 4, 16,
                ' 64), e.g. counts 1, 0, 2, 3 give 1 + 32 + 192 = 225. Counts above 3 spill into
                ' the next field. Rows 0–6 fill bytes 0–83, rows 7–13 fill bytes 84–167, and rows
                ' 14–20 fill bytes 168–251.
                ProgrammiOrari(x) = Matrice(hour, bin) + Matrice(hour, bin + 1) * 4 + Matrice(hour, bin + 2) * 16 + Matrice(hour, bin + 3) * 64
                x += 1
            Next

        Next

        'Scrittura Prog Orario Giorno
        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(Cfg.IndSlave1)
        If CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(Cfg.IndSlave2)
        DatiTX.Add(1)
        ' x is a Byte and ends at 252 after the last loop, still inside its range.
        For x = 0 To 83
            DatiTX.Add(ProgrammiOrari(x))
        Next
        If SendCommand(0, 42, False, False) = False Then GoTo L0

        'Scrittura Prog Orario Sabato
        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(Cfg.IndSlave1)
        If CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(Cfg.IndSlave2)
        DatiTX.Add(2)
        For x = 84 To 167
            DatiTX.Add(ProgrammiOrari(x))
        Next
        If SendCommand(0, 42, False, False) = False Then GoTo L0

        'Scrittura Prog Orario Festivi
        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(Cfg.IndSlave1)
        If CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(Cfg.IndSlave2)
        DatiTX.Add(3)
        For x = 168 To 251
            DatiTX.Add(ProgrammiOrari(x))
        Next
        If SendCommand(0, 42, False, False) = False Then GoTo L0

        'Lettura Prog Orario Giorno
        LoadString(MATRICOLA_MASTER, 7)
        ' The blocks are read back after writing, so ProgrammiOrari and the view reflect the
        ' board; a failed write jumps to L0 with earlier blocks already sent and no read-back.
        If CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(Cfg.IndSlave1)
        If CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(Cfg.IndSlave2)
        DatiTX.Add(1)
        If SendCommand(0, 43, False, False) = False Then GoTo L0
        Array.ConstrainedCopy(DatiRX(0), 0, ProgrammiOrari, 0, 84)

        'Lettura Prog Orario Sabato
        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(Cfg.IndSlave1)
        If CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(Cfg.IndSlave2)
        DatiTX.Add(2)
        If SendCommand(0, 43, False, False) = False Then GoTo L0
        Array.ConstrainedCopy(DatiRX(0), 0, ProgrammiOrari, 84, 84)

        'Lettura Prog Orario Festivi
        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(Cfg.IndSlave1)
        If CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(Cfg.IndSlave2)
        DatiTX.Add(3)
        If SendCommand(0, 43, False, False) = False Then GoTo L0
        Array.ConstrainedCopy(DatiRX(0), 0, ProgrammiOrari, 168, 84)

        ProgramsView()

        If Ind_L1 > 0 OrElse Ind_L2 > 0 Then ListSlave.Add(Ind_L1) : ListSlave.Add(Ind_L2)
        Chiamata(240, "")

        CursorOFF(True, True)
        FlashProgOr(Panel1, True)

        GoTo L1
L0:     CursorOFF(True, True)
        ShowMsgBoxError(QWE(263))

L1:     ButtonLeggi.Enabled = True
        ButtonInvia.Enabled = True
        GB1.Enabled = True
        P_ChangeSlave.Enabled = True
        NoClose = False

    End Sub

    Private Sub Button_Refresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Refresh.Click

        ' Setting Value raises ValueChanged while InModifica is False, which stops the timer; it
        ' is re-enabled only after that. The refresh button then becomes disabled at the next
        ' tick.
        DTP_DataOra_PC.Value = Now
        TimerDataOra.Enabled = True

    End Sub

    Private Sub DTP_DataOra_PC_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DTP_DataOra_PC.ValueChanged

        ' A change made outside the timer tick freezes the clock display and re-enables the
        ' refresh button.
        If InModifica = False Then TimerDataOra.Enabled = False
        Button_Refresh.Enabled = Not TimerDataOra.Enabled

    End Sub

    Private Sub TimerDataOra_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerDataOra.Tick

        ' InModifica marks this change as programmatic, so the ValueChanged handler keeps the
        ' timer running.
        InModifica = True
        DTP_DataOra_PC.Value = Now
        InModifica = False

    End Sub

    Private Sub CB_Stagione_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Stagione.CheckedChanged

        ' When the automatic season bit is on, the manual season selector cannot be used.
        DUD_Stagione.Enabled = Not CB_Stagione.Checked

    End Sub

    Private Sub ButtonClock_Click_I(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonClock_I.Click

        ' A visible label means that season picker was not edited since SetDTP, and the send is
        ' abandoned without a message.
        If Label_H_FE.Visible Then Exit Sub
        If Label_H_FI.Visible Then Exit Sub
        If Label_H_IE.Visible Then Exit Sub
        If Label_H_II.Visible Then Exit Sub
        If CheckData(DTP_II.Value, DTP_FI.Value, DTP_IE.Value, DTP_FE.Value) = False Then MsgBox("Impostazione date stagioni non corretta", MsgBoxStyle.Critical) : Exit Sub
        Dim DataOraProgOraria_PC As String = ""

        ' The picker value is kept only if it is more than 2 seconds away from the current time,
        ' for example after the user froze and edited it; it is later passed to Chiamata(270).
        If Math.Abs((Now - DTP_DataOra_PC.Value).TotalSeconds) > 2 Then DataOraProgOraria_PC = DTP_DataOra_PC.Value

        NoClose = True
        ButtonClock_I.Enabled = False
        ButtonClock_L.Enabled = False
        P_ChangeSlave.Enabled = False
        CursorON(True, QWE(264))

        Call LoadProgOrFrom("FORM")
        ' Form values are loaded into CfgProgOr and then packed into DatiTX, which the next
        ' SendCommand sends.
        Call SendProgOrTo("BOARD")

        If SendCommand(0, 42, False, False) = False Then GoTo L0

        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(Cfg.IndSlave1)
        If CONN_DIR Then DatiTX.Add(0) Else DatiTX.Add(Cfg.IndSlave2)
        DatiTX.Add(0)

        If SendCommand(0, 43, False, False) = False Then GoTo L0

        ' The board's own reply, not the form, becomes CfgProgOr before it is saved and shown.
        Call LoadProgOrFrom("BOARD")
        If DB_Exist Then Call SendProgOrTo("DB")
        Call SendProgOrTo("FORM")

        If Ind_L1 > 0 OrElse Ind_L2 > 0 Then ListSlave.Add(Ind_L1) : ListSlave.Add(Ind_L2)
        Chiamata(220, "")

        If DataOraProgOraria_PC <> "" Then Chiamata(270, DataOraProgOraria_PC)

        FlashBorder(GB1, "Lime", 5, 0.5)
        CursorOFF(True, True)
        GoTo L1
L0:     CursorOFF(True, True)
        ShowMsgBoxError(QWE(265))

L1:     ButtonClock_L.Enabled = True
        P_ChangeSlave.Enabled = True
        ' The send button comes back only for a direct connection or when both slave addresses are
        ' 0.
        If CONN_DIR OrElse (Ind_L1 = 0 AndAlso Ind_L2 = 0) Then ButtonClock_I.Enabled = True
        NoClose = False

    End Sub

    Private Sub ButtonClock_Click_L(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonClock_L.Click

        NoClose = True
        ButtonClock_I.Enabled = False
        ButtonClock_L.Enabled = False
        P_ChangeSlave.Enabled = False
        CursorON(True, QWE(266))

        LoadString(MATRICOLA_MASTER, 7)
        ' In a single-line If, everything after Then up to Else is conditional, so both zero bytes
        ' or both slave bytes are added together.
        If CONN_DIR Then DatiTX.Add(0) : DatiTX.Add(0) Else DatiTX.Add(Cfg.IndSlave1) : DatiTX.Add(Cfg.IndSlave2)
        DatiTX.Add(0)

        If SendCommand(0, 43, False, False) = False Then
            CursorOFF(True, True)
            ShowMsgBoxError(QWE(267))

        Else

            Call LoadProgOrFrom("BOARD")
            If DB_Exist Then Call SendProgOrTo("DB")
            Call SendProgOrTo("FORM")
            If Ind_L1 > 0 OrElse Ind_L2 > 0 Then ListSlave.Add(Ind_L1) : ListSlave.Add(Ind_L2)
            Chiamata(221, "")
            FlashBorder(GB1, "Lime", 5, 0.5)
            CursorOFF(True, True)
        End If
        ButtonClock_L.Enabled = True
        P_ChangeSlave.Enabled = True
        If CONN_DIR OrElse (Ind_L1 = 0 AndAlso Ind_L2 = 0) Then ButtonClock_I.Enabled = True
        NoClose = False

    End Sub

End Class
