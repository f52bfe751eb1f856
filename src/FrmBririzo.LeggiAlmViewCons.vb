' Reads alarm records and consumption readings from a connected device and shows them in grids.
' Alarm reading sends a command, decodes each received packet into a date, two level bytes and a
' 32-bit code, and inserts only packets newer than the last stored alarm before refreshing the
' tables. Consumption browsing builds a sorted list of dates from the master and slave tables;
' selecting one date loads that date's master and slave rows and turns their raw codes into
' display text. The shared Noselect flag keeps SelectionChanged quiet while the date list is
' rebuilt, and ConsReading switches which slave query and value columns are used during an instant
' reading.
Imports lorvaDex.InsertDB
Imports System.Runtime.InteropServices

Partial Public Class FrmBririzo
    Inherits System.Windows.Forms.Form

    Private Sub LeggiAlmS_Click(sender As Object, e As EventArgs) Handles LeggiAlmS.Click
        ' NoClose stays set for the whole read and is cleared on both the failure return and the
        ' normal end, with both read buttons disabled meanwhile so a second read cannot start.
        VarGlobal.NoClose = True
        LeggiAlmS.Enabled = False
        LeggiAlmIC.Enabled = False
        CursorON(True, QWE(104))
        ' On a failed send every UI change made above is undone before returning, and no packet is
        ' parsed.
        If Not SendCommand(0, &HD, True) Then
            CursorOFF(True)
            ShowMsgBoxError(QWE(105))
            LeggiAlmS.Enabled = True
            LeggiAlmIC.Enabled = True
            VarGlobal.NoClose = False
            Return
        End If

        Dim NewAlmFound As Boolean = False
        Dim LastAlmDate As Date
        ' An empty alarm grid means every valid packet counts as new; otherwise the last row of
        ' TabAllarmi becomes the reference for NewAlm. NewAlm is only reached when NewAlmFound is
        ' False, which happens only on this Else branch, where DS_LastAlmRow has been assigned.
        If DGV_Alm_S.Rows.Count = 0 Then
            NewAlmFound = True
        Else
            DS_LastAlmRow = DatabaseDataSet.TabAllarmi(DatabaseDataSet.TabAllarmi.Count - 1)
        End If

        For i As Integer = 1 To DatiRX.Count
            Dim DatiPack() As Byte = CType(DatiRX(i - 1), Byte())
            ' Short packets are padded with zero bytes to 18 elements (indices 0 to 17), so the
            ' fixed offsets below never fall outside the array.
            If DatiPack.Length < 18 Then ReDim Preserve DatiPack(17)
            ' Any exception while decoding or inserting, such as New Date raising on a month byte
            ' of 13, is swallowed and only that packet is skipped.
            Try
                Dim AlmDate As Date
                ' A 255 in any of bytes 7 to 11 (year, month, day, hour, minute) makes the packet
                ' count as undated, and it is skipped.
                If Not DatiPack(7) = 255 Then
                    If Not DatiPack(8) = 255 Then
                        If Not DatiPack(9) = 255 Then
                            If Not DatiPack(10) = 255 Then
                                If Not DatiPack(11) = 255 Then

                                    AlmDate = New Date(GetYear(DatiPack(7), True), DatiPack(8), DatiPack(9), DatiPack(10), DatiPack(11), 0)
                                    Dim LivAlm1 As Byte = DatiPack(12)
                                    Dim LivAlm2 As Byte = DatiPack(13)
                                    ' Little-endian over bytes 14 to 17: bytes 01 02 00 00 give 1
                                    ' + 2*256 = 513. The L suffix makes the top byte's product
                                    ' Long, so a top byte of 255 does not overflow Integer.
                                    Dim AlmCode As Int64 = DatiPack(14) + DatiPack(15) * &H100 + DatiPack(16) * &H10000 + DatiPack(17) * &H1000000L
                                    ' Once one packet ranks above the stored reference, the
                                    ' comparison is no longer made and every later valid packet is
                                    ' inserted too, so packets are treated as arriving in time
                                    ' order.
                                    If (NewAlmFound = False AndAlso NewAlm(AlmDate, LivAlm1, 0)) Then
                                        NewAlmFound = True
                                        LastAlmDate = AlmDate
                                    End If
                                    ' With no stored alarms, the first valid packet is the first new alarm.
                                    If NewAlmFound AndAlso LastAlmDate = Nothing Then LastAlmDate = AlmDate
                                    ' Insert order: master ID from the first installation row,
                                    ' first level, a fixed 0, date, second level, code.
                                    If NewAlmFound Then Form1.TabAllarmiTableAdapter.Insert(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, LivAlm1, 0, AlmDate, LivAlm2, AlmCode)
                                End If
                            End If
                        End If
                    End If
                End If
            Catch
            End Try
            Form1.StatusStrip1.Refresh()
        Next
        ' When the grid was empty, NewAlmFound is already True even if no packet was valid, and
        ' LastAlmDate then keeps the default Date value passed to UpdateXML.
        If NewAlmFound Then
            ' Both the form's own dataset and Form1's are refilled, so either view shows the
            ' inserted rows.
            Form1.TabAllarmiTableAdapter.FillOrd(DatabaseDataSet.TabAllarmi)
            Form1.TabAllarmiTableAdapter.FillOrd(Form1.DatabaseDataSet.TabAllarmi)

            RefreshMessage()
            Try
                ' Scrolls to the newest alarm; a failure to scroll is ignored by the empty Catch.
                If DGV_Alm_S.RowCount > 1 Then DGV_Alm_S.FirstDisplayedScrollingRowIndex = DGV_Alm_S.Rows.Count - 1
            Catch
            End Try
            ' LastAlmDate is the date of the first new alarm.
            UpdateXML(4, 5, , LastAlmDate)
        End If

        LabelSA.BackColor = Color.Lime
        FlashBorder(DGV_Alm_S, "Lime", 12, 0.5)
        LabelSA.BackColor = Color.Lavender
        CursorOFF(True)
        Chiamata(120)
        LeggiAlmS.Enabled = True
        LeggiAlmIC.Enabled = True
        VarGlobal.NoClose = False
    End Sub

    ''' <summary>
    ''' Ranks the packet against DS_LastAlmRow by date, then IndSlave1, then IndSlave2, returning
    ''' True only when strictly greater at the first differing key; reaching End Function gives
    ''' False. Example: stored 10:05 slave 3, packet 10:05 slave 4 gives True; packet 10:04 slave 9
    ''' gives False. Comparisons on the Object parameters are late-bound; with the caller's Liv2 of
    ''' 0, equal date and slave give False whenever the stored IndSlave2 is 0 or more.
    ''' </summary>
    Private Function NewAlm(ByVal DataOra As Object, ByVal Liv1 As Object, ByVal Liv2 As Object) As Boolean
        Dim dtDB As Object = DS_LastAlmRow.DataOra
        Dim Liv1DB As Object = DS_LastAlmRow.IndSlave1
        Dim Liv2DB As Object = DS_LastAlmRow.IndSlave2
        If DataOra > dtDB Then Return True
        If DataOra = dtDB Then
            If Liv1 > Liv1DB Then Return True
            If Liv1 = Liv1DB Then
                If Liv2 > Liv2DB Then Return True
            End If
        End If
    End Function

    ''' <summary>
    ''' Maps board type codes 0 to 7 to a display name; codes 0 to 4 come from the QWE text table
    ''' and 5 to 7 are fixed. Any other code falls through the Select and returns Nothing.
    ''' </summary>
    Private Function GetBoardTypeString(ByVal TipoScheda As Byte) As String
        Select Case TipoScheda
            Case 0
                Return QWE(106)
            Case 1
                Return QWE(107)
            Case 2
                Return QWE(108)
            Case 3
                Return QWE(109)
            Case 4
                Return QWE(110)
            Case 5
                Return "MBUS"
            Case 6
                Return "ModBus Int"
            Case 7
                Return "ModBus Real"
        End Select
    End Function

    Private Sub TP5_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TP5.Enter
        ' Only while Noselect is set is the newest date selected, and then later through Timer2
        ' rather than inside the Enter event.
        If Noselect Then Timer2.Enabled = True
    End Sub

    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' One-shot: the timer stops itself and clears Noselect before selecting, so the selection
        ' below reaches DGV_CDate_SelectionChanged instead of being ignored.
        Timer2.Enabled = False
        Noselect = False
        Try
            If DGV_CDate.RowCount > 0 Then
                ' A row may already be selected. Clearing it first makes the next line a real
                ' change that raises SelectionChanged with the one row selected.
                DGV_CDate.ClearSelection()
                DGV_CDate.Rows(DGV_CDate.Rows.Count - 1).Selected = True
                ' Scrolls so the newest date is the first visible row; errors such as an
                ' unscrollable grid are swallowed.
                DGV_CDate.FirstDisplayedScrollingRowIndex = DGV_CDate.SelectedRows(0).Index
            End If
        Catch
        End Try
    End Sub

    Private Sub DGV_CDate_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGV_CDate.SelectionChanged
        ' Any runtime error below jumps to L6, which resets the cursor, reports the database error
        ' and closes the form.
        On Error GoTo L6
        If Noselect Then Return
        ' The edit buttons stay off unless exactly one date row is selected, which also covers the
        ' moment after ClearSelection.
        If Not DGV_CDate.SelectedRows.Count = 1 Then
            ButtonMCM.Enabled = False
            ButtonMCS.Enabled = False
            Return
        End If
        DGV_CM.Focus()
        Cursor = Cursors.WaitCursor
        ' The date is read back in the shape the list is filled with.
        Dim DataSel As Date = Date.ParseExact(DGV_CDate.SelectedRows(0).Cells(0).Value, "dd/MM/yyyy HH:mm:ss", Nothing)
        LabelShowData1.Text = "(" & Format(DataSel, "dd/MM/yyyy HH:mm") & ")"
        ' The master row for the exact selected date is loaded before the slave rows, and each
        ' grid is redrawn right after its table is filled.
        Form1.TabConsumiMasterTableAdapter.GetRow(DatabaseDataSet.TabConsumiMaster, DataSel)
        ViewConsMaster()
        ' Below level 3 the full slave rows for the date are loaded; at level 3 and above the Rid
        ' queries are used, Rid2 during an instant reading and Rid otherwise.
        If Livello < 3 Then
            Form1.TabConsumiSlaveTableAdapter.FillOrdDate(DatabaseDataSet.TabConsumiSlave, DataSel)
        ElseIf ConsReading Then
            Form1.TabConsumiSlaveTableAdapter.FillOrdDateRid2(DatabaseDataSet.TabConsumiSlave, DataSel)
        Else
            Form1.TabConsumiSlaveTableAdapter.FillOrdDateRid(DatabaseDataSet.TabConsumiSlave, DataSel)
        End If
        ViewConsSlave()
        ' The If result 1 or 0 is converted to Boolean. Both buttons are on at level 3 or higher
        ' outside an instant reading; otherwise only when the last, newest date is selected, and
        ' ButtonMCS also needs slave rows. Example: Livello 2 with the second-to-last date
        ' selected disables both.
        ButtonMCM.Enabled = If((Livello >= 3 AndAlso Not ConsReading) OrElse _
        (DGV_CDate.RowCount > 0 AndAlso DGV_CDate.SelectedRows.Count = 1 AndAlso DGV_CDate.SelectedRows(0).Index = DGV_CDate.RowCount - 1), 1, 0)
        ButtonMCS.Enabled = If((Livello >= 3 AndAlso Not ConsReading) OrElse _
        (DGV_CDate.RowCount > 0 AndAlso DGV_CDate.SelectedRows.Count = 1 AndAlso DGV_CDate.SelectedRows(0).Index = DGV_CDate.RowCount - 1 AndAlso DGV_CS.RowCount > 0), 1, 0)
        DGV_CDate.Focus()
        Cursor = Cursors.Default
        Return
L6:
        Cursor = Cursors.Default
        ErrorDB()
        Close()
    End Sub

    Private Sub ViewConsMaster()
        ' Columns 1 to 3 of the four input rows are blanked first, so an empty master table leaves
        ' the grid empty instead of showing the previous date.
        For j As Integer = 0 To 3
            For i As Integer = 1 To 3
                DGV_CM.Item(i, j).Value = ""
            Next
        Next
        If DatabaseDataSet.TabConsumiMaster.Rows.Count > 0 Then
            DGV_CM.Item(1, 0).Value = DatabaseDataSet.TabConsumiMaster(0).NomeIn1
            ' Values in column 2 appear only below level 3 or during an instant reading; otherwise
            ' only the input names are shown.
            If Livello < 3 OrElse ConsReading Then
                Try
                    ' A failed read, such as a null field in the typed row, is replaced by 0 in
                    ' both the row and the cell.
                    DGV_CM.Item(2, 0).Value = DatabaseDataSet.TabConsumiMaster(0).In1
                Catch
                    DatabaseDataSet.TabConsumiMaster(0).In1 = 0
                    DGV_CM.Item(2, 0).Value = 0
                End Try
            End If
            DGV_CM.Item(1, 1).Value = DatabaseDataSet.TabConsumiMaster(0).NomeIn2
            If Livello < 3 OrElse ConsReading Then
                Try
                    DGV_CM.Item(2, 1).Value = DatabaseDataSet.TabConsumiMaster(0).In2
                Catch
                    DatabaseDataSet.TabConsumiMaster(0).In2 = 0
                    DGV_CM.Item(2, 1).Value = 0
                End Try
            End If
            DGV_CM.Item(1, 2).Value = DatabaseDataSet.TabConsumiMaster(0).NomeIn3
            If Livello < 3 OrElse ConsReading Then
                Try
                    DGV_CM.Item(2, 2).Value = DatabaseDataSet.TabConsumiMaster(0).In3
                Catch
                    DatabaseDataSet.TabConsumiMaster(0).In3 = 0
                    DGV_CM.Item(2, 2).Value = 0
                End Try
            End If
            DGV_CM.Item(1, 3).Value = DatabaseDataSet.TabConsumiMaster(0).NomeIn4
            If Livello < 3 OrElse ConsReading Then
                Try
                    DGV_CM.Item(2, 3).Value = DatabaseDataSet.TabConsumiMaster(0).In4
                Catch
                    DatabaseDataSet.TabConsumiMaster(0).In4 = 0
                    DGV_CM.Item(2, 3).Value = 0
                End Try
            End If
            Try
                ' The single outside temperature is repeated on all four rows; if it cannot be
                ' read, column 3 stays blank.
                Dim TE As Single = DatabaseDataSet.TabConsumiMaster(0).TempEst
                DGV_CM.Item(3, 0).Value = TE
                DGV_CM.Item(3, 1).Value = TE
                DGV_CM.Item(3, 2).Value = TE
                DGV_CM.Item(3, 3).Value = TE
            Catch
            End Try
        End If
    End Sub

    Sub ViewConsSlave()
        ' The five text columns are detached while their backing _S fields are written below and
        ' reattached at the end, so the grid rebinds to the filled values.
        Ciclo_S_Column.DataPropertyName = ""
        Ciclo_S_Z2_Column.DataPropertyName = ""
        TA_S_Column.DataPropertyName = ""
        TA_S_Z2_Column.DataPropertyName = ""
        Stagione_S_Column.DataPropertyName = ""
        ' Grid row i-1 and TabConsumiSlave row i-1 are paired by index, so the grid rows are taken
        ' to follow the table's row order.
        For i As Integer = 1 To DGV_CS.RowCount
            Dim IndSla As Byte = CType(DGV_CS.Rows(i - 1).Cells("IndSlaveColumn").Value, Byte)
            Dim BoardType As Byte = 0
            Try
                ' The board type comes from the TabSlaveBririzo row whose IndSlave1 matches this
                ' slave; if none matches, the index error is swallowed and BoardType stays 0.
                Dim SqlPadre As String = "IndSlave1 = " & IndSla.ToString
                Dim DbDatiPadre() As DatabaseDataSet.TabSlaveBririzoRow = Form1.DatabaseDataSet.TabSlaveBririzo.Select(SqlPadre)
                BoardType = DbDatiPadre(0).Tipo
            Catch
            End Try
            ' Bit 31 is masked off, so only bits 0 to 30 decide whether the alarm icon and tooltip
            ' are shown; a value with only bit 31 set shows no icon.
            Dim Allarmi_H As Long = CLng(DGV_CS.Rows(i - 1).Cells("Allarmi_H_Column").Value And &H7FFFFFFF)
            If Allarmi_H > 0 Then
                DGV_CS.Rows(i - 1).Cells("Allarmi_S_Column").Value = My.Resources.AlarmFound
                DGV_CS.Rows(i - 1).Cells("Allarmi_S_Column").ToolTipText = GetAlmString(Allarmi_H, BoardType)
            End If
            ' Rows of board type 5 get no season, cycle or TA text.
            If Not BoardType = 5 Then
                Dim Stagione_H As Byte = CType(DGV_CS.Rows(i - 1).Cells("Stagione_H_Column").Value, Byte)
                Dim Stagione_S As String = "---"
                ' Season codes 0, 1 and 2 map to text; any other code writes the default ---.
                Select Case Stagione_H
                    Case 0
                        Stagione_S = QWE(22)
                    Case 1
                        Stagione_S = QWE(24)
                    Case 2
                        Stagione_S = QWE(23)
                End Select
                DatabaseDataSet.TabConsumiSlave.Rows(i - 1).Item("Stagione_S") = Stagione_S
                ' Cycle text is written when Flags1 is DBNull or has bit &H10 set; an unknown
                ' cycle code leaves Ciclo1_S unchanged.
                If CBool(DGV_CS.Rows(i - 1).Cells("Flags1").Value.GetType().Name = "DBNull" OrElse (DGV_CS.Rows(i - 1).Cells("Flags1").Value And &H10)) Then
                    Dim Ciclo_H As Byte = CType(DGV_CS.Rows(i - 1).Cells("Ciclo_H_Column").Value, Byte)
                    Dim Ciclo_S As String = ""
                    Select Case Ciclo_H
                        Case 0
                            Ciclo_S = "OFF"
                        Case 1
                            Ciclo_S = QWE(201)
                        Case 2
                            Ciclo_S = QWE(268)
                        Case 3
                            Ciclo_S = QWE(269)
                    End Select
                    If Not Ciclo_S = "" Then DatabaseDataSet.TabConsumiSlave.Rows(i - 1).Item("Ciclo1_S") = Ciclo_S
                End If
                Dim TA_H As Byte = CType(DGV_CS.Rows(i - 1).Cells("TA_H_Column").Value, Byte)
                ' Any nonzero TA code gets the same text as 1.
                If TA_H = 0 Then
                    DatabaseDataSet.TabConsumiSlave.Rows(i - 1).Item("TA1_S") = QWE(209)
                Else
                    DatabaseDataSet.TabConsumiSlave.Rows(i - 1).Item("TA1_S") = QWE(203)
                End If
                Dim Flags2_H As Byte = CType(DGV_CS.Rows(i - 1).Cells("Flags2_H_Column").Value, Byte)
                ' Zone 2 cycle text needs Flags2 bits &H01, &H02 and &H08 all set, as in &H0B;
                ' &H03 lacks &H08 and skips it.
                If (Flags2_H And &H1) AndAlso (Flags2_H And &H2) AndAlso (Flags2_H And &H8) Then
                    Dim Ciclo_Z2_H As Byte = CType(DGV_CS.Rows(i - 1).Cells("Ciclo_Z2_H_Column").Value, Byte)
                    Dim Ciclo_Z2_S As String = ""
                    Select Case Ciclo_Z2_H
                        Case 0
                            Ciclo_Z2_S = "OFF"
                        Case 1
                            Ciclo_Z2_S = QWE(201)
                        Case 2
                            Ciclo_Z2_S = QWE(268)
                        Case 3
                            Ciclo_Z2_S = QWE(269)
                    End Select
                    If Not Ciclo_Z2_S = "" Then DatabaseDataSet.TabConsumiSlave.Rows(i - 1).Item("Ciclo2_S") = Ciclo_Z2_S
                End If
                If Flags2_H And &H1 Then
                    ' Zone 2 TA text needs bit &H01 and either not both &H02 and &H08, or board
                    ' type 2. Example: &H03 shows TA2; &H0B shows it only on board type 2.
                    If Not ((Flags2_H And &H2) AndAlso (Flags2_H And &H8)) OrElse BoardType = 2 Then
                        Dim TA_Z2_H As Byte = CType(DGV_CS.Rows(i - 1).Cells("TA_Z2_H_Column").Value, Byte)
                        If TA_Z2_H = 0 Then
                            DatabaseDataSet.TabConsumiSlave.Rows(i - 1).Item("TA2_S") = QWE(209)
                        Else
                            DatabaseDataSet.TabConsumiSlave.Rows(i - 1).Item("TA2_S") = QWE(203)
                        End If
                    End If
                End If
            End If
        Next
        Ciclo_S_Column.DataPropertyName = "Ciclo1_S"
        Ciclo_S_Z2_Column.DataPropertyName = "Ciclo2_S"
        TA_S_Column.DataPropertyName = "TA1_S"
        TA_S_Z2_Column.DataPropertyName = "TA2_S"
        Stagione_S_Column.DataPropertyName = "Stagione_S"
    End Sub

    Private Sub Refresh_DGV_Date()
        ' Noselect keeps DGV_CDate_SelectionChanged from loading data while the date rows are
        ' cleared and re-added.
        Noselect = True
        Dim listOfDate As New List(Of Date)
        For i As Integer = 1 To Form1.DatabaseDataSet.TabConsumiMaster.Count
            listOfDate.Add(Form1.DatabaseDataSet.TabConsumiMaster(i - 1).DataOra)
        Next
        For i As Integer = 1 To Form1.DatabaseDataSet.TabConsumiSlave.Count
            listOfDate.Add(Form1.DatabaseDataSet.TabConsumiSlave(i - 1).DataOra)
        Next
        ' Dates from both tables are merged, deduplicated and sorted ascending.
        listOfDate = listOfDate.Distinct().ToList
        listOfDate.Sort()
        ' The column binding is removed during the clear and refill and restored to C1 afterwards.
        DGV_CDate.Columns(0).DataPropertyName = ""
        dsDate.Tables(0).Clear()
        ' Example: master dates 01/03 and 02/03 plus slave dates 02/03 and 03/03 give three rows,
        ' oldest first.
        For i As Integer = 1 To listOfDate.Count
            dsDate.Tables(0).Rows.Add(Format(listOfDate(i - 1), "dd/MM/yyyy HH:mm:ss"))
        Next
        DGV_CDate.Columns(0).DataPropertyName = "C1"
        Noselect = False
    End Sub

    Private Sub ButtonLCI_Click(sender As Object, e As EventArgs) Handles ButtonLCI.Click
        VarGlobal.NoClose = True
        ButtonLCI.Enabled = False
        ButtonLSC.Enabled = False
        GroupBox7.Enabled = False
        B_Excel.Enabled = False
        DGV_CM.Enabled = False
        DGV_CS.Enabled = False
        DGV_CDate.Enabled = False
        CursorON(True, QWE(127))
        Dim VariabiliScrittura As New Collection
        VariabiliScrittura.Add(DGV_CM)
        VariabiliScrittura.Add(DGV_CDate)
        VariabiliScrittura.Add(DGV_CS)
        ' The result code chooses the outcome below: 1 decodes DatiRX and shows the reading, 2 and
        ' 4 only flash the tab, 3 and 5 show errors, and any other code does nothing before the
        ' controls are re-enabled.
        Dim Risultato As Byte = LeggiConsumiIstantanei()
        CursorOFF(True)
        DGV_CM.Enabled = True
        DGV_CS.Enabled = True
        DGV_CDate.Enabled = True
        Select Case Risultato
            Case 1
                ' ConsReading is set before the row is selected, so SelectionChanged uses the
                ' instant-reading query and shows the values; it is cleared at the end of this
                ' case.
                ConsReading = True
                Dim DataLetta As Date
                ' This packet's date sits at bytes 8 to 12, one byte later than in alarm packets.
                DataLetta = New Date(GetYear(DatiRX(0)(8), True), DatiRX(0)(9), DatiRX(0)(10), DatiRX(0)(11), DatiRX(0)(12), 0)

                Form1.TabConsumiMasterTableAdapter.GetRow(DatabaseDataSet.TabConsumiMaster, DataLetta)
                ' The reading's date is appended as a row and then selected, which raises
                ' SelectionChanged to load the grids for it.
                dsDate.Tables(0).Rows.Add(Format(DataLetta, "dd/MM/yyyy HH:mm:ss"))

                DGV_CDate.ClearSelection()
                DGV_CDate.Rows(DGV_CDate.Rows.Count - 1).Selected = True
                ' At level 3 the records stored for that date are deleted, Form1's tables refilled
                ' and the appended date row removed, so the reading stays shown in the grids but
                ' not in the date list.
                If Livello = 3 Then
                    Form1.TabConsumiMasterTableAdapter.Delete(DataLetta)
                    Form1.TabConsumiSlaveTableAdapter.DeleteDate(DataLetta)

                    Form1.TabConsumiMasterTableAdapter.FillOrd(Form1.DatabaseDataSet.TabConsumiMaster)
                    Form1.TabConsumiSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabConsumiSlave)

                    DGV_CDate.Rows.RemoveAt(DGV_CDate.RowCount - 1)
                    DGV_CDate.ClearSelection()
                    LabelShowData1.BackColor = Color.Lime
                    ButtonMCS.Enabled = True
                    ButtonMCM.Enabled = True
                End If
                If DGV_CDate.Rows.Count > 0 Then DGV_CDate.FirstDisplayedScrollingRowIndex = DGV_CDate.Rows.Count - 1
                FlashBorderInt(TP5, "Lime", 5, 0.5)
                LabelShowData1.BackColor = Color.Lavender
                Chiamata(150)
                ConsReading = False
            Case 2, 4
                FlashBorderInt(TP5, "Lime", 5, 0.5)
                Chiamata(150)
            Case 3
                ShowMsgBoxError(QWE(128))
            Case 5
                ShowMsgBoxError(QWE(487))
        End Select
        ButtonLCI.Enabled = True
        ButtonLSC.Enabled = True
        GroupBox7.Enabled = True
        B_Excel.Enabled = True
        VarGlobal.NoClose = False
    End Sub

End Class
