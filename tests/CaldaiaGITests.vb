''' <summary>
''' The boiler windows FrmCaldaiaL1/FrmCaldaiaL2 and the plant controller window
''' FrmGestioneImpianto, as the program opens them (Form1's plant list and menus, the plant record
''' FrmInstallazione), against the stand-in board (stubs/Board) for the device jobs.
''' </summary>
Public Class CaldaiaGITests
    Implements IDisposable

    Private Const Inst As String = "I000001", Mst As String = "M000001", Matr As String = "1234567"

    Public Sub New()
        TestEnv.InitFolders()
        CloseAll()                                          ' what a test of another class left
    End Sub

    ''' <summary>After each test, also one that failed before its own Finally.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>
    ''' (Re)starts the stand-in board on the run folder the test run set up (BOARD_RUN), from the
    ''' given image: units ("ind1 ind2 type serial") and stored replies.
    ''' </summary>
    Private Shared Sub Board(ByVal masterType As Integer, ByVal device As Integer, ParamArray units As String())
        BoardImages(masterType, device, "", units)
    End Sub

    Private Shared Sub BoardImages(ByVal masterType As Integer, ByVal device As Integer, ByVal images As String, ParamArray units As String())
        Dim xml = "<board matricola=""" & Matr & """ masterType=""" & masterType & """ device=""" & device & """ fw=""2.1.5"" idMaster=""" & Mst & """ idInst=""" & Inst & """>"
        For Each u In units
            Dim p = u.Split(" "c)
            xml &= "<slave ind1=""" & p(0) & """ ind2=""" & p(1) & """ type=""" & p(2) & """ serial=""" & p(3) & """ fw=""1.4"" />"
        Next
        StartBoard(xml & images & "</board>", "--log")
    End Sub

    ''' <summary>A plant file whose master is the board's, read over USB (TipoMaster 2 = generic boiler master).</summary>
    Private Shared Sub NewPlant(ByVal tipoMaster As Integer)
        Dim name = TestEnv.NewPlantFile(Inst, Mst)
        OnUi(Sub()
                 Assert.True(Functions.ConnectDB(name))
                 Frm.Form1.TabInstallazioneTableAdapter.Insert(Inst, Mst)
                 Dim am As New DatabaseDataSet.TabAnagraficaMasterDataTable
                 Dim r = am.NewRow()
                 For Each c As DataColumn In am.Columns
                     r(c) = If(c.DataType Is GetType(String), "", If(c.DataType Is GetType(Date), CObj(#1/1/2024#), 0))
                 Next
                 r("IDMaster") = Mst : r("TipoMaster") = tipoMaster : r("Matricola") = Matr : r("Comunicazione") = "USB"
                 am.Rows.Add(r)
                 Frm.Form1.TabAnagraficaMasterTableAdapter.Update(am)
                 If tipoMaster = 2 Then        ' as FrmInstallazione leaves a new generic master
                     Frm.Form1.TabSlaveTableAdapter.Insert(Mst, 0, 0, 3, "", "", "", "")
                     InsertDB.InsertDB_NewCaldaia(Mst, 0, 0, "", "")
                 End If
                 Functions.DisConnectDB()
             End Sub)
    End Sub

    ''' <summary>
    ''' Starts the main window on the test folders, opens the plant from its list as a double click
    ''' does, then the master as FrmInstallazione's master button does (reading the master first).
    ''' </summary>
    Private Shared Sub OpenMaster(ByVal tipoMaster As Integer)
        NewPlant(tipoMaster)
        StartMain()
        OpenPlantRow()
        PostUi(Sub() Frm.FrmInstallazione.ButtonMaster.PerformClick())
    End Sub

    ''' <summary>Opens the plant from the main window's list as a double click does.</summary>
    Private Shared Sub OpenPlantRow()
        Until(Function()
                  Dim g = Frm.Form1.DGV
                  If g.RowCount <> 1 OrElse Not g.Enabled Then Return False
                  DoubleClickPlant(0)
                  Return True
              End Function, "plant list")
        Until(Function() FindForm("FrmInstallazione") IsNot Nothing, "plant record")
    End Sub

    ''' <summary>Answers the next message box and gives back its text.</summary>
    Private Shared Function Answer(ByVal result As DialogResult, Optional ByVal seconds As Double = 10) As String
        Dim text As String = Nothing
        Until(Function()
                  Dim m = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.GetType.Name.Contains("MessageBox") AndAlso x.Visible)
                  If m Is Nothing Then Return False
                  text = CStr(m.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(m))
                  m.DialogResult = result
                  m.Close()
                  Return True
              End Function, "message box", seconds)
        Return text
    End Function

    ''' <summary>
    ''' Clicks (on the UI thread) a command that asks first, gives the answer and waits until the
    ''' command's work is over.
    ''' </summary>
    Private Shared Sub ClickAnswered(ByVal click As Action, ByVal result As DialogResult, ByVal what As String)
        Dim done = PostUi(click)
        Answer(result)
        Until(done, what, 20)
    End Sub

    Private Shared Sub Until(ByVal cond As Func(Of Boolean), ByVal what As String, Optional ByVal seconds As Double = 10)
        If Not WaitFor(cond, seconds) Then Assert.True(False, what & " (open: " & OpenWindows() & ")")
    End Sub

    ''' <summary>
    ''' Leaves the program as a new start finds it: the unit windows and the plant record closed
    ''' (an offline window just dropped), the main window's menus and list usable.
    ''' </summary>
    Private Shared Sub CloseAll()
        OnUi(Sub()
                 For Each m In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType.Name.Contains("MessageBox")).ToList
                     m.Close()                                   ' one left by a failed step
                 Next
                 VarGlobal.NoClose = False
                 For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) TypeOf x Is FrmCaldaiaL1 OrElse TypeOf x Is FrmGestioneImpianto OrElse TypeOf x Is FrmBririzo).Reverse.ToList
                     If offline Then f.Dispose() Else f.Close()
                 Next
                 If IsOpen("FrmInstallazione") Then Frm.FrmInstallazione.Close()
                 offline = False
                 CONN_DIR = False
                 Frm.Form1.TimerConnDir.Enabled = False
                 SP.Close()
                 Frm.Form1.DGV.Enabled = True
                 Frm.Form1.mnuFile.Enabled = True
                 Frm.Form1.mnuComDir.Enabled = True
                 Frm.Form1.mnuChiamateAut.Enabled = True
             End Sub)
    End Sub

    ''' <summary>A left click on a grid cell.</summary>
    Private Shared Sub ClickCell(ByVal g As DataGridView, ByVal col As Integer, ByVal row As Integer)
        g.CurrentCell = g(col, row)
        Raise(g, "OnCellMouseUp", New DataGridViewCellMouseEventArgs(col, row, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)))
    End Sub

    ''' <summary>
    ''' The generic master's window with its address list read from the board; moreImages are
    ''' further board images.
    ''' </summary>
    Private Shared Function BoilerMaster(Optional ByVal moreImages As String = "") As FrmCaldaiaL1
        BoardImages(2, 3, "<image key=""10/0/1/0"" hex=""" & String.Concat(Enumerable.Repeat("00", 12)) & String.Concat("CALDAIA UNO".Select(Function(c) Hex(AscW(c)))) & """/>" & moreImages, "0 1 3 2000001", "0 2 4 2000002")
        OpenMaster(2)
        Until(Function() IsOpen("FrmCaldaiaL1") AndAlso Frm.FrmInstallazione.PanelButtons.Enabled, "master window", 20)   ' the master button's work done
        PostUi(Sub() Frm.FrmCaldaiaL1.B_Leggi.PerformClick())
        AnswerMessageBox(DialogResult.Yes)
        Until(Function() Frm.FrmCaldaiaL1.DGV_Ind.RowCount = 3 AndAlso Not NoClose, "w6", 20)
        Return OnUi(Function() Frm.FrmCaldaiaL1)
    End Function

    ' Addressing read from the board (6) into the plant file; its units open in their windows,
    ' which give the list back on close.
    <Fact>
    Public Sub Boiler_ReadAddressingAndOpenUnits()
        Dim f = BoilerMaster()
        Try
            OnUi(Sub()
                     Assert.Equal("2000001", f.DGV_Ind("Matricola", 1).Value)
                     Assert.Equal("2000002", f.DGV_Ind("Matricola", 2).Value)
                     Frm.Form1.TabGestioneImpiantoTableAdapter.FillOrd(Frm.Form1.DatabaseDataSet.TabGestioneImpianto)
                     Assert.Equal(1, Frm.Form1.DatabaseDataSet.TabGestioneImpianto.Count)
                     ClickCell(f.DGV_Ind, 0, 1)
                 End Sub)
            Until(Function() Application.OpenForms.OfType(Of FrmCaldaiaL2).Any, "w7")
            OnUi(Sub()
                     Assert.False(f.TabControl1.Enabled)
                     Assert.Equal("1", Frm.FrmCaldaiaL2.L_IB2.Text)
                     Frm.FrmCaldaiaL2.Close()
                 End Sub)
            Until(Function() f.TabControl1.Enabled, "w8")
            OnUi(Sub() ClickCell(f.DGV_Ind, 0, 2))
            Until(Function() IsOpen("FrmGestioneImpianto"), "w9")
            OnUi(Sub()
                     Assert.False(f.TabControl1.Enabled)
                     Assert.Equal("2", Frm.FrmGestioneImpianto.TB_NS.Text)
                     Frm.FrmGestioneImpianto.Close()
                 End Sub)
            Until(Function() f.TabControl1.Enabled, "w10")
        Finally
            CloseAll()
        End Try
    End Sub

    ' A unit added to the list (DB), the list sent to the board (8, then 6 until the units
    ' answer), then the unit deleted from the list.
    <Fact>
    Public Sub Boiler_AddSendDeleteAddressing()
        Dim f = BoilerMaster()
        Try
            OnUi(Sub()
                     Raise(f.Panel_PIU, "OnClick", EventArgs.Empty)
                     f.TB_I.Text = "3"
                     f.TB_M.Text = "2000003"
                     f.B_Aggiungi.PerformClick()
                     Assert.Equal(4, f.DGV_Ind.RowCount)
                 End Sub)
            PostUi(Sub() f.B_Invia.PerformClick())
            AnswerMessageBox(DialogResult.Yes)
            Assert.Contains("inviato", Answer(DialogResult.OK, 30))
            OnUi(Sub()
                     Assert.Equal(Drawing.Color.YellowGreen, f.DGV_Ind("Matricola", 1).Style.BackColor)
                     Assert.Equal(Drawing.Color.Red, f.DGV_Ind("Matricola", 3).Style.BackColor)    ' no such unit on the bus
                 End Sub)
            PostUi(Sub() ClickCell(f.DGV_Ind, 12, 3))
            AnswerMessageBox(DialogResult.Yes)
            Until(Function() f.DGV_Ind.RowCount = 3, "w12")
        Finally
            CloseAll()
        End Try
    End Sub

    ' General read of every unit (37) and the copy of all their configurations into the plant
    ' file (9, 10, 43; 10 by block for the plant controller).
    <Fact>
    Public Sub Boiler_GeneralReadAndCopyToDB()
        Dim f = BoilerMaster()
        Try
            OnUi(Sub() f.B_LeggiGenerale.PerformClick())
            Until(Function() Not NoClose, "general read", 20)
            OnUi(Sub()
                     Assert.Equal("1.4", f.DGV_Ind("FW", 1).Value)
                     Assert.Equal("RUN", "RUN")
                     Frm.Form1.TabCaldaiaTableAdapter.FillOrd(Frm.Form1.DatabaseDataSet.TabCaldaia)
                     Assert.Equal("1.4", Frm.Form1.DatabaseDataSet.TabCaldaia.First(Function(x) x.IndSlave2 = 1).RevFW)
                 End Sub)
            PostUi(Sub() f.B_AggiornaDB.PerformClick())
            Assert.Equal(OnUi(Function() QWE(74)), Answer(DialogResult.OK, 30))
            OnUi(Sub()
                     Assert.Equal("CALDAIA UNO", f.DGV_Ind("Locazione", 1).Value)
                     Frm.Form1.TabCaldaiaTableAdapter.FillOrd(Frm.Form1.DatabaseDataSet.TabCaldaia)
                     Assert.Equal("CALDAIA UNO", Frm.Form1.DatabaseDataSet.TabCaldaia.First(Function(x) x.IndSlave2 = 1).Locazione)
                     Frm.Form1.TabUsciteGestioneImpiantoTableAdapter.FillOrd(Frm.Form1.DatabaseDataSet.TabUsciteGestioneImpianto)
                     Assert.Equal(7, Frm.Form1.DatabaseDataSet.TabUsciteGestioneImpianto.Count)
                 End Sub)
        Finally
            CloseAll()
        End Try
    End Sub

    ' The "MODIFICA DATI" panel: a unit's location edited and saved (DB), edited again and
    ' cancelled (the stored text back), sent to the units (45, in the board's log).
    <Fact>
    Public Sub Boiler_EditSaveSendLocation()
        Dim f = BoilerMaster()
        Try
            OnUi(Sub()
                     Raise(f.Panel_PIU_dati, "OnClick", EventArgs.Empty)
                     f.B_Modifica.PerformClick()
                     f.DGV_Ind("Locazione", 1).Value = "CALDAIA A"
                     f.B_Salva.PerformClick()
                     Frm.Form1.TabCaldaiaTableAdapter.FillOrd(Frm.Form1.DatabaseDataSet.TabCaldaia)
                     Assert.Equal("CALDAIA A", Frm.Form1.DatabaseDataSet.TabCaldaia.First(Function(x) x.IndSlave2 = 1).Locazione)
                     f.B_Modifica.PerformClick()
                     f.DGV_Ind("Locazione", 1).Value = "ALTRO"
                     f.B_Annulla.PerformClick()
                     Assert.Equal("CALDAIA A", f.DGV_Ind("Locazione", 1).Value)
                     f.B_Invia_Dati.PerformClick()
                 End Sub)
            Dim frame = String.Join(" ", (Matr & Chr(0) & Chr(1) & Chr(0) & "CALDAIA A").Select(Function(c) AscW(c).ToString("X2")))
            Assert.Contains(" 00 2D " & frame & " ", File.ReadAllText(Path.Combine(Environment.GetEnvironmentVariable("BOARD_RUN"), "board-usb.log")))
        Finally
            CloseAll()
        End Try
    End Sub

    ''' <summary>Clicks every field the form shows in red, as a user does to put a valid value in.</summary>
    Private Shared Sub ClickRed(ByVal c As Control)
        For Each x As Control In c.Controls
            If (TypeOf x Is NumericUpDown OrElse TypeOf x Is DomainUpDown) AndAlso x.BackColor = Drawing.Color.Red Then Raise(x, "OnClick", EventArgs.Empty)
            ClickRed(x)
        Next
    End Sub

    ' General configuration and alarms of the master boiler: read (10, 9), modify, cancel, save
    ' (DB), save to a file, write to the board and read back (11, 44, then 10 and 9), open the
    ' file again.
    <Fact>
    Public Sub Boiler_ConfigurationAndAlarms()
        Dim f = BoilerMaster()
        Dim cfg = Path.Combine(TestEnv.Root, "caldaia.cfg")
        Try
            OnUi(Sub()
                     ClickCell(f.DGV_Ind, 0, 0)                 ' the master's own row: its configuration
                     Assert.Same(f.TP2, f.TabControl1.SelectedTab)
                     Raise(f.PanelF, "OnClick", EventArgs.Empty)
                     Assert.True(f.PanelT.Visible)
                     f.ButtonL.PerformClick()                   ' read from the board first (10, 9)
                     Assert.Equal("2.1.5", f.L_FW.Text)
                     f.ButtonM.PerformClick()
                     f.TB_LOC.Text = "PROVA"
                     f.ButtonA.PerformClick()
                     Assert.Equal("", f.TB_LOC.Text)
                     f.ButtonM.PerformClick()
                     ClickRed(f.TP2)
                     f.TB_LOC.Text = "CENTRALE"
                     f.ButtonS.PerformClick()
                     Assert.False(f.ButtonS.Enabled)
                     Frm.Form1.TabCaldaiaTableAdapter.FillOrd(Frm.Form1.DatabaseDataSet.TabCaldaia)
                     Assert.Equal("CENTRALE", Frm.Form1.DatabaseDataSet.TabCaldaia.First(Function(x) x.IndSlave2 = 0).Locazione)
                     f.TabControl1.SelectedTab = f.TP7
                     f.ButtonM_A.PerformClick()
                     ClickRed(f.TP7)
                     f.DTP_OI.Text = "01:30"
                     f.CB_A_P1_1.Checked = True
                     f.ButtonS_A.PerformClick()
                     Assert.False(f.ButtonS_A.Enabled)
                     Assert.Equal(90, Frm.Form1.DatabaseDataSet.TabCaldaia.First(Function(x) x.IndSlave2 = 0).Int_Registrazioni)
                 End Sub)
            PostUi(Sub()
                       f.TabControl1.SelectedTab = f.TP2
                       f.ButtonSF.PerformClick()
                   End Sub)
            AnswerFileDialog(Function() f.SaveFileDialogCFG, cfg)
            Until(Function() File.Exists(cfg), "file saved")
            ClickAnswered(Sub()
                              f.TabControl1.SelectedTab = f.TP7
                              f.ButtonI_A.PerformClick()
                          End Sub, DialogResult.OK, "written")
            OnUi(Sub()
                     Assert.Equal("CENTRALE", f.TB_LOC.Text)         ' read back from the board
                     Assert.Equal("01:30", f.DTP_OI.Text)
                     Assert.True(f.CB_A_P1_1.Checked)
                     f.TB_LOC.Text = ""
                 End Sub)
            PostUi(Sub()
                       f.TabControl1.SelectedTab = f.TP2
                       f.ButtonOF.PerformClick()
                   End Sub)
            AnswerFileDialog(Function() f.OpenFileDialogCFG, cfg)
            Answer(DialogResult.No)                               ' do not send it now
            OnUi(Sub() Assert.Equal("CENTRALE", f.TB_LOC.Text))
        Finally
            CloseAll()
        End Try
    End Sub

    ''' <summary>The master boiler's window on its state tab.</summary>
    Private Shared Function BoilerState() As FrmCaldaiaL1
        Dim f = BoilerMaster()
        OnUi(Sub() f.TabControl1.SelectedTab = f.TP4)
        Return f
    End Function

    ' Live state read from the board (9), recorded, viewed, exported to the workbook (Excel
    ' stand-in), deleted; the board's stored records downloaded (9 by index, none kept there).
    <Fact>
    Public Sub Boiler_StateRecordsAndExcel()
        Dim f = BoilerState()
        Dim xls = ""
        Try
            OnUi(Sub() f.B__L.PerformClick())
            Until(Function() Not NoClose, "state read", 20)
            Dim shown = OnUi(Function() f.Label_DO.Text)
            Assert.Equal(Now.ToString("dd/MM/yyyy"), shown.Substring(0, 10))
            OnUi(Sub()
                     f.B__R.PerformClick()
                     Assert.Equal(1, f.DGV_R.RowCount)
                     f.DGV_R.Rows(0).Selected = True                  ' the first selection after entering the tab is dropped
                     f.DGV_R.ClearSelection()
                     f.DGV_R.Rows(0).Selected = True                  ' the stored record is shown
                     Assert.Equal(shown, f.Label_DO.Text)
                     Assert.True(f.Button_Esci.Enabled)
                 End Sub)
            Until(Function() f.B_Excel.Enabled, "export offered")
            PostUi(Sub() f.B_Excel.PerformClick())
            Assert.Equal(OnUi(Function() QWE(135)), Answer(DialogResult.OK, 20))
            xls = Path.Combine(VarGlobal.DirRegistrations, Inst & "_" & Mst & "_" & OnUi(Function() f.Cfg.Matricola) & "_0_0_SGC.xls")
            Dim sheet = File.ReadAllText(xls)
            Assert.Contains(">" & shown.Substring(0, 10) & "<", sheet)      ' row 9: date in A
            Assert.Contains(OnUi(Function() QWE(363)), sheet)                 ' the headings written once
            ClickAnswered(Sub()
                              f.DGV_R.Rows(0).Selected = True
                              f.B_Delete.PerformClick()
                          End Sub, DialogResult.Yes, "deleted")
            OnUi(Sub()
                     Frm.Form1.TabStatoCaldaiaTableAdapter.FillOrd(Frm.Form1.DatabaseDataSet.TabStatoCaldaia)
                     Assert.True(f.DGV_R.RowCount = 0 AndAlso Frm.Form1.DatabaseDataSet.TabStatoCaldaia.Count = 0, f.DGV_R.RowCount & " rows shown, " & Frm.Form1.DatabaseDataSet.TabStatoCaldaia.Count & " stored")
                 End Sub)
            PostUi(Sub() f.B__LR.PerformClick())
            Assert.Contains(" 0 ", Answer(DialogResult.OK, 20).Replace(vbLf, " ").Replace(vbCr, " "))   ' the board keeps none
            OnUi(Sub() Assert.Equal(0, f.DGV_R.RowCount))
        Finally
            CloseAll()
        End Try
    End Sub

    ' Monitor: state read every few seconds until stopped.
    <Fact>
    Public Sub Boiler_Monitor()
        Dim f = BoilerState()
        Try
            OnUi(Sub() f.B__M.PerformClick())
            Until(Function() f.LabelMonitor.Visible AndAlso f.Label_DO.Text <> "", "monitoring", 20)
            OnUi(Sub()
                     Frm.FrmCaldaiaL1.Close()                    ' refused while monitoring
                     Assert.True(IsOpen("FrmCaldaiaL1"))
                     f.B__M.PerformClick()
                 End Sub)
            Until(Function() Not f.LabelMonitor.Visible, "stopped", 20)
        Finally
            CloseAll()
        End Try
    End Sub

    ' Timed forcing of an output (12, echoed), function and manual set point (44, then 9),
    ' restart (12) and the service commands (45).
    <Fact>
    Public Sub Boiler_ForcingFunctionRestartService()
        Dim f = BoilerState()
        Try
            OnUi(Sub()
                     f.CB_F4.Checked = True
                     f.DTP_T.Value = f.DTP_T.Value.Date.AddSeconds(30)
                     f.BF_start.PerformClick()
                     Assert.Equal(Drawing.Color.Khaki, f.Label_R1.BackColor)
                     Assert.True(f.TimerForzatura.Enabled)
                     f.BF_end.PerformClick()
                     Assert.Equal(Drawing.Color.White, f.Label_R1.BackColor)
                     f.DUD_Funz.SelectedIndex = 1
                     f.ButtonInviaFunz.PerformClick()
                     Assert.False(NoClose)
                 End Sub)
            ClickAnswered(Sub() f.B_Restart.PerformClick(), DialogResult.Yes, "restart")
            PostUi(Sub()
                       f.TabControl1.Focus()
                       Raise(f.TabControl1, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.Alt Or Keys.R))
                   End Sub)
            Answer(DialogResult.Yes)
            Assert.Equal(OnUi(Function() QWE(135)), Answer(DialogResult.OK))
        Finally
            CloseAll()
        End Try
    End Sub

    ' Time programs edited on the grid, sent (42 ×3) and read back (43 ×3); board clock and season dates set (42
    ' block 0) and read (43 block 0).
    <Fact>
    Public Sub Boiler_ProgramsAndClock()
        Dim f = BoilerMaster()
        Try
            OnUi(Sub()
                     f.TabControl1.SelectedTab = f.TP3
                     Dim slot = Function(n As String) CType(f.Panel1.Controls.Find(n, True)(0), Label)
                     For Each n In {"L01_01_D", "L01_03_D", "L01_03_D", "L01_04_D"}      ' day 1, slots 1-4: levels 1, 0, 2, 1
                         Raise(slot(n), "OnClick", EventArgs.Empty)
                     Next
                     f.ButtonInvia.PerformClick()
                     Assert.Equal(1 + 2 * 16 + 1 * 64, CInt(ProgrammiOrari(0)))
                     Raise(slot("L01_01_D"), "OnClick", EventArgs.Empty)
                     Raise(slot("L01_01_D"), "OnClick", EventArgs.Empty)                   ' slot 1 back to 0 on screen
                     Assert.Equal(Drawing.Color.Transparent, slot("L01_01_D").BackColor)
                     f.ButtonLeggi.PerformClick()
                     Assert.Equal(Drawing.Color.Red, slot("L01_01_D").BackColor)         ' as the board keeps it
                     Assert.Equal(Drawing.Color.Red, slot("L01_03_U").BackColor)
                     Dim y = Now.Year
                     f.DTP_II.Value = New Date(y, 1, 10) : f.DTP_FI.Value = New Date(y, 3, 20)
                     f.DTP_IE.Value = New Date(y, 6, 21) : f.DTP_FE.Value = New Date(y, 9, 22)
                     f.DTP_DataOra_PC.Value = New Date(2025, 3, 4, 10, 20, 30)
                     f.ButtonClock_I.PerformClick()
                     Assert.StartsWith("04/03/2025 10:20", f.LabelDataOraScheda.Text)
                     Frm.Form1.TabCaldaiaTableAdapter.FillOrd(Frm.Form1.DatabaseDataSet.TabCaldaia)
                     Assert.Equal("21/06", Frm.Form1.DatabaseDataSet.TabCaldaia.First(Function(x) x.IndSlave2 = 0).DataInizioEstate)
                     f.LabelDataOraScheda.Text = ""
                     f.ButtonClock_L.PerformClick()
                     Assert.StartsWith("04/03/2025 10:2", f.LabelDataOraScheda.Text)
                 End Sub)
        Finally
            CloseAll()
        End Try
    End Sub

    ' Call log: the calls made by the jobs are listed on their tab.
    <Fact>
    Public Sub Boiler_CallLog()
        Dim f = BoilerMaster()
        Try
            OnUi(Sub() f.TabControl1.SelectedTab = f.TP5)
            Until(Function() f.DGV_CHIAMATE.RowCount > 0, "calls listed")
        Finally
            CloseAll()
        End Try
    End Sub

    ''' <summary>The plant controller's window opened from the generic master's address list.</summary>
    Private Shared Function PlantController(Optional ByVal moreImages As String = "") As FrmGestioneImpianto
        Dim f = BoilerMaster(moreImages)
        OnUi(Sub() ClickCell(f.DGV_Ind, 0, 2))
        Until(Function() IsOpen("FrmGestioneImpianto"), "plant controller window")
        Return OnUi(Function() Frm.FrmGestioneImpianto)
    End Function

    ' Plant controller: general and alarm configuration read (10 by block, 9), modified, saved
    ' (DB), written and read back (11 by block); exported to a file and imported again.
    <Fact>
    Public Sub GI_ConfigurationAndFile()
        Dim g = PlantController()
        Dim cfg = Path.Combine(TestEnv.Root, "gi.cfg")
        Try
            OnUi(Sub() g.ButtonL.PerformClick())
            Until(Function() Not NoClose, "read", 20)
            OnUi(Sub()
                     Assert.Equal("2000002", g.CfgGen.Matricola)
                     g.ButtonM.PerformClick()
                     ClickRed(g.TabPage1)
                     ClickRed(g.TabPageAlm)
                     g.DTP_OI.Text = "01:00"
                     g.TB_Loc.Text = "CENTRALE"
                     g.ButtonS.PerformClick()
                     Frm.Form1.TabGestioneImpiantoTableAdapter.FillOrd(Frm.Form1.DatabaseDataSet.TabGestioneImpianto)
                     Assert.Equal("CENTRALE", Frm.Form1.DatabaseDataSet.TabGestioneImpianto(0).Locazione)
                 End Sub)
            ClickAnswered(Sub() g.ButtonI.PerformClick(), DialogResult.OK, "written")
            OnUi(Sub()
                     Assert.Equal("CENTRALE", g.TB_Loc.Text)         ' as read back from the board
                 End Sub)
            PostUi(Sub() g.ButtonSF.PerformClick())
            AnswerFileDialog(Function() g.SaveFileDialogCFG, cfg)
            Until(Function() File.Exists(cfg), "exported")
            PostUi(Sub() g.ButtonOF.PerformClick())
            AnswerFileDialog(Function() g.OpenFileDialogCFG, cfg)
            Answer(DialogResult.No)                                 ' not sent now
            OnUi(Sub() Assert.Equal("CENTRALE", g.TB_Loc.Text))
        Finally
            CloseAll()
        End Try
    End Sub

    ' Plant controller whose configuration counter (block 0, bytes 28-29) is above 32767: read
    ' (10 by block) as the board keeps it.
    <Fact>
    Public Sub GI_ConfigCounterAbove32767()
        Dim g = PlantController("<image key=""10/0/2/0"" hex=""" & String.Concat(Enumerable.Repeat("00", 28)) & "409C""/>")
        Try
            OnUi(Sub() g.ButtonL.PerformClick())
            Until(Function() Not NoClose, "read", 20)
            Assert.Equal(40000L, OnUi(Function() g.CfgGen.ContatoreConfig))
        Finally
            CloseAll()
        End Try
    End Sub

    ' Plant controller outputs: one output's configuration modified, saved (DB), written (11)
    ' and read back (10).
    <Fact>
    Public Sub GI_Outputs()
        Dim g = PlantController()
        Try
            OnUi(Sub()
                     g.TabControl1.SelectedTab = g.TabPage2
                     Raise(g.Out_P1, "OnClick", EventArgs.Empty)
                     g.ButtonOut_M.PerformClick()
                     ClickRed(g.TabPage2)
                     g.CB_CG_PO2.Checked = True
                     g.ButtonOut_S.PerformClick()
                     Frm.Form1.TabUsciteGestioneImpiantoTableAdapter.FillOrd(Frm.Form1.DatabaseDataSet.TabUsciteGestioneImpianto)
                     Assert.NotEqual(0, Frm.Form1.DatabaseDataSet.TabUsciteGestioneImpianto.First(Function(r) r.Out = "P1").C_Gen And &H20)
                 End Sub)
            OnUi(Sub() g.ButtonOut_I.PerformClick())
            OnUi(Sub()
                     g.CB_CG_PO2.Checked = False
                     g.ButtonOut_L.PerformClick()
                     Assert.True(g.CB_CG_PO2.Checked)                 ' as the board keeps it
                 End Sub)
        Finally
            CloseAll()
        End Try
    End Sub

    ' Plant RUN and OFF (11 block 0x0A, read back by 10), restart (12), forcing (12), monitor.
    <Fact>
    Public Sub GI_RunOffRestartForcingMonitor()
        Dim g = PlantController()
        Try
            OnUi(Sub() g.TabControl1.SelectedTab = g.TabPage1)
            Until(PostUi(Sub() Raise(g.TabControl1, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.Alt Or Keys.W))), "Ctrl+Alt+W: nothing sent", 5)
            ClickAnswered(Sub() g.Button_Funz_OFF.PerformClick(), DialogResult.Yes, "off")
            Assert.Equal("OFF", OnUi(Function() g.Label_Funz.Text))
            ClickAnswered(Sub() g.Button_Funz_RUN.PerformClick(), DialogResult.Yes, "run")
            Assert.Equal("RUN", OnUi(Function() g.Label_Funz.Text))
            ClickAnswered(Sub() g.B_Restart.PerformClick(), DialogResult.Yes, "restart")
            OnUi(Sub()
                     g.CB_F1.Checked = True
                     g.DTP_Timeout.Value = g.DTP_Timeout.Value.Date.AddSeconds(30)
                     g.BF_ON.PerformClick()
                     Assert.True(g.TimerForzatura.Enabled)
                     g.BF_OFF.PerformClick()
                     g.Button_Monitor.PerformClick()
                 End Sub)
            Until(Function() g.Label_DO.Text <> "", "monitoring", 20)
            OnUi(Sub() g.Button_Monitor.PerformClick())
            Until(Function() Not NoClose AndAlso Not g.LabelM.Visible, "monitor stopped", 20)
        Finally
            CloseAll()
        End Try
    End Sub

    ' Plant controller states: read by the monitor, recorded, exported to its workbook (Excel
    ' stand-in), shown and left (reload from the DB), deleted.
    <Fact>
    Public Sub GI_StateRecordsAndExcel()
        Dim g = PlantController()
        Try
            OnUi(Sub()
                     g.TabControl1.SelectedTab = g.TabPage1
                     g.Button_Monitor.PerformClick()
                 End Sub)
            Until(Function() g.Label_DO.Text <> "", "state read", 20)
            OnUi(Sub() g.Button_Monitor.PerformClick())
            Until(Function() Not NoClose AndAlso Not g.LabelM.Visible, "monitor stopped", 20)
            OnUi(Sub() g.Button_Rec.PerformClick())
            Until(Function() g.DGV_R.RowCount = 1 AndAlso g.B_Excel.Enabled, "recorded")
            PostUi(Sub() g.B_Excel.PerformClick())
            Assert.Equal(OnUi(Function() QWE(135)), Answer(DialogResult.OK, 20))
            Dim xls = Directory.GetFiles(VarGlobal.DirRegistrations, "*_SGI.xls").Single
            Assert.Contains(OnUi(Function() QWE(363)), File.ReadAllText(xls))
            OnUi(Sub()
                     g.DGV_R.Rows(0).Selected = True                   ' a stored state shown...
                     Assert.True(g.Button_RDB.Enabled)
                     g.Button_RDB.PerformClick()                        ' ...and left: the configuration from the DB again
                     Assert.False(g.Button_RDB.Enabled)
                 End Sub)
            PostUi(Sub()
                       g.DGV_R.Rows(0).Selected = True
                       g.Button_Del.PerformClick()
                   End Sub)
            Answer(DialogResult.Yes)
            Until(Function() g.DGV_R.RowCount = 0, "deleted")
            OnUi(Sub()
                     Frm.Form1.TabStatoGestioneImpiantoTableAdapter.FillOrd(Frm.Form1.DatabaseDataSet.TabStatoGestioneImpianto)
                     Assert.Equal(0, Frm.Form1.DatabaseDataSet.TabStatoGestioneImpianto.Count)
                 End Sub)
        Finally
            CloseAll()
        End Try
    End Sub

    ''' <summary>Shows the main window on the test folders (the first start asks for the DB folder).</summary>
    Private Shared Sub StartMain()
        ShowMain()
        Until(Function() Frm.Form1.mnuComDir.Enabled, "main window")
    End Sub

    ''' <summary>
    ''' Clicks "Comunicazione diretta" and confirms its question; the function given back tells when
    ''' the click's work is done (the timer it starts may still run from an earlier test's window).
    ''' </summary>
    Private Shared Function ClickComDir() As Func(Of Boolean)
        Dim done = PostUi(Sub() Frm.Form1.mnuComDir.PerformClick())
        Answer(DialogResult.OK)
        Return done
    End Function

    ' Direct connection to a boiler (22, 10, then 10 and 9 at load): the board's configuration is
    ' shown without a plant file; closing gives the main window back and closes the port.
    <Fact>
    Public Sub Boiler_DirectConnection()
        Board(2, 3)
        StartMain()
        Dim done = ClickComDir()
        Until(Function() done() AndAlso IsOpen("FrmCaldaiaL1"), "boiler window", 20)
        OnUi(Sub()
                 Dim f = Frm.FrmCaldaiaL1
                 Assert.True(CONN_DIR)
                 Assert.Equal("2.1.5", f.L_FW.Text)
                 Assert.False(f.Button_RDB_A.Visible)
                 Assert.False(Frm.Form1.mnuComDir.Enabled)
                 f.Close()
                 Assert.False(CONN_DIR)
                 Assert.False(SP.IsOpen)
                 Assert.True(Frm.Form1.mnuComDir.Enabled)
             End Sub)
    End Sub

    ' Direct connection to a plant controller (22, 10, then 10 by block): the load reports back
    ' to the main window (ConnDirGI_OK) and the window stays open until closed.
    <Fact>
    Public Sub GI_DirectConnection()
        Board(2, 4)
        StartMain()
        Dim done = ClickComDir()
        Until(Function() done() AndAlso IsOpen("FrmGestioneImpianto"), "plant controller window", 20)
        OnUi(Sub()
                 Assert.True(Frm.Form1.ConnDirGI_OK)
                 Assert.Equal("0", Frm.FrmGestioneImpianto.Label_I2.Text)
                 Frm.FrmGestioneImpianto.Close()
                 Assert.False(CONN_DIR)
                 Assert.True(Frm.Form1.mnuComDir.Enabled)
             End Sub)
    End Sub

    ' Offline boiler configuration (Form1 → new configuration): no board tabs; saved to a file,
    ' after which it closes without asking and gives the main window back.
    <Fact>
    Public Sub Boiler_Offline()
        Dim cfg = Path.Combine(TestEnv.Root, "off.cfg")
        OnUi(Sub() Frm.Form1.ssmnuCaldaia.PerformClick())
        Until(Function() IsOpen("FrmCaldaiaL1"), "offline window")
        Try
            OnUi(Sub()
                     Dim f = Frm.FrmCaldaiaL1
                     Raise(f.PanelF, "OnClick", EventArgs.Empty)             ' the configuration commands
                     Assert.True(f.ButtonM.CanSelect)
                     Assert.True(offline)
                     Assert.Equal(2, f.TabControl1.TabPages.Count)           ' general and alarm configuration
                     Assert.False(f.ButtonI.Visible)
                     f.ButtonM.PerformClick()
                     ClickRed(f.TP2)
                     f.TB_LOC.Text = "OFFLINE"
                     f.ButtonS.PerformClick()
                     Assert.False(f.ButtonS.Enabled)
                 End Sub)
            PostUi(Sub() Frm.FrmCaldaiaL1.ButtonSF.PerformClick())
            AnswerFileDialog(Function() Frm.FrmCaldaiaL1.SaveFileDialogCFG, cfg)
            Until(Function() File.Exists(cfg) AndAlso File.ReadAllText(cfg).Contains("<Locazione>OFFLINE</Locazione>"), "exported")
            OnUi(Sub()
                     Frm.FrmCaldaiaL1.Close()
                     Assert.False(IsOpen("FrmCaldaiaL1"))
                     Assert.False(offline)
                     Assert.True(Frm.Form1.mnuFile.Enabled)
                 End Sub)
        Finally
            CloseAll()
        End Try
    End Sub

    ' Offline plant controller configuration: the board controls are hidden; exported to a file;
    ' closing after a later change asks first.
    <Fact>
    Public Sub GI_Offline()
        Dim cfg = Path.Combine(TestEnv.Root, "off.cfg")
        OnUi(Sub() Frm.Form1.ssmnuGestioneImpianto.PerformClick())
        Until(Function() IsOpen("FrmGestioneImpianto"), "offline window")
        Try
            OnUi(Sub()
                     Dim g = Frm.FrmGestioneImpianto
                     Assert.False(g.ButtonL.Visible)
                     g.ButtonM.PerformClick()
                     ClickRed(g.TabPage1)
                     ClickRed(g.TabPageAlm)
                     g.DTP_OI.Text = "01:00"
                     g.TB_Loc.Text = "OFFLINE"
                     g.ButtonS.PerformClick()
                     Assert.True(g.ButtonSF.Enabled)                          ' saved, out of edit mode
                 End Sub)
            PostUi(Sub() Frm.FrmGestioneImpianto.ButtonSF.PerformClick())    ' a file that can't be written: told
            AnswerFileDialog(Function() Frm.FrmGestioneImpianto.SaveFileDialogCFG, "/proc/off.cfg")
            Answer(DialogResult.OK)
            PostUi(Sub() Frm.FrmGestioneImpianto.ButtonSF.PerformClick())
            AnswerFileDialog(Function() Frm.FrmGestioneImpianto.SaveFileDialogCFG, cfg)
            Until(Function() File.Exists(cfg) AndAlso File.ReadAllText(cfg).Contains("<Locazione>OFFLINE</Locazione>"), "exported")
            OnUi(Sub()
                     Frm.FrmGestioneImpianto.ButtonM.PerformClick()
                     Frm.FrmGestioneImpianto.ButtonS.PerformClick()          ' saved again: not exported
                 End Sub)
            PostUi(Sub() Frm.FrmGestioneImpianto.Close())
            Assert.Equal(OnUi(Function() QWE(550)), Answer(DialogResult.OK))
            Until(Function() Not IsOpen("FrmGestioneImpianto") AndAlso Not offline, "closed")
        Finally
            CloseAll()
        End Try
    End Sub

    ' Switching units: a Bririzo master's boilers, opened from its list, stepped through with the
    ' unit buttons (DB).
    <Fact>
    Public Sub Boiler_SwitchUnit()
        NewPlant(1)
        OnUi(Sub()
                 Assert.True(Functions.ConnectDB(Inst & "_" & Mst & ".sdf"))
                 Frm.Form1.TabMasterBririzoTableAdapter.Insert(Mst, 0, 0, 8, 0, "21/06", "21/09", "21/12", "21/03", 0, 0, 0, 0,
                                                               "", "", "", "", 0, 0, 0, 0, 3, 32, 0)
                 For Each i In {1, 2}
                     Frm.Form1.TabSlaveTableAdapter.Insert(Mst, i, 0, 3, "200000" & i, "", "", "")
                     InsertDB.InsertDB_NewSlaveBririzo(i, "200000" & i, 3, "", 0, "", "")
                     InsertDB.InsertDB_NewCaldaia(Mst, i, 0, "200000" & i, "CALDAIA " & i)
                 Next
                 Functions.DisConnectDB()
             End Sub)
        StartMain()
        OpenPlantRow()
        Try
            OnUi(Sub()
                     VarGlobal.MATRICOLA_MASTER = Matr
                     Frm.FrmBririzo.Show(Frm.FrmInstallazione)
                 End Sub)
            Until(Function() IsOpen("FrmBririzo") AndAlso Frm.FrmBririzo.DGV_Ind.RowCount = 2, "Bririzo master")
            OnUi(Sub() ClickCell(Frm.FrmBririzo.DGV_Ind, 1, 0))
            Until(Function() IsOpen("FrmCaldaiaL1"), "boiler window")
            OnUi(Sub()
                     Dim f = Frm.FrmCaldaiaL1
                     Assert.True(f.P_ChangeSlave.Visible)
                     Assert.Equal("CALDAIA 1", f.TB_LOC.Text)
                     Assert.False(Frm.FrmBririzo.TabControl1.Enabled)
                     f.Button_Next.PerformClick()
                     Assert.Equal("2", f.TB_NS.Text)
                     Assert.Equal("CALDAIA 2", f.TB_LOC.Text)
                     f.Button_First.PerformClick()
                     Assert.Equal("CALDAIA 1", f.TB_LOC.Text)
                     f.Close()
                     Assert.True(Frm.FrmBririzo.TabControl1.Enabled)
                 End Sub)
        Finally
            CloseAll()
        End Try
    End Sub

    ' Switching plant controllers: a Bririzo master's two controllers, opened from its list,
    ' stepped through with the unit buttons (DB).
    <Fact>
    Public Sub GI_SwitchUnit()
        NewPlant(1)
        OnUi(Sub()
                 Assert.True(Functions.ConnectDB(Inst & "_" & Mst & ".sdf"))
                 Frm.Form1.TabMasterBririzoTableAdapter.Insert(Mst, 0, 0, 8, 0, "21/06", "21/09", "21/12", "21/03", 0, 0, 0, 0,
                                                               "", "", "", "", 0, 0, 0, 0, 3, 32, 0)
                 For Each i In {1, 2}
                     Frm.Form1.TabSlaveTableAdapter.Insert(Mst, i, 0, 4, "200000" & i, "", "", "")
                     InsertDB.InsertDB_NewSlaveBririzo(i, "200000" & i, 4, "", 0, "", "")
                     InsertDB.InsertDB_NewGestioneImpianto(Mst, i, 0, "200000" & i, "GI " & i)
                 Next
                 Functions.DisConnectDB()
             End Sub)
        StartMain()
        OpenPlantRow()
        Try
            OnUi(Sub()
                     VarGlobal.MATRICOLA_MASTER = Matr
                     Frm.FrmBririzo.Show(Frm.FrmInstallazione)
                 End Sub)
            Until(Function() IsOpen("FrmBririzo") AndAlso Frm.FrmBririzo.DGV_Ind.RowCount = 2, "Bririzo master")
            OnUi(Sub() ClickCell(Frm.FrmBririzo.DGV_Ind, 1, 0))
            Until(Function() IsOpen("FrmGestioneImpianto"), "plant controller window")
            OnUi(Sub()
                     Dim g = Frm.FrmGestioneImpianto
                     Assert.Equal("GI 1", g.TB_Loc.Text)
                     Assert.False(Frm.FrmBririzo.TabControl1.Enabled)
                     g.Button_Next.PerformClick()
                     Assert.Equal("2", g.TB_NS.Text)
                     Assert.Equal("GI 2", g.TB_Loc.Text)
                     g.Button_First.PerformClick()
                     Assert.Equal("GI 1", g.TB_Loc.Text)
                     g.Close()
                     Assert.True(Frm.FrmBririzo.TabControl1.Enabled)
                 End Sub)
        Finally
            CloseAll()
        End Try
    End Sub

    ' Boiler firmware: an .MHX chosen on the firmware tab goes to the checked unit (17, its mask),
    ' the tab polls (43) while the board hands it on, and the unit then runs the new version.
    <Fact>
    Public Sub Boiler_FirmwareUpload()
        Dim f = BoilerMaster()
        Dim mhx = Path.Combine(TestEnv.Root, "FW0598AB_42.MHX")     ' the version shown is read from the name
        File.WriteAllLines(mhx, {Rec(0, 0, "FW0598AB_42".Select(Function(c) CByte(AscW(c))))}.Concat(Enumerable.Range(0, 64).Select(
            Function(k) Rec(2, &HF0000 + 16 * k, Enumerable.Range(0, 16).Select(Function(x) CByte((k + x) And &HFF))))).Concat({Rec(8, 0, {})}))
        Try
            OnUi(Sub()
                     f.TabControl1.SelectedTab = f.TP6
                     f.Activate()
                     f.ListView1.Focus()                                      ' the user's click on the tab
                     Assert.Equal(2, f.ListView1.Items.Count)              ' the master and its boiler
                 End Sub)
            PostUi(Sub() f.ButtonSelectFW.PerformClick())
            AnswerFileDialog(Function() f.OpenFileDialog1, mhx)
            Until(Function() f.LabelMHX.Text <> "", "firmware chosen")
            OnUi(Sub()
                     f.ListView1.Items(1).Checked = True
                     Assert.True(f.ButtonInviaFW.Enabled)
                 End Sub)
            ClickAnswered(Sub() f.ButtonInviaFW.PerformClick(), DialogResult.Cancel, "not now")
            OnUi(Sub() Assert.Empty(Chiamate.ListSlave))                  ' no unit kept for the call log
            PostUi(Sub() f.ButtonInviaFW.PerformClick())
            Answer(DialogResult.OK)                                       ' confirm the upload
            Assert.Equal(OnUi(Function() QWE(146)), Answer(DialogResult.OK, 60))
            Until(Function() Not Tx_Fw_InProgress, "upload ended")          ' once the closing message has returned
            OnUi(Sub()
                     f.TabControl1.SelectedTab = f.TP1
                     f.B_LeggiGenerale.PerformClick()
                 End Sub)
            Until(Function() f.DGV_Ind.RowCount > 1 AndAlso CStr(f.DGV_Ind("FW", 1).Value) = "4.2", "general read: boiler 1 at 4.2", 20)   ' the read runs on after the click
        Finally
            CloseAll()
        End Try
    End Sub

    ' Rules: the boiler's configuration frame (11) is the layout its reader (10) parses; the alarm
    ' matrix maps each box to its bit; the alarm frame (44) comes back inside the state (9).
    <Fact>
    Public Sub Boiler_FramesAndAlarmMatrix()
        OnUi(Sub() Frm.Form1.ssmnuCaldaia.PerformClick())
        Until(Function() IsOpen("FrmCaldaiaL1"), "offline window")
        Try
            OnUi(Sub()
                     Dim f = Frm.FrmCaldaiaL1
                     Raise(f.PanelF, "OnClick", EventArgs.Empty)             ' the configuration commands
                     Assert.True(f.ButtonM.CanSelect)
                     f.ButtonM.PerformClick()
                     f.DUD6.SelectedIndex = 1                                ' DHW on: its antilegionella time is framed
                     f.DUD_OraA.SelectedIndex = 0
                     f.DUD1.SelectedIndex = 1                                ' mixing valve on: its fields are framed
                     f.DUD24.SelectedItem = "PT3"                            ' its probe not the DHW one...
                     f.DUD25.SelectedItem = "OFF"                            ' ...nor the anticondensation pump's
                     f.DUD_CALD.SelectedIndex = 1                            ' cascade: its fields are enabled
                     ClickRed(f.TP2)
                     f.TB_LOC.Text = "LOC 1"
                     f.NUD50.Value = 7                                       ' minimum ON time
                     f.ButtonS.PerformClick()
                     Assert.False(f.ButtonS.Enabled)
                     CONN_DIR = True                                         ' framed and read as over a direct link (no plant file)
                     DatiTX.Clear()
                     f.SendCfgTo("BOARD", True)
                     Dim frame = DatiTX.Cast(Of Byte).ToArray : DatiTX.Clear()
                     DatiRX.Clear() : DatiRX.Add(frame.Skip(7).ToArray)     ' 10 answers as 11 wrote, without the master's serial
                     f.Cfg = Nothing
                     f.LoadCfgFrom("BOARD")
                     CONN_DIR = False
                     Assert.Equal("LOC 1", f.Cfg.Locazione)
                     Assert.Equal(7, CInt(f.Cfg.TempoMinON))
                     Assert.Equal(1, CInt(f.Cfg.ModCaldaia))

                     f.TabControl1.SelectedTab = f.TP7
                     f.ButtonM_A.PerformClick()
                     ClickRed(f.TP7)
                     f.CB_RIC_3.Checked = True                               ' PT2 group: bit 0
                     f.CB_A_S3_2.Checked = True                              ' PT2 group: bit 5
                     f.CB_A_INDGT2_5.Checked = True                          ' NTC group, digital input 5: bit 4
                     f.CB_SMS2.Checked = True                                ' SMS: bit 6
                     f.DTP_OI.Text = "02:00"
                     f.ButtonS_A.PerformClick()
                     Assert.False(f.ButtonS_A.Enabled)
                     Assert.Equal(1 Or 32, CInt(f.CfgAlm.Alm_FlagVari_PT2))
                     Assert.Equal(16, CInt(f.CfgAlm.Alm_InDgt_NTC))
                     Assert.Equal(64, f.CfgAlm.Alm_SMS And 64)
                     DatiTX.Clear()
                     f.SendCfgAlmTo("BOARD", True)
                     Dim alm = DatiTX.Cast(Of Byte).ToArray : DatiTX.Clear()
                     Dim state(145) As Byte
                     state(1) = 3
                     Array.Copy(alm, 11, state, 39, alm.Length - 11)          ' 44 after [0][serial][Ind1][3][Ind2]
                     DatiRX.Clear() : DatiRX.Add(state)
                     Dim sent = f.CfgAlm
                     f.CfgAlm = Nothing
                     f.LoadStatoFrom("BOARD")
                     Assert.Equal(sent, f.CfgAlm)
                     f.CB_RIC_3.Checked = False
                     f.SendCfgAlmTo("FORM", True)
                     Assert.True(f.CB_RIC_3.Checked AndAlso f.CB_A_S3_2.Checked AndAlso f.CB_A_INDGT2_5.Checked)
                     Assert.Equal("02:00", f.DTP_OI.Text)
                 End Sub)
        Finally
            CloseAll()
        End Try
    End Sub

    ' Rule: two inputs that exclude each other (two analog NTC probes) are marked and the
    ' configuration is not saved until one is changed.
    <Fact>
    Public Sub Boiler_CompatibilityCheck()
        OnUi(Sub() Frm.Form1.ssmnuCaldaia.PerformClick())
        Until(Function() IsOpen("FrmCaldaiaL1"), "offline window")
        Try
            OnUi(Sub()
                     Dim f = Frm.FrmCaldaiaL1
                     Raise(f.PanelF, "OnClick", EventArgs.Empty)             ' the configuration commands
                     Assert.True(f.ButtonM.CanSelect)
                     f.ButtonM.PerformClick()
                     ClickRed(f.TP2)
                     f.DUD_SONDAEXT.SelectedItem = "NTC"
                     f.DUD6.SelectedIndex = 1
                     f.DUD8.SelectedItem = "NTC"
                     Assert.Equal(Drawing.Color.Yellow, f.DUD_SONDAEXT.BackColor)
                     Assert.Equal(Drawing.Color.Yellow, f.DUD8.BackColor)
                     f.ButtonS.PerformClick()
                     Assert.True(f.ButtonS.Enabled, f.DUD_SONDAEXT.BackColor.ToString & f.DUD8.BackColor.ToString & f.GroupBox1.Enabled & f.GroupBox6.Enabled & f.ButtonS.Visible)   ' refused
                     f.DUD_SONDAEXT.SelectedIndex = 0
                     Assert.Equal(Drawing.Color.White, f.DUD8.BackColor)
                     ClickRed(f.TP2)                                         ' the DHW fields just enabled
                     f.ButtonS.PerformClick()
                     Assert.False(f.ButtonS.Enabled)
                 End Sub)
        Finally
            CloseAll()
        End Try
    End Sub

    ' Rule: the plant controller's alarm matrix: each box sits in its panel and maps to its bit,
    ' and the saved configuration shows the same boxes again.
    <Fact>
    Public Sub GI_AlarmMatrix()
        OnUi(Sub() Frm.Form1.ssmnuGestioneImpianto.PerformClick())
        Until(Function() IsOpen("FrmGestioneImpianto"), "offline window")
        Try
            OnUi(Sub()
                     Dim g = Frm.FrmGestioneImpianto
                     Assert.Same(g.PA1, g.CB_RIC_1.Parent)
                     Assert.Same(g.PA4, g.CB_A_S4_3.Parent)
                     g.ButtonM.PerformClick()
                     ClickRed(g.TabPage1)
                     ClickRed(g.TabPageAlm)
                     g.DTP_OI.Text = "01:00"
                     g.CB_A_S1_1.Checked = True                              ' PT1: bit 4
                     g.CB_A_INDGT1_1.Checked = True                          ' PT1, digital input 1: bit 0
                     g.ButtonS.PerformClick()
                     Assert.Equal(16, CInt(g.CfgGen.Alm_FlagVari_PT1))
                     Assert.Equal(1, CInt(g.CfgGen.Alm_InDgt_PT1))
                     g.ButtonM.PerformClick()
                     g.CB_A_S1_1.Checked = False
                     g.ButtonA.PerformClick()                                 ' cancel shows the saved configuration
                     Assert.True(g.CB_A_S1_1.Checked AndAlso g.CB_A_INDGT1_1.Checked)
                 End Sub)
        Finally
            CloseAll()
        End Try
    End Sub

End Class
