''' <summary>
''' The steam master window FrmVaporeL1 (and FrmVaporeL2, FrmVaporeFoto, its dialogs) as the program
''' opens it: Form1's plant list, the plant record FrmInstallazione, then the form's own controls.
''' </summary>
Public Class VaporeTests

    Private Const Inst As String = "1234567", Mst As String = "7654321", Matr As String = "0000042"
    Private Shared ReadOnly Board As String = "<board matricola=""0000042"" masterType=""8"" device=""8"" fw=""1.0.26"" idMaster=""7654321"" idInst=""1234567"">" &
        "<slave ind1=""0"" ind2=""1"" type=""8"" serial=""0000011"" fw=""1.0.26"" /><slave ind1=""0"" ind2=""2"" type=""9"" serial=""012"" />" &
        "<slave ind1=""0"" ind2=""3"" type=""6"" serial=""013"" /><slave ind1=""0"" ind2=""4"" type=""10"" serial=""0000014"" sms=""0"" fw=""1.2"" />" &
        "<image key=""69/0/0/2"" hex=""" & New String("0"c, 168 * 2) & """ /></board>"   ' the master's block 2 at its 168 bytes

    Public Sub New()
        TestEnv.InitFolders()
    End Sub

    ''' <summary>A steam plant file as FrmInstallazione leaves it once its master is a steam master.</summary>
    Private Shared Sub NewSteamPlant(Optional ByVal slaves As Boolean = False, Optional ByVal seed As Action = Nothing)
        Dim name = TestEnv.NewPlantFile(Inst, Mst)
        OnUi(Sub()
                 Assert.True(Functions.ConnectDB(name))
                 Frm.Form1.TabInstallazioneTableAdapter.Insert(Inst, Mst)
                 Dim am As New DatabaseDataSet.TabAnagraficaMasterDataTable
                 Dim r = am.NewRow()
                 For Each c As DataColumn In am.Columns
                     r(c) = If(c.DataType Is GetType(String), "", If(c.DataType Is GetType(Date), CObj(#1/1/2024#), 0))
                 Next
                 r("IDMaster") = Mst : r("TipoMaster") = 8 : r("Matricola") = Matr : r("Comunicazione") = "USB"
                 am.Rows.Add(r)
                 Frm.Form1.TabAnagraficaMasterTableAdapter.Update(am)
                 Frm.Form1.TabSlaveTableAdapter.Insert(Mst, 0, 0, 8, "", "", "", "")
                 InsertDB.InsertDB_NewVapore(Mst, 0, 0, "", "")
                 If slaves Then
                     ' As the master's address list reports them (B_Invia / B_Leggi).
                     Frm.Form1.TabSlaveTableAdapter.Insert(Mst, 0, 1, 8, "0000011", "", "", "")
                     InsertDB.InsertDB_NewVapore(Mst, 0, 1, "0000011", "")
                     Frm.Form1.TabSlaveTableAdapter.Insert(Mst, 0, 2, 9, "012", "", "", "")
                     Frm.Form1.TabSlaveTableAdapter.Insert(Mst, 0, 3, 6, "013", "", "", "")
                     Frm.Form1.TabInstallazioneTableAdapter.Fill(Frm.Form1.DatabaseDataSet.TabInstallazione)
                     InsertDB.InsertDB_NewSlaveModbus(3, "013", 6)
                     Frm.Form1.TabSlaveTableAdapter.Insert(Mst, 0, 4, 10, "0000014", "", "", "0")
                     InsertDB.InsertDB_NewVaporeGestioneImpianto(Mst, 0, 4, "0000014", "")
                 End If
                 If seed IsNot Nothing Then seed()
                 Functions.DisConnectDB()
             End Sub)
    End Sub

    ''' <summary>
    ''' Shows the program's main window on the test's DB folder. It starts once per run (closing it
    ''' ends the program); later tests point it at their folder through its "change DB folder" menu.
    ''' </summary>
    Private Shared Sub StartMain(ByVal rows As Integer)
        ShowMain()
        Assert.True(WaitFor(Function() Frm.Form1.DGV.RowCount = rows AndAlso Frm.Form1.DGV.Enabled))
    End Sub

    ''' <summary>
    ''' Starts the program's main window on the test folders, opens the plant from its list as a
    ''' double click does, then the steam master window as FrmInstallazione's master button does
    ''' once the master is read.
    ''' </summary>
    Private Shared Sub OpenSteamMaster(Optional ByVal slaves As Boolean = False, Optional ByVal board As String = Nothing, Optional ByVal seed As Action = Nothing)
        NewSteamPlant(slaves, seed)
        StartMain(1)
        OnUi(Sub() DoubleClickPlant(0))
        Assert.True(WaitFor(Function() FindForm("FrmInstallazione") IsNot Nothing))
        If board Is Nothing Then
            OnUi(Sub()
                     VarGlobal.MATRICOLA_MASTER = Matr
                     Frm.FrmVaporeL1.Show(Frm.FrmInstallazione)
                 End Sub)
        Else
            StartBoard(board)
            Run(Function() Frm.FrmInstallazione.ButtonMaster)
        End If
        Assert.True(WaitFor(Function() IsOpen("FrmVaporeL1") AndAlso Frm.FrmVaporeL1.Visible, 30))
    End Sub

    ''' <summary>Presses a button that talks to the board, answers its questions in turn and waits until it is over.</summary>
    Private Shared Sub Run(ByVal b As Func(Of Button), ParamArray answers As DialogResult())
        RunAction(Sub() b().PerformClick(), answers)
    End Sub

    ''' <summary>Runs a user action that talks to the board, answers its questions in turn and waits until it is over.</summary>
    Private Shared Sub RunAction(ByVal a As Action, ParamArray answers As DialogResult())
        Dim err As Exception = Nothing
        Dim done = PostUi(Sub()
                              Try
                                  a()
                              Catch ex As Exception
                                  err = ex
                              End Try
                          End Sub)
        For Each r In answers
            Assert.True(AnswerMessageBox(r, 30) IsNot Nothing OrElse err IsNot Nothing)
        Next
        If Not WaitFor(done, 60) Then Assert.Equal("", AnswerMessageBox(DialogResult.Cancel, 1))
        If err IsNot Nothing Then Throw New Exception(err.ToString)
    End Sub

    ''' <summary>A left click on a grid cell.</summary>
    Private Shared Sub ClickCell(ByVal g As DataGridView, ByVal col As String, ByVal row As Integer)
        Raise(g, "OnCellMouseUp", New DataGridViewCellMouseEventArgs(g.Columns(col).Index, row, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)))
    End Sub

    ''' <summary>Closes the steam window, then the plant record (which closes what is left but the main window).</summary>
    Private Shared Sub CloseAll()
        OnUi(Sub()
                 VarGlobal.NoClose = False
                 If IsOpen("FrmVaporeL1") Then Frm.FrmVaporeL1.Close()
                 If IsOpen("FrmInstallazione") Then Frm.FrmInstallazione.Close()
             End Sub)
    End Sub

    ''' <summary>The master's serial as its TabVapore row holds it.</summary>
    Private Shared Function StoredMatricola() As String
        Dim t As New DatabaseDataSet.TabVaporeDataTable
        Frm.Form1.TabVaporeTableAdapter.GetDataSlave(t, 0, 0)
        Return t(0).Matricola
    End Function

    ' Write the page's blocks before any read (INVIA: 69 first, then 70 with the block's parameters
    ' of other pages taken back from the unit by their DataID positions); read the unit (LEGGI:
    ' identity 10, firmware list 10/9, blocks 69) into the form and the database; write every block
    ' (INVIA TUTTO: 11, 70 per block, 64, 65) and read it back.
    <Fact>
    Public Sub Unit_WritePage_Read_WriteAll()
        OpenSteamMaster(board:=Board)
        Try
            Dim edit = Sub()
                           OnUi(Sub()
                                    Dim f = Frm.FrmVaporeL1
                                    f.ButtonM.PerformClick()
                                    f.Cfg.MatPar(2, 21).NUDT.Value = 12.5D     ' page Pressione
                                    f.Cfg.MatPar(2, 5).NUDT.Value = 7.2D       ' page Bruciatore
                                    f.Cfg.MatPar(15, 2).NUDT.Value = 255       ' block 15
                                    f.ButtonS.PerformClick()
                                End Sub)
                       End Sub
            Dim values = Function() OnUi(Function() String.Join(" ", {Frm.FrmVaporeL1.Cfg.MatPar(2, 21).Value, Frm.FrmVaporeL1.Cfg.MatPar(2, 5).Value, Frm.FrmVaporeL1.Cfg.MatPar(15, 2).Value}))
            OnUi(Sub()
                     Frm.FrmVaporeL1.TabControl1.SelectedTab = Frm.FrmVaporeL1.TP_Generatore
                     Frm.FrmVaporeL1.TabControl4.SelectedTab = Frm.FrmVaporeL1.TP_Gen_Pressione
                 End Sub)
            edit()
            Run(Function() Frm.FrmVaporeL1.ButtonIsel)
            Run(Function() Frm.FrmVaporeL1.ButtonL)
            Assert.Equal(CStr(12.5D) & " 0 0", values())
            OnUi(Sub()
                     Assert.Equal({Matr, "1.0.26"}, {Frm.FrmVaporeL1.L_MB.Text, Frm.FrmVaporeL1.L_FWB.Text})
                     Assert.Equal(Matr, StoredMatricola())
                 End Sub)
            edit()
            Run(Function() Frm.FrmVaporeL1.ButtonIall)
            Run(Function() Frm.FrmVaporeL1.ButtonL)
            Assert.Equal(CStr(12.5D) & " " & CStr(7.2D) & " 255", values())
            OnUi(Sub() Assert.Equal(CStr(7.2D), StoredBlock(2)(4)))
            ' Monitor: on a status page the read repeats (status blocks only) until unticked.
            OnUi(Sub()
                     Frm.FrmVaporeL1.TabControl1.SelectedTab = Frm.FrmVaporeL1.TP_StatoAllarmi
                     Frm.FrmVaporeL1.TabControl5.SelectedTab = Frm.FrmVaporeL1.TP_Stato_In
                     Frm.FrmVaporeL1.CheckBoxMonitor.Checked = True
                 End Sub)
            PostUi(Sub() Frm.FrmVaporeL1.ButtonL.PerformClick())
            Threading.Thread.Sleep(2000)
            Assert.False(OnUi(Function() Frm.FrmVaporeL1.ButtonL.Enabled))
            OnUi(Sub() Frm.FrmVaporeL1.CheckBoxMonitor.Checked = False)
            Assert.True(WaitFor(Function() Frm.FrmVaporeL1.ButtonL.Enabled))
        Finally
            CloseAll()
        End Try
    End Sub

    ''' <summary>Types an address and a serial in the add panel (Modbus kind: -1 none) and adds the slave.</summary>
    Private Shared Sub AddSlave(ByVal addr As Integer, ByVal serial As String, Optional ByVal modbus As Integer = -1)
        Dim f = Frm.FrmVaporeL1
        f.CB_MODBUS.Checked = modbus >= 0
        If modbus >= 0 Then f.DUD_MODBUS.SelectedIndex = modbus
        f.TB_M.Text = serial
        f.TB_I.Text = CStr(addr)
        f.B_Aggiungi.PerformClick()
    End Sub

    ' Address list: the slaves typed in (types unknown: 0, Modbus 90/60) are sent to the master
    ' (INVIA: cmd 8 per address, then 6 until the types come back), which stores the reported
    ' types and their unit rows; LEGGI (cmd 6) brings back a slave deleted from the database.
    <Fact>
    Public Sub AddressList_SendAndRead()
        OpenSteamMaster(board:=Board)
        Try
            OnUi(Sub()
                     Raise(Frm.FrmVaporeL1.Panel_PIU, "OnClick", EventArgs.Empty)
                     AddSlave(1, "11")
                     AddSlave(2, "12", 0)
                     AddSlave(3, "13", 1)
                     AddSlave(4, "14")
                 End Sub)
            Run(Function() Frm.FrmVaporeL1.B_Invia, DialogResult.Yes, DialogResult.OK)
            Dim types = Function() OnUi(Function() String.Join(" ", Frm.FrmVaporeL1.DatabaseDataSet.TabSlave.Select(Function(r) r.Tipo)))
            Assert.Equal("8 8 9 6 10", types())
            OnUi(Sub()
                     Dim t As New DatabaseDataSet.TabVaporeDataTable
                     Frm.Form1.TabVaporeTableAdapter.GetDataSlave(t, 0, 1)
                     Assert.Equal("0000011", t(0).Matricola)
                     Assert.Equal({3}, Frm.Form1.DatabaseDataSet.TabModbus.Select(Function(r) CInt(r.IndSlave)).Distinct.ToArray)
                     Dim g As New DatabaseDataSet.TabVaporeGestioneImpiantoDataTable
                     Frm.Form1.TabVaporeGestioneImpiantoTableAdapter.GetDataSlave(g, 0, 4)
                     Assert.Equal(1, g.Count)
                 End Sub)
            PostUi(Sub() ClickCell(Frm.FrmVaporeL1.DGV_Ind, "C_Delete", 4))
            Assert.NotNull(AnswerMessageBox(DialogResult.Yes))
            Assert.True(WaitFor(Function() types() = "8 8 9 6"), types())      ' the delete runs once the box is closed
            Run(Function() Frm.FrmVaporeL1.B_Leggi, DialogResult.Yes)
            Assert.Equal("8 8 9 6 10", types())
        Finally
            CloseAll()
        End Try
    End Sub

    ' LEGGI GENERALE polls every steam and plant-manager unit (cmd 37) into the grid; AGGIORNA
    ' DATABASE reads every unit into its own rows (steam 10/69/9, Modbus 66, plant manager through
    ' its hidden window) and puts the master's own configuration back on the form.
    <Fact>
    Public Sub SlaveList_StatusPoll_AndRefreshDB()
        OpenSteamMaster(True, Board)
        Try
            Run(Function() Frm.FrmVaporeL1.B_LeggiGenerale)
            OnUi(Sub()
                     Dim g = Frm.FrmVaporeL1.DGV_Ind
                     Assert.Equal({"MAN", "OFF", "1.0.26"}, {g("Stato", 1).Value, g("StatoBruciatore", 1).Value, g("FW", 1).Value})
                     Assert.Equal("1.2", g("FW", 4).Value)
                 End Sub)
            Run(Function() Frm.FrmVaporeL1.B_AggiornaDB, DialogResult.OK)
            OnUi(Sub()
                     Dim t As New DatabaseDataSet.TabVaporeDataTable
                     Frm.Form1.TabVaporeTableAdapter.GetDataSlave(t, 0, 1)
                     Assert.Equal("1.0.26", t(0).RevFW)
                     Assert.StartsWith("0;0;0", t(0).P02)
                     Dim gi As New DatabaseDataSet.TabVaporeGestioneImpiantoDataTable
                     Frm.Form1.TabVaporeGestioneImpiantoTableAdapter.GetDataSlave(gi, 0, 4)
                     Assert.Equal("1.2", gi(0).RevFW)
                     Assert.Equal(0, VarGlobal.IndV_L2)
                     Assert.Equal(Matr, Frm.FrmVaporeL1.L_MB.Text)
                 End Sub)
        Finally
            CloseAll()
        End Try
    End Sub

    ' Service commands (cmd 65 in block 100, Ctrl+Alt keys on the counters and alarm pages, each
    ' confirmed), LMV37 alarms refresh and the unit clock (65), and timed forcing of outputs (cmd
    ' 12: forced labels turn khaki until the time runs out or STOP).
    <Fact>
    Public Sub ServiceCommands_Lmv37_AndForcing()
        OpenSteamMaster(board:=Board)
        Try
            Dim key = Function(c As Func(Of Control), k As Keys) New Action(Sub() Raise(c(), "OnKeyDown", New KeyEventArgs(k Or Keys.Control Or Keys.Alt)))
            OnUi(Sub() Frm.FrmVaporeL1.TabControl1.SelectedTab = Frm.FrmVaporeL1.TP_DatiContatori)
            RunAction(key(Function() Frm.FrmVaporeL1.TabControl1, Keys.R), DialogResult.Yes, DialogResult.OK)
            RunAction(key(Function() Frm.FrmVaporeL1.TabControl1, Keys.E), DialogResult.Yes, DialogResult.OK)
            OnUi(Sub()
                     Frm.FrmVaporeL1.TabControl1.SelectedTab = Frm.FrmVaporeL1.TP_StatoAllarmi
                     Frm.FrmVaporeL1.TabControl5.SelectedTab = Frm.FrmVaporeL1.TP_Stato_Alm
                 End Sub)
            RunAction(key(Function() Frm.FrmVaporeL1.TabControl5, Keys.A), DialogResult.Yes, DialogResult.OK)
            RunAction(key(Function() Frm.FrmVaporeL1.TabControl5, Keys.R), DialogResult.Yes, DialogResult.OK)
            OnUi(Sub() Frm.FrmVaporeL1.TabControl5.SelectedTab = Frm.FrmVaporeL1.TP_Stato_Lmv37)
            Run(Function() Frm.FrmVaporeL1.ButtonAA)
            ' Unit clock from the PC's (65: records 01.02-01.08).
            OnUi(Sub() Frm.FrmVaporeL1.TabControl1.SelectedTab = Frm.FrmVaporeL1.TP_Configurazione)
            Run(Function() Frm.FrmVaporeL1.ButtonIdpct)
            Assert.Equal(CDec(Now.Year), OnUi(Function() Frm.FrmVaporeL1.Cfg.MatPar(1, 2).NUDT.Value))
            OnUi(Sub() Frm.FrmVaporeL1.TabControl1.SelectedTab = Frm.FrmVaporeL1.TP_StatoAllarmi)
            OnUi(Sub()
                     Dim f = Frm.FrmVaporeL1
                     f.TabControl5.SelectedTab = f.TP_Stato_Out
                     f.CheckBox51.Checked = True
                     f.DTPF.Value = f.DTPF.Value.Date.AddSeconds(2)
                 End Sub)
            Run(Function() Frm.FrmVaporeL1.BFstart)
            Assert.Equal(Drawing.Color.Khaki, OnUi(Function() Frm.FrmVaporeL1.LabelT248.BackColor))
            Assert.True(WaitFor(Function() Frm.FrmVaporeL1.LabelT248.BackColor = Drawing.Color.White, 10))
            Run(Function() Frm.FrmVaporeL1.BFstart)
            Run(Function() Frm.FrmVaporeL1.BFstop)
            Assert.Equal(Drawing.Color.White, OnUi(Function() Frm.FrmVaporeL1.LabelT248.BackColor))
        Finally
            CloseAll()
        End Try
    End Sub

    ''' <summary>The board with two snapshots of the master: the first with its own block 1 (location "AB" at 01.14, firmware 1.0.26 at 01.15-16) and block 2 (02.04 = 3.5).</summary>
    Private Shared ReadOnly SnapBoard As String = Board.Replace("</board>",
        "<snapshot ind1=""0"" ind2=""0"" date=""2024-05-03 10:00:00"" al=""1"" am=""0""><block n=""1"" hex=""" & New String("0"c, 72) & "4142" & New String("0"c, 26) & "101A"" />" &
        "<block n=""2"" hex=""000000002300"" /></snapshot><snapshot ind1=""0"" ind2=""0"" date=""2024-05-04 11:00:00"" al=""0"" am=""2"" /></board>")

    ' Alarm snapshots kept in the database: listed at load, VISUALIZZA opens the read-only viewer
    ' FrmVaporeFoto with the stored values (block 1 decoded: location, firmware), ELIMINA removes
    ' one; the board's list (cmd 74 sub 0) is read into the upper grid, a snapshot downloaded
    ' (74 sub 1) into the viewer and saved to the database.
    <Fact>
    Public Sub Snapshots_ListViewAndDelete()
        OpenSteamMaster(board:=SnapBoard, seed:=Sub()
                                                 Dim p1 = String.Join(";", Enumerable.Range(1, 26).Select(Function(i) If(i = 14, "4142", If(i = 15, "10", If(i = 16, "1A", "0")))))
                                                 For Each t In {#5/1/2024 8:00:00 AM#, #5/2/2024 9:30:00 AM#}
                                                     Dim args As New List(Of Object) From {Mst, 0S, 0S, t, Matr, 1L, 0L, p1, "0;0;0;" & CStr(t.Day + 0.5D)}
                                                     args.AddRange(Enumerable.Repeat(CObj(""), 58))
                                                     CallByName(Frm.Form1.TabVaporeFotoTableAdapter, "Insert", CallType.Method, args.ToArray())
                                                 Next
                                             End Sub)
        Try
            OnUi(Sub()
                     Dim f = Frm.FrmVaporeL1
                     f.TabControl1.SelectedTab = f.TP_StatoAllarmi
                     f.TabControl5.SelectedTab = f.TP_Stato_Foto
                 End Sub)
            Assert.True(WaitFor(Function() Frm.FrmVaporeL1.DGVFdb.RowCount = 2))
            OnUi(Sub()
                     Dim f = Frm.FrmVaporeL1
                     Raise(f.DGVFdb, "OnCellClick", New DataGridViewCellEventArgs(f.DGVFdb.Columns("Column_View").Index, 0))
                 End Sub)
            Assert.True(WaitFor(Function() IsOpen("FrmVaporeFoto") AndAlso Frm.FrmVaporeFoto.Opacity > 0))
            OnUi(Sub()
                     Dim v = Frm.FrmVaporeFoto
                     Assert.Equal({"AB", "1.0.26"}, {v.Cfg.Locazione, v.Cfg.RevFW})
                     Dim d = CDate(Frm.FrmVaporeL1.DGVFdb("Column_DataOra_db", 0).Value).Day
                     Assert.Equal(d + 0.5D, v.Cfg.MatPar(2, 4).NUDT.Value)
                     Assert.False(Frm.FrmVaporeL1.TabControl1.Enabled)
                     Frm.FrmVaporeL1.TabControl5.SelectedTab = Frm.FrmVaporeL1.TP_Stato_Alm
                     Assert.False(Frm.FrmVaporeL1.PanelButton.Visible)
                     v.Close()
                     Assert.True(Frm.FrmVaporeL1.TabControl1.Enabled)
                     Frm.FrmVaporeL1.TabControl5.SelectedTab = Frm.FrmVaporeL1.TP_Stato_Foto
                     Raise(Frm.FrmVaporeL1.DGVFdb, "OnCellClick", New DataGridViewCellEventArgs(Frm.FrmVaporeL1.DGVFdb.Columns("Column_Delete").Index, 0))
                     Dim t As New DatabaseDataSet.TabVaporeFotoDataTable
                     Frm.Form1.TabVaporeFotoTableAdapter.FillOrd(t, 0, 0)
                     Assert.Equal(1, t.Count)
                 End Sub)
            Run(Function() Frm.FrmVaporeL1.ButtonLIF)
            OnUi(Sub() Assert.Equal({"03/05/2024 10:00:00", "04/05/2024 11:00:00"}, Frm.FrmVaporeL1.DGVF.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Column_DataOra_board").Value)).ToArray))
            RunAction(Sub() Raise(Frm.FrmVaporeL1.DGVF, "OnCellClick", New DataGridViewCellEventArgs(Frm.FrmVaporeL1.DGVF.Columns("Column_Download").Index, 0)))
            Assert.True(WaitFor(Function() IsOpen("FrmVaporeFoto") AndAlso Frm.FrmVaporeFoto.Opacity > 0))
            OnUi(Sub()
                     Dim v = Frm.FrmVaporeFoto
                     Assert.Equal({"AB", "1.0.26"}, {v.Cfg.Locazione.TrimEnd(Chr(0)), v.Cfg.RevFW})
                     Assert.Equal(3.5D, v.Cfg.MatPar(2, 4).NUDT.Value)
                     v.Close()
                     Raise(Frm.FrmVaporeL1.DGVF, "OnCellClick", New DataGridViewCellEventArgs(Frm.FrmVaporeL1.DGVF.Columns("Column_Save").Index, 0))
                     Assert.Equal(2, Frm.FrmVaporeL1.DGVFdb.RowCount)
                 End Sub)
        Finally
            CloseAll()
        End Try
    End Sub

    ' Access level: at the level nothing raises (0) the parameters that the table keeps for OEM
    ' (access code 9) are locked and the others are not; the user label opens FrmPwdVap; no
    ' password the program can check is held for the steam levels, so whatever is typed the level
    ' stays as it was.
    <Fact>
    Public Sub AccessLevel_PasswordDialogGrantsNothing()
        OpenSteamMaster()
        Try
            Dim before = OnUi(Function() Frm.Form1.LivelloVapore)
            OnUi(Sub()
                     Dim f = Frm.FrmVaporeL1
                     Dim pars = f.Cfg.MatPar.Cast(Of FrmVaporeL1.TipoPar).Select(Function(p) p.NUDT).Where(Function(n) n IsNot Nothing).ToList
                     Dim oem = pars.Where(Function(n) DataIDTable(Array.IndexOf(DIDT_Idx, f.ToolTipPar.GetToolTip(n))).VisLivello = 9).ToList
                     Assert.Equal(0, CInt(before))
                     Assert.NotEmpty(oem)
                     Assert.True(pars.All(Function(n) n.Enabled <> oem.Contains(n)))
                 End Sub)
            PostUi(Sub() Raise(Frm.FrmVaporeL1.LabelUser, "OnClick", EventArgs.Empty))
            Assert.True(WaitFor(Function() IsOpen("FrmPwdVap") AndAlso Frm.FrmPwdVap.Visible))
            OnUi(Sub()
                     Frm.FrmPwdVap.TextBox1.Text = "1234"
                     Frm.FrmPwdVap.ButtonOK.PerformClick()
                 End Sub)
            Assert.True(WaitFor(Function() Not IsOpen("FrmPwdVap")))
            Assert.Equal(before, OnUi(Function() Frm.Form1.LivelloVapore))
        Finally
            CloseAll()
        End Try
    End Sub

    ' Closing: refused while a command runs; otherwise the slave window goes with the master window
    ' and the plant record's buttons come back. ESPORTA writes the address grid as CSV.
    <Fact>
    Public Sub Close_Rules_AndExport()
        OpenSteamMaster(True)
        Try
            Dim csv = Path.Combine(TestEnv.Root, "ind.csv")
            PostUi(Sub()
                       Frm.Form1.SaveFileDialog1.InitialDirectory = TestEnv.Root
                       Frm.FrmVaporeL1.B_Esporta.PerformClick()
                   End Sub)
            AnswerFileDialog(OnUi(Function() Frm.Form1.SaveFileDialog1), csv)
            Assert.True(WaitFor(Function() File.Exists(csv) AndAlso File.ReadAllLines(csv).Length >= 6))
            Assert.NotNull(AnswerMessageBox(DialogResult.OK))
            Assert.Contains("0000011", File.ReadAllLines(csv)(2))
            OnUi(Sub()
                     Assert.False(Frm.FrmInstallazione.PanelButtons.Enabled)
                     ClickCell(Frm.FrmVaporeL1.DGV_Ind, "IndSlave2", 1)
                     Dim closing As New FormClosingEventArgs(CloseReason.UserClosing, False)
                     VarGlobal.NoClose = True
                     Frm.FrmVaporeL1.FrmVaporeL1_FormClosing(Frm.FrmVaporeL1, closing)
                     Assert.True(closing.Cancel)
                     VarGlobal.NoClose = False
                     Frm.FrmVaporeL1.Close()
                 End Sub)
            Assert.True(WaitFor(Function() Not Application.OpenForms.OfType(Of FrmVaporeL1).Any))
            Assert.True(OnUi(Function() Frm.FrmInstallazione.PanelButtons.Enabled))
        Finally
            CloseAll()
        End Try
    End Sub

    ' A steam slave's window (FrmVaporeL2, the master's form at IndV_L2) reads its own unit.
    <Fact>
    Public Sub SteamSlave_ReadsItsUnit()
        OpenSteamMaster(True, Board)
        Try
            OnUi(Sub() ClickCell(Frm.FrmVaporeL1.DGV_Ind, "IndSlave2", 1))
            Assert.True(WaitFor(Function() Frm.FrmVaporeL2.Visible))
            OnUi(Sub() Assert.True(Frm.FrmVaporeL2.PanelButton.Visible))   ' the first page's buttons, with no tab click first
            Run(Function() Frm.FrmVaporeL2.ButtonL)
            OnUi(Sub()
                     Assert.Equal({"1", "0000011", "1.0.26"}, {Frm.FrmVaporeL2.L_IB2.Text, Frm.FrmVaporeL2.L_MB.Text, Frm.FrmVaporeL2.L_FWB.Text})
                     Dim t As New DatabaseDataSet.TabVaporeDataTable
                     Frm.Form1.TabVaporeTableAdapter.GetDataSlave(t, 0, 1)
                     Assert.Equal("1.0.26", t(0).RevFW)
                     Frm.FrmVaporeL2.Close()
                 End Sub)
        Finally
            CloseAll()
        End Try
    End Sub

    ''' <summary>Each parameter control of the form (by its "BB.PP" key) against its row of the loaded table.</summary>
    Private Shared Sub CheckTable(ByVal f As Form, ByVal keys As ToolTip)
        Dim walk As Action(Of Control) = Nothing
        walk = Sub(c As Control)
                   Dim k = keys.GetToolTip(c), i = Array.IndexOf(VarGlobal.DIDT_Idx, k)
                   If TypeOf c Is NumericUpDownT AndAlso k <> "" Then
                       Dim n = DirectCast(c, NumericUpDownT), r = VarGlobal.DataIDTable(i)
                       Assert.True({r.Dimensione, CDec(Val(r.Min)), CDec(Val(r.Max)), CDec(GetDecimalPlaces(r.Risoluzione))}.SequenceEqual({n.myDimValue, n.Minimum, n.Maximum, CDec(n.DecimalPlaces)}), k)
                   ElseIf TypeOf c Is LabelT AndAlso k <> "" Then
                       Assert.Equal(DirectCast(c, LabelT).myDimValue, VarGlobal.DataIDTable(i).Dimensione)
                   End If
                   For Each x As Control In c.Controls
                       walk(x)
                   Next
               End Sub
        walk(f)
    End Sub

    ' The shipped DataID table: a row for every parameter control of the steam and degasser forms,
    ' with the control's size and limits; positions run within a block in parameter order as the
    ' steam block frames lay them out (block 1 as read: the clock at 0-6, 01.11 after the 20-byte
    ' 01.09 and 6-byte 01.10; 02.29, the 84-byte timetable, after 02.28); an unknown board type
    ' has no rows.
    <Fact>
    Public Sub DataIDTable_MatchesTheForms()
        OnUi(Sub()
                 Assert.Equal(3, Load_DataID_Table("99"))
                 Assert.Equal(0, Load_DataID_Table("8"))
                 Dim v As New FrmVaporeL1
                 CheckTable(v, v.ToolTipPar)
                 v.Dispose()
                 Dim pos = Function(k As String) VarGlobal.DIDT_pos(Array.IndexOf(VarGlobal.DIDT_Idx, k))
                 Assert.Equal({0, 6, 7, 27, 33, 71, 44, 46, 130}, {"01.02", "01.08", "01.09", "01.10", "01.11", "01.34", "02.28", "02.29", "02.30"}.Select(pos).ToArray)
                 Assert.Equal(1, VarGlobal.DataIDTable(Array.IndexOf(VarGlobal.DIDT_Idx, "01.13")).Formato)
                 Assert.Equal(0, Load_DataID_Table("12"))
                 Dim d As New FrmDegasatori
                 CheckTable(d, d.ToolTipPar)
                 d.Dispose()
             End Sub)
    End Sub

    ' Firmware: the one found in the firmware folder at open waits for a ticked board; a steam
    ' firmware (.SREC named FW0766A…) is picked, the boards to update are ticked in the list of
    ' steam units (the master and its steam slave) and sent with the board mask (0x11); the send
    ' ends with the success message, the board takes the new version, and the window's tabs work
    ' again.
    <Fact>
    Public Sub Firmware_SentToTheTickedBoards()
        Dim found = Path.Combine(VarGlobal.DirApp, "Firmware", "FW0766AA_00B28.SREC")     ' the one the window finds at open
        Directory.CreateDirectory(Path.GetDirectoryName(found))
        File.WriteAllLines(found, {Rec(0, 0, "FW0766AA_00B28".Select(Function(c) CByte(AscW(c))))})
        OpenSteamMaster(True, Board)
        Try
            Dim d = Enumerable.Range(0, 16).Select(Function(x) CByte(x + 1)).ToArray
            Dim p = d.ToArray : p(3) = &H80
            Dim v = d.ToArray : v(6) = &H42 : v(7) = 0 : v(8) = 1
            Dim srec = Path.Combine(TestEnv.Root, "FW0766AB_31.SREC")
            File.WriteAllLines(srec, {Rec(0, 0, "FW0766AB".Select(Function(c) CByte(AscW(c)))), Rec(1, &H800, p), Rec(1, &H4000, v), Rec(2, &H10000, d), Rec(9, 0, {})})
            OnUi(Sub() Frm.FrmVaporeL1.TabControl1.SelectedTab = Frm.FrmVaporeL1.TP_Firmware)
            Assert.False(OnUi(Function() Frm.FrmVaporeL1.ButtonInviaFW.Enabled))     ' no board ticked yet
            PostUi(Sub() Frm.FrmVaporeL1.ButtonSelectFW.PerformClick())
            AnswerFileDialog(OnUi(Function() Frm.FrmVaporeL1.OpenFileDialog1), srec)
            Assert.True(WaitFor(Function() Frm.FrmVaporeL1.LabelMHX.AccessibleDescription = srec))
            OnUi(Sub()
                     Dim f = Frm.FrmVaporeL1
                     Assert.True(f.ListView1.Visible)
                     Assert.Equal({"0", "1"}, f.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray)
                     f.ButtonSelectFWC.PerformClick()
                     Assert.True(f.ButtonInviaFW.Enabled)
                 End Sub)
            Run(Function() Frm.FrmVaporeL1.ButtonInviaFW)
            Assert.True(WaitFor(Function() OpenWindows().Contains("MessageBox"), 120))
            Assert.Contains(OnUi(Function() QWE(146)), OpenWindows())            ' "Trasferimento effettuato con successo."
            Assert.NotNull(AnswerMessageBox(DialogResult.OK))
            Assert.True(WaitFor(Function() Not Tx_Fw_InProgress))              ' once the closing message has returned
            OnUi(Sub() Frm.FrmVaporeL1.TabControl1.SelectedTab = Frm.FrmVaporeL1.TP_Configurazione)
            Assert.True(OnUi(Function() Frm.FrmVaporeL1.TabControl1.SelectedTab Is Frm.FrmVaporeL1.TP_Configurazione))
            Run(Function() Frm.FrmVaporeL1.ButtonL)
            Assert.NotEqual("1.0.26", OnUi(Function() Frm.FrmVaporeL1.L_FWB.Text))
        Finally
            File.Delete(found)
            CloseAll()
        End Try
    End Sub

    ' Direct connection (type 8 on the USB port, no plant): the window opens without the address
    ' and LAN pages, with its first page's button bar, and reads the board at once; a snapshot it
    ' downloads opens in FrmVaporeFoto with no button bar; closing it gives the main window back, and the
    ' port too: after the board is unplugged and plugged back, a type 10 board's window reaches
    ' it, and after that window, the type 8 one again.
    <Fact>
    Public Sub DirectConnection_OpensAndReads()
        StartMain(0)
        Dim connect = Sub(xml As String, read As Func(Of Boolean))
                          StartBoard(xml)
                          Dim done = PostUi(Sub() Frm.Form1.mnuComDir.PerformClick())
                          Assert.NotNull(AnswerMessageBox(DialogResult.OK))
                          Assert.True(WaitFor(Function() done() AndAlso read(), 30), OpenWindows())
                      End Sub
        Dim steam = Function() IsOpen("FrmVaporeL1") AndAlso Frm.FrmVaporeL1.L_MB.Text = Matr
        Try
            connect(SnapBoard, steam)
            OnUi(Sub()
                     Dim f = Frm.FrmVaporeL1
                     Assert.True(VarGlobal.CONN_DIR)
                     Assert.False(f.TabControl1.TabPages.Contains(f.TP_Ind) OrElse f.TabControl1.TabPages.Contains(f.TP_LAN))
                     Assert.True(f.PanelButton.Visible)
                     Assert.False(Frm.Form1.mnuFile.Enabled)
                 End Sub)
            Assert.True(WaitFor(Function() Not VarGlobal.NoClose))
            ' A snapshot downloaded in the session opens in FrmVaporeFoto, which keeps no button bar.
            OnUi(Sub()
                     Frm.FrmVaporeL1.TabControl1.SelectedTab = Frm.FrmVaporeL1.TP_StatoAllarmi
                     Frm.FrmVaporeL1.TabControl5.SelectedTab = Frm.FrmVaporeL1.TP_Stato_Foto
                 End Sub)
            Run(Function() Frm.FrmVaporeL1.ButtonLIF)
            RunAction(Sub() Raise(Frm.FrmVaporeL1.DGVF, "OnCellClick", New DataGridViewCellEventArgs(Frm.FrmVaporeL1.DGVF.Columns("Column_Download").Index, 0)))
            Assert.True(WaitFor(Function() IsOpen("FrmVaporeFoto") AndAlso Frm.FrmVaporeFoto.Opacity > 0))
            OnUi(Sub()
                     Assert.False(Frm.FrmVaporeFoto.PanelButton.Visible)
                     Frm.FrmVaporeFoto.Close()
                     Frm.FrmVaporeL1.Close()
                 End Sub)
            Assert.True(WaitFor(Function() Not IsOpen("FrmVaporeL1")))
            OnUi(Sub()
                     Assert.False(VarGlobal.CONN_DIR)
                     Assert.True(Frm.Form1.mnuFile.Enabled)
                 End Sub)
            connect("<board matricola=""0000014"" masterType=""10"" device=""10"" fw=""1.2"" />", Function() IsOpen("FrmVaporeGestioneImpianto") AndAlso Frm.FrmVaporeGestioneImpianto.L_MB.Text = "0000014")
            OnUi(Sub() Frm.FrmVaporeGestioneImpianto.Close())
            connect(Board, steam)
        Finally
            OnUi(Sub()
                     VarGlobal.NoClose = False
                     If IsOpen("FrmVaporeL1") Then Frm.FrmVaporeL1.Close()
                     If IsOpen("FrmVaporeGestioneImpianto") Then Frm.FrmVaporeGestioneImpianto.Close()
                 End Sub)
        End Try
    End Sub

    ' Slave list: shown at load, a slave added from the input boxes, then deleted from its link.
    <Fact>
    Public Sub SlaveList_ShowAddDelete()
        OpenSteamMaster()
        Try
            OnUi(Sub()
                     Dim f = Frm.FrmVaporeL1
                     Assert.Equal(1, f.DGV_Ind.RowCount)
                     Assert.Equal("0.0.0.0", f.TP_LAN.Controls.OfType(Of UserControl_LAN).Single.TB_IP.Text)
                     Raise(f.Panel_PIU, "OnClick", EventArgs.Empty)
                     Assert.True(f.GroupBox10.Visible)
                     f.TB_M.Text = "31"
                     f.TB_I.Text = "3"
                     f.B_Aggiungi.PerformClick()
                     Assert.Equal(2, f.DGV_Ind.RowCount)
                     Assert.Equal({"3", "0000031", "0"}, {CStr(f.DGV_Ind("IndSlave2", 1).Value), f.DGV_Ind("Matricola", 1).Value, CStr(f.DGV_Ind("TipoSlaveDB", 1).Value)})
                     Assert.Equal("4", f.TB_I.Text)
                     Assert.Equal("1", CStr(Frm.Form1.DGV("C5", 0).Value))
                 End Sub)
            PostUi(Sub() ClickCell(Frm.FrmVaporeL1.DGV_Ind, "C_Delete", 1))
            Assert.NotNull(AnswerMessageBox(DialogResult.Yes))
            Assert.True(WaitFor(Function() Frm.FrmVaporeL1.DGV_Ind.RowCount = 1))
            OnUi(Sub() Assert.Equal("0", CStr(Frm.Form1.DGV("C5", 0).Value)))
            ' Slaves at 31, then 30: the address proposed next is the lowest free one, 1.
            OnUi(Sub()
                     Dim f = Frm.FrmVaporeL1
                     For Each a In {"31", "30"}
                         f.TB_M.Text = a : f.TB_I.Text = a : f.B_Aggiungi.PerformClick()
                         Assert.Equal("1", f.TB_I.Text)
                     Next
                 End Sub)
        Finally
            CloseAll()
        End Try
    End Sub

    ''' <summary>The master's TabVapore column of a block, as the database holds it.</summary>
    Private Shared Function StoredBlock(ByVal b As Integer) As String()
        Dim t As New DatabaseDataSet.TabVaporeDataTable
        Frm.Form1.TabVaporeTableAdapter.GetDataSlave(t, 0, 0)
        Return CStr(t(0)("P" & b.ToString("00"))).Split(";"c)
    End Function

    ' Edit, cancel and save: MODIFICA unlocks, ANNULLA puts the values back, SALVA writes the block
    ' to the database; the weekly timetable (02.29) is edited by clicking and copying days, and is
    ' stored as 84 bytes of 2-bit slot levels (slot 1 = bits 0-1 of the day's first byte).
    <Fact>
    Public Sub Parameters_EditCancelSave_AndTimetable()
        OpenSteamMaster()
        Try
            OnUi(Sub()
                     Dim f = Frm.FrmVaporeL1
                     Dim n = f.Cfg.MatPar(2, 4).NUDT
                     f.TabControl1.SelectedTab = f.TP_Generatore
                     Assert.False(n.myEnabled)
                     f.ButtonM.PerformClick()
                     Assert.True(n.myEnabled)
                     n.Value = 7.5D
                     f.ButtonA.PerformClick()
                     Assert.Equal(0.5D, n.Value)
                     Assert.False(n.myEnabled)
                     f.ButtonM.PerformClick()
                     n.Value = 7.5D
                     Dim slot = Function(d As Integer, s As Integer) f.PanelPO.Controls("P" & d).Controls(String.Format("P{0:00}_{1:00}", d, s)).Controls(String.Format("L{0:00}_{1:00}_D", d, s))
                     Raise(slot(1, 1), "OnClick", EventArgs.Empty)
                     Raise(slot(1, 2), "OnClick", EventArgs.Empty)
                     Raise(slot(1, 2), "OnClick", EventArgs.Empty)
                     Raise(slot(1, 48), "OnClick", EventArgs.Empty)
                     ' Day 1 dragged onto day 3.
                     Dim dy = f.LabelCP3.Top - f.LabelCP1.Top + 2
                     Raise(f.LabelCP1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0))
                     Raise(f.LabelCP1, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 2, dy, 0))
                     f.ButtonS.PerformClick()
                     Assert.False(n.myEnabled)
                     Assert.Equal(CStr(7.5D), StoredBlock(2)(3))
                     Dim day = "09" & New String("0"c, 20) & "40"
                     Assert.Equal(day & New String("0"c, 24) & day & New String("0"c, 24 * 4), StoredBlock(2)(28))
                 End Sub)
        Finally
            CloseAll()
        End Try
    End Sub

    ''' <summary>Types a path into the file dialog that dlg has open and confirms it.</summary>
    Private Shared Sub AnswerFileDialog(ByVal dlg As FileDialog, ByVal file As String)
        Dim t = GetType(FileDialog), bf = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Assert.True(WaitFor(Function() CType(t.GetField("form", bf).GetValue(dlg), Form).Visible, 30))
        AnswerMessageBox(DialogResult.OK, 2)    ' Mono's notice when the folder it remembers is gone
        OnUi(Sub()
                 CType(t.GetField("fileNameComboBox", bf).GetValue(dlg), ComboBox).Text = file
                 CType(t.GetField("openSaveButton", bf).GetValue(dlg), Button).PerformClick()
             End Sub)
    End Sub

    ' Configuration file: SALVA FILE writes the parameters without the unit's identity, APRI FILE
    ' puts them back on the form and in the database (then offers to write them to the unit).
    <Fact>
    Public Sub ConfigFile_SaveAndLoad()
        OpenSteamMaster()
        Try
            Dim file = Path.Combine(VarGlobal.DirSettings, "vap.cfg")
            Dim edit = Sub(v As Decimal)
                           OnUi(Sub()
                                    Dim f = Frm.FrmVaporeL1
                                    f.TabControl1.SelectedTab = f.TP_Generatore
                                    f.ButtonM.PerformClick()
                                    f.Cfg.MatPar(2, 4).NUDT.Value = v
                                    f.ButtonS.PerformClick()
                                End Sub)
                       End Sub
            edit(3D)
            PostUi(Sub() Frm.FrmVaporeL1.ButtonSF.PerformClick())
            AnswerFileDialog(OnUi(Function() Frm.FrmVaporeL1.SaveFileDialogCFG), file)
            Assert.True(WaitFor(Function() IO.File.Exists(file)))
            Assert.DoesNotContain(Matr, IO.File.ReadAllText(file))
            edit(9D)
            OnUi(Sub()
                     Dim t As New DatabaseDataSet.TabVaporeDataTable
                     Frm.Form1.TabVaporeTableAdapter.GetDataSlave(t, 0, 0)
                     Assert.Equal(Mst, t(0).IDMaster)       ' a save after the export keeps the master ID
                 End Sub)
            PostUi(Sub() Frm.FrmVaporeL1.ButtonOF.PerformClick())
            AnswerFileDialog(OnUi(Function() Frm.FrmVaporeL1.OpenFileDialogCFG), file)
            Assert.NotNull(AnswerMessageBox(DialogResult.No))
            OnUi(Sub()
                     Assert.Equal(3D, Frm.FrmVaporeL1.Cfg.MatPar(2, 4).NUDT.Value)
                     Assert.Equal("3", StoredBlock(2)(3))
                 End Sub)
        Finally
            CloseAll()
        End Try
    End Sub

    ' Opening a unit from its address link: steam slave (FrmVaporeL2 at IndV_L2), steam Modbus,
    ' Modbus, plant manager; each re-enables the master's tabs when closed.
    <Fact>
    Public Sub SlaveList_OpensEachUnitWindow()
        OpenSteamMaster(True)
        Try
            OnUi(Sub()
                     Dim f = Frm.FrmVaporeL1
                     Assert.Equal(5, f.DGV_Ind.RowCount)
                     ClickCell(f.DGV_Ind, "IndSlave2", 1)
                     Assert.False(f.TabControl1.Enabled)
                     Assert.Equal(1, VarGlobal.IndV_L2)
                 End Sub)
            Assert.True(WaitFor(Function() Frm.FrmVaporeL2.Visible))
            OnUi(Sub()
                     Assert.Equal("1", Frm.FrmVaporeL2.L_IB2.Text)
                     Assert.Equal("0000011", Frm.FrmVaporeL2.L_MB.Text)
                     Assert.False(Frm.FrmVaporeL2.TabControl1.TabPages.Contains(Frm.FrmVaporeL2.TP_Ind))
                     Frm.FrmVaporeL2.Close()
                     Assert.True(Frm.FrmVaporeL1.TabControl1.Enabled)
                     Assert.Equal(0, VarGlobal.IndV_L2)
                     ClickCell(Frm.FrmVaporeL1.DGV_Ind, "IndSlave2", 2)
                     Assert.Equal("012", Frm.FrmVaporeModbus.L_MB.Text)
                     Frm.FrmVaporeModbus.Close()
                     ClickCell(Frm.FrmVaporeL1.DGV_Ind, "IndSlave2", 4)
                     Assert.Equal("0000014", Frm.FrmVaporeGestioneImpianto.L_MB.Text)
                     Frm.FrmVaporeGestioneImpianto.Close()
                     Assert.True(Frm.FrmVaporeL1.TabControl1.Enabled)
                     Frm.FrmVaporeL1.DGV_Ind.CurrentCell = Frm.FrmVaporeL1.DGV_Ind("IndSlave2", 3)
                     ClickCell(Frm.FrmVaporeL1.DGV_Ind, "IndSlave2", 3)
                     Assert.True(IsOpen("FrmModbus"))
                     Assert.Equal("6", Frm.FrmModbus.AccessibleDescription)
                 End Sub)
        Finally
            CloseAll()
        End Try
    End Sub

End Class
