' Handles the send button of the addressing screen. It gathers the distinct serials in DGV_Ind
' into a slot array indexed by address and sends one command-8 frame per slot, then a closing
' frame that holds only the master serial. It then polls with command 6, checks each reply against
' its slot, and colours the grid rows: YellowGreen for done, Red for error, Yellow for MBUS work
' still pending. It writes new types, SMS codes and slave records to the database as replies
' arrive, and Yellow rows are then addressed meter by meter with command 48. NumAggiunti gathers
' one bit per kind of change, so only the affected tables are reloaded at the end.
Partial Public Class FrmBririzo
    Inherits System.Windows.Forms.Form

    Private r As Boolean

    ''' <summary>
    ''' Any runtime error, such as an address beyond the slot array or a failed table-adapter call,
    ''' jumps to ErrDB, which closes the form. Every exit after the confirmation clears
    ''' VarGlobal.NoClose, which stays set while the exchange runs.
    ''' </summary>
    Private Sub B_Invia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Invia.Click
        On Error GoTo ErrDB
        Dim IdxOK As Byte, NumAggiunti As Byte, STAT As Byte, NumRossi As Byte
        Dim Matricola As String
        Dim NewData As Boolean, SecTot As Decimal = 0
        Dim MatriceBririzo(), STR As String, NUM As Integer
        Dim VectEdit As List(Of String), MatScan As String, Ind As Byte, IndOK As Byte
        If VarGlobal.MATRICOLA_MASTER = Nothing Then Exit Sub

        'conferma
        If MsgBox(QWE(63), MsgBoxStyle.Question + MsgBoxStyle.YesNo, QWE(64)) = MsgBoxResult.No Then Exit Sub

        VarGlobal.NoClose = True
        EnableTast(False)
        Functions.CursorON(True, QWE(65))

        DGV_Ind.ClearSelection()
        SetDGVColor(DGV_Ind, Color.White)

        ' With an empty grid, no slot frames are sent and no polling happens. Only the closing
        ' master frame goes out before the final updates.
        If DGV_Ind.Rows.Count > 0 Then

            VectEdit = New List(Of String)
            For i As Integer = 1 To DGV_Ind.RowCount
                MatScan = DGV_Ind.Rows(i - 1).Cells("Matricola").Value
                ' A three-character serial on a Modbus row (Tipo 6/60 or 7/70) is widened to "M",
                ' the type code as a character, the GetPreM prefix of its address and the serial.
                ' This keeps it unique and lets its address be read back from characters 2–3.
                If MatScan.Length = 3 Then
                    Select Case DGV_Ind.Rows(i - 1).Cells("Tipo").Value
                        Case 6, 60
                            MatScan = "M" & Chr(6) & Functions.GetPreM(DGV_Ind.Rows(i - 1).Cells("IndSlave1").Value) & MatScan
                        Case 7, 70
                            MatScan = "M" & Chr(7) & Functions.GetPreM(DGV_Ind.Rows(i - 1).Cells("IndSlave1").Value) & MatScan
                    End Select
                End If
                ' Rows that share a serial yield a single entry, so each device is sent once.
                If Not VectEdit.Contains(MatScan) Then VectEdit.Add(MatScan)
            Next
            ' The settling time is 0.1 s per distinct serial; for example, 5 entries give a wait
            ' of 0.5 s before polling.
            SecTot = VectEdit.Count * 100 / 1000

            'crea vettore di ricerca
            If VectEdit.Item(VectEdit.Count - 1)(0) = "M" Then
                Ind = Val("&H" & VectEdit(VectEdit.Count - 1).Substring(2, 2))
            Else
                Ind = Form1.TabSlaveTableAdapter.GetIndMin(VectEdit(VectEdit.Count - 1))
            End If

            ' The array is sized from the last entry's address, so entries are expected in rising
            ' address order. Slot 0 is never filled, and a slot with no serial stays empty.
            ReDim MatriceBririzo(Ind)
            For i As Integer = 1 To VectEdit.Count
                Matricola = VectEdit(i - 1)
                If Matricola(0) = "M" Then
                    ' For widened Modbus serials, the address is the two characters after the type
                    ' code read as hex; for example, "1A" gives 26.
                    Ind = Val("&H" & Matricola.Substring(2, 2))
                Else
                    Ind = Form1.TabSlaveTableAdapter.GetIndMin(Matricola)
                End If
                MatriceBririzo(Ind) = Matricola
            Next

            'invia N
            IdxOK = 0
            ' Each frame carries the master serial, then the slot serial or MATRICOLA_NULL for a
            ' gap, then two 0xFF bytes. Slots are numbered by address, so gaps are still sent to
            ' keep their position.
            For Cont As Integer = 1 To MatriceBririzo.Length - 1
                LoadString(VarGlobal.MATRICOLA_MASTER, 7)
                If MatriceBririzo(Cont) <> "" Then
                    LoadString(MatriceBririzo(Cont), 7)
                    ' The row to mark is counted by filled slots, so the n-th filled slot is
                    ' expected to be grid row n.
                    DGV_Ind.Rows(IdxOK).Cells("Matricola").Style.BackColor = Color.Yellow
                    IdxOK += 1
                Else
                    LoadString(VarGlobal.MATRICOLA_NULL, 7)
                End If

                DatiTX.Add(&HFF)
                DatiTX.Add(&HFF)

                ' A failed send stops the whole sequence at ErrSeriale.
                If Not SendCommand(0, 8, False, False) Then GoTo ErrSeriale

            Next
        End If

        ' The closing frame carries only the master serial and is sent even when the grid is
        ' empty.
        LoadString(VarGlobal.MATRICOLA_MASTER, 7)
        If Not SendCommand(0, 8, False, False) Then GoTo ErrSeriale

        If DGV_Ind.Rows.Count > 0 Then
            Functions.Wait(SecTot)

            NUM = 0
            NewData = True
            DGV_Ind.FirstDisplayedScrollingRowIndex = 0
            Do
                ' NUM is 0 only before the first deadline is set, so the 4-second pause applies
                ' from the second poll on.
                If NUM > 0 Then Functions.Wait(4)

                If Not SendCommand(0, 6, True, True) Then GoTo ErrSeriale

                ' The Yellow marks set while sending are cleared only on the first reply. Later
                ' polls keep the colours they earned so that finished rows are skipped.
                If NewData Then
                    NewData = False
                    For i As Integer = 1 To DGV_Ind.Rows.Count
                        DGV_Ind.Item("Matricola", i - 1).Style.BackColor = Color.White
                    Next
                End If

                ' The reply must hold exactly one record per slot, gaps included; any other count
                ' reloads the view and ends the run.
                If DatiRX.Count <> MatriceBririzo.Length - 1 Then GoTo refreshView
                For Cont As Integer = 1 To MatriceBririzo.Length - 1
                    If MatriceBririzo(Cont) <> "" Then
                        ' Rows already green or yellow were settled by an earlier poll and are not
                        ' processed again.
                        IndOK = GetIdxDGV(Cont)
                        If DGV_Ind.Item("Matricola", IndOK).Style.BackColor = Color.YellowGreen Then Continue For
                        If DGV_Ind.Item("Matricola", IndOK).Style.BackColor = Color.Yellow Then Continue For

                        Dim Data() As Byte = DatiRX(Cont - 1)
                        ' Short records are padded with zeros to 23 bytes, so the fixed offsets
                        ' below stay in range and missing fields read as 0.
                        If Data.Length < 23 Then ReDim Preserve Data(22)

                        ' The record holds the 7-character serial at byte 7, the address at byte
                        ' 14, the status at byte 15, and a 7-character code at byte 16.
                        STR = VettByte_to_String(Data, 7, 7)
                        Ind = Data(14)
                        STAT = Data(15)
                        MatScan = VettByte_to_String(Data, 16, 7)
                        ' A reply for another address or serial, or a status above 7, means the
                        ' grid no longer matches the device. The view is reloaded and the run
                        ' ends.
                        If Ind <> Cont Then GoTo refreshView
                        If STR <> MatriceBririzo(Cont) Then GoTo refreshView

                        If STAT > 7 Then GoTo refreshView
                        ' Rows of Tipo 0, 60 or 70 expect a new assignment from the device. Any
                        ' other Tipo must be confirmed by an equal status.
                        Select Case CType(DGV_Ind.Rows(IndOK).Cells("Tipo").Value, Byte)
                            Case 0, 60, 70
                                '*****RISPOSTA CPLD*****
                                If STAT = 0 Then
                                    'errore, resetta calcolo
                                    DGV_Ind.Item("Matricola", IndOK).Style.BackColor = Color.Red

                                    ' An error on an unassigned row marks every later row with the
                                    ' same serial Red, because those rows share the device.
                                    If CType(DGV_Ind.Rows(IndOK).Cells("Tipo").Value, Byte) = 0 Then
                                        For i As Byte = IndOK To DGV_Ind.Rows.Count - 1
                                            If DGV_Ind.Item("Matricola", i).Value = STR Then
                                                DGV_Ind.Item("Matricola", i).Style.BackColor = Color.Red
                                            End If
                                        Next
                                    End If
                                    GoTo NextValBririzo
                                End If

                                ' Statuses 1–4, 6 and 7 set the row's type in the database and
                                ' grid and add a record to the table for that type. Status 5 only
                                ' marks the rows Yellow for the MBUS pass below.
                                If STAT < 5 OrElse STAT = 6 OrElse STAT = 7 Then
                                    Form1.TabSlaveTableAdapter.UpdateTipo(STAT, Ind, 0)
                                    DGV_Ind.Item("Tipo", IndOK).Value = STAT
                                    DGV_Ind.Item("TipoSlave", IndOK).Value = GetTipoS(STAT)
                                    If STAT = 1 OrElse STAT = 2 Then
                                        If DGV_Ind.Item("CodiceSMS", IndOK).Value <> MatScan Then
                                            Form1.TabSlaveTableAdapter.UpdateSMS(MatScan, Ind, 0)
                                            DGV_Ind.Item("CodiceSMS", IndOK).Value = MatScan
                                        End If
                                    End If

                                    Select Case STAT
                                        Case 1, 2
                                            InsertDB_NewSlaveBririzo(Ind, STR, STAT, MatScan, 0, DGV_Ind.Item("Locazione", IndOK).Value, DGV_Ind.Item("Inquilino", IndOK).Value)
                                        Case 3
                                            InsertDB_NewCaldaia(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, Ind, 0, STR, DGV_Ind.Item("Locazione", IndOK).Value)
                                        Case 4
                                            InsertDB_NewGestioneImpianto(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, Ind, 0, STR, DGV_Ind.Item("Locazione", IndOK).Value)
                                        Case 6, 7
                                            InsertDB_NewSlaveModbus(Ind, STR.Substring(4), STAT)
                                    End Select


                                    ' Each status sets bit 2^STAT; for example, status 3 sets 8,
                                    ' which later refreshes TabCaldaia.
                                    NumAggiunti = NumAggiunti Or 2 ^ STAT

                                    DGV_Ind.Item("Matricola", IndOK).Style.BackColor = Color.YellowGreen
                                    GoTo NextValBririzo

                                ElseIf STAT = 5 Then
                                    '*****RISPOSTA SLAVE MBUS*****
                                    For i As Byte = IndOK To DGV_Ind.Rows.Count - 1
                                        If DGV_Ind.Item("Matricola", i).Value = STR Then
                                            DGV_Ind.Item("Matricola", i).Style.BackColor = Color.Yellow
                                        End If
                                    Next
                                End If
                                GoTo NextValBririzo
                            ' A status that differs from the row's existing Tipo means the device
                            ' changed, so the data is reloaded instead of overwritten.
                            Case Else
                                '*****RISPOSTA SLAVE DINTORNI*****
                                If STAT = 0 Then
                                    'errore, resetta calcolo
                                    If CType(DGV_Ind.Rows(IndOK).Cells("Tipo").Value, Byte) = 5 Then
                                        For i As Byte = IndOK To DGV_Ind.Rows.Count - 1
                                            If DGV_Ind.Item("Matricola", i).Value = STR Then
                                                DGV_Ind.Item("Matricola", i).Style.BackColor = Color.Red
                                            End If
                                        Next
                                    Else
                                        DGV_Ind.Item("Matricola", IndOK).Style.BackColor = Color.Red
                                    End If
                                    GoTo NextValBririzo
                                End If

                                If STAT = DGV_Ind.Rows(IndOK).Cells("Tipo").Value Then
                                    If STAT = 5 Then
                                        For i As Byte = IndOK To DGV_Ind.Rows.Count - 1
                                            If DGV_Ind.Item("Matricola", i).Value = STR Then
                                                DGV_Ind.Item("Matricola", i).Style.BackColor = Color.Yellow
                                            End If
                                        Next
                                    Else
                                        If STAT = 1 OrElse STAT = 2 Then
                                            If DGV_Ind.Item("CodiceSMS", IndOK).Value <> MatScan Then
                                                'salva il nuovo codice sms
                                                Form1.TabSlaveTableAdapter.UpdateSMS(MatScan, Ind, 0)
                                                DGV_Ind.Item("CodiceSMS", IndOK).Value = MatScan
                                                ' A changed SMS code on a known slave sets the same
                                                ' bit as a new one of that type, so its table is
                                                ' reloaded.
                                                NumAggiunti = NumAggiunti Or 2 ^ STAT
                                            End If
                                        End If
                                        DGV_Ind.Item("Matricola", IndOK).Style.BackColor = Color.YellowGreen
                                    End If
                                Else
                                    GoTo refreshView
                                End If
                        End Select
NextValBririzo:
                        DGV_Ind.Refresh()
                        ' Scrolling keeps the current row in view once it is past the first 16
                        ' rows.
                        If IndOK > 15 Then DGV_Ind.FirstDisplayedScrollingRowIndex = IndOK - 15

                    End If
                Next


                ' STAT still holds the last decoded status, so polling stops as soon as that reply
                ' was not an error.
                If STAT > 0 Then Exit Do

                ' Only the run of Red rows at the bottom of the grid is counted; the first non-Red
                ' row from the end stops the count.
                Dim LismatRed As New List(Of String)
                For i As Integer = DGV_Ind.Rows.Count To 1 Step -1
                    If DGV_Ind.Item("Matricola", i - 1).Style.BackColor <> Color.Red Then Exit For
                    LismatRed.Add(DGV_Ind.Item("Matricola", i - 1).Value)
                Next
                LismatRed = LismatRed.Distinct.ToList

                ' The deadline is 4 s per distinct trailing Red serial and restarts only when that
                ' count falls. For example, 3 Red serials allow 12 s; if one recovers, the
                ' deadline restarts at now + 8 s. With none, the deadline is about now, so polling
                ' ends.
                If NumRossi = 0 Then
                    NumRossi = LismatRed.Count
                    NUM = DateAndTime.Timer + NumRossi * 4
                ElseIf NumRossi > LismatRed.Count Then
                    NumRossi = LismatRed.Count
                    NUM = DateAndTime.Timer + NumRossi * 4
                End If

            Loop Until DateAndTime.Timer > NUM

            '*****AGGIORNATE LE MATRICOLE MBUS IN SINGLE MODE*****
            Dim VectMBUS As New List(Of String)
            ' Yellow rows are the MBUS devices that reported status 5; each serial is handled
            ' once.
            For i As Integer = 1 To DGV_Ind.RowCount
                If DGV_Ind.Item("Matricola", i - 1).Style.BackColor = Color.Yellow Then VectMBUS.Add(DGV_Ind.Rows(i - 1).Cells("Matricola").Value)
            Next
            VectMBUS = VectMBUS.Distinct.ToList

            Dim LisTipoMbus As New List(Of TipoMBUS)
            For i As Integer = 1 To VectMBUS.Count
                For j As Integer = 1 To DGV_Ind.RowCount
                    If DGV_Ind.Rows(j - 1).Cells("Matricola").Value = VectMBUS(i - 1) Then

                        Dim vettMBUS As New TipoMBUS
                        vettMBUS.MatricolaA = DGV_Ind.Rows(j - 1).Cells("Matricola").Value
                        vettMBUS.IndirizzoA = DGV_Ind.Rows(j - 1).Cells("IndSlave1").Value

                        vettMBUS.Contatori = New List(Of TipoCont)
                        ' The meters of a device are the rows from its first row onward that carry
                        ' the same serial, each keeping its address and meter serial.
                        For k As Integer = j - 1 To DGV_Ind.RowCount - 1
                            If DGV_Ind.Rows(k).Cells("Matricola").Value = VectMBUS(i - 1) Then
                                Dim Contato As New TipoCont
                                Contato.IndirizzoDB = DGV_Ind.Rows(k).Cells("IndSlave1").Value
                                Contato.Matricola = DGV_Ind.Rows(k).Cells("MatricolaContatore").Value
                                vettMBUS.Contatori.Add(Contato)
                            End If

                        Next

                        LisTipoMbus.Add(vettMBUS)
                        Exit For
                    End If
                Next
            Next

            For i As Integer = 1 To LisTipoMbus.Count
                Dim MatMBUS As String = LisTipoMbus(i - 1).MatricolaA
                Dim IndMBUS As Byte = LisTipoMbus(i - 1).IndirizzoA
                ' The loop runs up to the last meter's address, so meters are expected in rising
                ' address order. Each address in between gets a frame; one with no meter is sent
                ' with serial 0.
                For j As Integer = 1 To LisTipoMbus(i - 1).Contatori(LisTipoMbus(i - 1).Contatori.Count - 1).IndirizzoDB
                    LoadString(MatMBUS, 7)
                    DatiTX.Add(IndMBUS)
                    DatiTX.Add(j)

                    Dim MatContatore As Long = 0
                    For k As Integer = 1 To LisTipoMbus(i - 1).Contatori.Count
                        If LisTipoMbus(i - 1).Contatori(k - 1).IndirizzoDB = j Then
                            MatContatore = LisTipoMbus(i - 1).Contatori(k - 1).Matricola
                            Exit For
                        End If
                    Next
                    LoadNumeric(MatContatore, 4)

                    ' The meter frame holds the device serial, the device address, the address
                    ' being set and the meter serial as a 4-byte number, sent with command 48.
                    If Not SendCommand(0, 48, False, False) Then GoTo ErrSeriale
                    If MatContatore > 0 Then

                        Dim Idx As Byte = GetIdxDGV(CByte(j))
                        DGV_Ind.FirstDisplayedScrollingRowIndex = Idx
                        ' Only a free row (Tipo 0) becomes an MBUS slave; its concentrator entry
                        ' for that address is deleted, setting bits 32 and 1.
                        If DGV_Ind.Item("Tipo", Idx).Value = 0 Then 'non deve essere occupato
                            Form1.TabSlaveTableAdapter.UpdateTipo(5, j, 0)
                            DGV_Ind.Item("Tipo", Idx).Value = 5
                            DGV_Ind.Item("TipoSlave", Idx).Value = "MBUS"
                            InsertDB_NewSlaveBririzo(j, MatMBUS, 5, DGV_Ind.Item("CodiceSMS", Idx).Value, MatContatore, DGV_Ind.Item("Locazione", Idx).Value, DGV_Ind.Item("Inquilino", Idx).Value)
                            NumAggiunti = NumAggiunti Or 32

                            Form1.TabAccentratoreTableAdapter.Delete(j)
                            NumAggiunti = NumAggiunti Or 1

                        End If

                        DGV_Ind.Item("Matricola", Idx).Style.BackColor = Color.YellowGreen
                        DGV_Ind.Refresh()

                    End If
                Next
            Next

            ' Bit 2 or 4 (statuses 1 and 2) or 32 (MBUS) reloads TabSlaveBririzo, bit 8 reloads
            ' TabCaldaia and bit 16 reloads TabGestioneImpianto. The bits for statuses 6 and 7
            ' reach only UpdateGlobalDataset.
            UpdateGlobalDataset(NumAggiunti)
            If (NumAggiunti And 2) <> 0 OrElse (NumAggiunti And 4) <> 0 OrElse (NumAggiunti And 32) <> 0 Then Form1.TabSlaveBririzoTableAdapter.FillOrdLiv1(Me.DatabaseDataSet.TabSlaveBririzo)
            If (NumAggiunti And 8) <> 0 Then Form1.TabCaldaiaTableAdapter.FillOrdLiv1(Me.DatabaseDataSet.TabCaldaia)
            If (NumAggiunti And 16) <> 0 Then Form1.TabGestioneImpiantoTableAdapter.FillOrdLiv1(Me.DatabaseDataSet.TabGestioneImpianto)

            ' The main form's selected row shows the new total slave count in column C5.
            Form1.DGV("C5", Form1.DGV.SelectedRows(0).Index).Value = Form1.TabSlaveTableAdapter.GetNumSlaveTot()
        End If

        UpdateXML(2, Nothing, Nothing, Nothing)

        Chiamate.Chiamata(70, "")
        UpdateContInd()
        Functions.CursorOFF(True, True)

        FlashBorder(DGV_Ind, "Lime", 10, 0.5)

        MsgBox(QWE(66), MsgBoxStyle.Information)

        EnableTast(True)
        VarGlobal.NoClose = False


        Exit Sub
ErrSeriale:
        ' A serial failure leaves the grid colours and saved records as they stood when it
        ' stopped.
        CursorOFF(True, True)
        ShowMsgBoxError(QWE(67))

        EnableTast(True)
        VarGlobal.NoClose = False

        Exit Sub
refreshView:
        ' The grid is reloaded from the database, so the colours and any unsaved grid edits from
        ' this run are lost.
        RefreshData_DB(True)

        CursorOFF(True, True)
        MsgBox(QWE(68) & vbCrLf & QWE(67))

        EnableTast(True)
        VarGlobal.NoClose = False
        Exit Sub
' Unlike the other exits, this one leaves the buttons as they are and closes the form.
ErrDB:
        Me.Cursor = Cursors.Default
        ErrorDB("")
        VarGlobal.NoClose = False
        Me.Close()

    End Sub

End Class
