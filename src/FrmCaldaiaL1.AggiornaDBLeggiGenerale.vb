' Polls every device listed in DGV_Ind through SendCommand and shows the outcome in both the grid
' and the database. B_AggiornaDB_Click reads full configuration blocks from each boiler (type 3)
' or plant-management unit (type 4) and stores them in database rows through the Cfg/CfgStato
' globals and FrmGestioneImpianto, then reloads slave 0's configuration into the form.
' B_LeggiGenerale_Click sends one general-status request per device, checks address, serial and
' type against the grid, and fills the status, temperature, power, firmware and alarm columns.
' Both handlers set NoClose and disable the buttons on entry, then restore them on the exit paths
' shown. Cell back colours act as per-row state: SaveAll persists only rows whose IndSlave2 cell
' is YellowGreen, so it must run before those rows are turned white again.
Option Explicit On

Imports System

Partial Public Class FrmCaldaiaL1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the full configuration of every listed boiler and plant-management unit and stores it
    ''' in the database. The Matricola cell tracks progress: Yellow while a device is being read,
    ''' YellowGreen when done, and Red when the device answered with error code 2. Rows whose Tipo
    ''' is neither 3 nor 4 are left untouched.
    ''' </summary>
    Private Sub B_AggiornaDB_Click(sender As Object, ByVal e As System.EventArgs) Handles B_AggiornaDB.Click
        ' Any runtime error jumps to L3, which reports through ErrorDB and then falls into L4, so
        ' the buttons are re-enabled and NoClose is cleared.
        On Error GoTo L3

        If MATRICOLA_MASTER = Nothing Then Exit Sub
        NoClose = True

        'DISABILITARE I TASTI
        EnableTast(False)

        'TASTO SINISTRO DEL MOUSE PREMUTO
        CursorON(True, QWE(72))

        'RIPRISTINO I COLORI DELLE CELLE
        SetDGVColor(DGV_Ind, Color.White)

        ' With master type 2, a broadcast read (command 9 with three zero bytes) is sent first.
        ' The per-device loop runs only if that read succeeds and bytes 0 and 2 of the first reply
        ' are both zero. TabAnagraficaMaster(0) must exist, otherwise the indexer throws and
        ' control goes to L3.
        If Form1.DatabaseDataSet.TabAnagraficaMaster(0).TipoMaster = 2 Then
            LoadString(MATRICOLA_MASTER, 7)
            DatiTX.Add(0)
            DatiTX.Add(0)
            DatiTX.Add(0)

            'ESEGUO IL COMANDO DI LETTURA SLAVE IN BROADCAST
            Dim Risposta As Boolean = SendCommand(0, 9, False, False)

            'TASTO SINISTRO DEL MOUSE SBLOCCATO
            CursorOFF(True, True)

            If Not Risposta Then
                ShowMsgBoxError(QWE(73))
                ' Leaves through L4 without the TRUE2 reload, since nothing has been read yet.
                GoTo L4
            End If

            If DatiRX(0)(0) <> 0 OrElse DatiRX(0)(2) <> 0 Then
                MsgBox(QWE(503), MsgBoxStyle.Critical)
                GoTo L4
            End If
        End If

        ' Set when at least one device failed with error code 2; it changes the final message and
        ' decides which rows are turned white at the end.
        Dim flag_ErrorGlobal As Boolean = False
        ' The loop counter runs from 1 while grid rows are 0-based, hence every i - 1. An empty
        ' grid skips the loop but still reaches the table update and the final message.
        For i As Integer = 1 To DGV_Ind.RowCount
            'LISTA GRUPPO
            Dim Tipo As Byte = DGV_Ind.Item("TipoSlaveDB", i - 1).Value
            'LISTA ID
            Dim Slave As Byte = DGV_Ind.Item("IndSlave2", i - 1).Value

            Select Case Tipo
                Case 3 'CALDAIA

                    'COLORO DI GIALLO LE CELLE
                    DGV_Ind.Item("Matricola", i - 1).Style.BackColor = Color.Yellow

                    ' Each request starts with LoadString of the master serial, followed by the
                    ' line address Ind_L1 and the device address. Command 10 returns the
                    ' configuration that LoadCfgFrom("BOARD") decodes into Cfg.
                    LoadString(MATRICOLA_MASTER, 7)
                    DatiTX.Add(Ind_L1)
                    DatiTX.Add(Slave)

                    'ESEGUO IL COMANDO DI LETTURA STATUS
                    If Not SendCommand(0, 10, False, False) Then GoTo True1

                    LoadCfgFrom("BOARD")
                    ' Command 9 with three trailing zero bytes then reads the status, which
                    ' LoadStatoFrom decodes into CfgStato.
                    LoadString(MATRICOLA_MASTER, 7)
                    DatiTX.Add(Ind_L1)
                    DatiTX.Add(Slave)
                    DatiTX.Add(0)
                    DatiTX.Add(0)
                    DatiTX.Add(0)

                    'ESEGUO IL COMANDO DI LETTURA STATUS
                    If Not SendCommand(0, 9, False, False) Then GoTo True1

                    LoadStatoFrom("BOARD")

                    ' The digital inputs and the four input descriptions are taken from the status
                    ' read (CfgStato) rather than from the configuration read, so these are the
                    ' values that reach the database.
                    If Cfg.InDigitali <> CfgStato.InDigitali Then Cfg.InDigitali = CfgStato.InDigitali
                    If Cfg.DescrizioneInNTC <> CfgStato.DescrizioneInNTC Then Cfg.DescrizioneInNTC = CfgStato.DescrizioneInNTC
                    If Cfg.DescrizioneInPT2 <> CfgStato.DescrizioneInPT2 Then Cfg.DescrizioneInPT2 = CfgStato.DescrizioneInPT2
                    If Cfg.DescrizioneInPT3 <> CfgStato.DescrizioneInPT3 Then Cfg.DescrizioneInPT3 = CfgStato.DescrizioneInPT3
                    If Cfg.DescrizioneIn010V <> CfgStato.DescrizioneIn010V Then Cfg.DescrizioneIn010V = CfgStato.DescrizioneIn010V

                    'LETTURA
                    Form1.TabCaldaiaTableAdapter.GetDataSlave(DS_RowC, Ind_L1, Slave)
                    'SCRITTURA
                    SendCfgTo("DB", True)

                    ' Before these writes, GetDataSlave loads the database row for (Ind_L1, Slave)
                    ' into DS_RowC, so SendCfgTo("DB") and SendCfgAlmTo("DB") act on that device's
                    ' row.
                    SendCfgAlmTo("DB", True)

                    'SOLO PER MASTER L1
                    If Ind_L1 = 0 AndAlso Slave = 0 Then
                        ' The programmable clock is read with command 43 and a single zero byte,
                        ' then written both to the database and to the form.
                        LoadString(MATRICOLA_MASTER, 7)
                        DatiTX.Add(Ind_L1)
                        DatiTX.Add(Slave)
                        DatiTX.Add(0)

                        'ESEGUO IL COMANDO DI LETTURA STATUS
                        If Not SendCommand(0, 43, False, False) Then GoTo True1

                        'OROLOGIO PROGRAMMABILE
                        LoadProgOrFrom("BOARD")
                        'INSERISCO IN VARIABILI GENERALI
                        SendProgOrTo("DB")
                        'INSERISCO IN VARIABILI GENERALI
                        SendProgOrTo("FORM")
                    End If

                    'SCRIVO LA LOCAZIONE
                    DGV_Ind.Item("Locazione", i - 1).Value = Cfg.Locazione

                    'COLORO DI VERDE LE CELLE
                    DGV_Ind.Item("Matricola", i - 1).Style.BackColor = Color.YellowGreen

                    'FW BRIRIZO
                    If Slave = 0 AndAlso Ind_L1 > 0 Then
                        ' CurrentRow is written, not a searched row, so the row selected in
                        ' FrmBririzo must be the one for this line.
                        FrmBririzo.DGV_Ind.CurrentRow.Cells("Locazione").Value = Cfg.Locazione
                        FrmBririzo.DGV_Ind.CurrentRow.Cells("FWSlave").Value = Cfg.RevFW
                    End If

                ' Plant-management units need ten reads: three general-configuration blocks (index
                ' 0-2) and seven output blocks (index 3-9: P1, P2, PM, V1, V2, 0_10V, 4_20mA).
                ' Each read uses command 10 and each block is stored before the next is requested.
                Case 4 'GESTIONI IMPIANTO

                    'COLORO DI GIALLO LE CELLE
                    DGV_Ind.Item("Matricola", i - 1).Style.BackColor = Color.Yellow

                    'CFG GENERALE
                    For GEN As Integer = 0 To 2
                        ' The third byte selects the block, and LoadCfgGenFrom receives the same
                        ' GEN so it knows which of the three blocks it is decoding. SendCfgGenTo
                        ' writes them to the database only after all three have been loaded.
                        LoadString(MATRICOLA_MASTER, 7)
                        DatiTX.Add(Ind_L1)
                        DatiTX.Add(Slave)
                        DatiTX.Add(GEN)

                        'ESEGUO IL COMANDO DI LETTURA STATUS
                        If Not SendCommand(0, 10, False, False) Then GoTo True1

                        FrmGestioneImpianto.LoadCfgGenFrom("BOARD", GEN)
                    Next

                    'LETTURA
                    Form1.TabGestioneImpiantoTableAdapter.GetDataSlave(FrmGestioneImpianto.DS_Row_CfgGen, Ind_L1, Slave)
                    'SCRITTURA
                    FrmGestioneImpianto.SendCfgGenTo("DB", 0, True)

                    'SCRIVO LA LOCAZIONE
                    DGV_Ind.Item("Locazione", i - 1).Value = FrmGestioneImpianto.CfgGen.Locazione

                    'CFG USCITE
                    LoadString(MATRICOLA_MASTER, 7)
                    ' Every output block follows one pattern: the index sent here is passed to
                    ' LoadCfgOutFrom, and the matching DS_Row_CfgOut row and output name are used
                    ' for GetDataOut and SendCfgOutTo. Keeping index, row and name aligned is what
                    ' puts each output in its own record.
                    DatiTX.Add(Ind_L1)
                    DatiTX.Add(Slave)
                    DatiTX.Add(3) '3 = P1

                    'ESEGUO IL COMANDO DI LETTURA STATUS
                    If Not SendCommand(0, 10, False, False) Then GoTo True1

                    FrmGestioneImpianto.LoadCfgOutFrom("BOARD", 3)

                    'LETTURA
                    Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(FrmGestioneImpianto.DS_Row_CfgOutP1, Ind_L1, Slave, "P1")
                    'SCRITTURA
                    FrmGestioneImpianto.SendCfgOutTo("DB", "P1", True)

                    'CFG USCITE
                    LoadString(MATRICOLA_MASTER, 7)
                    DatiTX.Add(Ind_L1)
                    DatiTX.Add(Slave)
                    DatiTX.Add(4) '4 = P2

                    'ESEGUO IL COMANDO DI LETTURA STATUS
                    If Not SendCommand(0, 10, False, False) Then GoTo True1

                    FrmGestioneImpianto.LoadCfgOutFrom("BOARD", 4)

                    'LETTURA
                    Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(FrmGestioneImpianto.DS_Row_CfgOutP2, Ind_L1, Slave, "P2")
                    'SCRITTURA
                    FrmGestioneImpianto.SendCfgOutTo("DB", "P2", True)

                    'CFG USCITE
                    LoadString(MATRICOLA_MASTER, 7)
                    DatiTX.Add(Ind_L1)
                    DatiTX.Add(Slave)
                    DatiTX.Add(5) '5 = PM

                    'ESEGUO IL COMANDO DI LETTURA STATUS
                    If Not SendCommand(0, 10, False, False) Then GoTo True1

                    FrmGestioneImpianto.LoadCfgOutFrom("BOARD", 5)

                    'LETTURA
                    Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(FrmGestioneImpianto.DS_Row_CfgOutPM, Ind_L1, Slave, "PM")
                    'SCRITTURA
                    FrmGestioneImpianto.SendCfgOutTo("DB", "PM", True)

                    'CFG USCITE
                    LoadString(MATRICOLA_MASTER, 7)
                    DatiTX.Add(Ind_L1)
                    DatiTX.Add(Slave)
                    DatiTX.Add(6) '6 = V1

                    'ESEGUO IL COMANDO DI LETTURA STATUS
                    If Not SendCommand(0, 10, False, False) Then GoTo True1

                    FrmGestioneImpianto.LoadCfgOutFrom("BOARD", 6)

                    'LETTURA
                    Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(FrmGestioneImpianto.DS_Row_CfgOutV1, Ind_L1, Slave, "V1")
                    'SCRITTURA
                    FrmGestioneImpianto.SendCfgOutTo("DB", "V1", True)

                    'CFG USCITE
                    LoadString(MATRICOLA_MASTER, 7)
                    DatiTX.Add(Ind_L1)
                    DatiTX.Add(Slave)
                    DatiTX.Add(7) '7 = V2

                    'ESEGUO IL COMANDO DI LETTURA STATUS
                    If Not SendCommand(0, 10, False, False) Then GoTo True1

                    FrmGestioneImpianto.LoadCfgOutFrom("BOARD", 7)

                    'LETTURA
                    Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(FrmGestioneImpianto.DS_Row_CfgOutV2, Ind_L1, Slave, "V2")
                    'SCRITTURA
                    FrmGestioneImpianto.SendCfgOutTo("DB", "V2", True)

                    'CFG USCITE
                    LoadString(MATRICOLA_MASTER, 7)
                    DatiTX.Add(Ind_L1)
                    DatiTX.Add(Slave)
                    DatiTX.Add(8) '8 = 010V

                    'ESEGUO IL COMANDO DI LETTURA STATUS
                    If Not SendCommand(0, 10, False, False) Then GoTo True1

                    FrmGestioneImpianto.LoadCfgOutFrom("BOARD", 8)

                    'LETTURA
                    Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(FrmGestioneImpianto.DS_Row_CfgOut0_10V, Ind_L1, Slave, "0_10V")
                    'SCRITTURA
                    FrmGestioneImpianto.SendCfgOutTo("DB", "0_10V", True)

                    'CFG USCITE
                    LoadString(MATRICOLA_MASTER, 7)
                    DatiTX.Add(Ind_L1)
                    DatiTX.Add(Slave)
                    DatiTX.Add(9) '9 = 4_20mA

                    'ESEGUO IL COMANDO DI LETTURA STATUS
                    If Not SendCommand(0, 10, False, False) Then GoTo True1

                    FrmGestioneImpianto.LoadCfgOutFrom("BOARD", 9)

                    'LETTURA
                    Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(FrmGestioneImpianto.DS_Row_CfgOut4_20mA, Ind_L1, Slave, "4_20mA")
                    'SCRITTURA
                    FrmGestioneImpianto.SendCfgOutTo("DB", "4_20mA", True)

                    'COLORO DI VERDE LE CELLE
                    DGV_Ind.Item("Matricola", i - 1).Style.BackColor = Color.YellowGreen

                Case Else
                    'NON TRATTATI
            End Select

            ' Successful rows skip the handler below. True1 is reached only by the GoTo after a
            ' failed SendCommand, with i still on the failing row.
            Continue For
True1:
            ' The text from index 8 on is parsed with Val, so a code written as "ErrCode", one
            ' separator and a number, e.g. "ErrCode:2", gives 2. Only that value marks the row red
            ' and lets the loop go on to the next device.
            If ERROR_CODE.Contains("ErrCode") AndAlso Val(ERROR_CODE.Substring(8)) = 2 Then
                DGV_Ind.Item("Matricola", i - 1).Style.BackColor = Color.Red
                flag_ErrorGlobal = True
            Else
                ' Any other failure aborts the whole pass: the cursor is released, colours are
                ' reset and TRUE2 is taken, so TabSlave is not updated and no completion message
                ' or log entry is written.
                CursorOFF(True, True)
                ShowMsgBoxError(QWE(73))
                'RIPRISTINO I COLORI DELLE CELLE
                SetDGVColor(DGV_Ind, Color.White)
                GoTo TRUE2
            End If
        Next

        ' Reached only when every device either succeeded or failed with code 2.
        Form1.TabSlaveTableAdapter.Update(DatabaseDataSet.TabSlave)

        'TASTO SINISTRO DEL MOUSE SBLOCCATO
        CursorOFF(True, True)

        ' The QWE(249) text is appended, after a full stop and a line break, only when some row
        ' failed with code 2.
        Dim stringa As String = QWE(74)
        If flag_ErrorGlobal Then stringa &= "." & vbCrLf & QWE(249)

        'MOSTRO IL MESSAGGIO
        MsgBox(stringa)

        'SCRIVO IN LOG
        Chiamata(260, "")

        ' After a partial failure only successful rows are turned white, leaving the red rows
        ' visible; otherwise the whole grid is reset.
        If flag_ErrorGlobal Then
            For i As Integer = 1 To DGV_Ind.Rows.Count
                If DGV_Ind.Item("Matricola", i - 1).Style.BackColor = Color.YellowGreen Then SetDGVRowColor(DGV_Ind.Rows(i - 1), Color.White)
            Next
        Else
            SetDGVColor(DGV_Ind, Color.White)
        End If
' Reached on both success and abort. The loop left Cfg holding the last boiler it read, so slave
' 0's row of this line is reloaded from the database and pushed to the form together with its
' alarm settings.
TRUE2:

        'LETTURA
        Form1.TabCaldaiaTableAdapter.GetDataSlave(DS_RowC, Ind_L1, 0)
        'LEGGO DA DS
        LoadCfgFrom("DB")
        'INVIO DA DS A FORM
        Call SendCfgTo("FORM", True)

        'LEGGO DA DS
        LoadCfgAlmFrom("DB")
        'INVIO DA DS A FORM
        Call SendCfgAlmTo("FORM", True)

        GoTo L4
' ErrorDB reports the error and execution falls through to L4; the TRUE2 reload is not performed
' after an error.
L3:
        ErrorDB("")
' Every path ends here, including the early exits after the broadcast read, to restore the buttons
' and clear NoClose.
L4:
        'ABILITARE I TASTI
        EnableTast(True)

        NoClose = False
    End Sub

    ''' <summary>
    ''' Sends one command 37 request to each row whose TipoSlaveDB is above 0, compares the reply
    ''' with the grid and fills the display columns. Rows turn Red for a 2-byte reply, YellowGreen
    ''' when address, serial and type all match, and Yellow with an Orange cell for each mismatch.
    ''' There is no On Error handler here, so runtime errors propagate out of the event handler.
    ''' </summary>
    Private Sub B_LeggiGenerale_Click(sender As Object, ByVal e As System.EventArgs) Handles B_LeggiGenerale.Click
        If MATRICOLA_MASTER = Nothing Then Exit Sub
        If DGV_Ind.Rows.Count = 0 Then Exit Sub

        NoClose = True

        'DISABILITARE I TASTI
        EnableTast(False)

        'TASTO SINISTRO DEL MOUSE PREMUTO
        CursorON(True, QWE(69))

        'ELIMINO EVENTUALI SELEZIONI
        DGV_Ind.ClearSelection()
        'RIPRISTINO I COLORI DELLE CELLE
        SetDGVColor(DGV_Ind, Color.White)

        'PULISCE LE COLONNE
        ClearDGVColumn(DGV_Ind, "Stato")
        ' The value columns are cleared before polling so that rows which fail or are skipped keep
        ' no values from an earlier read.
        ClearDGVColumn(DGV_Ind, "TempSet")
        ClearDGVColumn(DGV_Ind, "TempAttuale")
        ClearDGVColumn(DGV_Ind, "PotenzaBruciatore")
        ClearDGVColumn(DGV_Ind, "Allarmi")

        For i As Integer = 1 To DGV_Ind.RowCount
            If DGV_Ind.Item("TipoSlaveDB", i - 1).Value > 0 Then
                'GENERALE
                DatiTX.Add(Ind_L1)
                ' The request is the line address followed by this row's device address.
                DatiTX.Add(DGV_Ind.Item("IndSlave2", i - 1).Value)

                If SendCommand(0, 37, False, False) Then

                    Dim value() As Byte = DatiRX(0)

                    ' A reply of exactly two bytes is treated as a failed device: the row turns
                    ' red and the remaining fields are not parsed.
                    If value.Length = 2 Then
                        SetDGVRowColor(DGV_Ind.Rows(i - 1), Color.Red)
                        Continue For
                    End If

                    ' Shorter replies are zero-padded to 63 bytes (indexes 0-62), so the fixed
                    ' offsets read below, up to value(62), stay inside the array; padded bytes
                    ' read as 0.
                    If value.Length < 63 Then ReDim Preserve value(62)

                    Dim Slave_Ris As Byte = 0
                    Dim Slave_L1 As Byte = value(0)
                    Dim Slave_L2 As Byte = value(1)
                    ' Slave_Ris is a bit mask of mismatches: 1 for address, 2 for serial, 4 for
                    ' type. For example, a device that reports the right address but a different
                    ' serial and type gives 2 Or 4 = 6, so the row turns Yellow and the Matricola
                    ' and TipoSlave cells turn Orange.
                    If (Slave_L1 <> Ind_L1) OrElse (Slave_L2 <> DGV_Ind.Item("IndSlave2", i - 1).Value) Then Slave_Ris = Slave_Ris Or 1

                    ' The serial is taken from offset 2 with count 7, which places the device type
                    ' at offset 9.
                    Dim Matricola As String = VettByte_to_String(value, 2, 7)
                    'VERIFICO MATRICOLA
                    If Matricola <> DGV_Ind.Item("Matricola", i - 1).Value Then Slave_Ris = Slave_Ris Or 2
                    Dim Tipo As Byte = value(9)
                    'VERIFICO TIPO SLAVE
                    If Tipo <> DGV_Ind.Item("TipoSlaveDB", i - 1).Value Then Slave_Ris = Slave_Ris Or 4
                    If Slave_Ris = 0 Then
                        SetDGVRowColor(DGV_Ind.Rows(i - 1), Color.YellowGreen)
                    Else
                        SetDGVRowColor(DGV_Ind.Rows(i - 1), Color.Yellow)
                        ' Each nonzero And result converts to True, so each set bit colours its
                        ' own cell after the row has been made Yellow.
                        If Slave_Ris And 1 Then DGV_Ind.Item("IndSlave2", i - 1).Style.BackColor = Color.Orange
                        If Slave_Ris And 2 Then DGV_Ind.Item("Matricola", i - 1).Style.BackColor = Color.Orange
                        If Slave_Ris And 4 Then DGV_Ind.Item("TipoSlave", i - 1).Style.BackColor = Color.Orange
                    End If

                    'RITORNA lo stato della caldaia
                    Dim stato As String = Nothing
                    'CALDAIA
                    If Tipo = 3 Then

                        'Mode (PA1.B0-1): 00h OFF, 01h SOLO MAN, 02h AUTO
                        Select Case GetBit(value(10), 0, 1)
                            ' Bits 0-1 of status byte 10 give the boiler mode, and the fourth
                            ' combination, 3, shows "---". For example, value(10) = &H06 has mode
                            ' bits equal to 2, so the cell reads AUTO.
                            Case 0
                                stato = "OFF"
                            Case 1
                                stato = "MAN."
                            Case 2
                                stato = "AUTO"
                            Case Else
                                stato = "---"
                        End Select

                        'GESTIONE IMPIANTO
                    ElseIf Tipo = 4 Then

                        'Mode (PA1.B0): 00h OFF, 01h RUN
                        Select Case GetBit(value(10), 0, 0)
                            ' For type 4 only bit 0 is read, so the mode is OFF or RUN; for any
                            ' other type stato stays Nothing and the cell is emptied.
                            Case 0
                                stato = "OFF"
                            Case 1
                                stato = "RUN"
                        End Select
                    End If
                    DGV_Ind.Item("Stato", i - 1).Value = stato

                    Dim Stato_Bruc As String = Nothing
                    'CALDAIA
                    If Tipo = 3 Then
                        'RITORNA lo stato del bruciatore
                        'Stato Fiamma (PA1.B2): 01h ON, 00h OFF
                        If (value(10) And &H4) <> 0 Then Stato_Bruc = "ON" Else Stato_Bruc = "OFF"
                    End If
                    ' Bit 2 of the same byte is the flame flag, so the &H06 example above also
                    ' shows ON. Non-boiler rows get an empty cell.
                    DGV_Ind.Item("StatoBruciatore", i - 1).Value = Stato_Bruc

                    ' FW_to_string builds the firmware text from bytes 11 and 12, and a nonzero
                    ' byte 58 adds a suffix, e.g. 3 becomes " T3". The suffixed string is what
                    ' goes into the FW column and Cfg.RevFW, and it is what CheckRevFw598 checks.
                    Dim FW As String = FW_to_string(value(11), value(12))
                    'VERIFICA REV FW
                    If value(58) > 0 Then FW &= " T" & value(58)
                    DGV_Ind.Item("FW", i - 1).Value = FW

                    Dim TEMPSET As String = ""
                    Dim TEMPACT As String = ""
                    'CALDAIA
                    If Tipo = 3 Then
                        'SE IN STAND_BY NON MOSTRARE LE TEMPERATURE
                        If value(10) > 0 Then
                            ' The setpoint is little-endian, with byte 13 low and byte 14 high.
                            ' For bytes &HE2 and &H02, VAR is 226 + 512 = 738, shown as 73 because
                            ' \ drops the tenths; 0 and 32767 show "---". It is computed only when
                            ' status byte 10 is nonzero, otherwise the cell stays empty.
                            Dim VAR As Integer = value(13) + (value(14) * 256)
                            If VAR = 32767 OrElse VAR = 0 Then
                                TEMPSET = "---"
                            Else
                                TEMPSET = (VAR \ 10)
                            End If
                        End If
                        ' The actual temperature comes from bytes 15-16 through
                        ' Complemento2_2Byte_Dec, with 32767 as its third argument; an empty
                        ' result is shown as "---". Only boilers fill either temperature column.
                        TEMPACT = Complemento2_2Byte_Dec(value(15), value(16), 32767)
                        If TEMPACT = "" Then TEMPACT = "---"
                    End If
                    'SCRIVI TEMPERATURA SULLA GRIGLIA
                    DGV_Ind.Item("TempSet", i - 1).Value = TEMPSET
                    DGV_Ind.Item("TempAttuale", i - 1).Value = TEMPACT

                    Dim POT As String = ""
                    'caldaia
                    If Tipo = 3 Then
                        ' Burner power is a 16-bit little-endian value in tenths: bytes &H2C and
                        ' &H01 give 44 + 256 = 300, shown as 30.0.
                        POT = Format((value(17) + (value(18) * 256)) / 10, "0.0")
                    End If
                    'SCRIVI POTENZA BRUCIATORE SULLA GRIGLIA
                    DGV_Ind.Item("PotenzaBruciatore", i - 1).Value = POT

                    'LOCAZIONE
                    DGV_Ind.Item("Locazione", i - 1).Value = VettByte_to_String(value, 19, 15)

                    'LETTURA ALLARME
                    If Livello = 1 OrElse (value(61) And 1) <> 0 Then
                        ' Alarms are decoded only at Livello 1 or when bit 0 of byte 61 is set;
                        ' otherwise the cell shows the SecurityLock image.
                        Dim ALLARME As Long
                        ' The 32-bit alarm word uses bytes 56, 57, 59 and 60 from low to high,
                        ' skipping byte 58, which holds the firmware suffix. ALLARME is a Long and
                        ' the top factor carries the & suffix, so a high byte of 255 does not
                        ' overflow a 32-bit Integer.
                        ALLARME = value(56) + (value(57) * 256) + (value(59) * 65536) + (value(60) * 16777216&)

                        ' Zero shows the SI image with no tooltip; any set bit shows AlarmFound
                        ' and a tooltip that GetAlmString builds from the word and the device
                        ' type.
                        If ALLARME = 0 Then
                            DGV_Ind.Item("Allarmi", i - 1).Value = My.Resources.SI()
                            DGV_Ind.Item("Allarmi", i - 1).ToolTipText = ""
                        Else
                            DGV_Ind.Item("Allarmi", i - 1).Value = My.Resources.AlarmFound()
                            DGV_Ind.Item("Allarmi", i - 1).ToolTipText = GetAlmString(ALLARME, Tipo, True, False)
                        End If
                    Else
                        DGV_Ind.Item("Allarmi", i - 1).Value = My.Resources.SecurityLock()
                    End If
                    'COMPLETA IL NOME SLAVE CON IL SOTTOTIPO
                    If Tipo = 3 Then
                        ' A boiler with a nonzero subtype in byte 62 and firmware accepted by
                        ' CheckRevFw598 gets " [n]" appended to its TipoSlave name. The Contains
                        ' check stops a repeated read from appending it twice.
                        If value(62) > 0 AndAlso CheckRevFw598(FW) Then
                            If Not DGV_Ind.Item("TipoSlave", i - 1).Value.Contains("[") Then
                                DGV_Ind.Item("TipoSlave", i - 1).Value &= " [" & value(62) & "]"
                            End If
                        Else
                            ' Otherwise any suffix added earlier is cut at " [", e.g. "Name [2]"
                            ' goes back to "Name".
                            If DGV_Ind.Item("TipoSlave", i - 1).Value.Contains("[") Then
                                DGV_Ind.Item("TipoSlave", i - 1).Value = DGV_Ind.Item("TipoSlave", i - 1).Value.ToString.Substring(0, DGV_Ind.Item("TipoSlave", i - 1).Value.ToString.IndexOf(" ["))
                            End If
                        End If
                    End If

                    ' Uses the address reported by the device, not the grid's: a device at address
                    ' 0 supplies the location and firmware kept in Cfg and shown in TB_LOC and
                    ' L_FW.
                    If Slave_L2 = 0 Then
                        'SALVA LOCAZIONE IN VARIABILE GLOBALE
                        Cfg.Locazione = DGV_Ind.Item("Locazione", i - 1).Value
                        TB_LOC.Text = DGV_Ind.Item("Locazione", i - 1).Value

                        'SALVA IN VARIABILE GLOBALE
                        Cfg.RevFW = FW
                        'LABEL PER VISUALIZZARE LA VERSIONE FW ATTUALE
                        L_FW.Text = FW

                        'AGGIORNO DATAGRID BRIRIZO
                        'L1
                        If Slave_L1 > 0 Then
                            ' j is a Byte loop variable; the search scans the FrmBririzo rows in
                            ' order, and the first matching IndSlave1 wins.
                            Dim j As Byte
                            For j = 0 To FrmBririzo.DGV_Ind.RowCount - 1
                                ' The loop stops with j on the FrmBririzo row whose IndSlave1
                                ' matches this line.
                                If FrmBririzo.DGV_Ind.Item("IndSlave1", j).Value = Slave_L1 Then Exit For
                            Next
                            ' The matched FrmBririzo row receives the same location and suffixed
                            ' firmware string shown in this grid.
                            FrmBririzo.DGV_Ind.Item("Locazione", j).Value = DGV_Ind.Item("Locazione", i - 1).Value
                            FrmBririzo.DGV_Ind.Item("FWSlave", j).Value = FW
                        End If
                    End If

                Else
                    'TASTO SINISTRO DEL MOUSE SBLOCCATO
                    CursorOFF(True, True)
                    ' A failed SendCommand stops the whole pass: after the error message and
                    ' RefreshData_DB(True), the jump to True1 skips SaveAll, the final
                    ' recolouring, ListSlave and the log call.
                    ShowMsgBoxError(QWE(70))
                    RefreshData_DB(True)
                    GoTo True1
                End If
            End If
        Next

        ' Must run before the loop below, because SaveAll picks the rows to persist by the
        ' YellowGreen colour of their IndSlave2 cell.
        SaveAll()

        'PULISCO IL LAMPEGGIO
        CursorOFF(True, True)
        Wait(1)
        FlashBorderInt(TP1, "Lime", 5, 0.5)

        ' Fully matching rows are turned white only after saving; Red rows and Yellow/Orange
        ' mismatch rows stay highlighted for the user.
        For i As Integer = 1 To DGV_Ind.Rows.Count
            If DGV_Ind.Item("IndSlave2", i - 1).Style.BackColor = Color.YellowGreen Then SetDGVRowColor(DGV_Ind.Rows(i - 1), Color.White)
        Next

        ' For a line address above 0, Ind_L1 and Ind_L2 are appended to ListSlave as two separate
        ' entries.
        If Ind_L1 > 0 Then
            'aggiungo i risultati nella lista generale
            ListSlave.Add(Ind_L1)
            ListSlave.Add(Ind_L2)
        End If

        Chiamata(80, "")

' Reached both on normal completion and after an abort at a failed send; restores the buttons and
' clears NoClose.
True1:
        'ABILITARE I TASTI
        EnableTast(True)

        NoClose = False
    End Sub

    ''' <summary>
    ''' Persists firmware and location for rows confirmed by B_LeggiGenerale_Click, then reloads
    ''' both device tables. Pending TabSlave changes are written first, and errors go to ErrorDB.
    ''' </summary>
    Private Sub SaveAll()
        On Error GoTo L3
        Form1.TabSlaveTableAdapter.Update(DatabaseDataSet.TabSlave)

        For i As Integer = 1 To DGV_Ind.Rows.Count
            ' A row is saved only if its IndSlave2 cell is YellowGreen (address, serial and type
            ' all matched) and its TipoSlaveDB is above 0.
            If DGV_Ind.Item("IndSlave2", i - 1).Style.BackColor <> Color.YellowGreen OrElse DGV_Ind.Item("TipoSlaveDB", i - 1).Value <= 0 Then Continue For

            Dim Slave As Byte = DGV_Ind.Item("IndSlave2", i - 1).Value
            Dim fw As String = ""
            fw = DGV_Ind.Item("FW", i - 1).Value
            Dim loc As String = ""
            loc = DGV_Ind.Item("Locazione", i - 1).Value

            ' Type 3 goes to the boiler table and type 4 to the plant-management table, through
            ' SetGen keyed by line and device address; other types are not saved.
            Select Case DGV_Ind.Item("TipoSlaveDB", i - 1).Value
                Case 3 'CALDAIA
                    'SALVO IN TAB_CALDAIA
                    Form1.TabCaldaiaTableAdapter.SetGen(fw, loc, Ind_L1, Slave)
                Case 4 'GESTIONI IMPIANTO
                    'SALVO IN TAB_GESTIONE_IMPIANTO
                    Form1.TabGestioneImpiantoTableAdapter.SetGen(fw, loc, Ind_L1, Slave)
                Case Else
                    'NON TRATTATI
            End Select

        Next

        ' Both tables are refilled from the database with FillOrd, so Form1's dataset reflects the
        ' SetGen writes.
        Form1.TabCaldaiaTableAdapter.FillOrd(Form1.DatabaseDataSet.TabCaldaia)
        Form1.TabGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabGestioneImpianto)

        ' Exit Sub keeps the normal path out of the L3 error handler.
        Exit Sub
L3:
        ErrorDB("")
    End Sub

End Class
