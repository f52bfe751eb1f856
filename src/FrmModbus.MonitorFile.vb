' Reads a slave's variable table over the serial link, writes edited values back, erases them, and
' saves or loads the same table as a configuration file. Each slave owns a 270-row area in the
' shared Form1 TabModbus table, found by stepping through the table in 270-row strides. A read
' decodes 12-byte records into that area by block and variable index, and a write sends one frame
' per selected grid row, using the same value encodings. Configuration files hold 1350
' semicolon-separated fields, five per row (IndVariabile, Min, Max, Note, RO); files of 1000 or
' 1150 fields are padded to that size on load. The serial actions disable the action buttons first
' and enable them again on every exit path, so no second transfer can start while one is running.
Imports System.IO
Imports System.Text
Imports System.Math

Partial Public Class FrmModbus
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Serves both the one-shot read (ButtonLG) and the monitor toggle (ButtonLGM). Clicking
    ''' ButtonLGM while LabelMonitor is visible only hides the label and returns; the loop below
    ''' repeats only while that label is visible, so hiding it is what stops monitoring.
    ''' </summary>
    Private Sub ButtonLGM_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonLGM.Click, ButtonLG.Click

        ' sender is an Object, so the control is identified by its late-bound name rather than by
        ' reference.
        If sender.name = ButtonLGM.Name Then
            If Not LabelMonitor.Visible Then
                LabelMonitor.Visible = True
            Else
                LabelMonitor.Visible = False
                Exit Sub

            End If
        Else
            'su comando - bottone premuto -> click
            'pause monitor
            ButtonLGM.Enabled = False
        End If

        ButtonLG.Enabled = False
        P_ChangeSlave.Enabled = False
        ButtonVM.Enabled = False
        ButtonVI.Enabled = False
        B_Excel.Enabled = False
        ButtonIG.Enabled = False
        ButtonRA.Enabled = False

        Functions.CursorON(True, "")

        Dim scrollpos As Short
        ' Finds the first row of this slave's 270-row area. For example, with 540 rows and the
        ' slave in the second area, the check at 0 fails and the one at 270 matches, so scrollpos
        ' is 270.
        For scrollpos = 0 To Form1.DatabaseDataSet.TabModbus.Rows.Count - 1 Step 270
            If Form1.DatabaseDataSet.TabModbus(scrollpos).IndSlave = IndSlave Then
                Exit For
            End If
        Next

        Dim i, k As Integer
        Dim dato() As Byte
        Dim id_block, id_var As Byte
        Dim v_IndVariabile, v_Max, v_Min As Integer
        Dim v_Valore As String
        Dim offset As UShort


        'do
        Do
            ' comando Start Read
            Seriale.DatiTX.Add(CByte(0))
            'matricola Master
            Functions.LoadString(VarGlobal.MATRICOLA_MASTER, 7)
            'matricola Slave
            Seriale.DatiTX.Add(IndSlave)
            Seriale.DatiTX.Add(TipoSlave)
            'matricola macchina
            Functions.LoadString("M" & Chr(TipoSlave) & Functions.GetPreM(IndSlave) & LabelM.Text, 7)
            'indice blocco
            Seriale.DatiTX.Add(CByte(0))


            ' On a send failure the cursor is restored here, so the jump skips the CursorOFF after
            ' the loop and lands on the shared exit that enables the buttons again.
            If Not Seriale.SendCommand(0, 66, True, False) Then
                Functions.CursorOFF(True, True)
                Functions.ShowMsgBoxError(Nothing)
                GoTo exitserialeok
            End If

            ' Every field of the slave's area is blanked before filling. Variables the device no
            ' longer reports therefore show empty instead of a value left over from the previous
            ' pass.
            For k = scrollpos To scrollpos + 269
                Form1.DatabaseDataSet.TabModbus(k).IndVariabile = ""
                Form1.DatabaseDataSet.TabModbus(k).Min = ""
                Form1.DatabaseDataSet.TabModbus(k).Max = ""
                Form1.DatabaseDataSet.TabModbus(k).Valore = ""
            Next


            ' Record layout: byte 0 block, byte 1 variable (1-based), bytes 2-3, 4-5 and 6-7 are
            ' little-endian IndVariabile, Min and Max, and bytes 8-11 hold the value. Short
            ' records are zero-extended to 12 bytes, so missing bytes read as 0. For example,
            ' 0x34,0x12 in bytes 2-3 gives 4660.
            For i = 1 To Seriale.DatiRX.Count
                dato = Seriale.DatiRX.Item(i - 1)
                If dato.Length < 12 Then ReDim Preserve dato(11)
                id_block = CByte(dato(0))
                id_var = CByte(dato(1))
                v_IndVariabile = CInt(dato(2) + dato(3) * 256)
                v_Min = CInt(dato(4) + dato(5) * 256)
                v_Max = CInt(dato(6) + dato(7) * 256)
                v_Valore = ""
                ' All four value bytes equal to 0xFF mean "no value", and Valore stays empty.
                If dato(8) <> &HFF OrElse dato(9) <> &HFF OrElse dato(10) <> &HFF OrElse dato(11) <> &HFF Then

                    Select Case TipoSlave
                        Case 6 'jalneLor Autofocus
                            Select Case id_block
                                ' Blocks 1-12 carry a 16-bit unsigned value. Blocks 13-15 carry a
                                ' 32-bit one, and the L suffix makes the top term Long so the sum
                                ' cannot overflow Integer. For example, bytes 0,0,0,0x80 give
                                ' 2147483648.
                                Case 1 To 12
                                    v_Valore = CStr(CInt(dato(8) + dato(9) * 256))
                                Case 13 To 15
                                    v_Valore = CStr(dato(8) + dato(9) * 256 + dato(10) * 65536 + dato(11) * 16777216L)
                            End Select
                        Case 7 'jalneLor FPh
                            ' For type 7, the block decides how many decimals are shown. Blocks
                            ' 1-5 hold a 4-byte single read with BitConverter, and blocks 6-10
                            ' hold a 2-byte FPh value converted by Functions.FPh2Num. Other
                            ' blocks, and slave types other than 6 and 7, leave Valore empty.
                            Dim fmt As String = ""
                            Select Case id_block
                                Case 1, 4, 6, 9
                                    fmt = "0"
                                Case 2, 7
                                    fmt = "0.0"
                                Case 3, 5, 8, 10
                                    fmt = "0.00"
                            End Select

                            Select Case id_block
                                Case 1 To 5
                                    Dim b(3) As Byte
                                    Array.Copy(dato, 8, b, 0, 4)
                                    v_Valore = Format(BitConverter.ToSingle(b, 0), fmt)
                                Case 6 To 10
                                    Dim valFPh1 As UShort = CUShort(dato(8) + dato(9) * 256)
                                    v_Valore = Format(Functions.FPh2Num(valFPh1), fmt)

                            End Select

                    End Select

                End If

                ' Start row of each block inside the slave's area. The block sizes are
                ' 20,20,10,10,10,20,20,10,10,10,50,50,10,10,10, which add up to 270. Records with
                ' an unknown block are skipped.
                Select Case id_block
                    Case 1
                        offset = 0
                    Case 2
                        offset = 20
                    Case 3
                        offset = 40
                    Case 4
                        offset = 50
                    Case 5
                        offset = 60
                    Case 6
                        offset = 70
                    Case 7
                        offset = 90
                    Case 8
                        offset = 110
                    Case 9
                        offset = 120
                    Case 10
                        offset = 130
                    Case 11
                        offset = 140
                    Case 12
                        offset = 190
                    Case 13
                        offset = 240
                    Case 14
                        offset = 250
                    Case 15
                        offset = 260
                    Case Else
                        Continue For
                End Select
                ' Rejects variable 0 and any variable that would land past row 269 of the area.
                ' For example, block 12 variable 3 gives 190+2 = 192, which is row scrollpos+192.
                If id_var < 1 OrElse CInt(offset) + id_var - 1 > 269 Then Continue For
                offset = CUShort(offset + (id_var - 1))

                Form1.DatabaseDataSet.TabModbus(scrollpos + offset).IndVariabile = CStr(v_IndVariabile)
                Form1.DatabaseDataSet.TabModbus(scrollpos + offset).Min = CStr(v_Min)
                Form1.DatabaseDataSet.TabModbus(scrollpos + offset).Max = CStr(v_Max)

                ' An exception from storing the value is swallowed, so the remaining records are
                ' still stored.
                Try
                    Form1.DatabaseDataSet.TabModbus(scrollpos + offset).Valore = v_Valore
                Catch
                End Try

            Next

            ' Each pass refreshes the grid and restores the previous scroll row, ignoring an
            ' out-of-range ScrollPos2. It then flashes the border and saves the table to the
            ' database through the adapter.
            FillGen()
            DGV2.ClearSelection()
            Try
                DGV2.FirstDisplayedScrollingRowIndex = CInt(ScrollPos2)
            Catch
            End Try

            Functions.FlashBorder(DGV2, "Lime", 10, 0.5)
            Form1.TabModbusTableAdapter.Update(Form1.DatabaseDataSet.TabModbus)

            ' Monitor mode pauses between polls. A ButtonLG read leaves the label hidden, because
            ' ButtonLG is disabled while monitoring, so the loop runs exactly once.
            If sender.name = ButtonLGM.Name Then
                Functions.Wait(1)

            End If

        Loop While LabelMonitor.Visible

        Functions.CursorOFF(True, True)

' Shared exit for normal completion and for send failures.
exitserialeok:


        'activate button refresh
        ButtonLG.Enabled = True
        ButtonLGM.Enabled = True
        P_ChangeSlave.Enabled = True
        ButtonVM.Enabled = True
        ButtonVI.Enabled = True
        ButtonIG.Enabled = True
        ButtonRA.Enabled = True
        B_Excel.Enabled = True

    End Sub

    'salva configurazione
    Private Sub ButtonIG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonIG.Click

        ' With an empty grid nothing happens. Otherwise WriteCfg runs with every action button
        ' disabled and the buttons are enabled again afterwards.
        If DGV2.RowCount = 0 Then Exit Sub

        ButtonLG.Enabled = False
        ButtonLGM.Enabled = False
        P_ChangeSlave.Enabled = False
        ButtonVM.Enabled = False
        ButtonVI.Enabled = False
        B_Excel.Enabled = False
        ButtonIG.Enabled = False
        ButtonRA.Enabled = False

        WriteCfg()

        ButtonLG.Enabled = True
        ButtonLGM.Enabled = True
        P_ChangeSlave.Enabled = True
        ButtonVM.Enabled = True
        ButtonVI.Enabled = True
        ButtonIG.Enabled = True
        ButtonRA.Enabled = True
        B_Excel.Enabled = True

    End Sub

    ''' <summary>
    ''' Writes selected values to the device. The first pass returns early, with the buttons
    ''' untouched, unless at least one row is editable (RO false), checked, and has a non-empty
    ''' value. The second pass sends one Write Bulk frame for each such row.
    ''' </summary>
    Private Sub ButtonVI_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonVI.Click

        If DGV2.RowCount = 0 Then Exit Sub

        Dim found As Boolean = False

        For i = 1 To DGV2.RowCount
            If DGV2("ROColumn2", i - 1).Value = False AndAlso _
                CBool(DGV2("CBColumn2", i - 1).Value) AndAlso _
                DGV2("ValoreColumn2", i - 1).Value.ToString <> "" Then
                found = True
                Exit For
            End If
        Next

        If Not found Then Exit Sub

        ButtonLG.Enabled = False
        ButtonLGM.Enabled = False
        P_ChangeSlave.Enabled = False
        ButtonVM.Enabled = False
        ButtonVI.Enabled = False
        B_Excel.Enabled = False
        ButtonIG.Enabled = False
        ButtonRA.Enabled = False

        Functions.CursorON(True, "")

        DGV2.FirstDisplayedScrollingRowIndex = 0
        For i = 1 To DGV2.RowCount
            If DGV2("ROColumn2", i - 1).Value = False AndAlso _
                CBool(DGV2("CBColumn2", i - 1).Value) AndAlso _
                DGV2("ValoreColumn2", i - 1).Value.ToString <> "" Then

                ' comando Write Bulk
                Seriale.DatiTX.Add(CByte(3))
                'matricola Master
                Functions.LoadString(VarGlobal.MATRICOLA_MASTER, 7)
                'matricola Slave
                Seriale.DatiTX.Add(IndSlave)
                Seriale.DatiTX.Add(TipoSlave)
                'matricola macchina
                Functions.LoadString("M" & Chr(TipoSlave) & Functions.GetPreM(IndSlave) & LabelM.Text, 7)
                ' After the same header as a read, the frame carries the row's block and parameter
                ' index, followed by the value bytes.
                Dim id_block = CByte(DGV2("BloccoColumn2", i - 1).Value)
                Seriale.DatiTX.Add(id_block)
                Seriale.DatiTX.Add(CByte(DGV2("ParametroColumn2", i - 1).Value))

                Dim variable = DGV2("ValoreColumn2", i - 1).Value.ToString

                ' Encoding mirrors the read decoding. Type 6 converts the text to ULong and loads
                ' 4 bytes, type 7 blocks 1-5 add the four bytes of a Single, and type 7 blocks
                ' 6-10 add two bytes from Functions.Num2FPh.
                Try
                    Select Case TipoSlave
                        Case 6 'jalneLor Autofocus
                            Dim u_l As ULong = variable
                            Functions.LoadNumeric(u_l, 4)
                        Case 7 'jalneLor FPh
                            Select Case id_block
                                Case 1 To 5
                                    Dim b As Byte() = BitConverter.GetBytes(CSng(variable))
                                    Seriale.DatiTX.Add(b(0))
                                    Seriale.DatiTX.Add(b(1))
                                    Seriale.DatiTX.Add(b(2))
                                    Seriale.DatiTX.Add(b(3))
                                Case 6 To 10
                                    Dim b As Byte() = BitConverter.GetBytes(Functions.Num2FPh(CDec(variable)))
                                    Seriale.DatiTX.Add(b(0))
                                    Seriale.DatiTX.Add(b(1))
                            End Select

                    End Select
                Catch ex As Exception
                    ' Text that cannot be converted lands here. The partially built frame is
                    ' discarded so it is not sent with a later command, and rows already sent
                    ' remain written on the device.
                    Seriale.DatiTX.Clear()
                    Functions.CursorOFF(True, True)
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                    Functions.SetDGVColor(DGV2, Color.White)
                    GoTo exitserialeok
                End Try

                ' A failed send stops the remaining rows. Earlier rows were already sent and are
                ' marked green.
                If Not Seriale.SendCommand(0, 66, False, False) Then
                    Functions.CursorOFF(True, True)
                    Functions.ShowMsgBoxError(Nothing)
                    Functions.SetDGVColor(DGV2, Color.White)
                    GoTo exitserialeok
                End If

                ' Marks the sent value, and once past row 27 scrolls so the current row stays in
                ' view. For example, at i = 30 the first displayed row becomes 3.
                DGV2("ValoreColumn2", i - 1).Style.BackColor = Color.YellowGreen
                If i > 27 Then
                    DGV2.FirstDisplayedScrollingRowIndex = i - 27
                End If
            End If
        Next

        Functions.CursorOFF(True, True)

        Functions.Wait(0.5)
        Functions.FlashBorder(DGV2, "Lime", 10, 0.5)

        ' Cell colors are reset to white after the final flash.
        Functions.SetDGVColor(DGV2, Color.White)

exitserialeok:


        'activate button refresh
        ButtonLG.Enabled = True
        ButtonLGM.Enabled = True
        P_ChangeSlave.Enabled = True
        ButtonVM.Enabled = True
        ButtonVI.Enabled = True
        ButtonIG.Enabled = True
        ButtonRA.Enabled = True
        B_Excel.Enabled = True

    End Sub

    ''' <summary>
    ''' After the QWE(391) confirmation, sends command 4 followed by the master identifier only,
    ''' with no slave or machine fields. If the send fails, the table is left untouched.
    ''' </summary>
    Private Sub ButtonRA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonRA.Click

        If DGV2.RowCount = 0 Then Exit Sub

        Dim minPar = SetMenu.QWE(391)

        If MsgBox(minPar, MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub

        ButtonLG.Enabled = False
        ButtonLGM.Enabled = False
        P_ChangeSlave.Enabled = False
        ButtonVM.Enabled = False
        ButtonVI.Enabled = False
        B_Excel.Enabled = False
        ButtonIG.Enabled = False
        ButtonRA.Enabled = False

        Functions.CursorON(True, "")

        ' comando Delete_All
        Seriale.DatiTX.Add(CByte(4))

        'matricola Master
        Functions.LoadString(VarGlobal.MATRICOLA_MASTER, 7)

        If Not Seriale.SendCommand(0, 66, False, False) Then
            Functions.CursorOFF(True, True)
            Functions.ShowMsgBoxError(Nothing)
        Else
            Functions.CursorOFF(True, True)
            Functions.FlashBorder(DGV2, "Lime", 10, 0.5)

            Dim scrollpos As Short
            For scrollpos = 0 To Form1.DatabaseDataSet.TabModbus.Rows.Count - 1 Step 270
                If Form1.DatabaseDataSet.TabModbus(scrollpos).IndSlave = IndSlave Then
                    Exit For
                End If
            Next

            ' Unlike a read, this also clears Note and RO, so the slave's whole 270-row area is
            ' reset before it is saved to the database.
            For k = scrollpos To scrollpos + 269
                Form1.DatabaseDataSet.TabModbus(k).IndVariabile = ""
                Form1.DatabaseDataSet.TabModbus(k).Min = ""
                Form1.DatabaseDataSet.TabModbus(k).Max = ""
                Form1.DatabaseDataSet.TabModbus(k).Valore = ""
                Form1.DatabaseDataSet.TabModbus(k).Note = ""
                Form1.DatabaseDataSet.TabModbus(k).RO = False
            Next

            FillGen()
            Form1.TabModbusTableAdapter.Update(Form1.DatabaseDataSet.TabModbus)
        End If


        'activate button refresh
        ButtonLG.Enabled = True
        ButtonLGM.Enabled = True
        P_ChangeSlave.Enabled = True
        ButtonVM.Enabled = True
        ButtonVI.Enabled = True
        ButtonIG.Enabled = True
        ButtonRA.Enabled = True
        B_Excel.Enabled = True

    End Sub

    ''' <summary>
    ''' The header checkbox sets the selection cell of every grid row to its own state.
    ''' </summary>
    Private Sub CB1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB1.CheckedChanged
        Dim i As Integer
        For i = 1 To DGV2.RowCount
            DGV2("CBColumn2", i - 1).Value = CB1.Checked
        Next

    End Sub

    Private Sub DGV2_ColumnWidthChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewColumnEventArgs) Handles DGV2.ColumnWidthChanged

        ' Keeps CB1 horizontally centered on the column width. For example, a 60-pixel column with
        ' a 14-pixel CB1 gives DGV2.Left + 23.
        If e.Column.Name = "CBColumn2" Then CB1.Left = CInt(DGV2.Left + (e.Column.Width - CB1.Width) / 2)

    End Sub

    'Ripristina configurazione
    Private Sub ButtonOF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOF.Click

        OpenFileDialogCFG.InitialDirectory = VarGlobal.DirSettings

        If OpenFileDialogCFG.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Dim vetv As String = ""
        Dim vet() As String
        Try
            vetv = File.ReadAllText(OpenFileDialogCFG.FileName)
            ' Fields are split on ";" and read in groups of five per row.
            vet = Split(vetv, ";")
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical)
            Exit Sub
        End Try


        Dim id_block As UShort

        'verifica che non sia un vecchio cfg
        If vet.Count = 1000 Then
            ' A 1000-field file holds 200 rows. It is extended to 1150 fields by adding 30 empty
            ' rows with RO "0" at the end, which then makes the next check apply.
            ReDim Preserve vet(1149)
            For i = 1000 To 1145 Step 5
                vet(i) = ""
                vet(i + 1) = ""
                vet(i + 2) = ""
                vet(i + 3) = ""
                vet(i + 4) = "0"
            Next
        End If

        'verifica che non sia un penultimo cfg
        If vet.Count = 1150 Then
            ' A 1150-field file holds 230 rows. Ten empty rows (50 fields) are inserted at fields
            ' 50, 150, 400 and 500, each position counted in the already-extended list, giving
            ' 1350 fields, which is 270 rows.
            Dim vetadd(49) As String
            For i = 0 To 45 Step 5
                vetadd(i) = ""
                vetadd(i + 1) = ""
                vetadd(i + 2) = ""
                vetadd(i + 3) = ""
                vetadd(i + 4) = "0"
            Next
            Dim veto As New List(Of String)(vet)
            veto.InsertRange(50, vetadd)
            veto.InsertRange(150, vetadd)
            veto.InsertRange(400, vetadd)
            veto.InsertRange(500, vetadd)
            vet = veto.ToArray
        End If

        ' Validation stops, without rejecting the file, at the first row that has a Min or Max but
        ' no IndVariabile. Val turns any text into a number, so only values outside 0-65535 make
        ' CUShort throw and abort the load with message QWE(137); the id_block variable serves
        ' only as the conversion target.
        For i = 0 To 1349 Step 5

            If (vet(i + 1) <> "" OrElse vet(i + 2) <> "") AndAlso vet(i) = "" Then Exit For

            Try
                id_block = CUShort(Val(vet(i)))
                id_block = CUShort(Val(vet(i + 1)))
                id_block = CUShort(Val(vet(i + 2)))
            Catch ex As Exception
                MsgBox(SetMenu.QWE(137), MsgBoxStyle.Critical)
                Exit Sub
            End Try

        Next

        ' Block navigation is reset to block 1 before the table is reloaded.
        IndBlock = 1
        TB_B.Text = "1"
        Button3.Enabled = False
        Button4.Enabled = False
        Button6.Enabled = True
        Button5.Enabled = True

        If VarGlobal.offline Then

            For i = 0 To 1349 Step 5
                ' Offline, rows start at 0, and row i/5 takes fields i to i+4. For example, i = 15
                ' fills row 3.
                Form1.DatabaseDataSet.TabModbus(i / 5).IndVariabile = vet(i)
                Form1.DatabaseDataSet.TabModbus(i / 5).Min = vet(i + 1)
                Form1.DatabaseDataSet.TabModbus(i / 5).Max = vet(i + 2)
                Form1.DatabaseDataSet.TabModbus(i / 5).Note = vet(i + 3)
                Form1.DatabaseDataSet.TabModbus(i / 5).RO = CBool(vet(i + 4))
            Next

            FillBlock()

            SetColorEdit1(True)

        Else

            Dim j As Short
            For j = 0 To Form1.DatabaseDataSet.TabModbus.Rows.Count - 1 Step 270
                If Form1.DatabaseDataSet.TabModbus(j).IndSlave = IndSlave Then
                    ' Online, the loop uses the slave's area start j. The field index is i-j and
                    ' the row is i-4*(i-j)/5 = j+(i-j)/5; for example, j = 270 and i = 285 give
                    ' field 15 and row 273.
                    For i = j To j + 1349 Step 5
                        Form1.DatabaseDataSet.TabModbus(i - 4 * (i - j) / 5).IndVariabile = vet(i - j)
                        Form1.DatabaseDataSet.TabModbus(i - 4 * (i - j) / 5).Min = vet(i - j + 1)
                        Form1.DatabaseDataSet.TabModbus(i - 4 * (i - j) / 5).Max = vet(i - j + 2)
                        Form1.DatabaseDataSet.TabModbus(i - 4 * (i - j) / 5).Note = vet(i - j + 3)
                        Form1.DatabaseDataSet.TabModbus(i - 4 * (i - j) / 5).RO = CBool(vet(i - j + 4))
                    Next
                    'aggiorna db
                    Form1.TabModbusTableAdapter.Update(Form1.DatabaseDataSet.TabModbus)
                End If
            Next

            FillBlock()
        End If


        SetRadioButton()
        ViewRealDesc()

        ' Online, the grid is refreshed and the user may push the loaded values to the device with
        ' WriteCfg. Offline, the grid is rebound to show only rows with a non-empty IndVariabile.
        If Not VarGlobal.offline Then
            FillGen()
            DGV2.ClearSelection()
            If MsgBox(SetMenu.QWE(527), MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ButtonLG.Enabled = False
                ButtonLGM.Enabled = False
                P_ChangeSlave.Enabled = False
                ButtonVM.Enabled = False
                ButtonVI.Enabled = False
                ButtonIG.Enabled = False

                WriteCfg()

                ButtonLG.Enabled = True
                ButtonLGM.Enabled = True
                P_ChangeSlave.Enabled = True
                ButtonVM.Enabled = True
                ButtonVI.Enabled = True
                ButtonIG.Enabled = True

            End If
        Else
            DGV2.DataSource = New System.Data.DataView(Form1.DatabaseDataSet.TabModbus, "IndVariabile <> ''", "", System.Data.DataViewRowState.CurrentRows)
        End If


    End Sub

    Private Sub ButtonSF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSF.Click

        ' Offline data must pass CheckConf1 before it can be saved.
        If VarGlobal.offline AndAlso Not CheckConf1() Then
            MsgBox(SetMenu.QWE(68), MsgBoxStyle.Critical)
            Exit Sub
        End If

        SaveFileDialogCFG.InitialDirectory = VarGlobal.DirSettings

        If SaveFileDialogCFG.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Dim str As String = ""
        Dim i As Integer

        ' Writes 270 rows of five fields, each field followed by ";", and the last separator is
        ' dropped, giving the 1350 fields the loader expects. CByte(True) is 255 in VB, which
        ' CBool reads back as True.
        If VarGlobal.offline Then
            For i = 0 To 269
                str &= Form1.DatabaseDataSet.TabModbus(i).IndVariabile & ";" & Form1.DatabaseDataSet.TabModbus(i).Min & ";" & Form1.DatabaseDataSet.TabModbus(i).Max & ";" & Form1.DatabaseDataSet.TabModbus(i).Note & ";" & CByte(Form1.DatabaseDataSet.TabModbus(i).RO).ToString & ";"
            Next
        Else
            ' Online, the rows are the ones selected by this slave's IndSlave, taken in the order
            ' Select returns them.
            Dim mod_rows = Form1.DatabaseDataSet.TabModbus.Select("IndSlave = " & IndSlave.ToString)
            For i = 0 To 269
                str &= mod_rows(i).Item("IndVariabile").ToString & ";" & mod_rows(i).Item("Min").ToString & ";" & mod_rows(i).Item("Max").ToString & ";" & mod_rows(i).Item("Note").ToString & ";" & CByte(mod_rows(i).Item("RO")).ToString & ";"
            Next
        End If

        str = str.Remove(str.Length - 1, 1)

        Try
            File.WriteAllText(SaveFileDialogCFG.FileName, str)
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        ' Records that offline data was exported.
        If VarGlobal.offline Then ModOfflineExported = True

    End Sub

    Private Sub B_Excel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Excel.Click

        ' Exports the grid as CSV through Functions.PrintCSV, and does nothing when the grid is
        ' empty.
        If DGV2.RowCount = 0 Then Exit Sub

        Dim coll As New Collection

        coll.Add(DGV2)
        Functions.PrintCSV(coll, True, "", False, True, False)

    End Sub

End Class
