' Sends firmware to the Kronos and eKronos units and follows the board while it passes the update
' from unit to unit. InviaFirmware_eKronos locks the page with EnableAll(False) and sends each
' file with SendFW. For eKronos units it may also send a block-by-block .fim image and a unit
' bitmask through SendCommand, then waits in eKronos_Monitor; every exit after locking goes
' through EnableAll(True). TimerL1 and TimerL2 instead poll BoardReady and parse ERROR_CODE on
' each tick, TimerL1 handing over to TimerL2 for a second level drawn with labels built by
' SetLabelsL2. Progress shows as yellow for the unit being served and yellow-green once passed,
' and ButtonFineMonitor sets FineMonitor so the next tick stops watching.
Partial Public Class FrmBririzo
    Inherits System.Windows.Forms.Form

    Private Sub InviaFirmware_eKronos()

        ' Any answer but OK leaves before the page is locked, so nothing needs restoring.
        If MsgBox(QWE(141), MsgBoxStyle.OkCancel + MsgBoxStyle.Question) <> MsgBoxResult.Ok Then Exit Sub 'al via l'invio?
        Dim Nome_Fw_K7x, Ver_Fw_K7x, Ver_Fw_eK7x As String
        ' The chosen file paths are kept in the AccessibleDescription of Label1 (used by the
        ' Kronos stage) and Label37 (used by the eKronos stage); only the bare name of the Label37
        ' file is used for the table lookup below.
        Nome_Fw_K7x = Label1.AccessibleDescription
        Ver_Fw_K7x = IO.Path.GetFileNameWithoutExtension(Nome_Fw_K7x.Replace("\", "/"))
        Ver_Fw_eK7x = Label37.AccessibleDescription
        Dim Nome_Fw_eK7x As String
        Nome_Fw_eK7x = IO.Path.GetFileNameWithoutExtension(Ver_Fw_eK7x.Replace("\", "/"))

        Dim b, pA, pB, idx As Byte
        Dim prj7x, fw7x, MyFolder As String
        Dim CC, a, c, d As Integer
        Dim DForce() As Byte

        ' MyFolder is the folder of the Label37 file; the .fim image named through prj7x is read
        ' from there.
        MyFolder = IO.Path.GetDirectoryName(Ver_Fw_eK7x.Replace("\", "/"))

        prj7x = ""

        ' If no Tab_eKronos entry matches the bare file name, prj7x stays empty and the eKronos
        ' stage stops before sending.
        If FoundFw623 Then
            For CC = 1 To Tab_eKronos.Count
                If Tab_eKronos(CC - 1).FW = Nome_Fw_eK7x Then
                    prj7x = Tab_eKronos(CC - 1).IC
                    Exit For
                End If
            Next
        Else
            ' Without FoundFw623 the last table entry is used whatever the file name.
            prj7x = Tab_eKronos(Tab_eKronos.Count - 1).IC
        End If

        ' fw7x has no extension; ".fim" is appended when the image is read.
        fw7x = MyFolder & "\" & prj7x

        'entro con monitor.display spento
        EnableAll(False)

        '**********
        'AGGIORNO I KRONOS, SE PRESENTI
        '**********
        If KronosDetected.Count > 0 Then

            CursorON(True, "Kronos: " & QWE(142))

            '******* CREA IL FILE DAT DEL FW 14  *******
            Try
                ' Any exception from CreaFileDat is folded into WrongFW so that both cases take
                ' the same abort path.
                CreaFileDat(Label1.AccessibleDescription)
            Catch
                WrongFW = True
            End Try

            If WrongFW Then 'se accident
                'ripristina comandi
                CursorOFF(True, True)
                MsgBox(QWE(137), MsgBoxStyle.Critical)
                ' GoTo LEnd skips the remaining stages but still unlocks the page and clears
                ' ListSlave.
                GoTo LEnd
            End If

            ' 32 bytes give one bit per unit address 1 to 256: address n sets bit (n-1) Mod 8 of
            ' byte (n-1)\8, e.g. address 10 sets bit 1 (value 2) of byte 1. The mask goes to
            ' SendFW with command 19.
            ReDim DForce(31)

            For CC = 1 To KronosDetected.Count
                idx = KronosDetected(CC - 1)
                pB = (idx - 1) \ 8
                pA = (idx - 1) Mod 8
                ' 2 ^ pA is a Double; Or converts both sides to an integer type before the result
                ' is stored back in the Byte.
                DForce(pB) = ((2 ^ pA) Or DForce(pB))
            Next

            Form1.StatusLabel.Text = "Kronos: " & QWE(143)    '"Invio Firmware Kronos..."

            If Not SendFW(Label1.AccessibleDescription, 19, DForce, myPB) Then
                CursorOFF(True, True)
                ShowMsgBoxError(QWE(144))              '"Invio del Firmware fallito!"
                GoTo LEnd
            End If

            For CC = 1 To KronosDetected.Count
                ' Each detected unit goes into ListSlave followed by a 0; the list is cleared at
                ' LEnd whatever the outcome.
                ListSlave.Add(KronosDetected(CC - 1))
                ListSlave.Add(0)
            Next
            Form1.StatusPB.Style = ProgressBarStyle.Marquee
            Form1.StatusLabel.Text = "Kronos: " & QWE(143)   ' "Invio Firmware..."
            ' Four seconds pass before the first poll, then eKronos_Monitor blocks until the board
            ' is ready or reports a lasting error.
            Wait(4)
            If Not eKronos_Monitor(KronosDetected) Then
                CursorOFF(True, True)
                MsgBox(QWE(147) & vbCrLf & QWE(148), MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
                GoTo LEnd
            End If

        End If

        '*********
        '   AGGIORNA I ESCLUSIVI
        '*********
        If eKronosDetected.Count > 0 Then
            Form1.StatusLabel.Text = "eKronos: " & QWE(142)    'Preparazione Firmware

            '******* CREA IL FILE DAT DEL FW 14  *******
            Try
                CreaFileDat(Label37.AccessibleDescription)
            Catch
                WrongFW = True
            End Try

            ' The eKronos stage also stops when no table entry matched the file name, since prj7x
            ' drives both the image path and the version compared below.
            If WrongFW OrElse prj7x = "" Then 'se accident
                'ripristina comandi
                CursorOFF(True, True)
                MsgBox(QWE(137), MsgBoxStyle.Critical)
                GoTo LEnd
            End If

            Form1.StatusLabel.Text = "eKronos: " & QWE(143)    'Invio Firmware...

            ' Unlike the Kronos stage, no unit mask goes with this file.
            If Not SendFW(Label37.AccessibleDescription, 51, Nothing, myPB) Then
                CursorOFF(True, True)
                ShowMsgBoxError(QWE(144))              '"Invio del Firmware fallito!"
                GoTo LEnd
            End If

            ' Builds the version text from prj7x: the characters at positions 9 and 10 plus the
            ' numeric value of everything from position 12, e.g. "ABCDEFGHI34_07" gives "3.4.7".
            ' prj7x therefore needs at least 12 characters.
            Dim SXX As String = prj7x(9) & "." & prj7x(10) & "." & Val(prj7x.Substring(12))
            Dim aa As New ArrayList

            ' Collects the addresses (column 0) of ticked rows whose Tag holds a version different
            ' from SXX; rows with an empty Tag are left out, so only units with a known, different
            ' version get the image.
            For a = 1 To DGV_FW.RowCount
                If Ticked(DGV_FW.Item(1, a - 1).Value) AndAlso DGV_FW.Item(1, a - 1).Tag <> "" Then
                    Dim XA As String = CStr(DGV_FW.Item(1, a - 1).Tag)
                    If XA <> SXX Then aa.Add(DGV_FW.Item(0, a - 1).Value)
                End If
            Next

            ' With no unit to refresh, the image transfer is skipped and the upper half of the
            ' mask sent later stays empty.
            If aa.Count > 0 Then

                Dim BFile() As Byte = GetFileFim(fw7x & ".fim")

                Dim nABT, Tot_ABT, Num_ABT As Integer
                Dim TrASD() As Byte

                ' The image goes out in 256-byte blocks plus a shorter remainder: a 600-byte file
                ' gives Num_ABT = 2 and Tot_ABT = 88, so blocks 1 and 2 are full and block 3
                ' carries 88 bytes.
                Num_ABT = BFile.Count \ 256
                Tot_ABT = BFile.Count Mod 256

                ' One step per full block plus one for the close frame; the remainder block does
                ' not advance the bar, so Value ends at Maximum when it starts at zero.
                Form1.StatusPB.Maximum = Num_ABT + 1

                For a = 1 To Num_ABT

                    Dim Blocco255, IDX7x As Byte
                    ' Block numbers start at 1 and travel as low byte then high byte, e.g. block
                    ' 300 is sent as 44, 1.
                    IDX7x = a Mod 256
                    Blocco255 = a \ 256

                    ReDim TrASD(255)

                    Array.ConstrainedCopy(BFile, 256 * (a - 1), TrASD, 0, 256)

                    ' Each frame is queued in DatiTX as block number then data before SendCommand
                    ' is called with command 52.
                    DatiTX.Add(IDX7x)
                    DatiTX.Add(Blocco255)

                    For nABT = 0 To 255
                        DatiTX.Add(TrASD(nABT))
                    Next

                    ' A failed block aborts the whole update; blocks already sent are not sent
                    ' again.
                    If Not SendCommand(0, 52, False, False) Then
                        CursorOFF(True, True)
                        ShowMsgBoxError(QWE(144))              '"Invio del Firmware fallito!"
                        GoTo LEnd
                    End If
                    '*** questo è stato fatto per gestire la progressbar corettamente!! ***
                    With Form1.StatusPB
                        .Value += 1
                    End With
                Next

                ' Invio ultima parte
                If Tot_ABT > 0 Then
                    ' After the For loop a equals Num_ABT + 1, so the remainder is read from
                    ' offset 256 * Num_ABT and numbered as the next block; for a 600-byte file
                    ' that is offset 512, block 3.
                    Dim TTT_AT(Tot_ABT - 1) As Byte

                    Array.ConstrainedCopy(BFile, 256 * (a - 1), TTT_AT, 0, Tot_ABT)

                    DatiTX.Add(a Mod 256)
                    DatiTX.Add(a \ 256)

                    For nABT = 0 To Tot_ABT - 1
                        DatiTX.Add(TTT_AT(nABT))
                    Next

                    If Not SendCommand(0, 52, False, False) Then
                        CursorOFF(True, True)
                        ShowMsgBoxError(QWE(144))              '"Invio del Firmware fallito!"
                        GoTo LEnd
                    End If
                End If

                '******  invio il comando di Close del File di firmware *********
                DatiTX.Add(0)
                ' A frame with block number 0 and no data ends the image; it is sent even for an
                ' empty file, where no data blocks go out.
                DatiTX.Add(0)
                If Not SendCommand(0, 52, False, False) Then
                    CursorOFF(True, True)
                    ShowMsgBoxError(QWE(144))              '"Invio del Firmware fallito!"
                    GoTo LEnd
                End If
                '*** questo è stato fatto per gestire la progressbar corettamente!! ***
                With Form1.StatusPB
                    .Value += 1
                End With

            End If

            '******* abilita gli slave eKronos IC - L3 - MN *************
            ReDim DForce(63)
            ' The 64-byte mask has two halves built like the Kronos mask: bytes 0 to 31 mark every
            ' detected eKronos unit, bytes 32 to 63 the units in aa, e.g. address 10 in aa sets
            ' bit 1 of byte 33.
            b = 0
            pB = 0
            pA = 0

            For eKron = 1 To eKronosDetected.Count
                b = eKronosDetected(eKron - 1)
                pB = (b - 1) \ 8
                pA = (b - 1) Mod 8
                DForce(pB) = ((2 ^ pA) Or DForce(pB))
            Next

            For c = 1 To aa.Count
                b = aa(c - 1)
                pB = 32 + ((b - 1) \ 8)
                pA = (b - 1) Mod 8
                DForce(pB) = ((2 ^ pA) Or DForce(pB))
            Next

            ' The payload is two zero bytes followed by the 64 mask bytes, sent with command 53.
            DatiTX.Add(0)
            DatiTX.Add(0)
            For d = 0 To 63
                DatiTX.Add(DForce(d))
            Next

            If Not SendCommand(0, 53, False, False) Then
                CursorOFF(True, True)
                ShowMsgBoxError(QWE(144))              '"Invio del Firmware fallito!"
                GoTo LEnd
            End If

            For eKron = 1 To eKronosDetected.Count
                ListSlave.Add(eKronosDetected(eKron - 1))
                ListSlave.Add(0)
            Next

            Form1.StatusPB.Style = ProgressBarStyle.Marquee
            Wait(4)

            If Not eKronos_Monitor(eKronosDetected) Then
                CursorOFF(True, True)
                MsgBox(QWE(147) & vbCrLf & QWE(148), MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
                GoTo LEnd
            End If

        End If

        ' Reached when both stages succeeded or were skipped because no unit of that kind was
        ' detected.
        Chiamata(160, "")
        CursorOFF(True, True)
        MsgBox(QWE(146), MsgBoxStyle.OkOnly)

' Every exit after the page was locked passes here, so the controls are unlocked and ListSlave
' emptied even after a failure.
LEnd:   EnableAll(True)

        ListSlave.Clear()

    End Sub

    ''' <summary>
    ''' Polls the board until it reports ready, colouring each unit of KD as the board moves on.
    ''' Returns False only when BoardReady fails twice in a row without a code 3 report.
    ''' </summary>
    Private Function eKronos_Monitor(ByVal KD As ArrayList) As Boolean
        Dim ERRC, TE, TEr As Byte
        Dim Rck As Integer
        Dim Err_Todo, Err_RX As Boolean

        Err_Todo = False
        Err_RX = False
        ' ERRC remembers the last unit painted yellow; 0 means none yet.
        ERRC = 0

SETTA_E_RESETTA:
        If Not BoardReady() Then
            ' "ErrCode:" is eight characters, so position 8 holds the code digit; code 3 carries a
            ' unit address after the last colon, e.g. "ErrCode:3:12" gives unit 12.
            If ERROR_CODE.Contains("ErrCode") AndAlso CByte(ERROR_CODE.Substring(8, 1)) = 3 Then

                Err_Todo = False
                Err_RX = False

                TEr = ERROR_CODE.Substring(ERROR_CODE.LastIndexOf(":") + 1)

                ' When the reported unit changes, the previous one turns yellow-green and the new
                ' one yellow, but only if it is in KD; an address outside KD leaves ERRC
                ' unchanged.
                If ERRC <> TEr Then
                    'RIPORTA A GIALLO TUTTI I NODI PRECEDENTI
                    If ERRC > 0 Then
                        ColorSlave(ERRC, Color.YellowGreen)
                    End If

                    For Rck = 1 To KD.Count
                        If KD(Rck - 1) = TEr Then
                            'PONE IN GIALLO IL NODO IN ITERAZIONE AL MOMENTO
                            ColorSlave(TEr, Color.Yellow)
                            ERRC = TEr
                            Exit For
                        End If
                    Next

                End If

            Else
                ' A not-ready answer without code 3 is retried once at once; a second one in a row
                ' ends the update as failed.
                If Not Err_Todo Then
                    'ANCORA NON E' STATO SETTATO
                    Err_Todo = True
                    GoTo SETTA_E_RESETTA
                Else
                    Return False
                End If
            End If
        Else
            ' Ready: the last unit served is closed off in yellow-green, and completion is judged
            ' only from the back colour of column 1 of each unit's row.
            Err_Todo = False

            If ERRC > 0 Then
                ColorSlave(ERRC, Color.YellowGreen)
            End If

            Dim NNT_go As Boolean = False

            For c = 1 To KD.Count
                ' GetIdxRow returns 0 for an unknown address, so such a unit is checked against
                ' the first row.
                TE = GetIdxRow(KD(c - 1))
                If DGV_FW.Item(1, TE).Style.BackColor <> Color.YellowGreen Then
                    NNT_go = True
                    Exit For
                End If
            Next

            If Not NNT_go Then Return True

            ' If some unit is not yet yellow-green, the board gets one extra 8-second wait; Err_RX
            ' is never reset, so this happens once per call.
            If Not Err_RX Then
                Err_RX = True
                Wait(8)
                GoTo SETTA_E_RESETTA
            Else

                'FINE DELL'ITERAZIONE IN FALLITO E AVANTI TUTTA

                For ek As Integer = 1 To KD.Count

                    ' Units still not yellow-green after the extra wait are marked orange, and the
                    ' function still returns True so the caller carries on.
                    TE = GetIdxRow(KD(ek - 1))

                    If DGV_FW.Item(1, TE).Style.BackColor <> Color.YellowGreen Then
                        DGV_FW.Item(1, TE).Style.BackColor = Color.Orange
                    End If

                Next

            End If

            Return True

        End If

        ' While the board is busy it is polled every two seconds.
        Wait(2)
        GoTo SETTA_E_RESETTA

    End Function

    ''' <summary>
    ''' The first three ticks are ignored, then the board is checked on each tick up to the tenth.
    ''' The completion message and unlock follow either when the board is ready or when the count
    ''' reaches 10.
    ''' </summary>
    Private Sub TimerMN_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerMN.Tick

        ' Static, so the count survives between ticks and is reset only at the end.
        Static TimerCC5 As Byte

        'Identica alla procedura che temina Timer5
        TimerCC5 += 1
        If TimerCC5 < 4 Then Exit Sub

        ' The timer is stopped first and re-enabled only while still waiting.
        TimerMN.Enabled = False

        If Not BoardReady() Then
            If TimerCC5 < 10 Then
                TimerMN.Enabled = True
                Exit Sub
            End If
        End If

        CursorOFF(True, True)
        MsgBox(QWE(146), MsgBoxStyle.OkOnly + MsgBoxStyle.Information)
        EnableAll(True)

        ' Reset so the next use starts counting from zero.
        TimerCC5 = 0

    End Sub

    ''' <summary>
    ''' One-shot: closes SP and unlocks the page; EnableAll(True) also keeps Timer5 disabled.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick


        Timer5.Enabled = False
        SP.Close()
        EnableAll(True)

    End Sub

    ''' <summary>
    ''' Follows a single-level update, or the first level of a double-level one, polling BoardReady
    ''' on each tick. While the board reports code 3 the reported unit turns yellow, the previous
    ''' one yellow-green, and the timer is re-armed. A ready board is accepted only when the last
    ''' unit reported matches the last ticked row; in double-level mode TimerL2 then takes over.
    ''' </summary>
    Private Sub TimerL1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerL1.Tick

        'disabilita il timer
        TimerL1.Enabled = False

        Dim a, c As Byte
        ' UR is the last unit reported across ticks; 0 means none, and it is cleared on every way
        ' out of the monitoring.
        Static UR As Byte
        Dim Err_Todo As Boolean

        ' ButtonFineMonitor was pressed: stop watching without waiting for the board.
        If FineMonitor Then UR = 0 : EndMonitor() : Exit Sub

        a = 0
        c = 0
        Err_Todo = False

LEnd:

        If Not BoardReady() Then
            ' c counts repeats of the final check; it is reset whenever the board is still busy,
            ' so only consecutive ready answers count towards the limit of three.
            c = 0
            If ERROR_CODE.Contains("ErrCode") Then
                Try
                    Err_Todo = False
                    'SCRIVO LE VARIE COSE E VEDO QUAL'E'
                    If CByte(ERROR_CODE.Substring(8, 1)) = 3 Then 'SLAVE ERROR
                        ' LR is the text after the first colon, e.g. "ErrCode:3:12:5" gives
                        ' "3:12:5".
                        Dim LR As String = ERROR_CODE.Substring(ERROR_CODE.IndexOf(":") + 1)
                        Dim ERRCode As Byte 'errcode;lev;slave

                        ' With CmdFW 19 the unit is the last field ("3:12" gives 12); otherwise it
                        ' is the field between the first and last colon of LR ("3:12:5" gives 12).
                        If CmdFW = 19 Then  'Aggiornamento K7x
                            ERRCode = LR.Substring(LR.LastIndexOf(":") + 1)
                        Else 'eKronos update
                            ERRCode = LR.Substring(LR.IndexOf(":") + 1, LR.LastIndexOf(":") - LR.IndexOf(":") - 1)
                        End If

                        ' Cells are repainted only when the reported unit changes, so repeated
                        ' reports of the same unit change nothing.
                        If ERRCode <> UR Then

                            ' Painting depends on which level columns are three-state.
                            ' Single-level, or with only Column_L2 three-state, columns 0 and 1
                            ' follow the unit, the latter also marking a ticked column 2. With
                            ' only Column_L1 three-state just column 2 turns yellow. With both,
                            ' rows whose column 2 is Indeterminate use columns 0 and 1, the others
                            ' column 2.
                            If Not FW_DoubleLevel Then
                                If UR > 0 Then
                                    a = GetIdxRow(UR)
                                    DGV_FW.Item(0, a).Style.BackColor = Color.YellowGreen
                                    DGV_FW.Item(1, a).Style.BackColor = Color.YellowGreen
                                End If

                                If ERRCode > 0 Then
                                    a = GetIdxRow(ERRCode)
                                    DGV_FW.Item(0, a).Style.BackColor = Color.Yellow
                                    DGV_FW.Item(1, a).Style.BackColor = Color.Yellow
                                End If

                            Else
                                If Not Column_L1.ThreeState AndAlso Column_L2.ThreeState Then
                                    If UR > 0 Then
                                        a = GetIdxRow(UR)
                                        DGV_FW.Item(0, a).Style.BackColor = Color.YellowGreen
                                        DGV_FW.Item(1, a).Style.BackColor = Color.YellowGreen
                                    End If
                                    If ERRCode > 0 Then
                                        a = GetIdxRow(ERRCode)
                                        DGV_FW.Item(0, a).Style.BackColor = Color.Yellow
                                        DGV_FW.Item(1, a).Style.BackColor = Color.Yellow

                                        If Ticked(DGV_FW.Item(2, a).Value) Then
                                            DGV_FW.Item(2, a).Style.BackColor = Color.Yellow
                                        End If

                                    End If
                                ElseIf Column_L1.ThreeState AndAlso Not Column_L2.ThreeState Then
                                    If ERRCode > 0 Then
                                        a = GetIdxRow(ERRCode)
                                        DGV_FW.Item(2, a).Style.BackColor = Color.Yellow
                                    End If
                                ElseIf Column_L1.ThreeState AndAlso Column_L2.ThreeState Then
                                    If UR > 0 Then
                                        a = GetIdxRow(UR)
                                        If DGV_FW.Item(2, a).Value = CheckState.Indeterminate Then
                                            DGV_FW.Item(0, a).Style.BackColor = Color.YellowGreen
                                            DGV_FW.Item(1, a).Style.BackColor = Color.YellowGreen
                                        End If
                                    End If
                                    If ERRCode > 0 Then
                                        a = GetIdxRow(ERRCode)
                                        If DGV_FW.Item(2, a).Value = CheckState.Indeterminate Then
                                            DGV_FW.Item(0, a).Style.BackColor = Color.Yellow
                                            DGV_FW.Item(1, a).Style.BackColor = Color.Yellow
                                        Else
                                            DGV_FW.Item(2, a).Style.BackColor = Color.Yellow
                                        End If
                                    End If
                                End If
                            End If

                            UR = ERRCode

                        End If

                        ' STOP_FW is cleared before sending, so a failed stop request is not
                        ' repeated and monitoring goes on; the request is 6 queued in DatiTX, then
                        ' LoadString(MATRICOLA_MASTER, 7), then command 36.
                        If STOP_FW Then

                            STOP_FW = False

                            DatiTX.Add(6)
                            LoadString(MATRICOLA_MASTER, 7)

                            If SendCommand(0, 36, False, False) Then
                                CursorOFF(True, True)
                                MsgBox(QWE(449), MsgBoxStyle.OkOnly)
                                SetDGVColor(DGV_FW, Color.White)
                                EnableAll(True)
                                UR = 0
                                Exit Sub
                            End If
                        End If

                    Else
                        ' Any other code while busy is treated as a failure.
                        GoTo LFail
                    End If

                Catch

                End Try

                ' A parse error is swallowed by the empty Catch and the timer is re-armed as for a
                ' normal report.
                TimerL1.Enabled = True
                Exit Sub

            Else
                ' One ErrRX answer per tick is retried after five seconds; a second one, or any
                ' other answer, falls through to LFail.
                If ERROR_CODE = "ErrRX" AndAlso Not Err_Todo Then
                    Err_Todo = True
                    Wait(5)
                    GoTo LEnd
                End If
            End If

LFail:
            ' Shared failure path: error message, grid back to white, page unlocked, UR cleared.
            CursorOFF(True, True)
            MsgBox(QWE(147) & vbCrLf & QWE(148), MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
            SetDGVColor(DGV_FW, Color.White)
            EnableAll(True)
            UR = 0

        Else
            Err_Todo = False

            If Not FW_DoubleLevel Then
                If UR > 0 Then
                    a = GetIdxRow(UR)
                    DGV_FW.Item(0, a).Style.BackColor = Color.YellowGreen
                    DGV_FW.Item(1, a).Style.BackColor = Color.YellowGreen
                End If

                ' Only the last ticked row is examined: if its address equals UR the update
                ' finished, e.g. with rows 3, 7 and 12 ticked the board must have reported 12
                ' last. Otherwise the check is repeated up to three times, three seconds apart,
                ' before failing. With no ticked row the loop ends and success is reported.
                For i As Int16 = DGV_FW.Rows.Count - 1 To 0 Step -1

                    If Ticked(DGV_FW.Item(1, i).Value) Then

                        If CByte(DGV_FW.Item(0, i).Value) = UR Then
                            Exit For

                        Else
                            If c >= 3 Then GoTo LFail

                            c += 1
                            Wait(3)
                            GoTo LEnd

                        End If
                    End If
                Next

                CursorOFF(True, True)
                MsgBox(QWE(146), MsgBoxStyle.OkOnly)

                For iDG As Integer = 1 To DGV_FW.Rows.Count
                    SetDGVRowColor(DGV_FW.Rows(iDG - 1), Color.White)
                Next

                EnableAll(True)

            Else

                ' Each double-level mode makes the same final check, on column 1, column 2, or
                ' either, and then starts TimerL2 for the second level instead of reporting
                ' success.
                If Not Column_L1.ThreeState AndAlso Column_L2.ThreeState Then
                    If UR > 0 Then
                        a = GetIdxRow(UR)
                        DGV_FW.Item(0, a).Style.BackColor = Color.YellowGreen
                        DGV_FW.Item(1, a).Style.BackColor = Color.YellowGreen
                    End If

                    For i As Int16 = DGV_FW.Rows.Count - 1 To 0 Step -1
                        If Ticked(DGV_FW.Item(1, i).Value) Then
                            If CByte(DGV_FW.Item(0, i).Value) = UR Then
                                Exit For
                            Else
                                If c >= 3 Then GoTo LFail
                                c += 1
                                Wait(3)
                                GoTo LEnd
                            End If
                        End If
                    Next

                    Wait(5)
                    TimerL2.Enabled = True

                ElseIf Column_L1.ThreeState AndAlso Not Column_L2.ThreeState Then

                    ' In this mode completion is judged on column 2 ticks.
                    For i As Int16 = DGV_FW.Rows.Count - 1 To 0 Step -1
                        If Ticked(DGV_FW.Item(2, i).Value) Then
                            If CByte(DGV_FW.Item(0, i).Value) = UR Then
                                Exit For
                            Else
                                If c >= 3 Then GoTo LFail
                                c += 1
                                Wait(3)
                                GoTo LEnd
                            End If
                        End If
                    Next

                    Wait(5)
                    TimerL2.Enabled = True

                ElseIf Column_L1.ThreeState AndAlso Column_L2.ThreeState Then

                    If UR > 0 Then
                        a = GetIdxRow(UR)
                        If DGV_FW.Item(2, a).Value = CheckState.Indeterminate Then
                            DGV_FW.Item(0, a).Style.BackColor = Color.YellowGreen
                            DGV_FW.Item(1, a).Style.BackColor = Color.YellowGreen
                        End If
                    End If

                    For i As Int16 = DGV_FW.Rows.Count - 1 To 0 Step -1
                        If Ticked(DGV_FW.Item(1, i).Value) OrElse Ticked(DGV_FW.Item(2, i).Value) Then
                            If CByte(DGV_FW.Item(0, i).Value) = UR Then
                                Exit For
                            Else
                                If c >= 3 Then GoTo LFail
                                c += 1
                                Wait(3)
                                GoTo LEnd
                            End If
                        End If
                    Next

                    Wait(4)
                    TimerL2.Enabled = True

                End If

            End If

        End If

        ' UR is cleared so the next update starts with no unit painted.
        UR = 0

    End Sub

    ''' <summary>
    ''' Paints yellow-green every Panel2 label whose name contains "L2_" plus the 3-digit level-1
    ''' address, e.g. "L2_005" for unit 5. The For Each casts every Panel2 control to Label, so
    ''' Panel2 must hold only labels.
    ''' </summary>
    Private Sub AllSlaveL2Green(ByVal L1 As Byte)

        For Each BB As Label In Panel2.Controls
            If BB.Name.Contains("L2_" & Format(L1, "000")) Then
                BB.BackColor = Color.YellowGreen
            End If
        Next

    End Sub

    ''' <summary>
    ''' Within the row of level-1 unit L1, labels for level-2 addresses below L2_Now turn
    ''' yellow-green and the rest, the current one included, yellow; e.g. L2_Now = 4 paints 1 to 3
    ''' yellow-green and 4 onward yellow.
    ''' </summary>
    Private Sub RefreshViewSlaveL2(ByVal L1 As Byte, ByVal L2_Now As Byte)
        Dim LX As Byte

        For Each BB As Label In Panel2.Controls

            If BB.Name.Contains("L2_" & Format(L1, "000")) Then
                ' Position 7 follows "L2_" + 3 digits + "_", so "L2_005_12" gives 12.
                LX = BB.Name.Substring(7)

                If LX < L2_Now Then
                    BB.BackColor = Color.YellowGreen
                Else
                    BB.BackColor = Color.Yellow
                End If


            End If

        Next

    End Sub

    ''' <summary>
    ''' True ends an update and unlocks the firmware controls; False locks them for the transfer.
    ''' Tx_Fw_InProgress always holds the inverse, and only a running transfer can be left with
    ''' ButtonFineMonitor.
    ''' </summary>
    Public Sub EnableAll(Optional ByVal Par As Boolean = True)
        Tx_Fw_InProgress = Not Par
        ButtonInviaFW.Enabled = Par
        ButtonSelectFW.Enabled = Par
        ButtonSelectFWeKronos.Enabled = Par
        ButtonSelect1.Enabled = Par
        ButtonSelect2.Enabled = Par
        ButtonDeselect1.Enabled = Par
        ButtonDeselect2.Enabled = Par
        ComboBox1.Enabled = Par
        DGV_FW.Enabled = Par
        ButtonFineMonitor.Enabled = Not Par
        If Par Then
            Timer5.Enabled = False
        Else
            ' Locking clears FineMonitor and LabelsL2 and hides Panel2, so an earlier stop request
            ' does not end the new update and TimerL2 rebuilds its labels.
            FineMonitor = False
            LabelsL2 = False
            Panel2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Index of the DGV_FW row of slave IndS. If no row matches, the function returns 0, the same
    ''' value as a match on the first row.
    ''' </summary>
    Private Function GetIdxRow(ByVal IndS As Byte) As Byte
        Dim x As Integer
        For x = 1 To DGV_FW.RowCount
            ' Rows are scanned from the top on the column 0 value, so the first matching row wins.
            If DGV_FW(0, x - 1).Value = IndS Then
                Return x - 1
            End If
        Next
    End Function

    ''' <summary>
    ''' Stops watching the transfer: the next tick of the monitor timers leaves the board to finish
    ''' on its own and unlocks the page.
    ''' </summary>
    Private Sub ButtonFineMonitor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFineMonitor.Click
        FineMonitor = True
        ' The button disables itself so the request is made once; EnableAll(False) enables it
        ' again for the next transfer.
        ButtonFineMonitor.Enabled = False
    End Sub

    ' True once the level-2 labels of the running update are in Panel2.
    Private LabelsL2 As Boolean

    ''' <summary>
    ''' Shared exit of the monitor timers when FineMonitor is set: cursor back, grid white, page
    ''' unlocked, which also disables ButtonFineMonitor again.
    ''' </summary>
    Private Sub EndMonitor()
        CursorOFF(True, True)
        SetDGVColor(DGV_FW, Color.White)
        EnableAll(True)
    End Sub

    ''' <summary>
    ''' Second-level phase of a double-level update, started by TimerL1. The board reports
    ''' "ErrCode:3:L1:L2" for the unit being served: each level-1 unit gets a row of labels in
    ''' Panel2, one per level-2 unit, yellow while waiting and yellow-green once passed. A ready
    ''' board means every unit has been served.
    ''' </summary>
    Private Sub TimerL2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerL2.Tick

        ' The timer is re-armed only while the board is still busy.
        TimerL2.Enabled = False

        Static L1_Now As Byte
        Dim Err_Todo As Boolean = False

        If FineMonitor Then L1_Now = 0 : EndMonitor() : Exit Sub

        ' LabelsL2 is cleared by EnableAll(False), so the labels are rebuilt on the first tick of
        ' each update.
        If Not LabelsL2 Then
            L1_Now = 0
            SetLabelsL2()
        End If

LEnd:
        If Not BoardReady() Then
            If ERROR_CODE.Contains("ErrCode") Then
                Try
                    If CByte(ERROR_CODE.Substring(8, 1)) = 3 Then
                        ' e.g. "ErrCode:3:5:12" splits into level-1 unit 5 and level-2 unit 12;
                        ' fewer than four fields throws and is swallowed by the Catch.
                        Dim LR() As String = ERROR_CODE.Split(":"c)
                        Dim L1 As Byte = LR(2)
                        Dim L2 As Byte = LR(3)

                        ' When the board moves to another level-1 unit, the whole label row of the
                        ' previous one turns yellow-green.
                        If L1 <> L1_Now Then
                            If L1_Now > 0 Then AllSlaveL2Green(L1_Now)
                            L1_Now = L1
                        End If
                        RefreshViewSlaveL2(L1, L2)

                        ' Stop handling as in TimerL1: the flag is cleared first and acted on only
                        ' if command 36 succeeds.
                        If STOP_FW Then
                            STOP_FW = False

                            DatiTX.Add(6)
                            LoadString(MATRICOLA_MASTER, 7)

                            If SendCommand(0, 36, False, False) Then
                                CursorOFF(True, True)
                                MsgBox(QWE(449), MsgBoxStyle.OkOnly)
                                SetDGVColor(DGV_FW, Color.White)
                                EnableAll(True)
                                L1_Now = 0
                                Exit Sub
                            End If
                        End If
                    Else
                        GoTo LFail
                    End If
                Catch
                End Try

                TimerL2.Enabled = True
                Exit Sub
            ElseIf ERROR_CODE = "ErrRX" AndAlso Not Err_Todo Then
                Err_Todo = True
                Wait(5)
                GoTo LEnd
            End If

LFail:
            CursorOFF(True, True)
            MsgBox(QWE(147) & vbCrLf & QWE(148), MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
            SetDGVColor(DGV_FW, Color.White)
            EnableAll(True)
        Else
            ' Ready: the last level-1 row is closed off before success is reported.
            If L1_Now > 0 Then AllSlaveL2Green(L1_Now)

            CursorOFF(True, True)
            MsgBox(QWE(146), MsgBoxStyle.OkOnly)
            SetDGVColor(DGV_FW, Color.White)
            EnableAll(True)
        End If

        ' L1_Now is cleared on every exit after the polling, so the next update starts with no row
        ' in progress.
        L1_Now = 0

    End Sub

    ''' <summary>
    ''' Builds in Panel2 one row per level-1 unit checked for the second level: its address, then
    ''' one label per level-2 unit of the chosen type behind it, named "L2_" + level-1 address
    ''' (3 digits) + "_" + level-2 address, as AllSlaveL2Green and RefreshViewSlaveL2 expect.
    ''' </summary>
    Private Sub SetLabelsL2()
        ' The level-2 type filter is 4 when ComboBox1 shows QWE(57) and 3 otherwise.
        Dim TipoL2 As Byte = If(ComboBox1.Text = QWE(57), 4, 3)
        ' Rows start just below the header labels Label43 and Label44.
        Dim Y As Integer = Label43.Bottom + 4

        ' Removal runs backwards because Dispose takes each control out of Panel2.Controls; only
        ' the two header labels stay.
        For n As Integer = Panel2.Controls.Count - 1 To 0 Step -1
            If Panel2.Controls(n) IsNot Label43 AndAlso Panel2.Controls(n) IsNot Label44 Then Panel2.Controls(n).Dispose()
        Next

        For Riga As Integer = 1 To DGV_FW.RowCount
            ' Only rows ticked in Column_L2 get a label row.
            If Not Ticked(DGV_FW("Column_L2", Riga - 1).Value) Then Continue For
            Dim L1 As Byte = Val(DGV_FW(0, Riga - 1).Value)

            Dim LB As New Label
            LB.Name = "L1_" & Format(L1, "000")
            LB.Text = CStr(L1)
            LB.TextAlign = ContentAlignment.MiddleCenter
            LB.Location = New Point(Label43.Left, Y)
            LB.Size = New Size(Label44.Left - Label43.Left - 4, 18)
            Panel2.Controls.Add(LB)

            Dim X As Integer = Label44.Left
            ' TabSlave rows behind this level-1 address, sorted by IndSlave2 so the labels run
            ' left to right in ascending order.
            For Each R As DatabaseDataSet.TabSlaveRow In Form1.DatabaseDataSet.TabSlave.Select("IndSlave1 = " & L1 & " AND IndSlave2 > 0 AND Tipo = " & TipoL2, "IndSlave2")
                Dim L2 As New Label
                L2.Name = "L2_" & Format(L1, "000") & "_" & R.IndSlave2
                L2.Text = CStr(R.IndSlave2)
                L2.TextAlign = ContentAlignment.MiddleCenter
                L2.BorderStyle = BorderStyle.FixedSingle
                L2.BackColor = Color.White
                L2.Location = New Point(X, Y)
                L2.Size = New Size(24, 18)
                Panel2.Controls.Add(L2)
                ' Each label is 24 pixels wide with a 2-pixel gap.
                X += 26
            Next
            ' Each level-1 row is 18 pixels high plus a 4-pixel gap.
            Y += 22
        Next

        Panel2.Visible = True
        LabelsL2 = True
    End Sub

End Class
