''' <summary>
''' Runs one automatic call to the master board of the site shown in a Form1.DGV row. InstCall opens
''' that site's database file, connects over USB, COM, GSM modem or Internet and reads the alarm and
''' discrepancy counters. As the ChiamataAut_Dati bits allow, it then refreshes configuration,
''' consumption, state and stored records, hangs up and writes the outcome into the row. AggiornaDB
''' and the four Leggi functions defined here fill the shared DatiTX buffer, call SendCommand and
''' read DatiRX. They return 0 on success, 1 when a slave was skipped and 2 when the call must end;
''' progress is logged through ShowInfo.
''' </summary>
Module ChiamataAutomatica
    ''' <summary>
    ''' Log text collected by ShowInfo; nothing in this module clears it, so lines from successive
    ''' calls accumulate here.
    ''' </summary>
    Public SB As New System.Text.StringBuilder
    ''' <summary>
    ''' Only read in this module, right after LeggiConsumiIstantanei, where it is compared with the
    ''' TabSlaveBririzo row count.
    ''' </summary>
    Public ConsumiIstantaneiSlaveInseriti As Byte = 0
    ''' <summary>
    ''' Formats one log line as the timestamp, a colon, two spaces and S, ending in CRLF; with Start
    ''' = True an extra CRLF goes first, so each new call is separated by a blank line.
    ''' ShowInfo("X") produces "dd/MM/yy HH:mm:ss:  X" plus CRLF, with the current time filled in.
    ''' </summary>
    Private Sub ShowInfo(ByVal S As String, Optional ByVal Start As Boolean = False)
        Dim tmpS As String = ""
        If Start Then
            tmpS = vbCrLf
        End If
        tmpS = tmpS & FormatNow("dd/MM/yy HH:mm:ss", 0, 0, -1, -1, -1) & ":  " & S & vbCrLf
        SB.Append(tmpS)
        ' The text always goes to SB but reaches FrmLogCall only while that form is open, so SB
        ' still holds the lines written while the window was closed.
        If IsOpen("FrmLogCall") Then
            FrmLogCall.TextBox1.AppendText(tmpS)
        End If
    End Sub
    ''' <summary>
    ''' After a failed command on a GSM link, checks whether the port is closed or carrier detect
    ''' has dropped; if so, it reports the interruption through Chiamate.Chiamata(20) and logs it.
    ''' It does nothing for other link types and does not change the caller's flow, since every
    ''' caller in this module jumps to NonEseguitaErrE right afterwards.
    ''' </summary>
    Private Sub CheckGSM()
        ' Compares the whole Comunicazione value with "GSM", whereas InstCall chooses the link by
        ' its first three characters.
        If Form1.DatabaseDataSet.TabAnagraficaMaster(0).Comunicazione = "GSM" Then
            '' C'è connessione
            If Not Seriale.SP.IsOpen OrElse Not Seriale.SP.CDHolding Then
                Chiamate.Chiamata(20, "")
                ShowInfo("Chiamata interrotta")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Performs the whole automatic call for DGV row Idx and returns True only when bit 0x2 of
    ''' Flags is set, that is, when no step marked the call incomplete. Flags collects 0x1 (alarm
    ''' counter read), 0x2 (all requested data read) and 0x4 (alarm counter differs from the
    ''' database); the closing block turns them into the C8 text and keeps them in the cell's Tag.
    ''' Failures after the database opens jump to NonEseguitaErrE, so the link is closed and the row
    ''' updated.
    ''' </summary>
    Public Function InstCall(ByVal Idx As Object) As Boolean
        ' Set by any step that leaves data unread or a slave skipped; while it stays False to the
        ' end of the read sequence, bit 0x2 is set.
        Dim FlagChiamateNonSpedite As Boolean = False
        Dim RitornoAB As Byte, Flags As Byte
        Dim tStr As ArrayList, SdfNameMaster As String
        ' Becomes True when a slave's state was read but saving it reported failure; with bits 0x1
        ' and 0x2 both set, it replaces "OK" in C8 with QWE(487).
        Dim FlagDatiNonAggAB As Boolean
        Dim StrPortName As String
        Dim ReadString As String

        FlagDatiNonAggAB = False
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '' Apro connessione al database e poledy del sistema
        Flags = 0
        ' The database file name is built from the row's C1 and C2 cells; the same name is
        ' appended to the failure message under NonEseguitaErrB.
        SdfNameMaster = GetSdfName(Form1.DGV.Rows(Idx).Cells("C1").Value, Form1.DGV.Rows(Idx).Cells("C2").Value) & ".sdf"
        ' A failure here goes to NonEseguitaErrB, which logs and returns False without touching
        ' the row colour, the link or DisConnectDB.
        If Not ConnectDB(SdfNameMaster) Then GoTo NonEseguitaErrB


        ' Yellow marks the row as in progress until the closing block sets it back to white. C8
        ' and C9 are emptied because the discrepancy step builds C9 by appending to it.
        SetDGVRowColor(Form1.DGV.Rows(Idx), System.Drawing.Color.Yellow)
        Form1.DGV.Rows(Idx).Cells("C8").Value = ""
        Form1.DGV.Rows(Idx).Cells("C9").Value = ""

        ' Start = True puts a blank line in the log before each new call.
        ShowInfo(Form1.DGV.Rows(Idx).Cells("C1").Value & " " & Form1.DGV.Rows(Idx).Cells("C2").Value & " " & Form1.DGV.Rows(Idx).Cells("C4").Value & " - Connessione in corso...", True)

        Try
            ' Only the first three characters choose the link: a value such as "COM3" matches
            ' "COM" and is then used whole as the port name, and "Internet" matches "Int". A value
            ' shorter than three characters throws inside this Try and ends at NonEseguitaErrE. A
            ' value matching no case opens nothing, and the call goes on to the counter read.
            Select Case Form1.DatabaseDataSet.TabAnagraficaMaster(0).Comunicazione.Substring(0, 3)
                Case "USB"
                    ' The port found by GetUSB is assigned only after Seriale.SP is closed,
                    ' because SerialPort does not allow PortName to change while the port is open.
                    StrPortName = GetUSB("ICI")
                    If Seriale.SP.IsOpen Then
                        Seriale.SP.Close()
                    End If
                    Seriale.SP.PortName = StrPortName
                    Seriale.SP.Open()
                Case "COM"
                    If Seriale.SP.IsOpen Then
                        Seriale.SP.Close()
                    End If
                    ' For COM links, the configured string itself is the port name.
                    Seriale.SP.PortName = Form1.DatabaseDataSet.TabAnagraficaMaster(0).Comunicazione
                    Seriale.SP.Open()
                Case "GSM"
                    StrPortName = GetUSB("TROLL")
                    If Seriale.SP.IsOpen Then
                        Seriale.SP.Close()
                    End If
                    Seriale.SP.PortName = StrPortName
                    Seriale.SP.Open()
                    ' AT+CPIN? asks the modem for the SIM PIN status; any reply without "READY"
                    ' ends the call before dialling.
                    ReadString = Modem.ModemAnswer("AT+CPIN?" & vbCr, 2)
                    If Not ReadString.Contains("READY") Then
                        ShowInfo(QWE(40))
                        GoTo NonEseguitaErrE
                    End If

                    ' i counts failed dial attempts. After failures 1, 2 and 3 the code waits with
                    ' Wait(10) and redials; on the fourth failure i reaches 4 and the call ends,
                    ' so at most four attempts are made.
                    Dim i As Byte
                    i = 0
RipetiCallGSM:      ' Chiamata al modem....
                    ShowInfo(QWE(301) & " " & Form1.DatabaseDataSet.TabAnagraficaMaster(0).NumTelMaster & " " & QWE(302))
                    If Not ChiamaGSM(Form1.DatabaseDataSet.TabAnagraficaMaster(0).NumTelMaster) Then
                        ShowInfo(QWE(303))
                        i += 1
                        If i <= 3 Then
                            Wait(10)
                            GoTo RipetiCallGSM
                        Else
                            GoTo NonEseguitaErrE
                        End If
                    End If
                    '' Stringa OK
                    DCD = True
                    ' Chiamate.Chiamata(10) follows a successful connection on both the GSM and
                    ' the Internet path, while the closing block reports 20 after hanging up.
                    Chiamate.Chiamata(10, "")
                    ShowInfo(QWE(509))
                Case "Int"
                    ' RitornoAB stays 0 when ConnectServer fails, so that case logs "Connection
                    ' failed"; 255 from ConnectBoard means connected. Any other value ends the
                    ' call, and values outside 0 to 4 do so without a message.
                    If ConnectServer() Then
                        RitornoAB = ConnectBoard()
                    End If
                    If RitornoAB = 255 Then
                        Wait(3)
                        ShowInfo(QWE(509))
                        Chiamate.Chiamata(10, "")
                    Else
                        Select Case RitornoAB
                            Case 0 : ShowInfo("Connection failed")
                            Case 1 : ShowInfo("Unknown board")
                            Case 2 : ShowInfo("License code not correct")
                            Case 3 : ShowInfo("The board did not respond")
                            Case 4 : ShowInfo("Duplicate connection")
                        End Select
                        GoTo NonEseguitaErrE
                    End If
            End Select
        Catch exx As Exception
            ' Err.Number mirrors the caught exception. Number 5 gets the QWE(510) message and any
            ' other number logs its description; either way the link is closed at NonEseguitaErrE.
            If Err.Number = 5 Then
                ShowInfo(QWE(510))
            Else
                ShowInfo(Err.Description)
            End If
            GoTo NonEseguitaErrE
        End Try

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '' Richiedo contatori allarmi per vedere se ci sono difformità con il db

        Try
            ' The progress bar runs as a marquee for the whole read and is set back to Blocks in
            ' the closing block.
            Form1.StatusPB.Style = ProgressBarStyle.Marquee
            FirstAccess = True
            ' Command 0x23 is sent here with payload byte 1; AggiornaDB sends it with byte 2
            ' before calling FrmBririzo.Ins_ConfigMaster_DB.
            DatiTX.Add(1)
            If Not SendCommand(0, &H23, False, False) Then
                ' ERROR_CODE "ErrCode:5" gets its own message, and any other failure logs
                ' QWE(281). Either way the call ends with Flags at 0, so C8 shows QWE(445).
                If ERROR_CODE = "ErrCode:5" Then
                    ShowInfo(QWE(390))
                Else
                    ShowInfo(QWE(281))
                End If
                CheckGSM()
                GoTo NonEseguitaErrE
            Else
                Dim Cont1 As Integer
                ' Bit 0x1 is set as soon as the counter arrives, so a later failure shows QWE(6)
                ' in C8 instead of QWE(445).
                Flags = Flags Or &H1
                ' The counter is little-endian in reply bytes 7 and 8: bytes 0x34 and 0x12 give
                ' 0x34 + 0x12 * 256 = 4660.
                Cont1 = DatiRX.Item(0)(7) + DatiRX.Item(0)(8) * 256
                ' Types 1 and 3 compare with the TabMasterBririzo counter of this site and type 2
                ' with the boiler at (0,0). Other types never set 0x4.
                Select Case Form1.DatabaseDataSet.TabAnagraficaMaster(0).TipoMaster
                    Case 1, 3
                        If Cont1 <> Form1.TabMasterBririzoTableAdapter.GetContatoreConfig(Form1.DGV.Rows(Idx).Cells("C2").Value) Then
                            Flags = Flags Or &H4
                        End If
                    Case 2
                        If Cont1 <> Form1.TabCaldaiaTableAdapter.GetContatoreConfig(0, 0) Then
                            Flags = Flags Or &H4
                        End If
                End Select
            End If
            'Aggiornamento contatore allarmi
        Catch exx As Exception
            ' An exception while reading the alarm counter goes to NonEseguitaErrE, which hangs
            ' up and closes the database.
            GoTo NonEseguitaErrE
        End Try

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '' Richiedo contatori di bririzo per vedere se ci sono difformità con il db
        Dim CntMf As Integer
NonEseguitaErrD:
        Try
            'Chiamata Tabelle Slave
            Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)
            Form1.TabChiamateTableAdapter.FillOrd(Form1.DatabaseDataSet.TabChiamate)

            ShowInfo(QWE(102))


            ' Master types 1 and 3 return all discrepancy counters from one 0x07 command, with one
            ' reply per item in DatiRX; other types are polled slave by slave with 0x25.
            If Form1.DatabaseDataSet.TabAnagraficaMaster(0).TipoMaster = 1 OrElse Form1.DatabaseDataSet.TabAnagraficaMaster(0).TipoMaster = 3 Then
                ' Invio del comando di richiesta contatori difformitá
                If SendCommand(0, &H7, True, False) Then
                    ' Byte 7 of each reply is appended to C9 with " - " between entries, so
                    ' replies whose byte 7 is 0, 3 and 1 give "0 - 3 - 1".
                    For CntMf = 1 To DatiRX.Count
                        Dim TmpRX() As Byte
                        TmpRX = DatiRX.Item(CntMf - 1)
                        ' ReDim Preserve pads a short reply with zeros to 13 bytes, so byte 7
                        ' reads as 0 instead of throwing. It gives TmpRX a new array, so the array
                        ' held in DatiRX keeps its length.
                        If TmpRX.Length < 13 Then ReDim Preserve TmpRX(12)
                        Dim TmpCnt As Byte
                        TmpCnt = TmpRX(7)
                        Form1.DGV.Rows(Idx).Cells("C9").Value &= CStr(TmpCnt)
                        If CntMf < DatiRX.Count Then
                            Form1.DGV.Rows(Idx).Cells("C9").Value &= " - "
                        End If
                    Next
                    ShowInfo(QWE(511))
                Else
                    ShowInfo(QWE(281))
                    FlagChiamateNonSpedite = True
                    CheckGSM()
                    GoTo NonEseguitaErrE
                End If
            Else
                For CntMf = 1 To Form1.DatabaseDataSet.TabSlave.Count
                    Dim Ind1 As Byte
                    Dim Ind2 As Byte
                    Dim Tipo As Byte
                    Ind1 = Form1.DatabaseDataSet.TabSlave(CntMf - 1).IndSlave1
                    Ind2 = Form1.DatabaseDataSet.TabSlave(CntMf - 1).IndSlave2
                    Tipo = Form1.DatabaseDataSet.TabSlave(CntMf - 1).Tipo

                    ' Invio del comando di richiesta contatori difformitá
                    If Tipo > 0 Then
                        DatiTX.Add(Ind1)
                        DatiTX.Add(Ind2)
                        If SendCommand(0, &H25, False, False) Then
                            ' In Datirx(0) c'e' il pacchetto di risposta
                            Dim TmpRx() As Byte
                            Dim TmpCnt As Int64
                            TmpRx = DatiRX.Item(0)
                            ' A two-byte reply counts as a slave that did not answer: it is
                            ' logged, the call is marked incomplete and the loop moves on to the
                            ' next slave.
                            If TmpRx.Length = 2 Then
                                FlagChiamateNonSpedite = True
                                ShowInfo(QWE(512) & " (" & CStr(Ind1) & "," & CStr(Ind2) & ") " & QWE(513))
                                Continue For
                            End If
                            ' Padding to 61 bytes lets indexes 0x38 to 0x3C read as 0 on a short
                            ' reply.
                            If TmpRx.Length < 61 Then ReDim Preserve TmpRx(60)
                            ' The counter uses bytes 0x38, 0x39, 0x3B and 0x3C with weights 1,
                            ' 256, 65536 and 16777216, skipping 0x3A. CLng on the top byte keeps
                            ' that product in Long, since 255 * 16777216 would overflow Integer
                            ' arithmetic. For example, byte 0x38 = 2 with the others 0 gives 2, so
                            ' Ind2 is listed.
                            TmpCnt = TmpRx(&H38) + TmpRx(&H39) * 256 + TmpRx(&H3B) * 65536 + CLng(TmpRx(&H3C)) * 16777216
                            If TmpCnt > 0 Then
                                ' Each slave with a non-zero counter adds its Ind2 plus " - "; the
                                ' trailing separator is cut after the loop.
                                Form1.DGV.Rows(CInt(Idx)).Cells("C9").Value &= CStr(Ind2) & " - "
                            End If
                        Else
                            ShowInfo(QWE(281))
                            FlagChiamateNonSpedite = True
                            CheckGSM()
                            GoTo NonEseguitaErrE
                        End If
                    End If
                Next
                ShowInfo(QWE(511))
                If Form1.DGV.Rows(Idx).Cells("C9").Value <> "" Then
                    ' Removes the last three characters, the final " - ": "5 - 7 - " becomes "5 -
                    ' 7".
                    Form1.DGV.Rows(Idx).Cells("C9").Value = Form1.DGV.Rows(Idx).Cells("C9").Value.Substring(0, Form1.DGV.Rows(Idx).Cells("C9").Value.Length - 3)
                End If

            End If

            Chiamate.Chiamata(130, "")

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            '' Richiedo consumi
            If (Form1.DatabaseDataSet.TabAnagraficaMaster(0).ChiamataAut_Dati And 16) <> 0 Then
                ShowInfo(QWE(72))
                ' AggiornaDB returns 0 when every slave was read and 1 when at least one was
                ' skipped, in which case the call continues but is marked incomplete. It returns 2
                ' on a link failure, which ends the call.
                RitornoAB = AggiornaDB()
                If RitornoAB > 0 Then
                    FlagChiamateNonSpedite = True
                End If
                If RitornoAB = 2 Then
                    ShowInfo(QWE(281))
                    CheckGSM()
                    GoTo NonEseguitaErrE
                Else
                    ShowInfo(QWE(74))
                End If
            End If

            ' Both consumption reads run only when Livello is below 3, the master type is 1 or 3
            ' and the SMSKronos test below passes.
            If Livello < 3 Then
                If Form1.DatabaseDataSet.TabAnagraficaMaster(0).TipoMaster = 1 OrElse Form1.DatabaseDataSet.TabAnagraficaMaster(0).TipoMaster = 3 Then
                    ' These four tables are reloaded so that TabMasterBririzo(0) and the
                    ' TabSlaveBririzo row count used below reflect the database after AggiornaDB
                    ' may have written to it.
                    Form1.TabMasterBririzoTableAdapter.Fill(Form1.DatabaseDataSet.TabMasterBririzo)
                    Form1.TabConsumiMasterTableAdapter.FillOrd(Form1.DatabaseDataSet.TabConsumiMaster)
                    Form1.TabConsumiSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabConsumiSlave)
                    Form1.TabSlaveBririzoTableAdapter.Fill(Form1.DatabaseDataSet.TabSlaveBririzo)

                    ' Not binds tighter than And, so this tests that bit 32 of SMSKronos is clear.
                    ' SMSKronos = 32 gives (Not 32) And 32 = 0 and skips both consumption reads,
                    ' while SMSKronos = 0 gives 32 and runs them.
                    If (Not Form1.DatabaseDataSet.TabMasterBririzo(0).SMSKronos And 32) <> 0 Then
                        If (Form1.DatabaseDataSet.TabAnagraficaMaster(0).ChiamataAut_Dati And 4) <> 0 Then
                            ShowInfo(QWE(127))
                            ' Only a return of 3 ends the call; any other value goes on to the
                            ' count check.
                            RitornoAB = LeggiConsumiIstantanei()
                            If RitornoAB = 3 Then
                                ShowInfo(QWE(128))
                                FlagChiamateNonSpedite = True
                                CheckGSM()
                                GoTo NonEseguitaErrE
                            End If
                            ' Fewer instantaneous readings than TabSlaveBririzo rows marks the call
                            ' as incomplete, but reading goes on.
                            If ConsumiIstantaneiSlaveInseriti < Form1.DatabaseDataSet.TabSlaveBririzo.Rows.Count Then
                                ShowInfo(QWE(514))
                                FlagChiamateNonSpedite = True
                            Else
                                ShowInfo(QWE(515))
                            End If
                            ' Chiamata(150) is reached whether or not every instantaneous reading
                            ' arrived.
                            Chiamate.Chiamata(150, "")
                        End If
                        '' Leggo consumi di storico
                        If (Form1.DatabaseDataSet.TabAnagraficaMaster(0).ChiamataAut_Dati And 8) <> 0 Then
                            ShowInfo(QWE(129))
                            tStr = LeggiStoricoConsumi()
                            ' The first element of the returned list is the success flag; False
                            ' ends the call.
                            If tStr(0) = False Then
                                ShowInfo(QWE(130))
                                FlagChiamateNonSpedite = True
                                CheckGSM()
                                GoTo NonEseguitaErrE
                            Else
                                ShowInfo(QWE(131))
                            End If
                            Chiamate.Chiamata(140, "")
                        End If
                    End If
                End If
            End If
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            '' Richiedo Stato caldaia/Gestione impianto
            If (Form1.DatabaseDataSet.TabAnagraficaMaster(0).ChiamataAut_Dati And 1) <> 0 Then
                ' Tipo 3 slaves are read with LeggiStatoCaldaia, Tipo 4 with
                ' LeggiStatoGestioneImpianto, and any other Tipo is skipped. A return of 1 logs
                ' the slave and continues, anything above 1 ends the call, and 0 adds the slave to
                ' ListSlave as an Ind1, Ind2 pair.
                Dim Ind1, Ind2 As Byte
                Dim Tipo As Byte
                ShowInfo(QWE(516))
                For CntMf = 1 To Form1.DatabaseDataSet.TabSlave.Count
                    Ind1 = Form1.DatabaseDataSet.TabSlave(CntMf - 1).IndSlave1
                    Ind2 = Form1.DatabaseDataSet.TabSlave(CntMf - 1).IndSlave2
                    Tipo = Form1.DatabaseDataSet.TabSlave(CntMf - 1).Tipo
                    Dim FlagErroreDB As Boolean
                    ' Reset for each slave so that a failed save is not carried over to the next
                    ' slave; FlagDatiNonAggAB keeps the failure for the whole call.
                    FlagErroreDB = False
                    Select Case Tipo
                        Case 3 : RitornoAB = LeggiStatoCaldaia(Ind1, Ind2, FlagErroreDB)
                        Case 4 : RitornoAB = LeggiStatoGestioneImpianto(Ind1, Ind2, FlagErroreDB)
                        Case Else : Continue For
                    End Select
                    If FlagErroreDB Then FlagDatiNonAggAB = True
                    If RitornoAB > 0 Then
                        FlagChiamateNonSpedite = True
                        Select Case RitornoAB
                            Case 1 : ShowInfo(QWE(517) & " (" & CStr(Ind1) & "," & CStr(Ind2) & ") " & QWE(445).ToLower)
                            Case Else
                                ShowInfo(QWE(281))
                                CheckGSM()
                                GoTo NonEseguitaErrE
                        End Select
                    Else
                        ' A slave whose state was read but not saved is logged with QWE(518) and
                        ' still added to ListSlave.
                        If FlagErroreDB Then
                            ShowInfo(QWE(518))
                        End If
                        ListSlave.Add(Ind1)
                        ListSlave.Add(Ind2)
                    End If
                Next
                ShowInfo(QWE(519))
                ' Nothing in this module clears ListSlave, so Chiamata(180) runs whenever it holds
                ' pairs, including pairs added before this loop.
                If ListSlave.Count > 0 Then Chiamate.Chiamata(180, "")
            End If
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            '' Richiedo Foto Caldaia/Gestione impianto

            If (Form1.DatabaseDataSet.TabAnagraficaMaster(0).ChiamataAut_Dati And 2) <> 0 Then
                ' Same pattern as the state loop, using LeggiFotoCaldaia and
                ' LeggiFotoGestioneImpianto. These functions return no save-error flag, so
                ' FlagDatiNonAggAB is not touched here.
                Dim Ind1, Ind2 As Byte
                ShowInfo(QWE(520))
                For CntMf = 1 To Form1.DatabaseDataSet.TabSlave.Count
                    Ind1 = Form1.DatabaseDataSet.TabSlave(CntMf - 1).IndSlave1
                    Ind2 = Form1.DatabaseDataSet.TabSlave(CntMf - 1).IndSlave2
                    Select Case Form1.DatabaseDataSet.TabSlave(CntMf - 1).Tipo
                        Case 3 : RitornoAB = LeggiFotoCaldaia(Ind1, Ind2)
                        Case 4 : RitornoAB = LeggiFotoGestioneImpianto(Ind1, Ind2)
                        Case Else : Continue For
                    End Select
                    If RitornoAB > 0 Then
                        FlagChiamateNonSpedite = True
                        Select Case RitornoAB
                            Case 1 : ShowInfo(QWE(517) & " (" & CStr(Ind1) & "," & CStr(Ind2) & ") " & QWE(445).tolower)
                            Case Else
                                ShowInfo(QWE(281))
                                CheckGSM()
                                GoTo NonEseguitaErrE
                        End Select
                    Else
                        ListSlave.Add(Ind1)
                        ListSlave.Add(Ind2)
                    End If
                Next
                ShowInfo(QWE(521))
                If ListSlave.Count > 0 Then Chiamate.Chiamata(180, "")
            End If
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            '' Richiedo configurazione
            If Not FlagChiamateNonSpedite Then
                ' Bit 0x2 is set only when no step since the connection marked the call
                ' incomplete, and it is this bit that InstCall returns.
                Flags = Flags Or &H2
            End If

        Catch exx As Exception
            ' An exception anywhere in the read sequence is logged and goes to NonEseguitaErrE,
            ' which hangs up, resets the row colour, writes the C8 outcome text and calls
            ' DisConnectDB.
            ShowInfo("ERROR: " & Err.Description)
            GoTo NonEseguitaErrE
        End Try
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '' Chiudo il collegamento
NonEseguitaErrE:
        ' Reached after a normal read and after every failure once the database is open. It closes
        ' the link for the configured type, then writes the outcome into the row and into the
        ' database.
        Try
            If Form1.DatabaseDataSet.TabAnagraficaMaster(0).Comunicazione = "GSM" Then
                ' While the modem still holds carrier, DTR is dropped for Wait(0.1) and raised
                ' again, the usual signal for a modem to hang up.
                If Seriale.SP.IsOpen AndAlso Seriale.SP.CDHolding Then
                    Seriale.SP.DtrEnable = False
                    Wait(0.1)
                    Seriale.SP.DtrEnable = True
                End If
                ' DCD is cleared and Chiamata(20) reported for every GSM call, including one that
                ' failed before dialling.
                DCD = False
                Wait(1)
                Chiamate.Chiamata(20, "")
                ShowInfo(QWE(522))
            ElseIf Form1.DatabaseDataSet.TabAnagraficaMaster(0).Comunicazione = "Internet" Then
                DisConnectBoard()
                ShowInfo(QWE(523))
                Chiamate.Chiamata(20, "")
            End If

            Form1.StatusPB.Style = ProgressBarStyle.Blocks
            SetDGVRowColor(Form1.DGV.Rows(Idx), System.Drawing.Color.White)

            ' The raw Flags byte is kept in the cell's Tag alongside the text.
            Form1.DGV.Rows(Idx).Cells("C8").Tag = Flags
            ' Without 0x1, C8 shows QWE(445) on orange; with 0x1 but not 0x2, it shows QWE(6) on
            ' orange. With both bits, it shows "OK" on lime, or QWE(487) on orange when a state
            ' save failed. When 0x1 is set, 0x4 appends " - " plus QWE(446); Flags = 0x7 with no
            ' save failure gives "OK - " followed by QWE(446).
            If (Flags And &H1) = 0 Then
                Form1.DGV.Rows(Idx).Cells("C8").Value = QWE(445)
                Form1.DGV.Rows(Idx).Cells("C8").Style.BackColor = Color.Orange
            Else
                If (Flags And &H2) = 0 Then
                    Form1.DGV.Rows(Idx).Cells("C8").Value = QWE(6)
                    Form1.DGV.Rows(Idx).Cells("C8").Style.BackColor = Color.Orange
                Else
                    If Not FlagDatiNonAggAB Then
                        Form1.DGV.Rows(Idx).Cells("C8").Value = "OK"
                        Form1.DGV.Rows(Idx).Cells("C8").Style.BackColor = Color.Lime
                    Else
                        Form1.DGV.Rows(Idx).Cells("C8").Value = QWE(487)
                        Form1.DGV.Rows(Idx).Cells("C8").Style.BackColor = Color.Orange
                    End If
                End If
                If (Flags And &H4) <> 0 Then
                    Form1.DGV.Rows(Idx).Cells("C8").Value &= " - " & QWE(446)
                End If
            End If
            ' A short timestamp in brackets is appended to whichever outcome text was chosen.
            Form1.DGV.Rows(Idx).Cells("C8").Value &= " (" & FormatNow("dd/MM/yy HH:mm", 0, 0, -1, -1, -1) & ")"
            ' C9 is highlighted when any discrepancy was listed.
            If Form1.DGV.Rows(Idx).Cells("C9").Value <> "" Then
                Form1.DGV.Rows(Idx).Cells("C9").Style.BackColor = Color.Yellow
            End If

            'Aggiorno data ora chiamata automatica
            Form1.TabAnagraficaMasterTableAdapter.UpdateChiamataAutLast(Form1.DGV.Rows(Idx).Cells("C8").Value.ToString, Form1.DGV.Rows(Idx).Cells("C9").Value.ToString)

            DisConnectDB()
            ' DisConnectDB runs before the return; the result is bit 0x2 of Flags.
            Return (Flags And &H2) <> 0
        Catch exx As Exception
            ' An exception in the closing block skips its remaining steps, including DisConnectDB
            ' if that was not yet reached, and ends at NonEseguitaErrB with False.
            GoTo NonEseguitaErrB
        End Try

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
NonEseguitaErrB:
        ' Logs QWE(256) followed by the database file name; the function then returns False.
        ShowInfo(QWE(256) + SdfNameMaster) ''"Chiamata non eseguita perchè non è possible richiedere i dati al database"
NonEseguitaErrC:
        Return False
    End Function
    ''' <summary>
    ''' Reads the configuration of the master (types 1 and 3) and of each TabSlave slave from the
    ''' board and writes it to the database through the per-type forms. It returns 0 when everything
    ''' was read and 1 when at least one slave was skipped, either because it did not answer
    ''' (ErrCode 2) or because it answered for another address. At the first other failure it
    ''' returns 2 at once. The 1 is kept by assigning the function name while the loop goes on.
    ''' </summary>
    Private Function AggiornaDB() As Byte
        Dim Cnt As Integer
        Dim Ind1 As Byte
        Dim Ind2 As Byte
        Dim Tipo As Byte
        AggiornaDB = 0
        ''''''''''''''''''''''''''''''''''''''''''
        ' TAB MASTER
        If Form1.DatabaseDataSet.TabAnagraficaMaster(0).TipoMaster = 1 OrElse Form1.DatabaseDataSet.TabAnagraficaMaster(0).TipoMaster = 3 Then
            ' A failed master read returns 2 before any slave is read.
            DatiTX.Add(2)
            If Not SendCommand(0, &H23, False, False) Then
                Return 2
            End If
            Form1.TabMasterBririzoTableAdapter.Fill(Form1.DatabaseDataSet.TabMasterBririzo)
            FrmBririzo.Ins_ConfigMaster_DB()
            UpdateXML(1, 2, Nothing, Nothing)
        End If
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        For Cnt = 1 To Form1.DatabaseDataSet.TabSlave.Count
            Ind1 = Form1.DatabaseDataSet.TabSlave(Cnt - 1).IndSlave1
            Ind2 = Form1.DatabaseDataSet.TabSlave(Cnt - 1).IndSlave2
            Tipo = Form1.DatabaseDataSet.TabSlave(Cnt - 1).Tipo
            Select Case Tipo
                ' Tipo 0 slaves are left untouched.
                Case 0
                Case 1
                    ' Every slave request in AggiornaDB and the Leggi functions starts with
                    ' LoadString(MATRICOLA_MASTER, 7), followed by the address bytes.
                    LoadString(MATRICOLA_MASTER, 7)
                    DatiTX.Add(Ind1)
                    DatiTX.Add(0)
                    If Not SendCommand(0, &HA, False, False) Then
                        ' ERROR_CODE of the form "ErrCode:n" is parsed from index 8, just past the
                        ' colon: "ErrCode:2" gives Val("2") = 2, the case treated as a slave that
                        ' did not answer and skipped. Any other error returns 2 for the whole
                        ' call.
                        If ERROR_CODE.Contains("ErrCode") AndAlso Val(ERROR_CODE.Substring(8)) = 2 Then
                            ShowInfo(QWE(512) & " (" & CStr(Ind1) & "," & CStr(Ind2) & ") " & QWE(513))
                            AggiornaDB = 1
                            Continue For
                        Else
                            Return 2
                        End If
                    Else
                        ' The configuration read with 0x0A is loaded into FrmContabilizzazione,
                        ' matched to the slave's database row by GetDataSlave and written there. A
                        ' second request, 0x36, fetches the data passed to SendCfgKronosTo with 0
                        ' and 63, and UpdateXML is then called with 3, 1 and Ind1.
                        FrmContabilizzazione.LoadCfgFrom("BOARD")
                        Form1.TabSlaveBririzoTableAdapter.GetDataSlave(FrmContabilizzazione.DS_Row, Ind1)
                        FrmContabilizzazione.SendCfgTo("DB", False, 0)

                        LoadString(MATRICOLA_MASTER, 7)
                        DatiTX.Add(Ind1)
                        If Not SendCommand(0, &H36, False, False) Then
                            If ERROR_CODE.Contains("ErrCode") AndAlso Val(ERROR_CODE.Substring(8)) = 2 Then
                                ShowInfo(QWE(512) & " (" & CStr(Ind1) & "," & CStr(Ind2) & ") " & QWE(513))
                                AggiornaDB = 1
                                Continue For
                            Else
                                Return 2
                            End If
                        End If
                        FrmContabilizzazione.LoadCfgKronosFrom("BOARD")
                        FrmContabilizzazione.SendCfgKronosTo("DB", 0, 63)
                        UpdateXML(3, 1, Ind1, Nothing)
                    End If
                ' Tipo 2 follows the Tipo 1 sequence, with FrmClima in place of
                ' FrmContabilizzazione.
                Case 2
                    LoadString(MATRICOLA_MASTER, 7)
                    DatiTX.Add(Ind1)
                    DatiTX.Add(0)
                    If Not SendCommand(0, &HA, False, False) Then
                        If ERROR_CODE.Contains("ErrCode") AndAlso Val(ERROR_CODE.Substring(8)) = 2 Then
                            ShowInfo(QWE(512) & " (" & CStr(Ind1) & "," & CStr(Ind2) & ") " & QWE(513))
                            AggiornaDB = 1
                            Continue For
                        Else
                            Return 2
                        End If
                    End If

                    FrmClima.LoadCfgFrom("BOARD")
                    Form1.TabSlaveBririzoTableAdapter.GetDataSlave(FrmClima.DS_Row, Ind1)
                    FrmClima.SendCfgTo("DB", False, 0)

                    LoadString(MATRICOLA_MASTER, 7)
                    DatiTX.Add(Ind1)
                    If Not SendCommand(0, &H36, False, False) Then
                        If ERROR_CODE.Contains("ErrCode") AndAlso Val(ERROR_CODE.Substring(8)) = 2 Then
                            ShowInfo(QWE(512) & " (" & CStr(Ind1) & "," & CStr(Ind2) & ") " & QWE(513))
                            AggiornaDB = 1
                            Continue For
                        Else
                            Return 2
                        End If
                    End If

                    FrmClima.LoadCfgKronosFrom("BOARD")
                    FrmClima.SendCfgKronosTo("DB", 0, 63)
                    UpdateXML(3, 1, Ind1, Nothing)
                Case 3
                    LoadString(MATRICOLA_MASTER, 7)
                    DatiTX.Add(Ind1)
                    DatiTX.Add(Ind2)
                    If Not SendCommand(0, &HA, False, False) Then
                        If ERROR_CODE.Contains("ErrCode") AndAlso Val(ERROR_CODE.Substring(8)) = 2 Then
                            ShowInfo(QWE(512) & " (" & CStr(Ind1) & "," & CStr(Ind2) & ") " & QWE(513))
                            AggiornaDB = 1
                            Continue For
                        Else
                            Return 2
                        End If
                    End If
                    ' With a non-zero Ind2, the reply's first byte must equal Ind1; otherwise the
                    ' slave is skipped with 1 and no configuration is written.
                    If Ind2 > 0 Then
                        If DatiRX.Item(0)(0) <> Ind1 Then
                            AggiornaDB = 1
                            Continue For
                        End If
                    End If
                    FrmCaldaiaL1.LoadCfgFrom("BOARD")

                    LoadString(MATRICOLA_MASTER, 7)
                    DatiTX.Add(Ind1)
                    DatiTX.Add(Ind2)
                    DatiTX.Add(&H0)
                    DatiTX.Add(&H0)
                    DatiTX.Add(&H0)
                    ' Command 0x09 reads the state so that its input fields can be copied into Cfg
                    ' before both configurations are written; each If below leaves Cfg holding the
                    ' state's value.
                    If Not SendCommand(0, &H9, False, False) Then
                        If ERROR_CODE.Contains("ErrCode") AndAlso Val(ERROR_CODE.Substring(8)) = 2 Then
                            ShowInfo(QWE(512) & " (" & CStr(Ind1) & "," & CStr(Ind2) & ") " & QWE(513))
                            AggiornaDB = 1
                            Continue For
                        Else
                            Return 2
                        End If
                    End If
                    FrmCaldaiaL1.LoadStatoFrom("BOARD")
                    If FrmCaldaiaL1.Cfg.InDigitali <> FrmCaldaiaL1.CfgStato.InDigitali Then
                        FrmCaldaiaL1.Cfg.InDigitali = FrmCaldaiaL1.CfgStato.InDigitali
                    End If
                    If FrmCaldaiaL1.Cfg.DescrizioneInNTC <> FrmCaldaiaL1.CfgStato.DescrizioneInNTC Then
                        FrmCaldaiaL1.Cfg.DescrizioneInNTC = FrmCaldaiaL1.CfgStato.DescrizioneInNTC
                    End If
                    If FrmCaldaiaL1.Cfg.DescrizioneInPT2 <> FrmCaldaiaL1.CfgStato.DescrizioneInPT2 Then
                        FrmCaldaiaL1.Cfg.DescrizioneInPT2 = FrmCaldaiaL1.CfgStato.DescrizioneInPT2
                    End If
                    If FrmCaldaiaL1.Cfg.DescrizioneInPT3 <> FrmCaldaiaL1.CfgStato.DescrizioneInPT3 Then
                        FrmCaldaiaL1.Cfg.DescrizioneInPT3 = FrmCaldaiaL1.CfgStato.DescrizioneInPT3
                    End If
                    If FrmCaldaiaL1.Cfg.DescrizioneIn010V <> FrmCaldaiaL1.CfgStato.DescrizioneIn010V Then
                        FrmCaldaiaL1.Cfg.DescrizioneIn010V = FrmCaldaiaL1.CfgStato.DescrizioneIn010V
                    End If

                    Form1.TabCaldaiaTableAdapter.GetDataSlave(FrmCaldaiaL1.DS_RowC, Ind1, Ind2)
                    FrmCaldaiaL1.SendCfgTo("DB", True)
                    FrmCaldaiaL1.SendCfgAlmTo("DB", True)
                    ' Only the slave at address (0, 0) also reads command 0x2B and stores it
                    ' through LoadProgOrFrom and SendProgOrTo. A failure there returns 2 without
                    ' the ErrCode 2 check.
                    If Ind1 = 0 AndAlso Ind2 = 0 Then
                        LoadString(MATRICOLA_MASTER, 7)
                        DatiTX.Add(Ind1)
                        DatiTX.Add(Ind2)
                        DatiTX.Add(0)
                        If Not SendCommand(0, &H2B, False, False) Then
                            Return 2
                        End If
                        FrmCaldaiaL1.LoadProgOrFrom("BOARD")
                        FrmCaldaiaL1.SendProgOrTo("DB")
                    End If
                Case 4
                    ' Tipo 4 reads its general configuration in three parts, selectors 0, 1 and 2,
                    ' each loaded with LoadCfgGenFrom before a single database write. A skip
                    ' inside this inner loop uses GoTo ProssimoSlave, because Continue For here
                    ' would only move on to the next selector.
                    For CntMO As Integer = 0 To 2
                        LoadString(MATRICOLA_MASTER, 7)
                        DatiTX.Add(Ind1)
                        DatiTX.Add(Ind2)
                        DatiTX.Add(CntMO)
                        If Not SendCommand(0, &HA, False, False) Then
                            If ERROR_CODE.Contains("ErrCode") AndAlso Val(ERROR_CODE.Substring(8)) = 2 Then
                                ShowInfo(QWE(512) & " (" & CStr(Ind1) & "," & CStr(Ind2) & ") " & QWE(513))
                                AggiornaDB = 1
                                GoTo ProssimoSlave
                            Else
                                Return 2
                            End If
                        End If
                        If Ind2 > 0 Then
                            If DatiRX.Item(0)(0) <> Ind1 Then
                                AggiornaDB = 1
                                GoTo ProssimoSlave
                            End If
                        End If
                        FrmGestioneImpianto.LoadCfgGenFrom("BOARD", 0)
                    Next

                    Form1.TabGestioneImpiantoTableAdapter.GetDataSlave(FrmGestioneImpianto.DS_Row_CfgGen, Ind1, Ind2)
                    FrmGestioneImpianto.SendCfgGenTo("DB", 0, True)

                    ' Selectors 3 to 9 fetch the output groups P1, P2, PM, V1, V2, 0_10V and
                    ' 4_20mA in that order, each stored with GetDataOut and SendCfgOutTo under the
                    ' same name.
                    LoadString(MATRICOLA_MASTER, 7)
                    DatiTX.Add(Ind1)
                    DatiTX.Add(Ind2)
                    DatiTX.Add(3)
                    If Not SendCommand(0, &HA, False, False) Then
                        If ERROR_CODE.Contains("ErrCode") AndAlso Val(ERROR_CODE.Substring(8)) = 2 Then
                            ShowInfo(QWE(512) & " (" & CStr(Ind1) & "," & CStr(Ind2) & ") " & QWE(513))
                            AggiornaDB = 1
                            ' Outside the inner loop, Continue For goes back to the slave loop and
                            ' skips the remaining output groups of this slave.
                            Continue For
                        Else
                            Return 2
                        End If
                    End If
                    FrmGestioneImpianto.LoadCfgOutFrom("BOARD", 3)
                    Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(FrmGestioneImpianto.DS_Row_CfgOutP1, Ind1, Ind2, "P1")
                    FrmGestioneImpianto.SendCfgOutTo("DB", "P1", True)

                    LoadString(MATRICOLA_MASTER, 7)
                    DatiTX.Add(Ind1)
                    DatiTX.Add(Ind2)
                    DatiTX.Add(4)
                    If Not SendCommand(0, &HA, False, False) Then
                        If ERROR_CODE.Contains("ErrCode") AndAlso Val(ERROR_CODE.Substring(8)) = 2 Then
                            ShowInfo(QWE(512) & " (" & CStr(Ind1) & "," & CStr(Ind2) & ") " & QWE(513))
                            AggiornaDB = 1
                            Continue For
                        Else
                            Return 2
                        End If
                    End If
                    FrmGestioneImpianto.LoadCfgOutFrom("BOARD", 4)
                    Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(FrmGestioneImpianto.DS_Row_CfgOutP2, Ind1, Ind2, "P2")
                    FrmGestioneImpianto.SendCfgOutTo("DB", "P2", True)

                    LoadString(MATRICOLA_MASTER, 7)
                    DatiTX.Add(Ind1)
                    DatiTX.Add(Ind2)
                    DatiTX.Add(5)
                    If Not SendCommand(0, &HA, False, False) Then
                        If ERROR_CODE.Contains("ErrCode") AndAlso Val(ERROR_CODE.Substring(8)) = 2 Then
                            ShowInfo(QWE(512) & " (" & CStr(Ind1) & "," & CStr(Ind2) & ") " & QWE(513))
                            AggiornaDB = 1
                            Continue For
                        Else
                            Return 2
                        End If
                    End If
                    FrmGestioneImpianto.LoadCfgOutFrom("BOARD", 5)
                    Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(FrmGestioneImpianto.DS_Row_CfgOutPM, Ind1, Ind2, "PM")
                    FrmGestioneImpianto.SendCfgOutTo("DB", "PM", True)

                    LoadString(MATRICOLA_MASTER, 7)
                    DatiTX.Add(Ind1)
                    DatiTX.Add(Ind2)
                    DatiTX.Add(6)
                    If Not SendCommand(0, &HA, False, False) Then
                        If ERROR_CODE.Contains("ErrCode") AndAlso Val(ERROR_CODE.Substring(8)) = 2 Then
                            ShowInfo(QWE(512) & " (" & CStr(Ind1) & "," & CStr(Ind2) & ") " & QWE(513))
                            AggiornaDB = 1
                            Continue For
                        Else
                            Return 2
                        End If
                    End If
                    FrmGestioneImpianto.LoadCfgOutFrom("BOARD", 6)
                    Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(FrmGestioneImpianto.DS_Row_CfgOutV1, Ind1, Ind2, "V1")
                    FrmGestioneImpianto.SendCfgOutTo("DB", "V1", True)

                    LoadString(MATRICOLA_MASTER, 7)
                    DatiTX.Add(Ind1)
                    DatiTX.Add(Ind2)
                    DatiTX.Add(7)
                    If Not SendCommand(0, &HA, False, False) Then
                        If ERROR_CODE.Contains("ErrCode") AndAlso Val(ERROR_CODE.Substring(8)) = 2 Then
                            ShowInfo(QWE(512) & " (" & CStr(Ind1) & "," & CStr(Ind2) & ") " & QWE(513))
                            AggiornaDB = 1
                            Continue For
                        Else
                            Return 2
                        End If
                    End If
                    FrmGestioneImpianto.LoadCfgOutFrom("BOARD", 7)
                    Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(FrmGestioneImpianto.DS_Row_CfgOutV2, Ind1, Ind2, "V2")
                    FrmGestioneImpianto.SendCfgOutTo("DB", "V2", True)

                    LoadString(MATRICOLA_MASTER, 7)
                    DatiTX.Add(Ind1)
                    DatiTX.Add(Ind2)
                    DatiTX.Add(8)
                    If Not SendCommand(0, &HA, False, False) Then
                        If ERROR_CODE.Contains("ErrCode") AndAlso Val(ERROR_CODE.Substring(8)) = 2 Then
                            ShowInfo(QWE(512) & " (" & CStr(Ind1) & "," & CStr(Ind2) & ") " & QWE(513))
                            AggiornaDB = 1
                            Continue For
                        Else
                            Return 2
                        End If
                    End If
                    FrmGestioneImpianto.LoadCfgOutFrom("BOARD", 8)
                    Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(FrmGestioneImpianto.DS_Row_CfgOut0_10V, Ind1, Ind2, "0_10V")
                    FrmGestioneImpianto.SendCfgOutTo("DB", "0_10V", True)

                    LoadString(MATRICOLA_MASTER, 7)
                    DatiTX.Add(Ind1)
                    DatiTX.Add(Ind2)
                    DatiTX.Add(9)
                    If Not SendCommand(0, &HA, False, False) Then
                        If ERROR_CODE.Contains("ErrCode") AndAlso Val(ERROR_CODE.Substring(8)) = 2 Then
                            ShowInfo(QWE(512) & " (" & CStr(Ind1) & "," & CStr(Ind2) & ") " & QWE(513))
                            AggiornaDB = 1
                            Continue For
                        Else
                            Return 2
                        End If
                    End If
                    FrmGestioneImpianto.LoadCfgOutFrom("BOARD", 9)
                    Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(FrmGestioneImpianto.DS_Row_CfgOut4_20mA, Ind1, Ind2, "4_20mA")
                    FrmGestioneImpianto.SendCfgOutTo("DB", "4_20mA", True)
                    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                Case 5
                    LoadString(MATRICOLA_MASTER, 7)
                    ' Tipo 5 addresses the slave with GetIndAcc(Ind1) followed by Ind1, and stores
                    ' the reply through FrmMBUS.
                    DatiTX.Add(GetIndAcc(Ind1))
                    DatiTX.Add(Ind1)
                    If Not SendCommand(0, &HA, False, False) Then
                        If ERROR_CODE.Contains("ErrCode") AndAlso Val(ERROR_CODE.Substring(8)) = 2 Then
                            ShowInfo(QWE(512) & " (" & CStr(Ind1) & "," & CStr(Ind2) & ") " & QWE(513))
                            AggiornaDB = 1
                            Continue For
                        Else
                            Return 2
                        End If
                    End If
                    FrmMBUS.LoadCfgFrom("BOARD")
                    Form1.TabSlaveBririzoTableAdapter.GetDataSlave(FrmMBUS.DS_Row, Ind1)
                    FrmMBUS.SendCfgTo("DB", 0)

                    UpdateXML(3, 1, Ind1, Nothing)
            End Select
' The label sits just before Next, so a jump here drops the rest of the current slave.
ProssimoSlave:
        Next
        ' Chiamata(260) is reached only when the loop finishes; a Return 2 bypasses it.
        Chiamate.Chiamata(260, "")
    End Function
    ''' <summary>
    ''' Reads the state of a Tipo 3 slave with 0x09 and saves it. It returns 0 on success; 1 when
    ''' the slave did not answer, answered for another address or gave a DataOra that throws; and 2
    ''' on any other link error. When the state's digital inputs differ from the configuration in
    ''' the database, the configuration is first reread from the board with 0x0A and updated with
    ''' the state's input fields. FlagErroreDB reports a failed state save without changing the
    ''' return value.
    ''' </summary>
    Private Function LeggiStatoCaldaia(ByVal Ind1 As Byte, ByVal Ind2 As Byte, ByRef FlagErroreDB As Boolean) As Byte
        Dim data As System.DateTime
        LeggiStatoCaldaia = 0

        LoadString(MATRICOLA_MASTER, 7)
        DatiTX.Add(Ind1)
        DatiTX.Add(Ind2)
        DatiTX.Add(0)
        DatiTX.Add(0)
        DatiTX.Add(0)
        If Not SendCommand(0, &H9, False, False) Then
            If ERROR_CODE.Contains("ErrCode") AndAlso Val(ERROR_CODE.Substring(8)) = 2 Then
                Return 1
            Else
                Return 2
            End If
        End If
        Try
            ' The reply must carry Ind1 in byte 0 and Ind2 in byte 2; a reply too short to index
            ' throws and is caught as the same skip.
            If DatiRX.Item(0)(0) <> Ind1 OrElse DatiRX.Item(0)(2) <> Ind2 Then
                LeggiStatoCaldaia = 1
                Exit Function
            End If
        Catch
            LeggiStatoCaldaia = 1
            Exit Function
        End Try
        FrmCaldaiaL1.LoadStatoFrom("BOARD")
        Try
            ' A DataOra that throws on reading also counts as a skip, before anything is written
            ' to the database.
            data = FrmCaldaiaL1.CfgStato.DataOra
        Catch
            LeggiStatoCaldaia = 1
            Exit Function
        End Try

        ' The database row is loaded first so that the stored configuration can be compared with
        ' the live digital inputs.
        Form1.TabCaldaiaTableAdapter.GetDataSlave(FrmCaldaiaL1.DS_RowC, Ind1, Ind2)
        FrmCaldaiaL1.LoadCfgFrom("DB")
        If FrmCaldaiaL1.CfgStato.InDigitali <> FrmCaldaiaL1.Cfg.InDigitali Then
            LoadString(MATRICOLA_MASTER, 7)
            DatiTX.Add(Ind1)
            DatiTX.Add(Ind2)
            ' This 0x0A request carries only the two address bytes, with no selector byte.
            If Not SendCommand(0, &HA, False, False) Then
                If ERROR_CODE.Contains("ErrCode") AndAlso Val(ERROR_CODE.Substring(8)) = 2 Then
                    Return 1
                Else
                    Return 2
                End If
            End If

            FrmCaldaiaL1.LoadCfgFrom("BOARD")
            If FrmCaldaiaL1.Cfg.InDigitali <> FrmCaldaiaL1.CfgStato.InDigitali Then
                FrmCaldaiaL1.Cfg.InDigitali = FrmCaldaiaL1.CfgStato.InDigitali
            End If
            If FrmCaldaiaL1.Cfg.DescrizioneInNTC <> FrmCaldaiaL1.CfgStato.DescrizioneInNTC Then
                FrmCaldaiaL1.Cfg.DescrizioneInNTC = FrmCaldaiaL1.CfgStato.DescrizioneInNTC
            End If
            If FrmCaldaiaL1.Cfg.DescrizioneInPT2 <> FrmCaldaiaL1.CfgStato.DescrizioneInPT2 Then
                FrmCaldaiaL1.Cfg.DescrizioneInPT2 = FrmCaldaiaL1.CfgStato.DescrizioneInPT2
            End If
            If FrmCaldaiaL1.Cfg.DescrizioneInPT3 <> FrmCaldaiaL1.CfgStato.DescrizioneInPT3 Then
                FrmCaldaiaL1.Cfg.DescrizioneInPT3 = FrmCaldaiaL1.CfgStato.DescrizioneInPT3
            End If
            If FrmCaldaiaL1.Cfg.DescrizioneIn010V <> FrmCaldaiaL1.CfgStato.DescrizioneIn010V Then
                FrmCaldaiaL1.Cfg.DescrizioneIn010V = FrmCaldaiaL1.CfgStato.DescrizioneIn010V
            End If
            FrmCaldaiaL1.SendCfgTo("DB", True)

        End If

        ' The alarm configuration is written whether or not the configuration was refreshed.
        FrmCaldaiaL1.SendCfgAlmTo("DB", True)
        ' SendStatoTo returning False sets FlagErroreDB, but the function still returns 0.
        FlagErroreDB = Not FrmCaldaiaL1.SendStatoTo("DB", True, 0, False)
    End Function
    ''' <summary>
    ''' Reads a Tipo 4 slave: first the general configuration in three parts (selectors 0, 1 and 2),
    ''' written to the database, then the state with 0x09, written with SendStatoTo. Returns match
    ''' LeggiStatoCaldaia: 1 for ErrCode 2, a wrong address or a DataOra that throws; 2 for other
    ''' link errors; 0 otherwise. FlagErroreDB reports a failed state save.
    ''' </summary>
    Private Function LeggiStatoGestioneImpianto(ByVal Ind1 As Byte, ByVal Ind2 As Byte, ByRef FlagErroreDB As Boolean) As Byte
        Dim Cntmf As Integer
        Dim Data As Date
        LeggiStatoGestioneImpianto = 0

        'Leggo drivers, sonde, uscite analogiche

        For Cntmf = 0 To 2
            LoadString(MATRICOLA_MASTER, 7)
            DatiTX.Add(Ind1)
            DatiTX.Add(Ind2)
            DatiTX.Add(Cntmf)
            If Not SendCommand(0, &HA, False, False) Then
                If ERROR_CODE.Contains("ErrCode") AndAlso Val(ERROR_CODE.Substring(8)) = 2 Then
                    Return 1
                Else
                    Return 2
                End If
            End If
            ' Unlike the state check further down, this comparison is not inside a Try, so a reply
            ' shorter than three bytes throws out to InstCall, whose Catch ends the call.
            If DatiRX.Item(0)(0) <> Ind1 OrElse DatiRX.Item(0)(2) <> Ind2 Then
                Return 1
            End If
            FrmGestioneImpianto.LoadCfgGenFrom("BOARD", 0)

        Next
        Form1.TabGestioneImpiantoTableAdapter.GetDataSlave(FrmGestioneImpianto.DS_Row_CfgGen, Ind1, Ind2)
        FrmGestioneImpianto.SendCfgGenTo("DB", 0, True)

        LoadString(MATRICOLA_MASTER, 7)
        DatiTX.Add(Ind1)
        DatiTX.Add(Ind2)
        DatiTX.Add(&H0)
        DatiTX.Add(&H0)
        DatiTX.Add(&H0)
        If Not SendCommand(0, &H9, False, False) Then
            If ERROR_CODE.Contains("ErrCode") AndAlso Val(ERROR_CODE.Substring(8)) = 2 Then
                Return 1
            Else
                Return 2
            End If
        End If
        Try
            If DatiRX.Item(0)(0) <> Ind1 OrElse DatiRX.Item(0)(2) <> Ind2 Then
                LeggiStatoGestioneImpianto = 1
                Exit Function
            End If
        Catch
            LeggiStatoGestioneImpianto = 1
            Exit Function
        End Try

        FrmGestioneImpianto.LoadStatoFrom("BOARD", False)
        Try
            Data = FrmGestioneImpianto.CfgStato.DataOra
        Catch
            LeggiStatoGestioneImpianto = 1
            Exit Function
        End Try

        FlagErroreDB = Not FrmGestioneImpianto.SendStatoTo("DB", True, True, 0, False)
    End Function
    ''' <summary>
    ''' Copies stored state records of a Tipo 3 slave from the board into TabStatoCaldaia. For
    ''' reading types Cont = 1 and 2, it requests records Cont1 = 0, 1, 2 and so on with 0x09. It
    ''' stops at a record whose six date bytes are all 0xFF, or at one whose date is already stored
    ''' with the same TipoLettura. New records go in through SendStatoTo and are saved with a single
    ''' adapter Update at the end. It returns 1 or 2 only when a request fails twice in a row, and 0
    ''' otherwise.
    ''' </summary>
    Private Function LeggiFotoCaldaia(ByVal Ind1 As Byte, ByVal Ind2 As Byte) As Byte
        Dim Cont As Integer
        Dim CntErrDati As Int16
        Dim Cont1 As Int16
        LeggiFotoCaldaia = 0
        CntErrDati = 0
        ' Existing rows for this slave are loaded first so that records already stored can be
        ' recognised by their date.
        Form1.TabStatoCaldaiaTableAdapter.FillOrdP(FrmCaldaiaL1.DatabaseDataSet.TabStatoCaldaia, Ind1, Ind2)

        For Cont = 1 To 2
            Cont1 = 0
            Do
                Dim FlagError1Volta As Boolean
                FlagError1Volta = False
                Do
                    'Funzione lettura valori da caldaia
                    LoadString(MATRICOLA_MASTER, 7)
                    DatiTX.Add(Ind1)
                    DatiTX.Add(Ind2)
                    DatiTX.Add(Cont)
                    ' Cont1 follows the reading type in the request, appended with
                    ' LoadNumeric(Cont1, 2).
                    LoadNumeric(Cont1, 2)
                    ' Each request gets one retry after Wait(1): the first failure sets
                    ' FlagError1Volta and loops, and the second returns 1 for ErrCode 2 or 2
                    ' otherwise.
                    If SendCommand(0, &H9, False, False) Then Exit Do
                    If FlagError1Volta Then
                        If ERROR_CODE.Contains("ErrCode") AndAlso Val(ERROR_CODE.Substring(8)) = 2 Then
                            Return 1
                        Else
                            Return 2
                        End If
                    End If
                    FlagError1Volta = True
                    Wait(1)
                Loop
                ' The index advances before the reply is checked, so a reply that is ignored still
                ' moves the walk on to the next record.
                Cont1 += 1
                ' Date bytes 3 to 8 all equal to 0xFF end the records for this reading type.
                If DatiRX.Item(0)(3) = &HFF AndAlso DatiRX.Item(0)(4) = &HFF AndAlso DatiRX.Item(0)(5) = &HFF AndAlso DatiRX.Item(0)(6) = &HFF AndAlso DatiRX.Item(0)(7) = &HFF AndAlso DatiRX.Item(0)(8) = &HFF Then
                    Exit Do
                End If

                ' Only a reply carrying Ind1, type byte 3 and Ind2 in bytes 0 to 2 is stored; any
                ' other reply is ignored and the next index is requested.
                If DatiRX.Item(0)(0) = Ind1 AndAlso DatiRX.Item(0)(1) = &H3 AndAlso DatiRX.Item(0)(2) = Ind2 Then
                    Try
                        Dim Data As Date
                        Dim SelString As String
                        Dim RowsR() As System.Data.DataRow
                        ' Bytes 3 to 8 hold the year (through GetYear), month, day, hour, minute
                        ' and second. Values that do not form a valid date make the constructor
                        ' throw, and the empty Catch skips that record.
                        Data = New System.DateTime(GetYear(DatiRX.Item(0)(3), True), DatiRX.Item(0)(4), DatiRX.Item(0)(5), DatiRX.Item(0)(6), DatiRX.Item(0)(7), DatiRX.Item(0)(8))
                        SelString = "DataOra = '" & Data.ToString & "'"
                        RowsR = FrmCaldaiaL1.DatabaseDataSet.TabStatoCaldaia.Select(SelString)
                        If RowsR.Count > 0 Then
                            ' A stored row with this date and the same TipoLettura stops the walk
                            ' for this reading type; a row with another TipoLettura lets it go on
                            ' to the next index.
                            If RowsR(0)("TipoLettura") = Cont Then
                                Exit Do
                            Else
                                Continue Do
                            End If
                        End If
                        FrmCaldaiaL1.LoadStatoFrom("BOARD")
                        FrmCaldaiaL1.SendStatoTo("DB", False, Cont, True)
                        ' CntErrDati counts the records added; a non-zero count triggers the
                        ' single Update after both reading types.
                        CntErrDati += 1
                    Catch
                    End Try
                End If
            Loop
        Next
        If CntErrDati > 0 Then
            Form1.TabStatoCaldaiaTableAdapter.Update(FrmCaldaiaL1.DatabaseDataSet.TabStatoCaldaia)
        End If
        ' Reaching the end returns 0, even when records were ignored or skipped for bad dates.
        Return 0
    End Function
    ''' <summary>
    ''' Same record walk as LeggiFotoCaldaia, for a Tipo 4 slave: records go into
    ''' TabStatoGestioneImpianto, and only replies with type byte 4 are kept. Before the walk
    ''' starts, the slave's general configuration is loaded from the database into
    ''' FrmGestioneImpianto.
    ''' </summary>
    Private Function LeggiFotoGestioneImpianto(ByVal Ind1 As Byte, ByVal Ind2 As Byte) As Byte
        Dim Cont As Integer
        Dim CntErrDati As Int16
        Dim Cont1 As Int16
        LeggiFotoGestioneImpianto = 0
        CntErrDati = 0
        Form1.TabGestioneImpiantoTableAdapter.GetDataSlave(FrmGestioneImpianto.DS_Row_CfgGen, Ind1, Ind2)
        FrmGestioneImpianto.LoadCfgGenFrom("DB", 0)
        Form1.TabStatoGestioneImpiantoTableAdapter.FillOrdP(FrmGestioneImpianto.DatabaseDataSet.TabStatoGestioneImpianto, Ind1, Ind2)

        For Cont = 1 To 2
            Cont1 = 0
            Do
                Dim FlagError1Volta As Boolean
                FlagError1Volta = False
                Do
                    'Funzione lettura valori da caldaia
                    LoadString(MATRICOLA_MASTER, 7)
                    DatiTX.Add(Ind1)
                    DatiTX.Add(Ind2)
                    DatiTX.Add(Cont)
                    LoadNumeric(Cont1, 2)
                    If SendCommand(0, &H9, False, False) Then Exit Do
                    If FlagError1Volta Then
                        If ERROR_CODE.Contains("ErrCode") AndAlso Val(ERROR_CODE.Substring(8)) = 2 Then
                            Return 1
                        Else
                            Return 2
                        End If
                    End If
                    FlagError1Volta = True
                    Wait(1)
                Loop
                Cont1 += 1

                If DatiRX.Item(0)(3) = &HFF AndAlso DatiRX.Item(0)(4) = &HFF AndAlso DatiRX.Item(0)(5) = &HFF AndAlso DatiRX.Item(0)(6) = &HFF AndAlso DatiRX.Item(0)(7) = &HFF AndAlso DatiRX.Item(0)(8) = &HFF Then
                    Exit Do
                End If
                ' Only replies with Ind1, 4 and Ind2 in bytes 0 to 2 are stored; any other reply
                ' moves the walk on to the next index.
                If DatiRX.Item(0)(0) = Ind1 AndAlso DatiRX.Item(0)(1) = &H4 AndAlso DatiRX.Item(0)(2) = Ind2 Then
                    Try
                        Dim Data As Date
                        Dim SelString As String
                        Dim RowsR() As System.Data.DataRow
                        Data = New System.DateTime(GetYear(DatiRX.Item(0)(3), True), DatiRX.Item(0)(4), DatiRX.Item(0)(5), DatiRX.Item(0)(6), DatiRX.Item(0)(7), DatiRX.Item(0)(8))
                        SelString = "DataOra = '" & Data.ToString & "'"
                        RowsR = FrmGestioneImpianto.DatabaseDataSet.TabStatoGestioneImpianto.Select(SelString)
                        If RowsR.Count > 0 Then
                            If RowsR(0)("TipoLettura") = Cont Then
                                Exit Do
                            Else
                                Continue Do
                            End If
                        End If
                        ' LoadStatoFrom is passed True here, where LeggiStatoGestioneImpianto
                        ' passes False.
                        FrmGestioneImpianto.LoadStatoFrom("BOARD", True)
                        FrmGestioneImpianto.SendStatoTo("DB", True, False, Cont, True)
                        CntErrDati += 1
                    Catch
                    End Try
                End If
            Loop
        Next
        ' The added rows are written in one Update, and only when at least one record was added.
        If CntErrDati > 0 Then
            Form1.TabStatoGestioneImpiantoTableAdapter.Update(FrmGestioneImpianto.DatabaseDataSet.TabStatoGestioneImpianto)
        End If
        ' Reaching the end returns 0, even when records were ignored or skipped for bad dates.
        Return 0
    End Function
End Module
