' Reads every selected slave device on the bus, shows each reply in the DGV_Ind grid and saves the
' good readings to the database. B_LeggiGenerale_Click sends command 37 once with no payload, then
' once per row whose IndSlave1 cell is Yellow, and decodes a 62-byte reply into that row. The
' row's colour carries the outcome: YellowGreen means read and unchanged, Orange cells mean a
' changed configuration, and Red means an error or no reading. SaveAll writes only the YellowGreen
' rows, so it must run before the click handler turns YellowGreen back to White.
Partial Public Class FrmBririzo
    Inherits System.Windows.Forms.Form


    Private Sub B_LeggiGenerale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_LeggiGenerale.Click
        ' The read is refused when no master serial is set, while editing, or when no slave is
        ' detected.
        If MATRICOLA_MASTER = "" Then Exit Sub
        If InModifica Then Exit Sub
        If Not SlaveDetected() Then Exit Sub

        ' NoClose stays True for the whole read and is cleared only at the end of this handler.
        NoClose = True
        EnableTast(False)

        CursorON(True, QWE(69))

        DGV_Ind.ClearSelection()
        SetDGVColor(DGV_Ind, Color.White)
        ClearDGVColumn(DGV_Ind, "TipoSchema")
        ClearDGVColumn(DGV_Ind, "FWSlave")
        ClearDGVColumn(DGV_Ind, "FWIciKronos")
        ' Only rows with Tipo above 0 lose their meter number, so rows with Tipo 0 keep theirs.
        For x As Integer = 1 To DGV_Ind.Rows.Count
            If DGV_Ind("Tipo", x - 1).Value > 0 Then
                DGV_Ind("MatricolaContatore", x - 1).Value = Nothing
            End If

        Next
        ClearDGVColumn(DGV_Ind, "Allarmi")


        ' SaveAll reads this array by slave address, so values from an earlier read must not carry
        ' over.
        Array.Clear(TipoSchema_LetturaGenerale, 0, TipoSchema_LetturaGenerale.Length)

        DGV_Ind.FirstDisplayedScrollingRowIndex = 0

        ' The first call passes True as its third argument, while each per-row call below passes
        ' False after putting the row's two address bytes in DatiTX.
        If SendCommand(0, 37, True, False) Then
            For x As Integer = 1 To DGV_Ind.RowCount
                If DGV_Ind("IndSlave1", x - 1).Style.BackColor = Color.Yellow Then
                    Dim IND_ACC As Byte = GetIndAcc(DGV_Ind("IndSlave1", x - 1).Value)
                    Dim IND_SLAVE As Byte = DGV_Ind("IndSlave1", x - 1).Value
                    DatiTX.Add(IND_ACC)
                    DatiTX.Add(IND_SLAVE)
                    If SendCommand(0, 37, False, False) Then
                        Dim DATO As Byte() = DatiRX(0)
                        ' A short reply is padded to 62 bytes so indexes up to 61 can't fail, and
                        ' the missing bytes read as zero. With bit 0 of byte 61 at zero, such a
                        ' row shows the SecurityLock icon.
                        If DATO.Length < 62 Then
                            ReDim Preserve DATO(61)
                        End If


                        ' CambiatoConf is a bit mask: 1 means the serial differs from the
                        ' Matricola cell and 2 means the type differs from the Tipo cell.
                        Dim CambiatoConf As Byte = 0

                        Dim MatricolaSlave As String = VettByte_to_String(DATO, 2, 7)
                        If MatricolaSlave <> DGV_Ind("Matricola", x - 1).Value Then
                            CambiatoConf = CambiatoConf Or 1
                        End If

                        Dim TipoSlave As Byte = DATO(9)
                        If TipoSlave <> DGV_Ind("Tipo", x - 1).Value Then
                            CambiatoConf = CambiatoConf Or 2
                        End If


                        ' Firmware, meter and alarm data are shown only when both checks match.
                        If CambiatoConf = 0 Then
                            Dim FWSlave As String = FW_to_string(DATO(11), DATO(12))
                            If DATO(58) > 0 Then
                                FWSlave = FWSlave & " T" & CStr(DATO(58))
                            End If

                            DGV_Ind("FWSlave", x - 1).Value = FWSlave

                            ' Bytes 15 to 18 form a little-endian number. For example, 57, 48, 0,
                            ' 0 gives 57 + 48×256 = 12345, shown as "00012345". The last factor is
                            ' a Long so the top byte can't overflow.
                            DGV_Ind("MatricolaContatore", x - 1).Value = Format(DATO(15) + DATO(16) * 256 + DATO(17) * 65536 + DATO(18) * 16777216L, "00000000")
                            DGV_Ind("Locazione", x - 1).Value = VettByte_to_String(DATO, 19, 15)
                            DGV_Ind("Inquilino", x - 1).Value = VettByte_to_String(DATO, 34, 15)
                            DGV_Ind("CodiceSMS", x - 1).Value = VettByte_to_String(DATO, 49, 7)

                            If (DATO(61) And 1) <> 0 Then
                                ' Byte 58 is left out of the alarm word because it holds the T
                                ' suffix value used for the firmware text.
                                Dim AllarmeI As Long = DATO(56) + DATO(57) * 256 + DATO(59) * 65536 + DATO(60) * 16777216L
                                If AllarmeI = 0 Then
                                    DGV_Ind("Allarmi", x - 1).Value = My.Resources.SI
                                    DGV_Ind("Allarmi", x - 1).ToolTipText = ""
                                    SetDGVRowColor(DGV_Ind.Rows(x - 1), Color.YellowGreen)
                                Else
                                    ' Bit &H40 alone leaves the row YellowGreen, but together with
                                    ' &H8000 the row turns Red. Bit &H8000 alone also gives Red,
                                    ' and any other non-zero word shows the alarm icon on a
                                    ' YellowGreen row.
                                    If (AllarmeI And &H40) <> 0 Then
                                        DGV_Ind("Allarmi", x - 1).Value = My.Resources.AlarmFound
                                        SetDGVRowColor(DGV_Ind.Rows(x - 1), If((AllarmeI And &H8000) <> 0, Color.Red, Color.YellowGreen))
                                    ElseIf (AllarmeI And &H8000) <> 0 Then
                                        DGV_Ind("Allarmi", x - 1).Value = My.Resources.AlarmFound
                                        SetDGVRowColor(DGV_Ind.Rows(x - 1), Color.Red)
                                    Else
                                        DGV_Ind("Allarmi", x - 1).Value = My.Resources.AlarmFound
                                        SetDGVRowColor(DGV_Ind.Rows(x - 1), Color.YellowGreen)
                                    End If

                                    DGV_Ind("Allarmi", x - 1).ToolTipText = GetAlmString(AllarmeI, 5, True, False)
                                End If
                            Else
                                DGV_Ind("Allarmi", x - 1).Value = My.Resources.SecurityLock
                                SetDGVRowColor(DGV_Ind.Rows(x - 1), Color.YellowGreen)
                            End If

                        Else
                            ' Making the row White keeps SaveAll from storing it, and the Orange
                            ' cells show which check failed.
                            SetDGVRowColor(DGV_Ind.Rows(x - 1), Color.White)
                            If (CambiatoConf And 1) <> 0 Then
                                DGV_Ind.Rows(x - 1).Cells("Matricola").Style.BackColor = Color.Orange
                            End If
                            If (CambiatoConf And 2) <> 0 Then
                                DGV_Ind.Rows(x - 1).Cells("TipoSlave").Style.BackColor = Color.Orange
                            End If
                        End If

                        Try
                            ' The row height is taken as 22 pixels. For example, with Height 300
                            ' and a 24-pixel header, 276\22 = 12 rows fit, so at x = 15 the grid
                            ' scrolls to start at row 3. Any scrolling error is ignored.
                            If x >= (DGV_Ind.Height - DGV_Ind.ColumnHeadersHeight) \ 22 Then
                                DGV_Ind.FirstDisplayedScrollingRowIndex = x - (DGV_Ind.Height - DGV_Ind.ColumnHeadersHeight) \ 22
                            End If
                        Catch
                        End Try
                    Else
                        ' An error code whose number after the eighth character is 2 only marks
                        ' this row Red, and the loop goes on. Any other failure jumps to
                        ' ErroreLettura and leaves the remaining rows unread.
                        If ERROR_CODE.Contains("ErrCode") AndAlso Val(ERROR_CODE.Substring(8)) = 2 Then
                            SetDGVRowColor(DGV_Ind.Rows(x - 1), Color.Red)
                        Else
                            GoTo ErroreLettura
                        End If
                    End If
                End If
            Next
            For x As Integer = 1 To DGV_Ind.Rows.Count
                ' Rows with Tipo 1 to 7 whose Matricola and TipoSlave cells are still White are
                ' marked Red.
                If DGV_Ind("Tipo", x - 1).Value > 0 AndAlso DGV_Ind("Tipo", x - 1).Value <= 7 AndAlso DGV_Ind("Matricola", x - 1).Style.BackColor = Color.White AndAlso DGV_Ind("TipoSlave", x - 1).Style.BackColor = Color.White Then
                    SetDGVRowColor(DGV_Ind.Rows(x - 1), Color.Red)
                End If
            Next
            ' SaveAll depends on the YellowGreen marking, so it must run before the loop below
            ' clears it.
            SaveAll()

            CursorOFF(True, True)

            FlashBorder(DGV_Ind, "Lime", 10, 0.5)

            For riga As Integer = 1 To DGV_Ind.RowCount
                For colo As Integer = 1 To DGV_Ind.ColumnCount
                    If DGV_Ind(colo - 1, riga - 1).Style.BackColor = Color.YellowGreen Then
                        DGV_Ind(colo - 1, riga - 1).Style.BackColor = Color.White
                    End If
                Next
                ' Rows of Tipo 1 or 2 also get UpdateXML with their slave address.
                If DGV_Ind("Tipo", riga - 1).Value = 1 OrElse DGV_Ind("Tipo", riga - 1).Value = 2 Then UpdateXML(3, 2, DGV_Ind("IndSlave1", riga - 1).Value, Nothing)
            Next

            Chiamata(80, "")

            DoubleSMSFound()
        Else
' This label is reached when the first command fails or through the GoTo above. It reloads the
' grid from the database and resets its colours.
ErroreLettura:
            RefreshData_DB(True)
            CursorOFF(True, True)
            Application.DoEvents()
            ShowMsgBoxError(QWE(70))
            SetDGVColor(DGV_Ind, Color.White)
        End If

        EnableTast(True)

        NoClose = False
    End Sub

    Private Sub SaveAll()
        ' Any database error calls ErrorDB and closes the form.
        On Error GoTo Error_Save

        ' TabSlave is committed before the per-type updates.
        Form1.TabSlaveTableAdapter.Update(DatabaseDataSet.TabSlave)

        For x As Integer = 1 To DGV_Ind.Rows.Count
            If DGV_Ind("IndSlave1", x - 1).Style.BackColor = Color.YellowGreen Then
                ' Only Tipo 1 to 5 is saved. Types 1, 2 and 5 share one table, while types 3 and 4
                ' each store only the version and Locazione.
                If DGV_Ind("Tipo", x - 1).Value > 0 AndAlso DGV_Ind("Tipo", x - 1).Value <= 5 Then
                    Dim IND_SLAVE As Byte = DGV_Ind("IndSlave1", x - 1).Value

                    Dim TipoSchema As Short = TipoSchema_LetturaGenerale(IND_SLAVE)

                    Dim Versione As String = ""
                    Versione = DGV_Ind("FWSlave", x - 1).Value

                    Dim VersioneModulo As String = ""
                    ' The module suffix is shortened: " (ICI Kronos)" is removed, and "
                    ' (e-kronos)" becomes "e", so "1.23 (e-kronos)" is stored as "1.23e".
                    If DGV_Ind("FWIciKronos", x - 1).Value <> "" Then
                        If DGV_Ind("FWIciKronos", x - 1).Value.contains(" (ICI Kronos)") Then
                            VersioneModulo = DGV_Ind("FWIciKronos", x - 1).Value.ToString.Replace(" (ICI Kronos)", "")
                        ElseIf DGV_Ind("FWIciKronos", x - 1).Value.contains(" (e-kronos)") Then
                            VersioneModulo = DGV_Ind("FWIciKronos", x - 1).Value.ToString.Replace(" (e-kronos)", "e")
                        Else
                            VersioneModulo = DGV_Ind("FWIciKronos", x - 1).Value
                        End If
                    End If

                    Dim MatricolaContatore As Long = DGV_Ind("MatricolaContatore", x - 1).Value

                    Dim Locazione As String = ""
                    Locazione = DGV_Ind("Locazione", x - 1).Value

                    Dim Inquilino As String = ""
                    Inquilino = DGV_Ind("Inquilino", x - 1).Value

                    Dim CodiceSMS As String = ""
                    CodiceSMS = DGV_Ind("CodiceSMS", x - 1).Value

                    Select Case DGV_Ind("Tipo", x - 1).Value
                        Case 1, 2, 5
                            Form1.TabSlaveBririzoTableAdapter.SetGen(TipoSchema, Versione, VersioneModulo, MatricolaContatore, Locazione, Inquilino, CodiceSMS, IND_SLAVE)
                        Case 3
                            Form1.TabCaldaiaTableAdapter.SetGen(Versione, Locazione, IND_SLAVE, 0)

                        Case 4
                            Form1.TabGestioneImpiantoTableAdapter.SetGen(Versione, Locazione, IND_SLAVE, 0)

                    End Select
                End If
            End If
        Next

        ' The three tables are refilled so the form shows the rows just written.
        Form1.TabSlaveBririzoTableAdapter.FillOrdLiv1(Form1.DatabaseDataSet.TabSlaveBririzo)
        Form1.TabCaldaiaTableAdapter.FillOrd(Form1.DatabaseDataSet.TabCaldaia)
        Form1.TabGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabGestioneImpianto)

        Exit Sub
Error_Save:
        ErrorDB("")
        Me.Close()
    End Sub

    Private Sub B_Esporta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Esporta.Click
        If DGV_Ind.RowCount = 0 Then
            Exit Sub
        End If
        If InModifica Then Exit Sub

        ' The grid is wrapped in a Collection because PrintCSV takes a set of grids.
        Dim DGV_Riga As New Collection
        DGV_Riga.Add(DGV_Ind)

        PrintCSV(DGV_Riga, True, "", False, True, False)
    End Sub


    ''' <summary>
    ''' Returns the zero-based row index of the first row whose IndSlave1 equals IndS. If nothing
    ''' matches, the function ends without Return and gives 0, which looks the same as the first
    ''' row.
    ''' </summary>
    Private Function GetIdxDGV(ByVal IndS As Byte) As Byte
        Dim x As Integer
        For x = 1 To DGV_Ind.RowCount
            If DGV_Ind("IndSlave1", x - 1).Value = IndS Then
                Return x - 1
            End If
        Next
    End Function

    ''' <summary>
    ''' Does the same search on DGV_CS by IndSlaveColumn, with the same 0 result when nothing
    ''' matches.
    ''' </summary>
    Private Function GetIdxDGV_CS(ByVal IndS As Byte) As Byte
        Dim x As Integer
        For x = 1 To DGV_CS.RowCount
            If DGV_CS("IndSlaveColumn", x - 1).Value = IndS Then
                Return x - 1
            End If
        Next
    End Function

    Private Sub B_NewMbus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_NewMbus.Click
        Dim x As Integer

        ' FrmChangeMbus opens once when any row has Tipo 5, and Exit For stops it from opening
        ' again.
        For x = 1 To DGV_Ind.RowCount
            If DGV_Ind("Tipo", x - 1).Value = 5 Then
                FrmChangeMbus.Show()
                Exit For
            End If
        Next
    End Sub

End Class
