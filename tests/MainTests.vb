''' <summary>
''' The start and the main window (issue 4): each job through Form1 and its modules as the program
''' joins them, on plant files in the test folders; then the rules they rest on (the language
''' file's structure, the plant file names). Closing Form1 ends the process, so Esci (which saves
''' Filter.ini and Columns.ini) is left to the run under Xvfb.
''' </summary>
Public Class MainTests

    ''' <summary>
    ''' xUnit builds a new MainTests for each Fact, so this runs before every test; the plant window
    ''' is closed first because Plant() and the loader both go through Form1's data set, which that
    ''' window reads while it closes.
    ''' </summary>
    Public Sub New()
        ' A plant left open elsewhere goes before Plant() writes through Form1's data set, which it reads on closing.
        OnUi(Sub() If IsOpen("FrmInstallazione") Then Frm.FrmInstallazione.Close())
        ' Each test gets a fresh Root with empty DB, Temp and AllUsers folders, so plant files,
        ' ini files and markers written by earlier tests are not in the folders the program reads.
        TestEnv.InitFolders()
    End Sub

    ''' <summary>The program's assembly title, which names the window and the language ini.</summary>
    Private Shared ReadOnly Title As String = CType(Attribute.GetCustomAttribute(GetType(lorvaDex.Form1).Assembly, GetType(Reflection.AssemblyTitleAttribute)), Reflection.AssemblyTitleAttribute).Title

    ''' <summary>
    ''' Opens its own connection to the plant file, runs the statement and gives back the first
    ''' column of the first row; the connection is disposed on return, so the program can open the
    ''' file straight afterwards.
    ''' </summary>
    Private Shared Function Exec(ByVal db As String, ByVal sql As String) As Object
        Using c As New SqlCeConnection("Data Source=" & db)
            c.Open()
            Using cmd As New SqlCeCommand() With {.Connection = c, .CommandText = sql}
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>A plant file from the template with its installation and master rows; returns its path.</summary>
    Private Shared Function Plant(ByVal inst As String, ByVal mst As String, ByVal tipo As Short, ByVal descr As String,
                                  Optional ByVal name As String = Nothing) As String
        ' Without a name the file is named from the IDs, e.g. "1111111" and "0000001" give
        ' "1111111_0000001.sdf"; a given name lets the file name differ from the IDs stored inside
        ' it.
        Dim p = Path.Combine(VarGlobal.DirDB, If(name, GetSdfName(inst, mst)) & ".sdf")
        ' File.Copy without overwrite throws when the target exists, so the plants of one test
        ' need distinct names.
        File.Copy(Path.Combine(VarGlobal.DirApp, "Database.sdf"), p)
        ' The rows are written through the program's own data set and table adapters; default form
        ' instances are per thread, so this runs on the UI thread.
        OnUi(Sub()
                 Dim ds = Frm.Form1.DatabaseDataSet
                 ' The connection string is switched to the new file before the adapters update,
                 ' so the rows land in this plant and not in the one read last.
                 SetDBConnectionString("Data Source=" & p)
                 ' Rows left from an earlier plant or the grid read are cleared, so the updates
                 ' insert only this plant's installation and master rows.
                 ds.Clear()
                 ds.TabInstallazione.AddTabInstallazioneRow(inst, mst)
                 Dim r = ds.TabAnagraficaMaster.NewTabAnagraficaMasterRow
                 r.IDMaster = mst : r.TipoMaster = tipo : r.Descrizione = descr
                 ds.TabAnagraficaMaster.AddTabAnagraficaMasterRow(r)
                 RemoveDbNull(ds)
                 Frm.Form1.TabInstallazioneTableAdapter.Update(ds.TabInstallazione)
                 Frm.Form1.TabAnagraficaMasterTableAdapter.Update(ds.TabAnagraficaMaster)
                 ' The program's connection is ended before returning, so later Exec calls and the
                 ' loader open the file on their own.
                 DisConnectDB()
             End Sub)
        Return p
    End Function

    Private Shared Function Loaded(ByVal rows As Integer) As Boolean
        ' Counts alone are not enough: the grid and the menu are enabled again only after the read
        ' has finished. The result is False after WaitFor's default ten seconds.
        Return WaitFor(Function() Frm.Form1.DGV.RowCount = rows AndAlso Frm.Form1.DGV.Enabled AndAlso Frm.Form1.MenuStrip1.Enabled)
    End Function

    ''' <summary>"C1/C2" of the visible rows, sorted (the rows arrive in the order the reads end).</summary>
    Private Shared Function Shown() As String
        ' Hidden (filtered) rows are left out. An empty installation ID gives "/0000066", which
        ' sorts before the digits.
        Return OnUi(Function() String.Join(" ", Frm.Form1.DGV.Rows.Cast(Of DataGridViewRow).Where(Function(r) r.Visible) _
                                                 .Select(Function(r) r.Cells("C1").Value & "/" & r.Cells("C2").Value).OrderBy(Function(s) s)))
    End Function

    Private Shared Function RowOf(ByVal c2 As String) As Integer
        ' The row is looked up by its master ID, so the order the reads end in does not matter;
        ' First throws when no row matches, and OnUi rethrows that.
        Return OnUi(Function() Frm.Form1.DGV.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("C2").Value = c2).Index)
    End Function

    ''' <summary>Answers the message box the program shows and returns its caption and text.</summary>
    Private Shared Function Answer(ByVal result As DialogResult) As String
        Dim text As String = Nothing
        ' The caption and text are read inside WaitFor, on the UI thread, while the box is still
        ' open; only after that does AnswerMessageBox close it with the result.
        Assert.True(WaitFor(Function()
                                Dim m = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.GetType.Name.Contains("MessageBox"))
                                If m Is Nothing Then Return False
                                ' The message text sits in the private msgbox_text field of the
                                ' message box form and is read by reflection; the caption comes
                                ' first, so Assert.Contains can match a message index or a file
                                ' name.
                                text = m.Text & " " & CStr(m.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(m))
                                Return True
                            End Function), "no message box")
        TestEnv.AnswerMessageBox(result)
        Return text
    End Function

    ''' <summary>
    ''' Opening a plant disables the grid, so the wait for an enabled grid confirms that the program
    ''' has taken back the main window, not just that the form has gone.
    ''' </summary>
    Private Shared Sub CloseInstallazione()
        OnUi(Sub() If IsOpen("FrmInstallazione") Then Frm.FrmInstallazione.Close())
        Assert.True(WaitFor(Function() Not IsOpen("FrmInstallazione") AndAlso Frm.Form1.DGV.Enabled))
    End Sub

    ''' <summary>
    ''' The file that is not a database stops the first read at a message box, so it is answered
    ''' before Loaded is checked.
    ''' </summary>
    <Fact>
    Public Sub Start_TitleLanguagesFolder_AndOneReadPerPlantFile()
        Plant("1111111", "0000001", 1, "Scuola")
        Plant("2222222", "0000002", 2, "Ospedale")
        File.WriteAllText(Path.Combine(VarGlobal.DirDB, "rotto.sdf"), "not a database")
        ShowMain()
        ' The report is the language message followed by the file name.
        Assert.Contains(SetMenu.QWE(256) & "rotto.sdf", Answer(DialogResult.OK))   ' the unreadable file is reported
        Assert.True(Loaded(2))
        Assert.Equal("1111111/0000001 2222222/0000002", Shown())
        OnUi(Sub()
                 Assert.Equal(Title, Frm.Form1.Text)
                 Dim it = Frm.Form1.mnuLanguage.DropDownItems.Cast(Of ToolStripMenuItem).Single(Function(i) i.Text = "Italiano")
                 Assert.True(it.Enabled AndAlso it.Checked)
                 ' The type column shows the master type: type 1 as a fixed name, type 2 as a text
                 ' from the loaded language messages.
                 Assert.Equal("BRIRIZO", Frm.Form1.DGV("C6", RowOf("0000001")).Value)
                 Assert.Equal(SetMenu.QWE(4), Frm.Form1.DGV("C6", RowOf("0000002")).Value)
                 Assert.Equal("Ospedale", Frm.Form1.DGV("C4", RowOf("0000002")).Value)
             End Sub)
        ' The folder typed into FrmSelectFolder is stored as a single "DirDB=" line in
        ' FolderDB.ini.
        Assert.Equal("DirDB=" & VarGlobal.DirDB, File.ReadAllText(Path.Combine(VarGlobal.DirDocuments, "FolderDB.ini")))
        ' The grid file: read back and saved again it keeps each status; one it can't read is saved empty.
        Dim grd = Path.Combine(TestEnv.Root, "grid.txt")
        ' Calls a private Form1 method by name on the UI thread; SaveDVG takes one string
        ' argument, which gets "", and the others take none. The method's result comes back as
        ' Object.
        Dim run = Function(m As String) OnUi(Function() GetType(lorvaDex.Form1).GetMethod(m, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                                                          .Invoke(Frm.Form1, If(m = "SaveDVG", {""}, Nothing)))
        ' Sets a private Form1 field, so the grid and list files are written under Root rather
        ' than where the program keeps them.
        Dim setFile = Sub(n As String, v As String) OnUi(Sub() GetType(lorvaDex.Form1).GetField(n, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(Frm.Form1, v))
        setFile("FileGrd", grd)
        run("SaveDVG")
        Dim saved = File.ReadAllText(grd)
        ' Each saved field ends with ";", and the status field is padded to its width, as in "M=KO
        ' ".
        Assert.Contains(";M=KO     ;", saved)
        ' A load followed by a save must give back the file byte for byte.
        run("LoadDGV") : run("SaveDVG")
        Assert.Equal(saved, File.ReadAllText(grd))
        ' A status the loader can't read ("?") comes back saved as an empty field, so ";M=KO
        ' ;" becomes ";;".
        File.WriteAllText(grd, saved.Replace("M=KO     ", "?"))
        run("LoadDGV") : run("SaveDVG")
        Assert.Equal(saved.Replace("M=KO     ", ""), File.ReadAllText(grd))
        ' The list file names each plant file; of those, only one added after it is new.
        setFile("FileLst", Path.Combine(TestEnv.Root, "list.txt"))
        ' The list records the plant files now in the folder; the file added next is then the only
        ' one GetNewFileListDB reports.
        run("SaveListDB")
        Dim added = Plant("3333333", "0000003", 3, "Nuovo")
        ' Only the file names are compared, since the returned entries may carry the folder in
        ' front.
        Assert.Equal({Path.GetFileName(added)}, CType(run("GetNewFileListDB"), String()).Select(Function(x) Path.GetFileName(x)))
    End Sub

    <Fact>
    Public Sub NewPlant_FromTheTemplate_OpensIt_AndATakenNameIsRefused()
        ShowMain()                                                    ' an empty folder: the grid shrinks to its header
        Assert.True(Loaded(0))
        Plant("1111111", "0000001", 1, "Scuola")
        OnUi(Sub()
                 ' smnuNew opens FrmNewInst. The master ID "765" has three characters, so the
                 ' click only marks TB2 red and the form stays open.
                 Frm.Form1.smnuNew.PerformClick()
                 Frm.FrmNewInst.TB1.Text = "1234567"
                 Frm.FrmNewInst.TB2.Text = "765"
                 Frm.FrmNewInst.ButtonOK.PerformClick()                 ' an ID of 7 characters is asked
                 Assert.Equal(Color.Red, Frm.FrmNewInst.TB2.BackColor)
                 ' With both IDs seven characters long, OK creates "1234567_7654321.sdf" from the
                 ' template and opens the plant window.
                 Frm.FrmNewInst.TB2.Text = "7654321"
                 Frm.FrmNewInst.ButtonOK.PerformClick()
             End Sub)
        Assert.True(WaitFor(Function() IsOpen("FrmInstallazione")))
        Dim db = Path.Combine(VarGlobal.DirDB, "1234567_7654321.sdf")
        ' The new file has the template's version, 53, and an installation row that links the two
        ' IDs.
        Assert.Equal(53, CInt(Exec(db, "SELECT Versione FROM TabDB")))
        Assert.Equal("7654321", Exec(db, "SELECT IDMaster FROM TabInstallazione WHERE IDInst = '1234567'"))
        OnUi(Sub()
                 Assert.False(IsOpen("FrmNewInst"))
                 Dim r = RowOf("7654321")
                 Assert.Equal({"1234567", "1234567_7654321.sdf"}, {Frm.Form1.DGV("C1", r).Value, Frm.Form1.DGV("C3", r).Value})
                 ' The grid grows back past the header and one row once it holds a plant, having
                 ' shrunk to its header on the empty folder.
                 Assert.True(Frm.Form1.DGV.Height > Frm.Form1.DGV.ColumnHeadersHeight + Frm.Form1.DGV.RowTemplate.Height)
                 Assert.Equal(Frm.Form1.DGV.CurrentRow.Index, r)
             End Sub)
        CloseInstallazione()                                       ' no master type chosen: the new file goes again
        ' Closing the plant without choosing a master type removes the file that was just created.
        Assert.False(File.Exists(db))
        OnUi(Sub()
                 Frm.Form1.smnuNew.PerformClick()
                 Frm.FrmNewInst.TB1.Text = "1111111"
                 Frm.FrmNewInst.TB2.Text = "0000001"
             End Sub)
        ' The click shows a modal message box, and OnUi would wait on Invoke until it closes, so
        ' the click is posted and the box is answered from the test thread.
        PostUi(Sub() Frm.FrmNewInst.ButtonOK.PerformClick())
        ' The name taken by the plant written earlier is refused with a message that ends in that
        ' file name.
        Assert.Contains(SetMenu.QWE(28) & "1111111_0000001.sdf", Answer(DialogResult.OK))
        OnUi(Sub()
                 Assert.True(IsOpen("FrmNewInst") AndAlso Not IsOpen("FrmInstallazione"))
                 Frm.FrmNewInst.Close()
                 ' FrmNewInst stays open for another try, and no row is added: the refused name
                 ' gives no file, and the removed new plant's row has gone.
                 Assert.Equal(0, Frm.Form1.DGV.RowCount)
             End Sub)
    End Sub

    <Fact>
    Public Sub DeletePlant_AsksThenDeletesTheFileTheRowAndItsXml()
        Plant("1111111", "0000001", 1, "Scuola")
        Dim db = Plant("2222222", "0000002", 2, "Ospedale")
        ' A temp XML with the same base name as the plant goes along with the plant when it is
        ' deleted.
        Dim xml = Path.Combine(VarGlobal.DirTemp, "2222222_0000002.xml")
        File.WriteAllText(xml, "")
        ShowMain()
        Assert.True(Loaded(2))
        ' The current cell picks which plant smnuDelete acts on.
        OnUi(Sub() Frm.Form1.DGV.CurrentCell = Frm.Form1.DGV("C1", RowOf("0000002")))
        PostUi(Sub() Frm.Form1.smnuDelete.PerformClick())
        ' Answering No keeps both the file and its row; the question names the file.
        Assert.Contains("2222222_0000002.sdf", Answer(DialogResult.No))
        Assert.True(Loaded(2) AndAlso File.Exists(db))
        PostUi(Sub() Frm.Form1.smnuDelete.PerformClick())
        Answer(DialogResult.Yes)
        Assert.True(Loaded(1))
        Assert.Equal("1111111/0000001", Shown())
        ' After Yes, both the plant file and its XML in DirTemp are gone.
        Assert.False(File.Exists(db) OrElse File.Exists(xml))
    End Sub

    <Fact>
    Public Sub OpenPlant_HonoursTheBusyMarker_AndConvertsAnOldLayout()
        Dim db = Plant("5555555", "0000005", 1, "Vecchio")
        ' Dropping a column gives the file an older layout; opening must add the column back, as
        ' the count of 1 shows below.
        Exec(db, "ALTER TABLE TabAnagraficaMaster DROP COLUMN LAN_AbilWiFi2")
        ShowMain()
        Assert.True(Loaded(1))
        ' Another session holds the plant: its marker counter moves, so the plant is not opened.
        Dim marker = Path.Combine(VarGlobal.DirDB, "bsy", "5555555_0000005")
        Directory.CreateDirectory(Path.GetDirectoryName(marker))
        File.WriteAllText(marker, "1")
        Dim stopWriter As New Threading.ManualResetEvent(False)
        ' The counter is rewritten every 300 ms until stopWriter is set; WaitOne(300) both paces
        ' the loop and ends it, like a live session that keeps its marker moving.
        Dim writer = Threading.Tasks.Task.Run(Sub()
                                                  Dim n = 1
                                                  Do
                                                      n += 1
                                                      File.WriteAllText(marker, n.ToString)
                                                  Loop Until stopWriter.WaitOne(300)
                                              End Sub)
        ' The double click is posted because the program answers it with a modal message box.
        PostUi(Sub() DoubleClickPlant(0))
        Dim msg = Answer(DialogResult.OK)
        ' The writer is stopped only after the message, so the counter keeps moving for as long as
        ' the program watches it.
        stopWriter.Set() : writer.Wait()
        Assert.Contains(SetMenu.QWE(616), msg)
        Assert.False(OnUi(Function() IsOpen("FrmInstallazione")))
        ' A marker left behind (its counter stands still) is cleared, and the plant opens converted.
        PostUi(Sub() DoubleClickPlant(0))
        ' Fifteen seconds rather than the default ten: the program has to see the counter stand
        ' still and convert the file before the window opens.
        Assert.True(WaitFor(Function() IsOpen("FrmInstallazione"), 15))
        Try
            Assert.Equal(1L, CLng(Exec(db, "SELECT COUNT(*) FROM pragma_table_info('TabAnagraficaMaster') WHERE name = 'LAN_AbilWiFi2'")))
            OnUi(Sub()
                     ' The plant window keeps its marker path in AccessibleName.
                     Assert.Equal(VarGlobal.DirDB & "\bsy\5555555_0000005", Frm.FrmInstallazione.AccessibleName)
                     Assert.Equal("Vecchio", Frm.Form1.DatabaseDataSet.TabAnagraficaMaster(0).Descrizione)
                     ' While a plant is open, the grid and the File menu are disabled.
                     Assert.False(Frm.Form1.DGV.Enabled OrElse Frm.Form1.mnuFile.Enabled)
                 End Sub)
        Finally
            ' The plant window is closed even when an assert fails, so the grid is enabled again
            ' for the tests that follow.
            CloseInstallazione()
        End Try
        ' After closing, no working copy of a plant file is left in DirTemp.
        Assert.Empty(Directory.GetFiles(VarGlobal.DirTemp, "*.sdf"))
    End Sub

    <Fact>
    Public Sub Loader_MendsIDsAndNames_ConvertsOutdatedFiles_AndKeepsOneThatFails()
        ' The file is named 4444444_0000004 but holds 4444449/0000009. After the load, the name
        ' carries 4444449 from the content, and both tables carry 0000004 from the name.
        Dim renamed = Plant("4444449", "0000009", 3, "Rinominato", "4444444_0000004")
        ' A file without an installation ID, named after master 0000066 but holding 0000006; the
        ' loader sets the master to 0000066 from the name.
        Dim noInst = Plant("", "0000006", 2, "Senza", "0000066")
        Dim vapore = Plant("3333333", "0000003", 8, "Vapore")
        Dim bad = Plant("5555555", "0000005", 11, "Guasto")
        ' Version 52 marks the file as outdated, so the loader offers to convert it to 53.
        Exec(vapore, "UPDATE TabDB SET Versione = 52")
        ' The failing file's installation table holds a key twice, which the program's data set refuses.
        Exec(bad, "UPDATE TabDB SET Versione = 52; CREATE TABLE T AS SELECT * FROM TabInstallazione; DROP TABLE TabInstallazione;" &
                  "CREATE TABLE TabInstallazione AS SELECT * FROM T UNION ALL SELECT * FROM T; DROP TABLE T")
        ShowMain()
        ' One question lists both outdated files; Yes starts the conversions, and the failing one
        ' is then reported with a message of its own.
        Dim ask = Answer(DialogResult.Yes)
        Assert.Contains(SetMenu.QWE(48), ask)
        Assert.Contains("3333333_0000003", ask)
        Assert.Contains("5555555_0000005", ask)
        Assert.Contains(SetMenu.QWE(51), Answer(DialogResult.OK))
        Assert.True(Loaded(4))
        ' The mended plant shows installation 4444449 with master 0000004, and the plant without
        ' an installation ID shows "/0000066".
        Assert.Equal("/0000066 3333333/0000003 4444449/0000004", Shown())
        Assert.False(File.Exists(renamed))
        Dim mended = Path.Combine(VarGlobal.DirDB, "4444449_0000004.sdf")
        Assert.Equal("0000004", Exec(mended, "SELECT IDMaster FROM TabAnagraficaMaster"))
        Assert.Equal("0000004", Exec(mended, "SELECT IDMaster FROM TabInstallazione"))
        Assert.Equal("0000066", Exec(noInst, "SELECT IDMaster FROM TabAnagraficaMaster"))
        Assert.Equal(53, CInt(Exec(vapore, "SELECT Versione FROM TabDB")))
        ' The failed conversion leaves the file at version 52, as it was before.
        Assert.Equal(52, CInt(Exec(bad, "SELECT Versione FROM TabDB")))        ' the original is put back
        ' The converted plant's row keeps the ordinary white back colour.
        Assert.Equal(Color.White, OnUi(Function() Frm.Form1.DGV("C1", RowOf("0000003")).Style.BackColor))
    End Sub

    <Fact>
    Public Sub Filters_ButtonsBoxesAndTypeList_RemoveOneOrAll_AndTheSavedFilter()
        Plant("1111111", "0000001", 1, "Scuola")
        Plant("2222222", "0000002", 2, "Ospedale")
        Plant("1122334", "0000003", 3, "Scuola media")
        ShowMain()
        Assert.True(Loaded(3))
        Dim f = OnUi(Function() Frm.Form1)        ' default instances are per thread
        OnUi(Sub()
                 ' B1 opens the ID filter box. "11" keeps 1111111 and 1122334, and the second
                 ' click closes the box with the filter kept, marked by a red border of 2.
                 f.B1.PerformClick()
                 f.TB1.Text = "11"                                 ' a prefix of the ID
                 Assert.True(f.mnuFilters.Visible)
                 f.B1.PerformClick()
                 Assert.Equal({2, Color.Red.ToArgb}, {f.B1.FlatAppearance.BorderSize, f.B1.FlatAppearance.BorderColor.ToArgb})
                 f.B4.PerformClick()
                 f.TB4.Text = "media"                             ' anywhere in the description
             End Sub)
        Assert.Equal("1122334/0000003", Shown())
        OnUi(Sub()
                 ' Clearing TB4 and closing its box drops the description filter. With type 3
                 ' unchecked, only 1111111 remains, since the ID prefix "11" still holds.
                 f.TB4.Text = ""
                 f.B4.PerformClick()
                 f.B6.PerformClick()
                 f.CLB6.SetItemChecked(2, False)                  ' JALNELOR, type 3
                 f.CLB6.SelectedIndex = 2
                 f.B6.PerformClick()
             End Sub)
        Assert.Equal("1111111/0000001", Shown())
        OnUi(Sub()
                 ' &H7B is WM_CONTEXTMENU. Its lParam packs the screen point with Y in the high
                 ' word and X in the low word, and WndProc is called by reflection so that B1
                 ' opens its context menu.
                 Dim p = f.B1.PointToScreen(New Point(2, 2))          ' a right click on the ID button: Rimuovi filtro
                 Dim m = Message.Create(f.B1.Handle, &H7B, f.B1.Handle, New IntPtr(p.Y << 16 Or p.X))
                 GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.B1, {m})
                 ' Removing the ID filter alone brings back 2222222, while the type filter still
                 ' hides 1122334.
                 f.ToolStripMenuItem1.PerformClick()
             End Sub)
        Assert.Equal("1111111/0000001 2222222/0000002", Shown())
        ' mnuFilters clears every filter: all three rows show, the item hides itself and the type
        ' list is checked again.
        OnUi(Sub() f.mnuFilters.PerformClick())
        Assert.Equal("1111111/0000001 1122334/0000003 2222222/0000002", Shown())
        Assert.False(OnUi(Function() f.mnuFilters.Visible OrElse f.CLB6.CheckedItems.Count < 5))
        ' Filter.ini as Esci writes it: line i feeds filter i, C6 is the bit mask of the type list.
        Dim ini = Path.Combine(VarGlobal.DirAllUsers, "Filter.ini")
        Dim load = Sub() OnUi(Sub() GetType(lorvaDex.Form1).GetMethod("LoadFilter", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, Nothing))
        ' Six lines are not taken as a filter file, so the three rows stay.
        File.WriteAllLines(ini, {"C1=", "C2=000000", "C6=13", "C4=", "C11=", "C12="})
        load()
        Assert.Equal(3, Shown().Split(" "c).Length)                 ' fewer than 7 lines: not a filter file
        ' With nine lines the file is read. "C2=000000" is a prefix of every master ID, and 13 is
        ' 1+4+8, so only bit 1 (item 1, type 2) is clear and Ospedale is hidden.
        File.WriteAllLines(ini, {"C1=", "C2=000000", "C6=13", "C4=", "C11=", "C12=", "C13=", "C17=", "C18="})
        load()
        Assert.Equal("1111111/0000001 1122334/0000003", Shown())      ' 13: item 1 (type 2) off
        OnUi(Sub()
                 ' The loaded C2 and C6 filters mark their buttons with a border of 2, and the
                 ' final click clears them for the next test.
                 Assert.True(f.mnuFilters.Visible AndAlso f.B2.FlatAppearance.BorderSize = 2 AndAlso f.B6.FlatAppearance.BorderSize = 2)
                 f.mnuFilters.PerformClick()
             End Sub)
    End Sub

    <Fact>
    Public Sub ColumnsAndExport_TheCsvHoldsTheVisibleRowsAndColumns()
        Plant("1111111", "0000001", 1, "Scuola")
        Plant("2222222", "0000002", 2, "Ospedale")
        ShowMain()
        Assert.True(Loaded(2))
        Dim f = OnUi(Function() Frm.Form1)        ' default instances are per thread
        Dim csv = Path.Combine(TestEnv.Root, "impianti.csv")
        Try
            OnUi(Sub()
                     f.DescrizioneToolStripMenuItem.PerformClick()          ' Visualizza: hides the description
                     Assert.False(f.C4.Visible OrElse f.B4.Visible OrElse f.DescrizioneToolStripMenuItem.Checked)
                     f.B2.PerformClick()
                     ' Filtering on master 0000002 leaves one row to export.
                     f.TB2.Text = "0000002"
                     f.SaveFileDialog1.InitialDirectory = TestEnv.Root        ' not the shared last folder of Mono's dialogs
                 End Sub)
            ' The save dialog is modal, so the click is posted and the dialog is filled in from
            ' the test thread.
            PostUi(Sub() f.SmnuEsporta.PerformClick())
            AnswerFileDialog(Function() f.SaveFileDialog1, csv)
            Assert.True(WaitFor(Function() File.Exists(csv)))
            Dim lines = File.ReadAllLines(csv, System.Text.Encoding.UTF8)
            Dim heads = OnUi(Function() f.DGV.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).Select(Function(c) c.HeaderText).ToArray)
            ' The header line lists only the visible columns, each followed by ";", so the hidden
            ' description column is absent.
            Assert.Equal(String.Join(";", heads) & ";", lines(0))
            Assert.DoesNotContain(OnUi(Function() f.C4.HeaderText), lines(0))
            ' A header plus one line: the row hidden by the filter is not exported.
            Assert.Equal(2, lines.Length)
            Assert.StartsWith("2222222;0000002;M=KO     ;", lines(1))
        Finally
            ' Form1 lives on across tests on the same UI thread, so the column and the filter are
            ' restored even when an assert fails.
            OnUi(Sub()
                     f.DescrizioneToolStripMenuItem.PerformClick()
                     Assert.True(f.C4.Visible AndAlso f.B4.Visible)
                     f.mnuFilters.PerformClick()
                 End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub Language_SwitchReloadsTheOpenForms_AndIsSaved()
        ShowMain()
        Assert.True(Loaded(0))
        ' A second language beside the shipped one: the same file with every text marked.
        Dim lng = Path.Combine(TestEnv.Root, "Languages"), shipped = VarGlobal.DirLNG
        Directory.CreateDirectory(lng)
        File.Copy(Path.Combine(shipped, "Italiano.lng"), Path.Combine(lng, "Italiano.lng"))
        ' Each text line such as 12,"File" becomes 12,"EN-File"; the "***" header lines and the
        ' line count stay the same, so the copy still has the shipped structure.
        File.WriteAllLines(Path.Combine(lng, "English.lng"), File.ReadAllLines(Path.Combine(shipped, "Italiano.lng")) _
                           .Select(Function(l) System.Text.RegularExpressions.Regex.Replace(l, "^(\d+),""", "$1,""EN-")))
        Dim ini = Path.Combine(VarGlobal.DirAllUsers, Title & ".ini")
        Dim f = OnUi(Function() Frm.Form1)        ' default instances are per thread
        Try
            OnUi(Sub()
                     ' The language folder is pointed at the test copy before the switch, so
                     ' "English" is found there.
                     VarGlobal.DirLNG = lng
                     ' FrmNewInst is opened so that the switch can be seen reloading an open form
                     ' as well as Form1.
                     f.smnuNew.PerformClick()
                     ' The handler takes the language name from its sender.
                     f.smnuLanguage_Click("English", Nothing)
                     Assert.Equal({"EN-File", "EN-ID JALNELOR", "EN-ID jalnelor", "EN-Nuovo impianto"},
                                  {f.mnuFile.Text, f.C1.HeaderText, Frm.FrmNewInst.Label1.Text, Frm.FrmNewInst.Text})
                     Assert.StartsWith("EN-", SetMenu.QWE(2))
                     Assert.False(VarGlobal.isITALY)
                 End Sub)
            ' The choice is saved as a single "Language=" line in the ini named after the assembly
            ' title.
            Assert.Equal("Language=English", File.ReadAllText(ini).Trim)
            OnUi(Sub()
                     f.mnuLanguage.DropDownItems.Cast(Of ToolStripMenuItem).Single(Function(i) i.Text = "Italiano").PerformClick()
                     Assert.Equal({"File", "ID jalnelor"}, {f.mnuFile.Text, Frm.FrmNewInst.Label1.Text})
                     Assert.True(VarGlobal.isITALY)
                 End Sub)
            Assert.Equal("Language=Italiano", File.ReadAllText(ini).Trim)
        Finally
            ' The shipped folder is restored and FrmNewInst closed even when an assert fails,
            ' since the language settings and Form1 outlast the test.
            OnUi(Sub()
                     VarGlobal.DirLNG = shipped
                     If IsOpen("FrmNewInst") Then Frm.FrmNewInst.Close()
                 End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub Info_RegistrationShowsOnly_FixDBRunsOnTheChosenFile_AndTheFolderChanges()
        Dim db = Plant("1111111", "0000001", 1, "Scuola")
        ShowMain()
        Assert.True(Loaded(1))
        Dim f = OnUi(Function() Frm.Form1)        ' default instances are per thread
        ' The Info window is waited for rather than opened with OnUi, so the click is posted.
        PostUi(Sub() f.SmnuInfo.PerformClick())
        Assert.True(WaitFor(Function() FindForm("FrmRegistrazione") IsNot Nothing AndAlso FindForm("FrmRegistrazione").Visible))
        OnUi(Sub()
                 Assert.Equal(GetType(lorvaDex.Form1).Assembly.GetName().Version.ToString, Frm.FrmRegistrazione.TBVersione.Text)
                 Assert.Equal("", Frm.FrmRegistrazione.TBKey.Text)
                 ' OK with an empty key registers nothing: the level stays 0 and nothing is
                 ' unlocked.
                 Frm.FrmRegistrazione.ButtonOK.PerformClick()
                 Assert.Equal(0, CostantiCheck.Livello)
                 Assert.False(VarGlobal.CosmobileUnlocked)
                 f.FixDBFileToolStripMenuItem.PerformClick()
             End Sub)
        Try
            ' The button opens a modal file dialog, which AnswerFileDialog fills with the plant's
            ' path.
            PostUi(Sub() Frm.FrmFixDB.ButtonFile.PerformClick())
            AnswerFileDialog(Function() Frm.FrmFixDB.OpenFileDialog1, db)
            ' One list entry marks that the run on the chosen file has finished.
            Assert.True(WaitFor(Function() Frm.FrmFixDB.LB.Items.Count = 1))
            Assert.Equal("ok", Exec(db, "PRAGMA integrity_check"))
        Finally
            OnUi(Sub() Frm.FrmFixDB.Close())
        End Try
        ' Cambia cartella DB: another folder, another list.
        VarGlobal.DirDB = Path.Combine(TestEnv.Root, "Altri")
        Directory.CreateDirectory(VarGlobal.DirDB)
        Plant("2222222", "0000002", 2, "Ospedale")
        ShowMain()
        Assert.True(Loaded(1))
        Assert.Equal("2222222/0000002", Shown())
    End Sub

    <Fact>
    Public Sub NewConfiguration_CaldaiaAndGestioneImpianto_OpenOffline()
        ShowMain()
        Assert.True(Loaded(0))
        ' Each menu item is taken through a function so that it is read on the UI thread, where
        ' the default Form1 instance lives.
        For Each c In {Tuple.Create(Of Func(Of ToolStripMenuItem), String)(Function() Frm.Form1.ssmnuCaldaia, "FrmCaldaiaL1"),
                       Tuple.Create(Of Func(Of ToolStripMenuItem), String)(Function() Frm.Form1.ssmnuGestioneImpianto, "FrmGestioneImpianto")}
            OnUi(Sub() c.Item1()().PerformClick())
            Assert.True(WaitFor(Function() IsOpen(c.Item2)))
            ' While a new configuration is open, the program is offline and the File menu and the
            ' grid are disabled.
            OnUi(Sub() Assert.True(VarGlobal.offline AndAlso Not Frm.Form1.mnuFile.Enabled AndAlso Not Frm.Form1.DGV.Enabled))
            ' Closing asks about unexported offline work in a modal box, so the close is posted
            ' and the box answered here.
            PostUi(Sub() Application.OpenForms(c.Item2).Close())
            Answer(DialogResult.OK)                       ' offline work not exported: close anyway
            Assert.True(WaitFor(Function() Not IsOpen(c.Item2) AndAlso Frm.Form1.mnuFile.Enabled))
        Next
    End Sub

    <Fact>
    Public Sub LanguageOK_ChecksTheFileStructure()
        Dim shipped = Path.Combine(VarGlobal.DirLNG, "Italiano.lng")
        ' Checking the shipped file also sets NumMessaggi, which counts its 3086 messages.
        Assert.True(SetMenu.LanguageOK(shipped))
        Assert.Equal(3086, SetMenu.NumMessaggi)
        Dim lines = File.ReadAllLines(shipped)
        ' Each case edits a copy of the shipped lines, writes it as Prova.lng and returns
        ' LanguageOK's verdict; the shipped file is left untouched.
        Dim check = Function(change As Action(Of String()))
                        Dim copy = CType(lines.Clone(), String())
                        change(copy)
                        Dim p = Path.Combine(TestEnv.Root, "Prova.lng")
                        File.WriteAllLines(p, copy)
                        Return SetMenu.LanguageOK(p)
                    End Function
        Assert.False(check(Sub(l) l(5) = ""))                                     ' an empty line within the read lines: SetMessages can't take it
        Assert.False(check(Sub(l) l(0) = "***Form2 x"))                          ' it starts with ***Form1
        Assert.False(check(Sub(l) l(58) = "***FrmInstallazione"))               ' headers at their fixed lines
        ' Swapping two neighbouring lines fails as well, since each header must sit at its own
        ' line.
        Assert.False(check(Sub(l)
                               l(57) = lines(58)
                               l(58) = lines(57)
                           End Sub))
        ' A text line needs a comma and a quoted text, and one with only the opening quote fails
        ' too.
        Assert.False(check(Sub(l) l(10) = "10 senza virgolette"))
        Assert.False(check(Sub(l) l(10) = "10,""una sola"))
        ' A file that does not exist gives False rather than an exception.
        Assert.False(SetMenu.LanguageOK(Path.Combine(TestEnv.Root, "Manca.lng")))
        ' 3000 lines are fewer than the whole file, so the copy ends before its last message.
        File.WriteAllLines(Path.Combine(TestEnv.Root, "Corto.lng"), lines.Take(3000))
        Assert.False(SetMenu.LanguageOK(Path.Combine(TestEnv.Root, "Corto.lng")))   ' cut short before its end
    End Sub

    <Fact>
    Public Sub PlantFileNames_AndTheIDsReadBackFromThem()
        ' The file name joins the installation and master IDs with "_", or is the master ID alone
        ' when the installation ID is empty.
        Assert.Equal("1234567_7654321", GetSdfName("1234567", "7654321"))
        Assert.Equal("7654321", GetSdfName("", "7654321"))
        ' GetID_E gives the installation part, and "" both for a master-only name and for "12_4",
        ' whose parts are not seven characters long.
        Assert.Equal({"1234567", "", ""}, {GetID_E("1234567_7654321"), GetID_E("7654321"), GetID_E("12_4")})
        ' GetID_I gives the master part of either form, and "" for "12_4" and for the too-short
        ' "123".
        Assert.Equal({"7654321", "7654321", "", ""}, {GetID_I("1234567_7654321"), GetID_I("7654321"), GetID_I("12_4"), GetID_I("123")})
        ' With the folder in front, as the list loader asks: the name alone counts.
        For Each folder In {"C:\Users\mario_rossi\Documents\lorvaDex\DB Files", VarGlobal.DirDB}
            Assert.Equal("7654321", GetID_I(folder & "\7654321.sdf"))
            Assert.Equal("7654321", GetID_I(folder & "\1234567_7654321.sdf"))
        Next
    End Sub

End Class
