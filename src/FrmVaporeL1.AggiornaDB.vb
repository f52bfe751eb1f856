' Refreshes the stored configuration of every unit listed in the DGV_Ind grid by querying each one
' over the master link and writing the replies into the dataset tables. Each grid row is handled
' by its slave type: steam units are read block by block into Cfg and saved to TabVapore, Modbus
' units fill their 270-row page of TabModbus, and HMIATEX units are read through a hidden
' FrmVaporeGestioneImpianto. Each request is built in the shared DatiTX buffer before SendCommand,
' and the replies are read from DatiRX. Rows turn YellowGreen on success and red or yellow on
' failure, and at the end the form reloads its own unit from the database.
Partial Public Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Disables the form's other actions while it runs. After the early exits, every path reaches
    ''' ERR_MANAGE_FINE, including the abort through ERR_MANAGE_L1, and that label re-enables them
    ''' and clears NoClose. A failure with error code 2 only marks that row and moves on, while any
    ''' other send failure stops the whole pass.
    ''' </summary>
    Private Sub B_AggiornaDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_AggiornaDB.Click
        Dim Mask As ULong = 0
        Dim ErrMsg As String, ErrSlave As Boolean = False
        Dim i, j, k As Integer

        ' Both checks come before any control is disabled, so leaving here needs no restore.
        If DGV_Ind.RowCount = 0 Then Exit Sub
        If MATRICOLA_MASTER = Nothing Then Exit Sub

        NoClose = True
        B_LeggiGenerale.Enabled = False
        B_Esporta.Enabled = False
        GroupBox10.Enabled = False
        B_AggiornaDB.Enabled = False

        CursorON(True, QWE(72))
        ' Clears colours left by a previous run, so the final colouring reflects only this pass.
        Call SetDGVColor(DGV_Ind, Color.White)
        ErrSlave = False

        ' Rows are counted from 1 here, so every grid access uses i - 1.
        For i = 1 To DGV_Ind.RowCount
            Dim x As Byte = DGV_Ind.Item("TipoSlaveDB", i - 1).Value
            Dim y As Byte = DGV_Ind.Item("IndSlave2", i - 1).Value
            Dim z As String = DGV_Ind.Item("Matricola", i - 1).Value

            Select Case x
                Case Global.lorvaDex.TipoSlave.VAPORE_1
                    Dim Risp() As Byte
                    Dim Riga As List(Of Byte)
                    Dim Indice As Byte
                    Dim Offset As Byte
                    Dim NUD As NumericUpDownT
                    Dim DimValue As Byte
                    Dim Valore As Decimal
                    Dim g As Integer
                    Dim Cont As Boolean

                    ' The first request carries the master serial, the unit's two addresses and a
                    ' 0 data byte that asks for all the general data, sent as command 10.
                    LoadString(MATRICOLA_MASTER, 7)
                    DatiTX.Add(Cfg.IndSlave1)
                    DatiTX.Add(y)
                    DatiTX.Add(0)  'leggo tutti i dati
                    If SendCommand(0, 10, False, False) = False Then GoTo ERR_MANAGE_L1

                    Risp = DatiRX.Item(0)
                    ' A short reply is padded with zero bytes up to index 36, so the fixed offsets
                    ' below cannot throw and missing fields read as zero.
                    If Risp.Length < 37 Then
                        ReDim Preserve Risp(36)
                    End If
                    ' Cfg is overwritten with this unit's identity. It is reloaded from the
                    ' database for the form's own unit at ERR_MANAGE_FINE.
                    Cfg.IndSlave1 = Risp(7)
                    Cfg.IndSlave2 = Risp(9)
                    Cfg.Matricola = VettByte_to_String(Risp, 10, 7)
                    ' The counter is a little-endian 16-bit value; for example, bytes 34 = 16 and
                    ' 35 = 2 give 16 + 2 * 256 = 528.
                    Cfg.ContatoreConfig = Risp(34) + Risp(35) * 256
                    Cfg.RevFW = FW_to_string(Risp(17), Risp(18))
                    Cfg.Locazione = VettByte_to_String(Risp, 19, 15)

                    ' Sends command 10 again with data byte 9. The reply goes to ShowFWs, and any
                    ' exception from it is ignored so the parameter read still runs.
                    LoadString(MATRICOLA_MASTER, 7)
                    DatiTX.Add(Cfg.IndSlave1)
                    DatiTX.Add(Cfg.IndSlave2)
                    DatiTX.Add(9)
                    If SendCommand(0, 10, False, False) = False Then GoTo ERR_MANAGE_L1
                    Try
                        Risp = DatiRX.Item(0)
                        ShowFWs(Risp)
                    Catch ex As Exception
                    End Try

                    LoadString(MATRICOLA_MASTER, 7)
                    DatiTX.Add(Cfg.IndSlave1)
                    DatiTX.Add(Cfg.IndSlave2)
                    ' Builds a bit mask of the parameter blocks that have at least one bound
                    ' control (NUDT or ListLblT): block j sets bit j - 1, and Exit For leaves only
                    ' the k loop once the block is known. With blocks 1 and 3 bound, the mask is 1
                    ' + 4 = 5. Mask is declared outside the row loop, so bits set for earlier rows
                    ' stay set.
                    For j = 1 To MaxB
                        For k = 1 To MaxP
                            If (Cfg.MatPar(j, k).NUDT IsNot Nothing OrElse Cfg.MatPar(j, k).ListLblT IsNot Nothing) Then
                                Mask = Mask Or (2 ^ (j - 1))
                                Exit For
                            End If
                        Next
                    Next
                    ' The mask is sent as the 8 bytes of the ULong in machine byte order, which is
                    ' little-endian on usual x86 and x64 hosts.
                    DatiTX.AddRange(BitConverter.GetBytes(Mask))
                    If SendCommand(0, 69, True, False) = False Then GoTo ERR_MANAGE_L1

                    Cont = False
                    ' Cont records whether any reply walked block 21 up to parameter 48; if none
                    ' did, GetF123 is called after the loop.
                    For j = 1 To DatiRX.Count
                        ' Byte 10 carries the block number, so replies of 10 bytes or fewer hold
                        ' no block and are skipped.
                        If DatiRX.Item(j - 1).length <= 10 Then
                            Continue For
                        End If
                        Indice = DatiRX.Item(j - 1)(10)
                        Riga = New List(Of Byte)(CType(DatiRX.Item(j - 1), Byte()))
                        ' Drops the 11 header bytes so that Riga starts at the block's first
                        ' parameter value. RX keeps a copy of it for each block number.
                        Riga.RemoveRange(0, 11)
                        RX(Indice) = New List(Of Byte)(Riga)

                        ' Offset walks through Riga in the order of the parameters k, and each
                        ' bound parameter consumes its own byte width. Unbound parameters consume
                        ' nothing, so the order and widths of the bound controls must match the
                        ' reply layout.
                        Offset = 0
                        For k = 1 To MaxP
                            Try
                                If Cfg.MatPar(Indice, k).NUDT IsNot Nothing Then
                                    ' Parameter 13 of block 1 first takes its value straight from
                                    ' the single byte at Offset, and is then decoded like any
                                    ' other NUDT below.
                                    If Indice = 1 AndAlso k = 13 Then
                                        'controllo se linea da 4 o da 6
                                        Cfg.MatPar(Indice, k).NUDT.SetValue(CInt(Riga(Offset)))
                                    End If

                                    NUD = Cfg.MatPar(Indice, k).NUDT
                                    DimValue = NUD.myDimValue
                                    Valore = 0
                                    ' Reads DimValue bytes as a little-endian value and
                                    ' sign-extends it when the control allows negatives. For
                                    ' example, DimValue 2 with bytes 56 and 255 gives 65336, which
                                    ' exceeds 32767 and becomes 65336 - 65536 = -200. With
                                    ' myOffset 0 and 1 decimal place, the stored value is -20.
                                    For g = 0 To DimValue - 1
                                        Valore += Riga(Offset + g) * (256 ^ g)
                                    Next
                                    If NUD.Minimum < 0 AndAlso Valore > 256 ^ DimValue / 2 - 1 Then
                                        Valore -= 256 ^ DimValue
                                    End If
                                    Valore -= NUD.myOffset
                                    Valore /= 10 ^ NUD.DecimalPlaces
                                    Cfg.MatPar(Indice, k).Value = CStr(Valore)

                                    ' A parameter that has both a NUDT and a label list does not
                                    ' advance Offset here, so the label list below reads the same
                                    ' bytes.
                                    If Cfg.MatPar(Indice, k).ListLblT Is Nothing Then
                                        Offset += DimValue
                                        Exit Try
                                    End If
                                ElseIf Indice = 1 AndAlso k = 9 Then            'POS P2
                                    GetExtraPar(Riga, Indice, k, 20, Offset, False)
                                    Exit Try
                                ElseIf Indice = 1 AndAlso k = 10 Then           'limiti resistenze
                                    GetExtraPar(Riga, Indice, k, 6, Offset, False)
                                    Exit Try
                                ElseIf Indice = 1 AndAlso k = 14 Then           'checksum parametri modbus
                                    GetExtraPar(Riga, Indice, k, 15, Offset, False)
                                    Exit Try
                                ElseIf Indice = 1 AndAlso (k >= 15 AndAlso k <= 26) Then
                                    GetExtraPar(Riga, Indice, k, 1, Offset, False)
                                    Exit Try
                                ElseIf Indice = 2 AndAlso k = 29 Then
                                    GetExtraPar(Riga, Indice, k, 84, Offset, False)
                                    Exit Try
                                End If

                                If Cfg.MatPar(Indice, k).ListLblT Is Nothing Then Exit Try
                                With Cfg.MatPar(Indice, k).ListLblT
                                    ' The width of the label list comes from its first label, and
                                    ' that label's myOffset is applied to every enabled label.
                                    Dim OffSet2 As Byte = CByte(.Item(0).myDimValue)

                                    ' Label values are written only when y is 0. For other units,
                                    ' Offset += OffSet2 still skips their bytes, so later
                                    ' parameters stay aligned.
                                    If y = 0 Then
                                        'linea base
                                        Dim LblVal As Long = 0
                                        For g = 0 To OffSet2 - 1
                                            LblVal += Riga(Offset + g) * (256 ^ g)
                                        Next
                                        For g = 1 To .Count
                                            If .Item(g - 1).Enabled Then
                                                .Item(g - 1).myValue = LblVal - .Item(0).myOffset
                                                ' A label whose tooltip reads 12 before the first
                                                ' "." is shown bold red when its text is "ON" and
                                                ' regular black otherwise. A tooltip that does not
                                                ' parse as a number throws into the Catch below.
                                                If CDbl((Split(ToolTipPar.GetToolTip(.Item(g - 1)), ".")(0))) = 12 Then
                                                    If CType(.Item(g - 1), Label).Text = "ON" Then
                                                        .Item(g - 1).Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                                                        .Item(g - 1).ForeColor = Color.Red
                                                    Else
                                                        .Item(g - 1).Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                                                        .Item(g - 1).ForeColor = Color.Black
                                                    End If
                                                End If
                                            Else
                                                ' Disabled labels are blanked instead of updated.
                                                CType(.Item(g - 1), Label).Text = ""
                                            End If

                                        Next
                                    End If
                                    Offset += OffSet2

                                End With

                            Catch ex As Exception
                                ' Error number 5 abandons the rest of this block, while any other
                                ' error skips only the current parameter.
                                If Err.Number = 5 Then
                                    Exit For
                                End If
                            End Try

                            If Cont = False Then
                                If Indice = 21 AndAlso k >= 48 Then
                                    Cont = True
                                End If
                            End If

                        Next
                    Next

                    ' GetF123 runs only when no reply reached parameter 48 of block 21.
                    If Cont = False Then GetF123()

                    ' For the base unit (y = 0), Cfg is pushed to the form first. The unit's
                    ' TabVapore row is then loaded into DS_RowV, and Cfg is written through
                    ' SendCfgTo("DB").
                    If y = 0 Then Call SendCfgTo("FORM")
                    Form1.TabVaporeTableAdapter.GetDataSlave(Me.DS_RowV, Cfg.IndSlave1, Cfg.IndSlave2)
                    SendCfgTo("DB")

                    ' On success the serial cell turns YellowGreen, and the grid shows the
                    ' location and firmware just read.
                    DGV_Ind.Item("Matricola", i - 1).Style.BackColor = Color.YellowGreen
                    DGV_Ind.Item("Locazione", i - 1).Value = Cfg.Locazione
                    DGV_Ind.Item("FW", i - 1).Value = Cfg.RevFW

                Case Global.lorvaDex.TipoSlave.MODBUS_RTU, Global.lorvaDex.TipoSlave.MODBUS_ASCII
                    Dim Data() As Byte
                    Dim ind As Byte
                    Dim SubInd As Byte
                    Dim ind2 As UShort
                    Dim i1, i2, i4 As Integer
                    Dim Value As String
                    Dim DefFormat As String
                    Dim tmpBYTEV() As Byte
                    Dim tmpUS As UInt16

                    '-------Prendo l'ordinamento dei modbus
                    Form1.TabModbusTableAdapter.FillOrd(Form1.DatabaseDataSet.TabModbus)

                    '--------Salto in pagina giusta
                    Dim indiceModbus As Int16 = 0
                    ' TabModbus must be in FillOrd order so each unit owns one contiguous page
                    ' of 270 rows (FrmModbus' layout). The page is found by the IndSlave of its
                    ' first row.
                    For indiceModbus = 0 To Form1.DatabaseDataSet.TabModbus.Rows.Count - 1 Step 270
                        If Form1.DatabaseDataSet.TabModbus(indiceModbus).IndSlave = y Then
                            Exit For
                        End If
                    Next

                    ' The request is a 0 byte, the master serial, the unit address and its type,
                    ' then a name built from "M", the type as a character, GetPreM(y) and the unit
                    ' serial, closed by a 0 byte. It goes out as command 66.
                    DatiTX.Add(0)  'leggo tutti i dati

                    LoadString(MATRICOLA_MASTER, 7)
                    DatiTX.Add(y)

                    DatiTX.Add(x)
                    LoadString("M" & Chr(x) & GetPreM(y) & z, 7)
                    DatiTX.Add(0)
                    If SendCommand(0, 66, True, False) = False Then GoTo ERR_MANAGE_L1

                    ' Blanks the whole page first, so entries the unit does not return end up
                    ' empty.
                    For n As Integer = indiceModbus To indiceModbus + 269
                        Form1.DatabaseDataSet.TabModbus(n).IndVariabile = ""
                        Form1.DatabaseDataSet.TabModbus(n).Min = ""
                        Form1.DatabaseDataSet.TabModbus(n).Max = ""
                        Form1.DatabaseDataSet.TabModbus(n).Valore = ""
                    Next

                    For j = 0 To DatiRX.Count - 1
                        ' Each record holds an index, a sub-index counted from 1, three
                        ' little-endian 16-bit words stored as IndVariabile, Min and Max, and a
                        ' 4-byte value. Records shorter than 12 bytes are padded with zeros.
                        Data = DatiRX.Item(j)
                        If Data.Length < 12 Then
                            ReDim Preserve Data(11)
                        End If
                        ind = Data(0)
                        SubInd = Data(1)
                        i1 = Data(2) + Data(3) * 256
                        i2 = Data(4) + Data(5) * 256
                        i4 = Data(6) + Data(7) * 256
                        Value = ""
                        ' Four 255 bytes mean no value, which leaves Valore empty.
                        If Data(8) <> 255 OrElse Data(9) <> 255 OrElse Data(10) <> 255 OrElse Data(11) <> 255 Then
                            Select Case x
                                Case Global.lorvaDex.TipoSlave.MODBUS_RTU
                                    ' RTU indexes 1 to 12 are 16-bit values and 13 to 15 are
                                    ' 32-bit little-endian values; for example, bytes 1, 0, 1, 0
                                    ' give 1 + 65536 = 65537. Other indexes keep an empty value.
                                    Select Case ind
                                        Case 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12
                                            Value = CInt(Data(8) + Data(9) * 256)
                                        Case 13, 14, 15
                                            Value = Data(8) + Data(9) * 256 + Data(10) * 65536 + Data(11) * 16777216L
                                    End Select
                                Case Global.lorvaDex.TipoSlave.MODBUS_ASCII
                                    ' Each ASCII index picks a display format with 0, 1 or 2
                                    ' decimals. Indexes 1 to 5 are decoded as a 4-byte Single, and
                                    ' 6 to 10 as a 16-bit word converted by FPh2Num.
                                    DefFormat = ""
                                    Select Case ind
                                        Case 1, 4, 6, 9
                                            DefFormat = "0"
                                        Case 2, 7
                                            DefFormat = "0.0"
                                        Case 3, 5, 8, 10
                                            DefFormat = "0.00"
                                    End Select

                                    Select Case ind
                                        Case 1, 2, 3, 4, 5
                                            ReDim tmpBYTEV(3)
                                            Array.Copy(Data, 8, tmpBYTEV, 0, 4)
                                            Value = Format(BitConverter.ToSingle(tmpBYTEV, 0), DefFormat)                    'FORMATO REALTIME

                                        Case 6, 7, 8, 9, 10
                                            tmpUS = CUShort(Data(8) + Data(9) * 256)
                                            Value = Format(FPh2Num(tmpUS), DefFormat)                 'FORMATO REALTIME

                                    End Select

                            End Select

                        End If

                        ' Maps index and 1-based SubInd onto a row of the 270-row page, with
                        ' FrmModbus' block starts: indexes 1, 2, 6 and 7 get 20 rows, 11 and 12
                        ' get 50, the others 10. For example, ind 3 sub 4 gives row 43, and ind
                        ' 14 sub 2 gives row 251.
                        ind2 = New Integer() {0, 20, 40, 50, 60, 70, 90, 110, 120, 130, 140, 190, 240, 250, 260}(ind - 1) + (SubInd - 1)

                        Form1.DatabaseDataSet.TabModbus(indiceModbus + ind2).IndVariabile = i1
                        Form1.DatabaseDataSet.TabModbus(indiceModbus + ind2).Min = i2
                        Form1.DatabaseDataSet.TabModbus(indiceModbus + ind2).Max = i4
                        ' A value the column rejects is silently dropped, while the row's other
                        ' fields stay set.
                        Try
                            Form1.DatabaseDataSet.TabModbus(indiceModbus + ind2).Valore = Value
                        Catch
                        End Try
                    Next

                    ' Writes the whole TabModbus table back to the database.
                    Form1.TabModbusTableAdapter.Update(Form1.DatabaseDataSet.TabModbus)
                    DGV_Ind.Item("Matricola", i - 1).Style.BackColor = Color.YellowGreen

                Case Global.lorvaDex.TipoSlave.HMIATEX_AX
                    ' IndV_L2 is set to this unit's address before the helper form is shown. The
                    ' form is kept invisible, with opacity 0 and no taskbar entry, while ReadDB
                    ' runs, and the row's SMS cell value is passed to it through AccessibleName.
                    IndV_L2 = y
                    FrmVaporeGestioneImpianto.Opacity = 0
                    FrmVaporeGestioneImpianto.AccessibleName = DGV_Ind.Item("SMS", i - 1).Value
                    FrmVaporeGestioneImpianto.ShowInTaskbar = False
                    FrmVaporeGestioneImpianto.Show()
                    ' On success, the location and firmware are taken from the helper form's Cfg,
                    ' while a failure marks the row yellow. Either way, the form is closed and its
                    ' visibility settings are restored.
                    If FrmVaporeGestioneImpianto.ReadDB() Then
                        DGV_Ind.Item("Matricola", i - 1).Style.BackColor = Color.YellowGreen
                        DGV_Ind.Item("Locazione", i - 1).Value = FrmVaporeGestioneImpianto.Cfg.Locazione
                        DGV_Ind.Item("FW", i - 1).Value = FrmVaporeGestioneImpianto.Cfg.RevFW
                        FrmVaporeGestioneImpianto.Close()
                        FrmVaporeGestioneImpianto.Opacity = 100
                        FrmVaporeGestioneImpianto.ShowInTaskbar = True
                    Else
                        FrmVaporeGestioneImpianto.Close()
                        FrmVaporeGestioneImpianto.Opacity = 100
                        FrmVaporeGestioneImpianto.ShowInTaskbar = True
                        DGV_Ind.Item("Matricola", i - 1).Style.BackColor = Color.Yellow
                        ErrSlave = True
                    End If

                ' FC8_IR units are passed over without any request.
                Case Global.lorvaDex.TipoSlave.FC8_IR
            End Select

            ' Jumps past the error label when the row's case finished normally.
            Continue For

ERR_MANAGE_L1:
            ' Error code 2, read from ERROR_CODE starting at its ninth character, only marks the
            ' row red and continues. Any other failure restores the cursor, shows an error and
            ' leaves the loop through ERR_MANAGE_FINE, which skips the summary message.
            If ERROR_CODE.Contains("ErrCode") AndAlso Val(ERROR_CODE.Substring(8)) = 2 Then
                DGV_Ind.Item("Matricola", i - 1).Style.BackColor = Color.Red
                ErrSlave = True
            Else
                CursorOFF(True, True)
                ShowMsgBoxError(QWE(73))
                Call SetDGVColor(DGV_Ind, Color.White)
                GoTo ERR_MANAGE_FINE
            End If

        Next

        ' The summary gets an extra line when any row failed.
        ErrMsg = QWE(74)
        If ErrSlave = True Then
            ErrMsg = ErrMsg & "." & vbNewLine & QWE(249)
        End If

        CursorOFF(True, True)
        MsgBox(ErrMsg)

        ' When some rows failed, the rows that succeeded are reset to white, so the red and yellow
        ' rows stay visible. Otherwise the whole grid is reset.
        If ErrSlave = True Then
            For i = 1 To DGV_Ind.Rows.Count
                If DGV_Ind.Item("Matricola", i - 1).Style.BackColor = Color.YellowGreen Then Call SetDGVRowColor(DGV_Ind.Rows.Item(i - 1), Color.White)
            Next
        Else
            Call SetDGVColor(DGV_Ind, Color.White)
        End If

ERR_MANAGE_FINE:
        ' Cfg and DS_RowV were overwritten by the units read above, so the form's own unit is
        ' reloaded from TabVapore using IndV_L1 and IndV_L2 and shown again.
        Form1.TabVaporeTableAdapter.GetDataSlave(Me.DS_RowV, IndV_L1, IndV_L2)
        LoadCfgFrom("DB")
        SendCfgTo("FORM")

        ' Re-enables the controls disabled at the start and clears NoClose.
        B_LeggiGenerale.Enabled = True
        B_Esporta.Enabled = True
        GroupBox10.Enabled = True
        B_AggiornaDB.Enabled = True
        NoClose = False
    End Sub
End Class
