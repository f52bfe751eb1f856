' Lets a user fetch a stored photo from the board, save it to the database and view saved ones. A
' download click on a board row sends command &H4A. Each returned block is decoded into
' FrmVaporeFoto.Cfg.MatPar, and the values are kept as ";"-joined strings per block in the cell's
' Tag, which a save click writes as one database row. A view click on a saved row refills the same
' parameters from those stored strings. Both paths keep FrmVaporeFoto at Opacity 0 while filling
' it and call ViewAllConf before showing it. NoClose is shared state that blocks new download
' clicks and closing of the form while a request runs.
Option Explicit On

Partial Public Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    Private Sub DGVF_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVF.CellClick
        ' Returns at once while NoClose is set, so a second click cannot start another request.
        If NoClose Then Exit Sub
        If DGVF.Columns(e.ColumnIndex).Name = "Column_Download" AndAlso e.RowIndex >= 0 Then
            ' Set before the request, so the form cannot close and other clicks are ignored until
            ' this handler ends or a failure path clears it.
            NoClose = True
            CursorON(, QWE(807))
            TabControl1.Enabled = False
            LabelUser.Enabled = False
            FrmVaporeFoto.Opacity = 0
            ' The row's board date/time is kept on the photo form so block 1's own timestamp can
            ' be checked against it, and so TimerRepeat_Tick can find the same row again.
            FrmVaporeFoto.AccessibleName = DGVF.Item("Column_DataOra_board", e.RowIndex).Value
            FrmVaporeFoto.Show()
            ' Request payload: what LoadString adds, then both slave indexes, a 1 and the row
            ' index as packet number.
            LoadString(MATRICOLA_MASTER, 7)
            DatiTX.Add(CByte(Cfg.IndSlave1))
            DatiTX.Add(CByte(Cfg.IndSlave2))
            DatiTX.Add(1)
            DatiTX.Add(CByte(e.RowIndex)) 'NumPacchetto
            ' On failure the UI is restored and NoClose cleared, as at the end of the success
            ' path.
            If SendCommand(0, &H4A, True) = False Then
                CursorOFF()
                ShowMsgBoxError(QWE(808))
                FrmVaporeFoto.Close()
                NoClose = False
                TabControl1.Enabled = True
                LabelUser.Enabled = True
                Exit Sub
            End If
            ' Each item of DatiRX is one block: byte 0 is the block number y and the rest are
            ' parameter bytes, read in order through the offset p.
            For W = 1 To DatiRX.Count
                ' Items of zero or one byte carry no parameters and are skipped.
                If DatiRX.Item(W - 1).length <= 1 Then Continue For
                Dim y As Byte, p As Byte
                y = DatiRX.Item(W - 1)(0)
                ' A block number above MaxB ends decoding of the whole reply, not just this item.
                If y > MaxB Then Exit For
                Dim x As New List(Of Byte)(CType(DatiRX.Item(W - 1), Array))
                x.RemoveRange(0, 1)
                If y = 1 Then
                    ' Block 1 starts with six bytes: year, month, day, hour, minute and second. A
                    ' mismatch means the reply is not the photo of the clicked row.
                    Dim ora As New Date(GetYear(x.Item(0)), x.Item(1), x.Item(2), x.Item(3), x.Item(4), x.Item(5))
                    If FrmVaporeFoto.AccessibleName <> Format(ora, "dd/MM/yyyy HH:mm:ss") Then
                        CursorOFF()
                        If MsgBox(QWE(812), MsgBoxStyle.OkCancel + MsgBoxStyle.Information) = MsgBoxResult.Ok Then
                            ' OK retries through TimerRepeat_Tick, which reloads the list and
                            ' clicks the matching row again.
                            TimerRepeat.Start()
                        Else
                            NoClose = False
                            FrmVaporeFoto.Close()
                        End If
                        Exit Sub
                    End If
                End If
                ' p only moves by the width of each decoded parameter, so a wrong width shifts
                ' every later parameter of the block.
                p = 0
                Dim z As Byte
                For v As Integer = 1 To MaxP
                    Dim DimPar As Byte = 0
                    Try
                        If Cfg.MatPar(y, v).NUDT IsNot Nothing Then
                            ' Parameter 13 of block 1 also gets its first raw byte set into the
                            ' photo form's control before the normal decoding.
                            If y = 1 AndAlso v = 13 Then FrmVaporeFoto.Cfg.MatPar(y, v).NUDT.SetValue(CInt(x.Item(p)))
                            Dim nud As NumericUpDownT = Cfg.MatPar(y, v).NUDT
                            ' z is the width in bytes, assembled little-endian: bytes 34 12 with z
                            ' = 2 give 0x1234 = 4660.
                            z = nud.myDimValue
                            Dim risul As Decimal = 0
                            For j As Integer = 0 To z - 1
                                risul += x.Item(p + j) * (256 ^ j)
                            Next
                            ' Two's complement for signed controls: with z = 1, a raw 200 exceeds
                            ' 127 and becomes 200 - 256 = -56.
                            If nud.Minimum < 0 Then 'segno
                                If risul > 256 ^ z / 2 - 1 Then
                                    risul -= 256 ^ z
                                End If
                            End If
                            ' The offset is removed before scaling: raw 4660 with offset 0 and one
                            ' decimal place gives 466.0.
                            risul = risul - nud.myOffset
                            risul /= 10 ^ nud.DecimalPlaces
                            If y = 2 AndAlso v = 3 Then 'Modello centrale
                                ' Model codes 4 and 5 are stored as 3; DGVFdb_CellClick maps saved
                                ' values the same way.
                                If risul = 4 OrElse risul = 5 Then
                                    risul = 3 'Ora sono veramente la stessa centrale
                                End If
                            End If
                            FrmVaporeFoto.Cfg.MatPar(y, v).Value = risul
                            ' Without labels the bytes are consumed here. With labels, control
                            ' falls through: the same bytes are read again below as a bitmask, and
                            ' that raw value replaces the scaled one.
                            If Cfg.MatPar(y, v).ListLblT Is Nothing Then p += z : Continue For
                        ElseIf y = 1 AndAlso v = 9 Then
                            ' Parameters at these positions that have no numeric control go to
                            ' GetExtraPar with the fixed byte count given here; this loop does not
                            ' advance p for them.
                            GetExtraPar(x, y, v, 20, p, True)
                            Continue For
                        ElseIf y = 1 AndAlso v = 10 Then
                            GetExtraPar(x, y, v, 6, p, True)
                            Continue For
                        ElseIf y = 1 AndAlso v = 14 Then    '&H301
                            GetExtraPar(x, y, v, 15, p, True)
                            Continue For
                        ElseIf y = 1 AndAlso (v >= 15 AndAlso v <= 26) Then 'STAGIONALE
                            GetExtraPar(x, y, v, 1, p, True)
                            Continue For
                        ElseIf y = 2 AndAlso v = 29 Then '&H3AE 
                            GetExtraPar(x, y, v, 84, p, True)
                            Continue For
                        End If
                        ' A parameter with neither a control nor labels uses no bytes and leaves p
                        ' unchanged.
                        If Cfg.MatPar(y, v).ListLblT Is Nothing Then Continue For 'BitMask
                        Dim lbl As List(Of LabelT) = FrmVaporeFoto.Cfg.MatPar(y, v).ListLblT
                        ' The bitmask width comes from the first label. Every enabled label gets
                        ' the same value minus that first label's offset.
                        Dim [byTe] As Byte = lbl.Item(0).myDimValue
                        ' Recorded so the Catch block can skip these bytes; it stays 0 for a
                        ' numeric parameter, so a failure there moves p by nothing.
                        DimPar = [byTe]
                        Dim risulBit As Long = 0
                        For j As Integer = 0 To [byTe] - 1
                            risulBit += x.Item(p + j) * (256 ^ j)
                        Next
                        For j As Integer = 1 To lbl.Count 'del 1 bitmask in avanti
                            If lbl.Item(j - 1).Enabled Then
                                lbl.Item(j - 1).myValue = (risulBit - lbl.Item(0).myOffset)
                                ' The tooltip text before its first dot is read as a number, and
                                ' 12 marks an ON/OFF label. A tooltip without a leading number
                                ' makes CDbl throw, and the Catch below skips the parameter.
                                If CDbl(Split(FrmVaporeFoto.ToolTipPar.GetToolTip(lbl(j - 1)), ".")(0)) = 12 Then 'ON/OFF
                                    If lbl.Item(j - 1).Text = "ON" Then
                                        lbl.Item(j - 1).Font = New Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                                        lbl.Item(j - 1).ForeColor = System.Drawing.Color.Red
                                    Else
                                        lbl.Item(j - 1).Font = New Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                                        lbl.Item(j - 1).ForeColor = System.Drawing.Color.Green
                                    End If
                                End If
                            Else
                                ' Disabled labels are blanked rather than left showing older text.
                                lbl.Item(j - 1).Text = ""
                            End If
                        Next
                        ' The raw value is stored without the label offset; the view path
                        ' recomputes the labels from this stored value.
                        FrmVaporeFoto.Cfg.MatPar(y, v).Value = risulBit
                        p += [byTe]
                    Catch ex As Exception
                        ' Err.Number 5 ends this block; any other error skips the current
                        ' parameter, past its bytes.
                        If Err.Number = 5 Then Exit For
                        p += DimPar
                    End Try
                Next
            Next
            ViewAllConf()

            ' One string per block, indexed from 1 to MaxB; index 0 stays empty, and Column_Save
            ' reads indexes 1 to 60.
            Dim str(60) As String
            For W = 1 To MaxB
                Dim Msg As String = ""
                For k = 1 To MaxP
                    Msg &= FrmVaporeFoto.Cfg.MatPar(W, k).Value & ";"
                Next
                ' Trailing separators from empty final values are trimmed, so "5;;7;;" becomes
                ' "5;;7". Inner empty fields remain, so positions still match parameter numbers.
                For k = Msg.Length To 1 Step -1
                    If Msg(k - 1) = ";" Then
                        Msg = Msg.Remove(k - 1, 1)
                    Else
                        Exit For
                    End If
                Next
                str(W) = Msg
            Next
            ' The Tag is what Column_Save checks and writes; Indigo marks the row as downloaded.
            DGVF.Item("Column_Download", e.RowIndex).Tag = str
            DGVF.Item("Column_DataOra_board", e.RowIndex).Style.ForeColor = System.Drawing.Color.Indigo
            DGVF.Item("Column_AllarmeS", e.RowIndex).Style.ForeColor = System.Drawing.Color.Indigo
            FrmVaporeFoto.Opacity = 100
            FrmVaporeFoto.BringToFront()
            CursorOFF()
            NoClose = False
        ElseIf DGVF.Columns(e.ColumnIndex).Name = "Column_Save" AndAlso e.RowIndex >= 0 Then
            ' Saving needs an earlier download of this row, since the block strings exist only in
            ' the Tag.
            If DGVF.Item("Column_Download", e.RowIndex).Tag Is Nothing Then MsgBox(QWE(809), MsgBoxStyle.Information) : Exit Sub
            ' A row counts as already saved when its date/time and both alarm fields all match a
            ' row of DGVFdb.
            For j As Integer = 1 To DGVFdb.RowCount
                If DGVF.Item("Column_DataOra_board", e.RowIndex).Value = DGVFdb.Item("Column_DataOra_db", j - 1).Value AndAlso _
                    DGVF.Item("Column_AllarmeL", e.RowIndex).Value = DGVFdb.Item("Column_AllarmeL_db", j - 1).Value AndAlso _
                    DGVF.Item("Column_AllarmeM", e.RowIndex).Value = DGVFdb.Item("Column_AllarmeM_db", j - 1).Value Then
                    MsgBox(QWE(810), MsgBoxStyle.Information)
                    Exit Sub
                End If
            Next
            Try
                Dim W() As String = DGVF.Item("Column_Download", e.RowIndex).Tag
                ' The first installation row supplies the master ID, and blocks 1 to 60 of the Tag
                ' go to separate columns in order.
                Form1.TabVaporeFotoTableAdapter.Insert(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, IndV_L1, IndV_L2, DGVF.Item("Column_DataOra_board", e.RowIndex).Value, Cfg.Matricola, DGVF.Item("Column_AllarmeL", e.RowIndex).Value, DGVF.Item("Column_AllarmeM", e.RowIndex).Value, W(1), W(2), W(3), W(4), W(5), W(6), W(7), W(8), W(9), W(10), W(11), W(12), W(13), W(14), W(15), W(16), W(17), W(18), W(19), W(20), W(21), W(22), W(23), W(24), W(25), W(26), W(27), W(28), W(29), W(30), W(31), W(32), W(33), W(34), W(35), W(36), W(37), W(38), W(39), W(40), W(41), W(42), W(43), W(44), W(45), W(46), W(47), W(48), W(49), W(50), W(51), W(52), W(53), W(54), W(55), W(56), W(57), W(58), W(59), W(60))
                ' After reloading, the summary alarm column of each row is rebuilt from its two
                ' alarm fields, and each ". " becomes a line break in the tooltip.
                Form1.TabVaporeFotoTableAdapter.FillOrd(Me.DatabaseDataSet.TabVaporeFoto, IndV_L1, IndV_L2)
                For k As Integer = 1 To DGVFdb.RowCount
                    DGVFdb.Item("Column_AllarmeS_db", k - 1).Value = GetAllAlmS(DGVFdb.Item("Column_AllarmeL_db", k - 1).Value, DGVFdb.Item("Column_AllarmeM_db", k - 1).Value)
                    DGVFdb.Item("Column_AllarmeS_db", k - 1).ToolTipText = DGVFdb.Item("Column_AllarmeS_db", k - 1).Value.ToString.Replace(". ", vbNewLine)
                Next
                If DGVFdb.RowCount > 0 Then DGVFdb.FirstDisplayedScrollingRowIndex = 0 : DGVFdb.Focus() : DGVFdb.ClearSelection()
            Catch ex As Exception
                ' Errors whose source starts with "SQL Server" go to ErrorDB; any other error
                ' shows its description.
                If Err.Source.StartsWith("SQL Server") Then ErrorDB() Else MsgBox(Err.Description, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub TimerRepeat_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerRepeat.Tick
        ' Stopped first, so each start of the timer gives a single retry.
        TimerRepeat.Stop()
        ' The row is searched again by the date/time kept in AccessibleName only when
        ' ButtonLIF_Click returns True.
        If ButtonLIF_Click(ButtonLIF, Nothing) Then
            For W = 0 To DGVF.RowCount - 1
                If FrmVaporeFoto.AccessibleName = DGVF.Item("Column_DataOra_board", W).Value Then
                    ' Column index 4 must be the column named Column_Download, since
                    ' DGVF_CellClick dispatches by name. The replayed click is also ignored while
                    ' NoClose is True.
                    Dim a As New DataGridViewCellEventArgs(4, W)
                    DGVF_CellClick(DGVF, a)
                    Exit For
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Block 1 values are hexadecimal text. Parameters 15 to 17 give the two bytes passed to
    ''' FW_to_string and the " T" suffix: "1A", "03", "02" give FW_to_string(26, 3) &amp; " T2".
    ''' </summary>
    Private Sub ViewAllConf()
        Dim FW, Pcb, T As Byte
        FW = Val("&H" & FrmVaporeFoto.Cfg.MatPar(1, 15).Value)
        Pcb = Val("&H" & FrmVaporeFoto.Cfg.MatPar(1, 16).Value)
        T = Val("&H" & FrmVaporeFoto.Cfg.MatPar(1, 17).Value)
        Dim Stringa_pLocale As String = FW_to_string(FW, Pcb)
        If T > 0 Then Stringa_pLocale &= " T" & T
        FrmVaporeFoto.Cfg.RevFW = Stringa_pLocale

        Stringa_pLocale = ""
        ' Parameter 14 is read two hex digits per character, so "4142" becomes "AB".
        For Z = 0 To FrmVaporeFoto.Cfg.MatPar(1, 14).Value.Length - 1 Step 2
            Stringa_pLocale &= Chr(Val("&H" & FrmVaporeFoto.Cfg.MatPar(1, 14).Value.Substring(Z, 2)))
        Next
        FrmVaporeFoto.Cfg.Locazione = Stringa_pLocale
        ' RevFW and Locazione are set before SendCfgTo passes the configuration on.
        FrmVaporeFoto.SendCfgTo("FORM")
        Dim Fw_L1, Pcb_L1, T_L1 As Byte
        Fw_L1 = Val("&H" & FrmVaporeFoto.Cfg.MatPar(1, 18).Value)
        Pcb_L1 = Val("&H" & FrmVaporeFoto.Cfg.MatPar(1, 19).Value)
        T_L1 = Val("&H" & FrmVaporeFoto.Cfg.MatPar(1, 20).Value)
        ' Each further triple (18–20, 21–23, 24–26) updates its label only when its first or
        ' second byte is non-zero; otherwise the label keeps its current text.
        If Fw_L1 > 0 OrElse Pcb_L1 > 0 Then
            Stringa_pLocale = FW_to_string(Fw_L1, Pcb_L1)
            If T_L1 > 0 Then Stringa_pLocale &= " T" & T_L1
            FrmVaporeFoto.L_FWE1.Text = Stringa_pLocale
        End If

        Dim Fw_L2, Pcb_L2, T_L2 As Byte
        Fw_L2 = Val("&H" & FrmVaporeFoto.Cfg.MatPar(1, 21).Value)
        Pcb_L2 = Val("&H" & FrmVaporeFoto.Cfg.MatPar(1, 22).Value)
        T_L2 = Val("&H" & FrmVaporeFoto.Cfg.MatPar(1, 23).Value)
        If Fw_L2 > 0 OrElse Pcb_L2 > 0 Then
            Stringa_pLocale = FW_to_string(Fw_L2, Pcb_L2)
            If T_L2 > 0 Then Stringa_pLocale &= " T" & T_L2
            FrmVaporeFoto.L_FWE2.Text = Stringa_pLocale
        End If

        Dim Fw_L3, Pcb_L3, T_L3 As Byte
        Fw_L3 = Val("&H" & FrmVaporeFoto.Cfg.MatPar(1, 24).Value)
        Pcb_L3 = Val("&H" & FrmVaporeFoto.Cfg.MatPar(1, 25).Value)
        T_L3 = Val("&H" & FrmVaporeFoto.Cfg.MatPar(1, 26).Value)
        If Fw_L3 > 0 OrElse Pcb_L3 > 0 Then
            Stringa_pLocale = FW_to_string(Fw_L3, Pcb_L3)
            If T_L3 > 0 Then Stringa_pLocale &= " T" & T_L3
            FrmVaporeFoto.L_FWE3.Text = Stringa_pLocale
        End If
    End Sub

    Private Sub DGVFdb_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVFdb.CellClick
        ' View refills the photo form from a saved row instead of from the board.
        If DGVFdb.Columns(e.ColumnIndex).Name = "Column_View" AndAlso e.RowIndex >= 0 Then
            CursorON()
            TabControl1.Enabled = False
            LabelUser.Enabled = False
            FrmVaporeFoto.Opacity = 0
            FrmVaporeFoto.AccessibleName = DGVFdb.Item("Column_DataOra_db", e.RowIndex).Value
            FrmVaporeFoto.Show()
            Dim x As New DatabaseDataSet.TabVaporeFotoDataTable
            ' Only the first returned row is used, so GetFoto must find a row for this date/time.
            Form1.TabVaporeFotoTableAdapter.GetFoto(x, IndV_L1, IndV_L2, DGVFdb.Item("Column_DataOra_db", e.RowIndex).Value)
            For y As Integer = 1 To MaxB
                ' Block y is read from column P01, P02 and so on; an empty block leaves those
                ' parameters at their current values.
                Dim str As String = x(0)("P" & Format(y, "00"))
                If str = "" Then Continue For
                Dim z() As String = Split(str, ";")
                ' Fields map by position to parameter numbers; empty fields left by ";;" are
                ' skipped, so those parameters keep their earlier values.
                For W As Integer = 1 To z.Length
                    If y = 2 AndAlso W = 3 Then 'Modello centrale
                        If z(W - 1) <> "" Then
                            If z(W - 1) = 4 OrElse z(W - 1) = 5 Then
                                z(W - 1) = 3 'Ora sono veramente la stessa centrale
                            End If
                        End If
                    End If
                    If z(W - 1) <> "" Then FrmVaporeFoto.Cfg.MatPar(y, W).Value = z(W - 1)
                Next
            Next
            ViewAllConf()
            ' Labels are rebuilt from the stored raw values in the same way as in the download
            ' path.
            For Y As Integer = 1 To MaxB
                For W As Integer = 1 To MaxP
                    If Cfg.MatPar(Y, W).ListLblT Is Nothing Then Continue For 'BitMask
                    Dim lbl As List(Of LabelT) = FrmVaporeFoto.Cfg.MatPar(Y, W).ListLblT
                    Dim risul As Long = FrmVaporeFoto.Cfg.MatPar(Y, W).Value
                    For j As Integer = 1 To lbl.Count 'del 1 bitmask in avanti
                        If lbl.Item(j - 1).Enabled Then
                            lbl.Item(j - 1).myValue = (risul - lbl.Item(0).myOffset)
                            If CDbl(Split(FrmVaporeFoto.ToolTipPar.GetToolTip(lbl(j - 1)), ".")(0)) = 12 Then 'ON/OFF
                                If lbl.Item(j - 1).Text = "ON" Then
                                    lbl.Item(j - 1).Font = New Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                                    lbl.Item(j - 1).ForeColor = System.Drawing.Color.Red
                                Else
                                    lbl.Item(j - 1).Font = New Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                                    lbl.Item(j - 1).ForeColor = System.Drawing.Color.Green
                                End If
                            End If
                        Else
                            lbl.Item(j - 1).Text = ""
                        End If
                    Next
                Next
            Next
            ' Each view creates a new 10 ms timer that polls until the photo form's handle exists,
            ' then reveals the form.
            Dim tmr As New Timer
            AddHandler tmr.Tick, AddressOf TimerT_Tick
            tmr.Interval = 10
            tmr.Start()
        ElseIf DGVFdb.Columns(e.ColumnIndex).Name = "Column_Delete" AndAlso e.RowIndex >= 0 Then
            ' Deletes by grid row index, so DGVFdb rows must follow the order of the TabVaporeFoto
            ' table; Update then sends the deletion to the database.
            Me.DatabaseDataSet.TabVaporeFoto.Item(e.RowIndex).Delete()
            Form1.TabVaporeFotoTableAdapter.Update(Me.DatabaseDataSet.TabVaporeFoto)
            DGVFdb.ClearSelection()
        End If
    End Sub

    Private Sub TimerT_Tick(ByVal sender As Object, ByVal e As System.EventArgs)
        If FrmVaporeFoto.IsHandleCreated Then
            ' sender is the timer created by the view click; it keeps ticking until the handle
            ' exists.
            sender.stop()
            FrmVaporeFoto.Opacity = 100
            CursorOFF(, False)
        End If
    End Sub


    Public Overridable Sub FrmVaporeL1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is cancelled while Tx_Fw_InProgress or NoClose is set, so a running request
        ' keeps the form open.
        If Tx_Fw_InProgress OrElse NoClose Then
            e.Cancel = True
            Exit Sub
        End If

    End Sub

End Class
