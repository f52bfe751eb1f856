' Reads and writes the slave configuration of a master over the serial link and keeps the database
' tables and the `DGV_Ind` grid in step with what the devices report. `ReadLiv2` polls each type-3
' grid row for its list of second-level slaves, reconciles that list with `TabSlave` and the
' type-specific tables, and returns the addresses that failed or need attention.
' `B_InviaSel_Click` sends the checked rows to their devices with command 8, records each row's
' outcome as a cell colour, and then sends counter serials with command 48 to the devices that
' answered 5. The handler collects table changes as bits in a byte mask, then refills the affected
' tables and refreshes the XML and remote state. Both methods share the `Seriale` buffers: each
' command's payload is pushed into `DatiTX` right before `SendCommand`, and the answer is read
' from `DatiRX(0)`.
Partial Public Class FrmBririzo
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Addresses whose answer is malformed or belongs to another master or serial go into AL_KO,
    ''' and addresses with second-level slaves that had no single matching `TabSlave` row go into
    ''' AL_ATTENTION.
    ''' </summary>
    Private Sub ReadLiv2(ByRef AL_KO As List(Of Byte), ByRef AL_ATTENTION As List(Of Byte))
        ' These flags are declared once for the whole method, so once set by one row they stay set
        ' for every later row and trigger the table refills again there.
        Dim IsCaldaia As Boolean
        Dim IsGestioneImpianto As Boolean
        Dim NeedSendIDMaster As Boolean

        On Error GoTo ERR_

        ' Only rows of type 3 are polled, and the grid row index is held in a Byte.
        For t As Integer = 1 To DGV_Ind.RowCount
            Dim IDX As Byte
            IDX = t - 1

            If DGV_Ind.Item("Tipo", IDX).Value <> 3 Then
                Continue For
            End If

            Dim Ind As Byte
            Ind = DGV_Ind.Item("IndSlave1", IDX).Value

            Seriale.DatiTX.Add(Ind)
            ' A failed command skips the row without adding it to AL_KO.
            If Seriale.SendCommand(0, 39, False, False) = False Then
                Continue For
            End If

            Dim Dati() As Byte
            Dim Offset As Short
            Dim ALList As ArrayList

            Dati = Seriale.DatiRX(0)
            ' The answer must be exactly 150 bytes: the master serial in bytes 0-6, the slave
            ' serial in 7-13, the slave address in 14, then fixed 9-byte records.
            If Dati.Length <> 150 Then
                AL_KO.Add(Ind)
                Continue For
            End If

            If Functions.VettByte_to_String(Dati, 0, 7) <> MATRICOLA_MASTER Then
                AL_KO.Add(Ind) 'Errore: Slave LIV2 caricato su altra centralina
                Continue For
            End If
            If Functions.VettByte_to_String(Dati, 7, 7) <> DGV_Ind.Item("Matricola", IDX).Value Then
                AL_KO.Add(Ind) 'Slave non coerente
                Continue For
            End If
            If Dati(14) <> Ind Then
                AL_KO.Add(Ind) 'Slave non coerente
                Continue For
            End If

            ' Collects every second-level address accepted from this answer, and the deletion scan
            ' below uses it as the list of slaves to keep.
            ALList = New ArrayList


            ' Each record holds a 7-byte serial, an address and a type. With 150 bytes the records
            ' start at 15, 24, ... 141, and the last one ends at byte 149, so there are 15
            ' records.
            For Offset = 15 To Dati.Count - 1 Step 9
                Dim mtr As String
                Dim Ind2 As Byte
                Dim T1 As Byte

                mtr = Functions.VettByte_to_String(Dati, Offset, 7)
                Ind2 = Dati(Offset + 7)
                T1 = Dati(Offset + 8)

                ' Empty or non-numeric serials, addresses outside 1 to 15 and type 255 mark unused
                ' records.
                If mtr = MATRICOLA_NULL Then Continue For
                If Not IsNumeric(mtr) Then Continue For
                If Ind2 <= 0 Or Ind2 > 15 Then Continue For
                If T1 = 255 Then Continue For

                ' Any type other than 3 or 4 is stored as 0.
                Select Case T1
                    Case 3, 4
                    Case Else
                        T1 = 0
                End Select

                ALList.Add(Ind2)

                Dim STR_ As String
                STR_ = "IndSlave1 = " & Ind & " AND IndSlave2 = " & Ind2

                ' The in-memory `TabSlave` is searched by the pair of first- and second-level
                ' addresses, and only an exact single match is treated as an existing slave.
                Dim fndrw() As DataRow = Form1.DatabaseDataSet.TabSlave.Select(STR_)
                If fndrw.Count = 1 Then

                    Dim T_SlaveDB As Byte
                    Dim MatricolaDB As String
                    T_SlaveDB = fndrw(0)("Tipo")
                    MatricolaDB = fndrw(0)("Matricola")


                    ' When the type has changed, both the old and the new type mark their tables
                    ' for refresh, because rows are removed from one table and added to the other.
                    If T_SlaveDB <> T1 Then
                        NeedSendIDMaster = True

                        Select Case T1
                            Case 3 : IsCaldaia = True
                            Case 4 : IsGestioneImpianto = True
                        End Select

                        Select Case T_SlaveDB
                            Case 3 : IsCaldaia = True
                            Case 4 : IsGestioneImpianto = True
                        End Select

                        ' The old entry is deleted before the insert so the address pair is not
                        ' stored twice.
                        DeleteSlave(T_SlaveDB, MatricolaDB, Ind, Ind2)


                        Form1.TabSlaveTableAdapter.Insert(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, Ind, Ind2, T1, mtr, "", "", "")

                        Select Case T1
                            Case 3
                                InsertDB.InsertDB_NewCaldaia(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, Ind, Ind2, mtr, "")
                            Case 4
                                InsertDB.InsertDB_NewGestioneImpianto(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, Ind, Ind2, mtr, "")
                        End Select

                    Else
                        ' With the same type but a new serial, the serial is updated in place in
                        ' `TabSlave` and in the table for the type.
                        If MatricolaDB <> mtr Then
                            Form1.TabSlaveTableAdapter.UpdateMatricola(mtr, Ind, Ind2)
                            NeedSendIDMaster = True
                            Select Case T1
                                Case 3
                                    Form1.TabCaldaiaTableAdapter.UpdateMatricola(mtr, Ind, Ind2)
                                    IsCaldaia = True
                                Case 4
                                    Form1.TabGestioneImpiantoTableAdapter.UpdateMatricola(mtr, Ind, Ind2)
                                    IsGestioneImpianto = True
                            End Select
                        End If
                    End If
                Else
                    ' With zero or several matches, a new slave is inserted and its first-level
                    ' address is flagged for attention.
                    NeedSendIDMaster = True
                    Form1.TabSlaveTableAdapter.Insert(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, Ind, Ind2, T1, mtr, "", "", "")

                    Select Case T1
                        Case 3
                            InsertDB.InsertDB_NewCaldaia(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, Ind, Ind2, mtr, "")
                        Case 4
                            InsertDB.InsertDB_NewGestioneImpianto(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, Ind, Ind2, mtr, "")
                    End Select

                    AL_ATTENTION.Add(Ind)
                End If
            Next




            'Controllo se ci sono slave da cancellare
            Dim SlaveDaCancellare As New List(Of TipoSlaveLiv2)

            ' Collects the stored second-level slaves of this address that the device no longer
            ' reported. Address 0 is skipped because it is the first-level entry itself.
            For IDX2 As Short = 1 To Form1.DatabaseDataSet.TabSlave.Count
                If Form1.DatabaseDataSet.TabSlave.Item(IDX2 - 1).IndSlave1 = Ind Then
                    Dim LivSlave2 As Byte
                    LivSlave2 = Form1.DatabaseDataSet.TabSlave.Item(IDX2 - 1).IndSlave2
                    If LivSlave2 <> 0 Then
                        Dim FND_ As Boolean
                        FND_ = False
                        For IDX4 As Integer = 1 To ALList.Count
                            If LivSlave2 = ALList(IDX4 - 1) Then
                                FND_ = True
                                Exit For
                            End If
                        Next
                        If FND_ = False Then
                            Dim Ob As TipoSlaveLiv2
                            Ob.Matricola = Form1.DatabaseDataSet.TabSlave.Item(IDX2 - 1).Matricola
                            Ob.Ind = LivSlave2
                            Ob.Tipo = Form1.DatabaseDataSet.TabSlave.Item(IDX2 - 1).Tipo
                            SlaveDaCancellare.Add(Ob)
                        End If
                    End If
                End If
            Next

            ' Deletion runs only after the scan is finished, so the scan and the removals stay
            ' separate.
            For IDX3 As Short = 1 To SlaveDaCancellare.Count
                DeleteSlave(SlaveDaCancellare.Item(IDX3 - 1).Tipo, SlaveDaCancellare.Item(IDX3 - 1).Matricola, Ind, SlaveDaCancellare.Item(IDX3 - 1).Ind)
            Next

            ' The tables are reloaded from the database so the in-memory data reflects the
            ' inserts, updates and deletes above.
            If NeedSendIDMaster Then
                Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)
                DGV_Ind.ClearSelection()
            End If
            If IsCaldaia Then
                Form1.TabCaldaiaTableAdapter.FillOrd(Form1.DatabaseDataSet.TabCaldaia)
            End If
            If IsGestioneImpianto Then
                Form1.TabGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabGestioneImpianto)
            End If

            ' The second-level count is read back from the database, so it matches what was
            ' actually stored.
            DGV_Ind.Item("NumSlaveLiv2", IDX).Value = Form1.TabSlaveTableAdapter.GetNumSlaveLiv2(Ind)


        Next

#If DEBUG = 0 Then
        ' Only builds without DEBUG remove duplicate addresses, because an address is added once
        ' for each new slave under it.
        If AL_ATTENTION.Count > 0 Then
            AL_ATTENTION = (From n As Byte In AL_ATTENTION Select n Distinct).ToList
        End If
#End If

        Exit Sub

' Any runtime error reports a database error and closes the form, and the row loop is not resumed.
ERR_:
        ErrorDB("")
        Close()


    End Sub


    ''' <summary>
    ''' Does nothing if no row is checked or the user does not confirm.
    ''' </summary>
    Private Sub B_InviaSel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_InviaSel.Click

        On Error GoTo err_recoveryID

        Dim fnd_ As Boolean = False
        For IDX As Integer = 1 To DGV_Ind.RowCount
            If CBool(DGV_Ind.Rows.Item(IDX - 1).Cells("C_Sel").Value) Then
                fnd_ = True
                Exit For
            End If
        Next
        If Not fnd_ Then
            Exit Sub
        End If

        If (MsgBox(QWE(422), MsgBoxStyle.Question Or MsgBoxStyle.YesNo) <> MsgBoxResult.Yes) Then Exit Sub

        ' NoClose is set from here on and cleared again on every exit path below.
        NoClose = True

        ' Collects the serials of checked rows that are type 5, or type 0 with a counter serial,
        ' and treats them as devices that carry counters.
        Dim MATR_DA_CONFIGURARE As New List(Of String)
        For IDX As Integer = 1 To DGV_Ind.RowCount
            If CBool(DGV_Ind.Rows.Item(IDX - 1).Cells("C_Sel").Value) Then
                If DGV_Ind.Rows.Item(IDX - 1).Cells("Tipo").Value = 5 OrElse (DGV_Ind.Rows.Item(IDX - 1).Cells("Tipo").Value = 0 AndAlso DGV_Ind.Rows.Item(IDX - 1).Cells("MatricolaContatore").Value <> Nothing) Then
                    MATR_DA_CONFIGURARE.Add(DGV_Ind.Rows.Item(IDX - 1).Cells("Matricola").Value)
                End If
            End If
        Next
        MATR_DA_CONFIGURARE = (From n As String In MATR_DA_CONFIGURARE Select n Distinct).ToList

        ' Every row that shares one of these serials is checked too, so all counters of a device
        ' are handled together even if only one was selected.
        For IDX As Integer = 1 To MATR_DA_CONFIGURARE.Count
            For t = 1 To DGV_Ind.RowCount
                If DGV_Ind.Rows.Item(t - 1).Cells("Matricola").Value = MATR_DA_CONFIGURARE(IDX - 1) Then
                    DGV_Ind.Rows.Item(t - 1).Cells("C_Sel").Value = True
                End If
            Next
        Next
        DGV_Ind.ClearSelection()
        ' Colours are reset first because the colours set below are used later as per-row results:
        ' yellow, red or yellow-green.
        SetDGVColor(DGV_Ind, Color.White)

        ' Bit mask of changed tables. Bit 2^T is set for each device type T that is written, and
        ' bits 1 and 32 are set for counter changes.
        Dim GlobarVar As Byte
        GlobarVar = 0

        TabControl1.Enabled = False
        CursorON(True, QWE(65))

        For IDX As Integer = 1 To DGV_Ind.RowCount
            Dim Mtr As String
            Dim Ind As Byte
            Dim Tipo As Byte

            If Not CBool(DGV_Ind.Rows.Item(IDX - 1).Cells("C_Sel").Value) Then Continue For

            Mtr = DGV_Ind.Rows.Item(IDX - 1).Cells("Matricola").Value
            Ind = DGV_Ind.Rows.Item(IDX - 1).Cells("IndSlave1").Value
            Tipo = DGV_Ind.Rows.Item(IDX - 1).Cells("Tipo").Value

            ' Rows of a device with counters are handled per serial instead of per row.
            If MATR_DA_CONFIGURARE.Contains(Mtr) Then

                ' A yellow or red cell means an earlier row with the same serial has already been
                ' handled.
                If DGV_Ind.Rows.Item(IDX - 1).Cells("Matricola").Style.BackColor = Color.Yellow OrElse _
                    DGV_Ind.Rows.Item(IDX - 1).Cells("Matricola").Style.BackColor = Color.Red Then
                    Continue For
                End If

                Dim LastS_Value As Byte
                Dim CurS_Value As Byte

                ' Command 8 carries the master serial, the device serial, the address and mode 0.
                Do
                    LoadString(MATRICOLA_MASTER, 7)
                    LoadString(Mtr, 7)
                    Seriale.DatiTX.Add(Ind)
                    Seriale.DatiTX.Add(&H0)

                    If Seriale.SendCommand(0, 8, False, False) = False Then
                        GoTo err_
                    End If
                    ' An answer of 5 marks this row and every later row with the same serial
                    ' yellow, which queues them for the counter phase below, and then moves on to
                    ' the next row.
                    If Seriale.DatiRX(0)(0) = &H5 Then
                        For ii = IDX - 1 To DGV_Ind.RowCount - 1
                            If DGV_Ind.Rows(ii).Cells("Matricola").Value = Mtr Then
                                DGV_Ind.Rows(ii).Cells("Matricola").Style.BackColor = Color.Yellow
                            End If
                        Next

                        Continue For

                    ElseIf Seriale.DatiRX(0)(0) = &HFF Then
                        'RISPOSTA KO

                        LastS_Value = Seriale.DatiRX(0)(1)

                        ' After an answer of FF, byte 1 of the answer is sent back with mode 1,
                        ' and the exchange repeats while the device echoes that same value.
                        LoadString(MATRICOLA_MASTER, 7)
                        LoadString(Mtr, 7)
                        Seriale.DatiTX.Add(LastS_Value)
                        Seriale.DatiTX.Add(&H1)

                        If Seriale.SendCommand(0, 8, False, False) = False Then
                            GoTo err_
                        End If

                        CurS_Value = Seriale.DatiRX(0)(0)
                    Else
                        Exit Do
                    End If
                Loop While CurS_Value = LastS_Value

                ' Reaching this point means the device neither answered 5 nor kept echoing the
                ' value, so all its rows are marked red.
                For ii = IDX - 1 To DGV_Ind.RowCount - 1
                    If DGV_Ind.Rows(ii).Cells("Matricola").Value = Mtr Then
                        DGV_Ind.Rows(ii).Cells("Matricola").Style.BackColor = Color.Red
                    End If
                Next
                Continue For

            Else
                ' Other rows get one command 8 exchange, and the device's answer byte gives its
                ' type.
                LoadString(MATRICOLA_MASTER, 7)
                Dim Pre_M As String
                Pre_M = ""

                ' Types 6/60 and 7/70 send a prefix made of "M", the type code and the result of
                ' `GetPreM` in front of the serial.
                Select Case Tipo
                    Case 6, 60
                        Pre_M = "M" & Chr(6) & GetPreM(Ind)
                    Case 7, 70
                        Pre_M = "M" & Chr(7) & GetPreM(Ind)
                End Select

                LoadString(Pre_M & Mtr, 7)
                Seriale.DatiTX.Add(Ind)
                Seriale.DatiTX.Add(&H0)

                If Seriale.SendCommand(0, 8, False, False) = False Then
                    GoTo err_
                End If

                Dim T_ As Byte

                T_ = Seriale.DatiRX(0)(0)

                ' Types 1 to 4 are always accepted, and types 6 and 7 only when M701 is set. Any
                ' other answer marks the row red.
                Select Case T_
                    Case 1, 2, 3, 4
                    Case Else
                        If M701 = False OrElse (T_ <> 6 AndAlso T_ <> 7) Then
                            GoTo ERR3
                        End If
                End Select

                ' A row with an unknown type (0), or a 60/70 row when M701 is set, takes the
                ' reported type and is added to the matching table.
                If Tipo = 0 OrElse (M701 AndAlso (Tipo = 60 OrElse Tipo = 70)) Then
                    ' For example, T_ = 3 sets bit 8, which later refills `TabCaldaia`, and T_ = 1
                    ' sets bit 2, which refills `TabSlaveBririzo`.
                    GlobarVar = GlobarVar Or 2 ^ T_
                    Form1.TabSlaveTableAdapter.UpdateTipo(T_, Ind, 0)
                    DGV_Ind.Rows.Item(IDX - 1).Cells("Tipo").Value = T_

                    Select Case T_
                        Case 1, 2
                            DGV_Ind.Rows.Item(IDX - 1).Cells("TipoSlave").Value = GetTipoS(T_)
                            InsertDB.InsertDB_NewSlaveBririzo(Ind, Mtr, T_, DGV_Ind.Rows.Item(IDX - 1).Cells("CodiceSMS").Value.ToString, 0, DGV_Ind.Rows.Item(IDX - 1).Cells("Locazione").Value.ToString, DGV_Ind.Rows.Item(IDX - 1).Cells("Inquilino").Value.ToString)
                        Case 3
                            DGV_Ind.Rows.Item(IDX - 1).Cells("TipoSlave").Value = GetTipoS(T_)
                            DGV_Ind.Rows.Item(IDX - 1).Cells("NumSlaveLiv2").Value = 0
                            InsertDB.InsertDB_NewCaldaia(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, Ind, 0, Mtr, DGV_Ind.Rows.Item(IDX - 1).Cells("Locazione").Value.ToString)
                        Case 4
                            DGV_Ind.Rows.Item(IDX - 1).Cells("TipoSlave").Value = GetTipoS(T_)
                            InsertDB.InsertDB_NewGestioneImpianto(Form1.DatabaseDataSet.TabInstallazione(0).IDMaster, Ind, 0, Mtr, DGV_Ind.Rows.Item(IDX - 1).Cells("Locazione").Value.ToString)
                        Case 5
                        Case 6, 7
                            DGV_Ind.Rows.Item(IDX - 1).Cells("TipoSlave").Value = GetTipoS(T_)
                            InsertDB.InsertDB_NewSlaveModbus(Ind, Mtr, T_)
                    End Select
                    DGV_Ind.Rows.Item(IDX - 1).Cells("Matricola").Style.BackColor = Color.YellowGreen
                    GoTo REFRESH_DGV
                End If

                ' A row whose type is already known only passes if the device reports that same
                ' type.
                If Not Tipo = T_ Then GoTo ERR3


                DGV_Ind.Rows.Item(IDX - 1).Cells("Matricola").Style.BackColor = Color.YellowGreen
                GoTo REFRESH_DGV

ERR3:

                DGV_Ind.Rows.Item(IDX - 1).Cells("Matricola").Style.BackColor = Color.Red

            End If

' The grid is redrawn after each row so the colour result shows while the loop is still running.
REFRESH_DGV:
            DGV_Ind.Refresh()


        Next

        'Controllo slave modbus
        Dim AL_MODBUS As New List(Of TipoMBUS)
        ' The counter phase uses the distinct serials of the yellow rows, meaning the devices that
        ' answered 5.
        Dim ListMatrModBus As New List(Of String)

        For IDX As Integer = 1 To DGV_Ind.RowCount
            If DGV_Ind.Item("Matricola", IDX - 1).Style.BackColor = Color.Yellow Then
                ListMatrModBus.Add(DGV_Ind.Rows.Item(IDX - 1).Cells("Matricola").Value)
            End If
        Next
        ListMatrModBus = (From n As String In ListMatrModBus Select n Distinct).ToList

        ' The first row with a serial gives the device address, and that row plus every later row
        ' with the same serial gives one counter, keyed by its own address.
        For IDX As Integer = 1 To ListMatrModBus.Count
            For t As Integer = 1 To DGV_Ind.RowCount
                If DGV_Ind.Rows.Item(t - 1).Cells("Matricola").Value = ListMatrModBus(IDX - 1) Then
                    Dim Mod_ As New TipoMBUS
                    Mod_.MatricolaA = DGV_Ind.Rows.Item(t - 1).Cells("Matricola").Value
                    Mod_.IndirizzoA = DGV_Ind.Rows.Item(t - 1).Cells("IndSlave1").Value
                    Mod_.Contatori = New List(Of TipoCont)

                    For t2 As Integer = t - 1 To DGV_Ind.RowCount - 1
                        If DGV_Ind.Rows.Item(t2).Cells("Matricola").Value = ListMatrModBus(IDX - 1) Then
                            Dim ins As New TipoCont
                            ins.IndirizzoDB = DGV_Ind.Rows.Item(t2).Cells("IndSlave1").Value
                            ins.Matricola = DGV_Ind.Rows.Item(t2).Cells("MatricolaContatore").Value
                            Mod_.Contatori.Add(ins)
                        End If
                    Next
                    AL_MODBUS.Add(Mod_)
                    Exit For
                End If
            Next
        Next

        For IDX As Integer = 1 To AL_MODBUS.Count
            ' Counter slots from 1 up to the address of the last collected counter are each sent,
            ' including slots with no counter in the grid.
            For IC As Integer = 1 To AL_MODBUS(IDX - 1).Contatori(AL_MODBUS(IDX - 1).Contatori.Count - 1).IndirizzoDB
                LoadString(AL_MODBUS(IDX - 1).MatricolaA, 7)
                Seriale.DatiTX.Add(AL_MODBUS(IDX - 1).IndirizzoA)
                Seriale.DatiTX.Add(IC)
                Dim ContMtr As Long = 0

                For IC2 As Integer = 1 To AL_MODBUS(IDX - 1).Contatori.Count
                    If AL_MODBUS(IDX - 1).Contatori(IC2 - 1).IndirizzoDB = IC Then
                        ' A slot with no matching counter sends serial 0.
                        ContMtr = CLng(AL_MODBUS(IDX - 1).Contatori(IC2 - 1).Matricola)
                        Exit For
                    End If
                Next

                LoadNumeric(ContMtr, 4)

                ' Command 48 carries the device serial, the device address, the slot and the
                ' counter serial as a 4-byte number.
                If Seriale.SendCommand(0, 48, False, False) = False Then GoTo err_

                ' Only slots that really have a counter touch the grid and the database.
                If ContMtr > 0 Then
                    Dim IDX2 As Byte
                    IDX2 = GetIdxDGV(IC)

                    ' A row still of type 0 becomes type 5 ("MBUS"), is added to the slave table
                    ' with its counter serial, and is removed from `TabAccentratore`, which sets
                    ' bits 32 and 1.
                    If DGV_Ind.Item("Tipo", IDX2).Value = 0 Then
                        Form1.TabSlaveTableAdapter.UpdateTipo(5, IC, 0)
                        DGV_Ind.Item("Tipo", IDX2).Value = 5
                        DGV_Ind.Item("TipoSlave", IDX2).Value = "MBUS"
                        InsertDB.InsertDB_NewSlaveBririzo(IC, AL_MODBUS(IDX - 1).MatricolaA, 5, DGV_Ind.Item("CodiceSMS", IDX2).Value, ContMtr, DGV_Ind.Item("Locazione", IDX2).Value, DGV_Ind.Item("Inquilino", IDX2).Value)

                        GlobarVar = GlobarVar Or 32
                        Form1.TabAccentratoreTableAdapter.Delete(IC)
                        GlobarVar = GlobarVar Or 1
                    End If
                    DGV_Ind.Item("Matricola", IDX2).Style.BackColor = Color.YellowGreen
                    DGV_Ind.Refresh()
                End If

            Next

        Next

        ' The mask goes to `UpdateGlobalDataset` before the local refills below.
        UpdateGlobalDataset(GlobarVar)

        ' Bits 2, 4 and 32 cover the table that holds types 1, 2 and 5, while bits 8 and 16 cover
        ' types 3 and 4.
        If (GlobarVar And 2) <> 0 OrElse (GlobarVar And 4) <> 0 OrElse (GlobarVar And 32) Then
            Form1.TabSlaveBririzoTableAdapter.FillOrdLiv1(DatabaseDataSet.TabSlaveBririzo)
        End If
        If (GlobarVar And 8) Then Form1.TabCaldaiaTableAdapter.FillOrdLiv1(DatabaseDataSet.TabCaldaia)
        If (GlobarVar And 16) Then Form1.TabGestioneImpiantoTableAdapter.FillOrdLiv1(DatabaseDataSet.TabGestioneImpianto)

        ' The master's total slave count is written into the selected row of the main form's grid,
        ' so that grid needs a selected row.
        Form1.DGV.Item("C5", Form1.DGV.SelectedRows(0).Index).Value = Form1.TabSlaveTableAdapter.GetNumSlaveTot()

        Drarador.UpdateXML(XMLTYPE.SLAVE, Nothing, Nothing, Nothing)
        Chiamata(SKT_REQUEST.rw_bririzo, "")
        UpdateContInd()
        CursorOFF(True, True)
        TabControl1.Enabled = True
        NoClose = False
        Exit Sub

' Reached only by an explicit jump after a failed command. The controls are unlocked, but the
' dataset, XML and remote refresh steps are skipped.
err_:
        CursorOFF(True, True)
        TabControl1.Enabled = True
        ShowMsgBoxError(Nothing)
        NoClose = False

        Exit Sub
' Runtime errors anywhere in the handler report a database error and close the form.
err_recoveryID:
        Me.Cursor = Cursors.Default
        ErrorDB("")
        NoClose = False
        Close()

    End Sub

End Class
