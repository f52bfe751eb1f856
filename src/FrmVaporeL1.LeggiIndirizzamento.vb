' Reads the slave addressing list from the master with command 6 and reconciles it with the local
' slave tables and the address grid. Each received record is validated and then matched by address
' against TabSlave. A matching row is kept; a differing row is deleted together with its
' type-specific row and replaced; a new address is inserted. Addresses shown in the grid but not
' reported are deleted afterwards, and when anything changed the grid's type and firmware columns
' are rebuilt from the refreshed tables. Once the user confirms, every path ends at EndRead, which
' re-enables the controls locked at the start.
Partial Public Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    Private Sub B_Leggi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Leggi.Click

        ' Without a master serial number there is nothing to query, so the handler leaves before
        ' touching any control.
        If MATRICOLA_MASTER = "" Then Exit Sub

        If MsgBox(QWE(59), vbQuestion + vbYesNo + vbCritical, QWE(60)) = vbNo Then Exit Sub

        ' NoClose stays True until EndRead, which every path after the confirmation reaches.
        NoClose = True
        CursorON(True, QWE(61))

        DGV_Ind.ClearSelection()
        SetDGVColor(DGV_Ind, Color.White)

        ' These controls stay disabled for the whole exchange, so a second read or a DB update
        ' cannot start mid-reconciliation.
        GroupBox10.Enabled = False
        B_LeggiGenerale.Enabled = False
        B_AggiornaDB.Enabled = False

        ' Everything below relies on DatiRX being filled by a successful command 6 exchange; on
        ' failure only the error message is shown.
        If SendCommand(0, 6, True, True) Then

            ' Starts with every address in the grid except row 0; each address the master reports
            ' is removed, so whatever is left afterwards belongs to slaves no longer present.
            Dim ElencoInd_DB As New List(Of Byte)
            For i As Integer = 1 To DGV_Ind.RowCount - 1
                ElencoInd_DB.Add(DGV_Ind.Item("IndSlave2", i).Value)
            Next

            Dim AggiornaTabSlave As Boolean = False
            Dim TipoSlave As Byte

            Dim MatricolaIns As String
            Dim MatricolaInsRead As String
            Dim Found As Boolean
            Dim IndexRow As Integer

            'Ricevuto comando func. 6
            Dim ElencoInd_read As New List(Of String)
            ' DatiRX holds one byte array per slave position, and position j (counted from 1) must
            ' report address j.
            For j = 1 To DatiRX.Count

                MatricolaIns = VettByte_to_String(DatiRX(j - 1), 7, 7)

                ' An empty serial marks an unused position, which is skipped without error.
                If MatricolaIns = "" Then Continue For
                ' A serial beginning with M loses its first four characters, and only the
                ' remainder must be numeric.
                If MatricolaIns.StartsWith("M") Then MatricolaIns = MatricolaIns.Substring(4)

                ' Any invalid record aborts the whole read, but records reconciled before it stay
                ' written to the database.
                If Not IsNumeric(MatricolaIns) Then GoTo ErrorResponse

                Dim Ind_Read As Byte = DatiRX(j - 1)(14)

                ' Example: the third record (j = 3) must carry 3 in byte 14, otherwise the
                ' response is rejected.
                If Ind_Read <> j Then GoTo ErrorResponse

                Dim TipoSlave_Read As Byte = DatiRX(j - 1)(15)

                ' A type byte of 255 is treated as type 0.
                If TipoSlave_Read = 255 Then TipoSlave_Read = 0 'Compatibilita' ver. vecchia master

                ' Only types 0, 6, 7, 8, 9 and 10 are accepted; any other code aborts the read.
                Select Case TipoSlave_Read
                    Case 0, 6, 7, 8, 9, 10
                    Case Else
                        GoTo ErrorResponse
                End Select

                ' For type 10, byte 23 carries a subtype; if the record is too short, the access
                ' throws and the subtype falls back to 0.
                If TipoSlave_Read = 10 Then
                    Try

                        TipoSlave = DatiRX(j - 1)(23)

                    Catch

                        TipoSlave = 0

                    End Try
                End If

                ' Removes one occurrence of this address from the pending-deletion list.
                ElencoInd_DB.Remove(Ind_Read)

                'CONTROLLO STESSA MATRICOLA E INDIRIZZO, POSSIBILE DUPLICATO
                'ALTRIMENTI LA ELIMINO PERCHE' TROVO SLAVE CON STESSO INDIRIZZO MA MATRICOLA DIVERSA
                Found = False
                ' Only the first TabSlave row with this address is examined. A full match (same
                ' serial, same type and, for type 10, SMS equal to the subtype) keeps it;
                ' otherwise that row is deleted and Found stays False, so a new row is inserted
                ' below.
                For k = 1 To DatabaseDataSet.TabSlave.Count
                    If DatabaseDataSet.TabSlave(k - 1).IndSlave2 = Ind_Read Then
                        If DatabaseDataSet.TabSlave(k - 1).Matricola = MatricolaIns AndAlso DatabaseDataSet.TabSlave(k - 1).Tipo = TipoSlave_Read Then
                            If (TipoSlave_Read <> 10) OrElse (DatabaseDataSet.TabSlave(k - 1).SMS = CStr(TipoSlave)) Then
                                Found = True
                                Exit For
                            End If
                        End If

                        'Trovata Matricola Diversa nello stesso indirizzo: Eliminazione record
                        Form1.TabSlaveTableAdapter.Delete(0, Ind_Read, DatabaseDataSet.TabSlave(k - 1).Matricola)
                        ' Refilling after each change keeps the in-memory table aligned with the
                        ' database for the records that follow in this loop.
                        Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)

                        'Cancello record precedente anche in tab specifiche tipo strumento

                        If DatabaseDataSet.TabSlave(k - 1).Tipo = 8 Then 'VAPORE L1

                            ' The type-specific row is removed according to the old row's type, so
                            ' replacing a slave with one of a different type clears the old type's
                            ' table.
                            Form1.TabVaporeTableAdapter.Delete(0, Ind_Read)
                            Form1.TabVaporeTableAdapter.FillOrd(Form1.DatabaseDataSet.TabVapore)

                        ElseIf DatabaseDataSet.TabSlave(k - 1).Tipo = 6 OrElse DatabaseDataSet.TabSlave(k - 1).Tipo = 7 Then 'MODBUS

                            Form1.TabModbusTableAdapter.DeleteSlave(Ind_Read)
                            Form1.TabModbusTableAdapter.FillOrd(Form1.DatabaseDataSet.TabModbus)
                        ElseIf DatabaseDataSet.TabSlave(k - 1).Tipo = 10 Then 'VAPORE GESTIONE IMPIANTO

                            Form1.TabVaporeGestioneImpiantoTableAdapter.Delete(0, Ind_Read)
                            Form1.TabVaporeGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabVaporeGestioneImpianto)

                        End If


                        AggiornaTabSlave = True
                        Exit For
                    End If
                Next k


                ' Reached both for an address not yet in TabSlave and for one whose previous row
                ' was just deleted.
                If Not Found Then

                    ' SMS stores the type-10 subtype as text; it is the value compared in the
                    ' match above.
                    Dim SMS As String = ""
                    If TipoSlave_Read = 10 Then SMS = CStr(TipoSlave)

                    'INSERISCO RECORD IN TAB SLAVE
                    Form1.TabSlaveTableAdapter.Insert(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, IndV_L1, Ind_Read, TipoSlave_Read, MatricolaIns, "", "", SMS)
                    Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)

                    ' Types 0 and 9 get only the TabSlave row, while types 8, 6/7 and 10 also get
                    ' a row in their own table.
                    If TipoSlave_Read = 8 Then 'VAPORE L1

                        InsertDB_NewVapore(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, IndV_L1, Ind_Read, MatricolaIns, "")
                        Form1.TabVaporeTableAdapter.FillOrd(Form1.DatabaseDataSet.TabVapore)

                    ElseIf TipoSlave_Read = 6 OrElse TipoSlave_Read = 7 Then

                        InsertDB_NewSlaveModbus(Ind_Read, MatricolaIns, TipoSlave_Read)

                        Form1.TabModbusTableAdapter.FillOrd(Form1.DatabaseDataSet.TabModbus)

                    ElseIf TipoSlave_Read = 10 Then

                        InsertDB_NewVaporeGestioneImpianto(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, IndV_L1, Ind_Read, MatricolaIns, "")
                        Form1.TabVaporeGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabVaporeGestioneImpianto)

                    End If

                    AggiornaTabSlave = True
                End If
            Next j

            'Elimino gli slave non piu' presenti
            If ElencoInd_DB.Count > 0 Then

                ' Example: the grid holds addresses 1, 2 and 3, and the master reports only 1 and
                ' 3. Address 2 remains in the list, so its rows are deleted here using the serial
                ' and type shown in the grid.
                For indForm = 1 To DGV_Ind.RowCount - 1

                    If ElencoInd_DB.Contains(DGV_Ind.Item("IndSlave2", indForm).Value) Then

                        Form1.TabSlaveTableAdapter.Delete(0, DGV_Ind.Item("IndSlave2", indForm).Value, DGV_Ind.Item("Matricola", indForm).Value)
                        Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)

                        Select Case DGV_Ind.Item("TipoSlaveDB", indForm).Value
                            Case 8
                                Form1.TabVaporeTableAdapter.Delete(0, DGV_Ind.Item("IndSlave2", indForm).Value)
                                Form1.TabVaporeTableAdapter.FillOrd(Form1.DatabaseDataSet.TabVapore)
                            Case 6, 7
                                Form1.TabModbusTableAdapter.DeleteSlave(DGV_Ind.Item("IndSlave2", indForm).Value)
                                Form1.TabModbusTableAdapter.FillOrd(Form1.DatabaseDataSet.TabModbus)
                            Case 10
                                Form1.TabVaporeGestioneImpiantoTableAdapter.Delete(0, DGV_Ind.Item("IndSlave2", indForm).Value)
                                Form1.TabVaporeGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabVaporeGestioneImpianto)
                        End Select

                        AggiornaTabSlave = True
                    End If

                Next

            End If

            ' The grid is rebuilt only when a row was inserted or deleted.
            If AggiornaTabSlave Then

                Form1.TabSlaveTableAdapter.FillOrd(DatabaseDataSet.TabSlave)

                Dim TipoSlaveRow As Object
                Dim TabVapore_DT As DatabaseDataSet.TabVaporeDataTable
                Dim TabVaporeImp_DT As DatabaseDataSet.TabVaporeGestioneImpiantoDataTable

                ' Unlike the earlier loops, this one includes row 0.
                For indForm = 0 To DGV_Ind.Rows.Count - 1

                    TipoSlaveRow = DGV_Ind.Item("TipoSlaveDB", indForm).Value

                    Select Case TipoSlaveRow
                        ' Codes 0, 60, 70 and 90 all receive the same label.
                        Case 0, 60, 70, 90
                            DGV_Ind.Item("TipoSlave", indForm).Value = QWE(45)
                        Case 8
                            DGV_Ind.Item("TipoSlave", indForm).Value = QWE(551)
                            TabVapore_DT = New DatabaseDataSet.TabVaporeDataTable
                            Form1.TabVaporeTableAdapter.GetDataSlave(TabVapore_DT, IndV_L1, DGV_Ind.Item("IndSlave2", indForm).Value)
                            ' Type 8 firmware is read from the first matching TabVapore row; type
                            ' 10 below does the same but tolerates a missing row.
                            DGV_Ind.Item("FW", indForm).Value = TabVapore_DT(0).RevFW
                        Case 9
                            DGV_Ind.Item("TipoSlave", indForm).Value = QWE(622)
                        Case 6
                            DGV_Ind.Item("TipoSlave", indForm).Value = "MODBUS INTEGER"
                        Case 7
                            DGV_Ind.Item("TipoSlave", indForm).Value = "MODBUS REAL"
                        Case 10
                            DGV_Ind.Item("TipoSlave", indForm).Value = QWE(623)
                            TabVaporeImp_DT = New DatabaseDataSet.TabVaporeGestioneImpiantoDataTable
                            Form1.TabVaporeGestioneImpiantoTableAdapter.GetDataSlave(TabVaporeImp_DT, IndV_L1, DGV_Ind.Item("IndSlave2", indForm).Value)
                            Try
                                DGV_Ind.Item("FW", indForm).Value = TabVaporeImp_DT(0).RevFW
                            Catch
                            End Try
                    End Select

                    ' Row 0 never gets the delete caption.
                    If indForm > 0 Then DGV_Ind.Item("C_Delete", indForm).Value = QWE(21)

                Next

                ' Adding stays possible only while the grid has fewer rows than MAX_SLAVE.
                B_Aggiungi.Enabled = (DGV_Ind.Rows.Count < MAX_SLAVE)
            End If

            TB_M.Clear()
            TB_I.Clear()

            ' The selected row in the main form's grid shows the updated total slave count.
            Form1.DGV.Item("C5", Form1.DGV.SelectedRows(0).Index).Value = Form1.TabSlaveTableAdapter.GetNumSlaveTot

            FlashBorderInt(TP_Ind, "Lime", 10, 0.5D)
            CursorOFF(True, True)
        Else
            CursorOFF(True, True)
            ShowMsgBoxError(QWE(62))
        End If

        ' Skips the validation-error block, so both a successful and a failed exchange go straight
        ' to re-enabling the controls.
        GoTo EndRead

ErrorResponse:

        CursorOFF(True, True)
        ' Reached only through the GoTo from a rejected record, after the cursor is released.
        MsgBox(QWE(68) & vbCrLf & QWE(67))

EndRead:

        ' Shared exit that undoes the locking done at the start of the handler.
        NoClose = False
        GroupBox10.Enabled = True
        B_LeggiGenerale.Enabled = True
        B_AggiornaDB.Enabled = True

    End Sub

End Class
