' Drives a form's grid of Modbus parameters: moving between slave devices and blocks, filtering
' rows by the format radio buttons, and a modify, save or abort cycle for the grid. The handlers
' share IndSlave, IndBlock, ListSlave, MaxBlock, offline, NoWrite and ScrollPos1. When offline is
' True, DGV1 is bound to row arrays selected from Form1.DatabaseDataSet.TabModbus. Otherwise the
' table adapter refills the form's own DatabaseDataSet.TabModbus. The slave and block navigation
' handlers update IndSlave or IndBlock and the text boxes, then call FillBlock, then
' SetRadioButton, then ViewRealDesc, which reads TB_B.Text and so must run after that text is set.
Imports System.Data.SqlServerCe
Partial Public Class FrmModbus
    Inherits System.Windows.Forms.Form

#Region "Funzioni private"

    ''' <summary>
    ''' Adds 40 rows to Form1's TabModbus for one slave: parameters 11 to 20 in each of blocks 1, 2,
    ''' 6 and 7. Form1.DatabaseDataSet.TabInstallazione must hold at least one row, since row 0
    ''' supplies the IDMaster. The rows are only added to the in-memory table here. The four numbers
    ''' after the empty strings follow the combinations that SetRadioButton checks for the same
    ''' block, e.g. block 1 uses 1, 0, 0.01, 2 and block 7 uses 2, 0, 0.1, 1.
    ''' </summary>
    Private Sub UpdateDB2(ByVal IndSlaveX As Byte, ByVal MatricolaX As String, ByVal TipoSlaveX As Byte)
        ' Parameters 11 to 20 are the rows that FillBlock filters out with "Parametro < 11" for
        ' slave type 6, and that FillGen drops for rows of Tipo 6.
        For i As Byte = 11 To 20
            Form1.DatabaseDataSet.TabModbus.AddTabModbusRow(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, IndSlaveX, MatricolaX, TipoSlaveX, 1, i, "", "", "", "", "", 1, 0, 0.01, 2, False)
        Next

        For i As Byte = 11 To 20
            Form1.DatabaseDataSet.TabModbus.AddTabModbusRow(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, IndSlaveX, MatricolaX, TipoSlaveX, 2, i, "", "", "", "", "", 1, 0, 0.1, 1, False)
        Next

        For i As Byte = 11 To 20
            Form1.DatabaseDataSet.TabModbus.AddTabModbusRow(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, IndSlaveX, MatricolaX, TipoSlaveX, 6, i, "", "", "", "", "", 2, 0, 0.01, 2, False)
        Next

        For i As Byte = 11 To 20
            Form1.DatabaseDataSet.TabModbus.AddTabModbusRow(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, IndSlaveX, MatricolaX, TipoSlaveX, 7, i, "", "", "", "", "", 2, 0, 0.1, 1, False)
        Next
    End Sub

    ''' <summary>
    ''' Loads the rows of block IndBlock into DGV1. When offline it binds DGV1 directly to a DataRow
    ''' array. When online it refills the form's table through the adapter, passing IndSlave and
    ''' IndBlock.
    ''' </summary>
    Private Sub FillBlock()

        ' Example: TipoSlave 6 with IndBlock 2 offline gives the filter "Blocco = 2 AND Parametro
        ' < 11". With IndBlock 3 the plain "Blocco = 3" filter is used.
        If TipoSlave = 6 AndAlso (IndBlock = 1 OrElse IndBlock = 2 OrElse IndBlock = 6 OrElse IndBlock = 7) Then
            If offline = True Then
                DGV1.DataSource = Form1.DatabaseDataSet.TabModbus.Select("Blocco = " & IndBlock.ToString & " AND Parametro < 11")

            Else
                Form1.TabModbusTableAdapter.FillOrdBloccoRid(DatabaseDataSet.TabModbus, IndSlave, IndBlock)
            End If
        Else
            If offline = True Then
                DGV1.DataSource = Form1.DatabaseDataSet.TabModbus.Select("Blocco = " & IndBlock.ToString)

            Else
                Form1.TabModbusTableAdapter.FillOrdBlocco(DatabaseDataSet.TabModbus, IndSlave, IndBlock)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Builds the list for TabModbusBindingSource1 from Form1's table, always reading Form1's
    ''' table, even online. It keeps the current slave's rows that have a non-empty IndVariabile,
    ''' minus the extra rows that only some slave types use.
    ''' </summary>
    Private Sub FillGen()

        Dim Selezione As New List(Of DatabaseDataSet.TabModbusRow)(Form1.DatabaseDataSet.TabModbus.Select("IndSlave = " & IndSlave.ToString & " AND IndVariabile <> ''"))

        ' Walks the list backwards so that RemoveAt never shifts an element that is still to be
        ' visited.
        For i As Integer = Selezione.Count - 1 To 0 Step -1
            If Selezione(i).Tipo = 6 Then
                If (Selezione(i).Blocco = 1 OrElse Selezione(i).Blocco = 2 OrElse Selezione(i).Blocco = 6 OrElse Selezione(i).Blocco = 7) AndAlso Selezione(i).Parametro > 10 Then
                    Selezione.RemoveAt(i)
                End If
            ElseIf Selezione(i).Tipo = 7 Then
                ' For Tipo 7, any block above 10 is dropped, whatever the parameter.
                If Selezione(i).Blocco > 10 Then
                    Selezione.RemoveAt(i)
                End If
            End If
        Next

        TabModbusBindingSource1.DataSource = Selezione
    End Sub

    ''' <summary>
    ''' Enter (key value 13) commits a typed slave number. Numbers not in ListSlave and non-numeric
    ''' text are rejected by restoring the current IndSlave.
    ''' </summary>
    Private Sub TB_NS_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_NS.KeyDown
        If e.KeyValue = 13 Then

            ' Values above 247 are clamped to 247, the highest individual slave address in Modbus.
            If Val(TB_NS.Text) > 247 Then TB_NS.Text = "247"

            If IsNumeric(TB_NS.Text) Then
                ' Re-entering the current slave only moves focus away, without reloading.
                If Val(TB_NS.Text) = IndSlave Then
                    Label1.Focus()
                    Exit Sub
                End If

                If ListSlave.Contains(Val(TB_NS.Text)) Then

                    IndSlave = TB_NS.Text
                    ' A new slave always starts at block 1, which is why the first and previous
                    ' block buttons are disabled below.
                    IndBlock = 1
                    TB_B.Text = CStr(IndBlock)

                    FillBlock()
                    SetRadioButton()
                    If TabControl1.SelectedTab Is TabPage2 Then FillGen() : DGV2.ClearSelection()

                    ' Button3 and Button4 move to the first and previous block, and Button5 and
                    ' Button6 move to the last and next block (see ButtonNav_Click).
                    Button3.Enabled = False : Button4.Enabled = False
                    Button6.Enabled = True : Button5.Enabled = True

                    ' Reads row 0 of the form's own TabModbus table, so that table must hold at
                    ' least one row at this point or the indexer throws.
                    LabelM.Text = DatabaseDataSet.TabModbus(0).Matricola

                    ViewRealDesc()

                End If
            End If

            ' Runs for accepted and rejected input alike, so the box always ends up showing the
            ' slave in use.
            TB_NS.Text = CStr(IndSlave)
            Label1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Jumps to the first slave in ListSlave and reloads block 1, using the same refresh sequence
    ''' as the other slave navigation handlers.
    ''' </summary>
    Private Sub Button_First_Click(ByVal sender As Object, _
     ByVal e As EventArgs) Handles Button_First.Click

        If IndSlave = ListSlave.First Then Exit Sub

        IndSlave = ListSlave.First

        TB_NS.Text = CStr(IndSlave)
        IndBlock = 1
        TB_B.Text = CStr(IndBlock)

        FillBlock()
        SetRadioButton()
        If TabControl1.SelectedTab Is TabPage2 Then FillGen() : DGV2.ClearSelection()

        Button3.Enabled = False : Button4.Enabled = False
        Button6.Enabled = True : Button5.Enabled = True

        LabelM.Text = DatabaseDataSet.TabModbus(0).Matricola

        ViewRealDesc()

    End Sub


    Private Sub Button_Previous_Click(ByVal sender As Object, _
     ByVal e As EventArgs) Handles Button_Previous.Click

        ' The guard keeps IndexOf - 1 at 0 or above, provided IndSlave is in ListSlave. Example:
        ' with ListSlave {1, 5, 9} and IndSlave 5, the previous slave is 1.
        If IndSlave = ListSlave.First Then Exit Sub

        IndSlave = ListSlave(ListSlave.IndexOf(IndSlave) - 1)

        TB_NS.Text = CStr(IndSlave)
        IndBlock = 1
        TB_B.Text = CStr(IndBlock)

        FillBlock()
        SetRadioButton()
        If TabControl1.SelectedTab Is TabPage2 Then FillGen() : DGV2.ClearSelection()

        Button3.Enabled = False : Button4.Enabled = False
        Button6.Enabled = True : Button5.Enabled = True

        LabelM.Text = DatabaseDataSet.TabModbus(0).Matricola

        ViewRealDesc()

    End Sub


    Private Sub Button_Next_Click(ByVal sender As Object, _
     ByVal e As EventArgs) Handles Button_Next.Click

        ' The guard keeps IndexOf + 1 inside the list. Example: with ListSlave {1, 5, 9} and
        ' IndSlave 5, the next slave is 9.
        If IndSlave = ListSlave.Last Then Exit Sub

        IndSlave = ListSlave(ListSlave.IndexOf(IndSlave) + 1)

        TB_NS.Text = CStr(IndSlave)
        IndBlock = 1
        TB_B.Text = CStr(IndBlock)

        FillBlock()
        SetRadioButton()
        If TabControl1.SelectedTab Is TabPage2 Then FillGen() : DGV2.ClearSelection()

        Button3.Enabled = False : Button4.Enabled = False
        Button6.Enabled = True : Button5.Enabled = True

        LabelM.Text = DatabaseDataSet.TabModbus(0).Matricola

        ViewRealDesc()

    End Sub


    ''' <summary>
    ''' Jumps to the last slave in ListSlave and reloads block 1.
    ''' </summary>
    Private Sub Button_Last_Click(ByVal sender As Object, _
     ByVal e As EventArgs) Handles Button_Last.Click

        If IndSlave = ListSlave.Last Then Exit Sub

        IndSlave = ListSlave.Last

        TB_NS.Text = CStr(IndSlave)
        IndBlock = 1
        TB_B.Text = CStr(IndBlock)

        FillBlock()
        SetRadioButton()
        If TabControl1.SelectedTab Is TabPage2 Then FillGen() : DGV2.ClearSelection()

        Button3.Enabled = False : Button4.Enabled = False
        Button6.Enabled = True : Button5.Enabled = True

        LabelM.Text = DatabaseDataSet.TabModbus(0).Matricola
        ViewRealDesc()

    End Sub

    ''' <summary>
    ''' Shows the register width and a number pattern for the block in TB_B, but only while Panel3
    ''' is visible. Blocks 1 to 5 show 32 BIT and blocks 6 to 10 show 16 BIT, each with the same
    ''' five patterns. Any other block leaves L1 and L2 unchanged.
    ''' </summary>
    Private Sub ViewRealDesc()
        If Not Panel3.Visible Then Exit Sub

        Select Case TB_B.Text
            Case 1
                L1.Text = "32 BIT" : L2.Text = "0000"
            Case 2
                L1.Text = "32 BIT" : L2.Text = "000.0"
            Case 3
                L1.Text = "32 BIT" : L2.Text = "0000.00"
            Case 4
                L1.Text = "32 BIT" : L2.Text = "000000000"
            Case 5
                L1.Text = "32 BIT" : L2.Text = "000000000.00"
            Case 6
                L1.Text = "16 BIT" : L2.Text = "0000"
            Case 7
                L1.Text = "16 BIT" : L2.Text = "000.0"
            Case 8
                L1.Text = "16 BIT" : L2.Text = "0000.00"
            Case 9
                L1.Text = "16 BIT" : L2.Text = "000000000"
            Case 10
                L1.Text = "16 BIT" : L2.Text = "000000000.00"

        End Select

    End Sub


    ''' <summary>
    ''' Checks the radio buttons that match block IndBlock. NoWrite is raised during this so that
    ''' RadioButton_CheckedChanged does not run its filter refill for each button set in code. A
    ''' block outside 1 to 15, such as 0, leaves the buttons as they are.
    ''' </summary>
    Private Sub SetRadioButton()
        NoWrite = True

        Select Case IndBlock
            Case 1
                RB2.Checked = True : RB4.Checked = True : RB8.Checked = True : RB11.Checked = True
                GroupBox3.Enabled = True : GroupBox4.Enabled = True
            Case 2
                RB2.Checked = True : RB4.Checked = True : RB7.Checked = True : RB10.Checked = True
                GroupBox3.Enabled = True : GroupBox4.Enabled = True
            Case 3
                RB2.Checked = True : RB4.Checked = True : RB6.Checked = True : RB9.Checked = True
                GroupBox3.Enabled = True : GroupBox4.Enabled = True
            Case 4
                RB2.Checked = True : RB4.Checked = True : RB6.Checked = True : RB10.Checked = True
                GroupBox3.Enabled = True : GroupBox4.Enabled = True
            Case 5
                RB2.Checked = True : RB4.Checked = True : RB6.Checked = True : RB11.Checked = True
                GroupBox3.Enabled = True : GroupBox4.Enabled = True

            Case 6
                RB3.Checked = True : RB4.Checked = True : RB8.Checked = True : RB11.Checked = True
                GroupBox3.Enabled = True : GroupBox4.Enabled = True

            Case 7
                RB3.Checked = True : RB4.Checked = True : RB7.Checked = True : RB10.Checked = True
                GroupBox3.Enabled = True : GroupBox4.Enabled = True

            Case 8
                RB3.Checked = True : RB4.Checked = True : RB6.Checked = True : RB9.Checked = True
                GroupBox3.Enabled = True : GroupBox4.Enabled = True

            Case 9
                RB3.Checked = True : RB4.Checked = True : RB6.Checked = True : RB10.Checked = True
                GroupBox3.Enabled = True : GroupBox4.Enabled = True

            Case 10
                RB3.Checked = True : RB4.Checked = True : RB6.Checked = True : RB11.Checked = True
                GroupBox3.Enabled = True : GroupBox4.Enabled = True

            ' Blocks 11 and 12 use RB1, which RadioButton_CheckedChanged treats as format 0. That
            ' handler also disables GroupBox3 and GroupBox4 for format 0, so the groups are
            ' disabled here to match.
            Case 11
                RB1.Checked = True : RB4.Checked = True
                GroupBox3.Enabled = False : GroupBox4.Enabled = False

            Case 12
                RB1.Checked = True : RB5.Checked = True
                GroupBox3.Enabled = False : GroupBox4.Enabled = False

            Case 13
                RBL.Checked = True : RB4.Checked = True : RB6.Checked = True : RB9.Checked = True
                GroupBox3.Enabled = True : GroupBox4.Enabled = True
            Case 14
                RBL.Checked = True : RB4.Checked = True : RB6.Checked = True : RB10.Checked = True
                GroupBox3.Enabled = True : GroupBox4.Enabled = True
            Case 15
                RBL.Checked = True : RB4.Checked = True : RB6.Checked = True : RB11.Checked = True
                GroupBox3.Enabled = True : GroupBox4.Enabled = True

        End Select
        ' The MINIMO column is shown only for the RB1 format.
        DGV1.Columns("MINIMOColumn").Visible = RB1.Checked

        NoWrite = False
    End Sub

    ''' <summary>
    ''' Restores a box the user left empty. When IndBlock is 0 (no block matched the radio filter)
    ''' the box stays empty.
    ''' </summary>
    Private Sub TB_B_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles TB_B.LostFocus

        If TB_B.Text = "" AndAlso IndBlock > 0 Then TB_B.Text = IndBlock

    End Sub


    ''' <summary>
    ''' Enter (key value 13) commits a typed block number. The number must be numeric and within 1
    ''' to MaxBlock, otherwise the box is reset to IndBlock, or cleared when IndBlock is 0.
    ''' </summary>
    Private Sub TB_B_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_B.KeyDown

        If e.KeyValue = 13 Then
            If IsNumeric(TB_B.Text) Then
                If Val(TB_B.Text) >= 1 AndAlso Val(TB_B.Text) <= MaxBlock Then
                    If Val(TB_B.Text) = IndBlock Then
                        Label1.Focus()
                        Exit Sub
                    End If

                    IndBlock = TB_B.Text

                    FillBlock()
                    ' Offline, FillBlock gives DGV1 a new DataSource, which rebuilds the rows, so
                    ' the edit colouring is applied again.
                    If offline = True Then SetColorEdit1(True)

                    ' The first and previous buttons are disabled only at block 1, and the next
                    ' and last buttons only at MaxBlock.
                    Button3.Enabled = Not IndBlock = 1
                    Button4.Enabled = Button3.Enabled

                    Button5.Enabled = Not IndBlock = MaxBlock
                    Button6.Enabled = Button5.Enabled

                    SetRadioButton()
                Else
                    If IndBlock > 0 Then
                        TB_B.Text = IndBlock
                    Else
                        TB_B.Clear()
                    End If
                End If
            Else
                If IndBlock > 0 Then
                    TB_B.Text = IndBlock
                Else
                    TB_B.Clear()
                End If
            End If

            Label1.Focus()
            ViewRealDesc()
        End If

    End Sub

    ''' <summary>
    ''' One handler for the four block buttons, chosen by the control's name through late binding.
    ''' Button4 can't take IndBlock below 1 because it is disabled at block 1. From the IndBlock 0
    ''' state, Button6 moves to block 1.
    ''' </summary>
    Private Sub ButtonNav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click, Button4.Click, Button5.Click, Button6.Click
        Select Case sender.name
            Case Button3.Name
                IndBlock = 1
            Case Button4.Name
                IndBlock -= 1
            Case Button6.Name
                IndBlock += 1
            Case Button5.Name
                IndBlock = MaxBlock
        End Select

        ' TB_B is updated before ViewRealDesc, because that method reads the text box and not
        ' IndBlock.
        TB_B.Text = IndBlock
        FillBlock()

        If offline = True Then SetColorEdit1(True)

        Button3.Enabled = Not IndBlock = 1
        Button4.Enabled = Button3.Enabled
        Button5.Enabled = Not IndBlock = MaxBlock
        Button6.Enabled = Button5.Enabled

        SetRadioButton()
        Label1.Focus()
        ViewRealDesc()
    End Sub


    ''' <summary>
    ''' One handler for all twelve radio buttons. It turns the checked combination into format,
    ''' alarm, multiplier and decimals values, loads the matching rows, then moves IndBlock to the
    ''' block of the first match.
    ''' </summary>
    Private Sub RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBL.CheckedChanged, RB1.CheckedChanged, RB2.CheckedChanged, RB3.CheckedChanged, RB4.CheckedChanged, RB5.CheckedChanged, RB6.CheckedChanged, RB7.CheckedChanged, RB8.CheckedChanged, RB9.CheckedChanged, RB10.CheckedChanged, RB11.CheckedChanged

        ' Each change raises the event twice, once for the button being unchecked and once for the
        ' one being checked. Only the checked one proceeds, so the refill runs once. NoWrite skips
        ' it entirely while SetRadioButton is working.
        If NoWrite OrElse Not sender.checked Then Exit Sub

        DGV1.Columns("MINIMOColumn").Visible = RB1.Checked

        Dim Formato As Byte, Allarme As Byte, Decimali As Byte, Moltiplicatore As Single

        ' Format is 1, 2 or 3 for RB2, RB3 or RBL, and stays 0 for any other choice (RB1). The
        ' multiplier and decimals below are read only for a non-zero format, so with RB1 they stay
        ' 0.
        If RB2.Checked Then
            Formato = 1
        ElseIf RB3.Checked Then
            Formato = 2
        ElseIf RBL.Checked Then
            Formato = 3
        End If

        If RB5.Checked Then
            Allarme = 1
        End If

        If Formato > 0 Then
            If RB6.Checked Then
                Moltiplicatore = 1
            ElseIf RB7.Checked Then
                Moltiplicatore = 0.1
            ElseIf RB8.Checked Then
                Moltiplicatore = 0.01
            End If
        End If

        If Formato > 0 Then
            If RB10.Checked Then
                Decimali = 1
            ElseIf RB11.Checked Then
                Decimali = 2
            End If
        End If

        If Formato = 0 Then
            GroupBox3.Enabled = False : GroupBox4.Enabled = False
        Else
            GroupBox3.Enabled = True : GroupBox4.Enabled = True
        End If

        If offline = True Then

            ' Example: RB3, RB4, RB7 and RB10 give "Formato = 2 AND Allarme = 0 AND Moltiplicatore
            ' = 0.1 AND Decimali = 1", the same combination SetRadioButton uses for block 7.
            ' Single.ToString follows the current culture, so a comma decimal separator is
            ' replaced, because Select expressions need a dot.
            DGV1.DataSource = Form1.DatabaseDataSet.TabModbus. _
             Select("Formato = " & Formato.ToString & " AND " &
             "Allarme = " & Allarme.ToString & " AND " &
             "Moltiplicatore = " & Moltiplicatore.ToString.Replace(",", ".") & " AND " &
             "Decimali = " & Decimali.ToString)
        Else
            Form1.TabModbusTableAdapter.FillOrdBloccoPar(DatabaseDataSet.TabModbus,
                                                         IndSlave, Formato, Allarme,
                                                         Moltiplicatore, Decimali)
        End If

        ' Offline, the result is counted on the grid, and online on the refilled table.
        If (offline = True AndAlso DGV1.RowCount > 0) OrElse (offline = False AndAlso DatabaseDataSet.TabModbus.Rows.Count > 0) Then

            If offline = True Then
                IndBlock = DGV1("BloccoColumn", 0).Value
                SetColorEdit1(True)

            Else
                IndBlock = DatabaseDataSet.TabModbus(0).Blocco
            End If

            TB_B.Text = IndBlock

            Button3.Enabled = Not IndBlock = 1
            Button4.Enabled = Button3.Enabled

            Button5.Enabled = Not IndBlock = MaxBlock
            Button6.Enabled = Button5.Enabled

        Else
            ' No match leaves no current block. IndBlock 0 blocks ButtonM_Click, and the next and
            ' last buttons stay enabled to get back to a real block.
            IndBlock = 0
            TB_B.Clear()

            Button3.Enabled = False
            Button4.Enabled = False

            Button6.Enabled = True
            Button5.Enabled = True


        End If

        ViewRealDesc()

    End Sub


    ''' <summary>
    ''' Shows a hand cursor over the cancel column, which DGV1_CellClick treats as a clear-row
    ''' action.
    ''' </summary>
    Private Sub DGV1_CellMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DGV1.CellMouseMove
        If DGV1.Columns(e.ColumnIndex).Name = CancelColumn.Name Then
            DGV1.Cursor = Cursors.Hand
        Else
            DGV1.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Clears any selection that starts on a read-only cell. Outside edit mode all the edit columns
    ''' are read-only (see EnableEdit1), so nothing stays highlighted there.
    ''' </summary>
    Private Sub DGV1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGV1.SelectionChanged

        If DGV1.SelectedCells.Count > 0 Then
            If DGV1.SelectedCells(0).ReadOnly = True Then DGV1.ClearSelection()
        End If

    End Sub

    Private Sub DGV1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles DGV1.Scroll
        ' Stored so that ButtonA_Click can restore the scroll position after reloading the block.
        ScrollPos1 = DGV1.FirstDisplayedScrollingRowIndex
    End Sub

    ''' <summary>
    ''' A click on the cancel column blanks that row's editable values. Offline the grid cells are
    ''' written. Online the table row with the same index as the grid row is written, and Valore is
    ''' also cleared.
    ''' </summary>
    Private Sub DGV1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV1.CellClick
        If DGV1.Columns(e.ColumnIndex).Name = CancelColumn.Name AndAlso e.RowIndex >= 0 Then
            If offline = True Then

                DGV1("MODBUSColumn", e.RowIndex).Value = ""
                DGV1("MINIMOColumn", e.RowIndex).Value = ""
                DGV1("MASSIMOColumn", e.RowIndex).Value = ""
                DGV1("NOTEColumn", e.RowIndex).Value = ""
                DGV1("ROColumn1", e.RowIndex).Value = False

            Else
                DatabaseDataSet.TabModbus(e.RowIndex).IndVariabile = ""
                DatabaseDataSet.TabModbus(e.RowIndex).Min = ""
                DatabaseDataSet.TabModbus(e.RowIndex).Max = ""
                DatabaseDataSet.TabModbus(e.RowIndex).Note = ""
                DatabaseDataSet.TabModbus(e.RowIndex).Valore = ""
                DatabaseDataSet.TabModbus(e.RowIndex).RO = False
            End If

            DGV1.Refresh()
        End If

        ' Offline, any click on the grid, not only on the cancel column, resets
        ' ModOfflineExported.
        If offline = True Then

            ModOfflineExported = False
        End If
    End Sub


    ''' <summary>
    ''' Paints the five editable columns of every row khaki when Val is True and white otherwise.
    ''' Inside this method the parameter hides the VB Val function.
    ''' </summary>
    Private Sub SetColorEdit1(ByVal Val As Boolean)
        Dim SETOREColor As Color
        If Val = True Then
            SETOREColor = Color.Khaki
        Else
            SETOREColor = Color.White
        End If

        For i As Integer = 1 To DGV1.Rows.Count

            DGV1("MODBUSColumn", i - 1).Style.BackColor = SETOREColor
            DGV1("MINIMOColumn", i - 1).Style.BackColor = SETOREColor
            DGV1("MASSIMOColumn", i - 1).Style.BackColor = SETOREColor
            DGV1("NOTEColumn", i - 1).Style.BackColor = SETOREColor
            DGV1("ROColumn1", i - 1).Style.BackColor = SETOREColor
        Next i
        DGV1.ClearSelection()

    End Sub


    ''' <summary>
    ''' Switches the form between browsing and editing. While editing, slave and block navigation
    ''' and the other action buttons are disabled, the five data columns become writable and the
    ''' cancel column appears. ButtonS and ButtonA are enabled only in this mode.
    ''' </summary>
    Private Sub EnableEdit1(ByVal Val As Boolean)


        GroupBoxNav.Enabled = Not Val
        P_ChangeSlave.Enabled = Not Val

        MODBUSColumn.ReadOnly = Not Val
        MINIMOColumn.ReadOnly = Not Val
        MASSIMOColumn.ReadOnly = Not Val
        NOTEColumn.ReadOnly = Not Val
        ROColumn1.ReadOnly = Not Val

        CancelColumn.Visible = Val

        ButtonOF.Enabled = Not Val
        ButtonSF.Enabled = Not Val

        ButtonM.Enabled = Not Val

        ButtonS.Enabled = Val
        ButtonA.Enabled = Val

        ButtonL.Enabled = Not Val
        ButtonI.Enabled = Not Val
        ButtonR.Enabled = Not Val

    End Sub


    ''' <summary>
    ''' Returns False on the first invalid row. A row with a MINIMO or MASSIMO value must also have
    ''' a MODBUS value, and each non-empty value of the three must be numeric.
    ''' </summary>
    Private Function CheckConf1() As Boolean
        For i As Integer = 1 To DGV1.RowCount
            If Not Convert.ToString(DGV1("MINIMOColumn", i - 1).Value) & Convert.ToString(DGV1("MASSIMOColumn", i - 1).Value) = "" Then
                If Convert.ToString(DGV1("MODBUSColumn", i - 1).Value) = "" Then Return False
            End If

            Try
                ' A cell whose Value is Nothing makes ToString throw, and the Catch below turns
                ' that into False.
                If Not DGV1("MINIMOColumn", i - 1).Value.ToString = "" Then
                    If Not IsNumeric(DGV1("MINIMOColumn", i - 1).Value.ToString) Then Return False
                End If
                If Not DGV1("MASSIMOColumn", i - 1).Value.ToString = "" Then
                    If Not IsNumeric(DGV1("MASSIMOColumn", i - 1).Value.ToString) Then Return False
                End If

                If Not DGV1("MODBUSColumn", i - 1).Value.ToString = "" Then
                    If Not IsNumeric(DGV1("MODBUSColumn", i - 1).Value.ToString) Then Return False
                End If

                ' Assigning Val results to a UShort throws OverflowException outside 0 to 65535,
                ' which the Catch turns into False. Example: MODBUS "70000" or MASSIMO "-1" fails,
                ' while empty cells give Val 0 and pass.
                Dim k As UShort

                k = Val(DGV1("MINIMOColumn", i - 1).Value.ToString)
                ' MINIMO must be 16 or less: "20" fails and "16" passes.
                If k > 16 Then Return False
                k = Val(DGV1("MASSIMOColumn", i - 1).Value.ToString)


                k = Val(DGV1("MODBUSColumn", i - 1).Value.ToString)

            Catch

                Return False
            End Try
        Next i
        Return True
    End Function


    ''' <summary>
    ''' Editing needs a current block. IndBlock is 0 after a radio filter with no matches.
    ''' </summary>
    Private Sub ButtonM_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonM.Click
        If IndBlock = 0 Then Exit Sub
        EnableEdit1(True)
        SetColorEdit1(True)
    End Sub


    ''' <summary>
    ''' Leaves edit mode without saving. When the form's dataset has changes, the block is loaded
    ''' again through FillBlock.
    ''' </summary>
    Private Sub ButtonA_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonA.Click
        EnableEdit1(False)
        SetColorEdit1(False)

        If DatabaseDataSet.HasChanges Then

            FillBlock()

            Try

                ' ScrollPos1 may point past the reloaded rows, so a failed assignment is ignored
                ' and the grid keeps its default position.
                DGV1.FirstDisplayedScrollingRowIndex = ScrollPos1

            Catch

            End Try
        End If
    End Sub


    ''' <summary>
    ''' Saves only after CheckConf1 passes. On failure the form shows the message and stays in edit
    ''' mode.
    ''' </summary>
    Private Sub ButtonS_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonS.Click
        If Not CheckConf1() Then MsgBox(SetMenu.QWE(68), MsgBoxStyle.Critical) : Exit Sub
        EnableEdit1(False)
        SetColorEdit1(False)
        If DatabaseDataSet.HasChanges Then

            ' Writes the form's table back through Form1's adapter, then reloads Form1's own table
            ' with FillOrd, so the offline filters and FillGen see the saved data.
            Form1.TabModbusTableAdapter.Update(DatabaseDataSet.TabModbus)
            Form1.TabModbusTableAdapter.FillOrd(Form1.DatabaseDataSet.TabModbus)

        End If
    End Sub

#End Region


End Class
