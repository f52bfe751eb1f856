''' <summary>
''' The Bririzo master window FrmBririzo and its unit windows FrmContabilizzazione, FrmClima,
''' FrmMBUS (and their dialogs), as the program opens them: Form1's plant list, the plant record
''' FrmInstallazione and its master button, then the forms' own controls, against the stand-in
''' board.
''' </summary>
Public Class BririzoTests

    Private Const Inst As String = "1234567", Mst As String = "7654321", Matr As String = "0000042"

    ''' <summary>A Bririzo master with a metering unit (1), a climate unit (2) and an M-Bus meter (3).</summary>
    Private Const Board As String = "<board matricola=""0000042"" masterType=""1"" device=""0"" fw=""5.3.14"" idMaster=""7654321"" idInst=""1234567"">" &
        "<slave ind1=""1"" type=""1"" serial=""0000011"" fw=""2.1"" sms=""SMS0011"" />" &
        "<slave ind1=""2"" type=""2"" serial=""0000012"" fw=""3.2"" sms=""SMS0012"" alarm=""4"" />" &
        "<slave ind1=""3"" type=""5"" serial=""0000013"" fw=""1.0"" />" &
        "<alarm date=""2024-05-17 10:30"" ind1=""2"" ind2=""2"" code=""4"" /></board>"

    Public Sub New()
        TestEnv.InitFolders()
    End Sub

    ''' <summary>
    ''' A Bririzo plant file as FrmInstallazione leaves it once its master is a Bririzo master; with
    ''' units as the master's address list reports them: 1 metering, 2 climate, 3 M-Bus meter.
    ''' </summary>
    Private Shared Sub NewBririzoPlant(ByVal units As Boolean, Optional ByVal seed As Action = Nothing)
        Dim name = TestEnv.NewPlantFile(Inst, Mst)
        OnUi(Sub()
                 Assert.True(Functions.ConnectDB(name))
                 Frm.Form1.TabInstallazioneTableAdapter.Insert(Inst, Mst)
                 Frm.Form1.TabInstallazioneTableAdapter.Fill(Frm.Form1.DatabaseDataSet.TabInstallazione)
                 Dim am As New DatabaseDataSet.TabAnagraficaMasterDataTable
                 Dim r = am.NewRow()
                 For Each c As DataColumn In am.Columns
                     r(c) = If(c.DataType Is GetType(String), "", If(c.DataType Is GetType(Date), CObj(#1/1/2024#), 0))
                 Next
                 r("IDMaster") = Mst : r("TipoMaster") = 1 : r("Matricola") = Matr : r("Comunicazione") = "USB"
                 am.Rows.Add(r)
                 Frm.Form1.TabAnagraficaMasterTableAdapter.Update(am)
                 Frm.Form1.TabMasterBririzoTableAdapter.Insert(Mst, 0, 0, 8, 0, "21/06", "21/09", "21/12", "21/03", 0, 0, 0, 0,
                                                               "", "", "", "", 0, 0, 0, 0, 3, 32, 0)
                 If units Then
                     For Each u In {Tuple.Create(1, 1, "0000011"), Tuple.Create(2, 2, "0000012"), Tuple.Create(3, 5, "0000013")}
                         Frm.Form1.TabSlaveTableAdapter.Insert(Mst, u.Item1, 0, u.Item2, u.Item3, "", "", "")
                         InsertDB.InsertDB_NewSlaveBririzo(u.Item1, u.Item3, u.Item2, "", 0, "", "")
                     Next
                 End If
                 If seed IsNot Nothing Then seed()
                 Functions.DisConnectDB()
             End Sub)
    End Sub

    ''' <summary>
    ''' Starts the program's main window on the test folders and opens the plant from its list as a
    ''' double click does; then the master window as FrmInstallazione's master button does (reading
    ''' the master from the board), or, with no board, as it does once the master is read.
    ''' </summary>
    Private Shared Sub OpenBririzo(Optional ByVal units As Boolean = False, Optional ByVal board As String = Board, Optional ByVal seed As Action = Nothing)
        NewBririzoPlant(units, seed)
        Try
            ShowMain(1)
            OnUi(Sub() DoubleClickPlant(0))
            Assert.True(WaitFor(Function() FindForm("FrmInstallazione") IsNot Nothing))
            If board Is Nothing Then
                OnUi(Sub()
                         VarGlobal.MATRICOLA_MASTER = Matr
                         Frm.FrmBririzo.Show(Frm.FrmInstallazione)
                     End Sub)
            Else
                StartBoard(board)
                PostUi(Sub() Frm.FrmInstallazione.ButtonMaster.PerformClick())
            End If
            If Not WaitFor(Function() IsOpen("FrmBririzo") AndAlso Frm.FrmBririzo.Visible, 20) Then Assert.True(False, "master window (open: " & OpenWindows() & ")")
        Catch
            CloseAll()
            Throw
        End Try
    End Sub

    ''' <summary>Starts the program's main window, or points it, at the test's DB folder.</summary>
    Private Shared Sub ShowMain(ByVal plants As Integer)
        TestEnv.ShowMain()
        Assert.True(WaitFor(Function() Frm.Form1.DGV.RowCount = plants AndAlso Frm.Form1.DGV.Enabled))
    End Sub

    ''' <summary>Presses a button that talks to the board, answers its questions in turn and waits until it is over.</summary>
    Private Shared Sub Run(ByVal b As Func(Of Button), ParamArray answers As DialogResult())
        Assert.True(WaitFor(Function() Not Seriale.SendingCommand, 60))
        Dim done = PostUi(Sub() b().PerformClick())
        For Each a In answers
            Assert.NotNull(AnswerMessageBox(a, 30))
        Next
        If Not WaitFor(done, 60) Then Assert.Equal("", OnUi(Function() String.Join("|", Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType.Name.Contains("MessageBox")).Select(Function(x) CStr(x.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(x))))))
    End Sub

    ''' <summary>LEGGI: the address table as the master has it.</summary>
    Private Shared Sub ReadBack()
        Run(Function() Frm.FrmBririzo.B_Leggi, DialogResult.Yes)
    End Sub

    ''' <summary>A left click on a grid cell.</summary>
    Private Shared Sub ClickCell(ByVal g As DataGridView, ByVal col As String, ByVal row As Integer)
        g.CurrentCell = g(col, row)
        Raise(g, "OnCellMouseUp", New DataGridViewCellMouseEventArgs(g.Columns(col).Index, row, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)))
    End Sub

    ''' <summary>A left mouse click in the middle of a grid cell, as the grid receives it; its edit is committed as when the focus leaves.</summary>
    Private Shared Sub MouseClickCell(ByVal g As DataGridView, ByVal col As Integer, ByVal row As Integer)
        Dim r = g.GetCellDisplayRectangle(col, row, False)
        For Each m In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            Raise(g, m, New MouseEventArgs(MouseButtons.Left, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0))
        Next
        g.CommitEdit(DataGridViewDataErrorContexts.Commit)
    End Sub

    ''' <summary>Text typed into a grid cell's editing control and ended with Enter.</summary>
    Private Shared Sub TypeInCell(ByVal g As DataGridView, ByVal col As Integer, ByVal row As Integer, ByVal text As String)
        g.CurrentCell = g(col, row)
        g.BeginEdit(True)
        g.EditingControl.Text = text
        g.EditingControl.PreProcessMessage(Message.Create(g.EditingControl.Handle, &H100, New IntPtr(Keys.Enter), IntPtr.Zero))
    End Sub

    ''' <summary>Closes the unit windows, the master window and the plant record.</summary>
    Private Shared Sub CloseAll()
        For i = 1 To 5
            If AnswerMessageBox(DialogResult.Cancel, 0.3) Is Nothing Then Exit For
        Next
        OnUi(Sub()
                 VarGlobal.NoClose = False
                 For Each n In {"FrmModConsSlave", "FrmConsumiSlave", "FrmChangeMbus", "FrmContabilizzazione", "FrmClima", "FrmMBUS", "FrmBririzo"}
                     If IsOpen(n) Then Application.OpenForms(n).Close()
                 Next
                 If IsOpen("FrmInstallazione") Then Frm.FrmInstallazione.Close()
             End Sub)
    End Sub

    ' Address table in the database: a unit added from the input boxes, then deleted (DB only).
    <Fact>
    Public Sub AddressTable_AddAndDeleteFromDB()
        OpenBririzo(board:=Nothing)
        Try
            ' An address above 255 is refused by the check, not by an error that closes the window.
            Dim added = PostUi(Sub()
                                   Frm.FrmBririzo.TB_I.Text = "300"
                                   Frm.FrmBririzo.TB_M.Text = "78"
                                   Frm.FrmBririzo.B_Aggiungi.PerformClick()
                               End Sub)
            Assert.Null(AnswerMessageBox(DialogResult.OK, 2))
            Assert.True(WaitFor(added))
            Assert.True(OnUi(Function() IsOpen("FrmBririzo")))
            OnUi(Sub()
                     Dim f = Frm.FrmBririzo
                     Assert.Equal(0, f.DGV_Ind.RowCount)
                     f.TB_I.Text = "4"
                     f.TB_M.Text = "77"
                     f.B_Aggiungi.PerformClick()
                     Assert.Equal(1, f.DGV_Ind.RowCount)
                     Assert.Equal("0000077", f.DGV_Ind("Matricola", 0).Value)
                     Assert.Equal("1", CStr(Frm.Form1.DGV("C5", 0).Value))
                     f.DGV_Ind("C_Sel", 0).Value = True
                 End Sub)
            PostUi(Sub() Frm.FrmBririzo.B_EliminaSelDB.PerformClick())
            Assert.NotNull(AnswerMessageBox(DialogResult.Yes))
            Assert.True(WaitFor(Function() Frm.FrmBririzo.DGV_Ind.RowCount = 0))
            OnUi(Sub() Assert.Equal("0", CStr(Frm.Form1.DGV("C5", 0).Value)))
        Finally
            CloseAll()
        End Try
    End Sub

    ' A unit's window opens from its address link by type and gives the tabs back on close.
    <Fact>
    Public Sub AddressTable_OpensUnitWindows()
        OpenBririzo(True, Nothing)
        Try
            OnUi(Sub()
                     Dim f = Frm.FrmBririzo
                     Assert.Equal(3, f.DGV_Ind.RowCount)
                     ClickCell(f.DGV_Ind, "IndSlave1", 0)
                     Assert.False(f.TabControl1.Enabled)
                 End Sub)
            Assert.True(WaitFor(Function() IsOpen("FrmContabilizzazione") AndAlso Frm.FrmContabilizzazione.Visible))
            OnUi(Sub()
                     Assert.Equal("0000011", Frm.FrmContabilizzazione.Cfg.Matricola)
                     Frm.FrmContabilizzazione.Close()
                     Assert.True(Frm.FrmBririzo.TabControl1.Enabled)
                     ClickCell(Frm.FrmBririzo.DGV_Ind, "IndSlave1", 1)
                 End Sub)
            Assert.True(WaitFor(Function() IsOpen("FrmClima") AndAlso Frm.FrmClima.Visible))
            OnUi(Sub()
                     Assert.Equal("0000012", Frm.FrmClima.Cfg.Matricola)
                     Frm.FrmClima.Close()
                     ClickCell(Frm.FrmBririzo.DGV_Ind, "IndSlave1", 2)
                 End Sub)
            Assert.True(WaitFor(Function() IsOpen("FrmMBUS") AndAlso Frm.FrmMBUS.Visible))
            OnUi(Sub()
                     Assert.Equal("0000013", Frm.FrmMBUS.LMatr.Text)
                     Frm.FrmMBUS.Close()
                     Assert.True(Frm.FrmBririzo.TabControl1.Enabled)
                 End Sub)
        Finally
            CloseAll()
        End Try
    End Sub

    ' LEGGI takes the address table from the master (6), LEGGI GENERALE each unit's data (37),
    ' AGGIORNA DATABASE each unit's configuration (10, 54) into the database.
    <Fact>
    Public Sub AddressTable_ReadBackGeneralReadAndUpdateDB()
        OpenBririzo()
        Try
            ReadBack()
            OnUi(Sub()
                     Dim f = Frm.FrmBririzo
                     Assert.Equal({"1:0000011:1:SMS0011", "2:0000012:2:SMS0012", "3:0000013:5:"},
                                  Enumerable.Range(0, f.DGV_Ind.RowCount).Select(Function(r) f.DGV_Ind("IndSlave1", r).Value & ":" & f.DGV_Ind("Matricola", r).Value & ":" & f.DGV_Ind("Tipo", r).Value & ":" & f.DGV_Ind("CodiceSMS", r).Value).ToArray)
                     Assert.Equal(3, Frm.Form1.TabSlaveBririzoTableAdapter.GetData.Count)
                 End Sub)
            Run(Function() Frm.FrmBririzo.B_LeggiGenerale)
            OnUi(Sub() Assert.Equal({"2.1", "3.2", "1.0"}, Enumerable.Range(0, 3).Select(Function(r) CStr(Frm.FrmBririzo.DGV_Ind("FWSlave", r).Value)).ToArray))
            Run(Function() Frm.FrmBririzo.B_AggiornaDB, DialogResult.OK)
            OnUi(Sub() Assert.Equal("3.2", Frm.Form1.DatabaseDataSet.TabSlaveBririzo.First(Function(r) r.IndSlave1 = 2).FWSlave))
        Finally
            CloseAll()
        End Try
    End Sub

    ' Location, tenant and SMS code: edited in the grid, saved (DB), sent to the units (45); the
    ' general read brings them back from the master.
    <Fact>
    Public Sub AddressTable_EditSaveAndSendTexts()
        OpenBririzo()
        Try
            ReadBack()
            OnUi(Sub()
                     Dim f = Frm.FrmBririzo
                     Raise(f.Panel_PIU_dati, "OnClick", EventArgs.Empty)
                     f.B_Modifica.PerformClick()
                     f.DGV_Ind("Locazione", 0).Value = "Scala A"
                     f.DGV_Ind("Inquilino", 0).Value = "Rossi"
                     f.B_Salva.PerformClick()
                     Assert.Equal("Scala A|Rossi", Frm.Form1.DatabaseDataSet.TabSlaveBririzo.Where(Function(r) r.IndSlave1 = 1).Select(Function(r) r.Locazione & "|" & r.Inquilino).First)
                 End Sub)
            Run(Function() Frm.FrmBririzo.B_Invia_Dati)
            OnUi(Sub()
                     Assert.Equal(Color.YellowGreen, Frm.FrmBririzo.DGV_Ind("Locazione", 1).Style.BackColor)
                     Frm.FrmBririzo.DGV_Ind("Locazione", 0).Value = ""
                 End Sub)
            Run(Function() Frm.FrmBririzo.B_LeggiGenerale)
            OnUi(Sub() Assert.Equal("Scala A|Rossi|SMS0011", Frm.FrmBririzo.DGV_Ind("Locazione", 0).Value & "|" & Frm.FrmBririzo.DGV_Ind("Inquilino", 0).Value & "|" & Frm.FrmBririzo.DGV_Ind("CodiceSMS", 0).Value))
        Finally
            CloseAll()
        End Try
    End Sub

    ' Address table written to the master: all of it (8 per slot, then 6 until the units answer,
    ' which gives their types), one selected unit (8 query), one removed from the master (8 delete).
    <Fact>
    Public Sub AddressTable_WriteAllSelectedAndRemove()
        OpenBririzo()
        Try
            OnUi(Sub()
                     Dim f = Frm.FrmBririzo
                     f.TB_I.Text = "1"
                     f.TB_M.Text = "11"
                     f.B_Aggiungi.PerformClick()
                 End Sub)
            Run(Function() Frm.FrmBririzo.B_Invia, DialogResult.Yes, DialogResult.OK)
            OnUi(Sub()
                     Dim f = Frm.FrmBririzo
                     Assert.Equal("1:SMS0011", f.DGV_Ind("Tipo", 0).Value & ":" & f.DGV_Ind("CodiceSMS", 0).Value)
                     f.TB_I.Text = "2"
                     f.TB_M.Text = "12"
                     f.B_Aggiungi.PerformClick()
                     f.DGV_Ind("C_Sel", 1).Value = True
                 End Sub)
            Run(Function() Frm.FrmBririzo.B_InviaSel, DialogResult.Yes)
            OnUi(Sub()
                     Assert.Equal("2", CStr(Frm.FrmBririzo.DGV_Ind("Tipo", 1).Value))
                     Assert.Equal(2, Frm.Form1.TabSlaveBririzoTableAdapter.GetData.Count)
                 End Sub)
            Run(Function() Frm.FrmBririzo.B_EliminaSel_Board, DialogResult.Yes)
            OnUi(Sub() Assert.Equal({"1"}, Enumerable.Range(0, Frm.FrmBririzo.DGV_Ind.RowCount).Select(Function(r) CStr(Frm.FrmBririzo.DGV_Ind("IndSlave1", r).Value)).ToArray))
            ReadBack()
            OnUi(Sub() Assert.Equal({"1"}, Enumerable.Range(0, Frm.FrmBririzo.DGV_Ind.RowCount).Select(Function(r) CStr(Frm.FrmBririzo.DGV_Ind("IndSlave1", r).Value)).ToArray))
        Finally
            CloseAll()
        End Try
    End Sub

    ' Export of the address table to a CSV file; change of an M-Bus concentrator's serial.
    <Fact>
    Public Sub AddressTable_ExportAndChangeConcentrator()
        OpenBririzo()
        Try
            ReadBack()
            Dim csv = Path.Combine(TestEnv.Root, "ind.csv")
            OnUi(Sub() Frm.Form1.SaveFileDialog1.InitialDirectory = TestEnv.Root)
            PostUi(Sub() Frm.FrmBririzo.B_Esporta.PerformClick())
            AnswerFileDialog(Function() Frm.Form1.SaveFileDialog1, csv)
            Assert.NotNull(AnswerMessageBox(DialogResult.OK))
            Assert.Equal(4, File.ReadAllLines(csv).Count(Function(l) l <> ""))
            Assert.Contains("0000012", File.ReadAllLines(csv)(2))
            OnUi(Sub() Frm.FrmBririzo.B_NewMbus.PerformClick())
            Assert.True(WaitFor(Function() IsOpen("FrmChangeMbus")))
            PostUi(Sub()
                       Assert.Equal("0000013", Frm.FrmChangeMbus.ComboBox1.Text)
                       Frm.FrmChangeMbus.TB_M.Text = "99"
                       Frm.FrmChangeMbus.ButtonOK.PerformClick()
                   End Sub)
            Assert.NotNull(AnswerMessageBox(DialogResult.OK))
            Assert.True(WaitFor(Function() Not IsOpen("FrmChangeMbus")))
            OnUi(Sub()
                     Assert.Equal("0000099", Frm.FrmBririzo.DGV_Ind("Matricola", 2).Value)
                     Assert.True(CBool(Frm.FrmBririzo.DGV_Ind("C_Sel", 2).Value))
                     Assert.Equal("0000099", Frm.Form1.TabSlaveBririzoTableAdapter.GetData.First(Function(r) r.IndSlave1 = 3).Matricola)
                 End Sub)
        Finally
            CloseAll()
        End Try
    End Sub

    ' Forcing of the units (TP3): outputs on for a time (12), off (12), state read back (24).
    <Fact>
    Public Sub Forcing_UnitsOnOffAndState()
        OpenBririzo()
        Try
            ' Entered first with no units: the override controls are off until units are there.
            OnUi(Sub()
                     Dim f = Frm.FrmBririzo
                     f.TabControl1.SelectedTab = f.TP3
                     Raise(f.TP3, "OnEnter", EventArgs.Empty)
                     Assert.False(f.GroupBox6.Enabled)
                     f.TabControl1.SelectedTab = f.TP1
                 End Sub)
            ReadBack()
            OnUi(Sub()
                     Dim f = Frm.FrmBririzo
                     f.TabControl1.SelectedTab = f.TP3
                     Raise(f.TP3, "OnEnter", EventArgs.Empty)
                     Assert.Equal(2, f.DGV_Forz.RowCount)
                     Assert.True(f.GroupBox6.Enabled)
                     f.DGV_Forz("Col_Check", 1).Value = True
                     f.CB1.Checked = True
                     f.CB3.Checked = True
                     f.DTP_FM.Value = #4/20/2010 12:01:00 AM#
                 End Sub)
            Run(Function() Frm.FrmBririzo.BF_ON)
            OnUi(Sub()
                     Dim g = Frm.FrmBririzo.DGV_Forz
                     Assert.Equal({Color.Khaki, Color.Khaki, Color.White}, {g("Col_UscitaProgF1", 1).Style.BackColor, g("Col_Pompa", 1).Style.BackColor, g("Col_UscitaProgF1", 0).Style.BackColor})
                 End Sub)
            Run(Function() Frm.FrmBririzo.BF_OFF)
            OnUi(Sub() Assert.Equal(Color.White, Frm.FrmBririzo.DGV_Forz("Col_Pompa", 1).Style.BackColor))
            Run(Function() Frm.FrmBririzo.Button3)
            OnUi(Sub() Assert.Equal({"OFF", "OFF"}, {CStr(Frm.FrmBririzo.DGV_Forz("Col_UscitaProgF1", 0).Value), CStr(Frm.FrmBririzo.DGV_Forz("Col_Pompa", 1).Value)}))
        Finally
            CloseAll()
        End Try
    End Sub

    ' Master configuration: edited and saved (DB), sent (36/2) and read back (35/2) with the master
    ' status (41); the clock is set (20) and read back; restart (12 FF); forcing of the master
    ' output (12) for a time, then stopped.
    <Fact>
    Public Sub MasterConfig_SendReadClockRestartAndOutput()
        OpenBririzo()
        Try
            OnUi(Sub()
                     Dim f = Frm.FrmBririzo
                     f.TabControl1.SelectedTab = f.TP2
                     f.ButtonM.PerformClick()
                     f.NUD_PC.Value = 9.5D
                     f.OutLed.BackColor = Color.DarkGreen
                     Raise(f.OutLed, "OnClick", EventArgs.Empty)
                     f.ButtonS.PerformClick()
                     Assert.Equal(9.5F, Frm.Form1.DatabaseDataSet.TabMasterBririzo(0).PotereCalorifico)
                     Assert.Equal(16, Frm.Form1.DatabaseDataSet.TabMasterBririzo(0).IO And 16)
                 End Sub)
            Run(Function() Frm.FrmBririzo.ButtonI)
            OnUi(Sub()
                     Frm.Form1.TabMasterBririzoTableAdapter.Update(Mst, 0, 0, 8, 0, "21/06", "21/09", "21/12", "21/03", 0, 0, 0, 0, "", "", "", "", 0, 0, 0, 0, 3, 32, 0, Mst)
                     Frm.Form1.TabMasterBririzoTableAdapter.Fill(Frm.Form1.DatabaseDataSet.TabMasterBririzo)
                 End Sub)
            Run(Function() Frm.FrmBririzo.ButtonL)
            OnUi(Sub()
                     Dim f = Frm.FrmBririzo
                     Assert.Equal(9.5F, Frm.Form1.DatabaseDataSet.TabMasterBririzo(0).PotereCalorifico)
                     Assert.Equal(9.5D, f.NUD_PC.Value)
                     Assert.Equal(Color.Lime, f.OutLed.BackColor)
                     f.DTP_DataOra_PC.Value = #3/1/2024 8:15:00 AM#
                 End Sub)
            Run(Function() Frm.FrmBririzo.ButtonClock)
            OnUi(Sub() Assert.Equal("01/03/2024 08:15", Frm.FrmBririzo.LabelDataOraScheda.Text))
            Run(Function() Frm.FrmBririzo.Button1, DialogResult.Yes)
            OnUi(Sub()
                     Frm.FrmBririzo.FS.SelectedIndex = 1
                     Frm.FrmBririzo.DTP1.Value = #4/20/2010 12:01:00 AM#
                 End Sub)
            Run(Function() Frm.FrmBririzo.BF_Start)
            OnUi(Sub() Assert.Equal(Color.Khaki, Frm.FrmBririzo.L5.BackColor))
            Run(Function() Frm.FrmBririzo.BF_Stop)
            OnUi(Sub() Assert.Equal(Color.White, Frm.FrmBririzo.L5.BackColor))
        Finally
            CloseAll()
        End Try
    End Sub

    ''' <summary>Edits the climate unit's configuration into a valid one (date, set points) and saves it.</summary>
    Private Shared Sub SaveClimaConfig(ByVal f As FrmClima)
        f.ButtonM.PerformClick()
        f.BL1.BackColor = Color.Lime
        f.DTP1.Value = #3/1/2024#
        f.DTP1.Value = #3/1/2024#
        f.NUD1.Value = 45
        f.NUD2.Value = 2
        f.ButtonS.PerformClick()
    End Sub

    ''' <summary>Comunicazione diretta to the metering unit on the port; returns once its window has read it.</summary>
    Private Shared Sub OpenContabDirect()
        PostUi(Sub() Frm.Form1.mnuComDir.PerformClick())
        Assert.NotNull(AnswerMessageBox(DialogResult.OK))
        Assert.True(WaitFor(Function() IsOpen("FrmContabilizzazione") AndAlso Frm.FrmContabilizzazione.Visible AndAlso Not Seriale.SendingCommand, 20))
    End Sub

    ''' <summary>Opens the window of the unit on row r of the address table, as its link does.</summary>
    Private Shared Sub OpenUnit(ByVal r As Integer, ByVal name As String)
        OnUi(Sub() ClickCell(Frm.FrmBririzo.DGV_Ind, "IndSlave1", r))
        Assert.True(WaitFor(Function() IsOpen(name) AndAlso Application.OpenForms(name).Visible))
    End Sub

    ' Metering unit: configuration edited and saved (DB), sent (11) and read back (10); status
    ' (9); output F1 forced (12); restart (12 FF).
    <Fact>
    Public Sub Contab_ConfigStatusForcingAndRestart()
        OpenBririzo()
        Try
            ReadBack()
            OpenUnit(0, "FrmContabilizzazione")
            OnUi(Sub()
                     Dim f = Frm.FrmContabilizzazione
                     f.ButtonM.PerformClick()
                     f.TB10.Text = "Scala B"
                     f.DateTimePicker1.Value = #3/1/2024#
                     f.DateTimePicker1.Value = #3/1/2024#
                     f.ButtonS.PerformClick()
                     Assert.Equal("Scala B|01/03/2024", Frm.Form1.TabSlaveBririzoTableAdapter.GetData.Where(Function(r) r.IndSlave1 = 1).Select(Function(r) r.Locazione & "|" & r.DataInstCont).First)
                     f.TB10.Text = ""
                 End Sub)
            Run(Function() Frm.FrmContabilizzazione.ButtonI)
            OnUi(Sub()
                     Dim f = Frm.FrmContabilizzazione
                     Assert.Equal("Scala B|01/03/2024|2.1", f.TB10.Text & "|" & f.Cfg.DataInstCont & "|" & f.TB6.Text)
                     f.TabControl1.SelectedTab = f.TP2
                 End Sub)
            Run(Function() Frm.FrmContabilizzazione.ButtonLS)
            OnUi(Sub()
                     Dim f = Frm.FrmContabilizzazione
                     Assert.Equal("OFF", f.L2_F1.Text)
                     f.CB6.Checked = True
                     f.DUD14.SelectedIndex = f.DUD14.Items.IndexOf("ON")
                     f.DTPF.Value = #4/20/2010 12:02:00 AM#
                 End Sub)
            Run(Function() Frm.FrmContabilizzazione.BF_ON)
            OnUi(Sub() Assert.Equal(Color.Khaki, Frm.FrmContabilizzazione.L2_F1.BackColor))
            Run(Function() Frm.FrmContabilizzazione.Button3, DialogResult.Yes)
        Finally
            CloseAll()
        End Try
    End Sub

    ' Climate unit, weekly timetable: the zone's programme is read (43) and shown, a half hour is
    ' changed in the grid and the programme sent (42) in its two-bit encoding; read again, the
    ' board gives back what was sent.
    <Fact>
    Public Sub Clima_WeeklyTimetable()
        ' Monday: 00:00-01:00 level 1, 01:00-01:30 level 2 (four half hours a byte, two bits each).
        OpenBririzo(board:=Board.Replace("</board>", "<image key=""42/2/0/1"" hex=""25"" /></board>"))
        Try
            ReadBack()
            OpenUnit(1, "FrmClima")
            OnUi(Sub()
                     Dim f = Frm.FrmClima
                     SaveClimaConfig(f)
                     Assert.Equal("", String.Join(",", {f.LabelDate, f.LB2, f.LB11, f.NUD1, f.NUD2, f.NUD3, f.NUD4, f.NUD5, f.NUD6, f.NUD7, f.NUD8, f.NUD15, f.NUD16, f.DUDT}.Where(Function(c) c.BackColor = Color.Red).Select(Function(c) c.Name & "=" & c.Text)))
                     Assert.False(f.ButtonS.Enabled)
                     f.TabControl1.SelectedTab = f.TP3
                     Assert.Same(f.TP3, f.TabControl1.SelectedTab)
                 End Sub)
            Run(Function() Frm.FrmClima.ButtonKPO_L)
            Dim level = Function(day As Integer, slot As Integer) OnUi(Function() Frm.FrmClima.Panel2.Controls.Find("P" & Format(day, "00") & "_" & Format(slot, "00"), True)(0).Controls.Cast(Of Label).Count(Function(l) l.BackColor <> Color.Transparent))
            Assert.Equal({1, 1, 2, 0}, {level(1, 1), level(1, 2), level(1, 3), level(1, 4)})
            OnUi(Sub()
                     Dim p = Frm.FrmClima.Panel2.Controls.Find("P01_04", True)(0)
                     Raise(p.Controls(0), "OnClick", EventArgs.Empty)                  ' 0 -> 1
                     Raise(p.Controls(0), "OnClick", EventArgs.Empty)                  ' 1 -> 2
                 End Sub)
            Run(Function() Frm.FrmClima.ButtonKPO_I, DialogResult.No)
            OnUi(Sub() Raise(Frm.FrmClima.Panel2.Controls.Find("P01_04", True)(0).Controls(0), "OnClick", EventArgs.Empty))
            Run(Function() Frm.FrmClima.ButtonKPO_L)
            Assert.Equal({1, 1, 2, 2}, {level(1, 1), level(1, 2), level(1, 3), level(1, 4)})
            OnUi(Sub() Assert.Equal({&HA5, 0}, {CInt(DatiRX(0)(0)), CInt(DatiRX(0)(1))}))
        Finally
            CloseAll()
        End Try
    End Sub

    ' Metering unit by direct connection (Comunicazione diretta, no plant): the unit's window
    ' opens on the unit's own configuration (22, 10); its status is read (9) and its consumption
    ' counters corrected (FrmModConsSlave, 28); closing it ends the connection.
    <Fact>
    Public Sub Contab_DirectConsumptionCorrection()
        ShowMain(0)
        StartBoard("<board matricola=""0000077"" masterType=""1"" device=""1"" fw=""2.1"" />")
        Try
            OpenContabDirect()
            OnUi(Sub()
                     Assert.True(CONN_DIR)
                     Assert.Equal("0000077", Frm.FrmContabilizzazione.TB4.Text)
                     Frm.FrmContabilizzazione.TabControl1.SelectedTab = Frm.FrmContabilizzazione.TP2
                 End Sub)
            Run(Function() Frm.FrmContabilizzazione.ButtonLS)
            Run(Function() Frm.FrmContabilizzazione.ButtonMC)
            Assert.True(WaitFor(Function() IsOpen("FrmModConsSlave")))
            OnUi(Sub()
                     Assert.Equal("0", Frm.FrmModConsSlave.TB1.Text)
                     Frm.FrmModConsSlave.TB1.Text = "123"
                     Frm.FrmModConsSlave.TB4.Text = "2:30"
                 End Sub)
            Run(Function() Frm.FrmModConsSlave.ButtonI, DialogResult.Yes, DialogResult.OK)
            OnUi(Sub()
                     Assert.False(IsOpen("FrmModConsSlave"))
                     Assert.Equal("123|02 : 30", Frm.FrmContabilizzazione.L10.Text & "|" & Frm.FrmContabilizzazione.L98.Text)
                     Frm.FrmContabilizzazione.Close()
                     Assert.False(CONN_DIR)
                     Assert.True(Frm.Form1.mnuComDir.Enabled)
                 End Sub)
        Finally
            CloseAll()
        End Try
    End Sub

    ' Moving between the metering units of the plant (DB), and the configuration sent to one copied
    ' to the other (P_SS: 25 with the light frame, then 10 read back).
    <Fact>
    Public Sub Contab_MoveBetweenUnitsAndCopyConfig()
        OpenBririzo(board:=Board.Replace("</board>", "<slave ind1=""4"" type=""1"" serial=""0000014"" fw=""2.1"" /></board>"))
        Try
            ReadBack()
            OpenUnit(0, "FrmContabilizzazione")
            OnUi(Sub()
                     Dim f = Frm.FrmContabilizzazione
                     f.Button_Next.PerformClick()
                     Assert.Equal("0000014", f.TB4.Text)
                     f.Button_First.PerformClick()
                     Assert.Equal("0000011", f.TB4.Text)
                     f.ButtonM.PerformClick()
                     f.DateTimePicker1.Value = #3/1/2024#
                     f.DateTimePicker1.Value = #3/1/2024#
                     f.TB12.Text = "Nota"
                     f.DUD1.SelectedIndex = 1
                     f.ButtonS.PerformClick()
                     Assert.False(f.ButtonS.Enabled)
                 End Sub)
            Run(Function() Frm.FrmContabilizzazione.ButtonI, DialogResult.Yes)
            OnUi(Sub()
                     Assert.True(Frm.FrmContabilizzazione.P_SS.Visible)
                     Assert.Equal(1, Frm.FrmContabilizzazione.DGV_SS.RowCount)
                 End Sub)
            Run(Function() Frm.FrmContabilizzazione.Button1, DialogResult.OK)
            OnUi(Sub()
                     Assert.False(Frm.FrmContabilizzazione.P_SS.Visible)
                     Assert.Equal("Nota", Frm.Form1.TabSlaveBririzoTableAdapter.GetData.First(Function(r) r.IndSlave1 = 4).Note)
                 End Sub)
        Finally
            CloseAll()
        End Try
    End Sub

    ''' <summary>A firmware file (S-records) whose S0 name is the given firmware name.</summary>
    Private Shared Function MhxFile(ByVal name As String) As String
        Dim hex = Function(b As IEnumerable(Of Byte)) String.Concat(b.Select(Function(x) x.ToString("X2")))
        Dim f = Path.Combine(TestEnv.Root, name & ".MHX")
        File.WriteAllLines(f, {"S0" & (name.Length + 3).ToString("X2") & "0000" & hex(System.Text.Encoding.ASCII.GetBytes(name)) & "00",
                               "S214080000" & hex(Enumerable.Range(1, 16).Select(Function(i) CByte(i))) & "00",
                               "S804000000FB"})
        Return f
    End Function

    ' Firmware of the climate units: type chosen, file picked and checked, target unit ticked with
    ' the mouse, sent in pages (17) with the target mask; the board reports each unit it updates
    ' (3, error 3) until it is done; the general read then shows the unit's new version.
    <Fact>
    Public Sub Firmware_SendToUnits()
        OpenBririzo()
        Try
            ReadBack()
            OnUi(Sub()
                     Dim f = Frm.FrmBririzo
                     f.TabControl1.SelectedTab = f.TP7
                     Raise(f.TP7, "OnEnter", EventArgs.Empty)
                     f.ComboBox1.SelectedItem = QWE(47)
                     Assert.Equal(1, f.DGV_FW.RowCount)
                 End Sub)
            PostUi(Sub() Frm.FrmBririzo.ButtonSelectFW.PerformClick())
            AnswerFileDialog(Function() Frm.FrmBririzo.OpenFileDialog1, MhxFile("FW0546AA_32_05"))
            Assert.True(WaitFor(Function() Frm.FrmBririzo.Label1.Text = "3.2.5" AndAlso Frm.FrmBririzo.ButtonInviaFW.Enabled))
            OnUi(Sub() MouseClickCell(Frm.FrmBririzo.DGV_FW, 1, 0))
            Run(Function() Frm.FrmBririzo.ButtonInviaFW, DialogResult.OK, DialogResult.OK)
            Assert.True(WaitFor(Function() Frm.FrmBririzo.ButtonInviaFW.Enabled))    ' once the timer's closing message has returned
            OnUi(Sub() Frm.FrmBririzo.TabControl1.SelectedTab = Frm.FrmBririzo.TP1)
            Run(Function() Frm.FrmBririzo.B_LeggiGenerale)
            OnUi(Sub() Assert.Equal("3.2.5", CStr(Frm.FrmBririzo.DGV_Ind("FWSlave", 1).Value)))
        Finally
            CloseAll()
        End Try
    End Sub

    ''' <summary>Two stored readings (1 and 2 March 2024, 12:05): master counters and unit 1's consumption.</summary>
    Private Shared Sub SeedReadings()
        Dim tm As New DatabaseDataSet.TabConsumiMasterDataTable, ts As New DatabaseDataSet.TabConsumiSlaveDataTable
        For d = 1 To 2
            tm.AddTabConsumiMasterRow(Mst, New Date(2024, 3, d, 12, 5, 0), "In1", "In2", "In3", "In4", 100 * d, 0, 0, 0, 5.5F, 1)
            Dim r = ts.NewTabConsumiSlaveRow
            r.IDMaster = Mst : r.DataOra = New Date(2024, 3, d, 12, 5, 0) : r.IndSlave = 1 : r.Matricola = "0000011"
            r.ConsumoAcquaCalda = 10 * d : r.ConsumoAcquaFredda = 0 : r.ConsumoAcqua3 = 0 : r.TempoRisc = "01:00" : r.TempoSanit = "00:30"
            r.Allarmi = 0 : r.Stagione = 1 : r.Flags = 1 : r.Ciclo = 0 : r.Ciclo_Z2 = 0 : r.TA = 0 : r.TA_Z2 = 0 : r.Flags1 = 0 : r.Flags2 = 0
            ts.AddTabConsumiSlaveRow(r)
        Next
        Frm.Form1.TabConsumiMasterTableAdapter.Update(tm)
        Frm.Form1.TabConsumiSlaveTableAdapter.Update(ts)
    End Sub

    ' Consumption: the newest stored reading is shown; master counters corrected (29) and a unit's
    ' consumption corrected (28), both kept in the database, "abc" typed in a master counter and
    ' "xyz" in a unit's cell refused, the next value going into its own counter and the grid going
    ' on after the save; a unit's readings in detail, closed with the
    ' consumption grid left whole; the correction read back from the master.
    <Fact>
    Public Sub Consumption_CorrectionsAndDetail()
        OpenBririzo(seed:=AddressOf SeedReadings)
        Try
            ReadBack()
            OnUi(Sub()
                     Frm.FrmBririzo.TabControl1.SelectedTab = Frm.FrmBririzo.TP5
                     Raise(Frm.FrmBririzo.TP5, "OnEnter", EventArgs.Empty)
                 End Sub)
            Assert.True(WaitFor(Function() Frm.FrmBririzo.DGV_CS.RowCount = 1))
            OnUi(Sub()
                     Dim f = Frm.FrmBririzo
                     Assert.Equal({"200", "20"}, {CStr(f.DGV_CM(2, 0).Value), CStr(f.DGV_CS("AcquaCaldaColumn", 0).Value)})
                     f.ButtonMCM.PerformClick()
                     TypeInCell(f.DGV_CM, 2, 3, "abc")
                     Assert.Equal({"0", "False"}, {CStr(f.DGV_CM(2, 3).Value), CStr(f.DGV_CM.IsCurrentCellInEditMode)})
                     TypeInCell(f.DGV_CM, 2, 2, "-5")
                     Assert.Equal("0", CStr(f.DGV_CM(2, 2).Value))
                     TypeInCell(f.DGV_CM, 2, 0, "250")
                 End Sub)
            Run(Function() Frm.FrmBririzo.ButtonMCM, DialogResult.Yes, DialogResult.OK)
            OnUi(Sub()
                     Dim f = Frm.FrmBririzo
                     Dim m = Frm.Form1.TabConsumiMasterTableAdapter.GetData.First(Function(r) r.DataOra.Day = 2)
                     Assert.Equal({250, 0}, {m.In1, m.In4})
                     f.ButtonMCS.PerformClick()
                     TypeInCell(f.DGV_CS, f.DGV_CS.Columns("AcquaFreddaColumn").Index, 0, "xyz")
                     f.DGV_CS("AcquaCaldaColumn", 0).Value = 33
                     f.TabConsumiSlaveBindingSource.EndEdit()
                 End Sub)
            Run(Function() Frm.FrmBririzo.ButtonMCS, DialogResult.Yes, DialogResult.OK)
            OnUi(Sub()
                     MouseClickCell(Frm.FrmBririzo.DGV_CS, 0, 0)
                     Assert.Equal(33, Frm.Form1.TabConsumiSlaveTableAdapter.GetData.First(Function(r) r.DataOra.Day = 2).ConsumoAcquaCalda)
                 End Sub)
            PostUi(Sub() Frm.FrmBririzo.DGV_CS_CellMouseDoubleClick(Frm.FrmBririzo.DGV_CS, New DataGridViewCellMouseEventArgs(0, 0, 0, 0, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))))
            Assert.True(WaitFor(Function() IsOpen("FrmConsumiSlave") AndAlso Frm.FrmConsumiSlave.DGV.RowCount = 2))
            OnUi(Sub()
                     Frm.FrmConsumiSlave.Close()
                     Frm.FrmBririzo.DGV_CS.Refresh()
                     Assert.Equal(Frm.FrmBririzo.DGV_CS, Frm.FrmBririzo.EnRiscColumn.DataGridView)
                 End Sub)
            Run(Function() Frm.FrmBririzo.ButtonLCI)
            OnUi(Sub() Assert.Equal({"33", "0"}, {CStr(Frm.FrmBririzo.DGV_CS("AcquaCaldaColumn", 0).Value), CStr(Frm.FrmBririzo.DGV_CS("AcquaFreddaColumn", 0).Value)}))
        Finally
            CloseAll()
        End Try
    End Sub

    ' Consumption export: the selected reading written into a copy of the template workbook named,
    ' like its D4, with the reading's hour and minutes. The reading is found under a month-first
    ' culture too.
    <Fact>
    Public Sub Consumption_ExcelExport()
        OpenBririzo(seed:=AddressOf SeedReadings)
        Dim culture = OnUi(Function() Thread.CurrentThread.CurrentCulture)
        Try
            ReadBack()
            OnUi(Sub()
                     Frm.FrmBririzo.TabControl1.SelectedTab = Frm.FrmBririzo.TP5
                     Raise(Frm.FrmBririzo.TP5, "OnEnter", EventArgs.Empty)
                 End Sub)
            Assert.True(WaitFor(Function() Frm.FrmBririzo.DGV_CS.RowCount = 1))
            OnUi(Sub()
                     Dim g = Frm.FrmBririzo.DGV_CDate
                     Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
                     g.ClearSelection() : g.Rows(0).Selected = True
                     Thread.CurrentThread.CurrentCulture = culture
                     Assert.Equal("100", CStr(Frm.FrmBririzo.DGV_CM(2, 0).Value))
                     g.ClearSelection() : g.Rows(1).Selected = True
                 End Sub)
            Run(Function() Frm.FrmBririzo.B_Excel, DialogResult.OK)
            Dim x = File.ReadAllText(Path.Combine(VarGlobal.DirConsumption, Inst & "_" & Mst & "_02_03_2024 12-05.xls"))
            Assert.Contains(">" & Inst & "<", x)
            Assert.Contains(">12:05<", x)
            Assert.Contains(">0000011<", x)
        Finally
            OnUi(Sub() Thread.CurrentThread.CurrentCulture = culture)
            CloseAll()
        End Try
    End Sub

    ' Consumption read from the master: the reading of now (40/0), stored into the database with the
    ' units' values; the stored readings (40/1).
    <Fact>
    Public Sub Consumption_ReadNowAndHistory()
        OpenBririzo(board:=Board.Replace("</board>", "<image key=""29"" hex=""E80300"" /></board>"))
        Try
            ReadBack()
            OnUi(Sub() Frm.FrmBririzo.TabControl1.SelectedTab = Frm.FrmBririzo.TP5)
            Run(Function() Frm.FrmBririzo.ButtonLCI)
            OnUi(Sub()
                     Dim f = Frm.FrmBririzo
                     Assert.Equal(1, f.DGV_CDate.RowCount)
                     Assert.Equal("1000", CStr(f.DGV_CM(2, 0).Value))
                     Assert.Equal(3, f.DGV_CS.RowCount)
                     Assert.Equal(1, Frm.Form1.TabConsumiMasterTableAdapter.GetData.Count)
                 End Sub)
            Run(Function() Frm.FrmBririzo.ButtonLSC, DialogResult.OK)
        Finally
            CloseAll()
        End Try
    End Sub

    ' Climate unit: status (9), zone 1 output forced (12), restart and probe calibration (12 with
    ' output 255 and 253).
    <Fact>
    Public Sub Clima_StatusForcingRestartAndCalibration()
        OpenBririzo()
        Try
            ReadBack()
            OpenUnit(1, "FrmClima")
            OnUi(Sub() Frm.FrmClima.TabControl1.SelectedTab = Frm.FrmClima.TP2)
            Run(Function() Frm.FrmClima.ButtonLS)
            OnUi(Sub()
                     Dim f = Frm.FrmClima
                     f.CB6.Checked = True
                     f.DTPF.Value = #4/20/2010 12:02:00 AM#
                 End Sub)
            Run(Function() Frm.FrmClima.BF_ON)
            OnUi(Sub() Assert.Equal(Color.Khaki, Frm.FrmClima.L2.BackColor))
            Run(Function() Frm.FrmClima.Button7, DialogResult.Yes)
            Run(Function() Frm.FrmClima.Button8)
        Finally
            CloseAll()
        End Try
    End Sub

    ' M701 master (made an M701 at its first save): RS485 set to master and saved, then the RS485
    ' network reset (66 sub 4), which clears the plant's Modbus map.
    <Fact>
    Public Sub MasterConfig_M701Rs485Reset()
        ShowMain(0)
        StartBoard("<board matricola=""0000042"" masterType=""3"" device=""0"" fw=""7.1"" idMaster=""7654321"" idInst=""1234567"" />")
        Try
            OnUi(Sub()
                     Frm.FrmNewInst.Show()
                     Frm.FrmNewInst.TB1.Text = Inst
                     Frm.FrmNewInst.TB2.Text = Mst
                     Frm.FrmNewInst.ButtonOK.PerformClick()
                 End Sub)
            Assert.True(WaitFor(Function() IsOpen("FrmInstallazione")))
            OnUi(Sub()
                     Dim i = Frm.FrmInstallazione
                     i.DUD1.SelectedIndex = 2
                     i.TB_Data.Text = "14/12/2026"
                     i.TB_Data.DataBindings(0).WriteValue()
                     i.ButtonSalva.PerformClick()
                     Assert.True(M701)
                 End Sub)
            PostUi(Sub() Frm.FrmInstallazione.ButtonMaster.PerformClick())
            Assert.True(WaitFor(Function() IsOpen("FrmBririzo") AndAlso Frm.FrmBririzo.Visible AndAlso Not Seriale.SendingCommand, 20))
            OnUi(Sub()
                     Dim f = Frm.FrmBririzo
                     Assert.True(f.TabControl1.TabPages.Contains(f.TP9))
                     f.TabControl1.SelectedTab = f.TP2
                     f.ButtonM.PerformClick()
                     f.RB_485_Master.Checked = True
                     f.ButtonS.PerformClick()
                     Assert.True(f.ButtonReset.Enabled)
                     Frm.Form1.DatabaseDataSet.TabModbus.AddTabModbusRow(Mst, 1, "001", 6, 1, 1, "7", "", "", "", "", 1, 0, 0.01, 2, False)
                 End Sub)
            Run(Function() Frm.FrmBririzo.ButtonReset, DialogResult.Yes)
            OnUi(Sub() Assert.Equal("", Frm.Form1.DatabaseDataSet.TabModbus(0).IndVariabile))
        Finally
            CloseAll()
        End Try
    End Sub

    ' An M701 master reopened from the plant list: its master window opens on its settings.
    <Fact>
    Public Sub MasterConfig_M701FromList()
        Dim m701 As Action = Sub()
                                 Dim am = Frm.Form1.TabAnagraficaMasterTableAdapter.GetData, mb = Frm.Form1.TabMasterBririzoTableAdapter.GetData
                                 am(0).TipoMaster = 3 : mb(0).IndModbusSlave = 5
                                 Frm.Form1.TabAnagraficaMasterTableAdapter.Update(am)
                                 Frm.Form1.TabMasterBririzoTableAdapter.Update(mb)
                             End Sub
        OpenBririzo(board:=Board.Replace("masterType=""1""", "masterType=""3"""), seed:=m701)
        Try
            Assert.True(WaitFor(Function() Frm.FrmBririzo.TB_IS.Text = "5"), OpenWindows())
        Finally
            CloseAll()
        End Try
    End Sub

    ' Alarms: the master's stored log (13) goes to the database with its decoded text; the
    ' current alarms (7) are listed unit by unit, decoded.
    <Fact>
    Public Sub Alarms_StoredLogAndCurrent()
        OpenBririzo()
        Try
            OnUi(Sub() Frm.FrmBririzo.TabControl1.SelectedTab = Frm.FrmBririzo.TP4)
            Run(Function() Frm.FrmBririzo.LeggiAlmS)
            OnUi(Sub()
                     Dim g = Frm.FrmBririzo.DGV_Alm_S
                     Assert.Equal(1, g.RowCount)
                     Assert.Equal(#5/17/2024 10:30:00 AM#, CDate(g("DataOra_Alm", 0).Value))
                     Assert.Equal(GetAlmString(4, 2, False, True), g("AllarmiS", 0).Value)
                     Assert.NotEqual("", g("AllarmiS", 0).Value)
                     Assert.Equal(1, Frm.Form1.TabAllarmiTableAdapter.GetData.Count)
                 End Sub)
            Run(Function() Frm.FrmBririzo.LeggiAlmS)
            OnUi(Sub() Assert.Equal(1, Frm.FrmBririzo.DGV_Alm_S.RowCount))
            Run(Function() Frm.FrmBririzo.LeggiAlmIC)
            OnUi(Sub()
                     Dim g = Frm.FrmBririzo.DGV_Alm_IC
                     Assert.Equal(1, g.RowCount)
                     Assert.Equal({"2", "4"}, {CStr(g("C1", 0).Value), CStr(g("C5", 0).Value)})
                     Assert.Equal(GetAlmString(4, 2, False, True), g("C4", 0).Value)
                 End Sub)
        Finally
            CloseAll()
        End Try
    End Sub

    ' Kronos of a climate unit: settings read (54), edited and saved, sent (15) and read back (54),
    ' then copied to the other unit (P_SK: 15 + 54 per unit), each kept in the database.
    <Fact>
    Public Sub Clima_KronosReadSendAndCopy()
        OpenBririzo(board:=Board.Replace("</board>", "<image key=""54/2"" hex=""000000000000000000" &
            "00C800D200AA00FFFF04011801" & "00C800D200AA0004011801" & "00000000" & "00" & "E6009600" & "00000000" & "F0002C01" & "0000"" /></board>"))
        Try
            ReadBack()
            OpenUnit(1, "FrmClima")
            OnUi(Sub()
                     Dim f = Frm.FrmClima
                     SaveClimaConfig(f)
                     f.TabControl1.SelectedTab = f.TP3
                     Assert.Same(f.TP3, f.TabControl1.SelectedTab)
                 End Sub)
            Run(Function() Frm.FrmClima.ButtonKL)
            OnUi(Sub()
                     Dim f = Frm.FrmClima
                     Assert.Equal(21D, f.NUD_TC_Inv_Z1.Value)
                     f.ButtonKM.PerformClick()
                     f.NUD_TC_Inv_Z1.Value = 21.5D
                     f.ButtonKS.PerformClick()
                     Assert.False(f.ButtonKS.Enabled)
                 End Sub)
            Run(Function() Frm.FrmClima.ButtonKI, DialogResult.Yes)
            OnUi(Sub()
                     Assert.True(Frm.FrmClima.P_SK.Visible)
                     Assert.Equal(1, Frm.FrmClima.DGV_SK.RowCount)
                 End Sub)
            Run(Function() Frm.FrmClima.ButtonI_Ks, DialogResult.OK)
            OnUi(Sub()
                     Assert.False(Frm.FrmClima.P_SK.Visible)
                     Assert.Equal({21.5F, 21.5F}, Frm.Form1.TabSlaveBririzoTableAdapter.GetData.Where(Function(r) r.IndSlave1 <= 2).OrderBy(Function(r) r.IndSlave1).Select(Function(r) r.KZ1_TempComfort_Inv).ToArray)
                 End Sub)
            ' A copy stopped while it runs leaves the panel's stop/close button working next time.
            Run(Function() Frm.FrmClima.ButtonKI, DialogResult.Yes)
            Dim sent = PostUi(Sub() Frm.FrmClima.ButtonI_Ks.PerformClick())
            PostUi(Sub() Frm.FrmClima.ButtonA_Ks.PerformClick())
            Assert.True(WaitFor(sent, 60))
            Run(Function() Frm.FrmClima.ButtonKI, DialogResult.Yes)
            OnUi(Sub() Assert.True(Frm.FrmClima.ButtonA_Ks.Enabled))
        Finally
            CloseAll()
        End Try
    End Sub

    ' Firmware of a metering unit by direct connection: file picked, sent in pages (17) to the
    ' unit itself, the unit switched back (probe) and its new version read with the configuration (10).
    ' Its Kronos (board code 600) then has no firmware to send, not the file picked before.
    <Fact>
    Public Sub Contab_DirectFirmware()
        ShowMain(0)
        StartBoard("<board matricola=""0000077"" masterType=""1"" device=""1"" fw=""2.1""><image key=""10/0/0/0"" hex=""" &
                   New String("0"c, 100) & "01" & New String("0"c, 86) & "5802"" /></board>")
        Try
            OpenContabDirect()
            OnUi(Sub()
                     Dim f = Frm.FrmContabilizzazione
                     f.TabControl1.SelectedTab = f.TP4
                     Raise(f.TP4, "OnEnter", EventArgs.Empty)
                 End Sub)
            PostUi(Sub() Frm.FrmContabilizzazione.ButtonSelectFW.PerformClick())
            AnswerFileDialog(Function() Frm.FrmContabilizzazione.OpenFileDialog1, MhxFile("FW0544AA_23_05"))
            Assert.True(WaitFor(Function() Frm.FrmContabilizzazione.ButtonInviaFW.Enabled))
            Run(Function() Frm.FrmContabilizzazione.ButtonInviaFW, DialogResult.OK)
            OnUi(Sub()
                     Frm.FrmContabilizzazione.ComboBox1.SelectedItem = "Kronos"
                     Assert.Equal({"Kronos", "False"}, {Frm.FrmContabilizzazione.ComboBox1.Text, CStr(Frm.FrmContabilizzazione.ButtonInviaFW.Enabled)})
                     Frm.FrmContabilizzazione.TabControl1.SelectedTab = Frm.FrmContabilizzazione.TP1
                 End Sub)
            Run(Function() Frm.FrmContabilizzazione.ButtonL)
            OnUi(Sub() Assert.Equal("2.3.5", Frm.FrmContabilizzazione.TB6.Text))
        Finally
            CloseAll()
        End Try
    End Sub

    ' Firmware monitor stopped: FINE MONITOR leaves the board to finish alone; the stop of Form1's
    ' menu during the handing out stops it on the master (36 sub 6). Both give the page back.
    <Fact>
    Public Sub Firmware_StopMonitorAndStopSend()
        OpenBririzo()
        Try
            ReadBack()
            OnUi(Sub()
                     Dim f = Frm.FrmBririzo
                     f.TabControl1.SelectedTab = f.TP7
                     Raise(f.TP7, "OnEnter", EventArgs.Empty)
                     f.ComboBox1.SelectedItem = QWE(47)
                 End Sub)
            PostUi(Sub() Frm.FrmBririzo.ButtonSelectFW.PerformClick())
            AnswerFileDialog(Function() Frm.FrmBririzo.OpenFileDialog1, MhxFile("FW0546AA_32_05"))
            Assert.True(WaitFor(Function() Frm.FrmBririzo.ButtonInviaFW.Enabled))
            OnUi(Sub() Frm.FrmBririzo.DGV_FW(1, 0).Value = CheckState.Checked)
            Run(Function() Frm.FrmBririzo.ButtonInviaFW, DialogResult.OK)
            OnUi(Sub()
                     Assert.False(Frm.FrmBririzo.ButtonInviaFW.Enabled)
                     Frm.FrmBririzo.ButtonFineMonitor.PerformClick()
                 End Sub)
            Assert.True(WaitFor(Function() Frm.FrmBririzo.ButtonInviaFW.Enabled, 20))
            Run(Function() Frm.FrmBririzo.ButtonInviaFW, DialogResult.OK)
            OnUi(Sub() Frm.Form1.SmnuStopFW.PerformClick())
            Assert.NotNull(AnswerMessageBox(DialogResult.OK, 30))
            Assert.True(WaitFor(Function() Frm.FrmBririzo.ButtonInviaFW.Enabled AndAlso Not VarGlobal.STOP_FW, 20))
        Finally
            CloseAll()
        End Try
    End Sub

End Class
