' Moves the plant's hourly programs and its clock and season settings between the form, the first
' configuration row of the database and a remote board. Each board exchange calls
' LoadString(MATRICOLA_MASTER, 7), appends two address bytes (0 and 0 on a direct connection,
' otherwise CfgGen's slave addresses) and a block selector, then calls SendCommand: 42 sends data
' and 43 reads a reply from DatiRX. Selector 0 carries the clock and season settings, and
' selectors 1 to 3 each carry 84 bytes of the 252-byte ProgrammiOrari array. ProgramsView and
' ButtonInvia_Click convert between that array and the red or transparent labels of the hour
' panels. Each handler sets NoClose and disables its buttons during the exchange, and restores
' them at its Fine label whether the exchange succeeded or failed.
Partial Public Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Destination selects one of three targets for the values held in CfgProgOr, and any other
    ''' string does nothing. "DB" and "FORM" act at once, but "BOARD" only appends the clock frame
    ''' to DatiTX, so the caller must follow it with SendCommand(0, 42, ...), as ButtonClock_I_Click
    ''' does.
    ''' </summary>
    Public Sub SendProgOrTo(ByVal Destination As String)

        Select Case Destination
            Case "DB"
                ' Only the first row of DS_Row_CfgGen is written. The table adapter then pushes
                ' the change, and FillOrd reloads Form1's TabGestioneImpianto table from the
                ' database.
                DS_Row_CfgGen.Item(0).ImpostazProgOraria = CfgProgOr.ImpostazProgOraria
                DS_Row_CfgGen.Item(0).DataInizioInverno = CfgProgOr.DataInizioInverno
                DS_Row_CfgGen.Item(0).DataFineInverno = CfgProgOr.DataFineInverno
                DS_Row_CfgGen.Item(0).DataInizioEstate = CfgProgOr.DataInizioEstate
                DS_Row_CfgGen.Item(0).DataFineEstate = CfgProgOr.DataFineEstate
                Try
                    Form1.TabGestioneImpiantoTableAdapter.Update(DS_Row_CfgGen)
                    Form1.TabGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabGestioneImpianto)
                Catch
                    ' Any exception from the update or the reload is passed to ErrorDB and is not
                    ' rethrown.
                    ErrorDB("")
                End Try
            Case "BOARD"
                Dim GG_I, MM_I, GG_F, MM_F, GG_IE, MM_IE, GG_FE, MM_FE As Byte

                Dim P_DD As Byte
                Dim P_MM As Byte
                Dim P_YY As Byte
                Dim P_Ora As Byte
                Dim P_Min As Byte
                Dim P_Sec As Byte
                ' After the LoadString prefix the frame has 18 bytes: two address bytes, selector
                ' 0, the settings byte, six date and time bytes and eight season bytes.
                LoadString(MATRICOLA_MASTER, 7)
                If CONN_DIR Then
                    DatiTX.Add(0)
                Else
                    DatiTX.Add(CfgGen.IndSlave1)
                End If
                If CONN_DIR Then
                    DatiTX.Add(0)
                Else
                    DatiTX.Add(CfgGen.IndSlave2)
                End If
                DatiTX.Add(0)
                DatiTX.Add(CfgProgOr.ImpostazProgOraria)
                ' The PC date string (dd/MM/yyyy HH:mm:ss) is read at fixed offsets: day at 0,
                ' month at 3, the year's last two digits at 8, hour at 11, minute at 14, second at
                ' 17. It is sent as year, month, day and then hour, minute, second.
                P_YY = CByte(CfgProgOr.DataOraProgOraria_PC.Substring(8, 2))
                P_MM = CByte(CfgProgOr.DataOraProgOraria_PC.Substring(3, 2))
                P_DD = CByte(CfgProgOr.DataOraProgOraria_PC.Substring(0, 2))

                P_Ora = CByte(CfgProgOr.DataOraProgOraria_PC.Substring(11, 2))
                P_Min = CByte(CfgProgOr.DataOraProgOraria_PC.Substring(14, 2))
                P_Sec = CByte(CfgProgOr.DataOraProgOraria_PC.Substring(17, 2))

                ' Season strings use different offsets from the PC date: month at offset 0 and day
                ' at offset 3, so "03/21" gives day 21 and month 3. GG_I and MM_I hold the summer
                ' start, GG_F and MM_F the summer end, GG_IE and MM_IE the winter start, and GG_FE
                ' and MM_FE the winter end.
                GG_I = CByte(CfgProgOr.DataInizioEstate.Substring(3, 2))
                MM_I = CByte(CfgProgOr.DataInizioEstate.Substring(0, 2))

                GG_F = CByte(CfgProgOr.DataFineEstate.Substring(3, 2))
                MM_F = CByte(CfgProgOr.DataFineEstate.Substring(0, 2))

                GG_IE = CByte(CfgProgOr.DataInizioInverno.Substring(3, 2))
                MM_IE = CByte(CfgProgOr.DataInizioInverno.Substring(0, 2))

                GG_FE = CByte(CfgProgOr.DataFineInverno.Substring(3, 2))
                MM_FE = CByte(CfgProgOr.DataFineInverno.Substring(0, 2))
                DatiTX.Add(P_YY)            'Prima e l'ANNO, il MESE  e il GIORNO
                DatiTX.Add(P_MM)
                DatiTX.Add(P_DD)

                DatiTX.Add(P_Ora)           'Poi sono le ORE, i MINUTI e i SECONDI DELL'IMPIANTO
                DatiTX.Add(P_Min)
                DatiTX.Add(P_Sec)

                ' Season bytes are sent day before month, in the order summer start, summer end,
                ' winter start, winter end.
                DatiTX.Add(GG_I)
                DatiTX.Add(MM_I)
                DatiTX.Add(GG_F)
                DatiTX.Add(MM_F)
                DatiTX.Add(GG_IE)
                DatiTX.Add(MM_IE)
                DatiTX.Add(GG_FE)
                DatiTX.Add(MM_FE)
            Case "FORM"
                ' Bits 1 and 2 of the settings byte give the DUD_Stagione value, bit 3 checks
                ' CB_Stagione and bit 4 checks CB_Ora. For 26 (binary 11010), 26 \ 2 = 13 and 13
                ' And 3 = 1; both boxes are checked because 26 And 8 = 8 and 26 And 16 = 16 are
                ' non-zero.
                CC(DUD_Stagione, (CfgProgOr.ImpostazProgOraria \ 2) And &H3)

                CB_Stagione.Checked = CfgProgOr.ImpostazProgOraria And &H8
                CB_Ora.Checked = CfgProgOr.ImpostazProgOraria And &H10

                LabelDataOraScheda.Text = CfgProgOr.DataOraProgOraria_Scheda

                ' Each season date is paired with its own Label_H_ label, and ButtonClock_I_Click
                ' refuses to send while any of those four labels is visible.
                SetDTP(DTP_II, CfgProgOr.DataInizioInverno, Label_H_II)
                SetDTP(DTP_FI, CfgProgOr.DataFineInverno, Label_H_FI)
                SetDTP(DTP_IE, CfgProgOr.DataInizioEstate, Label_H_IE)
                SetDTP(DTP_FE, CfgProgOr.DataFineEstate, Label_H_FE)
        End Select
    End Sub

    Private Sub ButtonLeggi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLeggi.Click
        ' NoClose stays True and the buttons, GB1 and P_ChangeSlave stay disabled until Fine,
        ' covering all three reads.
        NoClose = True

        ButtonLeggi.Enabled = False
        ButtonInvia.Enabled = False
        GB1.Enabled = False
        P_ChangeSlave.Enabled = False

        CursorON(True, QWE(260))

        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then
            DatiTX.Add(0)
        Else
            DatiTX.Add(CfgGen.IndSlave1)
        End If
        If CONN_DIR Then
            DatiTX.Add(0)
        Else
            DatiTX.Add(CfgGen.IndSlave2)
        End If
        DatiTX.Add(1)
        ' Selector 1 requests the first block. If any SendCommand fails, the remaining reads are
        ' skipped and control jumps to the error message.
        If SendCommand(0, 43, False, False) = False Then GoTo IrriconoscibileLeggi

        ' The first 84 bytes of each reply land at offsets 0, 84 and 168 for blocks 1, 2 and 3,
        ' filling all 252 bytes of ProgrammiOrari. ConstrainedCopy needs the reply to hold at
        ' least 84 bytes.
        Array.ConstrainedCopy(DatiRX.Item(0), 0, ProgrammiOrari, 0, 84)

        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then
            DatiTX.Add(0)
        Else
            DatiTX.Add(CfgGen.IndSlave1)
        End If
        If CONN_DIR Then
            DatiTX.Add(0)
        Else
            DatiTX.Add(CfgGen.IndSlave2)
        End If
        DatiTX.Add(2)
        If SendCommand(0, 43, False, False) = False Then GoTo IrriconoscibileLeggi

        Array.ConstrainedCopy(DatiRX.Item(0), 0, ProgrammiOrari, 84, 84)

        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then
            DatiTX.Add(0)
        Else
            DatiTX.Add(CfgGen.IndSlave1)
        End If
        If CONN_DIR Then
            DatiTX.Add(0)
        Else
            DatiTX.Add(CfgGen.IndSlave2)
        End If
        DatiTX.Add(3)

        If SendCommand(0, 43, False, False) = False Then GoTo IrriconoscibileLeggi

        Array.ConstrainedCopy(DatiRX.Item(0), 0, ProgrammiOrari, 168, 84)

        ' The grid is redrawn only after all three blocks have arrived, so a failed read leaves
        ' the panels as they were.
        ProgramsView()

        CursorOFF(True, True)

        FlashProgOr(Panel1, True)

        ' The current slave addresses are queued in ListSlave before Chiamata(230, ""), and only
        ' on the success path.
        ListSlave.Add(CByte(Ind_L1))
        ListSlave.Add(CByte(Ind_L2))
        Chiamata(230, "")

        GoTo Fine
' This label is reached only from a failed SendCommand. Execution then falls through into Fine, so
' the controls are re-enabled on both paths.
IrriconoscibileLeggi:
        CursorOFF(True, True)
        ShowMsgBoxError(QWE(261))
Fine:

        ButtonLeggi.Enabled = True
        ButtonInvia.Enabled = True
        GB1.Enabled = True
        P_ChangeSlave.Enabled = True

        NoClose = False
    End Sub

    Private Sub ButtonInvia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonInvia.Click
        NoClose = True

        ButtonLeggi.Enabled = False
        ButtonInvia.Enabled = False
        GB1.Enabled = False
        P_ChangeSlave.Enabled = False

        CursorON(True, QWE(262))

        ' Som holds one value per slave row (21 rows) and per hour slot (48 slots). Each value is
        ' the number of red labels in that slot, and slots not found on the form stay 0.
        Dim Som(20, 47) As Byte

        Dim i As Byte

        For Each MyControl As Object In Panel1.Controls
            If TypeOf (MyControl) Is Panel Then
                ' Only LightGreen slave panels are read. Rows of any other slave stay 0 and are
                ' written to the board as zero bytes.
                If CType(MyControl.BackColor, Color) = Color.LightGreen Then

                    ' The slave number is the panel name after its first character, so a panel
                    ' named P3 fills row 2.
                    Dim A_Slave As Byte = MyControl.Name.Substring(1)

                    For Each P As Panel In MyControl.Controls
                        ' The hour slot comes from characters 4 and 5 of the inner panel name and
                        ' is also one-based.
                        Dim OraP As Byte = CByte(P.Name.Substring(4, 2))

                        For Each L As System.Windows.Forms.Label In P.Controls
                            If L.BackColor = Color.Red Then
                                Som(A_Slave - 1, OraP - 1) += 1
                            End If
                        Next
                    Next

                End If
            End If
        Next

        i = 0

        For R As Integer = 0 To 20
            For C As Integer = 0 To 47 Step 4
                ' Four consecutive slots pack into one byte, with the lowest slot in the lowest
                ' two bits: slots 2, 1, 0, 2 give 2 + 1*4 + 0*16 + 2*64 = 134. Each row yields 12
                ' bytes, so the 21 rows fill indices 0 to 251.
                ProgrammiOrari(i) = CByte(Som(R, C) + Som(R, C + 1) * CInt(4) + Som(R, C + 2) * CInt(16) + Som(R, C + 3) * CInt(64))
                i += 1
            Next
        Next

        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then
            DatiTX.Add(0)
        Else
            DatiTX.Add(CfgGen.IndSlave1)
        End If
        If CONN_DIR Then
            DatiTX.Add(0)
        Else
            DatiTX.Add(CfgGen.IndSlave2)
        End If
        ' Blocks 1 to 3 are written with command 42, and each carries its 84-byte slice of
        ' ProgrammiOrari after the selector.
        DatiTX.Add(1)

        For i = 0 To 83
            DatiTX.Add(ProgrammiOrari(i))
        Next

        ' If any write fails, the remaining writes and the read-back are skipped, and blocks
        ' already written are left on the board.
        If SendCommand(0, 42, False, False) = False Then GoTo IrriconoscibileInvia

        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then
            DatiTX.Add(0)
        Else
            DatiTX.Add(CfgGen.IndSlave1)
        End If
        If CONN_DIR Then
            DatiTX.Add(0)
        Else
            DatiTX.Add(CfgGen.IndSlave2)
        End If
        DatiTX.Add(2)

        For i = 84 To 167
            DatiTX.Add(ProgrammiOrari(i))
        Next

        If SendCommand(0, 42, False, False) = False Then GoTo IrriconoscibileInvia

        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then
            DatiTX.Add(0)
        Else
            DatiTX.Add(CfgGen.IndSlave1)
        End If
        If CONN_DIR Then
            DatiTX.Add(0)
        Else
            DatiTX.Add(CfgGen.IndSlave2)
        End If
        DatiTX.Add(3)

        For i = 168 To 251
            DatiTX.Add(ProgrammiOrari(i))
        Next

        If SendCommand(0, 42, False, False) = False Then GoTo IrriconoscibileInvia


        ' Once all three writes succeed, the same blocks are read back with command 43 and
        ' redrawn, so the grid shows what the board returns rather than what was clicked.
        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then
            DatiTX.Add(0)
        Else
            DatiTX.Add(CfgGen.IndSlave1)
        End If
        If CONN_DIR Then
            DatiTX.Add(0)
        Else
            DatiTX.Add(CfgGen.IndSlave2)
        End If
        DatiTX.Add(1)
        If SendCommand(0, 43, False, False) = False Then GoTo IrriconoscibileInvia
        Array.ConstrainedCopy(DatiRX.Item(0), 0, ProgrammiOrari, 0, 84)

        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then
            DatiTX.Add(0)
        Else
            DatiTX.Add(CfgGen.IndSlave1)
        End If
        If CONN_DIR Then
            DatiTX.Add(0)
        Else
            DatiTX.Add(CfgGen.IndSlave2)
        End If
        DatiTX.Add(2)
        If SendCommand(0, 43, False, False) = False Then GoTo IrriconoscibileInvia
        Array.ConstrainedCopy(DatiRX.Item(0), 0, ProgrammiOrari, 84, 84)

        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then
            DatiTX.Add(0)
        Else
            DatiTX.Add(CfgGen.IndSlave1)
        End If
        If CONN_DIR Then
            DatiTX.Add(0)
        Else
            DatiTX.Add(CfgGen.IndSlave2)
        End If
        DatiTX.Add(3)

        If SendCommand(0, 43, False, False) = False Then GoTo IrriconoscibileInvia

        Array.ConstrainedCopy(DatiRX.Item(0), 0, ProgrammiOrari, 168, 84)

        ProgramsView()
        CursorOFF(True, True)
        FlashProgOr(Panel1, True)

        ListSlave.Add(CByte(Ind_L1))
        ListSlave.Add(CByte(Ind_L2))
        Chiamata(240, "")

        GoTo Fine
IrriconoscibileInvia:
        CursorOFF(True, True)
        ShowMsgBoxError(QWE(263))
Fine:

        ButtonLeggi.Enabled = True
        ButtonInvia.Enabled = True
        GB1.Enabled = True
        P_ChangeSlave.Enabled = True

        NoClose = False
    End Sub

    Private Sub ButtonClock_I_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClock_I.Click
        ' Sending is refused while any Label_H_ label is visible or CheckData rejects the four
        ' season dates. Nothing has been disabled yet at that point, so there is nothing to
        ' restore.
        If Label_H_FE.Visible = True Then Exit Sub
        If Label_H_FI.Visible = True Then Exit Sub
        If Label_H_IE.Visible = True Then Exit Sub
        If Label_H_II.Visible = True Then Exit Sub

        If CheckData(DTP_II.Value, DTP_FI.Value, DTP_IE.Value, DTP_FE.Value) = False Then
            MsgBox("Impostazione date stagioni non corretta", MsgBoxStyle.Critical)
            Exit Sub
        End If

        NoClose = True

        ButtonClock_I.Enabled = False
        ButtonClock_L.Enabled = False
        P_ChangeSlave.Enabled = False

        CursorON(True, QWE(264))

        ' LoadProgOrFrom("FORM") runs first. SendProgOrTo("BOARD") then builds its frame from
        ' CfgProgOr and leaves it in DatiTX for the SendCommand that follows.
        LoadProgOrFrom("FORM")

        SendProgOrTo("BOARD")

        If SendCommand(0, 42, False, False) = False Then GoTo IrriconoscibileOra

        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then
            DatiTX.Add(0)
        Else
            DatiTX.Add(CfgGen.IndSlave1)
        End If
        If CONN_DIR Then
            DatiTX.Add(0)
        Else
            DatiTX.Add(CfgGen.IndSlave2)
        End If
        DatiTX.Add(0)
        ' The selector 0 read fetches the clock and season block. LoadProgOrFrom("BOARD") takes in
        ' the reply before CfgProgOr is saved to the database (only when DB_Exist) and shown on
        ' the form.
        If SendCommand(0, 43, False, False) = False Then GoTo IrriconoscibileOra

        LoadProgOrFrom("BOARD")

        If DB_Exist Then SendProgOrTo("DB")
        SendProgOrTo("FORM")

        FlashBorder(GB1, "Lime", 5, 0.5)

        CursorOFF(True, True)

        ListSlave.Add(CByte(Ind_L1))
        ListSlave.Add(CByte(Ind_L2))
        Chiamata(220, "")

        GoTo Fine
IrriconoscibileOra:
        CursorOFF(True, True)
        ShowMsgBoxError(QWE(265))
Fine:

        ButtonClock_L.Enabled = True
        P_ChangeSlave.Enabled = True

        ' ButtonClock_I is re-enabled only on a direct connection or when Ind_L1 and Ind_L2 are
        ' both 0. ButtonClock_L and P_ChangeSlave are re-enabled in every case.
        If CONN_DIR = True OrElse (Ind_L1 = 0 AndAlso Ind_L2 = 0) Then ButtonClock_I.Enabled = True

        NoClose = False
    End Sub

    Private Sub ButtonClock_Click_L(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClock_L.Click
        NoClose = True

        ButtonClock_I.Enabled = False
        ButtonClock_L.Enabled = False
        P_ChangeSlave.Enabled = False

        CursorON(True, QWE(266))

        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then
            DatiTX.Add(0)
        Else
            DatiTX.Add(CfgGen.IndSlave1)
        End If
        If CONN_DIR Then
            DatiTX.Add(0)
        Else
            DatiTX.Add(CfgGen.IndSlave2)
        End If
        DatiTX.Add(0)
        If SendCommand(0, 43, False, False) = False Then GoTo IrriconoscibileOra

        LoadProgOrFrom("BOARD")

        If DB_Exist Then SendProgOrTo("DB")
        SendProgOrTo("FORM")

        ' Unlike the other handlers, this one queues the slave addresses only when at least one is
        ' non-zero, but it calls Chiamata(221, "") in either case.
        If Ind_L1 > 0 OrElse Ind_L2 > 0 Then

            ListSlave.Add(CByte(Ind_L1))
            ListSlave.Add(CByte(Ind_L2))
        End If

        Chiamata(221, "")

        FlashBorder(GB1, "Lime", 5, 0.5)

        CursorOFF(True, True)

        GoTo Fine
IrriconoscibileOra:
        CursorOFF(True, True)
        ShowMsgBoxError(QWE(267))
Fine:

        ButtonClock_L.Enabled = True
        P_ChangeSlave.Enabled = True

        If CONN_DIR = True OrElse (Ind_L1 = 0 AndAlso Ind_L2 = 0) Then ButtonClock_I.Enabled = True

        NoClose = False
    End Sub

    Private Sub CB_Stagione_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Stagione.CheckedChanged

        ' While CB_Stagione is checked, the season cannot be set by hand in DUD_Stagione.
        DUD_Stagione.Enabled = Not CB_Stagione.Checked

    End Sub

    ''' <summary>
    ''' Reverses the packing in ButtonInvia_Click: each of the 252 bytes yields four 2-bit values,
    ''' low bits first, and every 12 bytes complete a 48-slot row, so byte 134 gives 2, 1, 0, 2. A
    ''' value of 0 clears all labels in the slot, 1 turns red every label whose name from index 7 on
    ''' is not exactly "U", and 2 turns all of them red. A value of 3 matches no case and leaves the
    ''' labels unchanged.
    ''' </summary>
    Private Sub ProgramsView()
        Dim Som(20, 47) As Byte
        Dim IC, IR As Byte

        For i As Integer = 0 To 251
            Som(IR, IC) = ProgrammiOrari(i) And &H3

            IC += 1
            Som(IR, IC) = (ProgrammiOrari(i) \ 4) And &H3
            IC += 1
            Som(IR, IC) = (ProgrammiOrari(i) \ 16) And &H3
            IC += 1
            Som(IR, IC) = (ProgrammiOrari(i) \ 64) And &H3
            IC += 1

            If IC = 48 Then
                IC = 0
                IR += 1
            End If

        Next

        For Each MyControl As Object In Panel1.Controls
            If TypeOf (MyControl) Is Panel Then
                ' Only LightGreen slave panels are redrawn. Panels map to rows and slots by the
                ' same name rules as in ButtonInvia_Click.
                If CType(MyControl.BackColor, Color) = Color.LightGreen Then

                    Dim A_Slave As Byte = MyControl.Name.Substring(1)

                    For Each P As Panel In MyControl.Controls
                        Dim OraP As Byte = CByte(P.Name.Substring(4, 2))

                        Select Case Som(A_Slave - 1, OraP - 1)
                            Case 0
                                For Each L As System.Windows.Forms.Label In P.Controls
                                    L.BackColor = Color.Transparent
                                Next
                            Case 1
                                For Each L As System.Windows.Forms.Label In P.Controls
                                    If L.Name.Substring(7) = "U" Then
                                        L.BackColor = Color.Transparent
                                    Else
                                        L.BackColor = Color.Red
                                    End If
                                Next
                            Case 2
                                For Each L As System.Windows.Forms.Label In P.Controls
                                    L.BackColor = Color.Red
                                Next

                        End Select
                    Next

                End If
            End If
        Next


    End Sub

    Private Sub Button_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Refresh.Click
        ' Refresh sets the PC time to now and restarts the timer that keeps it current.
        ' Button_Refresh is greyed out on the next tick.
        DTP_DataOra_PC.Value = Now
        TimerDataOra.Enabled = True
    End Sub

    Private Sub DTP_DataOra_PC_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTP_DataOra_PC.ValueChanged
        ' A change made by hand, with InModifica False, stops the live clock so the entered value
        ' is kept. Button_Refresh is enabled exactly when the timer is off.
        If Not InModifica Then TimerDataOra.Enabled = False
        Button_Refresh.Enabled = Not TimerDataOra.Enabled
    End Sub

    Private Sub TimerDataOra_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerDataOra.Tick
        ' InModifica marks the tick's own update, so ValueChanged does not stop the timer.
        InModifica = True
        DTP_DataOra_PC.Value = Now
        InModifica = False
    End Sub

End Class
