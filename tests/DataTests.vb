''' <summary>
''' The data layer (issue 2): each adapter query family the program calls, on a plant file made
''' from the template and opened with ConnectDB, through Form1's adapters on the UI thread; then
''' the error paths that ConnectDB, the grid loader and FixDB rest on.
''' </summary>
Public Class DataTests

    ''' <summary>
    ''' Installation and master IDs for every plant file these tests make. OpenPlant writes them
    ''' into TabInstallazione and TabAnagraficaMaster, and every slave row inserted later carries
    ''' Mst as its IDMaster.
    ''' </summary>
    Private Const Inst As String = "1234567", Mst As String = "7654321"

    Public Sub New()
        ' xUnit builds a new instance for each test method, so the folders are set up again before
        ' every test.
        TestEnv.InitFolders()
    End Sub

    ''' <summary>The program's default Form1 (its adapters and dataset), as the modules name it.</summary>
    Private Shared ReadOnly Property Form1 As lorvaDex.Form1
        Get
            ' All tests share this one default instance from My.Forms. Its adapters and
            ' DatabaseDataSet carry over from test to test, which is why each test starts with
            ' OpenPlant and ConnectDB.
            Return lorvaDex.My.MyProject.Forms.Form1
        End Get
    End Property

    ''' <summary>A plant file from the template with its installation and master rows, opened by ConnectDB.</summary>
    Private Function OpenPlant(Optional ByVal tipoMaster As Short = 2) As String
        ' The file is made before any ConnectDB, so the first connect opens a fresh template copy.
        Dim name = TestEnv.NewPlantFile(Inst, Mst)
        OnUi(Sub()
                 ' Connecting first points Form1's adapters at this file, so the inserts below
                 ' land in it.
                 Assert.True(Functions.ConnectDB(name))
                 Form1.TabInstallazioneTableAdapter.Insert(Inst, Mst)
                 ' A standalone table, not Form1's, so Update sees only this one Added row and
                 ' sends a single INSERT.
                 Dim am As New DatabaseDataSet.TabAnagraficaMasterDataTable
                 NewRow(am, "IDMaster", Mst, "TipoMaster", tipoMaster, "Matricola", "0000042")
                 Form1.TabAnagraficaMasterTableAdapter.Update(am)
                 ' The second connect reads back the rows just written.
                 ' Master_ConnectDBReadsThePlant_AndTheMasterQueriesWrite relies on this when it
                 ' finds MATRICOLA_MASTER equal to "0000042".
                 Assert.True(Functions.ConnectDB(name))
             End Sub)
        Return name
    End Function

    ''' <summary>Adds a row with every column at 0, "" or a fixed date, then the given column values.</summary>
    Private Shared Function NewRow(ByVal t As DataTable, ByVal ParamArray kv() As Object) As DataRow
        ' The defaults give every column a value before the named ones overwrite some of them, so
        ' a row that names only a few columns can still be inserted.
        Dim r = t.NewRow()
        For Each c As DataColumn In t.Columns
            ' String columns get "", Date columns get 1/1/2024, and every other type gets 0. For
            ' example, NewRow(t, "IndSlave1", 1S) leaves the date at 1/1/2024 and the strings
            ' empty.
            r(c) = If(c.DataType Is GetType(String), "", If(c.DataType Is GetType(Date), CObj(#1/1/2024#), 0))
        Next
        ' kv is read as name/value pairs. An odd count makes kv(i + 1) run past the end on the
        ' last name.
        For i = 0 To kv.Length - 1 Step 2
            r(CStr(kv(i))) = kv(i + 1)
        Next
        ' Adding the row leaves it in the Added state, so the next adapter Update(table) inserts
        ' it.
        t.Rows.Add(r)
        Return r
    End Function

    ''' <summary>The "IndSlave1-IndSlave2" keys of the rows, in order.</summary>
    Private Shared Function Keys(ByVal t As DataTable) As String
        ' Each key is the two indexes joined by "-", and the keys are joined by spaces. Rows 1/0
        ' and 1/1 give "1-0 1-1", which lets one string assert check both membership and order.
        Return String.Join(" ", t.Rows.Cast(Of DataRow).Select(Function(r) r("IndSlave1") & "-" & r("IndSlave2")))
    End Function

    ''' <summary>The values of one column, in row order.</summary>
    Private Shared Function Col(ByVal t As DataTable, ByVal name As String) As String
        ' Values are converted with CStr, so a DBNull in the column makes this throw rather than
        ' return "".
        Return String.Join(" ", t.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(name))))
    End Function

    ''' <summary>
    ''' Opens its own connection straight on the file, apart from Form1's adapters. It is used to
    ''' damage or read the file outside the program. ExecuteScalar returns the first column of the
    ''' first row, or Nothing when there is no row.
    ''' </summary>
    Private Shared Function Exec(ByVal db As String, ByVal sql As String) As Object
        Using c As New SqlCeConnection("Data Source=" & db)
            c.Open()
            Using cmd As New SqlCeCommand() With {.Connection = c, .CommandText = sql}
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' OpenPlant's master rows are read into the program's globals. Each master query is written
    ''' and then read back, and a new master ID set on both tables survives a reconnect.
    ''' </summary>
    <Fact>
    Public Sub Master_ConnectDBReadsThePlant_AndTheMasterQueriesWrite()
        Dim name = OpenPlant()
        OnUi(Sub()
                 Assert.Equal("0000042", VarGlobal.MATRICOLA_MASTER)
                 Assert.Equal(Inst, Form1.DatabaseDataSet.TabInstallazione(0).IDInst)
                 Dim am = Form1.TabAnagraficaMasterTableAdapter
                 Assert.Equal(2, CInt(am.GetTipoMaster()))
                 am.UpdateChiamataAut(3, True, 1, "08:00", "24", "1")
                 Assert.Equal(CByte(3), am.GetChiamataAut_Prog())
                 am.UpdateChiamataAutLast("01/02/2024 10:00", "ALM 5")
                 Assert.Equal("01/02/2024 10:00", am.GetChiamataAut_LastCall())
                 Assert.Equal("ALM 5", am.GetChiamataAut_LastAlarm())
                 am.UpdatePassword("1234")
                 Assert.Equal("1234", am.GetPassword())
                 ' A new master address goes into each table that carries it (Form1.RunWorkerCompletedLanguage.vb).
                 Form1.TabInstallazioneTableAdapter.UpdateIDMaster("9999999")
                 ' Both tables are updated before the reconnect, because ConnectDB reloads each of
                 ' them and the asserts below check both.
                 am.UpdateIDMaster("9999999")
                 Assert.True(Functions.ConnectDB(name))
                 Assert.Equal("9999999", Form1.DatabaseDataSet.TabInstallazione(0).IDMaster)
                 Assert.Equal("9999999", Form1.DatabaseDataSet.TabAnagraficaMaster(0).IDMaster)
             End Sub)
    End Sub

    <Fact>
    Public Sub TabSlave_LevelAndTypeQueries_AndDeletes()
        OpenPlant()
        OnUi(Sub()
                 ' Rows go in the order 0-0, 2-0, 1-0, 1-2, 1-1, so the sorted results below prove
                 ' that FillOrd sorts rather than keeps insertion order.
                 Dim ta = Form1.TabSlaveTableAdapter, t = Form1.DatabaseDataSet.TabSlave
                 ta.Insert(Mst, 0, 0, 3, "", "", "", "")
                 ta.Insert(Mst, 2, 0, 1, "0000020", "", "", "")
                 ta.Insert(Mst, 1, 0, 3, "0000010", "", "", "")
                 ta.Insert(Mst, 1, 2, 4, "0000012", "", "", "")
                 ta.Insert(Mst, 1, 1, 3, "0000010", "", "", "")
                 ' After FillOrd the order is 0-0, 1-0, 1-1, 1-2, 2-0. That makes t(1) the 1-0
                 ' row, t(2) 1-1, t(3) 1-2 and t(4) 2-0, and the index asserts below depend on it.
                 ta.FillOrd(t)
                 Assert.Equal("0-0 1-0 1-1 1-2 2-0", Keys(t))
                 ' Only the rows whose second index is 0 are kept: 0-0, 1-0 and 2-0.
                 ta.FillOrdLiv1(t)
                 Assert.Equal("0-0 1-0 2-0", Keys(t))
                 ta.FillOrdLiv2(t, 1)
                 Assert.Equal("1-0 1-1 1-2", Keys(t))
                 Assert.Equal(4, CInt(ta.GetNumSlaveTot()))
                 Assert.Equal(1, CInt(ta.GetNumSlaveLiv1Tipo(1)))
                 ' Slave 1 has two second-level rows, 1-1 and 1-2. Of these, only 1-2 has type 4,
                 ' which is the count checked next.
                 Assert.Equal(2, CInt(ta.GetNumSlaveLiv2(1)))
                 Assert.Equal(1, CInt(ta.GetNumSlaveLiv2Tipo(1, 4)))
                 Assert.Equal(1, CInt(ta.GetNumSlaveTipoK()))
                 Assert.Equal(1, CInt(ta.GetIndMin("0000010")))
                 ' SlaveExist matches on all four values. Row 1-1 has type 3 and "0000010", so the
                 ' same call with type 4 finds nothing.
                 Assert.Equal(1, CInt(ta.SlaveExist(1, 1, 3, "0000010")))
                 Assert.Equal(0, CInt(ta.SlaveExist(1, 1, 4, "0000010")))
                 ta.UpdateTipo(0, 1, 2)
                 Assert.Equal(3, CInt(ta.GetNumSlaveTotRil()))
                 ' Each of these three updates targets a different row: UpdateData hits 2-0,
                 ' UpdateSMS hits 1-1 and UpdateMatricola hits 1-2. They show up as t(4), t(2) and
                 ' t(3) after the next FillOrd.
                 ta.UpdateData("Loc", "Inq", "S1", 2, 0)
                 ta.UpdateSMS("S2", 1, 1)
                 ta.UpdateMatricola("0000099", 1, 2)
                 ' The long Update form of FrmCaldaiaL1.InviaIndirizzamento.vb, then a grid edit written back with Update(table).
                 ta.Update(Mst, 1, 0, 5, "0000010", "Centrale", "", "", 1, 0, "0000010")
                 ta.FillOrd(t)
                 Assert.Equal({"Loc", "Inq", "S1"}, {t(4).Loc, t(4).Inq, t(4).SMS})
                 Assert.Equal({"S2", "0000099", "Centrale"}, {t(2).SMS, t(3).Matricola, t(1).Loc})
                 Assert.Equal(5S, t(1).Tipo)
                 t(1).Inq = "Rossi"
                 ' t holds rows loaded from the file, so Update(t) sends an UPDATE only for the
                 ' row edited through t(1).
                 ta.Update(t)
                 ' With first index 1 and rows sorted, t(0) is 1-0, the row just edited.
                 ta.FillOrdLiv2(t, 1)
                 Assert.Equal("Rossi", t(0).Inq)
                 ' The deletes of Functions.DeleteSlave.vb.
                 Functions.DeleteSlaveMod(1, 2)
                 ' t held only three rows after FillOrdLiv2. Finding five keys here, with no
                 ' FillOrd in between, means DeleteSlaveMod reloads Form1's TabSlave itself.
                 Assert.Equal("0-0 1-0 1-1 1-2 2-0", Keys(t))
                 Assert.Equal({"0", ""}, {CStr(t(4).Tipo), t(4).Loc})
                 Functions.DeleteSlaveDBOnly(0, "99", 1, 2)
                 Functions.DeleteSlave(3, "10", 1, 0)
                 ' No FillOrd runs before this check either, so the delete calls leave t reloaded
                 ' themselves.
                 Assert.Equal("0-0 2-0", Keys(t))
                 ' The row is found by its serial number alone. "0000020" is only on 2-0.
                 ta.DeleteMatr("0000020")
                 ta.FillOrd(t)
                 Assert.Equal("0-0", Keys(t))
                 Functions.DeleteAllSlave()
                 ta.FillOrd(t)
                 Assert.Equal(0, t.Count)
             End Sub)
    End Sub

    ''' <summary>
    ''' TabCaldaia and TabGestioneImpianto get new slave rows through InsertDB. Their level queries
    ''' and per-slave reads and writes are checked, and then DeleteSlave is shown to clear each
    ''' table by type and level.
    ''' </summary>
    <Fact>
    Public Sub CaldaiaAndGestioneImpianto_NewRows_SlaveQueries_AndDeleteSlave()
        OpenPlant()
        OnUi(Sub()
                 Dim tc = Form1.TabCaldaiaTableAdapter, c = Form1.DatabaseDataSet.TabCaldaia
                 Dim tg = Form1.TabGestioneImpiantoTableAdapter, g = Form1.DatabaseDataSet.TabGestioneImpianto
                 Dim tu = Form1.TabUsciteGestioneImpiantoTableAdapter, u = Form1.DatabaseDataSet.TabUsciteGestioneImpianto
                 ' The 1-2 slave goes into TabGestioneImpianto, so the caldaia queries below see
                 ' only 1-0, 1-1 and 2-0.
                 InsertDB.InsertDB_NewCaldaia(Mst, 2, 0, "0000020", "B")
                 InsertDB.InsertDB_NewCaldaia(Mst, 1, 1, "0000011", "A1")
                 InsertDB.InsertDB_NewCaldaia(Mst, 1, 0, "0000010", "A")
                 InsertDB.InsertDB_NewGestioneImpianto(Mst, 1, 2, "0000012", "G")
                 tc.FillOrd(c)
                 Assert.Equal("1-0 1-1 2-0", Keys(c))
                 tc.FillOrdLiv1(c)
                 Assert.Equal("1-0 2-0", Keys(c))
                 tc.FillOrdLiv2(c, 1)
                 Assert.Equal("1-0 1-1", Keys(c))
                 Assert.Equal(1, CInt(tc.GetNumL2()))
                 tc.UpdateContatore(77, 1, 0)
                 Assert.Equal(77, CInt(tc.GetContatoreConfig(1, 0)))
                 tc.SetGen("2.1", "Sala", 1, 1)
                 tc.UpdateMatricola("0000099", 2, 0)
                 tc.UpdateLocazione("Tetto", 2, 0)
                 ' GetDataSlave refills c with just the chosen slave's row, so c(0) is always that
                 ' slave.
                 tc.GetDataSlave(c, 1, 1)
                 Assert.Equal({"2.1", "Sala"}, {c(0).RevFW, c(0).Locazione})
                 tc.GetDataSlave(c, 2, 0)
                 Assert.Equal({"0000099", "Tetto"}, {c(0).Matricola, c(0).Locazione})
                 ' A form's edit written back with Update(row) (FrmCaldaiaL1.SendProgOrDataOra.vb).
                 c(0).Lingua = 2
                 ' Update(row) writes only this one row; the 2-0 row is read back afterwards to
                 ' confirm it.
                 tc.Update(c(0))
                 tc.GetDataSlave(c, 2, 0)
                 Assert.Equal(CByte(2), c(0).Lingua)
                 tg.FillOrdLiv2(g, 1)
                 Assert.Equal("1-2", Keys(g))
                 Assert.Equal({0, 1}, {CInt(tg.GetNumL1()), CInt(tg.GetNumL2())})
                 tg.SetGen("3.0", "Locale", 1, 2)
                 tg.GetDataSlave(g, 1, 2)
                 Assert.Equal({"3.0", "Locale"}, {g(0).RevFW, g(0).Locazione})
                 tu.Fill(u, 1, 2)
                 ' Nothing else in this test writes TabUsciteGestioneImpianto, so the seven output
                 ' rows of slave 1-2 come from InsertDB_NewGestioneImpianto.
                 Assert.Equal(7, u.Count)
                 tu.GetDataOut(u, 1, 2, "4_20mA")
                 Assert.Equal("4_20mA", Col(u, "Out"))
                 ' The deletes of Functions.DeleteSlave.vb, per type and level.
                 Functions.DeleteSlave(4, "12", 1, 2)
                 ' g and u are Form1's tables and are not refilled here. Both being empty means
                 ' DeleteSlave removed slave 1-2 from the file and reloaded them.
                 Assert.Equal({0, 0}, {g.Count, u.Count})
                 Functions.DeleteSlave(3, "11", 1, 1)
                 Assert.Equal("1-0 2-0", Keys(c))
                 ' A new 1-3 row is added so that deleting the level-1 slave 1-0 can be seen to
                 ' take its second-level rows and outputs with it.
                 InsertDB.InsertDB_NewGestioneImpianto(Mst, 1, 3, "0000013", "G")
                 Functions.DeleteSlave(3, "10", 1, 0)
                 Assert.Equal("2-0", Keys(c))
                 tu.FillOrd(u)
                 Assert.Equal({0, 0}, {g.Count, u.Count})
                 Functions.DeleteAllSlave()
                 tc.FillOrd(c)
                 Assert.Equal(0, c.Count)
             End Sub)
    End Sub

    ''' <summary>
    ''' Four state rows are written to each state table. FillOrdP and GetDataSlave select them by
    ''' slave and date, and the delete queries return the number of rows removed.
    ''' </summary>
    <Fact>
    Public Sub StatoTables_FillOrdPByDate_GetDataSlave_AndLevelDeletes()
        OpenPlant()
        OnUi(Sub()
                 Dim d = #3/1/2024 10:00:00 AM#
                 Dim ts = Form1.TabStatoCaldaiaTableAdapter, s As New DatabaseDataSet.TabStatoCaldaiaDataTable
                 Dim tg = Form1.TabStatoGestioneImpiantoTableAdapter, g As New DatabaseDataSet.TabStatoGestioneImpiantoDataTable
                 For Each t As DataTable In {s, g}
                     ' Slave 1-0 gets two rows, two hours apart, and the newer one goes in first.
                     NewRow(t, "IndSlave1", 1S, "IndSlave2", 0S, "DataOra", d.AddHours(2), "TipoFunzionamento", 2)
                     NewRow(t, "IndSlave1", 1S, "IndSlave2", 0S, "DataOra", d, "TipoFunzionamento", 1)
                     NewRow(t, "IndSlave1", 1S, "IndSlave2", 1S, "DataOra", d, "TipoFunzionamento", 3)
                     NewRow(t, "IndSlave1", 2S, "IndSlave2", 0S, "DataOra", d, "TipoFunzionamento", 4)
                 Next
                 ts.Update(s)
                 tg.Update(g)
                 ts.FillOrdP(s, 1, 0)
                 tg.FillOrdP(g, 1, 0)
                 For Each t As DataTable In {s, g}
                     ' Both sides turn the dates into text the same way, so this assert holds
                     ' whatever the culture. It expects only the two 1-0 rows, oldest first.
                     Assert.Equal(d & " " & d.AddHours(2), Col(t, "DataOra"))
                 Next
                 ' A state edited and written back, then read by its date (FrmCaldaiaL1.ConfigurazioneAllarmi.vb, FrmCaldaiaL1.EsportaExcel.vb).
                 s(1).Stato = 9
                 ts.Update(s)
                 ts.GetDataSlave(s, 1, 0, d.AddHours(2))
                 Assert.Equal("9", Col(s, "Stato"))
                 tg.GetDataSlave(g, 1, 0, d.AddHours(2))
                 Assert.Equal("2", Col(g, "TipoFunzionamento"))
                 ' The array is built left to right. The first DeleteLiv2(1, 1) removes 1-1 and
                 ' returns 1, the repeat finds nothing and returns 0, and DeleteLiv1(1) removes
                 ' the two 1-0 rows and returns 2.
                 Assert.Equal({1, 0, 2}, {ts.DeleteLiv2(1, 1), ts.DeleteLiv2(1, 1), ts.DeleteLiv1(1)})
                 Assert.Equal({1, 2}, {tg.DeleteInd(1, 1), tg.DeleteLiv(1)})
                 ts.FillOrd(s)
                 tg.FillOrd(g)
                 Assert.Equal("2-0", Keys(s))
                 Assert.Equal("2-0", Keys(g))
                 ' The generated Delete through a removed row.
                 s(0).Delete()
                 ts.Update(s)
                 ts.FillOrd(s)
                 Assert.Equal(0, s.Count)
                 tg.DeleteAll()
                 tg.FillOrd(g)
                 Assert.Equal(0, g.Count)
             End Sub)
    End Sub

    ''' <summary>
    ''' Two Modbus slaves, at addresses 3 and 4, each get 270 map rows. The block queries page
    ''' through them, an edited value is written back, and the deletes remove one slave and then
    ''' all.
    ''' </summary>
    <Fact>
    Public Sub Modbus_NewSlaveRows_BlockQueries_AndDeletes()
        OpenPlant()
        OnUi(Sub()
                 Dim tm = Form1.TabModbusTableAdapter, m = Form1.DatabaseDataSet.TabModbus
                 InsertDB.InsertDB_NewSlaveModbus(3, "123", 6)
                 InsertDB.InsertDB_NewSlaveModbus(4, "124", 7)
                 ' A scan mask with the boiler bit (0x08) refills the Modbus rows (0x40, 0x80) too.
                 Functions.UpdateGlobalDataset(&HC8)
                 Assert.Equal(540, m.Count)
                 tm.FillOrd(m)
                 Assert.Equal(540, m.Count)
                 Assert.Equal({3, 1, 1}, {CInt(m(0).IndSlave), m(0).Blocco, m(0).Parametro})
                 ' Block 11 of slave 3 has parameters 1 to 50, and FillOrdBloccoRid on the same
                 ' block returns only the first ten.
                 tm.FillOrdBlocco(m, 3, 11)
                 Assert.Equal(String.Join(" ", Enumerable.Range(1, 50)), Col(m, "Parametro"))
                 tm.FillOrdBloccoRid(m, 3, 11)
                 Assert.Equal("1 2 3 4 5 6 7 8 9 10", Col(m, "Parametro"))
                 ' The offline twin's filter (FrmModbus.ButtonNavDGV1.vb) as a query, REAL column included.
                 tm.FillOrdBloccoPar(m, 3, 2, 0, 0.1F, 1)
                 Assert.Equal(String.Join(" ", Enumerable.Repeat(7, 20)), Col(m, "Blocco"))
                 tm.FillOrdBlocco(m, 3, 1)
                 ' After FillOrdBlocco(m, 3, 1), m(0) is parameter 1 of block 1 of slave 3.
                 m(0).Valore = "21.5"
                 tm.Update(m)
                 tm.FillOrdBlocco(m, 3, 1)
                 Assert.Equal("21.5", m(0).Valore)
                 ' Removes slave 3's rows only, leaving slave 4's 270.
                 Functions.DeleteSlaveDBOnly(6, "123", 3)
                 tm.FillOrd(m)
                 Assert.Equal(270, m.Count)
                 Dim tms = Form1.TabModbusSlaveTableAdapter, ms = Form1.DatabaseDataSet.TabModbusSlave
                 tms.Insert(Mst, 0, 2, 1, 0, 1, 2)
                 tms.Insert(Mst, 1, 1, 1, 0, 1, 3)
                 tms.Insert(Mst, 0, 1, 1, 0, 1, 1)
                 ' Key 0 selects two of the three inserted rows, and they come back in ascending
                 ' IndModbus order.
                 tms.FillOrdKey(ms, 0)
                 Assert.Equal("1 2", Col(ms, "IndModbus"))
                 tms.DeleteAll()
                 tms.FillOrd(ms)
                 Assert.Equal(0, ms.Count)
                 Functions.DeleteAllSlave()
                 tm.FillOrd(m)
                 Assert.Equal(0, m.Count)
             End Sub)
    End Sub

    ''' <summary>
    ''' Consumption rows for two month ends are queried by date and by slave and updated per column.
    ''' The master totals, call log and alarm log are each shown to come back oldest first.
    ''' </summary>
    <Fact>
    Public Sub Consumi_DateQueries_AndTheCallAndAlarmLogs()
        OpenPlant()
        OnUi(Sub()
                 ' Two month ends; d2 is 29 February, which exists in 2024.
                 Dim d1 = #1/31/2024 11:59:00 PM#, d2 = #2/29/2024 11:59:00 PM#
                 Dim tcs = Form1.TabConsumiSlaveTableAdapter, cs As New DatabaseDataSet.TabConsumiSlaveDataTable
                 NewRow(cs, "DataOra", d1, "IndSlave", 2S, "Flags", 0)
                 NewRow(cs, "DataOra", d1, "IndSlave", 1S, "Flags", 1)
                 NewRow(cs, "DataOra", d2, "IndSlave", 2S, "Flags", 1)
                 NewRow(cs, "DataOra", d2, "IndSlave", 1S, "Flags", 1)
                 tcs.Update(cs)
                 tcs.FillOrdDate(cs, d1)
                 Assert.Equal("1 2", Col(cs, "IndSlave"))
                 tcs.FillSlaveOrdDate(cs, 1)
                 Assert.Equal(d1 & " " & d2, Col(cs, "DataOra"))
                 tcs.GetStoricoData(cs, d1)
                 Assert.Equal(3, cs.Count)
                 ' At d1 there are two rows, and slave 2's row there has Flags 0. That is the
                 ' value GetFlags(d1, 2) must return.
                 Assert.Equal({2, 1, 0}, {CInt(tcs.GetNumConsData(d1)), CInt(tcs.GetNumConsStoricoData(d1)), CInt(tcs.GetFlags(d1, 2))})
                 tcs.UpdateAcquaCalda(123, d2, 1)
                 tcs.UpdateAcquaFredda(45, d2, 1)
                 tcs.UpdateAcqua3(6, d2, 1)
                 tcs.GetRowsData(cs, d2)
                 Assert.Equal(2, cs.Count)
                 tcs.FillOrdDate(cs, d2)
                 ' FillOrdDate sorts by slave, so each column reads slave 1 then slave 2. Only
                 ' slave 1 at d2 was updated; slave 2 keeps its default 0.
                 Assert.Equal({"123 0", "45 0", "6 0"}, {Col(cs, "ConsumoAcquaCalda"), Col(cs, "ConsumoAcquaFredda"), Col(cs, "ConsumoAcqua3")})
                 ' DeleteDate returns the number of rows removed, here the two at d1, which leaves
                 ' the two at d2.
                 Assert.Equal(2, tcs.DeleteDate(d1))
                 tcs.FillOrd(cs)
                 Assert.Equal(2, cs.Count)
                 Dim tcm = Form1.TabConsumiMasterTableAdapter, cm = Form1.DatabaseDataSet.TabConsumiMaster
                 ' d2 goes in before d1, so FillOrd has to reorder them.
                 NewRow(cm, "DataOra", d2, "In1", 5L)
                 NewRow(cm, "DataOra", d1, "In1", 4L)
                 tcm.Update(cm)
                 tcm.FillOrd(cm)
                 Assert.Equal(d1 & " " & d2, Col(cm, "DataOra"))
                 tcm.GetRow(cm, d2)
                 Assert.Equal("5", Col(cm, "In1"))
                 tcm.Delete(d2)
                 tcm.FillOrd(cm)
                 Assert.Equal(CStr(d1), Col(cm, "DataOra"))
                 Form1.TabChiamateTableAdapter.Insert(Mst, d2, 1, "00:01", 0, "", "")
                 Form1.TabChiamateTableAdapter.Insert(Mst, d1, 1, "00:02", 0, "", "")
                 Form1.TabChiamateTableAdapter.FillOrd(Form1.DatabaseDataSet.TabChiamate)
                 Assert.Equal(d1 & " " & d2, Col(Form1.DatabaseDataSet.TabChiamate, "DataOra"))
                 ' The newest alarm is the last row (FrmBririzo.LeggiAlmViewCons.vb).
                 Form1.TabAllarmiTableAdapter.Insert(Mst, 1, 0, d2, 3, 7)
                 Form1.TabAllarmiTableAdapter.Insert(Mst, 1, 0, d1, 3, 8)
                 Form1.TabAllarmiTableAdapter.FillOrd(Form1.DatabaseDataSet.TabAllarmi)
                 Assert.Equal("8 7", Col(Form1.DatabaseDataSet.TabAllarmi, "Allarmi"))
             End Sub)
    End Sub

    ''' <summary>
    ''' A steam plant (master type 8). Its slave, plant-management, snapshot and degasser tables are
    ''' each written, read per slave and deleted.
    ''' </summary>
    <Fact>
    Public Sub Vapore_Foto_Degasatore_SlaveQueries()
        OpenPlant(8)
        OnUi(Sub()
                 Dim tv = Form1.TabVaporeTableAdapter, v = Form1.DatabaseDataSet.TabVapore
                 InsertDB.InsertDB_NewVapore(Mst, 0, 0, "", "")
                 InsertDB.InsertDB_NewVapore(Mst, 0, 1, "0000031", "C1")
                 tv.UpdateContatore(5, 0, 1)
                 tv.UpdateMatricola("0000039", 0, 1)
                 tv.GetDataSlave(v, 0, 1)
                 Assert.Equal({"0000039", "5"}, {v(0).Matricola, CStr(v(0).ContatoreConfig)})
                 v(0).P60 = "1;2;3"
                 tv.Update(v(0))
                 ' Slave 0-0 is deleted after 0-1's P60 edit, so FillOrd leaves just 0-1, and the
                 ' assert proves the row edit was saved.
                 tv.Delete(0, 0)
                 tv.FillOrd(v)
                 Assert.Equal("1;2;3", Col(v, "P60"))
                 Dim tvg = Form1.TabVaporeGestioneImpiantoTableAdapter, vg = Form1.DatabaseDataSet.TabVaporeGestioneImpianto
                 InsertDB.InsertDB_NewVaporeGestioneImpianto(Mst, 0, 2, "0000032", "G2")
                 tvg.GetDataSlave(vg, 0, 2)
                 Assert.Equal("G2", Col(vg, "Locazione"))
                 tvg.Delete(0, 2)
                 tvg.FillOrd(vg)
                 Assert.Equal(0, vg.Count)
                 ' Snapshots as FrmVaporeL1.FotoCellClick.vb stores and finds them.
                 Dim d = #5/1/2024 8:00:00 AM#
                 ' The later snapshot is inserted first, so FillOrd has to sort them.
                 For Each t In {d.AddMinutes(5), d}
                     Dim args As New List(Of Object) From {Mst, 0S, 1S, t, "0000031", 1L, 2L}
                     ' The 60 P columns get "minute;index". For the 8:05 snapshot, P60 becomes
                     ' "5;60", which is what GetFoto must return.
                     args.AddRange(Enumerable.Range(1, 60).Select(Function(i) CObj(t.Minute & ";" & i)))
                     ' Insert takes 67 arguments here, so it is called late-bound with the built
                     ' list instead of spelled out.
                     CallByName(Form1.TabVaporeFotoTableAdapter, "Insert", CallType.Method, args.ToArray())
                 Next
                 Dim f As New DatabaseDataSet.TabVaporeFotoDataTable
                 Form1.TabVaporeFotoTableAdapter.FillOrd(f, 0, 1)
                 Assert.Equal(d & " " & d.AddMinutes(5), Col(f, "DataOra"))
                 Form1.TabVaporeFotoTableAdapter.GetFoto(f, 0, 1, d.AddMinutes(5))
                 Assert.Equal("5;60", Col(f, "P60"))
                 Dim td = Form1.TabDegasatoreTableAdapter, dg As New DatabaseDataSet.TabDegasatoreDataTable
                 ' IndSlave1 stays at NewRow's default 0, so the row is slave 0-3.
                 NewRow(dg, "IDMaster", Mst, "IndSlave2", 3S, "P30", "9;9")
                 td.Update(dg)
                 td.GetDataSlave(dg, 0, 3)
                 Assert.Equal("9;9", Col(dg, "P30"))
                 dg(0).P01 = "4"
                 ' dg now holds the row read from the file, so this Update sends an UPDATE for P01
                 ' and keeps P30.
                 td.Update(dg)
                 td.FillOrd(Form1.DatabaseDataSet.TabDegasatore)
                 Assert.Equal({"4", "9;9"}, {Form1.DatabaseDataSet.TabDegasatore(0).P01, Form1.DatabaseDataSet.TabDegasatore(0).P30})
             End Sub)
    End Sub

    ''' <summary>
    ''' Bririzo master row is inserted and looked up by master ID. The slave rows are inserted out
    ''' of order, grouped by shared serial, and deleted singly or by serial.
    ''' </summary>
    <Fact>
    Public Sub Bririzo_MasterAndSlaveQueries()
        OpenPlant(1)
        OnUi(Sub()
                 Dim tmb = Form1.TabMasterBririzoTableAdapter
                 tmb.Insert(Mst, 0, 0, 8, 0, "21/06", "21/09", "21/12", "21/03", 0, 0, 0, 0, "", "", "", "", 0, 0, 0, 0, 3, 32, 0)
                 tmb.Fill(Form1.DatabaseDataSet.TabMasterBririzo)
                 Assert.Equal("21/06", Form1.DatabaseDataSet.TabMasterBririzo(0).DataInizioEstate)
                 Assert.Equal(0, CInt(tmb.GetContatoreConfig(Mst)))
                 tmb.UpdateIDMaster("9999999")
                 ' The lookup still uses the old ID, so after the ID change it finds no row and
                 ' returns Nothing.
                 Assert.Null(tmb.GetContatoreConfig(Mst))
                 Dim tsb = Form1.TabSlaveBririzoTableAdapter, sb = Form1.DatabaseDataSet.TabSlaveBririzo
                 InsertDB.InsertDB_NewSlaveBririzo(2, "0000102", 2, "", 0, "B", "")
                 InsertDB.InsertDB_NewSlaveBririzo(1, "0000101", 1, "", 0, "A", "Rossi")
                 ' Slaves 3 and 4 share serial "0000200". FillAcc(sb, 3, "0000200") then returns
                 ' the other one, 4.
                 InsertDB.InsertDB_NewSlaveBririzo(4, "0000200", 5, "", 0, "", "")
                 InsertDB.InsertDB_NewSlaveBririzo(3, "0000200", 5, "", 0, "", "")
                 tsb.FillOrdLiv1(sb)
                 Assert.Equal("1 2 3 4", Col(sb, "IndSlave1"))
                 Assert.Equal(Mst, sb(0).IDMaster)
                 tsb.FillTipoK(sb, 2)
                 Assert.Equal("Rossi", Col(sb, "Inquilino"))
                 tsb.FillAcc(sb, 3, "0000200")
                 Assert.Equal("4", Col(sb, "IndSlave1"))
                 Assert.Equal({2, 1}, {CInt(tsb.GetNumContAcc("0000200")), CInt(tsb.CountIdxCont("0000200", 4))})
                 tsb.UpdateNumSerieContatore(99, 1)
                 Assert.Equal(99L, tsb.GetNumSerieCont(1))
                 Functions.DeleteSlave(1, "101", 1)
                 ' AllMatrEqual removes every slave with serial "200", so with slave 1 gone only
                 ' slave 2 is left.
                 Functions.DeleteSlaveDBOnly(5, "200", AllMatrEqual:=True)
                 tsb.FillOrdLiv1(sb)
                 Assert.Equal("2", Col(sb, "IndSlave1"))
             End Sub)
    End Sub

    ''' <summary>
    ''' ConnectDB must open a file with an older layout (a dropped column) and keep its data. It
    ''' must also return False for a damaged file, a file that is not a database, or a missing file.
    ''' </summary>
    <Fact>
    Public Sub ConnectDB_ConvertsAnOldLayout_AndFailsOnOtherReadErrors_OrAMissingFile()
        Dim name = OpenPlant()
        ' s is declared outside the lambdas so the second UI block can refill the same table.
        Dim d = #3/1/2024 10:00:00 AM#, s As New DatabaseDataSet.TabStatoCaldaiaDataTable
        OnUi(Sub()
                 InsertDB.InsertDB_NewCaldaia(Mst, 1, 0, "0000010", "Centrale")
                 InsertDB.InsertDB_NewSlaveModbus(3, "123", 6)
                 NewRow(s, "IndSlave1", 1S, "IndSlave2", 0S, "DataOra", d, "Stato", 9)
                 Form1.TabStatoCaldaiaTableAdapter.Update(s)
             End Sub)
        Dim db = Path.Combine(VarGlobal.DirDB, name)
        ' Dropping a column gives the file an older layout; the next ConnectDB has to accept it.
        Exec(db, "ALTER TABLE TabAnagraficaMaster DROP COLUMN LAN_AbilWiFi2")
        OnUi(Sub()
                 Assert.True(Functions.ConnectDB(name))
                 Assert.Equal("0000042", VarGlobal.MATRICOLA_MASTER)
                 ' The column ConnectDB brings back reads as False, while the rows written before
                 ' the drop are still there.
                 Assert.False(Form1.DatabaseDataSet.TabAnagraficaMaster(0).LAN_AbilWiFi2)
                 Assert.Equal("Centrale", Form1.DatabaseDataSet.TabCaldaia(0).Locazione)
                 Form1.TabStatoCaldaiaTableAdapter.GetDataSlave(s, 1, 0, d)
                 Assert.Equal("9", Col(s, "Stato"))
                 Form1.TabModbusTableAdapter.FillOrdBloccoPar(Form1.DatabaseDataSet.TabModbus, 3, 1, 0, 0.01F, 2)
                 Assert.Equal(20, Form1.DatabaseDataSet.TabModbus.Count)
             End Sub)
        ' The conversion must leave nothing behind in the temp folder.
        Assert.Empty(Directory.GetFiles(VarGlobal.DirTemp))
        Exec(db, "DROP TABLE TabCaldaia")
        File.WriteAllText(Path.Combine(VarGlobal.DirDB, "x.sdf"), "not a database")
        OnUi(Sub()
                 Assert.False(Functions.ConnectDB(name))
                 Assert.False(Functions.ConnectDB("x.sdf"))
                 Assert.False(Functions.ConnectDB("missing.sdf"))
             End Sub)
        Assert.True(File.Exists(db))
        ' Connecting to a missing name must not create the file.
        Assert.False(File.Exists(Path.Combine(VarGlobal.DirDB, "missing.sdf")))
        ' An old layout that can't be moved aside (no temp folder) is left in place with its data.
        Exec(db, "ALTER TABLE TabAnagraficaMaster DROP COLUMN LAN_AbilWiFi2")
        Directory.Delete(VarGlobal.DirTemp, True)
        Try
            OnUi(Sub() Assert.False(Functions.ConnectDB(name)))
        Finally
            ' The temp folder is restored even if the assert fails, so the tests that follow still
            ' have it.
            Directory.CreateDirectory(VarGlobal.DirTemp)
        End Try
        ' The failed conversion has to leave the original rows readable in place.
        Assert.Equal("0000042", Exec(db, "SELECT Matricola FROM TabAnagraficaMaster"))
    End Sub

    ''' <summary>Form1.SetFilterBackgroundWorker.vb's per-file reader, as LoadInst's workers run it.</summary>
    Private Shared Function LoadFile(ByVal db As String) As Object
        ' Runs on the UI thread with a null sender, and a DoWorkEventArgs whose Argument is an
        ' unopened connection to the file. The handler is private, so it is found by reflection.
        ' Its Result is either an Object() of the plant's fields or a message string.
        Return OnUi(Function()
                        Dim e As New ComponentModel.DoWorkEventArgs(New SqlCeConnection("Data Source=" & db))
                        GetType(lorvaDex.Form1).GetMethod("BackgroundWorker_DoWork", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Form1, {Nothing, e})
                        Return e.Result
                    End Function)
    End Function

    ''' <summary>
    ''' The per-file loader raises the stored schema version from 52 to 53 and returns the plant's
    ''' fields, unless the master is of type 8. A missing file yields a message naming it.
    ''' </summary>
    <Fact>
    Public Sub Loader_WritesTheSchemaVersion_AndReportsAMissingFile()
        Dim db = Path.Combine(VarGlobal.DirDB, OpenPlant())
        ' A Bririzo slave makes the loader read its slave tables too.
        OnUi(Sub()
                 Form1.TabSlaveTableAdapter.Insert(Mst, 1, 0, 1, "0000101", "", "", "")
                 InsertDB.InsertDB_NewSlaveBririzo(1, "0000101", 1, "", 0, "", "")
             End Sub)
        ' The version is lowered before loading, so the raise to 53 below is the loader's doing.
        Exec(db, "UPDATE TabDB SET Versione = 52")
        Dim r = LoadFile(db)
        Assert.IsType(Of Object())(r)
        ' r(0) and r(1) are the installation and master IDs. r(6) is "1", and r(17) is False when
        ' the version was raised.
        Assert.Equal({Inst, Mst, "1"}, {r(0), r(1), CStr(r(6))})
        Assert.False(r(17))
        Assert.Equal(53, CInt(Exec(db, "SELECT * FROM TabDB")))
        ' Masters 8 and 11 keep the old version and report it.
        Exec(db, "UPDATE TabDB SET Versione = 52; UPDATE TabAnagraficaMaster SET TipoMaster = 8")
        Assert.True(LoadFile(db)(17))
        Assert.Equal(52, CInt(Exec(db, "SELECT * FROM TabDB")))
        Dim gone = Path.Combine(VarGlobal.DirDB, "gone.sdf")
        Dim msg = LoadFile(gone)
        ' The message is the program's text 256 followed by the bare file name, and no file is
        ' created.
        Assert.Equal(SetMenu.QWE(256) & "gone.sdf", msg)
        Assert.False(IO.File.Exists(gone))
    End Sub

    ''' <summary>
    ''' An index page is damaged directly on disk. FixDB must repair and compact the file, and a
    ''' second FixDB call with the full path must leave it connectable with the slave rows intact.
    ''' </summary>
    <Fact>
    Public Sub FixDB_RepairsADamagedIndex_CompactsAndLeavesAWorkingFile()
        Dim name = OpenPlant()
        Dim db = Path.Combine(VarGlobal.DirDB, name)
        OnUi(Sub()
                 Form1.TabSlaveTableAdapter.Insert(Mst, 2, 0, 3, "0000020", "", "", "")
                 Form1.TabSlaveTableAdapter.Insert(Mst, 1, 0, 3, "0000010", "", "", "")
                 InsertDB.InsertDB_NewSlaveModbus(1, "1", 6)
                 ' The Modbus rows are inserted and then deleted to leave free space, which is why
                 ' the file must shrink after FixDB.
                 Form1.TabModbusTableAdapter.DeleteAll()
                 ' Disconnecting before the raw write leaves the file unheld by the program while
                 ' it is damaged.
                 Functions.DisConnectDB()
             End Sub)
        ' The tail of the TabSlave key index page (where its entries lie) is wiped: Verify fails.
        Dim pageEnd = CInt(Exec(db, "PRAGMA page_size")) * CInt(Exec(db, "SELECT rootpage FROM sqlite_master WHERE name = 'sqlite_autoindex_TabSlave_1'"))
        Using f = File.OpenWrite(db)
            f.Seek(pageEnd - 20, SeekOrigin.Begin)
            ' New Byte(19) is a 20-byte array of zeros. OpenWrite does not truncate, so only those
            ' bytes change.
            f.Write(New Byte(19) {}, 0, 20)
        End Using
        Assert.NotEqual("ok", Exec(db, "PRAGMA integrity_check"))
        Dim size = New FileInfo(db).Length
        OnUi(Sub() Functions.FixDB(name))
        Assert.Equal("ok", Exec(db, "PRAGMA integrity_check"))
        Assert.True(New FileInfo(db).Length < size)
        OnUi(Sub()
                 Functions.FixDB(db, True)
                 Assert.True(Functions.ConnectDB(name))
                 Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)
                 ' Both TabSlave rows written before the damage survive the repair, sorted.
                 Assert.Equal("1-0 2-0", Keys(Form1.DatabaseDataSet.TabSlave))
             End Sub)
    End Sub

End Class
