' Edits, saves, sends and reads back the grid of slave units (DGV_Ind) shown for one master.
' B_Modifica, B_Annulla and B_Salva run an edit mode held in InModifica: SetColumnsMod unlocks the
' Locazione, Inquilino and CodiceSMS cells, and saving first rejects duplicate SMS codes and then
' writes TabSlave and the table for each unit type. B_Invia_Dati sends each unit's serial, address
' and labels to the master with command 45. B_Leggi reads the master's address table with command
' 6 and brings TabSlave in line with it. NoClose and EnableTast keep the form locked while a
' serial exchange runs, and each path that ends an exchange resets them.
Imports lorvaDex.Chiamate

Partial Public Class FrmBririzo
    Inherits System.Windows.Forms.Form

    Private Sub B_Invia_Dati_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_Invia_Dati.Click
        If SlaveDetected() = False Then Exit Sub

        ' NoClose and the disabled buttons stay set until the Fine label, which the normal end and
        ' both abort paths reach.
        NoClose = True
        EnableTast(False)
        DGV_Ind.ClearSelection()
        SetDGVColor(DGV_Ind, Color.White)
        CursorON(True, SetMenu.QWE(76))
        DGV_Ind.FirstDisplayedScrollingRowIndex = 0

        For I = 1 To DGV_Ind.RowCount
            ' Only types 1 to 5 are sent. The Master (0) and types 6 and 7 are skipped, but their
            ' rows still advance the scroll at the end of the loop.
            If DGV_Ind.Item("Tipo", I - 1).Value > 0 AndAlso DGV_Ind.Item("Tipo", I - 1).Value <= 5 Then 'Master = 0 / Igea = 1 / Grifone = 2 / Centrale Caldaia Filucom = 3 / Caldaia Filucom tradizionale = 4 / Bririzo = 5
                ' Each frame is built in order: the master serial (7 characters), two address
                ' bytes, a zero byte, then Locazione (15), Inquilino (15) and CodiceSMS (7), all
                ' before SendCommand.
                Call LoadString(MATRICOLA_MASTER, 7)

                ' For type 5 the first address byte comes from GetIndAcc and the address itself is
                ' second. Other types send the address followed by a zero.
                If DGV_Ind.Item("Tipo", I - 1).Value = 5 Then
                    Seriale.DatiTX.Add(GetIndAcc(DGV_Ind.Item("IndSlave1", I - 1).Value)) 'Lo faccio solo per la prima matricola
                    Seriale.DatiTX.Add(DGV_Ind.Item("IndSlave1", I - 1).Value)
                Else
                    Seriale.DatiTX.Add(DGV_Ind.Item("IndSlave1", I - 1).Value)
                    Seriale.DatiTX.Add(0)
                End If
                Seriale.DatiTX.Add(0)

                Dim ST_Locazione As String = DGV_Ind.Item("Locazione", I - 1).Value.ToString
                Call LoadString(ST_Locazione, 15)

                Dim ST_Inquilino As String = DGV_Ind.Item("Inquilino", I - 1).Value.ToString
                Call LoadString(ST_Inquilino, 15)

                Dim ST_CodiceSMS As String = DGV_Ind.Item("CodiceSMS", I - 1).Value.ToString
                Call LoadString(ST_CodiceSMS, 7)

                Dim ErrorCode As Double = 0

                ' On success the sent cells turn yellow-green. Types 3 and 4 only send Locazione,
                ' so only that cell is coloured and the XML is not updated.
                If SendCommand(0, 45, False, False) Then 'Modifica dati slave
                    DGV_Ind.Item("Locazione", I - 1).Style.BackColor = Color.YellowGreen
                    Select Case DGV_Ind.Item("Tipo", I - 1).Value
                        Case 1, 2, 5 'Igea, Grifone e Bririzo
                            DGV_Ind.Item("Inquilino", I - 1).Style.BackColor = Color.YellowGreen
                            DGV_Ind.Item("CodiceSMS", I - 1).Style.BackColor = Color.YellowGreen
                            Call UpdateXML(3, 3, DGV_Ind.Item("IndSlave1", I - 1).Value, Nothing)
                    End Select

                ElseIf ERROR_CODE.Contains("ErrCode") Then
                    ' The number after the first colon is parsed, so "ErrCode:2" gives 2. Val
                    ' yields 0 when no digits follow, and codes other than 1 and 2 neither colour
                    ' the row nor stop the loop.
                    ErrorCode = Val(ERROR_CODE.Substring(ERROR_CODE.IndexOf(":") + 1))
                    Select Case ErrorCode
                        Case 1 'Device already exists
                            CursorOFF(True, True)
                            ShowMsgBoxError(SetMenu.QWE(77))
                            ' Leaving through Fine skips the final flash and Chiamata(90) but
                            ' still re-enables the form.
                            GoTo Fine

                        Case 2
                            DGV_Ind.Item("Locazione", I - 1).Style.BackColor = Color.Red
                            Select Case DGV_Ind.Item("Tipo", I - 1).Value
                                Case 1, 2, 5 'Igea, Grifone e Bririzo
                                    DGV_Ind.Item("Inquilino", I - 1).Style.BackColor = Color.Red
                                    DGV_Ind.Item("CodiceSMS", I - 1).Style.BackColor = Color.Red
                            End Select
                    End Select

                Else
                    ' Any failure without an ErrCode stops the whole send and clears every
                    ' highlight set so far.
                    CursorOFF(True, True)
                    ShowMsgBoxError(SetMenu.QWE(77))
                    SetDGVColor(DGV_Ind, Color.White)
                    GoTo Fine
                End If
            End If

            ' Keeps the row just handled in view. For example, at I = 20 the first displayed row
            ' becomes 5.
            If I > 15 Then DGV_Ind.FirstDisplayedScrollingRowIndex = I - 15
        Next

        ' Reached only when every row was handled without an abort.
        CursorOFF(True, True)
        FlashBorder(DGV_Ind, "Lime", 10, 0.5D)
        Chiamata(90, "")

Fine:
        EnableTast(True)
        NoClose = False
    End Sub

    Private Sub B_Modifica_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_Modifica.Click
        If SlaveDetected() = False Then Exit Sub

        ' InModifica also makes B_Leggi refuse to read while edits are pending.
        InModifica = True
        Me.B_Modifica.Enabled = False
        Me.B_Annulla.Enabled = True
        Me.B_Salva.Enabled = True
        Me.B_Invia_Dati.Enabled = False
        GroupBox5.Enabled = False
        Me.B_LeggiGenerale.Enabled = False
        Me.B_Esporta.Enabled = False
        Me.B_AggiornaDB.Enabled = False
        Me.B_NewMbus.Enabled = False
        SetColumnsMod(True)
    End Sub

    Private Sub B_Annulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Annulla.Click
        ' Undoes exactly the button state set by B_Modifica. Edits are discarded by reloading the
        ' grid with RefreshData_DB(True).
        InModifica = False
        Me.B_Modifica.Enabled = True
        Me.B_Annulla.Enabled = False
        Me.B_Salva.Enabled = False
        Me.B_Invia_Dati.Enabled = True
        GroupBox5.Enabled = True
        Me.B_LeggiGenerale.Enabled = True
        Me.B_Esporta.Enabled = True
        Me.B_AggiornaDB.Enabled = True
        Me.B_NewMbus.Enabled = True
        SetColumnsMod(False)
        CursorON(False, "")

        RefreshData_DB(True)
        CursorOFF(True, True)
    End Sub

    Private Function DoubleSMSFound() As Boolean
        ' Null cells raise in TrimEnd, and the Catch leaves them as "", which the pair check
        ' ignores.
        Dim ST_SMS(DGV_Ind.RowCount - 1) As String
        For I = 1 To DGV_Ind.RowCount
            Dim ST As String = ""
            Try
                ST = DGV_Ind.Item("CodiceSMS", I - 1).Value.TrimEnd
            Catch : End Try
            ST_SMS(I - 1) = ST
        Next

        Dim SmsFound(DGV_Ind.RowCount - 1) As Boolean
        Dim DoubleFound As Boolean
        ' Compares every pair once and marks both members. For codes "A", "", "A", rows 0 and 2
        ' are flagged and the message lists their two addresses.
        For [IS] = 0 To ST_SMS.Length - 1
            Dim SMS As String = ST_SMS([IS])
            If SMS <> "" Then
                For II = [IS] + 1 To ST_SMS.Length - 1
                    If ST_SMS(II) = SMS Then
                        SmsFound([IS]) = True
                        SmsFound(II) = True
                        DoubleFound = True
                    End If
                Next
            End If
        Next

        If DoubleFound Then
            Dim ST_IND As String = ""
            Dim FirstFound As String = ""
            For I = 0 To ST_SMS.Length - 1
                If SmsFound(I) Then
                    DGV_Ind.Item("CodiceSMS", I).Style.BackColor = Color.Orange
                    ' FirstFound holds the index of the first flagged row, which is used
                    ' afterwards to scroll it into view.
                    If FirstFound = "" Then FirstFound = I
                    ST_IND &= DGV_Ind.Item("IndSlave1", I).Value.ToString & ", "
                Else
                    ' Unflagged rows take the Inquilino cell's colour, which clears an orange left
                    ' by an earlier failed save.
                    DGV_Ind.Item("CodiceSMS", I).Style.BackColor = DGV_Ind.Item("Inquilino", I).Style.BackColor
                End If
            Next
            ' Removes the trailing ", " added after the last address.
            ST_IND = ST_IND.Substring(0, ST_IND.Length - 2)

            MsgBox(SetMenu.QWE(78) & ST_IND, MsgBoxStyle.Critical)
            DGV_Ind.FirstDisplayedScrollingRowIndex = CByte(FirstFound)
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub B_Salva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Salva.Click
        ' The buttons are disabled before the check so a second click cannot start another save.
        ' On duplicates only Annulla and Salva come back, and edit mode stays on.
        Me.B_Annulla.Enabled = False
        Me.B_Salva.Enabled = False
        Me.B_Invia_Dati.Enabled = False
        If DoubleSMSFound() Then
            Me.B_Annulla.Enabled = True
            Me.B_Salva.Enabled = True
            Exit Sub
        End If
        CursorON(True, SetMenu.QWE(79))

        ' The cells are locked again before the data is written, so nothing can be edited during
        ' the update.
        SetColumnsMod(False)
        DGV_Ind.Refresh()
        Try
            ' Update writes the pending grid changes to TabSlave, and FillOrd then reloads it in
            ' order before the per-type tables are written.
            Form1.TabSlaveTableAdapter.Update(DatabaseDataSet.TabSlave)
            Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)

            For I = 1 To DGV_Ind.Rows.Count
                Dim Index As Byte = DGV_Ind.Item("IndSlave1", I - 1).Value
                Dim Locazione As String = "", Inquilino As String = "", CodSMS As String = ""
                ' Each Try leaves "" when the cell value cannot be assigned to a String, for
                ' example a null cell.
                Try : Locazione = DGV_Ind.Item("Locazione", I - 1).Value : Catch : End Try
                Try : Inquilino = DGV_Ind.Item("Inquilino", I - 1).Value : Catch : End Try
                Try : CodSMS = DGV_Ind.Item("CodiceSMS", I - 1).Value : Catch : End Try

                ' Types 0, 6 and 7 exist only in TabSlave, so they get no second write.
                Select Case DGV_Ind.Item("Tipo", I - 1).Value
                    Case 1, 2, 5 'Igea e Grifone e Bririzo
                        Form1.TabSlaveBririzoTableAdapter.SetBririzo(Locazione, CodSMS, Inquilino, Index)
                    Case 3 'Centrale caldaia Filucom
                        Form1.TabCaldaiaTableAdapter.UpdateLocazione(Locazione, Index, 0)
                    Case 4 'Caldaia Filucom tradizionale
                        Form1.TabGestioneImpiantoTableAdapter.UpdateLocazione(Locazione, Index, 0)
                End Select
            Next
            Form1.TabSlaveBririzoTableAdapter.FillOrdLiv1(Form1.DatabaseDataSet.TabSlaveBririzo)
            Form1.TabCaldaiaTableAdapter.FillOrd(Form1.DatabaseDataSet.TabCaldaia)
            Form1.TabGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabGestioneImpianto)

        Catch
            Me.Cursor = System.Windows.Forms.Cursors.Default
            ErrorDB("")
            Close()
        End Try
        InModifica = False
        Me.B_Modifica.Enabled = True
        Me.B_Invia_Dati.Enabled = True
        GroupBox5.Enabled = True
        Me.B_LeggiGenerale.Enabled = True
        Me.B_Esporta.Enabled = True
        Me.B_AggiornaDB.Enabled = True
        Me.B_NewMbus.Enabled = True
        CursorOFF(True, True)
    End Sub

    Private Sub SetColumnsMod(ByVal Val As Boolean)
        ' In edit mode, Khaki marks the editable cells. Types 3 and 4 allow only Locazione, types
        ' 6 and 7 allow nothing, and the column-level unlock is overridden per cell.
        If Val Then
            DGV_Ind.SelectionMode = DataGridViewSelectionMode.CellSelect
            SetDGVColor(DGV_Ind, Color.White)
            DGV_Ind.Columns("Locazione").ReadOnly = False
            DGV_Ind.Columns("Inquilino").ReadOnly = False
            DGV_Ind.Columns("CodiceSMS").ReadOnly = False

            For I = 1 To DGV_Ind.Rows.Count
                Select Case DGV_Ind.Item("Tipo", I - 1).Value
                    Case 0, 1, 2, 5 'Master, Igea, Grifone, Bririzo
                        DGV_Ind.Item("Locazione", I - 1).Style.BackColor = Color.Khaki
                        DGV_Ind.Item("Inquilino", I - 1).Style.BackColor = Color.Khaki
                        DGV_Ind.Item("CodiceSMS", I - 1).Style.BackColor = Color.Khaki
                    Case 3, 4 'Caldaia Filucom
                        DGV_Ind.Item("Locazione", I - 1).Style.BackColor = Color.Khaki
                        DGV_Ind.Item("Inquilino", I - 1).ReadOnly = True
                        DGV_Ind.Item("CodiceSMS", I - 1).ReadOnly = True
                    Case 6, 7 'Gamma, Alpha RA 
                        DGV_Ind.Item("Locazione", I - 1).ReadOnly = True
                        DGV_Ind.Item("Inquilino", I - 1).ReadOnly = True
                        DGV_Ind.Item("CodiceSMS", I - 1).ReadOnly = True
                End Select
            Next

        Else
            ' Leaving edit mode restores row selection, whitens the three columns and locks them
            ' again.
            DGV_Ind.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            For I = 1 To DGV_Ind.RowCount
                DGV_Ind.Item("Locazione", I - 1).Style.BackColor = Color.White
                DGV_Ind.Item("Inquilino", I - 1).Style.BackColor = Color.White
                DGV_Ind.Item("CodiceSMS", I - 1).Style.BackColor = Color.White
            Next
            DGV_Ind.Columns("Locazione").ReadOnly = True
            DGV_Ind.Columns("Inquilino").ReadOnly = True
            DGV_Ind.Columns("CodiceSMS").ReadOnly = True
        End If
    End Sub

    ''' <summary>
    ''' Saves the Matricola colours of the first IdxDGV rows into RowsColor. A value of 0 means all
    ''' rows, and the Byte parameter limits a count to 255.
    ''' </summary>
    Private Sub GetColor(Optional ByVal IdxDGV As Byte = 0)
        RowsColor.Clear()
        If IdxDGV = 0 Then IdxDGV = DGV_Ind.RowCount
        For I = 1 To IdxDGV
            RowsColor.Add(DGV_Ind.Item("Matricola", I - 1).Style.BackColor)
        Next
    End Sub

    ''' <summary>
    ''' Reapplies the saved colours by position, so it only restores correctly for rows whose
    ''' position did not change since GetColor.
    ''' </summary>
    Private Sub SetColor()
        For I = 1 To RowsColor.Count
            DGV_Ind.Item("Matricola", I - 1).Style.BackColor = RowsColor(I - 1)
        Next
    End Sub

    Private Sub B_Aggiungi_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_Aggiungi.EnabledChanged
        ' Without MBUS, the address and serial boxes follow B_Aggiungi's enabled state. The next
        ' handler clears them on each change.
        If CB_MBUS.Checked Then Exit Sub
        TB_I.Enabled = B_Aggiungi.Enabled
        TB_M.Enabled = B_Aggiungi.Enabled
    End Sub

    Private Sub TB_I_M_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_I.EnabledChanged, TB_M.EnabledChanged
        If CB_MBUS.Checked Then Exit Sub
        ' sender is late-bound, so Clear is resolved on whichever of the two text boxes raised the
        ' event.
        sender.clear()
    End Sub

    ''' <summary>
    ''' Returns the first gap in addresses counted from 1, assuming TabSlave is sorted by IndSlave1
    ''' with no repeats. Addresses 1, 2, 4 give 3; addresses 1, 2, 3 give 4; an empty table gives 1.
    ''' </summary>
    Private Function MinFree() As Byte
        Dim Min As Byte = 1
        For I = 1 To DatabaseDataSet.TabSlave.Count
            If DatabaseDataSet.TabSlave(I - 1).IndSlave1 > Min Then Return Min
            Min += 1
        Next
        Return Min
    End Function

    Private Function NextFree(ByVal LastValue As Byte) As Byte
        ' Marks the addresses in use in a 0 to 250 table and returns the first unused one above
        ' LastValue. With 1, 2, 3, 5 used and LastValue 2 the result is 4. When none is free, the
        ' function ends without a Return and yields 0.
        Dim slaves(250) As Boolean
        Dim I As Byte
        For I = 1 To DatabaseDataSet.TabSlave.Count
            slaves(DatabaseDataSet.TabSlave(I - 1).IndSlave1) = True
        Next

        For I = LastValue + 1 To slaves.Count - 1
            If slaves(I) = False Then Return I
        Next
    End Function

    ''' <summary>
    ''' Linear search by address that fills the ByRef outputs only on a match. The SMS code is read
    ''' only for types 1 and 2, and a miss returns False with the outputs untouched.
    ''' </summary>
    Private Function SlaveExist(ByVal Ind As Byte, ByRef TipoDB As Byte, ByRef MatricolaDB As String, ByRef CodSMSDB As String) As Boolean
        For I = 1 To DatabaseDataSet.TabSlave.Count
            If DatabaseDataSet.TabSlave(I - 1).IndSlave1 = Ind Then
                TipoDB = DatabaseDataSet.TabSlave(I - 1).Tipo
                MatricolaDB = DatabaseDataSet.TabSlave(I - 1).Matricola
                If TipoDB = 1 Or TipoDB = 2 Then CodSMSDB = DatabaseDataSet.TabSlave(I - 1).SMS
                Return True
            End If
        Next
    End Function

    ''' <summary>
    ''' Reads the address table back from the master (command 6, one frame per slot: serial at 7-13,
    ''' address at 14, type at 15, SMS code at 16-22) and brings TabSlave in line with it, address by
    ''' address in ascending order. A unit the master lists unchanged turns yellow-green; a new or
    ''' changed one is written and turns yellow; one the master no longer lists is removed. Each
    ''' write refills the grid, so the colours of the rows already handled are kept with GetColor
    ''' and SetColor. The level-2 units behind each boiler master are then read with ReadLiv2: the
    ''' count turns red where they could not be read and yellow where new ones were added.
    ''' </summary>
    Private Sub B_Leggi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Leggi.Click
        If MATRICOLA_MASTER = "" Then Exit Sub
        If InModifica Then Exit Sub
        If MsgBox(QWE(59), MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo, QWE(60)) = MsgBoxResult.No Then Exit Sub

        ' From here on, any runtime error jumps to ErrDB, which unlocks the form, reports the
        ' error and closes it.
        On Error GoTo ErrDB

        NoClose = True
        EnableTast(False)
        CursorON(True, QWE(61))
        DGV_Ind.ClearSelection()
        SetDGVColor(DGV_Ind, Color.White)

        If Not SendCommand(0, 6, True, True) Then
            CursorOFF(True, True)
            ShowMsgBoxError(QWE(62))
            EnableTast(True)
            NoClose = False
            Exit Sub
        End If

        Dim Letti As New SortedDictionary(Of Byte, Byte())
        For i As Integer = 1 To DatiRX.Count
            Dim Data() As Byte = DatiRX(i - 1)
            ' Short frames are padded with zeros to 23 bytes, so reading indexes up to 22 cannot
            ' fail.
            If Data.Length < 23 Then ReDim Preserve Data(22)
            Dim MtrRX As String = VettByte_to_String(Data, 7, 7)
            ' Slots with no serial, the null serial or address 0 are ignored. A later slot with
            ' the same address replaces an earlier one.
            If MtrRX = "" OrElse MtrRX = MATRICOLA_NULL OrElse Data(14) = 0 Then Continue For
            Letti(Data(14)) = Data
        Next

        ' The union of the master's addresses and TabSlave's, sorted, so each address is visited
        ' once and in grid order.
        Dim Indirizzi As New List(Of Byte)(Letti.Keys)
        For I = 1 To DatabaseDataSet.TabSlave.Count
            If Not Indirizzi.Contains(DatabaseDataSet.TabSlave(I - 1).IndSlave1) Then Indirizzi.Add(DatabaseDataSet.TabSlave(I - 1).IndSlave1)
        Next
        Indirizzi.Sort()

        Dim IDM As String = Form1.DatabaseDataSet.TabInstallazione(0).IDMaster
        Dim Mask As Byte = 0

        For Each Ind As Byte In Indirizzi
            ' Pos is the number of rows before this address, so it is also the row the unit takes.
            Dim Pos As Integer = 0
            Dim Riga As Integer = -1
            ' Riga is the row that already has this address, or -1 if none does. With rows 1, 3, 7
            ' and Ind = 5, Pos is 2 and Riga stays -1.
            For r As Integer = 0 To DGV_Ind.RowCount - 1
                If DGV_Ind.Item("IndSlave1", r).Value = Ind Then Riga = r : Exit For
                If DGV_Ind.Item("IndSlave1", r).Value < Ind Then Pos = r + 1
            Next

            Dim TipoDB As Byte = 0, MatricolaDB As String = "", CodSMSDB As String = ""
            Dim InDB As Boolean = SlaveExist(Ind, TipoDB, MatricolaDB, CodSMSDB)

            If Letti.ContainsKey(Ind) Then
                Dim Data() As Byte = Letti(Ind)
                Dim Mtr As String = VettByte_to_String(Data, 7, 7)
                Dim TipoRX As Byte = Data(15)
                Dim SMS As String = ""

                ' A Modbus unit is listed as "M" + type + address + serial; the table keeps the
                ' 3-character serial, and an untyped one the type 60 or 70 given when it was added.
                If Mtr.StartsWith("M") Then
                    If TipoRX = 0 Then TipoRX = Asc(Mtr(1)) * 10
                    Mtr = Mtr.Substring(4)
                ElseIf TipoRX > 7 Then
                    ' A type above 7 on a serial that does not start with "M" is treated as 0.
                    TipoRX = 0
                End If
                If TipoRX = 1 OrElse TipoRX = 2 Then SMS = VettByte_to_String(Data, 16, 7)

                ' Same type and serial means the unit is unchanged, and only a differing,
                ' non-empty SMS code is rewritten. Riga indexes both the grid and TabSlave, so the
                ' two must be in the same order.
                If InDB AndAlso TipoDB = TipoRX AndAlso MatricolaDB = Mtr Then
                    If SMS <> "" AndAlso CodSMSDB <> SMS Then
                        Form1.TabSlaveTableAdapter.UpdateSMS(SMS, Ind, 0)
                        DatabaseDataSet.TabSlave(Riga).SMS = SMS
                        DatabaseDataSet.TabSlave(Riga).AcceptChanges()
                        Mask = Mask Or 2 ^ TipoRX
                        DGV_Ind.Item("Matricola", Riga).Style.BackColor = Color.Yellow
                    Else
                        DGV_Ind.Item("Matricola", Riga).Style.BackColor = Color.YellowGreen
                    End If
                    Continue For
                End If

                ' The refill below rebuilds the rows. Only the rows before Pos keep their
                ' positions, so only their colours are saved and restored.
                If Pos > 0 Then GetColor(Pos) Else RowsColor.Clear()
                If InDB Then
                    ' A changed unit is deleted and inserted again. The old type's bit is also set
                    ' so that its table gets reloaded.
                    DeleteSlaveDBOnly(TipoDB, MatricolaDB, Ind, 0, False)
                    ' Types above 7 set bit 1, like type 0.
                    Mask = Mask Or 2 ^ If(TipoDB > 7, 0, TipoDB)
                End If
                Form1.TabSlaveTableAdapter.Insert(IDM, Ind, 0, TipoRX, Mtr, "", "", SMS)
                Select Case TipoRX
                    Case 1, 2, 5
                        InsertDB.InsertDB_NewSlaveBririzo(Ind, Mtr, TipoRX, SMS, 0, "", "")
                    Case 3
                        InsertDB.InsertDB_NewCaldaia(IDM, Ind, 0, Mtr, "")
                    Case 4
                        InsertDB.InsertDB_NewGestioneImpianto(IDM, Ind, 0, Mtr, "")
                    Case 6, 7
                        InsertDB.InsertDB_NewSlaveModbus(Ind, Mtr, TipoRX)
                End Select
                Mask = Mask Or 2 ^ If(TipoRX > 7, 0, TipoRX)

                Form1.TabSlaveTableAdapter.FillOrdLiv1(DatabaseDataSet.TabSlave)
                SetColor()
                ' The table is ordered by address, so the inserted unit lands on row Pos.
                DGV_Ind.Item("Matricola", Pos).Style.BackColor = Color.Yellow

            ElseIf InDB Then
                ' A unit only the database holds is removed. Its row disappears, so there is
                ' nothing to colour.
                If Pos > 0 Then GetColor(Pos) Else RowsColor.Clear()
                DeleteSlaveDBOnly(TipoDB, MatricolaDB, Ind, 0, False)
                Mask = Mask Or 2 ^ If(TipoDB > 7, 0, TipoDB)

                Form1.TabSlaveTableAdapter.FillOrdLiv1(DatabaseDataSet.TabSlave)
                SetColor()
            End If
        Next

        UpdateGlobalDataset(Mask)
        If (Mask And 2) <> 0 OrElse (Mask And 4) <> 0 OrElse (Mask And 32) <> 0 Then Form1.TabSlaveBririzoTableAdapter.FillOrdLiv1(DatabaseDataSet.TabSlaveBririzo)
        If (Mask And 8) <> 0 Then Form1.TabCaldaiaTableAdapter.FillOrdLiv1(DatabaseDataSet.TabCaldaia)
        If (Mask And 16) <> 0 Then Form1.TabGestioneImpiantoTableAdapter.FillOrdLiv1(DatabaseDataSet.TabGestioneImpianto)
        RefreshData_DB(False)

        Dim AL_KO As New List(Of Byte)
        Dim AL_ATTENTION As New List(Of Byte)
        ' ReadLiv2 fills the two lists with the addresses whose level-2 units could not be read or
        ' were newly added.
        ReadLiv2(AL_KO, AL_ATTENTION)
        For r As Integer = 0 To DGV_Ind.RowCount - 1
            Dim IndR As Byte = DGV_Ind.Item("IndSlave1", r).Value
            If AL_KO.Contains(IndR) Then
                DGV_Ind.Item("NumSlaveLiv2", r).Style.BackColor = Color.Red
            ElseIf AL_ATTENTION.Contains(IndR) Then
                DGV_Ind.Item("NumSlaveLiv2", r).Style.BackColor = Color.Yellow
            End If
        Next

        TB_I.Clear()
        TB_M.Clear()
        ' Writes the new slave total into the row selected in Form1's grid, which needs a row to
        ' be selected there.
        Form1.DGV.Item("C5", Form1.DGV.SelectedRows(0).Index).Value = Form1.TabSlaveTableAdapter.GetNumSlaveTot()
        UpdateXML(2, Nothing, Nothing, Nothing)
        Chiamata(60, "")
        CursorOFF(True, True)
        FlashBorder(DGV_Ind, "Lime", 10, 0.5D)
        EnableTast(True)
        NoClose = False
        Exit Sub

ErrDB:
        ' Runs the same unlocking as the normal end before the error is reported and the form is
        ' closed.
        Me.Cursor = Cursors.Default
        CursorOFF(True, True)
        EnableTast(True)
        NoClose = False
        ErrorDB("")
        Me.Close()
    End Sub

End Class
