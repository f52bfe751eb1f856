' Sends the addressing table in the DGV_Ind grid to the installation, then polls the devices until
' the reported types settle or a deadline passes. Each row's Matricola cell turns YellowGreen when
' its device reports type 3 or 4, and Red otherwise. When Ind_L1 is 0, each address is sent with
' its own command 8 and the devices are read back with command 6; otherwise one command 38 carries
' all 15 slots and command 39 reads them back as a fixed 150-byte block. Where a device reports
' type 3 or 4 but the database holds 0, the slave record is updated and a boiler or
' plant-management record is created; GetColor and SetColor keep the row colours across the table
' refill. Every exit restores the keys and NoClose: a failed send goes to L0, and a mismatch or
' runtime error goes to L2.
Partial Public Class FrmCaldaiaL1
    Inherits System.Windows.Forms.Form

    Private d As Byte

    Private Sub B_Invia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Invia.Click
        ' Any runtime error in this handler, such as a grid index past the last row, ends in L2
        ' just like a reply mismatch.
        On Error GoTo L2

        ' Without a master serial there is nothing to address, so the handler returns before any
        ' UI state is changed.
        If MATRICOLA_MASTER = Nothing Then Exit Sub
        If MsgBox(QWE(63), MsgBoxStyle.YesNo + MsgBoxStyle.Question, QWE(64)) = MsgBoxResult.No Then Exit Sub

        ' NoClose and the disabled keys stay set for the whole exchange; each of the three exits
        ' below restores them.
        NoClose = True
        EnableTast(False)
        CursorON(True, QWE(65))

        'deseleziona righe subito in modo da far vedere il Blu
        DGV_Ind.ClearSelection() 'deseleziona righe

        ' All cells start white so that only rows checked in this run end up green or red.
        SetDGVColor(DGV_Ind, Color.White)

        Dim TempoLoad As Decimal
        Dim N_Caldaie As Byte
        Dim IndTX As Integer, IndRx As Byte
        Dim Num As Integer
        Dim IndSlavPC As Byte
        Dim TempTime As Integer

        If Ind_L1 = 0 Then
            TempoLoad = 0
            If DGV_Ind.Rows.Count > 1 Then
                ' The last grid row's IndSlave2 value is taken as the highest address, and
                ' TempoLoad allows 50 ms per address, e.g. 10 addresses give 0.5 second.
                N_Caldaie = CByte(DGV_Ind.Item("IndSlave2", DGV_Ind.Rows.Count - 1).Value)
                TempoLoad = N_Caldaie * 50 / 1000
                IndSlavPC = 1

                'Carica liv caldaia
                For IndTX = 1 To N_Caldaie
                    'carica matricola del caldaie nel buffer del master
                    Call LoadString(MATRICOLA_MASTER, 7)
                    ' Row 0 is the master, so IndSlavPC starts at 1 and advances only when a row's
                    ' address equals IndTX; e.g. rows at addresses 1 and 3 send their serials for
                    ' 1 and 3 and MATRICOLA_NULL for 2.
                    If DGV_Ind.Item("IndSlave2", IndSlavPC).Value = IndTX Then
                        'Carica Matricola nel Buffer Seriale
                        Call LoadString(CStr(DGV_Ind.Item("Matricola", IndSlavPC).Value), 7)
                        IndSlavPC = IndSlavPC + 1
                    Else
                        'Carica Matricola Null
                        Call LoadString(MATRICOLA_NULL, 7)
                    End If
                    ' Each command 8 carries two 7-character serials: the master's and the one
                    ' assigned to address IndTX.
                    If SendCommand(0, 8, False, False) = False Then GoTo L0
                Next
            End If

            'Carica Liv Master
            Call LoadString(MATRICOLA_MASTER, 7)
            ' After the per-address commands, a last command 8 pairs the master serial with
            ' itself.
            If SendCommand(0, 8, False, False) = False Then GoTo L0

            If DGV_Ind.Rows.Count > 1 Then
                ' Gives the devices TempoLoad seconds to take the table before the first query;
                ' later passes wait 3 seconds each.
                Wait(CDbl(TempoLoad))
                TempTime = 0
                Do
                    If TempTime > 0 Then Wait(3)

                    'Chiedo Lista delle caldaie presenti nell'Installazione
                    If SendCommand(0, 6, True, True) = False Then GoTo L0
                    Dim Matricola As String = Nothing
                    IndRx = 0
                    Dim NewTipo As Byte = 0
                    IndSlavPC = 1
                    For Num = 1 To DatiRX.Count
                        ' Each record holds the serial at bytes 7 to 13, the address at byte 14
                        ' and the type at byte 15; records must arrive numbered 1, 2, 3 in order,
                        ' or the run aborts.
                        Matricola = VettByte_to_String(DatiRX(Num - 1), 7, 7)
                        IndRx = DatiRX(Num - 1)(14)
                        NewTipo = DatiRX(Num - 1)(15)

                        If IndRx <> Num Then GoTo L2

                        ' Records whose address has no grid row are skipped without advancing
                        ' IndSlavPC.
                        If DGV_Ind.Item("IndSlave2", IndSlavPC).Value = IndRx Then
                            'rigo trovato 
                            If Matricola <> DGV_Ind.Item("Matricola", IndSlavPC).Value Then
                                'caldaia non trovata
                                GoTo L2
                            Else
                                'caldaia trovata
                                If NewTipo <> 3 And NewTipo <> 4 Then NewTipo = 0 'conteggia tutti gli slave divesi da nuovo gestore impianto
                                ' Types other than 3 and 4 have been folded to 0, so the
                                ' comparison with TipoSlaveDB only sees 0, 3 or 4.
                                If NewTipo <> DGV_Ind.Item("TipoSlaveDB", IndSlavPC).Value Then
                                    If NewTipo = 0 Then
                                        DGV_Ind.Item("Matricola", IndSlavPC).Style.BackColor = Color.Red ' segnala slave senza caldaia corrispondente
                                    Else
                                        'segnala caldaia nuova
                                        If DGV_Ind.Item("TipoSlaveDB", IndSlavPC).Value <> 0 Then GoTo L2
                                        'aggiorna tipo slave
                                        Form1.TabSlaveTableAdapter.Update(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, Ind_L1, IndRx, NewTipo, Matricola, DGV_Ind.Item("Locazione", IndSlavPC).Value, "", "", Ind_L1, IndRx, Matricola)

                                        'memorizza colori
                                        Call GetColor(IndSlavPC)
                                        ' GetColor saved the colours of the rows before this one;
                                        ' SetColor puts them back after TabSlave is refilled, so
                                        ' rows already checked keep their marks.
                                        Form1.TabSlaveTableAdapter.FillOrdLiv2(DatabaseDataSet.TabSlave, Ind_L1)
                                        Call SetColor()

                                        Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)
                                        'deseleziona righe subito in modo da far vedere il Blu
                                        DGV_Ind.ClearSelection() 'deseleziona righe

                                        'Crea caldaia se non presente
                                        Select Case NewTipo
                                            Case 3
                                                ' Type 3 creates a boiler record and type 4 a
                                                ' plant-management record for the same master, level
                                                ' and address, then both the level-filtered and the
                                                ' ordered tables are reloaded.
                                                Call InsertDB_NewCaldaia(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, Ind_L1, IndRx, Matricola, DGV_Ind.Item("Locazione", IndSlavPC).Value)
                                                Form1.TabCaldaiaTableAdapter.FillOrdLiv2(DatabaseDataSet.TabCaldaia, IndRx)
                                                Form1.TabCaldaiaTableAdapter.FillOrd(Form1.DatabaseDataSet.TabCaldaia)
                                            Case 4
                                                Call InsertDB_NewGestioneImpianto(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, Ind_L1, IndRx, Matricola, DGV_Ind.Item("Locazione", IndSlavPC).Value)
                                                Form1.TabGestioneImpiantoTableAdapter.FillOrdLiv2(DatabaseDataSet.TabGestioneImpianto, IndRx)
                                                Form1.TabGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabGestioneImpianto)
                                                Form1.TabUsciteGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabUsciteGestioneImpianto)
                                        End Select

                                        ' Reloads the shown data after the insert with False; the
                                        ' error path calls it with True instead.
                                        Call RefreshData_DB(False)

                                        DGV_Ind.Item("Matricola", IndSlavPC).Style.BackColor = Color.YellowGreen
                                    End If
                                Else
                                    Select Case NewTipo
                                        Case 0
                                            DGV_Ind.Item("Matricola", IndSlavPC).Style.BackColor = Color.Red
                                        Case Else
                                            DGV_Ind.Item("Matricola", IndSlavPC).Style.BackColor = Color.YellowGreen
                                    End Select
                                End If
                                IndSlavPC = IndSlavPC + 1
                            End If
                        End If
                    Next

                    ' NewTipo still holds the type of the last record processed, so a nonzero last
                    ' record ends polling at once.
                    If NewTipo > 0 Then
                        'segnala problema uscita
                        Exit Do 'non era possibile verificare il tipo di scheda slave
                    Else
                        'spot segnalazione 
                        Dim beep As Byte = 0
                        If TempTime = 0 Then
                            'don't check Master
                            For Riga As Integer = DGV_Ind.Rows.Count To 1 Step -1 'ricerca Posizione caldaie
                                ' Counts red rows from the bottom up, stopping at the first one
                                ' that is not red, and allows 3 seconds each; e.g. two trailing
                                ' red rows put the deadline 6 seconds past DateAndTime.Timer,
                                ' which counts seconds since midnight.
                                If DGV_Ind.Item("Matricola", Riga - 1).Style.BackColor = Color.Red Then
                                    beep = beep + 1
                                Else
                                    Exit For
                                End If
                            Next
                            ' TempTime is an Integer, so the deadline is rounded to a whole
                            ' second.
                            TempTime = DateAndTime.Timer + (beep * 3)
                        Else
                            For Riga As Integer = DGV_Ind.Rows.Count To 1 Step -1 'ricerca Posizione caldaie
                                If DGV_Ind.Item("Matricola", Riga - 1).Style.BackColor = Color.Red Then beep = beep + 1 Else Exit For
                            Next
                            Dim Add As Double = DateAndTime.Timer + (beep * 3)
                            ' Later passes can only move the deadline earlier, so polling ends
                            ' sooner as the red tail shrinks.
                            If Add < TempTime Then
                                TempTime = Add
                            End If
                        End If
                    End If
                Loop Until DateAndTime.Timer > TempTime
            End If
        Else 'Caldaia collegata al PC

            'carico master e slave nel buffer
            Call LoadString(MATRICOLA_MASTER, 7)
            ' The buffer starts with the master serial, the selected slave's serial from
            ' TabSlave(0) and its IndSlave1 byte, followed by one serial for each address from 1
            ' to 15.
            Call LoadString(DatabaseDataSet.TabSlave(0).Matricola, 7)

            DatiTX.Add(CByte(DatabaseDataSet.TabSlave(0).IndSlave1))
            If DGV_Ind.Rows.Count > 1 Then
                'carico lo slave
                N_Caldaie = 1
                ' N_Caldaie serves as a grid row index here; addresses without a row, and all
                ' addresses past the grid's end, get MATRICOLA_NULL, so the command always carries
                ' 15 slots.
                For IndTX = 1 To 15
                    If N_Caldaie < DGV_Ind.RowCount Then
                        If DGV_Ind.Item("IndSlave2", N_Caldaie).Value = IndTX Then
                            Call LoadString(DGV_Ind.Item("Matricola", N_Caldaie).Value, 7)
                            N_Caldaie = N_Caldaie + 1
                        Else
                            Call LoadString(MATRICOLA_NULL, 7)
                        End If
                    Else
                        Call LoadString(MATRICOLA_NULL, 7)
                    End If
                Next
            Else
                'carico nulla
                For IndTX = 1 To 15
                    Call LoadString(MATRICOLA_NULL, 7)
                Next
            End If

            'invia comando di aggiornamento
            If SendCommand(0, 38, False, False) = False Then GoTo L0

            If DGV_Ind.Rows.Count > 1 Then
                'in attesa della risposta del caldaia
                TempoLoad = CDec((DGV_Ind.RowCount - 1) * 0.1)
                ' Waits 0.1 second per listed device, e.g. 4 grid rows (the master plus 3) give
                ' 0.3 second.
                Wait(TempoLoad)
                TempTime = 0

                Dim h, k As Integer
                Dim only1 As Byte
                Dim Ind_Slaves As TipoSlaveLiv2()
                Dim TempX As Double

                'controllo risposta slave /collega
                Do
                    If TempTime > 0 Then Wait(3)

                    'richiedo risposta
                    DatiTX.Add(CByte(Ind_L1))
                    ' Command 39 takes Ind_L1 as its only data byte, and the reply is read from
                    ' DatiRX(0).
                    If SendCommand(0, 39, False, False) = False Then GoTo L0
                    Dim Dati_Raw() As Byte = DatiRX(0)

                    ' A valid reply has a 15-byte header (master serial, slave serial, IndSlave1)
                    ' and 15 blocks of 9 bytes, which gives 15 + 15×9 = 150 bytes.
                    If Dati_Raw.Length <> 150 Then GoTo L2

                    ' The header must echo the master serial, the selected slave's serial and its
                    ' address, or the run aborts.
                    If VettByte_to_String(Dati_Raw, 0, 7) <> MATRICOLA_MASTER Then GoTo L2

                    If VettByte_to_String(Dati_Raw, 7, 7) <> DatabaseDataSet.TabSlave(0).Matricola Then GoTo L2

                    If Dati_Raw(14) <> DatabaseDataSet.TabSlave(0).IndSlave1 Then GoTo L2

                    'carica tutti gli slave in ram per un paio di dati
                    ReDim Ind_Slaves(15)
                    ' Ind_Slaves is indexed by slot from 1 to 15 and element 0 is unused; each
                    ' 9-byte block gives a 7-character serial, an address byte and a type byte.
                    only1 = 1
                    For k = 15 To Dati_Raw.Count - 1 Step 9
                        Ind_Slaves(only1).Matricola = VettByte_to_String(Dati_Raw, k, 7)
                        Ind_Slaves(only1).Ind = Dati_Raw(k + 7)
                        Ind_Slaves(only1).Tipo = Dati_Raw(k + 8)
                        only1 = only1 + 1
                    Next

                    For h = 1 To DGV_Ind.RowCount - 1
                        Dim Ind As Byte = DGV_Ind.Item("IndSlave2", h).Value
                        Dim Num_DB As String = DGV_Ind.Item("Matricola", h).Value
                        ' Rows are matched by their IndSlave2 address, not by position, so each
                        ' grid row must find its own serial in that slot.
                        Dim Num_Slave As String = Ind_Slaves(Ind).Matricola
                        If Num_DB <> Num_Slave Then GoTo L2

                        Dim new_Type = Ind_Slaves(Ind).Tipo

                        'caldaia trovata
                        Select Case new_Type
                            ' Cases 3 and 4 leave new_Type unchanged; any other value becomes 0.
                            Case 3
                            Case 4
                            Case Else
                                new_Type = 0 'conteggia tutti gli slave divesi da nuovo gestore impianto
                        End Select
                        Dim Type As Byte = DGV_Ind.Item("TipoSlaveDB", h).Value
                        If new_Type <> Type Then
                            If new_Type = 0 Then
                                DGV_Ind.Item("Matricola", h).Style.BackColor = Color.Red ' segnala slave senza caldaia corrispondente
                            Else
                                'segnala caldaia nuova
                                If Type <> 0 Then GoTo L2
                                'aggiorna tipo slave
                                Form1.TabSlaveTableAdapter.Update(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, Ind_L1, Ind, new_Type, Num_Slave, DGV_Ind.Item("Locazione", h).Value, "", "", Ind_L1, Ind, Num_Slave)

                                'memorizza colori
                                Call GetColor(h)
                                Form1.TabSlaveTableAdapter.FillOrdLiv2(DatabaseDataSet.TabSlave, Ind_L1)
                                Call SetColor()

                                Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)
                                'deseleziona righe subito in modo da far vedere il Blu
                                DGV_Ind.ClearSelection() 'deseleziona righe

                                'Crea caldaia se non presente
                                Select Case new_Type
                                    Case 3
                                        Call InsertDB_NewCaldaia(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, Ind_L1, Ind, Num_Slave, DGV_Ind.Item("Locazione", h).Value)
                                        Form1.TabCaldaiaTableAdapter.FillOrdLiv2(DatabaseDataSet.TabCaldaia, Ind)
                                        Form1.TabCaldaiaTableAdapter.FillOrd(Form1.DatabaseDataSet.TabCaldaia)
                                    Case 4
                                        Call InsertDB_NewGestioneImpianto(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, Ind_L1, Ind, Num_Slave, DGV_Ind.Item("Locazione", h).Value)
                                        Form1.TabGestioneImpiantoTableAdapter.FillOrdLiv2(DatabaseDataSet.TabGestioneImpianto, Ind)
                                        Form1.TabGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabGestioneImpianto)
                                        Form1.TabUsciteGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabUsciteGestioneImpianto)
                                End Select

                                Call RefreshData_DB(False)

                                DGV_Ind.Item("Matricola", h).Style.BackColor = Color.YellowGreen
                            End If
                        Else
                            Select Case new_Type
                                Case 0
                                    DGV_Ind.Item("Matricola", h).Style.BackColor = Color.Red
                                Case Else
                                    DGV_Ind.Item("Matricola", h).Style.BackColor = Color.YellowGreen
                            End Select
                        End If
                    Next

                    ' Counts slots whose raw type byte is 0, including slots that carry null
                    ' serials.
                    only1 = 0
                    For U As Integer = 1 To 15
                        If Ind_Slaves(U).Tipo = 0 Then only1 = only1 + 1
                    Next

                    If only1 = 0 Then Exit Do 'termine busqueda
                    ' Polling also stops once the last grid row is green.
                    If DGV_Ind.Item("Matricola", DGV_Ind.RowCount - 1).Style.BackColor = Color.YellowGreen Then Exit Do
                    ' The first pass sets an upper limit of 3 seconds per listed device, e.g. 4
                    ' rows give 9 seconds; each pass then pulls the deadline in to 3 seconds per
                    ' zero-type slot when that is earlier.
                    If TempTime = 0 Then TempTime = CInt(DateAndTime.Timer + (3 * (DGV_Ind.RowCount - 1))) 'massimo tempo di scoperta
                    TempX = DateAndTime.Timer + (only1 * 3)
                    If TempX < TempTime Then TempTime = TempX
                Loop Until DateAndTime.Timer > TempTime
            End If
        End If

        ' For a slave-linked installation, both level indexes are queued in ListSlave before
        ' Chiamata(70) runs.
        If Ind_L1 > 0 Then
            ListSlave.Add(CByte(Ind_L1))
            ListSlave.Add(CByte(Ind_L2))
        End If
        Call Chiamata(70, "") 'richiedo valori installazione del master, solo per lo slave selezionato

        UpdateContInd()

        CursorOFF(True, True)
        MsgBox(QWE(66), MsgBoxStyle.Information)
        EnableTast(True)
        NoClose = False
        Exit Sub

' Reached when any SendCommand returns False; no database reload is done on this path.
L0:     CursorOFF(True, True)
        Call ShowMsgBoxError(QWE(67))
        EnableTast(True)
        NoClose = False
        Exit Sub

' Reached on a reply mismatch or a runtime error; the database view is reloaded with
' RefreshData_DB(True) before the message is shown.
L2:     Call RefreshData_DB(True)
        CursorOFF(True, True)
        MsgBox(QWE(68) & vbCrLf & QWE(67))
        EnableTast(True)
        NoClose = False
    End Sub

    ''' <summary>
    ''' Saves the Matricola cell colours of grid rows 0 to IdxDGV-1 into RowsColor, dropping any
    ''' earlier list; IdxDGV is untyped, so it arrives as Object.
    ''' </summary>
    Private Sub GetColor(ByVal IdxDGV)
        RowsColor.Clear()

        Dim Idx
        For Idx = 1 To IdxDGV
            RowsColor.Add(DGV_Ind.Item("Matricola", Idx - 1).Style.BackColor)
        Next
    End Sub

    ''' <summary>
    ''' Reapplies RowsColor to the first rows in order; it relies on the latest GetColor call and on
    ''' the grid having at least that many rows.
    ''' </summary>
    Private Sub SetColor()
        Dim Idx As Integer
        For Idx = 1 To RowsColor.Count
            DGV_Ind.Item("Matricola", Idx - 1).Style.BackColor = RowsColor.Item(Idx - 1)
        Next
    End Sub

    'esporta su file excel
    Private Sub B_Esporta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Esporta.Click
        ' PrintCSV receives the grid wrapped in a Collection.
        Dim Grid As New Collection
        Grid.Add(DGV_Ind)
        PrintCSV(Grid, True, "", False, True, False)
    End Sub

End Class
