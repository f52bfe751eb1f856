' Deletes the grid rows in DGV_Ind that the user has checked in C_Sel from the bus master, then
' brings the local database in line with the outcome. The click handler sends one command per
' checked device. It marks each row YellowGreen when the device's reply confirms the deletion and
' Red when it does not. It then deletes the YellowGreen rows from the database, refreshes the
' affected tables and, after asking the user, can delete the groups left Red. SetNewAddrMBUS is
' called only by the handler, to hand the master role of a serial-number group to another of its
' boards before that group is compacted. Every exchange shares DatiTX, which is filled before
' SendCommand, and DatiRX, whose first reply byte is what gets checked.
Partial Public Class FrmBririzo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Has no declared return type, so it returns Object, and the caller tells the outcomes apart
    ''' by runtime type: False if a send fails, 0 if a reply byte is unexpected, otherwise AddrX.
    ''' For example, if row Idx has address 3 and the next unchecked type-5 row with the same serial
    ''' has address 4, it sends 3 with flag 1 and expects 3 back, then sends 4 with flag 0 and
    ''' expects 5 back, and returns 4.
    ''' </summary>
    Private Function SetNewAddrMBUS(ByVal Idx As Byte)
        Dim Mtr As String = DGV_Ind.Rows(Idx).Cells("Matricola").Value
        Dim NewAddr As Byte = DGV_Ind.Rows(Idx).Cells("IndSlave1").Value
        Dim AddrX As Byte
        Dim bx As Byte
        'Find New Addr.
        AddrX = 0
        ' Only rows after Idx are searched, so AddrX stays 0 when no later unchecked type-5 row
        ' shares the serial.
        For i As Integer = Idx + 1 To DGV_Ind.RowCount - 1
            If DGV_Ind.Rows(i).Cells("Matricola").Value = Mtr AndAlso DGV_Ind.Rows(i).Cells("Tipo").Value = 5 AndAlso DGV_Ind.Rows(i).Cells("C_Sel").Value = False Then
                AddrX = DGV_Ind.Rows(i).Cells("IndSlave1").Value
                Exit For
            End If
        Next
        'Change Addr.
        'AddrX: indirizzo dispositivo del BUS disattivo
        'NewAddr:indirizzo dispositivo DAISY attivo
        Call LoadString(MATRICOLA_MASTER, 7)
        Call LoadString(Mtr, 7)
        DatiTX.Add(NewAddr)   'Idx Slave
        DatiTX.Add(1)
        If Not SendCommand(0, 8, False, False) Then
            Return False
        End If
        bx = DatiRX.Item(0)(0)
        ' A reply byte different from the address just sent ends the function before the second
        ' command goes out.
        If bx <> NewAddr Then
            Return 0
        End If

        Call LoadString(MATRICOLA_MASTER, 7)
        Call LoadString(Mtr, 7)
        DatiTX.Add(AddrX)   'Idx Slave
        DatiTX.Add(0)
        If Not SendCommand(0, 8, False, False) Then
            Return False
        End If
        bx = DatiRX.Item(0)(0)
        If bx <> 5 Then
            Return 0
        End If
        Return AddrX
    End Function

    Private Sub B_EliminaSel_Board_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_EliminaSel_Board.Click
        ' Any runtime error from here on lands at Errore, which reports it and closes the form.
        On Error GoTo Errore
        Dim Selected As Boolean = False
        Dim Num As Byte
        Dim NewBroadcastMask As Byte

        ' The handler returns silently when no row is checked.
        For i As Integer = 1 To DGV_Ind.RowCount
            If DGV_Ind.Rows(i - 1).Cells("C_Sel").Value = True Then
                Selected = True
                Exit For
            End If
        Next

        If Selected = False Then Exit Sub

        If MsgBox(QWE(423), MsgBoxStyle.Question + MsgBoxStyle.YesNo) <> vbYes Then
            Exit Sub
        End If

        ' NoClose is held True for the whole operation and is cleared on each of the three exit
        ' paths below.
        NoClose = True

        'Caricamento Struttura dati eliminata
        Dim Matr_Eliminati As New List(Of String)
        Dim Matr_Non_Eliminati As New List(Of String)
        ' Only type-5 rows are sorted here, by whether they are checked. A serial found in both
        ' lists after Distinct is partly deleted, and one found only among the checked rows is
        ' fully deleted.
        For i As Integer = 1 To DGV_Ind.RowCount
            If DGV_Ind.Rows(i - 1).Cells("Tipo").Value = 5 Then
                If DGV_Ind.Rows(i - 1).Cells("C_Sel").Value = True Then Matr_Eliminati.Add(DGV_Ind.Rows(i - 1).Cells("Matricola").Value) Else Matr_Non_Eliminati.Add(DGV_Ind.Rows(i - 1).Cells("Matricola").Value)
            End If
        Next

        Matr_Eliminati = Matr_Eliminati.Distinct.ToList
        Matr_Non_Eliminati = Matr_Non_Eliminati.Distinct.ToList
        Dim matr_all_eliminate As New List(Of String)
        Dim matr_parzialmente_eliminate As New List(Of String)
        For Each Mtr As String In Matr_Eliminati
            If Matr_Non_Eliminati.Contains(Mtr) Then
                matr_parzialmente_eliminate.Add(Mtr)
            Else
                matr_all_eliminate.Add(Mtr)
            End If
        Next

        DGV_Ind.ClearSelection()
        Call SetDGVColor(DGV_Ind, Color.White)
        TabControl1.Enabled = False

        Call CursorON(True, QWE(65))
        NewBroadcastMask = 0
        For i As Integer = 1 To DGV_Ind.RowCount
            ' Rows already coloured are skipped, because the branches below colour every later
            ' checked row of the same serial, so each serial is handled once.
            If DGV_Ind.Rows(i - 1).Cells("C_Sel").Value = True AndAlso DGV_Ind.Rows(i - 1).Cells("Matricola").Style.BackColor <> Color.Red AndAlso DGV_Ind.Rows(i - 1).Cells("Matricola").Style.BackColor <> Color.YellowGreen Then
                Dim Mtr As String = DGV_Ind.Rows(i - 1).Cells("Matricola").Value

                Dim IdxSlave As Byte = DGV_Ind.Rows(i - 1).Cells("IndSlave1").Value
                Dim TipoSlave As Byte = DGV_Ind.Rows(i - 1).Cells("Tipo").Value
                'Change
                If matr_parzialmente_eliminate.Contains(Mtr) Then
                    'Bririzo
                    Dim MatricolaDaCercare As String = Mtr
                    Dim Addr_Master As Byte = GetIndAcc(IdxSlave)

                    ' When the checked row is the group's master, the master role is first moved
                    ' to another board. A Boolean result means a send failed. A result of 0 means
                    ' no move was possible, so the serial's checked rows turn Red and the loop
                    ' moves on.
                    If IdxSlave = Addr_Master Then ' caso in cui l'elemento selezionato è il contatore master allora cambio temporaneamente con un elemento dello stesso gruppo(reale o aggiunto)
                        Dim AddrNew As Object = SetNewAddrMBUS(i - 1)
                        If TypeOf AddrNew Is Boolean Then
                            GoTo ErrCom
                        ElseIf AddrNew = 0 Then 'Non è possibile eliminare la board
                            For k As Integer = i - 1 To DGV_Ind.RowCount - 1
                                If DGV_Ind.Rows(k).Cells("Matricola").Value = Mtr AndAlso DGV_Ind.Rows(k).Cells("C_Sel").Value Then
                                    DGV_Ind.Rows(k).Cells("Matricola").Style.BackColor = Color.Red
                                End If
                            Next
                            Continue For
                        Else
                            Addr_Master = CByte(AddrNew)
                        End If

                    End If

                    Dim NewMaster As Byte
                    Dim All_Not_Bririzo As New List(Of TipoCont)
                    ' The rows collected start at the master's grid row and must share the serial
                    ' and be unchecked. They are the boards that will stay in the group.
                    NewMaster = GetIdxDGV(Addr_Master)
                    For k As Integer = NewMaster To DGV_Ind.RowCount - 1 ' prendo tutte le board da altri dispositivi
                        If DGV_Ind("Matricola", k).Value = MatricolaDaCercare AndAlso DGV_Ind.Rows(k).Cells("C_Sel").Value = False Then
                            Dim tmp As New TipoCont
                            tmp.IndirizzoDB = DGV_Ind.Rows(k).Cells("IndSlave1").Value
                            tmp.Matricola = DGV_Ind.Rows(k).Cells("MatricolaContatore").Value
                            All_Not_Bririzo.Add(tmp)
                        End If
                    Next

                    'Compatto le schede
                    For NumBoard As Integer = 1 To All_Not_Bririzo.Item(All_Not_Bririzo.Count - 1).IndirizzoDB
                        Call LoadString(MatricolaDaCercare, 7)
                        DatiTX.Add(Addr_Master)
                        DatiTX.Add(NumBoard)
                        Dim MtrCont As Int64 = 0
                        For KK As Integer = 1 To All_Not_Bririzo.Count
                            If All_Not_Bririzo.Item(KK - 1).IndirizzoDB = NumBoard Then
                                MtrCont = All_Not_Bririzo.Item(KK - 1).Matricola
                                Exit For
                            End If
                        Next
                        Call LoadNumeric(MtrCont, 4)

                        If Not SendCommand(0, 48, False, False) Then GoTo ErrCom

                    Next

                    ' Once compaction succeeds, all checked rows of this serial from this row on
                    ' are marked YellowGreen.
                    For k As Integer = i - 1 To DGV_Ind.RowCount - 1
                        If DGV_Ind.Rows(k).Cells("Matricola").Value = Mtr AndAlso DGV_Ind.Rows(k).Cells("C_Sel").Value Then
                            DGV_Ind.Rows(k).Cells("Matricola").Style.BackColor = Color.YellowGreen
                        End If
                    Next
                ElseIf matr_all_eliminate.Contains(Mtr) Then
                    Call LoadString(MATRICOLA_MASTER, 7)
                    Call LoadString(Mtr, 7)
                    DatiTX.Add(IdxSlave)  'Idx Slave
                    DatiTX.Add(1)
                    If Not SendCommand(0, 8, False, False) Then
                        GoTo ErrCom
                    End If
                    ' The device is treated as deleted only when the reply byte equals the address
                    ' that was sent. The outcome is applied to every checked row of the same
                    ' serial.
                    Dim x As Byte = DatiRX.Item(0)(0) 'indirizzo nel database
                    If x = IdxSlave Then 'Dispositivo eliminato dall'elenco 
                        For k As Integer = i - 1 To DGV_Ind.RowCount - 1
                            If DGV_Ind.Rows(k).Cells("Matricola").Value = Mtr AndAlso DGV_Ind.Rows(k).Cells("C_Sel").Value Then
                                DGV_Ind.Rows(k).Cells("Matricola").Style.BackColor = Color.YellowGreen
                            End If
                        Next
                    Else
                        For k As Integer = i - 1 To DGV_Ind.RowCount - 1
                            If DGV_Ind.Rows(k).Cells("Matricola").Value = Mtr AndAlso DGV_Ind.Rows(k).Cells("C_Sel").Value Then
                                DGV_Ind.Rows(k).Cells("Matricola").Style.BackColor = Color.Red
                            End If
                        Next
                    End If
                Else

                    Call LoadString(MATRICOLA_MASTER, 7)
                    Dim MatricolaDevicePrefix As String = ""

                    ' Only types 6, 60, 7 and 70 get the "M" prefix built from the type and
                    ' GetPreM. For any other type the serial is sent bare.
                    Select Case TipoSlave
                        Case 6, 60
                            MatricolaDevicePrefix = "M" & Chr(6) & GetPreM(IdxSlave)
                        Case 7, 70
                            MatricolaDevicePrefix = "M" & Chr(7) & GetPreM(IdxSlave)
                    End Select
                    Call LoadString(MatricolaDevicePrefix & Mtr, 7)
                    DatiTX.Add(IdxSlave) 'Idx Slave
                    DatiTX.Add(1)
                    If Not SendCommand(0, 8, False, False) Then
                        GoTo ErrCom
                    End If

                    Num = DatiRX.Item(0)(0)

                    ' Unlike the grouped branches, this result colours only the current row.
                    If Num = IdxSlave Then
                        'Dispositivo eliminato dall'elenco 
                        DGV_Ind.Rows(i - 1).Cells("Matricola").Style.BackColor = Color.YellowGreen
                    Else
                        DGV_Ind.Rows(i - 1).Cells("Matricola").Style.BackColor = Color.Red
                    End If
                End If
                DGV_Ind.Refresh()

            End If
        Next

        ' The count is compared with RowCount so that DeleteAllSlave runs only when every row was
        ' deleted.
        Dim x1 As Byte = 0
        For i As Integer = 0 To DGV_Ind.RowCount - 1
            If DGV_Ind.Rows(i).Cells("Matricola").Style.BackColor = Color.YellowGreen Then
                x1 = x1 + 1
            End If
        Next

        If x1 = DGV_Ind.RowCount Then
            Call DeleteAllSlave()
            Me.DatabaseDataSet.Clear()
        Else

            Dim IndX As List(Of Byte) = New List(Of Byte)
            For i As Integer = 0 To DGV_Ind.RowCount - 1
                Dim Mtr As String = DGV_Ind.Rows(i).Cells("Matricola").Value
                Dim IdxSlave As Byte = DGV_Ind.Rows(i).Cells("IndSlave1").Value
                Dim TipoSlave As Byte = DGV_Ind.Rows(i).Cells("Tipo").Value
                ' Each deleted row sets bit 2^Tipo in the mask, with types 60 and 70 folded onto
                ' bit 0. For example, type 5 sets 32 and type 60 sets 1.
                If DGV_Ind.Rows(i).Cells("Matricola").Style.BackColor = Color.YellowGreen Then 'Eliminato
                    Call DeleteSlaveDBOnly(TipoSlave, Mtr, IdxSlave, 0, False)
                    If (TipoSlave = 60 OrElse TipoSlave = 70) Then
                        TipoSlave = 0
                    End If
                    NewBroadcastMask = NewBroadcastMask Or CLng(2 ^ TipoSlave)
                ElseIf DGV_Ind.Rows(i).Cells("Matricola").Style.BackColor = Color.Red Then 'Non Eliminato
                    ' Red rows of types 1 to 7 are kept, and only their addresses are remembered
                    ' for the question below. Red rows of any other type are still deleted from
                    ' the database.
                    If TipoSlave > 0 AndAlso TipoSlave <= 7 Then
                        IndX.Add(DGV_Ind.Rows(i).Cells("IndSlave1").Value)
                    Else
                        Call DeleteSlaveDBOnly(TipoSlave, Mtr, IdxSlave, 0, False)
                        If (TipoSlave = 60 OrElse TipoSlave = 70) Then
                            TipoSlave = 0
                        End If
                        NewBroadcastMask = NewBroadcastMask Or CLng(2 ^ TipoSlave)
                    End If
                End If
            Next

            Call UpdateGlobalDataset(NewBroadcastMask)
            Form1.TabSlaveTableAdapter.FillOrdLiv1(DatabaseDataSet.TabSlave)
            ' And binds tighter than Or, so TabSlaveBririzo is refilled when bit 2, 4 or 32 is
            ' set, that is for type 1, 2 or 5.
            If NewBroadcastMask And 2 Or NewBroadcastMask And 4 Or NewBroadcastMask And 32 Then
                Form1.TabSlaveBririzoTableAdapter.FillOrdLiv1(DatabaseDataSet.TabSlaveBririzo)
            End If

            If NewBroadcastMask And 8 Then
                Form1.TabCaldaiaTableAdapter.FillOrdLiv1(DatabaseDataSet.TabCaldaia)
            End If
            If NewBroadcastMask And 16 Then
                Form1.TabGestioneImpiantoTableAdapter.FillOrdLiv1(DatabaseDataSet.TabGestioneImpianto)
            End If
            Call RefreshData_DB(False)
            ' After RefreshData_DB, rows whose address failed are marked Red again so the user can
            ' see which groups the question refers to.
            For i As Integer = 1 To DGV_Ind.RowCount
                Dim x As Byte = DGV_Ind.Rows(i - 1).Cells("IndSlave1").Value
                If IndX.Contains(x) Then
                    DGV_Ind.Rows(i - 1).Cells("Matricola").Style.BackColor = Color.Red
                End If
            Next
            If IndX.Count > 0 Then
                Call CursorOFF(True, True)
                ' If the user agrees, every row with a remembered address is deleted from the
                ' database, and the same table refills run with the updated mask.
                If MsgBox(QWE(537), MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo) = vbYes Then
                    'rimuovo questo gruppo
                    For i As Integer = 1 To DGV_Ind.RowCount
                        Dim IdxSlave As Byte = DGV_Ind.Rows(i - 1).Cells("IndSlave1").Value
                        If IndX.Contains(IdxSlave) Then
                            Dim TipoSlave As Byte = DGV_Ind.Rows(i - 1).Cells("Tipo").Value
                            Dim Mtr As String = DGV_Ind.Rows(i - 1).Cells("Matricola").Value
                            Call DeleteSlaveDBOnly(TipoSlave, Mtr, IdxSlave, 0, False)
                            NewBroadcastMask = NewBroadcastMask Or CLng(2 ^ TipoSlave)
                        End If
                    Next
                    Call UpdateGlobalDataset(NewBroadcastMask)
                    Form1.TabSlaveTableAdapter.FillOrdLiv1(DatabaseDataSet.TabSlave)
                    If NewBroadcastMask And 2 Or NewBroadcastMask And 4 Or NewBroadcastMask And 32 Then
                        Form1.TabSlaveBririzoTableAdapter.FillOrdLiv1(DatabaseDataSet.TabSlaveBririzo)
                    End If

                    If NewBroadcastMask And 8 Then
                        Form1.TabCaldaiaTableAdapter.FillOrdLiv1(DatabaseDataSet.TabCaldaia)
                    End If
                    If NewBroadcastMask And 16 Then
                        Form1.TabGestioneImpiantoTableAdapter.FillOrdLiv1(DatabaseDataSet.TabGestioneImpianto)
                    End If
                    Call RefreshData_DB(False)
                End If
            End If

        End If
        '----------CONTATORI INDIRIZZI------------
        Form1.DGV.Item("C5", Form1.DGV.SelectedRows(0).Index).Value = Form1.TabSlaveTableAdapter.GetNumSlaveTot
        UpdateXML(2, Nothing, Nothing, Nothing)
        Chiamata(70, "")

        Call UpdateContInd()
        Call CursorOFF(True, True)
        TabControl1.Enabled = True
        NoClose = False
        Exit Sub
' A communication failure lands here and skips the whole database phase. Rows already coloured
' keep their colours.
ErrCom:
        Call CursorOFF(True, True)
        TabControl1.Enabled = True
        ShowMsgBoxError(Nothing)
        NoClose = False
        Exit Sub
' On an unexpected error the cursor is reset, the error is reported through ErrorDB and the form
' closes.
Errore:
        Me.Cursor = Cursors.Default
        Call ErrorDB("")
        NoClose = False
        Me.Close()

    End Sub

End Class
