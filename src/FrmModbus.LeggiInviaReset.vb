' Exchanges a slave's Modbus mapping table with the device and lets the user view, edit and save
' it. Every exchange puts a frame into DatiTX and sends it with SendCommand. The frame begins with
' a command code, then the master serial, IndSlave, TipoSlave, a label string and a block number.
' Reading uses code 0 and decodes the DatiRX replies into TabModbus. Writing sends a code 2 frame
' for the block and then one code 1 frame per row, and a reset sends only the code 2 frame and
' blanks the table. DGV2 has an edit mode with validation before saving to the database.
Imports System.Threading
Imports System.Math

Partial Public Class FrmModbus
    Inherits System.Windows.Forms.Form

    'Modbus
    Dim IndSlave As Byte
    ''' <summary>
    ''' The values 6 and 7 select how ButtonL_Click decodes values and how CheckConf2 validates
    ''' them. For any other type, values stay empty on read and get only the numeric check.
    ''' </summary>
    Dim TipoSlave As Byte
    ''' <summary>
    ''' While this is 0, the read, send and reset handlers return at once without touching the
    ''' slave.
    ''' </summary>
    Dim IndBlock As Byte = 1 'Indice Blocco da caricare
    Dim ScrollPos2 As Integer            'Posizione dello scroll
    Dim ScrollPos1 As Integer
    ''' <summary>
    ''' True while code sets the format radio buttons, so their CheckedChanged does not refilter;
    ''' it starts True because InitializeComponent checks some of them, and Load clears it.
    ''' </summary>
    Dim NoWrite As Boolean = True
    ''' <summary>
    ''' Addresses of the slaves of this window's type, in the order Load finds them.
    ''' </summary>
    Dim ListSlave As New List(Of Byte)
    ''' <summary>
    ''' Upper bound of the block loop in WriteCfg. With 0, no code 2 frames are sent before the
    ''' rows.
    ''' </summary>
    Dim MaxBlock As Byte

    Friend WithEvents GroupBoxNav As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ButtonLG As System.Windows.Forms.Button
    Friend WithEvents DGV1 As System.Windows.Forms.DataGridView
    Friend WithEvents DatabaseDataSet As lorvaDex.DatabaseDataSet
    Friend WithEvents P_ChangeSlave As System.Windows.Forms.Panel
    Friend WithEvents LabelM As System.Windows.Forms.Label
    Friend WithEvents DGV2 As System.Windows.Forms.DataGridView
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ButtonVI As System.Windows.Forms.Button
    Friend WithEvents ButtonVA As System.Windows.Forms.Button
    Friend WithEvents ButtonVS As System.Windows.Forms.Button
    Friend WithEvents ButtonVM As System.Windows.Forms.Button
    Friend WithEvents B_Excel As System.Windows.Forms.Button
    Friend WithEvents ButtonLGM As System.Windows.Forms.Button
    Friend WithEvents ButtonIG As System.Windows.Forms.Button


    'Leggi tutta configurazione
    Private Sub ButtonL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonL.Click
        If IndBlock = 0 Then Exit Sub
        ' Navigation, slave change and the page panel stay locked for the whole exchange. Both the
        ' success path and the failure path reach Fine, which unlocks them.
        GroupBoxNav.Enabled = False
        Panel2.Enabled = False
        P_ChangeSlave.Enabled = False
        CursorON(True, "")

        'Invio comando lettura
        DatiTX.Add(0)
        ' The header after the command code is: master serial as 7 characters, slave address,
        ' slave type, then a 7-character label built from "M", the type as a character, GetPreM of
        ' the address and LabelM.Text, and finally the block. ButtonI_Click, ButtonR_Click and
        ' WriteCfg build the same header.
        LoadString(MATRICOLA_MASTER, 7)
        DatiTX.Add(IndSlave)
        DatiTX.Add(TipoSlave)

        LoadString("M" & Chr(TipoSlave) & GetPreM(IndSlave) & LabelM.Text, 7)
        DatiTX.Add(IndBlock)

        ' Only the read passes True as the third argument, and only the read consumes DatiRX
        ' afterwards.
        If Not SendCommand(0, 66, True, False) Then   'INVIO COMANDO E RICEZIONE
            CursorOFF(True, True)
            ShowMsgBoxError(Nothing)
            GoTo Fine
        End If

        'Pulisco DB
        Dim i As Integer
        ' All rows are blanked first, so a row the slave does not return ends up empty rather than
        ' keeping old data.
        For i = 1 To DatabaseDataSet.TabModbus.Rows.Count
            DatabaseDataSet.TabModbus(i - 1).IndVariabile = ""
            DatabaseDataSet.TabModbus(i - 1).Min = ""
            DatabaseDataSet.TabModbus(i - 1).Max = ""
            DatabaseDataSet.TabModbus(i - 1).Valore = ""
        Next

        'Aggiorno DB
        Dim Buffer() As Byte
        Dim Indice As Byte
        Dim Block As Byte
        Dim IndVar As Integer
        Dim VarMin, VarMax As Integer
        Dim Valore As String
        For i = 1 To DatiRX.Count
            Buffer = DatiRX(i - 1)
            ' Short replies are padded with zero bytes to 12, so the fixed offsets below never run
            ' past the end.
            If Buffer.Length < 12 Then ReDim Preserve Buffer(11)

            Indice = Buffer(0)
            Block = Buffer(1)
            ' Two-byte fields are little-endian: low byte first. For example, bytes 0x10, 0x27
            ' give 16 + 39*256 = 10000.
            IndVar = Buffer(2) + Buffer(3) * 256
            VarMin = Buffer(4) + Buffer(5) * 256
            VarMax = Buffer(6) + Buffer(7) * 256
            Valore = ""

            'Valore
            If Buffer(8) <> 255 OrElse Buffer(9) <> 255 OrElse Buffer(10) <> 255 OrElse Buffer(11) <> 255 Then
                Select Case TipoSlave
                    Case 6  'jalneLor
                        Select Case Indice
                            Case 1 To 12
                                'Intero
                                Valore = Buffer(8) + Buffer(9) * 256
                            Case 13 To 15
                                'Intero long
                                Valore = Buffer(8) + Buffer(9) * 256 + Buffer(10) * 65536 + CLng(Buffer(11)) * 16777216
                            Case Else
                                Exit Select
                        End Select
                    Case 7  'eReg
                        Dim MyFormat As String = ""
                        Select Case Indice
                            ' Display decimals by index: 1, 4, 6 and 9 are whole numbers, 2 and 7
                            ' get one decimal, and 3, 5, 8 and 10 get two. CheckConf2 applies the
                            ' same table keyed by block.
                            Case 1, 4, 6, 9
                                MyFormat = "0"
                            Case 2, 7
                                MyFormat = "0.0"
                            Case 3, 5, 8, 10
                                MyFormat = "0.00"
                            Case Else
                                Exit Select
                        End Select

                        Select Case Indice
                            Case 1 To 5
                                'Float
                                Dim v(3) As Byte
                                ' Bytes 8 to 11 are read as a 4-byte Single in the machine's byte
                                ' order.
                                Array.Copy(Buffer, 8, v, 0, 4)
                                Valore = Format(BitConverter.ToSingle(v, 0), MyFormat)
                            Case 6 To 10
                                'Fixed point
                                Dim FPh As UShort = Buffer(8) + Buffer(9) * 256
                                Valore = Format(FPh2Num(FPh), MyFormat)
                            Case Else
                                Exit Select
                        End Select
                    Case Else
                        Exit Select
                End Select
            End If

            ' The target row is chosen by the block byte, with block 1 going to row 0. The
            ' decoding above was chosen by the index byte.
            DatabaseDataSet.TabModbus(Block - 1).IndVariabile = IndVar
            DatabaseDataSet.TabModbus(Block - 1).Min = VarMin
            DatabaseDataSet.TabModbus(Block - 1).Max = VarMax
            ' If the string does not fit the Valore column, the cell keeps its cleared value and
            ' the loop goes on.
            Try
                DatabaseDataSet.TabModbus(Block - 1).Valore = Valore
            Catch
                'Errore conversione valore, lascio valore default
            End Try
        Next

        'Update DB Modbus dal CE al SDF
        Try
            ' Saves this form's copy of the table through Form1's adapter, then reloads Form1's
            ' own TabModbus in FillOrd order.
            Form1.TabModbusTableAdapter.Update(DatabaseDataSet.TabModbus)
            Form1.TabModbusTableAdapter.FillOrd(Form1.DatabaseDataSet.TabModbus)
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try

        CursorOFF(True, True)
        ' The green flash is reached only after a successful read.
        FlashBorder(DGV1, "Lime", 10, 0.5)

Fine:
        GroupBoxNav.Enabled = True
        Panel2.Enabled = True
        P_ChangeSlave.Enabled = True
    End Sub


    'Invia tutta configurazione
    Private Sub ButtonI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonI.Click
        If IndBlock = 0 Then Exit Sub
        GroupBoxNav.Enabled = False
        Panel2.Enabled = False
        P_ChangeSlave.Enabled = False
        CursorON(True, "")
        ' Starts at the top so the per-row scrolling below can follow the progress.
        DGV1.FirstDisplayedScrollingRowIndex = 0

        'Invio comando scrittura
        DatiTX.Add(2)
        ' Same code 2 frame that ButtonR_Click sends as the page reset. The rows then follow one
        ' at a time as code 1 frames.
        LoadString(MATRICOLA_MASTER, 7)
        DatiTX.Add(IndSlave)
        DatiTX.Add(TipoSlave)

        LoadString("M" & Chr(TipoSlave) & GetPreM(IndSlave) & LabelM.Text, 7)
        DatiTX.Add(IndBlock)

        If Not SendCommand(0, 66, False, False) Then  'INVIO COMANDO E RICEZIONE
            CursorOFF(True, True)
            ShowMsgBoxError(Nothing)
            GoTo Fine
        End If

        'Invio tutta la pagina
        Dim i, j, k As Integer
        For i = 1 To DGV1.RowCount
            ' Rows without a Modbus index are skipped, but i keeps counting. Each sent row
            ' therefore still carries its own row number.
            If DGV1("MODBUSColumn", i - 1).Value.ToString = "" Then Continue For

            DatiTX.Add(1)
            LoadString(MATRICOLA_MASTER, 7)
            DatiTX.Add(IndSlave)
            DatiTX.Add(TipoSlave)
            LoadString("M" & Chr(TipoSlave) & GetPreM(IndSlave) & LabelM.Text, 7)
            DatiTX.Add(IndBlock)
            ' One-based row number within the block.
            DatiTX.Add(i)

            'Indice
            j = Val(DGV1("MODBUSColumn", i - 1).Value.ToString)
            ' Val reads the leading number of the cell text, so "" gives 0 and "120 x" gives 120.
            ' Each number goes out in 2 bytes through LoadNumeric.
            LoadNumeric(j, 2)
            'MIN
            k = Val(DGV1("MINIMOColumn", i - 1).Value.ToString)
            LoadNumeric(k, 2)
            'Max
            j = Val(DGV1("MASSIMOColumn", i - 1).Value.ToString)
            LoadNumeric(j, 2)

            ' If a row fails, the rows before it have already been written. Their green marks are
            ' wiped back to white.
            If Not SendCommand(0, 66, False, False) Then 'INVIO COMANDO E RICEZIONE
                CursorOFF(True, True)
                ShowMsgBoxError(Nothing)
                SetDGVColor(DGV1, Color.White)
                GoTo Fine
            End If

            ' Green marks each row the slave has accepted.
            DGV1("MODBUSColumn", i - 1).Style.BackColor = Color.YellowGreen
            DGV1("MINIMOColumn", i - 1).Style.BackColor = Color.YellowGreen
            DGV1("MASSIMOColumn", i - 1).Style.BackColor = Color.YellowGreen

            ' Past row 27 the grid scrolls to keep the current row in view. For example, at i = 30
            ' the first shown row index becomes 3.
            If i > 27 Then DGV1.FirstDisplayedScrollingRowIndex = i - 27
        Next

        CursorOFF(True, True)
        ' Short pause so the last green row is visible before the flash and the reset to white.
        Wait(0.5)
        FlashBorder(DGV1, "Lime", 10, 0.5)
        SetDGVColor(DGV1, Color.White)

Fine:
        GroupBoxNav.Enabled = True
        Panel2.Enabled = True
        P_ChangeSlave.Enabled = True
    End Sub


    'Reset DB Pagina
    Private Sub ButtonR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonR.Click
        If IndBlock = 0 Then Exit Sub
        ' Asks for confirmation before anything is sent; any answer but Yes cancels.
        If MsgBox(QWE(391), CType(vbYesNo + vbExclamation, MsgBoxStyle)) <> vbYes Then Exit Sub
        GroupBoxNav.Enabled = False
        Panel2.Enabled = False
        P_ChangeSlave.Enabled = False
        CursorON(True, "")

        'Invio comando scrittura
        DatiTX.Add(2)
        ' Same frame that ButtonI_Click sends before its rows, here with nothing after it.
        LoadString(MATRICOLA_MASTER, 7)
        DatiTX.Add(IndSlave)
        DatiTX.Add(TipoSlave)

        LoadString("M" & Chr(TipoSlave) & GetPreM(IndSlave) & LabelM.Text, 7)
        DatiTX.Add(IndBlock)

        If Not SendCommand(0, 66, False, False) Then 'INVIO COMANDO E RICEZIONE      
            CursorOFF(True, True)
            ShowMsgBoxError(Nothing)
            GoTo Fine
        End If

        CursorOFF(True, True)
        Wait(0.5)
        FlashBorder(DGV1, "Lime", 10, 0.5)
        Dim i As Integer
        ' Unlike the read, the reset also empties Note and clears RO on every row of this form's
        ' table.
        For i = 1 To DatabaseDataSet.TabModbus.Rows.Count
            DatabaseDataSet.TabModbus(i - 1).IndVariabile = ""
            DatabaseDataSet.TabModbus(i - 1).Min = ""
            DatabaseDataSet.TabModbus(i - 1).Max = ""
            DatabaseDataSet.TabModbus(i - 1).Valore = ""
            DatabaseDataSet.TabModbus(i - 1).Note = ""
            DatabaseDataSet.TabModbus(i - 1).RO = False
        Next

        'Update DB Modbus dal CE al SDF
        Try
            ' Same save-then-reload pair as in ButtonL_Click.
            Form1.TabModbusTableAdapter.Update(DatabaseDataSet.TabModbus)
            Form1.TabModbusTableAdapter.FillOrd(Form1.DatabaseDataSet.TabModbus)
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try

Fine:
        GroupBoxNav.Enabled = True
        Panel2.Enabled = True
        P_ChangeSlave.Enabled = True
    End Sub


    '################# DB MODBUS ###################

    'Tick Timer DGV2
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Stopped on entry, so each start yields a single refresh.
        Timer1.Stop()
        If offline Then
            ' Offline, the grid shows only rows of Form1's table that have a variable index.
            DGV2.DataSource = New System.Data.DataView(Form1.DatabaseDataSet.TabModbus, "IndVariabile <> ''", "", System.Data.DataViewRowState.CurrentRows)
        Else
            'Lettura online
            FillGen()
            ' Cleared because DGV2_SelectionChanged would drop a selection on a non-editable cell
            ' anyway.
            DGV2.ClearSelection()

        End If
    End Sub

    'Scrivi Configurazione 
    Private Sub WriteCfg()
        ' Unlike the button handlers, no controls are disabled here.
        CursorON(True, "")
        'Invio comando scrittura
        For b As Byte = 1 To MaxBlock
            ' One code 2 frame per block from 1 to MaxBlock. All block frames go out before any
            ' row.
            DatiTX.Add(2)
            LoadString(MATRICOLA_MASTER, 7)
            DatiTX.Add(IndSlave)
            DatiTX.Add(TipoSlave)
            LoadString("M" & Chr(TipoSlave) & GetPreM(IndSlave) & LabelM.Text, 7)
            DatiTX.Add(b)

            If Not SendCommand(0, 66, False, False) Then 'INVIO COMANDO E RICEZIONE      
                CursorOFF(True, True)
                ShowMsgBoxError(Nothing)
                ' A failed block frame returns before any row is sent.
                Exit Sub
            End If
        Next

        'Invio variabili
        Dim k As Integer
        Dim j As Integer
        Dim i As Integer
        For i = 1 To DGV2.RowCount
            DatiTX.Add(1)
            LoadString(MATRICOLA_MASTER, 7)
            DatiTX.Add(IndSlave)
            DatiTX.Add(TipoSlave)
            LoadString("M" & Chr(TipoSlave) & GetPreM(IndSlave) & LabelM.Text, 7)
            ' Block and parameter come from the row itself, so DGV2 rows can span several blocks.
            ' CByte throws on text that is not a number from 0 to 255.
            DatiTX.Add(CByte(DGV2("BloccoColumn2", i - 1).Value))
            DatiTX.Add(CByte(DGV2("ParametroColumn2", i - 1).Value))

            'Indice
            j = Val(DGV2("MODBUSColumn2", i - 1).Value.ToString)
            ' Same Val parsing and 2-byte packing as in ButtonI_Click.
            LoadNumeric(j, 2)
            'MIN
            k = Val(DGV2("MINIMOColumn2", i - 1).Value.ToString)
            LoadNumeric(k, 2)
            'Max
            j = Val(DGV2("MASSIMOColumn2", i - 1).Value.ToString)
            LoadNumeric(j, 2)

            If Not SendCommand(0, 66, False, False) Then 'INVIO COMANDO E RICEZIONE      
                CursorOFF(True, True)
                ShowMsgBoxError(Nothing)
                SetDGVColor(DGV2, Color.White)
                Exit Sub
            End If

            DGV2("MODBUSColumn2", i - 1).Style.BackColor = Color.YellowGreen
            DGV2("MINIMOColumn2", i - 1).Style.BackColor = Color.YellowGreen
            DGV2("MASSIMOColumn2", i - 1).Style.BackColor = Color.YellowGreen

            ' Same keep-in-view scrolling as on DGV1.
            If i > 27 Then DGV2.FirstDisplayedScrollingRowIndex = i - 27
        Next

        CursorOFF(True, True)
        Wait(0.5)
        FlashBorder(DGV2, "Lime", 10, 0.5)
        SetDGVColor(DGV2, Color.White)
    End Sub

    '################# DB MODBUS ###################

    Private Sub DGV2_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGV2.SelectionChanged
        'Gestione selezione DGV
        If DGV2.SelectedCells.Count > 0 AndAlso DGV2.SelectedCells(0).Style.BackColor <> Color.Khaki Then DGV2.ClearSelection()
    End Sub

    ''' <summary>
    ''' Saves the first shown row in ScrollPos2;
    ''' ButtonVA_Click restores it.
    ''' </summary>
    Private Sub DGV2_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles DGV2.Scroll
        'posizione scroll DGV2 (cost modbus)
        ScrollPos2 = DGV2.FirstDisplayedScrollingRowIndex
    End Sub


    'Setta colore sfondo edit
    Private Sub SetColorEdit2(ByVal Val As Boolean)
        ' Khaki marks the editable value cells. DGV2_SelectionChanged keeps a selection only when
        ' its first cell is Khaki.
        Dim colr As Color

        If Val Then
            colr = Color.Khaki
        Else
            colr = Color.White
        End If

        Dim i As Integer
        For i = 1 To DGV2.Rows.Count
            ' Read-only rows keep their colour, so they cannot be selected during editing.
            If DGV2("ROColumn2", i - 1).Value = False Then
                DGV2("ValoreColumn2", i - 1).Style.BackColor = colr
            End If
        Next

        DGV2.ClearSelection()
    End Sub

    'Blocco/SblocconoEdit
    Private Sub EnableEdit2(ByVal Val As Boolean)
        ' Edit mode disables every action that reads, sends, resets, exports or changes slave, and
        ' enables only Save and Cancel.
        ButtonLG.Enabled = Not Val
        ButtonLGM.Enabled = Not Val
        P_ChangeSlave.Enabled = Not Val
        ButtonIG.Enabled = Not Val
        ButtonRA.Enabled = Not Val
        ButtonVM.Enabled = Not Val

        'Pulsanti modifica pagina
        ButtonVS.Enabled = Val
        ButtonVA.Enabled = Val
        ButtonVI.Enabled = Not Val
        ' Only the value column becomes editable.
        ValoreColumn2.ReadOnly = Not Val

        B_Excel.Enabled = Not Val
    End Sub

    'Check configurazione
    Private Function CheckConf2() As Boolean
        'Controlli sulle celle
        Dim i As Integer
        ' Only rows with RO False are checked. The first bad row returns False, and cells already
        ' rewritten on earlier rows stay rewritten.
        For i = 1 To DGV2.RowCount
            If DGV2("ROColumn2", i - 1).Value = False Then 'RW
                Dim value As String
                Try
                    value = DGV2("ValoreColumn2", i - 1).Value.ToString

                    ' Non-empty text that IsNumeric rejects fails for every slave type.
                    If value <> "" AndAlso Not IsNumeric(value) Then
                        Return False
                    End If

                    Select Case TipoSlave
                        Case 6  'jalneLor
                            ' jalneLor takes only unsigned whole numbers; an empty cell passes and is
                            ' left as it is.
                            If value.Contains("-") OrElse value.Contains(".") OrElse value.Contains(",") Then Return False

                            ' For this type the block column picks the integer width.
                            Dim Blocco As Byte = DGV2("BloccoColumn2", i - 1).Value
                            If value <> "" Then
                                'Constretto valore da assegnare, vuoto fa niente
                                Try
                                    Select Case Blocco
                                        Case 1 To 12
                                            ' The implicit conversion throws on out-of-range text,
                                            ' for example "70000" for a block from 1 to 12. The
                                            ' Catch turns that into False.
                                            Dim t As UInt16 = value  'Intero
                                        Case 13 To 15
                                            Dim t As UInt32 = value  'Long
                                        Case Else
                                            Exit Select
                                    End Select
                                Catch
                                    Return False
                                End Try
                            End If

                        Case 7  'eReg
                            'Conversione '.' in ','
                            If value.Contains(".") Then
                                ' A dot is turned into a comma and written back to the cell, so
                                ' the later CSng, CDec and Format calls see a comma.
                                value = value.Replace(".", ",")
                                DGV2("ValoreColumn2", i - 1).Value = value
                            End If

                            Dim Blocco As Byte = DGV2("BloccoColumn2", i - 1).Value
                            Select Case Blocco
                                Case 1 To 5  'Float
                                    'Constretto valore da assegnare
                                    If Abs(CSng(value)) > 3.41E+38 Then
                                        Return False
                                    End If
                                Case 6 To 10  'Fixed Point
                                    ' Fixed-point values above 65505 in magnitude are rejected.
                                    If Abs(CDec(value)) > 65505D Then
                                        Return False
                                    End If
                                Case Else
                                    Exit Select
                            End Select

                            'Formatta stringa
                            Dim FormatVar As String = ""
                            ' Same decimals table as the read, keyed here by block.
                            Select Case Blocco
                                Case 1, 4, 6, 9
                                    FormatVar = "0"
                                Case 2, 7
                                    FormatVar = "0.0"
                                Case 3, 5, 8, 10
                                    FormatVar = "0.00"
                            End Select

                            ' The cell is rewritten in its block's format. For example, in block 2
                            ' with a comma-decimal culture, "3.14159" becomes "3,1".
                            DGV2("ValoreColumn2", i - 1).Value = Format(CDec(value), FormatVar)
                    End Select
                Catch
                    Return False
                End Try
            End If
        Next

        Return True
    End Function

    '/////////////////////////////////////////////////////////

    'Modifica pagina
    Private Sub ButtonVM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVM.Click
        ' Enters edit mode. Nothing is saved until ButtonVS_Click.
        EnableEdit2(True)
        SetColorEdit2(True)
    End Sub

    'Annulla
    Private Sub ButtonVA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVA.Click
        EnableEdit2(False)
        SetColorEdit2(False)
        ' Changes are thrown away by reloading from the database and refilling the grid.
        If Form1.DatabaseDataSet.HasChanges Then
            Form1.TabModbusTableAdapter.FillOrd(Form1.DatabaseDataSet.TabModbus)
            FillGen()
            DGV2.ClearSelection()
            ' Restores the scroll position saved by DGV2_Scroll.
            DGV2.FirstDisplayedScrollingRowIndex = ScrollPos2
        End If
    End Sub

    'Salva
    Private Sub ButtonVS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVS.Click
        'Controlla
        If Not CheckConf2() Then
            DGV2.ClearSelection()
            ' On failure the grid stays in edit mode so the value can be corrected.
            MsgBox(QWE(68), CType(vbOKOnly + vbCritical, MsgBoxStyle))
            Exit Sub
        End If

        EnableEdit2(False)
        SetColorEdit2(False)
        If Form1.DatabaseDataSet.HasChanges Then
            ' Saves to the database only; nothing is sent to the slave here.
            Form1.TabModbusTableAdapter.Update(Form1.DatabaseDataSet.TabModbus)
        End If
    End Sub


End Class 'FrmModbus
