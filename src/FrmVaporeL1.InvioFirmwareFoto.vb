' Sends a firmware file to the connected board and reads the board's stored photo and alarm log
' into grids. ButtonInviaFW_Click builds the data file and calls SendFW, either with command &H10
' and no payload, or with command &H11 and a three-byte mask of the checked ListView elements.
' Once the send starts, completion is tracked by timers: TimerMN on the serial single-target path,
' and Timer3 then Timer4 on the element path, which poll BoardReady and ERROR_CODE. EnableAll sets
' the Tx_Fw_InProgress and NoClose flags that these handlers share. ButtonLIF_Click fetches log
' entries one at a time with command &H4A, and GetAllAlmS turns their alarm bitfields into
' readable text.
Partial Public Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every success path arms a timer and exits with the controls still disabled, and that timer
    ''' later calls EnableAll(True). Only the failure paths and the internet path re-enable the
    ''' controls here.
    ''' </summary>
    Private Sub ButtonInviaFW_Click(sender As Object, e As EventArgs) Handles ButtonInviaFW.Click
        Label203.Focus()

        CursorON(True, QWE(142)) 'attendere
        Call EnableAll(False)
        Refresh()

        ' The path of the firmware file is held in the label's AccessibleDescription.
        Dim FileName As String = LabelMHX.AccessibleDescription

        ' An exception from CreaFileDat2 is swallowed and treated like a False result. GoTo
        ' SkipFile is the only way around the error block below.
        Try
            If CreaFileDat2(FileName) Then
                GoTo SkipFile
            End If
        Catch
        End Try
        CursorOFF(True, True)
        MsgBox(QWE(137), MsgBoxStyle.Critical)
        EnableAll(True)
        Exit Sub

SkipFile:
        ' STOP_FW is cleared before the transfer because Timer3 reads it to abort a transfer in
        ' progress.
        STOP_FW = False
        CursorON(True, QWE(143)) 'Inizializzazione
        NoClose = True

        ' A hidden ListView means a single-target send with no payload. A visible one means
        ' sending to the selected elements, described by the mask in A.
        If ListView1.Visible = False Then

            If SendFW(FileName, &H10, Nothing, myPB) Then

                Form1.StatusPB.Style = ProgressBarStyle.Marquee
                ' On internet the board is disconnected and the job ends here. On serial, TimerMN
                ' finishes it, and NoClose stays True until then.
                If InternetSelected() Then
                    DisConnectBoard()
                    CursorOFF(True, True)
                    Form1.StatusLabel.Text = QWE(617)
                    MsgBox(QWE(146), MsgBoxStyle.OkOnly)
                    EnableAll(True)

                    FrmInstallazione.ButtonConnetti.Text = QWE(504)
                    FrmInstallazione.ButtonLeggi.Enabled = False
                    FrmInstallazione.ButtonInvia.Enabled = False
                    FrmInstallazione.ButtonGestionePassword.Enabled = False
                Else
                    'CONNESSIONE SERIALE
                    TimerMN.Enabled = True
                    ' Leaving here skips NoClose = False at the end, so the form stays unclosable
                    ' while TimerMN polls.
                    Exit Sub
                End If

            Else
                CursorOFF(True, True)
                ShowMsgBoxError(QWE(144))
                EnableAll(True)
            End If

        Else

            ' The three bytes hold 24 element bits, and element B sets bit (B-1) Mod 8 of byte
            ' (B-1)\8. For example, B=10 gives A2=1 and A1=1, so A(1) gains value 2.
            Dim A(2) As Byte
            Dim Idx As Byte
            Dim A1, A2, B As Byte

            Select Case ComboBox1.SelectedIndex
                Case 0 ' abilito il check ed escludo Foto Run
                    ' In mode 0, item 0 is not mapped by its number. If it is checked, it instead
                    ' sets &H80 in A(1).
                    For Idx = 1 To ListView1.Items.Count - 1 ' escludo primo ELEMENTO Foto Run
                        If ListView1.Items(Idx).Checked Then
                            B = Val(ListView1.Items.Item(Idx).Text)
                            A2 = (B - 1) \ 8
                            A1 = (B - 1) Mod 8
                            A(A2) = A(A2) Or 2 ^ A1
                        End If
                    Next
                    If ListView1.Items(0).Checked Then ' impongo il check sul primo ELEMENTO ed Memorizzo
                        A(1) = A(1) Or &H80
                    End If
                ' In mode 1, item 0 is mapped by its number like the others. Any other
                ' SelectedIndex leaves A all zero.
                Case 1 ' abilitato check e Foto Run
                    For Idx = 0 To ListView1.Items.Count - 1
                        If ListView1.Items(Idx).Checked Then
                            B = Val(ListView1.Items.Item(Idx).Text)
                            A2 = (B - 1) \ 8
                            A1 = (B - 1) Mod 8
                            A(A2) = A(A2) Or 2 ^ A1
                        End If
                    Next
            End Select

            ' After a successful send, Timer3 begins polling after Wait(10). Exiting skips NoClose
            ' = False, leaving that to EnableAll(True) in the timers.
            If SendFW(FileName, &H11, A, myPB) Then

                Form1.StatusPB.Style = ProgressBarStyle.Marquee
                Wait(10)
                Timer3.Enabled = True
                Exit Sub

            Else
                CursorOFF(True, True)
                ShowMsgBoxError(QWE(144))
                EnableAll(True)
            End If

        End If
        NoClose = False

    End Sub

    ''' <summary>
    ''' Counts TimerMN ticks across calls and is reset only when polling ends.
    ''' </summary>
    Dim ContRBC As Byte

    ''' <summary>
    ''' Each tick disarms the timer and re-arms it only while the board is not ready and fewer than
    ''' 10 ticks have run. Both outcomes show the same message; for example, still not ready on tick
    ''' 10 ends polling.
    ''' </summary>
    Private Sub TimerMN_Tick(sender As Object, e As EventArgs) Handles TimerMN.Tick

        ContRBC = ContRBC + 1
        TimerMN.Enabled = False

        If (BoardReady() = False) And (ContRBC < 10) Then
            TimerMN.Enabled = True
            Exit Sub
        End If

        CursorOFF(True, True)
        MsgBox(QWE(146), MsgBoxStyle.Information)

        EnableAll(True)
        ContRBC = 0
        NoClose = False

    End Sub

    ''' <summary>
    ''' The element number last reported as in progress by ERROR_CODE, where 0 means none. Every
    ''' ending path resets it.
    ''' </summary>
    Dim LastBar As Byte

    ''' <summary>
    ''' Runs once per arming. It re-arms itself only while ERROR_CODE reports progress.
    ''' </summary>
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        Timer3.Enabled = False

        Dim Count, ii As Integer
        ' True only in mode 0 with item 0 checked. In that case row 0 gets a final step after the
        ' other elements.
        Dim CheckBarBLE As Boolean = If(ListView1.Items.Item(0).Checked AndAlso ComboBox1.SelectedIndex = 0, True, False)
        Dim CntRtry As Byte = 0

' Retry target used by StopTimerSuccess, at most 3 times with Wait(3) between tries.
TimerFW3SkipRetry:
        If BoardReady() Then GoTo StopTimerSuccess

        ' Character 8 follows "ErrCode:", and code 3 carries an element number. For
        ' "ErrCode:3:12:", A becomes "3:12:" and the text between its first and last colon gives
        ' BarCodeB=12.
        If ERROR_CODE.Contains("ErrCode") Then
            Try
                Select Case CByte(ERROR_CODE.Substring(8, 1))
                    Case 3
                        Dim A As String = ERROR_CODE.Substring(ERROR_CODE.IndexOf(":") + 1)
                        Dim BarCodeB As Byte = CByte(A.Substring(A.IndexOf(":") + 1, A.LastIndexOf(":") - A.IndexOf(":") - 1))

                        ' When the reported element changes, the previous row turns YellowGreen
                        ' (done) and the new row turns Yellow.
                        If BarCodeB <> LastBar Then
                            If LastBar > 0 Then ColorLVRow(LastBar, "YellowGreen")
                            If BarCodeB > 0 Then ColorLVRow(BarCodeB, "Yellow")
                            LastBar = BarCodeB
                        End If

                        ' Stopping sends command &H24 with byte 6 and MATRICOLA_MASTER. If
                        ' SendCommand fails, polling simply continues.
                        If STOP_FW Then
                            STOP_FW = False
                            DatiTX.Add(&H6)
                            LoadString(MATRICOLA_MASTER, 7)
                            If SendCommand(0, &H24, False, False) Then
                                CursorOFF(True, True)
                                MsgBox(QWE(449), MsgBoxStyle.OkOnly)
                                For Count = 1 To ListView1.Items.Count
                                    ListView1.Items(Count - 1).BackColor = Color.White
                                Next
                                EnableAll(True)
                                LastBar = 0
                                Exit Sub
                            End If
                        End If

                    Case Else

                End Select
            Catch : End Try
            ' Parse errors are ignored and the timer is re-armed whatever the ERROR_CODE content.
            Timer3.Enabled = True
            Exit Sub
        End If

        ' With CheckBarBLE, the highest checked row at index 1 or above is inspected. If it is
        ' still Yellow, the elements count as done and row 0 is handled next; otherwise control
        ' falls through to failure. Any other ERROR_CODE also falls through.
        If ERROR_CODE = "ErrRX" Then

            LastBar = 0

            If CheckBarBLE Then

                For ii = ListView1.Items.Count - 1 To 1 Step -1
                    If ListView1.Items(ii).Checked Then
                        If ListView1.Items(ii).BackColor = Color.Yellow Then

                            ListView1.Items(ii).BackColor = Color.YellowGreen
                            ColorLVRow(0, "Yellow")
                            If InternetSelected() Then
                                ColorLVRow(0, "Yellow")
                                Wait(10)
                                ColorLVRow(0, "YellowGreen")
                                DisConnectBoard()
                                CursorOFF(True, True)
                                Form1.StatusLabel.Text = QWE(617)
                                MsgBox(QWE(146), MsgBoxStyle.OkOnly)
                                EnableAll(True)
                                FrmInstallazione.ButtonConnetti.Text = QWE(504)
                                FrmInstallazione.ButtonLeggi.Enabled = False
                                FrmInstallazione.ButtonInvia.Enabled = False
                                FrmInstallazione.ButtonGestionePassword.Enabled = False
                                For Count = 1 To ListView1.Items.Count
                                    ListView1.Items(Count - 1).BackColor = Color.White
                                Next
                            Else
                                Timer4.Enabled = True
                            End If
                            Exit Sub
                        Else
                            Exit For
                        End If
                    End If
                Next

            End If

        End If
' The shared failure exit resets the row colours, the controls and LastBar.
StopTimerFails:
        CursorOFF(True, True)

        MsgBox(QWE(147) & vbCrLf & QWE(148), MsgBoxStyle.Critical)

        For Count = 1 To ListView1.Items.Count
            ListView1.Items(Count - 1).BackColor = Color.White
        Next
        EnableAll(True)
        LastBar = 0

        Exit Sub

' Success requires the highest checked row at index 1 or above to match LastBar; otherwise
' BoardReady is re-polled. For example, with rows 5 and 9 checked, LastBar=9 succeeds, while
' LastBar=5 retries and fails after 3 retries. If no such row is checked, control goes straight to
' end_cycle.
StopTimerSuccess:

        If LastBar > 0 Then ColorLVRow(LastBar, "YellowGreen")

        For ii = ListView1.Items.Count - 1 To 1 Step -1

            If ListView1.Items(ii).Checked Then
                If CByte(ListView1.Items(ii).SubItems(0).Text) = LastBar Then
                    GoTo end_cycle
                Else
                    If CntRtry >= 3 Then
                        GoTo StopTimerFails
                    Else
                        CntRtry += 1
                        Wait(3)
                        GoTo TimerFW3SkipRetry
                    End If
                End If
            End If

        Next
' Row 0 is marked Yellow while it is processed. On serial, Timer4 waits for the board; on
' internet, the row is marked done after Wait(10) and the board is disconnected.
end_cycle:
        If CheckBarBLE Then
            ColorLVRow(0, "Yellow")
            If InternetSelected() Then
                ColorLVRow(0, "Yellow")
                Wait(10)
                ColorLVRow(0, "YellowGreen")
                DisConnectBoard()
                CursorOFF(True, True)
                Form1.StatusLabel.Text = QWE(617)
                MsgBox(QWE(146), MsgBoxStyle.OkOnly)
                EnableAll(True)

                FrmInstallazione.ButtonConnetti.Text = QWE(504)
                FrmInstallazione.ButtonLeggi.Enabled = False
                FrmInstallazione.ButtonInvia.Enabled = False
                FrmInstallazione.ButtonGestionePassword.Enabled = False
                For Count = 1 To ListView1.Items.Count
                    ListView1.Items(Count - 1).BackColor = Color.White
                Next
            Else
                Timer4.Enabled = True
            End If
        Else
            CursorOFF(True, True)
            MsgBox(QWE(146), MsgBoxStyle.OkOnly)
            For Count = 1 To ListView1.Items.Count
                ListView1.Items(Count - 1).BackColor = Color.White
            Next
            EnableAll(True)
        End If
        LastBar = 0
    End Sub

    ''' <summary>
    ''' Tick counter for Timer4, reset when it finishes.
    ''' </summary>
    Dim ContRBT As Byte

    ''' <summary>
    ''' Ticks 1 to 4 only count. From tick 5, each tick disarms the timer, checks BoardReady and
    ''' re-arms it up to tick 19, and tick 20 ends polling. Only the ready case colours row 0
    ''' YellowGreen.
    ''' </summary>
    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
        ContRBT += 1
        If ContRBT >= 5 Then
            Timer4.Enabled = False

            If BoardReady() Then
                ColorLVRow(0, "YellowGreen")
                CursorOFF(True, True)
                MsgBox(QWE(146), MsgBoxStyle.OkOnly)
                Dim Count As Integer
                For Count = 1 To ListView1.Items.Count
                    ListView1.Items(Count - 1).BackColor = Color.White
                Next
                EnableAll(True)
                ContRBT = 0
            Else
                If ContRBT < 20 Then
                    Timer4.Enabled = True
                Else
                    CursorOFF(True, True)
                    MsgBox(QWE(146), MsgBoxStyle.OkOnly)
                    Dim Count As Integer
                    For Count = 1 To ListView1.Items.Count
                        ListView1.Items(Count - 1).BackColor = Color.White
                    Next
                    EnableAll(True)
                    ContRBT = 0
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Because NoClose follows Par, ending a job with EnableAll(True) also lets the form close.
    ''' </summary>
    Public Sub EnableAll(Optional ByVal Par As Boolean = True)
        ' Tx_Fw_InProgress and NoClose are always the inverse of the controls' enabled state.
        Tx_Fw_InProgress = Not Par
        NoClose = Not Par
        ButtonInviaFW.Enabled = Par
        ButtonSelectFW.Enabled = Par
        ButtonSelectFWC.Enabled = Par
        ButtonDeselectFWC.Enabled = Par
        ComboBox1.Enabled = Par
    End Sub

    ''' <summary>
    ''' Colours the first checked row whose text parses to Idx. CByte throws on text that is not a
    ''' number from 0 to 255.
    ''' </summary>
    Private Sub ColorLVRow(ByVal Idx As Byte, ByVal Col As String)
        Dim ii As Integer
        For ii = 1 To ListView1.Items.Count
            If ListView1.Items(ii - 1).Checked = True Then
                If CByte(ListView1.Items(ii - 1).SubItems(0).Text) = Idx Then
                    ListView1.Items(ii - 1).BackColor = Color.FromName(Col)
                    Exit For
                End If
            End If
        Next
    End Sub

    Private Sub DGVF_MouseMove(sender As Object, e As MouseEventArgs) Handles DGVF.MouseMove
        ' The hand cursor appears only right of the two named columns' combined width and within
        ' the visible rows' vertical span.
        If (e.X > DGVF.Columns("Column_DataOra_board").Width + DGVF.Columns("Column_AllarmeS").Width) AndAlso (e.Y > DGVF.ColumnHeadersHeight) AndAlso (e.Y < DGVF.Rows.GetRowsHeight(DataGridViewElementStates.Visible) + DGVF.ColumnHeadersHeight) Then
            DGVF.Cursor = Cursors.Hand
        Else
            DGVF.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub DGVFdb_MouseMove(sender As Object, e As MouseEventArgs) Handles DGVFdb.MouseMove
        ' Same hit test as DGVF_MouseMove, using the database grid's columns.
        If (e.X > DGVFdb.Columns("Column_DataOra_db").Width + DGVFdb.Columns("Column_AllarmeS_db").Width) AndAlso (e.Y > DGVFdb.ColumnHeadersHeight) AndAlso (e.Y < DGVFdb.Rows.GetRowsHeight(DataGridViewElementStates.Visible) + DGVFdb.ColumnHeadersHeight) Then
            DGVFdb.Cursor = Cursors.Hand
        Else
            DGVFdb.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' A 10 ms one-shot timer defers filling the alarm text until after the tab's handle exists.
    ''' </summary>
    Private Sub TP_Stato_Foto_HandleCreated(sender As Object, e As EventArgs) Handles TP_Stato_Foto.HandleCreated
        Dim TA As New System.Windows.Forms.Timer
        AddHandler TA.Tick, AddressOf TimerA_Tick
        TA.Interval = 10
        TA.Start()
    End Sub


    Private Sub TimerA_Tick(sender As Object, e As EventArgs)
        ' Stops through a late-bound call on sender, so the fill runs once per timer.
        sender.stop()
        For i = 1 To DGVFdb.RowCount
            ' Rebuilds the alarm text for each row from its L and M columns; the tooltip shows one
            ' alarm per line.
            DGVFdb.Item("Column_AllarmeS_db", i - 1).Value = GetAllAlmS(DGVFdb.Item("Column_AllarmeL_db", i - 1).Value, DGVFdb.Item("Column_AllarmeM_db", i - 1).Value)
            DGVFdb.Item("Column_AllarmeS_db", i - 1).ToolTipText = (DGVFdb.Item("Column_AllarmeS_db", i - 1).Value.ToString).Replace(". ", vbCrLf)
        Next
        If DGVFdb.RowCount > 0 Then
            DGVFdb.FirstDisplayedScrollingRowIndex = 0
            DGVFdb.Focus()
            DGVFdb.ClearSelection()
        End If
    End Sub


    ''' <summary>
    ''' Joins GetAlmString's text for AL with the QWE text at 964 plus each set bit of AM (bits 0 to
    ''' 31), skipping empty texts, then cuts off the trailing ". ". For example, AL=0 and AM=5 gives
    ''' the texts for bits 0 and 2.
    ''' </summary>
    Private Function GetAllAlmS(ByVal AL As ULong, ByVal AM As ULong) As String
        Dim ss As String = ""

        If AL > 0 Then ss = GetAlmString(AL, 8, False, False)
        If AM > 0 Then
            If ss <> "" Then ss &= ". "
            For jj As Integer = 0 To 31
                If (AM And 2 ^ jj) <> 0 Then
                    If QWE(964 + jj) <> "" Then ss &= QWE(964 + jj) & ". "
                End If
            Next
            If ss.Contains(". ") Then ss = ss.Remove(ss.LastIndexOf(". "))
        End If
        Return ss
    End Function

    ''' <summary>
    ''' Returns True only when the loop finishes, including an early stop on an end marker or bad
    ''' date. A failed command jumps to EndRead with False.
    ''' </summary>
    Private Function ButtonLIF_Click(sender As Object, e As EventArgs) Handles ButtonLIF.Click

        ButtonLIF_Click = False

        ' For a String, comparing with Nothing is also true when it is empty, so no read starts
        ' without a serial number.
        If MATRICOLA_MASTER = Nothing Then Exit Function

        NoClose = True
        ButtonLIF.Enabled = False
        LabelUser.Enabled = False
        CursorON(True, QWE(805)) 'QWE(805) = Lettura in corso
        Dim NumFoto As Byte = CByte(NFOTO.Value)
        ' An NFOTO value of 100 requests 128 entries.
        If NumFoto = 100 Then NumFoto = 128

        For Foto As Byte = 0 To NumFoto - 1
            ' Each request carries the serial, the two slave address bytes, a zero and the entry
            ' index.
            LoadString(MATRICOLA_MASTER, 7)
            DatiTX.Add(Cfg.IndSlave1)
            DatiTX.Add(Cfg.IndSlave2)
            DatiTX.Add(0)
            DatiTX.Add(Foto)
            If SendCommand(0, &H4A, False, False) Then

                Dim DR As Byte() = CType(DatiRX(0), Byte())
                ' A reply with &HFF at byte 10 ends the log. If that happens on entry 0, the rows
                ' from earlier stay in the grid.
                If DR(10) = &HFF Then Exit For

                If Foto = 0 AndAlso DGVF.Rows.Count > 0 Then DGVF.Rows.Clear()

                Try
                    ' Bytes 10 to 15 hold the date and time, 16 to 23 the AL bitfield, and 24 to
                    ' 27 the AM bitfield.
                    Dim dd = New Date(GetYear(DR(10), True), CInt(DR(11)), CInt(DR(12)), CInt(DR(13)), CInt(DR(14)), CInt(DR(15)))
                    Dim AL As ULong = CULng(BitConverter.ToUInt64(DR, 16))
                    Dim AM As UInt32 = CUInt(BitConverter.ToUInt32(DR, 24))
                    ' An entry identical to the last added row is skipped.
                    If DGVF.RowCount > 0 AndAlso DGVF.Item("Column_DataOra_board", DGVF.RowCount - 1).Value = Format(dd, "dd/MM/yyyy HH:mm:ss") AndAlso DGVF.Item("Column_AllarmeL", DGVF.RowCount - 1).Value = AL AndAlso DGVF.Item("Column_AllarmeM", DGVF.RowCount - 1).Value = AM Then Continue For

                    Dim ALMs As String = GetAllAlmS(AL, AM)
                    DGVF.Rows.Add(Format(dd, "dd/MM/yyyy HH:mm:ss"), AL, AM, ALMs)
                    DGVF.Item("Column_AllarmeS", DGVF.RowCount - 1).ToolTipText = ALMs.Replace(". ", vbCrLf)
                    DGVF.ClearSelection()
                Catch : Exit For
                End Try
            Else
                CursorOFF(True, True)
                ShowMsgBoxError(QWE(806))
                GoTo EndRead
            End If
        Next
        If DGVF.RowCount > 0 Then
            DGVF.FirstDisplayedScrollingRowIndex = 0
            DGVF.Focus()
        End If
        FlashBorder(DGVF, "Lime", 5, 0.5D)
        CursorOFF(True, True)
        ButtonLIF_Click = True
EndRead:
        ButtonLIF.Enabled = True
        LabelUser.Enabled = True
        NoClose = False
    End Function

End Class
