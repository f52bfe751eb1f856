<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shared test plumbing: one UI thread with a message loop (the program's default form instances
''' and timers live there), private folders in place of the user's, and modal dialogs answered
''' from the test thread.
''' </summary>
Public Module TestEnv

    Private Pump As Form
    Private ReadOnly Started As New ManualResetEvent(False)
    Public Root As String

    ''' <summary>Runs the action on the UI thread and rethrows what it throws.</summary>
    Public Sub OnUi(ByVal a As Action)
        Start()
        Dim err As Exception = Nothing
        Pump.Invoke(New Action(Sub()
                                   Try
                                       a()
                                   Catch ex As Exception
                                       err = ex
                                   End Try
                               End Sub))
        If err IsNot Nothing Then Throw New Exception("On the UI thread: " & err.Message, err)
    End Sub

    Public Function OnUi(Of T)(ByVal f As Func(Of T)) As T
        Dim r As T
        OnUi(Sub() r = f())
        Return r
    End Function

    ''' <summary>
    ''' Starts an action on the UI thread without waiting (for code that opens a modal dialog); the
    ''' function given back tells whether the action has returned.
    ''' </summary>
    Public Function PostUi(ByVal a As Action) As Func(Of Boolean)
        Start()
        Dim done = False
        Pump.BeginInvoke(New Action(Sub()
                                        a()
                                        done = True
                                    End Sub))
        Return Function() done
    End Function

    ''' <summary>Polls the condition (evaluated on the UI thread) until it holds or the time is up.</summary>
    Public Function WaitFor(ByVal cond As Func(Of Boolean), Optional ByVal seconds As Double = 10) As Boolean
        Dim t0 = DateTime.Now
        Do
            If OnUi(cond) Then Return True
            Thread.Sleep(50)
        Loop While (DateTime.Now - t0).TotalSeconds < seconds
        Return False
    End Function

    ''' <summary>The open form whose type name or caption contains the text, or Nothing.</summary>
    Public Function FindForm(ByVal text As String) As Form
        Return OnUi(Function()
                        For Each f As Form In Application.OpenForms
                            If f.GetType.Name.Contains(text) OrElse f.Text.Contains(text) Then Return f
                        Next
                        Return Nothing
                    End Function)
    End Function

    ''' <summary>The open windows and the text of any message box, for a failed wait.</summary>
    Public Function OpenWindows() As String
        Return OnUi(Function() String.Join("; ", Application.OpenForms.Cast(Of Form).Select(Function(f) f.GetType.Name & " " & CStr(If(f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(f), "")))))
    End Function

    ''' <summary>Waits for a modal message box (any dialog whose type is a message box) and answers it.</summary>
    Public Function AnswerMessageBox(ByVal result As DialogResult, Optional ByVal seconds As Double = 10) As String
        Dim text As String = Nothing
        WaitFor(Function()
                    For Each f As Form In Application.OpenForms
                        If f.GetType.Name.Contains("MessageBox") Then
                            text = String.Join(" ", f.Controls.Cast(Of Control).Select(Function(c) c.Text))
                            f.DialogResult = result
                            f.Close()
                            Return True
                        End If
                    Next
                    Return False
                End Function, seconds)
        Return text
    End Function

    Private Sub Start()
        SyncLock Started
            If Pump IsNot Nothing Then Return
            Dim t As New Thread(Sub()
                                    Pump = New Form()
                                    Dim h = Pump.Handle
                                    Started.Set()
                                    Application.Run()
                                End Sub)
            t.IsBackground = True
            t.SetApartmentState(ApartmentState.STA)
            t.Start()
            Started.WaitOne()
            AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() StopUi(t)
        End SyncLock
    End Sub

    ''' <summary>
    ''' When the tests' domain unloads: the windows disposed (their drawing buffers freed in order)
    ''' and the UI thread ended, before Mono finalizes all that is left in any order (a crash in
    ''' libgdiplus otherwise, now and then, after the last test).
    ''' </summary>
    Private Sub StopUi(ByVal t As Thread)
        Pump.Invoke(New Action(Sub()
                                   For Each f In Application.OpenForms.Cast(Of Form).ToList
                                       Try
                                           f.Dispose()
                                       Catch
                                       End Try
                                   Next
                                   Pump.Dispose()
                                   Application.ExitThread()
                               End Sub))
        t.Join(10000)
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

    ''' <summary>
    ''' Points the program's folders at a fresh private tree (the program's own SetFolder first,
    ''' then the user folders moved under Root) and loads the shipped Italian texts.
    ''' </summary>
    Public Sub InitFolders()
        OnUi(Sub()
                 ' The fonts and images that the last test's windows dropped are finalized while the UI
                 ' thread waits: libgdiplus may crash when a finalizer frees them while that thread draws.
                 GC.Collect()
                 GC.WaitForPendingFinalizers()
                 lorvaDex.VarGlobal.SetFolder()
                 Root = Path.Combine(Path.GetTempPath(), "lorvaDexTests", Guid.NewGuid().ToString("N"))
                 lorvaDex.VarGlobal.DirDocuments = Path.Combine(Root, "Documents")
                 lorvaDex.VarGlobal.DirDB = Path.Combine(Root, "DB Files")
                 lorvaDex.VarGlobal.DirSettings = Path.Combine(Root, "Setting Files")
                 lorvaDex.VarGlobal.DirRegistrations = Path.Combine(Root, "Xls Files")
                 lorvaDex.VarGlobal.DirConsumption = Path.Combine(Root, "Consumption Files")
                 lorvaDex.VarGlobal.DirAllUsers = Path.Combine(Root, "AllUsers")
                 lorvaDex.VarGlobal.DirTemp = Path.Combine(Root, "Temp")
                 For Each d In {lorvaDex.VarGlobal.DirDocuments, lorvaDex.VarGlobal.DirDB, lorvaDex.VarGlobal.DirSettings, lorvaDex.VarGlobal.DirRegistrations,
                                lorvaDex.VarGlobal.DirConsumption, lorvaDex.VarGlobal.DirAllUsers, lorvaDex.VarGlobal.DirTemp}
                     Directory.CreateDirectory(d)
                 Next
                 Dim lng = Path.Combine(lorvaDex.VarGlobal.DirLNG, "Italiano.lng")
                 If File.Exists(lng) AndAlso lorvaDex.SetMenu.LanguageOK(lng) Then lorvaDex.SetMenu.SetMessages("Italiano")
             End Sub)
    End Sub

    ''' <summary>Runs stubs/board.sh (BOARD_SH names another copy) on the run folder of the test run (BOARD_RUN).</summary>
    Public Sub BoardSh(ByVal args As String)
        Dim run = Environment.GetEnvironmentVariable("BOARD_RUN")
        Assert.False(String.IsNullOrEmpty(run), "run the tests with tests/mono.runsettings (the stand-in board's environment)")
        Dim sh = Environment.GetEnvironmentVariable("BOARD_SH")
        If String.IsNullOrEmpty(sh) Then
            Dim d = New DirectoryInfo(Path.GetDirectoryName(GetType(TestEnv).Assembly.Location))
            Do Until d Is Nothing OrElse File.Exists(Path.Combine(d.FullName, "stubs", "board.sh"))
                d = d.Parent
            Loop
            sh = Path.Combine(d.FullName, "stubs", "board.sh")
        End If
        Using p = Process.Start(New ProcessStartInfo("bash", """" & sh & """ " & args & " --run """ & run & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            p.StandardOutput.ReadToEnd()
            p.WaitForExit()
        End Using
    End Sub

    ''' <summary>(Re)starts the stand-in board from the given starting image (board.sh options may follow).</summary>
    Public Sub StartBoard(ByVal xml As String, Optional ByVal options As String = "")
        Dim state = Path.Combine(Root, "board.xml")
        File.WriteAllText(state, "<?xml version=""1.0""?>" & xml)
        BoardSh("--state """ & state & """ " & options)
    End Sub

    ''' <summary>The program's default form instances of the thread that asks (the UI thread's in OnUi).</summary>
    Friend ReadOnly Property Frm As Global.lorvaDex.My.MyProject.MyForms
        Get
            Return Global.lorvaDex.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Shows the main window on the test's DB folder, or changes to that folder through its menu when
    ''' it is shown, and returns once the plant list is read from there (the folder dialog has returned,
    ''' after Form1_Shown on the first show): until then the grid is the last folder's.
    ''' </summary>
    Public Sub ShowMain()
        Dim dir = lorvaDex.VarGlobal.DirDB, started As Func(Of Boolean)
        If OnUi(Function() Frm.Form1.Visible) Then
            OnUi(Sub() lorvaDex.VarGlobal.DirDB = "")
            started = PostUi(Sub() Frm.Form1.SmnuChangeFolderDB.PerformClick())
        Else
            Dim shown = False
            OnUi(Sub() AddHandler Frm.Form1.Shown, Sub() shown = True)
            PostUi(Sub() Frm.Form1.Show())
            started = Function() shown
        End If
        Assert.True(WaitFor(Function() FindForm("FrmSelectFolder") IsNot Nothing AndAlso FindForm("FrmSelectFolder").Visible))
        OnUi(Sub()
                 Frm.FrmSelectFolder.TB1.Text = dir
                 Frm.FrmSelectFolder.ButtonOK.PerformClick()
             End Sub)
        ' On the first show the read may stop at a message box (an unreadable file), which the test answers.
        Assert.True(WaitFor(Function() started() OrElse Application.OpenForms.Cast(Of Form).Any(Function(f) f.GetType.Name.Contains("MessageBox"))))
    End Sub

    ''' <summary>Raises a control event through its protected On... method, as the user's action does.</summary>
    Public Sub Raise(ByVal c As Control, ByVal onEvent As String, ByVal e As EventArgs)
        c.GetType.GetMethod(onEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {e.GetType}, Nothing).Invoke(c, {e})
    End Sub

    ''' <summary>A left double click on a row of the main window's plant list, as the grid raises it (on the UI thread).</summary>
    Public Sub DoubleClickPlant(ByVal row As Integer)
        Frm.Form1.DGV.CurrentCell = Frm.Form1.DGV("C1", row)
        Frm.Form1.DGV_CellMouseDoubleClick(Frm.Form1.DGV, New DataGridViewCellMouseEventArgs(0, row, 0, 0, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)))
    End Sub

    ''' <summary>Fills in and confirms the file dialog that the form has open (Mono's own dialog).</summary>
    Public Sub AnswerFileDialog(ByVal dialog As Func(Of FileDialog), ByVal path As String)
        Dim t = GetType(FileDialog), bf = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Assert.True(WaitFor(Function() Application.OpenForms.Cast(Of Form).Any(Function(x) x.GetType.Name = "DialogForm" AndAlso x.Visible)), "no file dialog for " & path)
        OnUi(Sub()
                 Dim dlg = dialog()
                 CType(t.GetField("fileNameComboBox", bf).GetValue(dlg), ComboBox).Text = path
                 t.GetMethod("OnClickOpenSaveButton", bf).Invoke(dlg, {Nothing, EventArgs.Empty})
             End Sub)
    End Sub

    ''' <summary>One S-record (the firmware files): type, address, data, with its count and checksum.</summary>
    Public Function Rec(ByVal t As Integer, ByVal addr As Long, ByVal data As IEnumerable(Of Byte)) As String
        Dim size = If(t = 0 OrElse t = 1 OrElse t = 9, 2, If(t = 2 OrElse t = 8, 3, 4))
        Dim b As New List(Of Byte) From {CByte(size + data.Count + 1)}
        For k = size - 1 To 0 Step -1
            b.Add(CByte((addr >> (8 * k)) And &HFF))
        Next
        b.AddRange(data)
        b.Add(CByte(Not b.Sum(Function(x) CInt(x)) And &HFF))
        Return "S" & t & String.Concat(b.Select(Function(x) x.ToString("X2")))
    End Function

    ''' <summary>Copies the shipped template database into DirDB under the plant's file name.</summary>
    Public Function NewPlantFile(ByVal idInst As String, ByVal idMaster As String) As String
        Dim name = idInst & "_" & idMaster & ".sdf"
        File.Copy(Path.Combine(lorvaDex.VarGlobal.DirApp, "Database.sdf"), Path.Combine(lorvaDex.VarGlobal.DirDB, name), True)
        Return name
    End Function

End Module
