' Lets the user edit two sets of consumption counters and send them out. The first set is four
' master counters; the second is per-slave values. Each is driven by a button that toggles edit
' mode: its Khaki back colour marks edit mode. The first click locks the other controls and
' colours the editable cells Khaki. The second click compares the grids with the dataset, asks for
' confirmation and builds frames in DatiTX through LoadString/LoadNumeric before calling
' SendCommand. On success it turns the sent cells Lime and saves through Form1's table adapters.
' Cell-edit handlers keep entered values in range so the send code can convert them without
' further checks.
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.Compatibility
Imports System.Data.SqlServerCe

Partial Public Class FrmBririzo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs after a master counter cell is edited. Any value outside the allowed range is put back
    ''' before the button compares the grid with the dataset.
    ''' </summary>
    Private Sub DGV_CM_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_CM.CellEndEdit
        ' Only numbers from 0 to below &H1000000 (16777216), which fit in 24 bits, are kept.
        ' Anything else puts back the stored In1..In4 value for that row.
        If (Not IsNumeric(DGV_CM(e.ColumnIndex, e.RowIndex).Value)) OrElse DGV_CM(e.ColumnIndex, e.RowIndex).Value >= &H1000000 OrElse DGV_CM(e.ColumnIndex, e.RowIndex).Value < 0 Then
            ' The grid row index picks the counter: row 0 is In1 through row 3 is In4, the same
            ' order ButtonMCM_Click uses.
            Select Case e.RowIndex
                Case 0
                    DGV_CM(e.ColumnIndex, e.RowIndex).Value = Me.DatabaseDataSet.TabConsumiMaster(0).In1
                Case 1
                    DGV_CM(e.ColumnIndex, e.RowIndex).Value = Me.DatabaseDataSet.TabConsumiMaster(0).In2
                Case 2
                    DGV_CM(e.ColumnIndex, e.RowIndex).Value = Me.DatabaseDataSet.TabConsumiMaster(0).In3
                Case 3
                    DGV_CM(e.ColumnIndex, e.RowIndex).Value = Me.DatabaseDataSet.TabConsumiMaster(0).In4
            End Select
        End If
    End Sub

    ''' <summary>
    ''' A counter that is not a number ends the grid's edit, so the cell shows its old value again.
    ''' </summary>
    Private Sub DGV_CM_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DGV_CM.DataError
        DGV_CM.CancelEdit()
    End Sub

    ''' <summary>
    ''' Editable cells carry a Khaki or Lime back colour. So a single selected cell with no colour
    ''' of its own is a read-only cell, and its selection is dropped.
    ''' </summary>
    Private Sub DGV_CM_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DGV_CM.SelectionChanged
        'deseleziono quando seleziono tutto
        If DGV_CM.SelectedCells.Count = 1 AndAlso DGV_CM.SelectedCells(0).Style.BackColor = Color.Empty Then DGV_CM.ClearSelection()
    End Sub

    ''' <summary>
    ''' Toggles master-counter edit mode. A click while the button is Khaki confirms and sends;
    ''' otherwise the grid's third column is opened for editing.
    ''' </summary>
    Private Sub ButtonMCM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMCM.Click
        Dim x As Integer
        ' Bit mask of changed rows. For example, if only rows 0 and 2 differ, Cambiato = &H1 Or
        ' &H4 = 5.
        Dim Cambiato As Byte
        If ButtonMCM.BackColor = Color.Khaki Then
            'AVVIO MODIFICA
            Cambiato = 0
            ' Column 2 holds the editable values; each row is checked against the stored counter
            ' of the same index.
            If DGV_CM(2, 0).Value <> Me.DatabaseDataSet.TabConsumiMaster(0).In1 Then Cambiato = Cambiato Or &H1
            If DGV_CM(2, 1).Value <> Me.DatabaseDataSet.TabConsumiMaster(0).In2 Then Cambiato = Cambiato Or &H2
            If DGV_CM(2, 2).Value <> Me.DatabaseDataSet.TabConsumiMaster(0).In3 Then Cambiato = Cambiato Or &H4
            If DGV_CM(2, 3).Value <> Me.DatabaseDataSet.TabConsumiMaster(0).In4 Then Cambiato = Cambiato Or &H8
            ' With nothing changed, only message QWE(341) is shown and the code falls through to
            ' the restore lines and then Fine.
            If Cambiato = 0 Then
                MsgBox(QWE(341), MsgBoxStyle.Information)
            Else
                If MsgBox(QWE(342), vbYesNo + MsgBoxStyle.Exclamation) = vbYes Then
                    ' NoClose stays True from here until the end of the Fine block.
                    NoClose = True

                    ButtonMCM.Enabled = False

                    LoadString(MATRICOLA_MASTER, 7)
                    ' The mask byte is added to DatiTX right after the LoadString call, so the
                    ' receiver can tell which of the four values are new.
                    DatiTX.Add(Cambiato)

                    ' All four values are always loaded, in row order: the edited value where the
                    ' mask bit is set, the stored one otherwise. The frame length therefore does
                    ' not depend on how many counters changed.
                    If (Cambiato And &H1) Then LoadNumeric(DGV_CM(2, 0).Value, 3) Else LoadNumeric(Me.DatabaseDataSet.TabConsumiMaster(0).In1, 3)
                    If (Cambiato And &H2) Then LoadNumeric(DGV_CM(2, 1).Value, 3) Else LoadNumeric(Me.DatabaseDataSet.TabConsumiMaster(0).In2, 3)
                    If (Cambiato And &H4) Then LoadNumeric(DGV_CM(2, 2).Value, 3) Else LoadNumeric(Me.DatabaseDataSet.TabConsumiMaster(0).In3, 3)
                    If (Cambiato And &H8) Then LoadNumeric(DGV_CM(2, 3).Value, 3) Else LoadNumeric(Me.DatabaseDataSet.TabConsumiMaster(0).In4, 3)

                    ' The dataset is updated only after SendCommand succeeds, so a failed send
                    ' leaves the stored counters untouched.
                    If Not SendCommand(0, 29, False, True) Then
                        ShowMsgBoxError(QWE(81))
                    Else
                        If (Cambiato And &H1) Then Me.DatabaseDataSet.TabConsumiMaster(0).In1 = DGV_CM(2, 0).Value
                        If (Cambiato And &H2) Then Me.DatabaseDataSet.TabConsumiMaster(0).In2 = DGV_CM(2, 1).Value
                        If (Cambiato And &H4) Then Me.DatabaseDataSet.TabConsumiMaster(0).In3 = DGV_CM(2, 2).Value
                        If (Cambiato And &H8) Then Me.DatabaseDataSet.TabConsumiMaster(0).In4 = DGV_CM(2, 3).Value


                        ' Only when CostantiCheck.Livello is below 3 are the new values written
                        ' through Form1's adapter and reloaded into Form1's dataset; otherwise
                        ' they stay only in this form's dataset.
                        If CostantiCheck.Livello < 3 Then
                            Form1.TabConsumiMasterTableAdapter.Update(Me.DatabaseDataSet.TabConsumiMaster)
                            Form1.TabConsumiMasterTableAdapter.FillOrd(Form1.DatabaseDataSet.TabConsumiMaster)
                        End If
                        DGV_CM.ClearSelection()
                        For x = 0 To 3
                            ' Lime marks the four value cells as sent; the cells were Khaki during
                            ' editing.
                            DGV_CM(2, x).Style.BackColor = Color.Lime
                        Next
                        MsgBox(QWE(135))
                        ' Jumps past the restore lines so the confirmed values stay in the grid.
                        GoTo Fine
                    End If
                End If
                ' Reached when the user answers No, when SendCommand fails, or when nothing
                ' changed. The grid is reset to the dataset values so no unsent edit stays
                ' visible.
                DGV_CM(2, 0).Value = Me.DatabaseDataSet.TabConsumiMaster(0).In1
                DGV_CM(2, 1).Value = Me.DatabaseDataSet.TabConsumiMaster(0).In2
                DGV_CM(2, 2).Value = Me.DatabaseDataSet.TabConsumiMaster(0).In3
                DGV_CM(2, 3).Value = Me.DatabaseDataSet.TabConsumiMaster(0).In4
            End If
Fine:
            ButtonMCM.BackColor = Color.White

            ' ButtonMCS is re-enabled in either of two cases: CostantiCheck.Livello is above 1, or
            ' the last row of DGV_CDate is the single selected row and DGV_CS has rows.
            ButtonMCS.Enabled = CostantiCheck.Livello > &H1 OrElse (DGV_CDate.RowCount > 0 AndAlso DGV_CDate.SelectedRows.Count = 1 AndAlso DGV_CDate.SelectedRows(0).Index = DGV_CDate.RowCount - 1 AndAlso DGV_CS.RowCount > 0)


            B_Excel.Enabled = True
            ButtonLCI.Enabled = True
            ButtonLSC.Enabled = True

            DGV_CDate.Enabled = True
            DGV_CS.Enabled = True

            ' SetDGVColor is given Color.Empty here, which is what DGV_CM_SelectionChanged tests
            ' for to drop selections.
            DGV_CM.ReadOnly = True
            Functions.SetDGVColor(DGV_CM, Color.Empty)

            DGV_CM.ClearSelection()
            DGV_CM.DefaultCellStyle.SelectionBackColor = Color.White

            InModifica = False

            NoClose = False
        Else
            'AVVIO MODIFICA
            'Vado in modifica
            ButtonMCM.BackColor = Color.Khaki

            ' Entering edit mode disables the other edit button and the other grids, so only one
            ' table is being changed at a time.
            ButtonMCS.Enabled = False

            B_Excel.Enabled = False
            ButtonLCI.Enabled = False
            ButtonLSC.Enabled = False

            DGV_CDate.Enabled = False
            DGV_CS.Enabled = False

            DGV_CM.ReadOnly = False

            ' Only column 2 is editable; columns 0 and 1 are locked.
            DGV_CM.Columns(0).ReadOnly = True
            DGV_CM.Columns(1).ReadOnly = True
            DGV_CM.Columns(2).ReadOnly = False
            For x = 0 To 3
                DGV_CM(2, x).Style.BackColor = Color.Khaki
            Next
            DGV_CM.DefaultCellStyle.SelectionBackColor = Color.Khaki

            ' InModifica is True for the whole time the button is Khaki.
            InModifica = True
        End If
        ButtonMCM.Enabled = True
    End Sub

#Region "Consumi Slave"

    ''' <summary>
    ''' Works the same way as DGV_CM_SelectionChanged: a lone selected cell with no colour of its
    ''' own is deselected.
    ''' </summary>
    Private Sub DGV_CS_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DGV_CS.SelectionChanged
        'deseleziono quando seleziono tutto
        If DGV_CS.SelectedCells.Count = 1 AndAlso DGV_CS.SelectedCells(0).Style.BackColor = Color.Empty Then DGV_CS.ClearSelection()
    End Sub

    ''' <summary>
    ''' The binding source edit and the grid's own edit are cancelled so an invalid value is not kept.
    ''' </summary>
    Private Sub DGV_CS_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DGV_CS.DataError
        TabConsumiSlaveBindingSource.CancelEdit()
        DGV_CS.CancelEdit()
    End Sub


    ''' <summary>
    ''' Normalises slave cells after editing. An empty cell gets a default that ButtonMCS_Click can
    ''' convert: 0 for columns whose name contains Acqua, "00:00" for those containing Tempo. Other
    ''' columns are left as entered.
    ''' </summary>
    Private Sub DGV_CS_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_CS.CellEndEdit

        If DGV_CS(e.ColumnIndex, e.RowIndex).Value.ToString = "" Then
            If DGV_CS.Columns(e.ColumnIndex).Name.Contains("Acqua") Then
                DGV_CS(e.ColumnIndex, e.RowIndex).Value = 0
            ElseIf DGV_CS.Columns(e.ColumnIndex).Name.Contains("Tempo") Then
                DGV_CS(e.ColumnIndex, e.RowIndex).Value = "00:00"
            End If
        Else
            ' A valid time is rewritten with at least two digits in each part. For example, "7:5"
            ' becomes "07:05" and "120:30" stays "120:30". An invalid time such as "ab" becomes
            ' "00:00".
            If DGV_CS.Columns(e.ColumnIndex).Name.Contains("Tempo") Then
                Dim ForTime As String = DGV_CS(e.ColumnIndex, e.RowIndex).Value
                If CheckTime(ForTime) Then
                    Dim Hour As Long = Val(ForTime.Substring(0, ForTime.IndexOf(":")))
                    Dim Minute As Byte = Val(ForTime.Substring(ForTime.IndexOf(":") + 1))
                    DGV_CS(e.ColumnIndex, e.RowIndex).Value = Format(Hour, "00") & ":" & Format(Minute, "00")
                Else
                    DGV_CS(e.ColumnIndex, e.RowIndex).Value = "00:00"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Toggles slave edit mode. Entering it marks editable cells per row from each slave's
    ''' TabSlaveBririzo entry. Confirming it sends one frame for every changed dataset row.
    ''' </summary>
    Private Sub ButtonMCS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMCS.Click
        ' Static, so the list filled when edit mode starts is still there on the confirming click.
        ' It holds the slaves that also need the extra SendCommand 44.
        Static DaScrivere As New List(Of Byte)
        Dim DaCanc As Integer
        Dim i As Integer
        Dim AlreadyDisplayed As Boolean
        Dim status As Byte
        Dim ind As Integer
        Dim Hour As Long
        Dim Minute As Byte
        Dim SelectRows As DatabaseDataSet.TabConsumiSlaveRow
        Dim Ana() As DatabaseDataSet.TabSlaveBririzoRow

        If ButtonMCS.BackColor = Color.Khaki Then
            'AVVIO MODIFICA
            DGV_CS.ClearSelection()
            DaCanc = 0
            Try
                ' DataTable.GetChanges returns Nothing when there are no changes. The Try then
                ' leaves DaCanc at 0 instead of failing.
                DaCanc = Me.DatabaseDataSet.TabConsumiSlave.GetChanges.Rows.Count
            Catch
            End Try
            If DaCanc = 0 Then
                MsgBox(QWE(341), MsgBoxStyle.Information)
            Else
                If MsgBox(QWE(342), vbYesNo + MsgBoxStyle.Exclamation) = vbYes Then
                    NoClose = True
                    ButtonMCS.Enabled = False
                    AlreadyDisplayed = False
                    ' Uses the row at the same index in a fresh GetChanges table each pass. The
                    ' dataset is not changed inside the loop, so the order stays the same.
                    For ind = 1 To DaCanc
                        SelectRows = Me.DatabaseDataSet.TabConsumiSlave.GetChanges.Rows(ind - 1)
                        ' Builds and sends the frame for one slave. The loop repeats only to
                        ' rebuild the same frame for a retry.
                        Do
                            LoadString(MATRICOLA_MASTER, 7)
                            DatiTX.Add(SelectRows.IndSlave)
                            status = Form1.TabSlaveBririzoTableAdapter.GetTipoSlaveBririzo(SelectRows.IndSlave)
                            Try
                                DatiTX.Add(status)
                            Catch
                                DatiTX.Add(0)
                            End Try

                            LoadString(SelectRows.Matricola, 7)

                            ' Adds eleven zero values (i from 0 to 10) to DatiTX.
                            For i = 0 To 10
                                DatiTX.Add(0)
                            Next

                            ' Typed dataset columns throw when the value is DBNull. The Try sends
                            ' 0 instead, so a missing counter does not stop the batch.
                            Try
                                LoadNumeric(SelectRows.ConsumoAcquaCalda, 3)
                            Catch
                                LoadNumeric(0, 3)
                            End Try
                            Try
                                LoadNumeric(SelectRows.ConsumoAcquaFredda, 3)
                            Catch
                                LoadNumeric(0, 3)
                            End Try
                            Try
                                LoadNumeric(SelectRows.ConsumoAcqua3, 3)
                            Catch
                                LoadNumeric(0, 3)
                            End Try

                            Dim ForTimeRisc As String = ""
                            Try
                                ForTimeRisc = SelectRows.TempoRisc
                            Catch
                            End Try
                            ' A time is sent as total minutes. For example, "02:30" gives 2 * 60 +
                            ' 30 = 150. An empty or null time sends 0.
                            If ForTimeRisc = "" Then
                                LoadNumeric(0, 3)
                            Else
                                Hour = Val(ForTimeRisc.Substring(0, ForTimeRisc.IndexOf(":")))
                                Minute = Val(ForTimeRisc.Substring(ForTimeRisc.IndexOf(":") + 1))
                                LoadNumeric(Hour * 60 + Minute, 3)
                            End If

                            Dim ForTimeSanit As String = ""
                            Try
                                ForTimeSanit = SelectRows.TempoSanit
                            Catch
                            End Try
                            If ForTimeSanit = "" Then
                                LoadNumeric(0, 3)
                            Else
                                Hour = Val(ForTimeSanit.Substring(0, ForTimeSanit.IndexOf(":")))
                                Minute = Val(ForTimeSanit.Substring(ForTimeSanit.IndexOf(":") + 1))
                                LoadNumeric(Hour * 60 + Minute, 3)
                            End If

                            ' AlreadyDisplayed is not reset per row, so there is one retry for the
                            ' whole batch. The first failure retries that row; a second failure
                            ' shows QWE(81) and abandons the remaining rows.
                            If Not SendCommand(0, 28, False, True) Then
                                If AlreadyDisplayed Then
                                    ShowMsgBoxError(QWE(81))
                                    GoTo SkipAll
                                Else
                                    AlreadyDisplayed = True
                                End If
                            Else
                                Exit Do
                            End If
                        Loop
                        ' Only for slaves recorded in DaScrivere. A second frame carries
                        ' PortataTot * 1000, EnRisc * 10 and EnRaff * 10; for example, PortataTot
                        ' 1.5 is sent as 1500. The result of SendCommand 44 is not checked, so it
                        ' never stops the batch.
                        If DaScrivere.Contains(SelectRows.IndSlave) Then
                            DatiTX.Add(0)
                            LoadString(MATRICOLA_MASTER, 7)
                            DatiTX.Add(SelectRows.IndSlave)
                            DatiTX.Add(2)
                            LoadString(SelectRows.Matricola, 0)
                            LoadNumeric(SelectRows.PortataTot * 1000, 3)
                            LoadNumeric(SelectRows.EnRisc * 10, 3)
                            LoadNumeric(SelectRows.EnRaff * 10, 3)
                            SendCommand(0, 44, False, True)
                        End If

                        ' Runs only after a successful send, so Lime marks exactly the rows that
                        ' were sent.
                        ColorMod(SelectRows.IndSlave)
                    Next
                    ' Only when CostantiCheck.Livello is below 3 are the edits saved through
                    ' Form1's adapter. AcceptChanges at the end of Fine then clears the change
                    ' list in either case.
                    MsgBox(QWE(135))
                    'AGGIORNO TABELLA
                    If CostantiCheck.Livello < 3 Then
                        Form1.TabConsumiSlaveTableAdapter.Update(Me.DatabaseDataSet.TabConsumiSlave)
                        Form1.TabConsumiSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabConsumiSlave)
                    End If
                    GoTo Fine
                End If
SkipAll:
                ' Reached when the user answers No or after a second send failure. At level 1 the
                ' table is reloaded for the date selected in DGV_CDate, parsed as dd/MM/yyyy
                ' HH:mm:ss, so unsent edits are discarded before Fine runs.
                If CostantiCheck.Livello = &H1 Then
                    'aggiorno tabella
                    Form1.TabConsumiSlaveTableAdapter.FillOrdDate(Me.DatabaseDataSet.TabConsumiSlave, Date.ParseExact(DGV_CDate.SelectedCells(0).Value, "dd/MM/yyyy HH:mm:ss", Nothing))
                End If
            End If
Fine:
            ButtonMCS.BackColor = Color.White

            ' ButtonMCM is re-enabled in either of two cases: CostantiCheck.Livello is above 1, or
            ' the last date row is selected and at least one master counter cell holds a number.
            ButtonMCM.Enabled = CostantiCheck.Livello > &H1 OrElse (DGV_CDate.RowCount > 0 AndAlso DGV_CDate.SelectedRows.Count = 1 AndAlso DGV_CDate.SelectedRows(0).Index = DGV_CDate.RowCount - 1 AndAlso (IsNumeric(DGV_CM(2, 0).Value) OrElse IsNumeric(DGV_CM(2, 1).Value) OrElse IsNumeric(DGV_CM(2, 2).Value) OrElse IsNumeric(DGV_CM(2, 3).Value)))

            B_Excel.Enabled = True
            ButtonLCI.Enabled = True
            ButtonLSC.Enabled = True

            DGV_CDate.Enabled = True
            DGV_CM.Enabled = True

            DGV_CS.ReadOnly = True
            Functions.SetDGVColor(DGV_CS, Color.Empty)

            DGV_CM.ClearSelection()
            DGV_CS.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGV_CS.DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
            InModifica = False
            ' Marks every row unchanged, so the next GetChanges sees only edits made after this
            ' point.
            Me.DatabaseDataSet.TabConsumiSlave.AcceptChanges()
            ViewConsSlave()
            NoClose = False
        Else

            'AVVIO MODIFICA
            'Vado in modifica
            ButtonMCS.BackColor = Color.Khaki

            ButtonMCM.Enabled = False

            B_Excel.Enabled = False
            ButtonLCI.Enabled = False
            ButtonLSC.Enabled = False

            DGV_CDate.Enabled = False
            DGV_CM.Enabled = False

            DGV_CS.ClearSelection()
            DGV_CS.ReadOnly = False

            ' DaScrivere is rebuilt every time edit mode starts, so it reflects the slave entries
            ' loaded now.
            DaScrivere.Clear()
            For i = 1 To DGV_CS.RowCount
                ' Finds the TabSlaveBririzo entry for this grid row. For example, IndSlave 4 gives
                ' the filter "IndSlave1 = 4".
                Dim filtro As String = "IndSlave1 = " & DGV_CS("IndSlaveColumn", i - 1).Value.ToString
                Ana = Form1.DatabaseDataSet.TabSlaveBririzo.Select(filtro)
                For Each c As DataGridViewColumn In DGV_CS.Columns
                    If Ana.Count > 0 Then
                        Select Case c.Name
                            Case "AcquaCaldaColumn"
                                ' Each water column is editable unless Tipo is 5 or the matching
                                ' ContatoreImpulsi flag is 1. Khaki marks the editable cells for
                                ' ColorMod.
                                If Ana(0).Tipo = 5 OrElse Ana(0).ContatoreImpulsi1 = 1 Then
                                    DGV_CS.Item(c.Name, i - 1).ReadOnly = True
                                Else
                                    DGV_CS.Item(c.Name, i - 1).Style.BackColor = Color.Khaki
                                End If
                            Case "AcquaFreddaColumn"
                                If Ana(0).Tipo = 5 OrElse Ana(0).ContatoreImpulsi2 = 1 Then
                                    DGV_CS.Item(c.Name, i - 1).ReadOnly = True
                                Else
                                    DGV_CS.Item(c.Name, i - 1).Style.BackColor = Color.Khaki
                                End If
                            Case "Acqua3Column"
                                If Ana(0).Tipo = 5 OrElse Ana(0).ContatoreImpulsi3 = 1 Then
                                    DGV_CS.Item(c.Name, i - 1).ReadOnly = True
                                Else
                                    DGV_CS.Item(c.Name, i - 1).Style.BackColor = Color.Khaki
                                End If
                            Case "TempoRiscColumn", "TempoSanitColumn"
                                ' A time cell is editable only if it already has a value and Tipo
                                ' is not 5.
                                If Ana(0).Tipo = 5 OrElse DGV_CS.Item(c.Name, i - 1).Value.ToString = "" Then
                                    DGV_CS.Item(c.Name, i - 1).ReadOnly = True
                                Else
                                    DGV_CS.Item(c.Name, i - 1).Style.BackColor = Color.Khaki
                                End If
                            Case "EnRiscColumn", "EnRaffColumn", "PortataTotColumn"
                                ' These three columns are editable only for Tipo 2 entries with
                                ' OpzEmbedded. Those slaves are recorded once in DaScrivere for
                                ' the extra send.
                                If Ana(0).Tipo = 2 AndAlso Ana(0).OpzEmbedded Then
                                    DGV_CS.Item(c.Name, i - 1).Style.BackColor = Color.Khaki
                                    If Not DaScrivere.Contains(Ana(0).IndSlave1) Then DaScrivere.Add(Ana(0).IndSlave1)
                                Else
                                    DGV_CS.Item(c.Name, i - 1).ReadOnly = True
                                End If
                            Case Else
                                ' Locks the whole column, not just this cell, so it stays locked
                                ' for all rows.
                                c.ReadOnly = True
                        End Select
                    Else
                        ' A slave with no TabSlaveBririzo entry gets no editable cells.
                        DGV_CS.Item(c.Name, i - 1).ReadOnly = True
                    End If
                Next
            Next
            ' Cell selection lets single cells be edited; leaving edit mode restores
            ' FullRowSelect.
            DGV_CS.SelectionMode = DataGridViewSelectionMode.CellSelect
            DGV_CS.DefaultCellStyle.SelectionBackColor = Color.Khaki

            InModifica = True

        End If
        ButtonMCS.Enabled = True
    End Sub

    ''' <summary>
    ''' Turns the Khaki cells of the first row whose IndSlaveColumn matches Ind to Lime. Cells that
    ''' were read-only keep their colour.
    ''' </summary>
    Private Sub ColorMod(ByVal Ind As Object)
        Dim FW As Integer

        For FW = 1 To DGV_CS.RowCount
            If DGV_CS.Item("IndSlaveColumn", FW - 1).Value = Ind Then
                Dim Celle As New Collection
                Dim DGVC As DataGridViewCell
                For Each DGVC In DGV_CS.Rows(FW - 1).Cells
                    If DGVC.Style.BackColor = Color.Khaki Then DGVC.Style.BackColor = Color.Lime
                Next
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Accepts "h:m" only when m is numeric from 0 to 59, h is numeric and not negative, and h * 60
    ''' + m is at most 16777215. For example, "279620:15" gives exactly 16777215 and passes, while
    ''' "1:75" fails. Otherwise the function ends without a Return and gives False, the Boolean
    ''' default.
    ''' </summary>
    Private Function CheckTime(ByVal S As String) As Boolean
        If S <> "" AndAlso S.Contains(":") Then
            Dim Hour As String = S.Substring(0, S.IndexOf(":"))
            Dim Minute As String = S.Substring(S.IndexOf(":") + 1)
            If IsNumeric(Minute) AndAlso Minute >= 0 AndAlso Minute <= 59 Then
                If IsNumeric(Hour) AndAlso Val(Hour) >= 0 AndAlso Val(Hour) * 60 + Val(Minute) <= 16777215 Then Return True
            End If
        End If
    End Function
#End Region

    Private Sub TP7_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TP7.Enter
        ' Nothing is reset while Tx_Fw_InProgress is set, so a running transfer keeps its screen
        ' state.
        If Tx_Fw_InProgress Then Exit Sub
        'PULISCO ORDINE
        Label1.Text = ""
        ButtonSelect1.Visible = False
        ButtonSelect2.Visible = False
        ButtonDeselect1.Visible = False
        ButtonDeselect2.Visible = False

        If 1 = 1 Then
            ' The send button stays disabled and the list grid hidden until SetFwList and later
            ' selections change them; the language menu is disabled from here on.
            ButtonInviaFW.Enabled = False
            Functions.SetDGVColor(DGV_FW, Color.White)
            DGV_FW.Visible = False
            SetFwList()
            Form1.mnuLanguage.Enabled = False
        End If
    End Sub

End Class
