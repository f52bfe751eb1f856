' Manages the address grid DGV_Ind: a mouse-up on the delete column removes an entry and its
' type-specific records, and a mouse-up on the address column opens a detail form chosen by the
' row's TipoSlaveDB value. B_Invia_Click sends every address slot from 1 up to the last grid row's
' address to the master, then polls the replies. It checks each reply against the grid, recolours
' rows, and updates the database and datasets when a reported type differs from the stored one.
' The shared NoClose flag is set for the whole transmission, and the grid handler ignores clicks
' while it is true. IndV_L2 carries the chosen address to the child forms.
Option Explicit On

Partial Public Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

#Region "DGV PC"
    Private Sub DGV_Ind_CellMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DGV_Ind.CellMouseUp
        ' NoClose is true while B_Invia_Click is running, so grid clicks cannot delete rows or
        ' open forms during a transmission.
        If NoClose Then Exit Sub
        Dim RowSelected As Integer = e.RowIndex()
        ' The selection is cleared for every button before the button is checked, so right clicks
        ' also leave no highlighted row.
        DGV_Ind.ClearSelection()
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Header cells report index -1, which is rejected here before any column lookup.
            If RowSelected < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
            Select Case DGV_Ind.Columns(e.ColumnIndex).Name
                Case C_Delete.Name
                    ' The first grid row is never deleted; an address click on it switches tabs
                    ' instead.
                    If RowSelected <> 0 Then
                        If (MsgBox(QWE(58) & DGV_Ind("IndSlave2", RowSelected).Value & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes) Then
                            Dim IndSl As Byte, Entry As Byte
                            ' Type and address are read before Delete and FillOrd reload TabSlave
                            ' and RefreshDGV rebuilds the grid, because the row's contents may
                            ' change after that.
                            Entry = DGV_Ind("TipoSlaveDB", RowSelected).Value
                            IndSl = DGV_Ind("IndSlave2", RowSelected).Value
                            Form1.TabSlaveTableAdapter.Delete(0, IndSl, DGV_Ind("Matricola", RowSelected).Value)
                            Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)

                            ' The type decides which extra table is also cleared: 8 clears
                            ' TabVapore, 6 and 7 clear TabModbus, 10 clears
                            ' TabVaporeGestioneImpianto, and any other type removes only the
                            ' TabSlave row.
                            Select Case Entry
                                Case 8
                                    Form1.TabVaporeTableAdapter.Delete(0, IndSl)
                                    Form1.TabVaporeTableAdapter.FillOrd(Form1.DatabaseDataSet.TabVapore)
                                Case 6, 7
                                    Form1.TabModbusTableAdapter.DeleteSlave(IndSl)
                                    Form1.TabModbusTableAdapter.FillOrd(Form1.DatabaseDataSet.TabModbus)
                                Case 10
                                    Form1.TabVaporeGestioneImpiantoTableAdapter.Delete(0, IndSl)
                                    Form1.TabVaporeGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabVaporeGestioneImpianto)
                            End Select
                            RefreshDGV()
                            ' RowSelected is at least 1 here, so scrolling to the row above the
                            ' deleted one never uses a negative index.
                            DGV_Ind.FirstDisplayedScrollingRowIndex = RowSelected - 1
                            DGV_Ind.ClearSelection()
                            TB_I.Clear()
                            TB_M.Clear()
                            ' This writes the new total into column C5 of Form1.DGV, and it needs
                            ' a selected row there or SelectedRows(0) fails.
                            Form1.DGV("C5", Form1.DGV.SelectedRows(0).Index).Value = Form1.TabSlaveTableAdapter.GetNumSlaveTot
                        End If
                    End If
                Case IndSlave2.Name
                    If RowSelected = 0 Then
                        TabControl1.SelectedIndex = 1
                        Exit Sub
                    End If

                    ' s is an inferred Object, so the comparisons below are late-bound on the cell
                    ' value.
                    Dim s = DGV_Ind("TipoSlaveDB", RowSelected).Value
                    If s = 8 Then
                        ' For types 8, 9 and 10 the tab control is disabled while the child form
                        ' is open; for 6 and 7 it is left enabled.
                        TabControl1.Enabled = False
                        IndV_L2 = DGV_Ind("IndSlave2", RowSelected).Value
                        FrmVaporeL2.Show()
                    ElseIf s = 9 Then
                        TabControl1.Enabled = False
                        IndV_L2 = DGV_Ind("IndSlave2", RowSelected).Value
                        FrmVaporeModbus.Show()
                    ElseIf s = 6 Or s = 7 Then
                        ' The type (6 or 7) is passed through AccessibleDescription and is read
                        ' from the CurrentCell row, not from RowSelected.
                        FrmModbus.AccessibleDescription = DGV_Ind("TipoSlaveDB", DGV_Ind.CurrentCell.RowIndex).Value
                        FrmModbus.Show()
                    ElseIf s = 10 Then
                        TabControl1.Enabled = False
                        IndV_L2 = DGV_Ind("IndSlave2", RowSelected).Value
                        ' The row's SMS value is passed to the child form through AccessibleName.
                        FrmVaporeGestioneImpianto.AccessibleName = DGV_Ind("SMS", RowSelected).Value
                        FrmVaporeGestioneImpianto.Show()
                    End If

            End Select
        End If
    End Sub
#End Region

    Private Sub B_Invia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Invia.Click
        ' Nothing is sent without a master serial.
        If MATRICOLA_MASTER = Nothing Then Exit Sub
        If MsgBox(QWE(63), MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, QWE(64)) = MsgBoxResult.No Then Exit Sub

        ' NoClose, GroupBox10 and B_AggiornaDB are restored at EndInvio, which all three exits
        ' (success, ErrInvio, ErrInvio1) reach.
        NoClose = True
        Functions.CursorON(True, QWE(65))
        DGV_Ind.ClearSelection()
        ' Rows are reset to white so that only this run's red and green marks remain afterwards.
        SetDGVColor(DGV_Ind, Color.White)
        GroupBox10.Enabled = False
        B_AggiornaDB.Enabled = False
        ' T is the pause before polling and scales with the slot count, for example N = 12 gives
        ' 12 * 50 / 1000 = 0.6.
        Dim T As Decimal = 0
        Dim Q As Integer = 0
        If DGV_Ind.Rows.Count > 1 Then
            ' The last row's address is taken as the highest, so the grid must be in ascending
            ' address order from row 1.
            Dim N As Byte = DGV_Ind("IndSlave2", DGV_Ind.Rows.Count - 1).Value
            T = ((N * 50) / 1000)
            Dim Index As Byte = 1
            ' Index only advances when a grid row matches slot i, so gaps get MATRICOLA_NULL. For
            ' example, rows with addresses 1, 2 and 4 send row 1, row 2, null, then row 3. Each
            ' slot loads the master serial and then its entry before the send.
            For i = 1 To N                      'ciclo per invia questo ciclo quindi sta bene
                LoadString(MATRICOLA_MASTER, 7)
                If DGV_Ind("IndSlave2", Index).Value = i Then
                    Dim S As String = DGV_Ind("Matricola", Index).Value
                    'MODIFICA MATRICOLA DI COMANDO
                    If S.Length = 3 Then
                        Select Case DGV_Ind("TipoSlaveDB", Index).Value
                            Case 6, 60
                                S = "M" & Chr(6) & Microsoft.VisualBasic.Right("0" & Hex(i), 2) & S
                            Case 7, 70
                                S = "M" & Chr(7) & Microsoft.VisualBasic.Right("0" & Hex(i), 2) & S
                            Case 9, 90
                                S = "M" & vbTab & Microsoft.VisualBasic.Right("0" & Hex(i), 2) & S
                        End Select
                    End If

                    LoadString(S, 7)
                    Index += 1
                Else
                    LoadString(MATRICOLA_NULL, 7)
                End If
                ' A failed send abandons the remaining slots.
                If SendCommand(0, 8, False, False) = False Then GoTo ErrInvio
            Next
        End If
        LoadString(MATRICOLA_MASTER, 7)
        ' The master serial alone is sent last, even when the grid has no rows after the first.
        If SendCommand(0, 8, False, False) = False Then GoTo ErrInvio

        If DGV_Ind.Rows.Count > 1 Then
            Functions.Wait(T)
            Q = 0
            ' Q doubles as a first-pass flag (0) and then as the Timer deadline, so only repeat
            ' passes wait 3.5 before polling again with SendCommand(0, 6, ...).
            Do
                If Q > 0 Then Functions.Wait(3.5)
                If SendCommand(0, 6, True, True) = False Then GoTo ErrInvio
                Dim M As Integer
                Dim Matricola As String = "", Indice As Byte = 0, Comando As Byte = 0, value As Byte = 0
                Dim Rip As Byte = 1
                ' Reply M must carry address M in byte 14, or the run ends at ErrInvio1. Rip
                ' starts at grid row 1 and advances only when a reply's address matches that row's
                ' address.
                For M = 1 To DatiRX.Count
                    Matricola = VettByte_to_String(DatiRX(M - 1), 7, 7)                                   'genero una stringa da un array in qualsiasi momento posso convertire
                    ' This strips the four-character "M" prefix built at send time, leaving the
                    ' bare serial for comparison.
                    If Matricola.StartsWith("M") Then Matricola = Matricola.Substring(4)
                    Indice = DatiRX(M - 1)(14)
                    Comando = DatiRX(M - 1)(15)
                    ' Byte 23 is read only for type 10, and a reply too short to have it gives 0.
                    If Comando = 10 Then
                        Try
                            value = DatiRX(M - 1)(23)
                        Catch
                            value = 0
                        End Try
                    End If

                    If Indice = M Then
                        If DGV_Ind("IndSlave2", Rip).Value = Indice Then
                            If DGV_Ind("Matricola", Rip).Value <> Matricola Then GoTo ErrInvio1
                            ' 255 is treated like 0 and marks the row red.
                            If Comando = 255 Then Comando = 0           'il comando rilevato qua non mi interessa

                            Select Case Comando
                                Case 0, 6, 7, 8, 9, 10 : Exit Select
                                Case Else : GoTo ErrInvio1
                            End Select

                            ' When the reply type matches the stored one, type 10 also checks the
                            ' SMS value. If the value changed, TabSlave and both datasets are
                            ' updated and the TabVaporeGestioneImpianto records are rebuilt by
                            ' deleting and reinserting them.
                            If Comando = DGV_Ind("TipoSlaveDB", Rip).Value Then
                                Select Case Comando
                                    Case 0
                                        DGV_Ind("Matricola", Rip).Style.BackColor = Color.Red
                                    Case Else
                                        If Comando = 10 Then
                                            If DGV_Ind("SMS", Rip).Value <> CStr(value) Then
                                                Form1.TabSlaveTableAdapter.Update(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, IndV_L1, Indice, Comando, Matricola, "", "", CStr(value), IndV_L1, Indice, Matricola)
                                                '--------------------------------------base dati pc 
                                                Form1.DatabaseDataSet.TabSlave(Rip).SMS = CStr(value)
                                                DatabaseDataSet.TabSlave(Rip).SMS = CStr(value)
                                                Form1.TabVaporeGestioneImpiantoTableAdapter.Delete(0, Indice)               'ho già modificato il vapore e aggiorno la base dati
                                                Form1.TabVaporeGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabVaporeGestioneImpianto)
                                                InsertDB_NewVaporeGestioneImpianto(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, IndV_L1, Indice, Matricola, "")
                                                Form1.TabVaporeGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabVaporeGestioneImpianto)
                                            End If
                                        End If
                                        DGV_Ind("Matricola", Rip).Style.BackColor = Color.YellowGreen
                                End Select
                            Else
                                ' On a mismatch, a zero reply only marks the row red and changes
                                ' no data.
                                If Comando = 0 Then
                                    DGV_Ind("Matricola", Rip).Style.BackColor = Color.Red
                                Else
                                    ' A changed type is accepted only when the stored type is 0,
                                    ' 60, 70 or 90. For example, stored 60 with reply 6 proceeds,
                                    ' while stored 8 with reply 6 aborts.
                                    If DGV_Ind("TipoSlaveDB", Rip).Value <> 0 AndAlso DGV_Ind("TipoSlaveDB", Rip).Value <> 90 AndAlso DGV_Ind("TipoSlaveDB", Rip).Value <> 60 AndAlso DGV_Ind("TipoSlaveDB", Rip).Value <> 70 Then GoTo ErrInvio1

                                    'questo è il pezzo che manca per far si che non perda la configurazione del modbus dopo lo switch------------------------------------visuale
                                    Dim S As String = ""
                                    If Comando = 10 Then S = CStr(value)
                                    ' The new type is saved with SMS set to the reply value for
                                    ' type 10 and empty otherwise.
                                    Form1.TabSlaveTableAdapter.Update(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, IndV_L1, Indice, Comando, Matricola, "", "", S, IndV_L1, Indice, Matricola)
                                    '-----------------------------------------aggiorna base dati
                                    Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)
                                    ' The form's own dataset is indexed with the grid row number
                                    ' Rip, so the dataset rows and grid rows must stay in the same
                                    ' order.
                                    Me.DatabaseDataSet.TabSlave(Rip).Tipo = Comando
                                    Me.DatabaseDataSet.TabSlave(Rip).SMS = S
                                    ' se è 0 non mi importa
                                    Select Case Comando
                                        ' Each new type also gets its dependent records and a
                                        ' label; type 9 gets only the label.
                                        Case 6              'modbus integer
                                            DGV_Ind("TipoSlave", Rip).Value = "MODBUS INTEGER"
                                            InsertDB_NewSlaveModbus(Indice, Matricola, Comando)
                                            Form1.TabModbusTableAdapter.FillOrd(Form1.DatabaseDataSet.TabModbus)
                                        Case 7              'modbus real
                                            DGV_Ind("TipoSlave", Rip).Value = "MODBUS REAL"
                                            InsertDB_NewSlaveModbus(Indice, Matricola, Comando)
                                            Form1.TabModbusTableAdapter.FillOrd(Form1.DatabaseDataSet.TabModbus)
                                        Case 8              'vapore
                                            DGV_Ind("TipoSlave", Rip).Value = QWE(551)
                                            InsertDB_NewVapore(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, IndV_L1, Indice, Matricola, "")
                                            Form1.TabVaporeTableAdapter.FillOrd(Form1.DatabaseDataSet.TabVapore)
                                        Case 9              'vapore modbus
                                            DGV_Ind("TipoSlave", Rip).Value = QWE(622)
                                        Case 10             'gestione impianto
                                            DGV_Ind("TipoSlave", Rip).Value = QWE(623)
                                            InsertDB_NewVaporeGestioneImpianto(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, IndV_L1, Indice, Matricola, "")
                                            Form1.TabVaporeGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabVaporeGestioneImpianto)
                                    End Select
                                    DGV_Ind("Matricola", Rip).Style.BackColor = Color.YellowGreen
                                End If
                            End If
                            Rip += 1
                        End If
                    Else
                        GoTo ErrInvio1
                    End If
                Next
                ' Comando still holds the last reply's type here, so a nonzero final reply ends
                ' polling at once; an empty DatiRX leaves it 0.
                If Comando > 0 Then Exit Do
                ' FineConta counts consecutive red rows from the bottom of the grid, stopping at
                ' the first non-red one. Each one adds 3.5 to the deadline, for example Timer 100
                ' with two such rows gives Q = 107.
                Dim FineConta As Byte = 0
                If Q = 0 Then           'primo giro devo inserire l'attesa
                    For K = DGV_Ind.Rows.Count To 1 Step -1
                        If DGV_Ind("Matricola", K - 1).Style.BackColor = Color.Red Then
                            FineConta += 1
                        Else
                            Exit For
                        End If
                    Next
                    ' Q is an Integer, so the deadline is rounded to whole seconds.
                    Q = DateAndTime.Timer + (FineConta * 3.5)
                Else
                    For K = DGV_Ind.Rows.Count To 1 Step -1
                        If DGV_Ind("Matricola", K - 1).Style.BackColor = Color.Red Then
                            FineConta += 1
                        Else
                            Exit For
                        End If
                    Next
                    Dim WAIT As Double = DateAndTime.Timer + (FineConta * 3.5)
                    ' Later passes only ever bring the deadline earlier, never extend it.
                    If WAIT < Q Then Q = WAIT
                End If
            Loop Until DateAndTime.Timer > Q
        End If

        ' Success path: the counters are updated, the success message is shown, and control jumps
        ' past both error labels.
        Functions.UpdateContInd()
        CursorOFF(True, True)
        MsgBox(QWE(66), MsgBoxStyle.Information)
        GoTo EndInvio

' Send failures land here, while reply mismatches land at ErrInvio1. Database changes already made
' for earlier rows are not undone by either path.
ErrInvio:
        CursorOFF(True, True)
        ShowMsgBoxError(QWE(67))
        GoTo EndInvio

ErrInvio1:
        CursorOFF(True, True)
        MsgBox(QWE(68) & vbCrLf & QWE(67))
EndInvio:
        NoClose = False
        GroupBox10.Enabled = True
        B_AggiornaDB.Enabled = True
    End Sub


End Class
