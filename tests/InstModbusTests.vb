''' <summary>
''' FrmInstallazione (the plant record) and FrmModbus (the Modbus slave map), run as the program
''' opens them: Form1's menus and grid, then the forms' own buttons.
''' </summary>
Public Class InstModbusTests

    Public Sub New()
        TestEnv.InitFolders()
        OnUi(Sub() If REVFW_534 Is Nothing Then SetTabFirmware())    ' as Form1_Load does
    End Sub

    ''' <summary>Opens the offline map of the given type as Form1's "Nuova configurazione" menu does.</summary>
    Private Shared Sub OpenOffline(ByVal item As Func(Of ToolStripMenuItem))
        OnUi(Sub() item().PerformClick())
        Assert.True(WaitFor(Function() FindForm("FrmModbus") IsNot Nothing))
    End Sub

    ''' <summary>Closes the map; an offline map with unsaved work asks first, and OK closes it.</summary>
    Private Shared Sub CloseModbus()
        PostUi(Sub() If IsOpen("FrmModbus") Then Frm.FrmModbus.Close())
        If Not WaitFor(Function() Not IsOpen("FrmModbus"), 3) Then AnswerMessageBox(DialogResult.OK)
        Assert.True(WaitFor(Function() Not IsOpen("FrmModbus")))
    End Sub

    ' FrmModbus offline: template, block navigation, editing, save to .cfg, close.
    <Fact>
    Public Sub ModbusOffline_EditsTemplateAndSavesCfg()
        OpenOffline(Function() Frm.Form1.ssmnuModbus1)
        Try
            OnUi(Sub()
                     Assert.Equal(270, Frm.Form1.DatabaseDataSet.TabModbus.Count)
                     Assert.Equal(10, Frm.FrmModbus.DGV1.RowCount)      ' block 1, parameters 1-10
                     Frm.FrmModbus.Button6.PerformClick()
                     Assert.Equal("2", Frm.FrmModbus.TB_B.Text)
                     Frm.FrmModbus.DGV1("MODBUSColumn", 0).Value = "100"
                     Frm.FrmModbus.DGV1("MASSIMOColumn", 0).Value = "5"
                     Frm.FrmModbus.TabControl1.SelectedTab = Frm.FrmModbus.TabPage2
                 End Sub)
            Assert.True(WaitFor(Function() Frm.FrmModbus.DGV2.RowCount = 1))      ' the general list: rows with an address
            PostUi(Sub() Frm.FrmModbus.Close())
            AnswerMessageBox(DialogResult.Cancel)                                  ' unsaved offline work: stay
            Assert.True(OnUi(Function() IsOpen("FrmModbus")))
            Dim cfg = Path.Combine(TestEnv.Root, "off.cfg")
            PostUi(Sub() Frm.FrmModbus.ButtonSF.PerformClick())
            AnswerFileDialog(Function() Frm.FrmModbus.SaveFileDialogCFG, cfg)
            Assert.True(WaitFor(Function() File.Exists(cfg)))
            Dim f = File.ReadAllText(cfg).Split(";"c)
            Assert.Equal(1350, f.Length)
            Assert.Equal({"100", "", "5", "", "0"}, f.Skip(20 * 5).Take(5).ToArray)   ' block 2 starts at row 20
            PostUi(Sub() Frm.FrmModbus.Close())                                     ' saved: no question
            Assert.True(WaitFor(Function() Not IsOpen("FrmModbus"), 3))
            OnUi(Sub()
                     Assert.False(IsOpen("FrmModbus"))
                     Assert.Equal(0, Frm.Form1.DatabaseDataSet.TabModbus.Count)
                     Assert.False(offline)
                 End Sub)
        Finally
            CloseModbus()
        End Try
    End Sub

    ' The "Modbus Real" map has ten blocks; blocks 6-10 are 16-bit fixed point.
    <Fact>
    Public Sub ModbusOffline_RealMapHasTenBlocks()
        OpenOffline(Function() Frm.Form1.ssmnuModbus2)
        Try
            OnUi(Sub()
                     Assert.Equal("SLAVE MODBUS REAL", Frm.FrmModbus.Text)
                     Frm.FrmModbus.Button5.PerformClick()
                     Assert.Equal("10", Frm.FrmModbus.TB_B.Text)
                     Assert.Equal("16 BIT", Frm.FrmModbus.L1.Text)
                     Assert.Equal(10, Frm.FrmModbus.DGV1.RowCount)
                 End Sub)
        Finally
            CloseModbus()
        End Try
    End Sub

    ' Find a block by format: the first block whose rows carry the chosen format becomes current;
    ' a format no block has leaves none.
    <Fact>
    Public Sub ModbusOffline_FindsBlockByFormat()
        OpenOffline(Function() Frm.Form1.ssmnuModbus1)
        Try
            OnUi(Sub()
                     Dim m = Frm.FrmModbus
                     m.RB3.Checked = True                  ' 16 bit, x0.01, 2 decimals
                     Assert.Equal("6", m.TB_B.Text)
                     m.RB7.Checked = True                  ' x0.1
                     Assert.Equal("", m.TB_B.Text)         ' x0.1 goes with 1 decimal: no block
                     Assert.Equal(0, m.DGV1.RowCount)
                     m.RB10.Checked = True
                     Assert.Equal("7", m.TB_B.Text)
                     m.RB1.Checked = True                  ' bit fields, no multiplier
                     Assert.Equal("11", m.TB_B.Text)
                     m.RB5.Checked = True                  ' alarms
                     Assert.Equal("12", m.TB_B.Text)
                     Assert.Equal(50, m.DGV1.RowCount)
                 End Sub)
        Finally
            CloseModbus()
        End Try
    End Sub

    ''' <summary>A .cfg of 200 or 230 parameters (files of older versions) in the 270-row order of today.</summary>
    <Fact>
    Public Sub ModbusOffline_LoadsOldCfgFilesIntoTheNewLayout()
        Dim old1000 = Enumerable.Range(0, 200).SelectMany(Function(r) {If(r = 10, "7", If(r = 150, "9", "")), "", "", "", "0"}).ToArray
        Dim old1150 = Enumerable.Range(0, 230).SelectMany(Function(r) {If(r = 200, "13", If(r = 99, "4", "")), "", "", "", "0"}).ToArray
        OpenOffline(Function() Frm.Form1.ssmnuModbus1)
        Try
            OnUi(Sub() Frm.FrmModbus.TabControl1.SelectedTab = Frm.FrmModbus.TabPage2)
            ' 200 rows: row 10 (block 2 p1) -> 20, row 150 (block 12 p1) -> 190. 230 rows: row 99
            ' (block 10 p10) -> 139, row 200 (block 13 p1) -> 240.
            For Each c In {Tuple.Create(old1000, {20, 190}), Tuple.Create(old1150, {139, 240})}
                Dim file1 = Path.Combine(TestEnv.Root, c.Item1.Length & ".cfg")
                File.WriteAllText(file1, String.Join(";", c.Item1))
                Dim done = PostUi(Sub() Frm.FrmModbus.ButtonOF.PerformClick())
                AnswerFileDialog(Function() Frm.FrmModbus.OpenFileDialogCFG, file1)
                Assert.True(WaitFor(done))                                ' the file read after the dialog
                Assert.Equal(c.Item2, OnUi(Function()
                                               Dim t = Frm.Form1.DatabaseDataSet.TabModbus
                                               Return Enumerable.Range(0, 270).Where(Function(i) t(i).IndVariabile <> "").ToArray
                                           End Function))
            Next
        Finally
            CloseModbus()
        End Try
    End Sub

    ''' <summary>File → Nuovo impianto with the two IDs; the program opens the new plant's record.</summary>
    Private Shared Sub NewPlant(ByVal idInst As String, ByVal idMaster As String)
        OnUi(Sub()
                 Frm.FrmNewInst.Show()
                 Frm.FrmNewInst.TB1.Text = idInst
                 Frm.FrmNewInst.TB2.Text = idMaster
                 Frm.FrmNewInst.ButtonOK.PerformClick()
             End Sub)
        Assert.True(WaitFor(Function() IsOpen("FrmInstallazione")))
    End Sub

    ''' <summary>Types into a box and leaves it, so its binding takes the text.</summary>
    Private Shared Sub Type(ByVal box As Control, ByVal text As String)
        box.Text = text
        For Each b As Binding In box.DataBindings
            b.WriteValue()
        Next
    End Sub

    ''' <summary>The bound box of a column of the plant record.</summary>
    Private Shared Function Box(ByVal f As Form, ByVal field As String) As Control
        Dim all As New List(Of Control)
        Dim walk As Action(Of Control) = Sub(c)
                                             all.Add(c)
                                             For Each x As Control In c.Controls : walk(x) : Next
                                         End Sub
        walk(f)
        Return all.First(Function(c) c.DataBindings.Count > 0 AndAlso c.DataBindings(0).BindingMemberInfo.BindingField = field)
    End Function

    ''' <summary>A BRIRIZO master with two Modbus Integer slaves.</summary>
    Private Shared Function BoardBririzo(Optional ByVal images As String = "") As String
        Return "<board matricola=""7654321"" masterType=""1"" device=""1"" fw=""3.14"" idMaster=""M000101"" idInst=""I000101"">" &
            "<slave ind1=""1"" type=""6"" serial=""ABC"" /><slave ind1=""2"" type=""6"" serial=""DEF"" />" & images & "</board>"
    End Function

    ''' <summary>A new BRIRIZO plant with the given IDs, saved once.</summary>
    Private Shared Sub NewBririzo(ByVal idInst As String, ByVal idMaster As String)
        NewPlant(idInst, idMaster)
        OnUi(Sub()
                 Frm.FrmInstallazione.DUD1.SelectedIndex = 0
                 Type(Frm.FrmInstallazione.TB_Data, "14/12/2026")
                 Frm.FrmInstallazione.ButtonSalva.PerformClick()
             End Sub)
    End Sub

    ''' <summary>Leggi, answering its questions in turn; waits until it is over.</summary>
    Private Shared Sub Leggi(ParamArray answers As DialogResult())
        PostUi(Sub() Frm.FrmInstallazione.ButtonLeggi.PerformClick())
        For Each a In answers
            AnswerMessageBox(a)
        Next
        Dim ok = WaitFor(Function() Not NoClose AndAlso Frm.FrmInstallazione.PanelButtons.Enabled, 20)
        Assert.True(ok)
    End Sub

    ''' <summary>
    ''' The program's way to the Modbus map of slave 1: a BRIRIZO plant read from the board, its
    ''' master window, the slaves read from the board (B_Leggi), a click on the slave's address.
    ''' </summary>
    Private Shared Sub OpenModbusOnline(Optional ByVal images As String = "")
        StartBoard(BoardBririzo(images))
        NewBririzo("I000101", "M000101")
        Leggi()
        PostUi(Sub() Frm.FrmInstallazione.ButtonMaster.PerformClick())
        Assert.True(WaitFor(Function() IsOpen("FrmBririzo"), 20))
        PostUi(Sub() Frm.FrmBririzo.B_Leggi.PerformClick())
        AnswerMessageBox(DialogResult.Yes)
        Assert.True(WaitFor(Function() Frm.FrmBririzo.DGV_Ind.RowCount = 2 AndAlso Frm.FrmBririzo.DGV_Ind.Enabled, 30))
        PostUi(Sub()
                   Dim g = Frm.FrmBririzo.DGV_Ind
                   g.CurrentCell = g(1, 0)
                   GetType(DataGridView).GetMethod("OnCellMouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g,
                       {New DataGridViewCellMouseEventArgs(1, 0, 5, 5, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))})
               End Sub)
        Assert.True(WaitFor(Function() IsOpen("FrmModbus"), 20))
    End Sub

    ''' <summary>
    ''' Closes the map, the master window and the plant. A window busy with the board refuses
    ''' (NoClose) and is asked again, as a user would; what still stays open is dropped so that the
    ''' next test starts clean.
    ''' </summary>
    Private Shared Sub CloseOnline()
        If WaitFor(Function()
                       For Each n In {"FrmModbus", "FrmBririzo", "FrmInstallazione"}
                           If IsOpen(n) Then Application.OpenForms(n).Close() : Return False
                       Next
                       Return True
                   End Function, 20) Then Exit Sub
        OnUi(Sub()
                 For Each n In {"FrmModbus", "FrmBririzo", "FrmInstallazione"}
                     If IsOpen(n) Then Application.OpenForms(n).Dispose()
                 Next
                 DisConnectDB()
                 lorvaDex.Seriale.SP.Close()
             End Sub)
    End Sub

    ''' <summary>Types a cell and presses Enter (the grid moves to the next row).</summary>
    Private Shared Sub EnterCell(ByVal g As DataGridView, ByVal col As String, ByVal row As Integer, ByVal text As String)
        g.CurrentCell = g(col, row)
        g.CurrentCell.Value = text
        g.CurrentCell = g(col, row + 1)
    End Sub

    ''' <summary>Answers a message box and lets the code behind it go on before anything is checked.</summary>
    Private Shared Sub Answer(ByVal result As DialogResult)
        AnswerMessageBox(result)
        Assert.True(WaitFor(Function() Not Application.OpenForms.Cast(Of Form).Any(Function(x) x.GetType.Name.Contains("MessageBox"))))
        Threading.Thread.Sleep(300)
    End Sub

    Private Const PlantDb As String = "I000101_M000101.sdf"

    ''' <summary>Reads one value from the plant database file as it is on disk.</summary>
    Private Shared Function Sql(ByVal file1 As String, ByVal query As String) As Object
        Using c As New System.Data.SqlServerCe.SqlCeConnection("Data Source=" & Path.Combine(lorvaDex.VarGlobal.DirDB, file1))
            c.Open()
            Return New System.Data.SqlServerCe.SqlCeCommand With {.Connection = c, .CommandText = query}.ExecuteScalar
        End Using
    End Function

    Private Shared Sub CloseInstallazione()
        OnUi(Sub() If IsOpen("FrmInstallazione") Then Frm.FrmInstallazione.Close())
        Assert.True(WaitFor(Function() Not IsOpen("FrmInstallazione")))
    End Sub

    ' A new plant opens ready to edit; Salva refuses wrong fields (red) and then makes the unit a
    ' master of the chosen type, inserting its master rows; the busy marker lives while it is open.
    <Fact>
    Public Sub Installazione_FirstSaveMakesTheNewPlantAMaster()
        NewPlant("I000001", "M000001")
        Try
            OnUi(Sub()
                     Dim f = Frm.FrmInstallazione
                     Assert.True(f.ButtonSalva.Enabled)
                     Type(f.TB2, "M01")
                     Type(f.TB_Data, "31/02/2020")
                     Type(f.TB14, "+39 333")
                     f.BL3.PerformClick()                  ' WEB on: needs the APN of the modem
                     f.ButtonSalva.PerformClick()
                     For Each c As Control In {f.LabelBox1, f.TB2, f.TB_Data, f.TB14, f.TextBox4}
                         Assert.Equal(Color.Red, c.BackColor)
                     Next
                     Assert.True(f.ButtonSalva.Enabled)
                     Assert.Equal("10051", f.TextBox7.Text)    ' above level 1 an empty port gets the default
                     Type(f.TB2, "M000001")
                     Type(f.TB_Data, "14/12/2026")
                     Type(f.TB14, "+39333")
                     Type(f.TextBox4, "apn.example")
                     Type(f.TextBox6, "127.0.0.1")
                     f.DUD1.SelectedIndex = 3                 ' steam master
                     f.NUDLAN.Value = 2                       ' LAN + WiFi
                     f.ButtonSalva.PerformClick()
                     Assert.False(f.ButtonSalva.Enabled)
                 End Sub)
            Dim db = "I000001_M000001.sdf"
            Assert.Equal(8L, CLng(Sql(db, "SELECT TipoMaster FROM TabAnagraficaMaster")))
            Assert.Equal("10051|127.0.0.1|1|1|0|1|14/12/2026|apn.example", CStr(Sql(db, "SELECT NumPorta || '|' || IP_URL || '|' || LAN || '|' || LAN_AbilWiFi || '|' || LAN_AbilWiFi2 || '|' || AbilGPRS || '|' || DataInst || '|' || APN FROM TabAnagraficaMaster")))
            Assert.Equal(1L, CLng(Sql(db, "SELECT COUNT(*) FROM TabSlave WHERE Tipo = 8")))
            Assert.True(CLng(Sql(db, "SELECT COUNT(*) FROM TabVapore")) > 0)
            Dim busy = OnUi(Function() Frm.FrmInstallazione.AccessibleName)
            Assert.True(WaitFor(Function() File.Exists(busy), 3))
            CloseInstallazione()
            Assert.False(File.Exists(busy))
            Assert.True(File.Exists(Path.Combine(lorvaDex.VarGlobal.DirDB, db)))
        Finally
            OnUi(Sub() If IsOpen("FrmInstallazione") Then Frm.FrmInstallazione.Dispose())
        End Try
    End Sub

    ' Changing the plant's IDs renames its database file (after a confirmation); a name already
    ' taken is refused and the old IDs come back.
    <Fact>
    Public Sub Installazione_IdChangeRenamesTheDatabaseFile()
        NewPlant("I000003", "M000003")
        Try
            OnUi(Sub()
                     Dim f = Frm.FrmInstallazione
                     f.DUD1.SelectedIndex = 0
                     Type(f.TB_Data, "14/12/2026")
                     f.ButtonSalva.PerformClick()
                     f.ButtonModifica.PerformClick()
                 End Sub)
            File.Copy(Path.Combine(lorvaDex.VarGlobal.DirDB, "I000003_M000003.sdf"), Path.Combine(lorvaDex.VarGlobal.DirDB, "I000003_M000004.sdf"))
            For Each id In {"M000004", "M000005"}
                OnUi(Sub() Type(Frm.FrmInstallazione.TB2, id))
                PostUi(Sub() Frm.FrmInstallazione.ButtonSalva.PerformClick())
                AnswerMessageBox(DialogResult.Yes)
                If id = "M000004" Then
                    AnswerMessageBox(DialogResult.OK)      ' that file exists
                    Assert.True(WaitFor(Function() Frm.FrmInstallazione.TB2.Text = "M000003"))
                End If
            Next
            Assert.True(WaitFor(Function() Not Frm.FrmInstallazione.ButtonSalva.Enabled))
            Assert.False(File.Exists(Path.Combine(lorvaDex.VarGlobal.DirDB, "I000003_M000003.sdf")))
            Assert.Equal("M000005", CStr(Sql("I000003_M000005.sdf", "SELECT IDMaster FROM TabInstallazione")))
            Assert.Equal("M000005", CStr(Sql("I000003_M000005.sdf", "SELECT IDMaster FROM TabMasterBririzo")))
            OnUi(Sub() Assert.Equal("M000005", Frm.Form1.DGV.SelectedRows(0).Cells("C2").Value))
            CloseInstallazione()
        Finally
            OnUi(Sub() If IsOpen("FrmInstallazione") Then Frm.FrmInstallazione.Dispose())
        End Try
    End Sub

    ' Link type, LAN/WiFi module, connection frequency, WiFi protection and the server/port
    ' "Default" links are saved with the record; Annulla drops unsaved changes.
    <Fact>
    Public Sub Installazione_LinkChoicesAreSaved()
        NewPlant("I000006", "M000006")
        Try
            OnUi(Sub()
                     Dim f = Frm.FrmInstallazione
                     f.DUD1.SelectedIndex = 3
                     Type(f.TB_Data, "14/12/2026")
                     f.ButtonSalva.PerformClick()
                     f.ButtonModifica.PerformClick()
                     For Each l In {f.LinkLabel1, f.LinkLabel2}
                         GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(l, {New LinkLabelLinkClickedEventArgs(l.Links(0))})
                     Next
                     Assert.Equal("10051", f.TextBox7.Text)
                     f.RB_GSM.Checked = True
                     f.NUDLAN.Value = 3
                     Assert.Equal("WiFi", f.LabelLAN.Text)
                     Assert.True(f.PanelWiFi.Visible)
                     f.NumericUpDown4.Value = 4
                     f.NumericUpDown3.Value = 1
                     f.NumericUpDown2.Value = 300
                     f.NumericUpDown2.DataBindings(0).WriteValue()
                     Assert.Equal("300", f.Label21.Text)
                     f.ButtonSalva.PerformClick()
                     f.ButtonModifica.PerformClick()
                     f.NUDLAN.Value = 0
                     Assert.True(f.PanelModem.Visible)
                     f.ButtonAnnulla.PerformClick()
                     Assert.Equal(3D, f.NUDLAN.Value)
                 End Sub)
            Assert.Equal("GSM|www.vendor.example|10051|0|1|4|1|300", CStr(Sql("I000006_M000006.sdf", "SELECT Comunicazione || '|' || IP_URL || '|' || NumPorta || '|' || LAN || '|' || LAN_AbilWiFi || '|' || LAN_TipoProtezione || '|' || LAN_TipoPassword || '|' || FreqConn FROM TabAnagraficaMaster")))
            CloseInstallazione()
        Finally
            OnUi(Sub() If IsOpen("FrmInstallazione") Then Frm.FrmInstallazione.Dispose())
        End Try
    End Sub

    ' While editing, a WPA protection type opens the password type and another closes it; both
    ' are saved, and the plant opened again offers the password type under MODIFICA.
    <Fact>
    Public Sub Installazione_WpaProtectionOpensThePasswordType()
        NewPlant("I000007", "M000007")
        Try
            OnUi(Sub()
                     Dim f = Frm.FrmInstallazione
                     f.DUD1.SelectedIndex = 3
                     Type(f.TB_Data, "14/12/2026")
                     f.NUDLAN.Value = 2                       ' LAN + WiFi
                     f.NumericUpDown4.Value = 1
                     Assert.False(f.NumericUpDown3.Enabled)
                     f.NumericUpDown4.Value = 3
                     Assert.True(f.NumericUpDown3.Enabled)
                     f.NumericUpDown3.Value = 1
                     f.ButtonSalva.PerformClick()
                 End Sub)
            CloseInstallazione()
            PostUi(Sub() DoubleClickPlant(Frm.Form1.DGV.CurrentRow.Index))
            Assert.True(WaitFor(Function() IsOpen("FrmInstallazione")))
            OnUi(Sub()
                     Dim f = Frm.FrmInstallazione
                     Assert.Equal("WPA-PSK|WPA-AES", f.Label26.Text & "|" & f.Label23.Text)
                     f.ButtonModifica.PerformClick()
                     Assert.True(f.NumericUpDown3.Enabled)
                 End Sub)
            CloseInstallazione()
        Finally
            OnUi(Sub() If IsOpen("FrmInstallazione") Then Frm.FrmInstallazione.Dispose())
        End Try
    End Sub

    ' The operator spinner fills APN, user and password and locks them; Salva stores them and Invia
    ' sends them (36/5), as the read after it brings them back from the board; 0 frees the fields.
    <Fact>
    Public Sub Installazione_OperatorFillsTheModemSettings()
        StartBoard(BoardBririzo())
        NewBririzo("I000101", "M000101")
        Try
            Leggi()                                        ' the firmware that takes the modem settings
            OnUi(Sub()
                     Dim f = Frm.FrmInstallazione
                     f.ButtonModifica.PerformClick()
                     Type(f.TextBox5, "utente")
                     Type(f.TextBox3, "segreta")
                     f.NumericUpDown1.Value = f.NumericUpDown1.Maximum
                     f.NumericUpDown1.Value -= 1
                     Assert.Equal("Vodafone|web.omnitel.it||", String.Join("|", f.Label18.Text, f.TextBox4.Text, f.TextBox5.Text, f.TextBox3.Text))
                     Assert.True(f.TextBox4.ReadOnly AndAlso f.TextBox5.ReadOnly AndAlso f.TextBox3.ReadOnly)
                     f.ButtonSalva.PerformClick()
                 End Sub)
            Dim modem = "SELECT APN || '|' || GPRS_UserName || '|' || GPRS_Password FROM TabAnagraficaMaster"
            Assert.Equal("web.omnitel.it||", CStr(Sql(PlantDb, modem)))
            Assert.True(WaitFor(PostUi(Sub() Frm.FrmInstallazione.ButtonInvia.PerformClick()), 30))
            Assert.Equal("web.omnitel.it||", CStr(Sql(PlantDb, modem)))
            OnUi(Sub()
                     Dim f = Frm.FrmInstallazione
                     f.ButtonModifica.PerformClick()
                     f.NumericUpDown1.Value = 0
                     Assert.Equal("...|", f.Label18.Text & "|" & f.TextBox4.Text)
                     Assert.False(f.TextBox4.ReadOnly OrElse f.TextBox5.ReadOnly OrElse f.TextBox3.ReadOnly)
                 End Sub)
            CloseInstallazione()
        Finally
            OnUi(Sub() If IsOpen("FrmInstallazione") Then Frm.FrmInstallazione.Dispose())
        End Try
    End Sub

    ' Leggi (35) takes the board's identity, and writes the stored plant ID into it (46) when they
    ' differ and the user says so; Invia (36) sends the record, which a later Leggi brings back
    ' from the board; Master opens the master's window.
    <Fact>
    Public Sub Installazione_ReadsSendsAndOpensTheMaster()
        StartBoard(BoardBririzo())
        NewBririzo("I000101", "M000999")
        Try
            Leggi(DialogResult.Yes)                        ' plant ID M000101 on the board: write M000999
            Dim db = "I000101_M000999.sdf"
            Assert.Equal("7654321|3.14|M000999", CStr(Sql(db, "SELECT Matricola || '|' || FW || '|' || IDMaster FROM TabAnagraficaMaster")))
            Leggi()                                        ' no question: the board now has M000999
            OnUi(Sub()
                     Dim f = Frm.FrmInstallazione
                     f.ButtonModifica.PerformClick()
                     Type(Box(f, "Descrizione"), "Caldaia nord")
                     f.ButtonSalva.PerformClick()
                 End Sub)
            PostUi(Sub() Frm.FrmInstallazione.ButtonInvia.PerformClick())
            Assert.True(WaitFor(Function() Not NoClose AndAlso Frm.FrmInstallazione.PanelButtons.Enabled, 20))
            OnUi(Sub()
                     Dim f = Frm.FrmInstallazione
                     f.ButtonModifica.PerformClick()
                     Type(Box(f, "Descrizione"), "locale")
                     f.ButtonSalva.PerformClick()
                 End Sub)
            Assert.Equal("locale", CStr(Sql(db, "SELECT Descrizione FROM TabAnagraficaMaster")))
            Leggi()
            Assert.Equal("Caldaia nord", CStr(Sql(db, "SELECT Descrizione FROM TabAnagraficaMaster")))
            PostUi(Sub() Frm.FrmInstallazione.ButtonMaster.PerformClick())
            Assert.True(WaitFor(Function() IsOpen("FrmBririzo"), 20))
            OnUi(Sub() Frm.FrmBririzo.Close())
            CloseInstallazione()
        Finally
            OnUi(Sub()
                     If IsOpen("FrmBririzo") Then Frm.FrmBririzo.Dispose()
                     If IsOpen("FrmInstallazione") Then Frm.FrmInstallazione.Dispose()
                 End Sub)
        End Try
    End Sub

    ' Web reset (46) takes the master off the web registration; Gestione password sets the board's
    ' password (50), which the plant keeps and later reads log in with.
    <Fact>
    Public Sub Installazione_WebResetAndPassword()
        StartBoard(BoardBririzo("<image key=""35/5"" hex=""0000000000000003"" />"))   ' web: on, registered
        NewBririzo("I000101", "M000101")
        Try
            Leggi()
            OnUi(Sub()
                     Assert.Equal(1, Frm.FrmInstallazione.LedGPRS.ImageIndex)
                     Frm.FrmInstallazione.WebReset.PerformClick()
                     Assert.Equal(0, Frm.FrmInstallazione.LedGPRS.ImageIndex)
                 End Sub)
            Leggi()
            OnUi(Sub() Assert.Equal(0, Frm.FrmInstallazione.LedGPRS.ImageIndex))
            PostUi(Sub() Frm.FrmInstallazione.ButtonGestionePassword.PerformClick())
            Assert.True(WaitFor(Function() IsOpen("FrmInsertPassword")))
            OnUi(Sub()
                     Frm.FrmInsertPassword.TextBox1.Text = "PW12345"
                     Frm.FrmInsertPassword.ButtonOK.PerformClick()
                 End Sub)
            Assert.True(WaitFor(Function() Not IsOpen("FrmInsertPassword")))
            Assert.Equal("PW12345", CStr(Sql("I000101_M000101.sdf", "SELECT Password FROM TabAnagraficaMaster")))
            Leggi()
            OnUi(Sub() Assert.Equal("PW12345", RealPassword))
            CloseInstallazione()
        Finally
            OnUi(Sub() If IsOpen("FrmInstallazione") Then Frm.FrmInstallazione.Dispose())
        End Try
    End Sub

    ' Online map: the 200-row tables of new slaves become 270; block definitions are edited and
    ' saved, written to the board (66/2 then 66/1 a row), read back (66/0) and reset (66/2).
    <Fact>
    Public Sub ModbusOnline_BlockWriteReadReset()
        OpenModbusOnline()
        Try
            Assert.Equal(540L, CLng(Sql(PlantDb, "SELECT COUNT(*) FROM TabModbus")))
            OnUi(Sub()
                     Dim m = Frm.FrmModbus
                     Assert.Equal("ABC", m.LabelM.Text)
                     Assert.False(Frm.FrmBririzo.TabControl1.Enabled)
                     m.ButtonM.PerformClick()
                     EnterCell(m.DGV1, "MODBUSColumn", 0, "100")
                     EnterCell(m.DGV1, "MODBUSColumn", 1, "101")
                     m.ButtonS.PerformClick()
                 End Sub)
            Dim block1 = "SELECT group_concat(IndVariabile, ',') FROM (SELECT IndVariabile FROM TabModbus WHERE IndSlave = 1 AND Blocco = 1 AND Parametro < 4 ORDER BY Parametro)"
            Assert.Equal("100,101,", CStr(Sql(PlantDb, block1)))
            PostUi(Sub() Frm.FrmModbus.ButtonI.PerformClick())
            Assert.True(WaitFor(Function() Frm.FrmModbus.GroupBoxNav.Enabled, 20))
            OnUi(Sub()
                     Dim m = Frm.FrmModbus
                     m.ButtonM.PerformClick()
                     EnterCell(m.DGV1, "MODBUSColumn", 0, "999")
                     m.ButtonS.PerformClick()
                 End Sub)
            Assert.Equal("999,101,", CStr(Sql(PlantDb, block1)))
            PostUi(Sub() Frm.FrmModbus.ButtonL.PerformClick())
            Assert.True(WaitFor(Function() Frm.FrmModbus.GroupBoxNav.Enabled, 20))
            Assert.Equal("100,101,", CStr(Sql(PlantDb, block1)))      ' as the board has it
            PostUi(Sub() Frm.FrmModbus.ButtonR.PerformClick())
            Answer(DialogResult.Yes)
            Assert.True(WaitFor(Function() Frm.FrmModbus.GroupBoxNav.Enabled, 20))
            Assert.Equal(",,", CStr(Sql(PlantDb, block1)))
            PostUi(Sub() Frm.FrmModbus.ButtonL.PerformClick())
            Assert.True(WaitFor(Function() Frm.FrmModbus.GroupBoxNav.Enabled, 20))
            Assert.Equal(",,", CStr(Sql(PlantDb, block1)))            ' the board's block is empty too
            OnUi(Sub() Frm.FrmModbus.Close())
            Assert.True(OnUi(Function() Frm.FrmBririzo.TabControl1.Enabled))
        Finally
            CloseOnline()
        End Try
    End Sub

    ' Online: the slave navigator goes through the slaves of the same type; the format search
    ' finds the slave's first block of that format in the database.
    <Fact>
    Public Sub ModbusOnline_SlavesAndFormatSearch()
        OpenModbusOnline()
        Try
            OnUi(Sub()
                     Dim m = Frm.FrmModbus
                     m.Button_Next.PerformClick()
                     Assert.Equal("2", m.TB_NS.Text)
                     Assert.Equal("DEF", m.LabelM.Text)
                     Assert.True(m.DatabaseDataSet.TabModbus.All(Function(r) r.IndSlave = 2 AndAlso r.Blocco = 1))
                     m.Button_First.PerformClick()
                     Assert.Equal("ABC", m.LabelM.Text)
                     m.RB3.Checked = True
                     Assert.Equal("6", m.TB_B.Text)
                     m.RB1.Checked = True
                     Assert.Equal("11", m.TB_B.Text)
                     m.RB5.Checked = True
                     Assert.Equal("12", m.TB_B.Text)
                     Assert.Equal(50, m.DGV1.RowCount)
                 End Sub)
        Finally
            CloseOnline()
        End Try
    End Sub

    ' Online general list: write the whole map (66/2 each block, 66/1 each row), read everything
    ' (66/0 block 0, once and as a monitor), edit values and write the ticked ones (66/3), delete
    ' everything on the board (66/4).
    <Fact>
    Public Sub ModbusOnline_GeneralListValues()
        OpenModbusOnline()
        Try
            OnUi(Sub()
                     Dim m = Frm.FrmModbus
                     m.ButtonM.PerformClick()
                     EnterCell(m.DGV1, "MODBUSColumn", 0, "100")
                     EnterCell(m.DGV1, "MODBUSColumn", 1, "101")
                     m.ButtonS.PerformClick()
                     m.TabControl1.SelectedTab = m.TabPage2
                 End Sub)
            Assert.True(WaitFor(Function() Frm.FrmModbus.DGV2.RowCount = 2))
            Dim idle = Function() Frm.FrmModbus.ButtonLG.Enabled
            PostUi(Sub() Frm.FrmModbus.ButtonIG.PerformClick())
            Assert.True(WaitFor(idle, 20))
            OnUi(Sub()
                     Dim m = Frm.FrmModbus
                     m.ButtonVM.PerformClick()
                     EnterCell(m.DGV2, "ValoreColumn2", 0, "1234")
                     m.ButtonVS.PerformClick()
                     m.CB1.Checked = True
                 End Sub)
            Dim value1 = "SELECT Valore FROM TabModbus WHERE IndSlave = 1 AND Blocco = 1 AND Parametro = 1"
            Assert.Equal("1234", CStr(Sql(PlantDb, value1)))
            PostUi(Sub() Frm.FrmModbus.ButtonVI.PerformClick())
            Assert.True(WaitFor(idle, 20))
            OnUi(Sub()
                     Dim m = Frm.FrmModbus
                     m.ButtonVM.PerformClick()
                     EnterCell(m.DGV2, "ValoreColumn2", 0, "7")
                     m.ButtonVS.PerformClick()
                 End Sub)
            Assert.Equal("7", CStr(Sql(PlantDb, value1)))
            PostUi(Sub() Frm.FrmModbus.ButtonLG.PerformClick())
            Assert.True(WaitFor(idle, 20))
            Assert.Equal("1234", CStr(Sql(PlantDb, value1)))            ' as written to the board
            PostUi(Sub() Frm.FrmModbus.ButtonLGM.PerformClick())
            Assert.True(WaitFor(Function() Frm.FrmModbus.LabelMonitor.Visible))
            Threading.Thread.Sleep(1500)
            OnUi(Sub() Frm.FrmModbus.ButtonLGM.PerformClick())
            Assert.True(WaitFor(Function() Frm.FrmModbus.ButtonLG.Enabled AndAlso Not Frm.FrmModbus.LabelMonitor.Visible, 20))
            PostUi(Sub() Frm.FrmModbus.ButtonRA.PerformClick())
            Answer(DialogResult.Yes)
            Assert.True(WaitFor(idle, 20))
            Assert.Equal(0L, CLng(Sql(PlantDb, "SELECT COUNT(*) FROM TabModbus WHERE IndVariabile <> ''")))
            Assert.Equal(0, OnUi(Function() Frm.FrmModbus.DGV2.RowCount))
        Finally
            CloseOnline()
        End Try
    End Sub

    ' Online .cfg: saving writes this slave's 270 rows; loading one puts them back and, if the user
    ' says so, writes them to the board. The general list exports to CSV.
    <Fact>
    Public Sub ModbusOnline_CfgFileAndCsv()
        OpenModbusOnline()
        Try
            OnUi(Sub()
                     Dim m = Frm.FrmModbus
                     m.ButtonM.PerformClick()
                     EnterCell(m.DGV1, "MODBUSColumn", 2, "300")
                     m.ButtonS.PerformClick()
                     m.TabControl1.SelectedTab = m.TabPage2
                 End Sub)
            Assert.True(WaitFor(Function() Frm.FrmModbus.DGV2.RowCount = 1))
            Dim cfg = Path.Combine(TestEnv.Root, "slave1.cfg")
            PostUi(Sub() Frm.FrmModbus.ButtonSF.PerformClick())
            AnswerFileDialog(Function() Frm.FrmModbus.SaveFileDialogCFG, cfg)
            Assert.True(WaitFor(Function() File.Exists(cfg)))
            Assert.Equal("300", File.ReadAllText(cfg).Split(";"c)(2 * 5))
            OnUi(Sub()
                     Dim m = Frm.FrmModbus
                     m.TabControl1.SelectedTab = m.TabPage1
                     m.ButtonM.PerformClick()
                     EnterCell(m.DGV1, "MODBUSColumn", 2, "")
                     m.ButtonS.PerformClick()
                     m.TabControl1.SelectedTab = m.TabPage2
                 End Sub)
            PostUi(Sub() Frm.FrmModbus.ButtonOF.PerformClick())
            AnswerFileDialog(Function() Frm.FrmModbus.OpenFileDialogCFG, cfg)
            Answer(DialogResult.Yes)                                      ' write it to the board
            Assert.True(WaitFor(Function() Frm.FrmModbus.ButtonLG.Enabled AndAlso Frm.FrmModbus.DGV2.RowCount = 1, 20))
            Assert.Equal("300", CStr(Sql(PlantDb, "SELECT IndVariabile FROM TabModbus WHERE IndSlave = 1 AND Blocco = 1 AND Parametro = 3")))
            OnUi(Sub()
                     Dim m = Frm.FrmModbus
                     m.TabControl1.SelectedTab = m.TabPage1
                     m.ButtonL.PerformClick()                                 ' read the block back from the board
                     Assert.Equal("300", m.DGV1("MODBUSColumn", 2).Value)
                     m.TabControl1.SelectedTab = m.TabPage2
                 End Sub)
            Assert.True(WaitFor(Function() Frm.FrmModbus.DGV2.RowCount = 1))
            Dim csv = Path.Combine(TestEnv.Root, "modbus.csv")
            Dim failed As Exception = Nothing
            PostUi(Sub()
                       Try
                           Frm.FrmModbus.B_Excel.PerformClick()
                       Catch ex As Exception
                           failed = ex
                       End Try
                   End Sub)
            AnswerFileDialog(Function() Frm.Form1.SaveFileDialog1, csv)
            Assert.NotNull(AnswerMessageBox(DialogResult.OK, 5))            ' "file created"
            Assert.Null(failed)
            Assert.Contains(";3;300;", File.ReadAllText(csv))
        Finally
            CloseOnline()
        End Try
    End Sub

    ' Reading everything right after the upgrade to 270 rows puts each value in its own row: the
    ' map (66/0 block 0) of the board says blocks 2 and 13 of slave 1.
    <Fact>
    Public Sub ModbusOnline_ReadAllAfterUpgrade()
        OpenModbusOnline("<image key=""66/1/2/1"" hex=""C8000000000007000000"" /><image key=""66/1/13/1"" hex=""C9000000000008000000"" />")
        Try
            OnUi(Sub() Frm.FrmModbus.TabControl1.SelectedTab = Frm.FrmModbus.TabPage2)
            Assert.True(WaitFor(Function() Frm.FrmModbus.ButtonLG.Enabled))
            PostUi(Sub() Frm.FrmModbus.ButtonLG.PerformClick())
            Assert.True(WaitFor(Function() Frm.FrmModbus.DGV2.RowCount = 2 AndAlso Frm.FrmModbus.ButtonLG.Enabled, 20))
            Assert.Equal("1/2/1/200/7|1/13/1/201/8", CStr(Sql(PlantDb, "SELECT group_concat(IndSlave || '/' || Blocco || '/' || Parametro || '/' || IndVariabile || '/' || Valore, '|') FROM TabModbus WHERE IndVariabile <> ''")))
        Finally
            CloseOnline()
        End Try
    End Sub

    ' Closing (or Annulla on) a plant never saved deletes it.
    <Fact>
    Public Sub Installazione_NewPlantNeverSavedIsDeleted()
        Dim rows = OnUi(Function() Frm.Form1.DGV.RowCount)
        NewPlant("", "M000002")
        Assert.True(File.Exists(Path.Combine(lorvaDex.VarGlobal.DirDB, "M000002.sdf")))
        OnUi(Sub() Frm.FrmInstallazione.ButtonAnnulla.PerformClick())
        Assert.True(WaitFor(Function() Not IsOpen("FrmInstallazione")))
        Assert.False(File.Exists(Path.Combine(lorvaDex.VarGlobal.DirDB, "M000002.sdf")))
        OnUi(Sub() Assert.Equal(rows, Frm.Form1.DGV.RowCount))
    End Sub

End Class
