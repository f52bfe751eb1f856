' Lets the user choose which slaves on the bus receive a firmware file, and then sends it. The
' grid DGV_FW holds the slave number in column 0, the first-level tick in column 1 and the
' second-level tick in column 2. The click handlers keep those ticks consistent with each other.
' ButtonInviaFW_Click reads the ticks and either probes each ticked slave and hands the detected
' ones to InviaFirmware_eKronos, or builds a bitmask of slaves and calls SendFW. After SendFW, the
' remaining work passes to timers. Form-level fields such as CmdFW, FW_DoubleLevel, ListSlave and
' WrongFW carry state between these steps.
Partial Public Class FrmBririzo
    Inherits System.Windows.Forms.Form

#Region "Firmware Bririzo (via Seriale)"

#Region "Firmware"

    ''' <summary>A firmware target tick: the column's TrueValue, or True, which a cell clicked with the mouse holds under Mono.</summary>
    Private Shared Function Ticked(ByVal Value As Object) As Boolean
        ' OrElse returns True at once for a value equal to Checked, so the Boolean comparison only
        ' decides the remaining cases.
        Return Value = CheckState.Checked OrElse Value = True
    End Function

    Private Sub ButtonDeselect2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeselect2.Click
        ' Focus moves off the grid first, so the loop does not write into a cell that is still
        ' being edited.
        Label23.Focus()
        ' Rows are walked 1-based and read at r - 1; an empty grid runs no iterations.
        For r As Integer = 1 To DGV_FW.Rows.Count
            If Ticked(DGV_FW("Column_L2", r - 1).Value) Then DGV_FW("Column_L2", r - 1).Value = CheckState.Unchecked
        Next
    End Sub

    Private Sub DGV_FW_CellMouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DGV_FW.CellMouseDoubleClick
        ' A double click only takes focus away from the grid, which ends any edit the clicks
        ' started.
        Label1.Focus()
    End Sub

    ''' <summary>
    ''' Keeps the second-level tick dependent on the first-level tick in the same row, so a
    ''' second-level tick can exist only where the first-level tick is set.
    ''' </summary>
    Private Sub DGV_FW_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_FW.CellContentClick
        ' Column 0 holds the slave number and is never toggled here; row -1 is the header.
        If e.ColumnIndex = 0 Then Exit Sub
        If e.RowIndex < 0 Then Exit Sub
        If DGV_FW.Columns("Column_L2").Visible = False Then Exit Sub
        If DGV_FW.CurrentCell.ReadOnly Then Exit Sub

        If ComboBox1.Text = QWE(4) AndAlso Column_L2.Visible Then
            ' Leaving the grid ends the check-box edit, so CurrentCell.Value read below is the
            ' state the click produced.
            Label1.Focus()

            ' A click on the second-level column: Indeterminate collapses to Unchecked, and the
            ' tick is cleared again when the row's first-level tick is off.
            If DGV_FW.CurrentCell.ColumnIndex = 2 Then
                If DGV_FW.CurrentCell.Value = CheckState.Indeterminate Then DGV_FW.CurrentCell.Value = CheckState.Unchecked
                If DGV_FW("Column_L1", DGV_FW.CurrentCell.RowIndex).Value = CheckState.Unchecked Then DGV_FW.CurrentCell.Value = CheckState.Unchecked
            Else
                ' A click on the first-level column: unticking it clears and locks the
                ' second-level cell, and re-ticking it unlocks that cell only while it is still
                ' unticked.
                If DGV_FW.CurrentCell.Value = CheckState.Unchecked Then
                    If Not (DGV_FW("Column_L2", DGV_FW.CurrentCell.RowIndex).ReadOnly) Then
                        DGV_FW("Column_L2", DGV_FW.CurrentCell.RowIndex).Value = CheckState.Unchecked
                        DGV_FW("Column_L2", DGV_FW.CurrentCell.RowIndex).ReadOnly = True
                    End If
                Else
                    If DGV_FW("Column_L2", DGV_FW.CurrentCell.RowIndex).Value = CheckState.Unchecked Then DGV_FW("Column_L2", DGV_FW.CurrentCell.RowIndex).ReadOnly = False  'saranno selezionabili prima gli L1
                End If
            End If
        ElseIf ComboBox1.Text = QWE(57) AndAlso Column_L2.Visible AndAlso Column_L2.ThreeState Then
            ' For this selection the second-level column is three-state, and resetting
            ' Indeterminate to Unchecked keeps a click from leaving a cell in the third state.
            Label1.Focus()

            If DGV_FW.CurrentCell.Value = CheckState.Indeterminate Then DGV_FW.CurrentCell.Value = CheckState.Unchecked
        End If
    End Sub

    Private Sub ButtonInviaFW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonInviaFW.Click
        ' Clears the stop flag so a stop requested during an earlier transfer does not carry over.
        STOP_FW = False

        ' Grid rows go back to white before a new run, because ColorSlave paints single rows by
        ' slave number.
        SetDGVColor(DGV_FW, Color.White)
        ' If the selection matches no case below, CmdFW stays 0, no mask is built and ListSlaveFW
        ' reaches SendFW as Nothing.
        CmdFW = 0
        FW_DoubleLevel = False

        Select Case ComboBox1.Text
            Case QWE(138)
                CmdFW = 16                                      'restituisce "Richiedi FW a Seriale", non l'indice
            Case QWE(139), QWE(47), "MBUS"
                CmdFW = 17                                      'restituisce "Invia FW a Seriale", non l'indice
            Case QWE(4), QWE(57)
                CmdFW = 17                                      'restituisce "Invia FW a Seriale", non l'indice
                ' Two-level sending is chosen as soon as any row has a second-level tick; with
                ' that column hidden it stays single-level.
                If Column_L2.Visible Then
                    For r2 As Integer = 1 To DGV_FW.RowCount
                        If Ticked(DGV_FW(2, r2 - 1).Value) Then
                            FW_DoubleLevel = True
                            Exit For
                        End If
                    Next
                End If
        End Select

        ' Every command other than 16 needs at least one first- or second-level tick, otherwise
        ' the run stops with a message.
        If CmdFW <> 16 Then         'Invio FW (Monolivello o Doppio Livello)
            'RICONTROLLO CHE CI SIA ALMENO UNO SPORTELLO SELEZIONATO
            Dim Trovato As Boolean = False      'riabilita check in seguito a lettura eventuale file\funzione Droppalepalle
            For r1 As Integer = 1 To DGV_FW.Rows.Count
                If Ticked(DGV_FW(1, r1 - 1).Value) OrElse Ticked(DGV_FW(2, r1 - 1).Value) Then Trovato = True : Exit For
            Next
            If Trovato = False Then
                MsgBox(QWE(89), MsgBoxStyle.Critical)
                Exit Sub
            End If
            '---------------------------------------------------

        End If


        ' This branch probes each ticked slave, sorts the replies by the version word they carry,
        ' and always ends with Exit Sub, so it never reaches the bitmask path below.
        If ComboBox1.Text = "Kronos" Then           'Invio FW a più Kronos
            'controlli se contiene residuo di 6.23
            FoundFw623 = False
            For r2 As Integer = 1 To Tab_eKronos.Count
                ' Backslashes become forward slashes so GetFileNameWithoutExtension splits on
                ' either separator, e.g. "C:\fw\abc.bin" gives "abc" before it is compared with
                ' each table entry.
                If Tab_eKronos(r2 - 1).FW = IO.Path.GetFileNameWithoutExtension(Label37.AccessibleDescription.Replace("\", "/")) Then
                    FoundFw623 = True
                    Exit For
                End If
            Next
            If FoundFw623 AndAlso Not CheckFileIcons(Label37.AccessibleDescription) Then
                MsgBox(QWE(447), MsgBoxStyle.Critical)
                Exit Sub
            End If

            KronosDetected.Clear()
            eKronosDetected.Clear()
            ' Collects slaves that answered with a 4-byte reply; these are reported and unticked.
            Dim Multislave As New ArrayList

            CursorON(True, QWE(44))
            EnableAll(False)

            ' If the command fails, busy state and UI are restored and both detected lists are
            ' emptied before leaving.
            If SendCommand(0, 37, True, False) = False Then
                CursorOFF(True, True)
                EnableAll(True)
                MsgBox(QWE(281), MsgBoxStyle.Critical)
                KronosDetected.Clear() : eKronosDetected.Clear() : Exit Sub
            End If

            Dim I As Integer, J As Byte, slaveair As Integer
            Dim datirxprov As Byte()
            Dim SlaveN As Byte
            Dim FW_L3BIS As Integer
            Dim FWstring As String
            Dim FWclockstring As String

            ' Column 0 tags mark rows already at the target firmware ("K" or "eK"), and column 1
            ' tags hold the clock firmware string; both are blanked so marks from an earlier run
            ' do not survive.
            For I = 1 To DGV_FW.Rows.Count
                DGV_FW(0, I - 1).Tag = ""
                DGV_FW(1, I - 1).Tag = ""
            Next

            ' J is a cursor into DatiRX shared across rows, so replies are expected in the order
            ' of the ticked rows. Example: rows for slaves 3 and 5 ticked, replies [3, 5]: slave 3
            ' matches at J = 1, J becomes 2, and slave 5 is found there.
            J = 1
            For slaveair = 1 To DGV_FW.Rows.Count
                If Ticked(DGV_FW(1, slaveair - 1).Value) Then
                    ' When no reply matches, this loop runs to the end and leaves J past
                    ' DatiRX.Count, so later ticked rows find nothing either.
                    For J = J To DatiRX.Count
                        datirxprov = DatiRX(J - 1)              'creo buffer temporaneo
                        SlaveN = 0
                        ' A 4-byte reply carries the slave address in its last byte (index 3)
                        ' rather than in byte 0.
                        If datirxprov.Length = 4 Then
                            SlaveN = datirxprov(3)              'prendo indirizzo slave (4° byte invece dei canonici 4+64)
                            If SlaveN = DGV_FW(0, slaveair - 1).Value Then
                                'aggiungo alla lista degli slave NON funzionanti
                                Multislave.Add(DGV_FW(0, slaveair - 1).Value)       'slave audio non rispondeva al comando
                                DGV_FW(1, slaveair - 1).Value = CheckState.Unchecked
                                J += 1
                                Exit For
                            End If
                        Else
                            SlaveN = datirxprov(0)              'prendo indirizzo slave
                            If SlaveN = DGV_FW(0, slaveair - 1).Value Then
                                ' Short replies are padded to 65 bytes with zeros, so indexes
                                ' 61–64 exist. A 40-byte reply therefore yields FW_L3BIS = 0 and
                                ' falls into the first case.
                                If datirxprov.Length < 65 Then ReDim Preserve datirxprov(64)        'fix su Kronos (4.45 e anteriore) che crasha su "Leggi Eventi"
                                ' Little-endian 16-bit word: bytes 0x6F, 0x02 give 111 + 2 * 256 =
                                ' 623.
                                FW_L3BIS = datirxprov(61) + datirxprov(62) * 256
                                FWstring = FW_to_string(datirxprov(12), datirxprov(13))
                                FWclockstring = FW_to_string(datirxprov(63), datirxprov(64))
                                ' A row whose word matches no case is added to neither detected
                                ' list and gets no tag.
                                Select Case FW_L3BIS
                                    Case 0, 545          'Kronos 450 o 450+
                                        KronosDetected.Add(DGV_FW(0, slaveair - 1).Value)
                                        If Label1.Text = FWstring Then DGV_FW(0, slaveair - 1).Tag = "K"       'segna quelli che sono già col FW giusto
                                    Case 623            'eKronos
                                        eKronosDetected.Add(DGV_FW(0, slaveair - 1).Value)
                                        If Label37.Text = FWstring Then DGV_FW(0, slaveair - 1).Tag = "eK"     'segna quelli che sono già col FW giusto
                                        ' The clock version of these slaves is kept in the column
                                        ' 1 tag of the row.
                                        DGV_FW(1, slaveair - 1).Tag = FWclockstring
                                End Select
                                ' Advancing J past the matched reply makes the next ticked row
                                ' search from the following reply.
                                J += 1
                                Exit For
                            End If
                        End If
                    Next
                End If
            Next

            CursorOFF(True, True)
            EnableAll(True)

            Dim tmp As String
            tmp = ""
            If Multislave.Count > 0 Then
                For I = 1 To Multislave.Count
                    tmp &= Multislave(I - 1) & ", "
                Next
                ' Drops the trailing ", ", e.g. "3, 7, " becomes "3, 7".
                tmp = tmp.Remove(tmp.Length - 2)
                ' With nothing detected the run ends after the message; otherwise OK continues
                ' with the detected slaves and Cancel ends it.
                If KronosDetected.Count = 0 AndAlso eKronosDetected.Count = 0 Then      'tra gli slave auto non trova Kronos/eKronos
                    MsgBox(QWE(448) & ControlChars.NewLine & tmp, MsgBoxStyle.Critical)

                    Exit Sub
                Else
                    Dim rit As MsgBoxResult = MsgBox(QWE(448) & ControlChars.NewLine & tmp, MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical)
                    If rit = MsgBoxResult.Ok Then

                    Else
                        'premuto STOP - ANNULLA
                        Exit Sub
                    End If
                End If
            End If

            tmp = ""
            For I = 1 To DGV_FW.Rows.Count
                ' Gathers the numbers of slaves tagged as already carrying the target firmware.
                If DGV_FW(0, I - 1).Tag <> "" Then
                    tmp &= DGV_FW(0, I - 1).Value & ", "
                End If
            Next
            If tmp <> "" Then
                tmp = tmp.Remove(tmp.Length - 2)
                Dim rit As MsgBoxResult = MsgBox(QWE(479) & ControlChars.NewLine & tmp, MsgBoxStyle.Information Or MsgBoxStyle.YesNo)
                ' Answering No removes those slaves from the detected lists and unticks them; Yes
                ' sends to them as well.
                If rit = MsgBoxResult.No Then
                    'rimuove Slave già col FW ok da lista invio
                    For I = 1 To DGV_FW.Rows.Count
                        Select Case DGV_FW(0, I - 1).Tag
                            Case "K"
                                KronosDetected.Remove(DGV_FW(0, I - 1).Value)
                                DGV_FW(1, I - 1).Value = CheckState.Unchecked
                                DGV_FW.RefreshEdit()
                            Case "eK"
                                eKronosDetected.Remove(DGV_FW(0, I - 1).Value)
                                DGV_FW(1, I - 1).Value = CheckState.Unchecked
                                DGV_FW.RefreshEdit()
                        End Select
                    Next
                End If
            End If

            ' InviaFirmware_eKronos runs only if at least one slave is still left to update.
            If KronosDetected.Count + eKronosDetected.Count > 0 Then
                InviaFirmware_eKronos()
            End If

            Exit Sub
        End If


        ' When the grid is hidden here, only a notice is shown and execution continues without the
        ' confirmation prompt.
        If DCD = True OrElse Form1.DatabaseDataSet.TabAnagraficaMaster(0).Comunicazione = "Internet" Then
            If Not DGV_FW.Visible Then
                MsgBox(QWE(140), MsgBoxStyle.Exclamation)
            Else
                'conferma operazione
                If MsgBox(QWE(141), MsgBoxStyle.Exclamation Or MsgBoxStyle.OkCancel) <> vbOK Then Exit Sub
                '-------------------
            End If
        Else
            If DGV_FW.Visible Then
                'conferma operazione
                If MsgBox(QWE(141), MsgBoxStyle.Exclamation Or MsgBoxStyle.OkCancel) <> vbOK Then Exit Sub
                '-------------------
            End If
        End If

        EnableAll(False)

        Dim ListSlaveFW() As Byte = Nothing
        ' Single-level mask: 32 bytes, one bit per slave. Slave n sets bit (n - 1) Mod 8 of byte
        ' (n - 1) \ 8, e.g. n = 10 sets bit 1 of byte 1 (value 2).
        If CmdFW = 17 AndAlso FW_DoubleLevel = False Then
            ReDim ListSlaveFW(31)
            For nu As Byte = 1 To DGV_FW.Rows.Count
                If Ticked(DGV_FW(1, nu - 1).Value) Then
                    Dim n As Byte = Val(DGV_FW(0, nu - 1).Value)
                    ' Each first-level slave is queued in ListSlave as a pair: its number followed
                    ' by 0.
                    ListSlave.Add(n)
                    ListSlave.Add(0)
                    Dim posiz_x As Byte = (n - 1) \ 8
                    Dim posiz_y As Byte = (n - 1) Mod 8
                    ListSlaveFW(posiz_x) = ListSlaveFW(posiz_x) Or 2 ^ posiz_y
                End If
            Next
        ElseIf FW_DoubleLevel Then
            ' Two-level mask: bytes 0–31 hold first-level ticks and bytes 32–63 hold second-level
            ' ticks, using the same bit layout.
            ReDim ListSlaveFW(63)
            For nu As Byte = 1 To DGV_FW.Rows.Count
                If Ticked(DGV_FW(1, nu - 1).Value) Then
                    Dim n As Byte = Val(DGV_FW(0, nu - 1).Value)
                    ListSlave.Add(n)
                    ListSlave.Add(0)
                    Dim posiz_x As Byte = (n - 1) \ 8
                    Dim posiz_y As Byte = (n - 1) Mod 8
                    ListSlaveFW(posiz_x) = ListSlaveFW(posiz_x) Or 2 ^ posiz_y
                End If
            Next
            For nu As Byte = 1 To DGV_FW.Rows.Count
                If Ticked(DGV_FW(2, nu - 1).Value) Then
                    Dim n As Byte = Val(DGV_FW(0, nu - 1).Value)
                    Dim posiz_x As Byte = (n - 1) \ 8
                    Dim posiz_y As Byte = (n - 1) Mod 8
                    ' The second-level bits are offset by 32 bytes, e.g. slave 10 sets bit 1 of
                    ' byte 33. These rows are not added to ListSlave.
                    ListSlaveFW(posiz_x + 32) = ListSlaveFW(posiz_x + 32) Or 2 ^ posiz_y
                End If
            Next
        End If


        CursorON(True, QWE(142))

        Dim PathDataFile As String = Label1.AccessibleDescription

        Try
            ' Any exception from CreaFileDat is turned into WrongFW = True, which the next check
            ' handles like a bad firmware file.
            CreaFileDat(PathDataFile)
        Catch
            WrongFW = True
        End Try

        If WrongFW = True Then
            CursorOFF(True, True)
            DGV_FW.Enabled = True
            MsgBox(QWE(137), MsgBoxStyle.Critical)
            EnableAll(True)
            ' ListSlave is emptied on this abort so entries queued above do not leak into the next
            ' attempt.
            ListSlave.Clear()
            Exit Sub
        End If

        'deciderò come comportarmi a seconda del Set di Sportelli Abilitati\degli slave connessi//forzo l'Invio FW alla lista selezionata su DGV anche se non sa 
        'quali siano effettivamente connessi (al max 252)
        DGV_FW.Enabled = True
        Form1.StatusLabel.Text = QWE(143)

        'Librerie per l'invio FW
        If SendFW(PathDataFile, CmdFW, ListSlaveFW, myPB) = True Then
            ' Runs only after SendFW reported success; the follow-up below depends on grid
            ' visibility and link type.
            Chiamata(160, "")

            If DGV_FW.Visible = False Then
                Form1.StatusPB.Style = ProgressBarStyle.Marquee
                If DCD = True Then
                    ' For a hidden grid the follow-up is left to a timer, except over TCP/IP,
                    ' where the board is disconnected at once.
                    Timer5.Enabled = True     'apre timer attesa risposta Kronos/Master dopo reset
                ElseIf Internet.InternetSelected Then   'TCP/IP
                    Internet.DisConnectBoard()
                    CursorOFF(True, True)
                    Form1.StatusLabel.Text = QWE(617)
                    MsgBox(QWE(146))
                    EnableAll(True)
                    ' The installation form is set back to its disconnected state, so read, send
                    ' and password actions stay off until the user reconnects.
                    With FrmInstallazione
                        .ButtonConnetti.Text = QWE(504)
                        .ButtonLeggi.Enabled = False
                        .ButtonInvia.Enabled = False
                        .ButtonGestionePassword.Enabled = False
                    End With
                Else
                    TimerMN.Enabled = True
                End If
            Else
                Form1.StatusPB.Style = ProgressBarStyle.Marquee
                Form1.StatusLabel.Text = QWE(143)
                Wait(4)   'attende xxx sec e poi entra in timerL1 e scate TimerMN ppoi fa Reset Kronos da FL e riscarica la pagina principale delle casse (schede scarrellate GRIGIE)
                ' With the grid visible, TimerL1 takes over after a fixed 4-second wait.
                TimerL1.Enabled = True
            End If
        Else
            ' On failure the queued slaves are discarded and the UI is re-enabled.
            ListSlave.Clear()
            CursorOFF(True, True)
            ShowMsgBoxError(QWE(144))
            EnableAll(True)
        End If

    End Sub


    ''' <summary>
    ''' Paints the first row whose column 0 equals Num; if no row matches, nothing changes.
    ''' </summary>
    Private Sub ColorSlave(ByVal Num As Byte, ByVal C As Color)
        For n As Integer = 1 To DGV_FW.Rows.Count
            If DGV_FW(0, n - 1).Value = Num Then
                SetDGVRowColor(DGV_FW.Rows(n - 1), C)
                Exit For
            End If
        Next
    End Sub


#End Region

#End Region

End Class
