''' <summary>
''' Consumption readings of a Bririzo/Jalnelor master, stored in TabConsumiMaster and
''' TabConsumiSlave. Both reads use command 40 (packaged, CheckMatr) with a sub-code: 0 asks for
''' the reading of now, 1 for the readings the master has stored (FF resets them, see
''' FrmBririzo.DGV_CDate_KeyDown). Every frame starts with the master serial (0-6), the unit
''' address (7, 0 for the master itself) and the date of the reading (8-12, yy mm dd hh mi).
''' Master frame: outside temperature x10 (13-14, 7FFF = none), the four input counters (16-18,
''' 19-21, 22-24, 25-27).
''' Unit frame: type (13), serial (14-20), meter serials 1 and 2 (21-24, 25-28), alarms (29-32),
''' heating and cooling energy x10 (33-35, 36-38), hot, cold and third water (39-41, 42-44, 45-47),
''' total and instant flow x1000 (48-50, 51-53), power x10 (54-56), heating and sanitary time in
''' minutes (57-59, 60-62), temperatures x10 (7FFF = none): flow (63-64), return (65-66), heating
''' set and actual (67-68, 69-70), room set and actual (71-72, 73-74), zone 2 room set and actual
''' (75-76, 77-78), outside (79-80); cycle (81), zone 2 cycle (82), thermostat (83), zone 2
''' thermostat (84), mix opening (85), season (86), flags 1 and 2 (87, 88).
''' Numbers are little-endian. Rows of a reading of now are stored with Flags 0, stored readings
''' with Flags 1.
''' </summary>
Module Consumi

    Private Const LEN_MASTER As Integer = 28
    Private Const LEN_SLAVE As Integer = 89

    ''' <summary>
    ''' Reads the consumption of now and stores it. Returns 1 for a new reading (the reply stays
    ''' in DatiRX, with its date in bytes 8-12 of DatiRX(0)), 2 when that reading is already
    ''' stored, 4 when the reply holds no reading, 3 when the master does not answer and 5 when
    ''' the database cannot be written. ConsumiIstantaneiSlaveInseriti counts the unit rows
    ''' written.
    ''' </summary>
    Public Function LeggiConsumiIstantanei() As Byte
        ConsumiIstantaneiSlaveInseriti = 0

        DatiTX.Add(0)
        If Not SendCommand(0, 40, True, True) Then Return 3

        Dim DataLettura As Date
        If DatiRX.Count = 0 OrElse Not GetDataLettura(DatiRX(0), DataLettura) Then Return 4
        If CType(DatiRX(0), Byte())(7) <> 0 Then Return 4

        Try
            Dim TM As New DatabaseDataSet.TabConsumiMasterDataTable
            If Form1.TabConsumiMasterTableAdapter.GetRow(TM, DataLettura) > 0 Then Return 2

            Dim TS As New DatabaseDataSet.TabConsumiSlaveDataTable
            AddRowMaster(TM, DatiRX(0), DataLettura, 0)
            For i As Integer = 2 To DatiRX.Count
                Dim Dati() As Byte = DatiRX(i - 1)
                If Dati.Length < 8 OrElse Dati(7) = 0 Then Continue For
                If Form1.TabConsumiSlaveTableAdapter.GetFlags(DataLettura, Dati(7)) IsNot Nothing Then Continue For
                AddRowSlave(TS, Dati, DataLettura, 0)
                ConsumiIstantaneiSlaveInseriti += 1
            Next

            Form1.TabConsumiMasterTableAdapter.Update(TM)
            Form1.TabConsumiSlaveTableAdapter.Update(TS)
            Form1.TabConsumiMasterTableAdapter.FillOrd(Form1.DatabaseDataSet.TabConsumiMaster)
            Form1.TabConsumiSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabConsumiSlave)
        Catch
            Return 5
        End Try

        Return 1
    End Function

    ''' <summary>
    ''' Reads the readings stored in the master and adds those not yet in the database. Returns
    ''' {success As Boolean, master dates added As List(Of Date), unit readings added As
    ''' List(Of TipoKeySlave)}.
    ''' </summary>
    Public Function LeggiStoricoConsumi() As ArrayList
        Dim DateMaster As New List(Of Date)
        Dim DateSlave As New List(Of TipoKeySlave)
        Dim Esito As New ArrayList From {False, DateMaster, DateSlave}

        DatiTX.Add(1)
        If Not SendCommand(0, 40, True, True) Then Return Esito

        Try
            Dim TM As New DatabaseDataSet.TabConsumiMasterDataTable
            Dim TS As New DatabaseDataSet.TabConsumiSlaveDataTable
            Dim TMLetta As New DatabaseDataSet.TabConsumiMasterDataTable

            For i As Integer = 1 To DatiRX.Count
                Dim Dati() As Byte = DatiRX(i - 1)
                Dim DataLettura As Date
                If Dati.Length < 8 OrElse Not GetDataLettura(Dati, DataLettura) Then Continue For

                If Dati(7) = 0 Then
                    If DateMaster.Contains(DataLettura) Then Continue For
                    If Form1.TabConsumiMasterTableAdapter.GetRow(TMLetta, DataLettura) > 0 Then Continue For
                    AddRowMaster(TM, Dati, DataLettura, 1)
                    DateMaster.Add(DataLettura)
                Else
                    Dim Key As TipoKeySlave
                    Key.Data = DataLettura
                    Key.IndSlave = Dati(7)
                    If DateSlave.Contains(Key) Then Continue For
                    If Form1.TabConsumiSlaveTableAdapter.GetFlags(DataLettura, Dati(7)) IsNot Nothing Then Continue For
                    AddRowSlave(TS, Dati, DataLettura, 1)
                    DateSlave.Add(Key)
                End If
            Next

            Form1.TabConsumiMasterTableAdapter.Update(TM)
            Form1.TabConsumiSlaveTableAdapter.Update(TS)
            Form1.TabConsumiMasterTableAdapter.FillOrd(Form1.DatabaseDataSet.TabConsumiMaster)
            Form1.TabConsumiSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabConsumiSlave)
        Catch
            DateMaster.Clear()
            DateSlave.Clear()
            Return Esito
        End Try

        Esito(0) = True
        Return Esito
    End Function

    ''' <summary>
    ''' The date of a frame from bytes 8-12. False for an empty slot (FF) or an impossible date.
    ''' </summary>
    Private Function GetDataLettura(ByVal Dati() As Byte, ByRef DataLettura As Date) As Boolean
        If Dati.Length < 13 Then Return False
        For i As Integer = 8 To 12
            If Dati(i) = 255 Then Return False
        Next
        Try
            DataLettura = New Date(GetYear(Dati(8), True), Dati(9), Dati(10), Dati(11), Dati(12), 0)
        Catch
            Return False
        End Try
        Return True
    End Function

    Private Sub AddRowMaster(ByVal TM As DatabaseDataSet.TabConsumiMasterDataTable, ByVal Frame() As Byte, ByVal DataLettura As Date, ByVal Flags As Byte)
        Dim Dati() As Byte = Frame
        If Dati.Length < LEN_MASTER Then ReDim Preserve Dati(LEN_MASTER - 1)

        Dim R As DataRow = TM.NewRow
        R("IDMaster") = Form1.DatabaseDataSet.TabInstallazione(0).IDMaster
        R("DataOra") = DataLettura
        R("NomeIn1") = Form1.DatabaseDataSet.TabMasterBririzo(0).NomeIn1
        R("NomeIn2") = Form1.DatabaseDataSet.TabMasterBririzo(0).NomeIn2
        R("NomeIn3") = Form1.DatabaseDataSet.TabMasterBririzo(0).NomeIn3
        R("NomeIn4") = Form1.DatabaseDataSet.TabMasterBririzo(0).NomeIn4
        R("In1") = Num(Dati, 16, 3)
        R("In2") = Num(Dati, 19, 3)
        R("In3") = Num(Dati, 22, 3)
        R("In4") = Num(Dati, 25, 3)
        R("TempEst") = Temp(Dati, 13)
        R("Flags") = Flags
        TM.Rows.Add(R)
    End Sub

    Private Sub AddRowSlave(ByVal TS As DatabaseDataSet.TabConsumiSlaveDataTable, ByVal Frame() As Byte, ByVal DataLettura As Date, ByVal Flags As Byte)
        Dim Dati() As Byte = Frame
        If Dati.Length < LEN_SLAVE Then ReDim Preserve Dati(LEN_SLAVE - 1)
        Dim Ind As Byte = Dati(7)

        Dim R As DataRow = TS.NewRow
        R("IDMaster") = Form1.DatabaseDataSet.TabInstallazione(0).IDMaster
        R("DataOra") = DataLettura
        R("IndSlave") = Ind
        R("Matricola") = VettByte_to_String(Dati, 14, 7)

        ' Location and tenant are not sent by the unit: they come from its configuration row.
        R("Locazione") = ""
        R("Inquilino") = ""
        For Each RS As DataRow In Form1.DatabaseDataSet.TabSlaveBririzo.Select("IndSlave1 = " & Ind)
            If Not IsDBNull(RS("Locazione")) Then R("Locazione") = RS("Locazione")
            If Not IsDBNull(RS("Inquilino")) Then R("Inquilino") = RS("Inquilino")
        Next

        R("NumSerieCont1") = Format(Num(Dati, 21, 4), "00000000")
        R("NumSerieCont2") = Format(Num(Dati, 25, 4), "00000000")
        R("Allarmi") = Num(Dati, 29, 4)
        R("EnRisc") = Num(Dati, 33, 3) \ 10
        R("EnRaff") = Num(Dati, 36, 3) \ 10
        R("ConsumoAcquaCalda") = Num(Dati, 39, 3)
        R("ConsumoAcquaFredda") = Num(Dati, 42, 3)
        R("ConsumoAcqua3") = Num(Dati, 45, 3)
        R("PortataTot") = Num(Dati, 48, 3) / 1000
        R("PortataIst") = Num(Dati, 51, 3) / 1000
        R("Potenza") = Num(Dati, 54, 3) / 10
        R("TempoRisc") = Minuti(Num(Dati, 57, 3))
        R("TempoSanit") = Minuti(Num(Dati, 60, 3))
        R("TempMandata") = Temp(Dati, 63)
        R("TempRitorno") = Temp(Dati, 65)
        R("TempRiscSet") = Temp(Dati, 67)
        R("TempRiscEff") = Temp(Dati, 69)
        R("TempAmbSet") = Temp(Dati, 71)
        R("TempAmbEff") = Temp(Dati, 73)
        R("TempAmbSet_Z2") = Temp(Dati, 75)
        R("TempAmbEff_Z2") = Temp(Dati, 77)
        R("TempEst") = Temp(Dati, 79)
        R("Ciclo") = Dati(81)
        R("Ciclo_Z2") = Dati(82)
        R("TA") = Dati(83)
        R("TA_Z2") = Dati(84)
        R("AperturaMix") = Dati(85)
        R("Stagione") = Dati(86)
        R("Flags1") = Dati(87)
        R("Flags2") = Dati(88)
        R("Flags") = Flags
        TS.Rows.Add(R)
    End Sub

    ''' <summary>
    ''' Unsigned little-endian number of L bytes from Pos.
    ''' </summary>
    Private Function Num(ByVal Dati() As Byte, ByVal Pos As Integer, ByVal L As Integer) As Long
        Dim N As Long = 0
        For i As Integer = L - 1 To 0 Step -1
            N = N * 256 + Dati(Pos + i)
        Next
        Return N
    End Function

    ''' <summary>
    ''' Signed temperature in tenths from Pos, Pos + 1; 7FFF means no value.
    ''' </summary>
    Private Function Temp(ByVal Dati() As Byte, ByVal Pos As Integer) As Object
        If Dati(Pos) + Dati(Pos + 1) * 256 = &H7FFF Then Return DBNull.Value
        Return CSng(Complemento2_2Byte_Dec_NoErr(Dati(Pos), Dati(Pos + 1)))
    End Function

    ''' <summary>
    ''' Minutes as "hh:mm", the form the consumption grid edits: 125 gives "02:05".
    ''' </summary>
    Private Function Minuti(ByVal M As Long) As String
        Return Format(M \ 60, "00") & ":" & Format(M Mod 60, "00")
    End Function

End Module
