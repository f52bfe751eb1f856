' Reads the device's identity header and then its parameter blocks, and writes the decoded values
' into Cfg and the form's controls. ButtonL_Click first sends command 10 and, unless CONN_DIR is
' set, checks the reported slave addresses against the form. It then sends command 69 with a
' bitmask of wanted blocks. Each reply block is walked parameter by parameter with a running byte
' index, and GetExtraPar, ErrExtraPar and Chr2Hex handle the raw text parameters of block 1. In
' monitor mode the read repeats until the monitor check box is cleared, and TimerAutoRead starts
' one read per tick.
#Region "IMPORT"

Imports System.Data
Imports System.Data.Odbc
Imports System.Data.SqlServerCe
Imports System.IO.Ports
Imports System.Threading

#End Region

Partial Public Class FrmDegasatori
    Inherits System.Windows.Forms.Form

    Private n As Byte

#Region "Pulsante LEGGI"
    ''' <summary>
    ''' After the first check, every exit path reaches esciLC1, so the buttons, the cursor and
    ''' NoClose are always restored.
    ''' </summary>
    Private Sub ButtonL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonL.Click
        If MATRICOLA_MASTER = Nothing Then
            Exit Sub
        End If

        NoClose = True

        Call EnableButton(False)

        BFstart.Enabled = False
        BFstop.Enabled = False

        Call CursorON(True, QWE(29)) 'attende risposta
        Call LoadString(MATRICOLA_MASTER, 7)
        DatiTX.Add(Cfg.IndSlave1)
        DatiTX.Add(Cfg.IndSlave2)
        DatiTX.Add(0) 'cerco configurazione da 0 file in pagina comunicazione
        ' The call counts as failed both when SendCommand reports failure and when no reply block
        ' came back, because DatiRX(0) is read next.
        If SendCommand(0, 10, False, False) = False OrElse DatiRX.Count = 0 Then
            Call CursorOFF(True, True)
            Call ShowMsgBoxError(QWE(36)) 'Invio comando fallito, ritenta!
        Else
            Dim i, j, k As Integer
            Dim PxBusy As UInt64

            Dim x() As Byte = DatiRX(0)

            ' Short headers are padded with zero bytes up to index 36, so the fixed offsets read
            ' below stay inside the array and missing fields decode as zeros.
            If x.Length < 37 Then ReDim Preserve x(36)

            ' The slave addresses in header bytes 7 and 9 must match L_IB1 and L_IB2. On a
            ' mismatch the differing values are listed and the read stops before Cfg is changed.
            If Not CONN_DIR Then
                If (CStr(DatiRX(0)(7)) <> L_IB1.Text) OrElse (CStr(DatiRX(0)(9)) <> L_IB2.Text) Then
                    Call CursorOFF(True, True)
                    Dim testo As String = ""
                    If CStr(DatiRX(0)(7)) <> L_IB1.Text Then testo = QWE(252) & " = " & CStr(DatiRX(0)(7)) & " !" & vbCrLf
                    If CStr(DatiRX(0)(9)) <> L_IB2.Text Then testo = testo & QWE(253) & " = " & CStr(DatiRX(0)(9)) & " !"
                    MsgBox(QWE(254) & vbCrLf & testo, MsgBoxStyle.Critical)
                    GoTo esciLC1
                End If
            End If

            Cfg.Matricola = VettByte_to_String(x, 10, 7)
            ' The counter is little-endian over bytes 34 and 35: bytes 0x10 and 0x02 give 16 + 512
            ' = 528.
            Cfg.ContatoreConfig = x(34) + 256 * x(35)
            Cfg.RevFW = FW_to_string(x(17), x(18))
            Cfg.Locazione = VettByte_to_String(x, 19, 15)


            Do
                Call LoadString(MATRICOLA_MASTER, 7)
                DatiTX.Add(Cfg.IndSlave1)
                DatiTX.Add(Cfg.IndSlave2)
                ' PxBusy is a block mask in which bit i-1 is set when block i has at least one
                ' initialised parameter; for example, blocks 1 and 3 give binary 101 = 5.
                PxBusy = &H0
                For i = 1 To MaxB
                    ' In monitor mode only the blocks of the selected tab are requested: 2, 13 and
                    ' 14 for service, 8 for inputs, 9 for outputs, 10 and 11 for alarms, 12 for
                    ' counters. Any other tab keeps all blocks, and the tab is re-checked on every
                    ' pass.
                    If CheckBoxMonitor.Visible AndAlso CheckBoxMonitor.Checked Then
                        Select Case TabControl1.SelectedTab.Name
                            Case Tab_Service.Name
                                If i <> 2 And i <> 13 And i <> 14 Then
                                    Continue For
                                End If
                            Case Tab_Informazione.Name
                                Select Case TabControl_INF.SelectedTab.Name
                                    Case TabPage_StatoIngressi.Name
                                        If i <> 8 Then
                                            Continue For
                                        End If
                                    Case TabPage_StatoUscite.Name
                                        If i <> 9 Then
                                            Continue For
                                        End If
                                    Case TabPage_Allarmi.Name
                                        If i <> 10 And i <> 11 Then
                                            Continue For
                                        End If
                                    Case TabPage_Contatori.Name
                                        If i <> 12 Then
                                            Continue For
                                        End If
                                End Select
                        End Select
                    End If

                    For j = 1 To MaxP
                        If (Cfg.MatPar(i, j).Init) Then
                            PxBusy = PxBusy Or (2 ^ (i - 1))
                            Exit For
                        End If
                    Next j

                Next i
                ' The mask is sent as the eight bytes that BitConverter gives for the UInt64, in
                ' the machine's byte order.
                DatiTX.AddRange(BitConverter.GetBytes(PxBusy))

                ' A failure here also ends the monitor loop, skipping the page refresh below.
                If SendCommand(0, 69, True, False) = False Then
                    Call CursorOFF(True, True)
                    Call ShowMsgBoxError(QWE(36)) 'Invio comando fallito, ritenta!
                    Exit Do
                Else
                    Dim tmp As Integer = 0
                    Dim rrr As List(Of Byte)
                    Dim ByteNr As Byte
                    Dim RxIdx As Byte
                    Dim t1, p, q, cfr As Integer
                    Dim qwe1 As String
                    Dim lun As Byte
                    Dim v As Long
                    Dim nudx As NumericUpDownT
                    Dim px As Decimal
                    Dim n As Integer
                    Dim r As String
                    Dim s As Integer
                    Dim msg As String
                    Dim bb As String
                    Dim cc As String
                    Dim zz As String
                    Dim vv As String
                    Dim aa As String

                    For i = 1 To DatiRX.Count
                        Console.WriteLine("Blocco " & i.ToString("00") & " Dati " & (DatiRX(i - 1).length - 11).ToString)

                        ' Entries of 11 bytes or fewer hold only the header and are skipped.
                        ' Otherwise byte 10 is the block number and the payload starts at byte 11.
                        If DatiRX(i - 1).length > 11 Then
                            ByteNr = DatiRX(i - 1)(10)
                            rrr = New List(Of Byte)(CType(DatiRX(i - 1), Array))
                            rrr.RemoveRange(0, 11)

                            RX(ByteNr) = New List(Of Byte)(rrr)

                            RxIdx = 0
                            ' RxIdx walks the payload in parameter order. Every branch must
                            ' advance it by exactly the bytes its parameter occupies, or later
                            ' parameters decode from the wrong offset.
                            For j = 1 To MaxP
                                Try
                                    lun = 0
                                    ' Parameters beyond the received payload are tinted Tan to
                                    ' mark them as unread. Parameters that did arrive lose any Tan
                                    ' tint left from an earlier pass.
                                    If RxIdx >= RX(ByteNr).Count Then
                                        If Not Cfg.MatPar(ByteNr, j).nudt Is Nothing Then
                                            Cfg.MatPar(ByteNr, j).NUDT.BackColor = Color.Tan
                                        ElseIf Not Cfg.MatPar(ByteNr, j).ListLblT Is Nothing Then
                                            For k = 0 To Cfg.MatPar(ByteNr, j).ListLblT.Count - 1
                                                Cfg.MatPar(ByteNr, j).ListLblT(k).BackColor = Color.Tan
                                            Next k
                                        End If
                                        Continue For
                                    Else
                                        If Not Cfg.MatPar(ByteNr, j).nudt Is Nothing Then
                                            If Cfg.MatPar(ByteNr, j).NUDT.BackColor = Color.Tan Then Cfg.MatPar(ByteNr, j).NUDT.BackColor = Color.White
                                        ElseIf Not Cfg.MatPar(ByteNr, j).ListLblT Is Nothing Then
                                            For k = 0 To Cfg.MatPar(ByteNr, j).ListLblT.Count - 1
                                                If Cfg.MatPar(ByteNr, j).ListLblT(k).BackColor = Color.Tan Then
                                                    Cfg.MatPar(ByteNr, j).ListLblT(k).BackColor = Color.White
                                                End If
                                            Next k
                                        End If
                                    End If


                                    If Not Cfg.MatPar(ByteNr, j).nudt Is Nothing Then
                                        nudx = Cfg.MatPar(ByteNr, j).NUDT
                                        lun = nudx.myDimValue
                                        px = 0
                                        ' Builds a little-endian unsigned value from lun bytes. If
                                        ' the payload ends mid-value, the rest of this block is
                                        ' abandoned through esciFor.
                                        For n = 0 To lun - 1
                                            If RxIdx + n >= rrr.Count Then
                                                GoTo esciFor
                                            End If

                                            px = px + (rrr(RxIdx + n) * (256 ^ n))
                                        Next n

                                        ' For controls that allow negatives, the value is read as
                                        ' two's complement: with lun = 2, bytes FE FF give 65534,
                                        ' which is above 32767, so px becomes -2.
                                        If nudx.Minimum < 0 Then
                                            If px > ((256 ^ lun) / 2) - 1 Then
                                                px = px - (256 ^ lun)
                                            End If
                                        End If

                                        ' The offset is removed before scaling: raw 235 with
                                        ' offset 0 and one decimal place gives 23.5.
                                        px = px - nudx.myOffset
                                        px = px / (10 ^ nudx.DecimalPlaces)
                                        Cfg.MatPar(ByteNr, j).Value = px

                                        If ByteNr = 1 AndAlso j = 7 Then
                                            Call Set_bar_PSI(px)
                                        End If

                                        ' When the parameter also has labels, RxIdx is not
                                        ' advanced here. scriviLbl re-reads the same bytes for the
                                        ' labels and advances by the labels' length instead.
                                        If (Not Cfg.MatPar(ByteNr, j).ListLblT Is Nothing) Then GoTo scriviLbl
                                        RxIdx += lun

                                    ElseIf ByteNr = 1 AndAlso j = 5 Then
                                        ' If the start index is already past the payload, the
                                        ' block's remaining parameters are skipped.
                                        If ErrExtraPar(rrr, RxIdx) Then Exit For
                                        ' Block 1 parameter 5 is 20 raw bytes stored as a 40-digit
                                        ' hex string, then turned back into text one pair at a
                                        ' time, with zero bytes dropped.
                                        GetExtraPar(rrr, ByteNr, j, 20, RxIdx, False)

                                        qwe1 = ""
                                        ' An error partway through leaves the characters gathered
                                        ' so far in qwe1.
                                        Try
                                            If Not (Cfg.MatPar(ByteNr, j).Value Is Nothing) Then
                                                For n = 1 To Cfg.MatPar(ByteNr, j).Value.Length Step 2
                                                    qwe1 = qwe1 & Chr2Hex(Cfg.MatPar(ByteNr, j).Value.Substring(n - 1, 2), "")
                                                Next
                                            End If
                                        Catch
                                        End Try

                                        Cfg.MatPar(ByteNr, j).listLbl(0).Text = qwe1

                                    ElseIf ByteNr = 1 AndAlso j = 6 Then
                                        If ErrExtraPar(rrr, RxIdx) Then Exit For
                                        ' Block 1 parameter 6 is six character bytes, shown as
                                        ' bytes 4 and 5, a slash, bytes 2 and 3, a slash, then
                                        ' "20" followed by bytes 0 and 1. Any zero byte is shown
                                        ' as "0".
                                        GetExtraPar(rrr, ByteNr, j, 6, RxIdx, False)

                                        qwe1 = ""
                                        ' Any conversion error leaves qwe1 empty, so the label is
                                        ' blanked.
                                        Try
                                            If Not (Cfg.MatPar(ByteNr, j).Value Is Nothing) Then
                                                cc = Chr2Hex(Cfg.MatPar(ByteNr, j).Value.Substring(0, 2), "0")
                                                zz = Chr2Hex(Cfg.MatPar(ByteNr, j).Value.Substring(2, 2), "0")
                                                msg = Chr2Hex(Cfg.MatPar(ByteNr, j).Value.Substring(4, 2), "0")
                                                aa = Chr2Hex(Cfg.MatPar(ByteNr, j).Value.Substring(6, 2), "0")
                                                bb = Chr2Hex(Cfg.MatPar(ByteNr, j).Value.Substring(8, 2), "0")
                                                vv = Chr2Hex(Cfg.MatPar(ByteNr, j).Value.Substring(10, 2), "0")
                                                qwe1 = bb & vv & "/" & msg & aa & "/20" & cc & zz
                                            End If
                                        Catch
                                        End Try

                                        Cfg.MatPar(ByteNr, j).listLbl(0).Text = qwe1
                                    Else
                                        If Not (Cfg.MatPar(ByteNr, j).ListLblT Is Nothing) Then
' Reached either directly or from a numeric parameter that also has labels. The value uses the
' first label's length and offset and is shared by all the parameter's labels.
scriviLbl:
                                            With Cfg.MatPar(ByteNr, j).ListLblT
                                                lun = .Item(0).myDimValue
                                                v = 0
                                                For n = 0 To lun - 1
                                                    If RxIdx + n >= rrr.Count Then
                                                        GoTo esciFor
                                                    End If

                                                    v = v + (rrr(RxIdx + n) * (256 ^ n))
                                                Next n

                                                For s = 1 To .Count
                                                    If .Item(s - 1).Enabled Then
                                                        .Item(s - 1).myValue = v - .Item(0).myOffset

                                                        ' A label whose tooltip text before the first dot is
                                                        ' 10 is an on/off indicator. Any nonzero value is
                                                        ' forced to 0xFF, and the label turns red bold when
                                                        ' its text reads ON, green regular otherwise.
                                                        If Split(Me.ToolTipPar.GetToolTip(.Item(s - 1)), ".")(0) = 10 Then
                                                            If .Item(s - 1).myValue <> 0 Then .Item(s - 1).myValue = &HFF
                                                            If CType(.Item(s - 1), Label).Text = "ON" Then
                                                                .Item(s - 1).Font = New Font("Verdana", 9, FontStyle.Bold)
                                                                .Item(s - 1).ForeColor = Color.Red
                                                            Else
                                                                .Item(s - 1).Font = New Font("Verdana", 8.25, FontStyle.Regular)
                                                                .Item(s - 1).ForeColor = Color.Green
                                                            End If
                                                        End If
                                                    Else
                                                        ' Disabled labels are blanked instead of showing a
                                                        ' value.
                                                        CType(.Item(s - 1), Label).Text = ""
                                                    End If
                                                Next s
                                            End With

                                            Cfg.MatPar(ByteNr, j).Value = v.ToString
                                            ' The first four parameters of block 1 form the
                                            ' firmware string, which is built once all four have
                                            ' been read in this pass; tmp counts them.
                                            If ByteNr = 1 AndAlso j >= 1 AndAlso j <= 4 Then
                                                tmp += 1
                                                If tmp = 4 Then
                                                    r = ""
                                                    t1 = Val(Cfg.MatPar(1, 1).ListLblT(0).Text)
                                                    p = Val(Cfg.MatPar(1, 2).ListLblT(0).Text)
                                                    cfr = Val(Cfg.MatPar(1, 3).ListLblT(0).Text)
                                                    q = Val(Cfg.MatPar(1, 4).ListLblT(0).Text)
                                                    r = FW_to_string(t1, p)
                                                    ' For example, texts 2, 5, 3 and 1 give
                                                    ' FW_to_string(2, 5) followed by "T03" and "(B)",
                                                    ' since 1 + 65 is the code of B. Zero fields add
                                                    ' nothing.
                                                    If cfr > 0 Then
                                                        r = r & "T" & cfr.ToString("00")
                                                    End If
                                                    If q > 0 Then
                                                        r = r & "(" & Chr(q + 65) & ")"
                                                    End If
                                                    L_FWB.Text = r
                                                End If
                                            End If
                                            RxIdx += lun
                                        End If
                                    End If
                                Catch ex As Exception
                                    ' An error with Err.Number 5 ends the block's parameter loop.
                                    ' Any other error skips lun bytes and tries the next
                                    ' parameter; lun is 0 if the error came before the length was
                                    ' read.
                                    If Err.Number = 5 Then Exit For
                                    RxIdx += lun
                                End Try
                            Next j
' Jump target for a value cut short by the end of the payload; decoding moves on to the next reply
' block.
esciFor:
                        End If
                    Next i

                    ' Decoded values reach the form on every pass. The database and the grid are
                    ' updated only when CONN_DIR is False.
                    Call SendCfgTo("FORM") 'invio i valori di configurazione alla form

                    If CONN_DIR = False Then
                        Call SendCfgTo("DB") 'invio i valori di configurazione al database
                        Call RefreshDGV()
                    End If
                End If
                Call SetPageSel()
                Call FlashBorder(TabPageSel, "Lime", 8, 0.5D)
                Call ShowForz(False)

            Loop While CheckBoxMonitor.Visible AndAlso CheckBoxMonitor.Checked
        End If
' Common exit that undoes the locking done at the start.
esciLC1:
        Call EnableButton(True)

        BFstart.Enabled = True
        BFstop.Enabled = True

        Call CursorOFF(True, True)

        NoClose = False
    End Sub

    Private Sub TimerAutoRead_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerAutoRead.Tick
        ' Stopping first makes each tick start a single read; nothing here restarts the timer.
        TimerAutoRead.Stop()
        Call ButtonL_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' True when the start index dimPar is at or past the end of block, meaning no byte of the
    ''' parameter is present.
    ''' </summary>
    Private Function ErrExtraPar(ByVal block As List(Of Byte), ByVal dimPar As Byte) As Boolean
        ErrExtraPar = (dimPar >= block.Count)
    End Function

    ''' <summary>
    ''' Copies dimPar bytes from idxRx into the parameter's Value as upper-case hex, two digits per
    ''' byte, then advances the caller's index: bytes 0x41 and 0x07 give "4107".
    ''' </summary>
    Private Sub GetExtraPar(ByVal block As List(Of Byte), ByVal idxB As Byte, ByVal idxP As Byte, _
                       ByVal dimPar As Byte, ByRef idxRx As Byte, Optional ByVal foto As Boolean = False)

        Dim x As String = ""
        ' GetRange throws if fewer than dimPar bytes remain. In ButtonL_Click that exception
        ' reaches the Catch around the parameter.
        Dim y() As Byte = block.GetRange(idxRx, dimPar).ToArray

        For t As Integer = 0 To y.Length - 1
            ' Hex omits the leading zero, so a "0" is prefixed and the last two characters are
            ' kept: 7 becomes "07".
            x = x & Strings.Right("0" & Hex(y(t)), 2)
        Next

        Cfg.MatPar(idxB, idxP).Value = x
        ' idxRx is a Byte passed by reference, so offsets above 255 cannot be held.
        idxRx += y.Length
    End Sub

    ''' <summary>
    ''' Converte una coppia esadecimale ("41") nel carattere corrispondente; un byte 0 dà ZeroText.
    ''' </summary>
    Private Function Chr2Hex(ByVal HexPair As String, ByVal ZeroText As String) As String
        ' Val reads the two digits as hexadecimal, so any pair from "00" to "FF" fits the Byte;
        ' "41" gives 65.
        Dim b As Byte = CByte(Val("&H" & HexPair))
        If b = 0 Then Return ZeroText
        Return Chr(b)
    End Function

#End Region

End Class
