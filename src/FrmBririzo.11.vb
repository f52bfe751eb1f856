Imports lorvaDex.Chiamate

Partial Public Class FrmBririzo
    Inherits System.Windows.Forms.Form

    Private Sub B_Invia_Dati_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_Invia_Dati.Click
        If SlaveDetected() = False Then Exit Sub

        NoClose = True
        EnableTast(False)
        DGV_Ind.ClearSelection()
        SetDGVColor(DGV_Ind, Color.White)
        CursorON(True, SetMenu.QWE(76))
        DGV_Ind.FirstDisplayedScrollingRowIndex = 0

        For I = 1 To DGV_Ind.RowCount
            If DGV_Ind.Item("Tipo", I - 1).Value > 0 AndAlso DGV_Ind.Item("Tipo", I - 1).Value <= 5 Then 'Master = 0 / Igea = 1 / Grifone = 2 / Centrale Caldaia Filucom = 3 / Caldaia Filucom tradizionale = 4 / Bririzo = 5
                ' The order of these loads builds the payload for command 45. Reordering them, or
                ' changing the lengths 7, 15, 15 and 7, changes what is sent.
                Call LoadString(MATRICOLA_MASTER, 7)

                If DGV_Ind.Item("Tipo", I - 1).Value = 5 Then
                    ' Type 5 sends the GetIndAcc value before its own address. Other types send
                    ' the address followed by 0.
                    Seriale.DatiTX.Add(GetIndAcc(DGV_Ind.Item("IndSlave1", I - 1).Value)) 'Lo faccio solo per la prima matricola
                    Seriale.DatiTX.Add(DGV_Ind.Item("IndSlave1", I - 1).Value)
                Else
                    Seriale.DatiTX.Add(DGV_Ind.Item("IndSlave1", I - 1).Value)
                    Seriale.DatiTX.Add(0)
                End If
                Seriale.DatiTX.Add(0)

                Dim ST_Locazione As String = DGV_Ind.Item("Locazione", I - 1).Value.ToString
                Call LoadString(ST_Locazione, 15)

                Dim ST_Inquilino As String = DGV_Ind.Item("Inquilino", I - 1).Value.ToString
                Call LoadString(ST_Inquilino, 15)

                Dim ST_CodiceSMS As String = DGV_Ind.Item("CodiceSMS", I - 1).Value.ToString
                Call LoadString(ST_CodiceSMS, 7)

                Dim ErrorCode As Double = 0

                If SendCommand(0, 45, False, False) Then 'Modifica dati slave
                    DGV_Ind.Item("Locazione", I - 1).Style.BackColor = Color.YellowGreen
                    Select Case DGV_Ind.Item("Tipo", I - 1).Value
                        Case 1, 2, 5 'Igea, Grifone e Bririzo
                            DGV_Ind.Item("Inquilino", I - 1).Style.BackColor = Color.YellowGreen
                            DGV_Ind.Item("CodiceSMS", I - 1).Style.BackColor = Color.YellowGreen
                            Call UpdateXML(3, 3, DGV_Ind.Item("IndSlave1", I - 1).Value, Nothing)
                    End Select

                ElseIf ERROR_CODE.Contains("ErrCode") Then
                    ' Parses the number after the colon, e.g. "ErrCode:2" gives 2. Val yields 0
                    ' for non-numeric text, which matches no case, so that row is left uncoloured
                    ' and the loop goes on.
                    ErrorCode = Val(ERROR_CODE.Substring(ERROR_CODE.IndexOf(":") + 1))
                    Select Case ErrorCode
                        ' Aborts the whole send: later rows are not sent and the finishing flash
                        ' and Chiamata(90) are skipped.
                        Case 1 'Device already exists
                            CursorOFF(True, True)
                            ShowMsgBoxError(SetMenu.QWE(77))
                            GoTo Fine

                        ' Only this row is marked failed; the loop continues with the next device.
                        Case 2
                            DGV_Ind.Item("Locazione", I - 1).Style.BackColor = Color.Red
                            Select Case DGV_Ind.Item("Tipo", I - 1).Value
                                Case 1, 2, 5 'Igea, Grifone e Bririzo
                                    DGV_Ind.Item("Inquilino", I - 1).Style.BackColor = Color.Red
                                    DGV_Ind.Item("CodiceSMS", I - 1).Style.BackColor = Color.Red
                            End Select
                    End Select

                Else
                    ' Any failure without an error code resets all colours and aborts, like code
                    ' 1.
                    CursorOFF(True, True)
                    ShowMsgBoxError(SetMenu.QWE(77))
                    SetDGVColor(DGV_Ind, Color.White)
                    GoTo Fine
                End If
            End If

            ' Keeps the current row in view, e.g. at I = 20 the first displayed row becomes 5.
            If I > 15 Then DGV_Ind.FirstDisplayedScrollingRowIndex = I - 15
        Next

        CursorOFF(True, True)
        FlashBorder(DGV_Ind, "Lime", 10, 0.5D)
        Chiamata(90, "")

Fine:
        EnableTast(True)
        NoClose = False
    End Sub

    Private Sub B_Modifica_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If SlaveDetected() = False Then Exit Sub

        ' Locks every other action until Salva or Annulla leaves edit mode.
        InModifica = True
        Me.B_Modifica.Enabled = False
        Me.B_Annulla.Enabled = True
        Me.B_Salva.Enabled = True
        Me.B_Invia_Dati.Enabled = False
        GroupBox5.Enabled = False
        Me.B_LeggiGenerale.Enabled = False
        Me.B_Esporta.Enabled = False
        Me.B_AggiornaDB.Enabled = False
        Me.B_NewMbus.Enabled = False
        SetColumnsMod(True)
    End Sub

    Private Sub B_Annulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        InModifica = False
        Me.B_Modifica.Enabled = True
        Me.B_Annulla.Enabled = False
        Me.B_Salva.Enabled = False
        Me.B_Invia_Dati.Enabled = True
        GroupBox5.Enabled = True
        Me.B_LeggiGenerale.Enabled = True
        Me.B_Esporta.Enabled = True
        Me.B_AggiornaDB.Enabled = True
        Me.B_NewMbus.Enabled = True
        SetColumnsMod(False)
        CursorON(False, "")

        ' Reloads from the database, which discards unsaved grid edits.
        RefreshData_DB(True)
        CursorOFF(True, True)
    End Sub

    Private Function DoubleSMSFound() As Boolean
        Dim ST_SMS(DGV_Ind.RowCount - 1) As String
        For I = 1 To DGV_Ind.RowCount
            Dim ST As String = ""
            ' A null cell throws here and stays "". Blank codes are never counted as duplicates.
            Try
                ST = DGV_Ind.Item("CodiceSMS", I - 1).Value.TrimEnd
            Catch : End Try
            ST_SMS(I - 1) = ST
        Next

        Dim SmsFound(DGV_Ind.RowCount - 1) As Boolean
        Dim DoubleFound As Boolean
        For [IS] = 0 To ST_SMS.Length - 1
            Dim SMS As String = ST_SMS([IS])
            If SMS <> "" Then
                ' Compares each pair once and marks both rows, so every member of a duplicate
                ' group turns orange.
                For II = [IS] + 1 To ST_SMS.Length - 1
                    If ST_SMS(II) = SMS Then
                        SmsFound([IS]) = True
                        SmsFound(II) = True
                        DoubleFound = True
                    End If
                Next
            End If
        Next

        If DoubleFound Then
            Dim ST_IND As String = ""
            Dim FirstFound As String = ""
            For I = 0 To ST_SMS.Length - 1
                If SmsFound(I) Then
                    DGV_Ind.Item("CodiceSMS", I).Style.BackColor = Color.Orange
                    If FirstFound = "" Then FirstFound = I
                    ST_IND &= DGV_Ind.Item("IndSlave1", I).Value.ToString & ", "
                Else
                    ' Takes the colour of the Inquilino cell, which clears an orange mark left by
                    ' an earlier failed save.
                    DGV_Ind.Item("CodiceSMS", I).Style.BackColor = DGV_Ind.Item("Inquilino", I).Style.BackColor
                End If
            Next
            ' Drops the trailing ", " after the last address.
            ST_IND = ST_IND.Substring(0, ST_IND.Length - 2)

            MsgBox(SetMenu.QWE(78) & ST_IND, MsgBoxStyle.Critical)
            DGV_Ind.FirstDisplayedScrollingRowIndex = CByte(FirstFound)
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub B_Salva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.B_Annulla.Enabled = False
        Me.B_Salva.Enabled = False
        Me.B_Invia_Dati.Enabled = False
        ' Invia stays disabled because the form is still in edit mode.
        If DoubleSMSFound() Then
            Me.B_Annulla.Enabled = True
            Me.B_Salva.Enabled = True
            Exit Sub
        End If
        CursorON(True, SetMenu.QWE(79))

        SetColumnsMod(False)
        DGV_Ind.Refresh()
        Try
            ' TabSlave is written and reloaded before the per-type tables are updated from the
            ' grid values.
            Form1.TabSlaveTableAdapter.Update(DatabaseDataSet.TabSlave)
            Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)

            For I = 1 To DGV_Ind.Rows.Count
                Dim Index As Byte = DGV_Ind.Item("IndSlave1", I - 1).Value
                Dim Locazione As String = "", Inquilino As String = "", CodSMS As String = ""
                ' A null cell leaves the field as "".
                Try : Locazione = DGV_Ind.Item("Locazione", I - 1).Value : Catch : End Try
                Try : Inquilino = DGV_Ind.Item("Inquilino", I - 1).Value : Catch : End Try
                Try : CodSMS = DGV_Ind.Item("CodiceSMS", I - 1).Value : Catch : End Try

                ' Types 0, 6 and 7 get no per-type table write.
                Select Case DGV_Ind.Item("Tipo", I - 1).Value
                    Case 1, 2, 5 'Igea e Grifone e Bririzo
                        Form1.TabSlaveBririzoTableAdapter.SetBririzo(Locazione, CodSMS, Inquilino, Index)
                    Case 3 'Centrale caldaia Filucom
                        Form1.TabCaldaiaTableAdapter.UpdateLocazione(Locazione, Index, 0)
                    Case 4 'Caldaia Filucom tradizionale
                        Form1.TabGestioneImpiantoTableAdapter.UpdateLocazione(Locazione, Index, 0)
                End Select
            Next
            Form1.TabSlaveBririzoTableAdapter.FillOrdLiv1(Form1.DatabaseDataSet.TabSlaveBririzo)
            Form1.TabCaldaiaTableAdapter.FillOrd(Form1.DatabaseDataSet.TabCaldaia)
            Form1.TabGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabGestioneImpianto)

        Catch
            Me.Cursor = System.Windows.Forms.Cursors.Default
            ErrorDB("")
            Close()
        End Try
        InModifica = False
        Me.B_Modifica.Enabled = True
        Me.B_Invia_Dati.Enabled = True
        GroupBox5.Enabled = True
        Me.B_LeggiGenerale.Enabled = True
        Me.B_Esporta.Enabled = True
        Me.B_AggiornaDB.Enabled = True
        Me.B_NewMbus.Enabled = True
        CursorOFF(True, True)
    End Sub

    Private Sub SetColumnsMod(ByVal Val As Boolean)
        If Val Then
            DGV_Ind.SelectionMode = DataGridViewSelectionMode.CellSelect
            SetDGVColor(DGV_Ind, Color.White)
            DGV_Ind.Columns("Locazione").ReadOnly = False
            DGV_Ind.Columns("Inquilino").ReadOnly = False
            DGV_Ind.Columns("CodiceSMS").ReadOnly = False

            For I = 1 To DGV_Ind.Rows.Count
                Select Case DGV_Ind.Item("Tipo", I - 1).Value
                    ' Type 0 is editable here, but the send loop skips it and the save writes it
                    ' only through TabSlave.
                    Case 0, 1, 2, 5 'Master, Igea, Grifone, Bririzo
                        DGV_Ind.Item("Locazione", I - 1).Style.BackColor = Color.Khaki
                        DGV_Ind.Item("Inquilino", I - 1).Style.BackColor = Color.Khaki
                        DGV_Ind.Item("CodiceSMS", I - 1).Style.BackColor = Color.Khaki
                    ' The cell ReadOnly flag overrides the column's ReadOnly = False, so only
                    ' Locazione stays editable.
                    Case 3, 4 'Caldaia Filucom
                        DGV_Ind.Item("Locazione", I - 1).Style.BackColor = Color.Khaki
                        DGV_Ind.Item("Inquilino", I - 1).ReadOnly = True
                        DGV_Ind.Item("CodiceSMS", I - 1).ReadOnly = True
                    Case 6, 7 'Gamma, Alpha RA 
                        DGV_Ind.Item("Locazione", I - 1).ReadOnly = True
                        DGV_Ind.Item("Inquilino", I - 1).ReadOnly = True
                        DGV_Ind.Item("CodiceSMS", I - 1).ReadOnly = True
                End Select
            Next

        Else
            DGV_Ind.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            For I = 1 To DGV_Ind.RowCount
                DGV_Ind.Item("Locazione", I - 1).Style.BackColor = Color.White
                DGV_Ind.Item("Inquilino", I - 1).Style.BackColor = Color.White
                DGV_Ind.Item("CodiceSMS", I - 1).Style.BackColor = Color.White
            Next
            DGV_Ind.Columns("Locazione").ReadOnly = True
            DGV_Ind.Columns("Inquilino").ReadOnly = True
            DGV_Ind.Columns("CodiceSMS").ReadOnly = True
        End If
    End Sub

    ''' <summary>
    ''' 0 means all rows. Colours are stored by row index.
    ''' </summary>
    Private Sub GetColor(Optional ByVal IdxDGV As Byte = 0)
        RowsColor.Clear()
        If IdxDGV = 0 Then IdxDGV = DGV_Ind.RowCount
        For I = 1 To IdxDGV
            RowsColor.Add(DGV_Ind.Item("Matricola", I - 1).Style.BackColor)
        Next
    End Sub

    ''' <summary>
    ''' Assumes the same row order as at GetColor and at least RowsColor.Count rows.
    ''' </summary>
    Private Sub SetColor()
        For I = 1 To RowsColor.Count
            DGV_Ind.Item("Matricola", I - 1).Style.BackColor = RowsColor(I - 1)
        Next
    End Sub

    Private Sub B_Aggiungi_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_Aggiungi.EnabledChanged
        ' In MBUS mode the text boxes keep their state.
        If CB_MBUS.Checked Then Exit Sub
        TB_I.Enabled = B_Aggiungi.Enabled
        TB_M.Enabled = B_Aggiungi.Enabled
    End Sub

    Private Sub TB_I_M_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If CB_MBUS.Checked Then Exit Sub
        ' Clears the box on any enable change. This late-bound call needs a control with a Clear
        ' method.
        sender.clear()
    End Sub

    ''' <summary>
    ''' Assumes TabSlave is sorted by IndSlave1 without duplicates and returns the first gap. For
    ''' example 1,2,4 gives 3, 1,2,3 gives 4, and an empty table gives 1.
    ''' </summary>
    Private Function MinFree() As Byte
        Dim Min As Byte = 1
        For I = 1 To DatabaseDataSet.TabSlave.Count
            If DatabaseDataSet.TabSlave(I - 1).IndSlave1 > Min Then Return Min
            Min += 1
        Next
        Return Min
    End Function

    ''' <summary>
    ''' Addresses must lie in 0..250. When no free slot is above LastValue the function ends without
    ''' Return, so it yields 0.
    ''' </summary>
    Private Function NextFree(ByVal LastValue As Byte) As Byte
        Dim slaves(250) As Boolean
        Dim I As Byte
        For I = 1 To DatabaseDataSet.TabSlave.Count
            slaves(DatabaseDataSet.TabSlave(I - 1).IndSlave1) = True
        Next

        For I = LastValue + 1 To slaves.Count - 1
            If slaves(I) = False Then Return I
        Next
    End Function

    ''' <summary>
    ''' Not found returns False and leaves the ByRef arguments unchanged. CodSMSDB is read only for
    ''' types 1 and 2.
    ''' </summary>
    Private Function SlaveExist(ByVal Ind As Byte, ByRef TipoDB As Byte, ByRef MatricolaDB As String, ByRef CodSMSDB As String) As Boolean
        For I = 1 To DatabaseDataSet.TabSlave.Count
            If DatabaseDataSet.TabSlave(I - 1).IndSlave1 = Ind Then
                TipoDB = DatabaseDataSet.TabSlave(I - 1).Tipo
                MatricolaDB = DatabaseDataSet.TabSlave(I - 1).Matricola
                If TipoDB = 1 Or TipoDB = 2 Then CodSMSDB = DatabaseDataSet.TabSlave(I - 1).SMS
                Return True
            End If
        Next
    End Function

End Class
