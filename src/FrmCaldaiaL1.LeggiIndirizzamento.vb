' Reads a list of slave records through SendCommand and brings the local TabSlave, TabCaldaia and
' TabGestioneImpianto data in line with it. With Ind_L1 = 0 it sends command 6 and reads one
' record per entry of DatiRX. Otherwise it sends Ind_L1 with command 39, checks the header of a
' single 150-byte reply and reads the 9-byte entries that follow. In both branches each valid
' entry is compared with the row SlaveExist finds at the same IndSlave2, and is then left alone,
' updated, replaced or inserted. Its address is also collected, and a second pass deletes every
' stored row whose nonzero IndSlave2 was not collected. Flags set along the way decide which
' datasets are refilled before the grids and counters are refreshed.
Partial Public Class FrmCaldaiaL1
    Inherits System.Windows.Forms.Form

    Private Sub B_Leggi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Leggi.Click
        ' Without a master serial there is nothing to query, so the click does nothing and no
        ' state is changed.
        If MATRICOLA_MASTER = "" Then Exit Sub
        ' The user must confirm first; answering No leaves everything as it was.
        If MsgBox(QWE(59), MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo, QWE(60)) = MsgBoxResult.No Then Exit Sub
        ' NoClose is set here and cleared on every normal exit and on the errore path, so any new
        ' early exit must also clear it and call EnableTast(True).
        NoClose = True
        EnableTast(False)
        CursorON(True, QWE(61))
        DGV_Ind.ClearSelection()
        ' Selection and colours are reset before the call so that nothing from an earlier read
        ' stays highlighted while the reply is processed.
        SetDGVColor(Me.DGV_Ind, Color.White)
        ' Ind_L1 = 0 selects a read of all addresses; any other value reads only the slaves under
        ' that level-1 address.
        If Ind_L1 = 0 Then
            '---- Tutti gli indirizzi
            If SendCommand(0, 6, True, True) = True Then

                Dim i As Int16
                Dim MatricolaRX As String
                Dim Ind2 As Byte
                Dim TipoRX As Byte
                Dim CaldaiaOK As Boolean
                Dim GestImpOK As Boolean
                ' Despite its name, MustUpdateGestImp decides whether TabSlave is refilled;
                ' CaldaiaOK and GestImpOK decide whether the boiler and plant-management tables
                ' are refilled.
                Dim MustUpdateCaldaia As Boolean
                Dim MustUpdateGestImp As Boolean

                ' Collects every address accepted in this read, including unchanged ones, so the
                ' delete pass below keeps them; a filtered-out entry is not added, so a stored row
                ' at its address gets deleted.
                Dim Ind2_InsertOK As New ArrayList
                For i = 1 To DatiRX.Count
                    ' Each received record carries the serial in bytes 7 to 13, the level-2
                    ' address in byte 14 and the type code in byte 15.
                    MatricolaRX = VettByte_to_String(DatiRX(i - 1), 7, 7) '---- Legge la matricola ricevuta
                    Ind2 = DatiRX(i - 1)(14)
                    TipoRX = DatiRX(i - 1)(15)
                    If MatricolaRX <> MATRICOLA_NULL Then ' Se la matricola è diversa da NULL inserisce nel dataset
                        If IsNumeric(MatricolaRX) = True Then
                            ' Only addresses 1 to 15 are accepted, so address 0 (used by rows the
                            ' delete pass never touches) can never be created or matched here.
                            If Ind2 > 0 And Ind2 <= 15 Then
                                ' Type codes other than 3 and 4 are stored as 0. For example, a
                                ' received type 7 becomes 0 and then counts as equal to a stored
                                ' row of type 0.
                                If Not (TipoRX = 3 Or TipoRX = 4) Then TipoRX = 0 'Quando arriva l'ID diverso da caldaia o gest.imp. Scarto
                                Ind2_InsertOK.Add(Ind2)
                                Dim TipoDB As Byte = 0
                                Dim MatricolaDB As String = Nothing
                                ' SlaveExist returns the type and serial of the first stored row
                                ' at this address through its ByRef arguments; on a miss they keep
                                ' 0 and Nothing.
                                If SlaveExist(Ind2, TipoDB, MatricolaDB) Then
                                    '-- Test sul tipo destinazione
                                    If TipoDB = TipoRX Then
                                        ' Same type and same serial means the row is already
                                        ' correct, so the jump skips to the next record without
                                        ' writing anything.
                                        If MatricolaDB = MatricolaRX Then
                                            GoTo fine
                                        Else
                                            ' Same type with a new serial only needs the serial
                                            ' replaced in TabSlave and, for types 3 and 4, in the
                                            ' matching type table; a type-0 slave touches TabSlave
                                            ' only.
                                            MustUpdateGestImp = True
                                            Form1.TabSlaveTableAdapter.UpdateMatricola(MatricolaRX, Ind_L1, Ind2)
                                            Select Case TipoRX
                                                Case 3
                                                    CaldaiaOK = True
                                                    Form1.TabCaldaiaTableAdapter.UpdateMatricola(MatricolaRX, Ind_L1, Ind2)
                                                Case 4
                                                    GestImpOK = True
                                                    Form1.TabGestioneImpiantoTableAdapter.UpdateMatricola(MatricolaRX, Ind_L1, Ind2)
                                            End Select
                                        End If
                                    Else
                                        ' When the type has changed, both the old and the new type
                                        ' tables are flagged for refill, because the old type row
                                        ' is deleted and a new row may be created.
                                        MustUpdateGestImp = True
                                        Select Case TipoRX
                                            Case 3
                                                CaldaiaOK = True
                                            Case 4
                                                GestImpOK = True
                                        End Select
                                        Select Case TipoDB
                                            ' Tipo destinazione caldaia o gest imp.
                                            Case 3
                                                CaldaiaOK = True
                                            Case 4
                                                GestImpOK = True
                                        End Select
                                        'Cancella tutto
                                        DeleteSlave(TipoDB, MatricolaDB, Ind_L1, Ind2)
                                        ' The new row is tied to the IDMaster of the first
                                        ' TabInstallazione row, so that table must hold at least
                                        ' one row; the serial is inserted with empty strings for
                                        ' the other three text fields.
                                        Form1.TabSlaveTableAdapter.Insert(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, Ind_L1, Ind2, TipoRX, MatricolaRX, "", "", "")
                                        '- Caldaia o gest imp
                                        Select Case TipoRX
                                            Case 3
                                                InsertDB.InsertDB_NewCaldaia(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, Ind_L1, Ind2, MatricolaRX, "")
                                            Case 4
                                                InsertDB.InsertDB_NewGestioneImpianto(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, Ind_L1, Ind2, MatricolaRX, "")
                                        End Select
                                    End If
                                Else 'Inserimento in tabella SLAVE
                                    ' An address not yet stored gets a TabSlave row and, for types
                                    ' 3 and 4, a row in the matching type table through InsertDB.
                                    MustUpdateGestImp = True
                                    Form1.TabSlaveTableAdapter.Insert(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, Ind_L1, Ind2, TipoRX, MatricolaRX, "", "", "")
                                    Select Case TipoRX
                                        Case 3
                                            CaldaiaOK = True
                                            InsertDB.InsertDB_NewCaldaia(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, Ind_L1, Ind2, MatricolaRX, "")
                                        Case 4
                                            GestImpOK = True
                                            InsertDB.InsertDB_NewGestioneImpianto(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, Ind_L1, Ind2, MatricolaRX, "")
                                    End Select
                                End If
                            End If
                        End If
                    End If
' Target of the skip for unchanged entries; it sits just before Next so the loop simply moves on
' to the next record.
fine:
                Next
                '---- Elimina
                Dim Ok As Boolean
                ' Delete pass: it runs over the form's TabSlave as loaded before this read,
                ' because the refill only happens after this loop.
                For i = 1 To DatabaseDataSet.TabSlave.Count
                    Dim Ind_Elim As Byte = DatabaseDataSet.TabSlave(i - 1).IndSlave2
                    ' Rows with IndSlave2 = 0 are never removed by this pass.
                    If Ind_Elim <> 0 Then
                        Ok = False
                        ' Linear search of the accepted addresses. For example, with stored
                        ' addresses 2 and 5 and accepted {2}, only the row at 5 is deleted.
                        For n = 1 To Ind2_InsertOK.Count
                            If Ind_Elim = Ind2_InsertOK(n - 1) Then
                                Ok = True : Exit For
                            End If
                        Next
                        If Ok = False Then
                            MustUpdateGestImp = True
                            Dim Tipo As Byte = DatabaseDataSet.TabSlave(i - 1).Tipo
                            Select Case Tipo
                                Case 3
                                    CaldaiaOK = True
                                Case 4
                                    GestImpOK = True
                            End Select
                            Dim MatricolaDB As String = DatabaseDataSet.TabSlave(i - 1).Matricola
                            ' DeleteSlave receives the stored type and serial so it can remove the
                            ' row from the matching type table as well as from TabSlave.
                            DeleteSlave(Tipo, MatricolaDB, Ind_L1, Ind_Elim)
                        End If
                    End If
                Next
                If MustUpdateGestImp = True Then
                    ' The form's dataset is refilled filtered by Ind_L1, while Form1's copy is
                    ' refilled in full, so both views show the changes made above.
                    Form1.TabSlaveTableAdapter.FillOrdLiv2(Me.DatabaseDataSet.TabSlave, Ind_L1)
                    Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)
                    Me.DGV_Ind.ClearSelection()
                End If
                If CaldaiaOK = True Then
                    Form1.TabCaldaiaTableAdapter.FillOrdLiv2(Me.DatabaseDataSet.TabCaldaia, Ind_L1)
                    Form1.TabCaldaiaTableAdapter.FillOrd(Form1.DatabaseDataSet.TabCaldaia)
                End If
                If GestImpOK = True Then
                    Form1.TabGestioneImpiantoTableAdapter.FillOrdLiv2(Me.DatabaseDataSet.TabGestioneImpianto, Ind_L1)
                    Form1.TabGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabGestioneImpianto)
                End If
                ' Refill happens first so that RefreshData_DB and the counters read the updated
                ' tables.
                RefreshData_DB(False)
                TB_M.Clear()
                ' The next step writes the total slave count into column C5 of the row selected in
                ' Form1.DGV, so that grid must have a selected row.
                TB_I.Clear()
                '------ Aggiorna num tot slave
                Form1.DGV.Item("C5", Form1.DGV.SelectedRows(0).Index).Value = Form1.TabSlaveTableAdapter.GetNumSlaveTot()
                FlashBorderInt(TP1, "Lime", 5, 0.5)
                Chiamata(60, "")
                CursorOFF(True, True)
            Else
                CursorOFF(True, True)
                ShowMsgBoxError(QWE(62))
            End If
            EnableTast(True)
        Else
            '------- Una sola caldaia-gest imp
            DatiTX.Add(CByte(Ind_L1))
            ' Ind_L1 has just been appended to DatiTX as the payload of command 39, which asks
            ' only for the slaves under that level-1 address.
            If SendCommand(0, 39, False, True) = True Then
                Dim i As Int16
                Dim CaldaiaOK As Boolean
                Dim GestImpOK As Boolean
                Dim MustUpdateGestImp As Boolean
                ' Only the first reply buffer is read; any other length than 150 bytes is rejected
                ' as a malformed reply.
                Dim DatiRX_byte() As Byte = DatiRX(0)
                If DatiRX_byte.Length <> 150 Then GoTo errore
                ' Bytes 0 to 6 must echo the master serial, or the reply belongs to another
                ' installation.
                If VettByte_to_String(DatiRX_byte, 0, 7) <> MATRICOLA_MASTER Then GoTo errore 'Controllo matricola
                ' Bytes 7 to 13 and byte 14 must match the serial and IndSlave1 of the first row
                ' of the form's TabSlave, which is taken as the level-1 unit being read.
                If VettByte_to_String(DatiRX_byte, 7, 7) <> DatabaseDataSet.TabSlave(0).Matricola Then GoTo errore 'Controllo matricola
                If DatiRX_byte(14) <> DatabaseDataSet.TabSlave(0).IndSlave1 Then GoTo errore 'Controllo indirizzo
                Dim Ind2_InsertOK As New ArrayList
                ' Entries are 9 bytes each from offset 15: 7 serial bytes, then the address, then
                ' the type. From 150 bytes this gives i = 15, 24 and so on up to 141, which is 15
                ' entries, the last ending at byte 149.
                For i = 15 To DatiRX_byte.Count - 1 Step 9 ' Lista Slave 
                    Dim MatricolaRX As String = VettByte_to_String(DatiRX_byte, i, 7) '---- Legge la matricola ricevuta
                    Dim Ind2 As Byte = DatiRX_byte(i + 7)
                    Dim TipoRX As Byte = DatiRX_byte(i + 8)
                    If MatricolaRX <> MATRICOLA_NULL Then ' Se la matricola è diversa da 0000000 inserisce nel dataset
                        If IsNumeric(MatricolaRX) = True Then
                            If Ind2 > 0 And Ind2 <= 15 Then
                                ' Type 255 marks an entry to ignore; it is not collected, so a
                                ' stored row at that address is deleted in the pass below.
                                If TipoRX <> 255 Then
                                    If Not (TipoRX = 3 Or TipoRX = 4) Then TipoRX = 0 'Quando arriva l'ID diverso da caldaia o gest.imp. Scarto
                                    Ind2_InsertOK.Add(Ind2)
                                    Dim TipoDB As Byte = 0
                                    Dim MatricolaDB As String = Nothing
                                    If SlaveExist(Ind2, TipoDB, MatricolaDB) Then
                                        '-- Test sul tipo destinazione
                                        If TipoDB = TipoRX Then
                                            If MatricolaDB = MatricolaRX Then
                                                ' Same-type, same-serial entries jump straight to
                                                ' the next entry, as in the all-addresses branch.
                                                GoTo fine2
                                            Else
                                                MustUpdateGestImp = True
                                                Form1.TabSlaveTableAdapter.UpdateMatricola(MatricolaRX, Ind_L1, Ind2)
                                                Select Case TipoRX
                                                    Case 3
                                                        CaldaiaOK = True
                                                        Form1.TabCaldaiaTableAdapter.UpdateMatricola(MatricolaRX, Ind_L1, Ind2)
                                                    Case 4
                                                        GestImpOK = True
                                                        Form1.TabGestioneImpiantoTableAdapter.UpdateMatricola(MatricolaRX, Ind_L1, Ind2)
                                                End Select
                                            End If
                                        Else
                                            MustUpdateGestImp = True
                                            Select Case TipoRX
                                                Case 3
                                                    CaldaiaOK = True
                                                Case 4
                                                    GestImpOK = True
                                            End Select
                                            Select Case TipoDB
                                                ' Tipo destinazione caldaia o gest imp.
                                                Case 3
                                                    CaldaiaOK = True
                                                Case 4
                                                    GestImpOK = True
                                            End Select
                                            'Cancella tutto
                                            DeleteSlave(TipoDB, MatricolaDB, Ind_L1, Ind2)
                                            Form1.TabSlaveTableAdapter.Insert(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, Ind_L1, Ind2, TipoRX, MatricolaRX, "", "", "")
                                            '- Caldaia o gest imp
                                            Select Case TipoRX
                                                Case 3
                                                    InsertDB.InsertDB_NewCaldaia(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, Ind_L1, Ind2, MatricolaRX, "")
                                                Case 4
                                                    InsertDB.InsertDB_NewGestioneImpianto(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, Ind_L1, Ind2, MatricolaRX, "")
                                            End Select
                                        End If
                                    Else 'Inserimento in tabella SLAVE
                                        MustUpdateGestImp = True
                                        Form1.TabSlaveTableAdapter.Insert(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, Ind_L1, Ind2, TipoRX, MatricolaRX, "", "", "")
                                        Select Case TipoRX
                                            Case 3
                                                CaldaiaOK = True
                                                InsertDB.InsertDB_NewCaldaia(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, Ind_L1, Ind2, MatricolaRX, "")
                                            Case 4
                                                GestImpOK = True
                                                InsertDB.InsertDB_NewGestioneImpianto(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, Ind_L1, Ind2, MatricolaRX, "")
                                        End Select
                                    End If
                                End If
                            End If
                        End If
                    End If
fine2:
                Next
                '---- Elimina
                Dim Ok As Boolean
                ' The same delete pass as in the all-addresses branch, restricted to rows in the
                ' form's TabSlave, which was filled for Ind_L1 only.
                For i = 1 To DatabaseDataSet.TabSlave.Count
                    Dim Ind_Elim As Byte = DatabaseDataSet.TabSlave(i - 1).IndSlave2
                    If Ind_Elim <> 0 Then
                        Ok = False
                        For n = 1 To Ind2_InsertOK.Count
                            If Ind_Elim = Ind2_InsertOK(n - 1) Then
                                Ok = True : Exit For
                            End If
                        Next
                        If Ok = False Then
                            MustUpdateGestImp = True
                            Dim Tipo As Byte = DatabaseDataSet.TabSlave(i - 1).Tipo
                            Select Case Tipo
                                Case 3
                                    CaldaiaOK = True
                                Case 4
                                    GestImpOK = True
                            End Select
                            Dim MatricolaDB As String = DatabaseDataSet.TabSlave(i - 1).Matricola
                            DeleteSlave(Tipo, MatricolaDB, Ind_L1, Ind_Elim)
                        End If
                    End If
                Next
                ' The refill order matches the other branch: TabSlave, then the type tables, and
                ' only afterwards the grid counters.
                If MustUpdateGestImp = True Then
                    Form1.TabSlaveTableAdapter.FillOrdLiv2(Me.DatabaseDataSet.TabSlave, Ind_L1)
                    Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)
                    Me.DGV_Ind.ClearSelection()
                End If
                If CaldaiaOK = True Then
                    Form1.TabCaldaiaTableAdapter.FillOrdLiv2(Me.DatabaseDataSet.TabCaldaia, Ind_L1)
                    Form1.TabCaldaiaTableAdapter.FillOrd(Form1.DatabaseDataSet.TabCaldaia)
                End If
                If GestImpOK = True Then
                    Form1.TabGestioneImpiantoTableAdapter.FillOrdLiv2(Me.DatabaseDataSet.TabGestioneImpianto, Ind_L1)
                    Form1.TabGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabGestioneImpianto)
                End If
                RefreshData_DB(False)
                TB_M.Clear()
                TB_I.Clear()
                ' CurrentRow in FrmBririzo.DGV_Ind must be the row of this level-1 unit, because
                ' its count is overwritten.
                FrmBririzo.DGV_Ind.Item("NumSlaveLiv2", FrmBririzo.DGV_Ind.CurrentRow.Index).Value = Form1.TabSlaveTableAdapter.GetNumSlaveLiv2(Ind_L1)
                ' After the level-2 count of this unit, the total count in Form1.DGV is updated,
                ' so Form1.DGV needs a selected row here as well.
                Form1.DGV.Item("C5", Form1.DGV.SelectedRows(0).Index).Value = Form1.TabSlaveTableAdapter.GetNumSlaveTot()
                FlashBorderInt(TP1, "Lime", 5, 0.5)
                ' The level-1 and level-2 addresses are queued in ListSlave before Chiamata(60,
                ' "") runs.
                ListSlave.Add(CByte(Ind_L1))
                ListSlave.Add(CByte(Ind_L2))
                Chiamata(60, "")
                CursorOFF(True, True)
            Else
                CursorOFF(True, True)
                ShowMsgBoxError(QWE(62))
            End If
            EnableTast(True)
        End If
        ' Reached by both branches on success or on a failed send; the Exit Sub keeps normal flow
        ' out of the errore block.
        NoClose = False

        Exit Sub
' Reached only from the header checks of the single-unit reply; nothing has been written to the
' tables at that point, so only the UI state is restored.
errore:
        CursorOFF(True, True)
        MsgBox(QWE(68) & vbCrLf & QWE(67))
        EnableTast(True)
        NoClose = False
    End Sub

    ''' <summary>
    ''' Finds a stored slave by level-2 address in the form's TabSlave, scanning in row order and
    ''' stopping at the first match. If no row matches, the function ends without a Return, so it
    ''' yields False and leaves TipoDB and MatricolaDB unchanged.
    ''' </summary>
    Private Function SlaveExist(ByVal Ind2 As Byte, ByRef TipoDB As Byte, ByRef MatricolaDB As String) As Boolean
        For i = 1 To DatabaseDataSet.TabSlave.Count
            If DatabaseDataSet.TabSlave(i - 1).IndSlave2 = Ind2 Then
                TipoDB = DatabaseDataSet.TabSlave(i - 1).Tipo
                MatricolaDB = DatabaseDataSet.TabSlave(i - 1).Matricola
                ' Returning at once means a duplicate address further down is never reported;
                ' callers always see the first row found.
                Return True
            End If
        Next
    End Function
End Class
