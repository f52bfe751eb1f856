' Handles the main form's menu commands, which open files, folders, documents and web pages
' through the shell, disconnect the board, or open an editor offline; it also runs the keep-alive
' and idle-disconnect timers and saves the filter and column choices at close. It also keeps two
' hidden cache files. SaveListDB records every .sdf in DirDB with its last write time, and
' GetNewFileListDB compares the folder with that record to return only new or changed databases.
' SaveDVG writes the grid as semicolon-separated text, either all of it or the one row whose
' column 2 matches an ID. LoadDGV rebuilds the grid from that text, turning the status text in
' column 3 back into an image and a Tag, and calls LoadInst(Nothing) when the file is absent.
Imports System.IO, System.Text, System.Net.Sockets, System.BitConverter
Imports System.IO.Ports, System.Threading, Microsoft.VisualBasic.FileIO, System.Drawing.Drawing2D
Imports System.ComponentModel
Imports System.Data.SqlServerCe

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' Hidden cache files of the list and grid, used only by the NewDGVload path.
    Private FileLst, FileGrd As String

    ''' <summary>
    ''' Shared by several menu items: the clicked item's own Text is handed to the shell, so each
    ''' caption must be a path or document the shell can open; any failure is shown in a message box
    ''' instead of propagating.
    ''' </summary>
    Private Sub SsmnuPath_Click(sender As System.Object, e As System.EventArgs) Handles SsmnuXml.Click, SSmnuXlsFoto.Click, SsmnuCfg.Click, SSmnuCsvConsumi.Click, SsmnuFW.Click
        Try
            Process.Start(sender.text)
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub SmnuLog_Click(sender As System.Object, e As System.EventArgs) Handles SmnuLog.Click
        Try
            ' LogMonitor is opened by the shell like a document; errors are shown, not raised.
            Process.Start(LogMonitor)
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub SssmnuXml_Click(sender As System.Object, e As System.EventArgs) Handles SssmnuXml.Click

    End Sub

    Private Sub SmnuOpenFolderDB_Click(sender As System.Object, e As System.EventArgs) Handles SmnuOpenFolderDB.Click
        Try
            ' Opens the database folder itself through the shell, so the user sees the .sdf files
            ' there.
            Process.Start(DirDB)
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub SmnuChangeFolderDB_Click(sender As System.Object, e As System.EventArgs) Handles SmnuChangeFolderDB.Click
        ' DirDB is remembered so the installation list is reloaded only when the dialog really
        ' changed the folder.
        Dim FolderLast As String = DirDB

        ' The default instance is closed first because ShowDialog throws on a form that is already
        ' visible.
        FrmSelectFolder.Close()
        FrmSelectFolder.ShowDialog()
        If DirDB <> FolderLast Then
            LoadInst(Nothing)
        End If

    End Sub

    Private Sub SmnuLicenza_Click(sender As System.Object, e As System.EventArgs) Handles SmnuLicenza.Click
        Dim tsmi As ToolStripMenuItem

        Try
            ' The first checked language item decides the document and Exit Sub stops the search;
            ' if no item is checked, nothing is opened.
            For Each tsmi In mnuLanguage.DropDownItems
                If tsmi.Checked = True Then
                    Select Case tsmi.Text
                        Case "Italiano"
                            Process.Start(DirLicense + "\License_ITA.pdf")
                        Case Else
                            ' Every language other than Italiano gets the English licence.
                            Process.Start(DirLicense + "\License_ENG.pdf")
                    End Select
                    Exit Sub
                End If
            Next

        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' apre il manuale
    ''' </summary>
    Private Sub SmnuManuale_Click(sender As System.Object, e As System.EventArgs) Handles SmnuManuale.Click
        Dim tsmi As ToolStripMenuItem

        Try
            ' Same selection as the licence handler, but with three manuals: Italiano, Russian,
            ' and English for any other language.
            For Each tsmi In mnuLanguage.DropDownItems
                If tsmi.Checked = True Then
                    Select Case tsmi.Text
                        Case "Italiano"
                            Process.Start(DirManual + "\IT_Manual lorvaDex.pdf")
                        Case "Russian"
                            Process.Start(DirManual + "\RU_Manual lorvaDex.pdf")
                        Case Else
                            Process.Start(DirManual + "\EN_Manual lorvaDex.pdf")
                    End Select
                    Exit Sub
                End If
            Next

        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub SmnuUpdate_Click(sender As System.Object, e As System.EventArgs) Handles SmnuUpdate.Click

        ' The web page is chosen by isITALY, not by the checked language item used for the manual
        ' and licence.
        If isITALY = True Then
            Process.Start("https://www.vendor.example/ita/pcmanager")
        Else
            Process.Start("https://www.vendor.example/eng/pcmanager")
        End If

    End Sub

    Private Sub SerialToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles mnuSerial.Click
        FrmSerialView.Show()

    End Sub

    Private Sub smnuDisconnect_Click(sender As System.Object, e As System.EventArgs) Handles smnuDisconnect.Click

        ' The disconnect is split in two: here the menu is hidden and AbortConnection is raised,
        ' and the board is only disconnected when TimerInternet fires after this handler has
        ' returned.
        mnuInternet.Visible = False
        AbortConnection = True
        CursorOFF(True, True)
        TimerInternet.Start()

    End Sub

    Private Sub TimerInternet_Tick(sender As System.Object, e As System.EventArgs) Handles TimerInternet.Tick

        ' Stopping the timer first makes this a one-shot tick per disconnect request.
        TimerInternet.Stop()
        DisConnectBoard()
        ' Resets FrmInstallazione to its disconnected state: read, send and password buttons off;
        ' master, edit and connect buttons on.
        FrmInstallazione.ButtonConnetti.Text = QWE(504)
        FrmInstallazione.ButtonLeggi.Enabled = False
        FrmInstallazione.ButtonInvia.Enabled = False
        FrmInstallazione.ButtonGestionePassword.Enabled = False
        FrmInstallazione.ButtonMaster.Enabled = True
        FrmInstallazione.ButtonModifica.Enabled = True
        FrmInstallazione.ButtonConnetti.Enabled = True
        StatusLabel.Text = QWE(617)
        ' Both flags are cleared only after DisConnectBoard has returned.
        NoClose = False
        AbortConnection = False

    End Sub

    Private Sub smnuEsci_Click(sender As System.Object, e As System.EventArgs) Handles smnuEsci.Click

        Me.Close()

    End Sub

    Private Sub ssmnuCrea_Click(sender As System.Object, e As System.EventArgs) Handles ssmnuCaldaia.Click, ssmnuGestioneImpianto.Click, ssmnuModbus1.Click, ssmnuModbus2.Click

        ' File, communication and automatic-call menus and the grid stay disabled while the editor
        ' is open, and offline is set before the form is shown.
        mnuFile.Enabled = False
        mnuComDir.Enabled = False
        mnuChiamateAut.Enabled = False
        DGV.Enabled = False

        offline = True

        Select Case sender.name
            Case ssmnuCaldaia.Name
                FrmCaldaiaL1.Show()
            Case ssmnuGestioneImpianto.Name
                FrmGestioneImpianto.Show()
            ' Both Modbus items open the same form; the clicked item's AccessibleDescription is
            ' copied onto FrmModbus before Show.
            Case ssmnuModbus1.Name, ssmnuModbus2.Name
                FrmModbus.AccessibleDescription = sender.AccessibleDescription
                FrmModbus.Show()

        End Select

    End Sub

#Region "====================== KEEP ALIVE "

    Private Sub TimerKeepAlive_Tick(sender As System.Object, e As System.EventArgs) Handles TimerKeepAlive.Tick

        Try
            ' Keep-alive bytes are sent only while no command is in progress, so they never
            ' interleave with a command's traffic; the same bytes then go to ViewTX.
            If SendingCommand = False Then
                WinSocket.Send(KeepAlive, KeepAlive.Length, SocketFlags.None)
                ViewTX(KeepAlive)

            End If

        Catch
            ' per Errore (KeepAlive) Ricevuto timeout del Winsock
        End Try

    End Sub

    Private Sub TimerInternetDisconnect_Tick(sender As System.Object, e As System.EventArgs) Handles TimerInternetDisconnect.Tick

        'disconnettere dopo un certo tempo
        If SendingCommand = False Then
            ' After the set time the connect button's handler is called directly, with no sender,
            ' and only when no command is being sent.
            FrmInstallazione.ButtonConnetti_Click(Nothing, Nothing)

        End If

    End Sub

#End Region

    ''' <summary>
    ''' Saves the filter to Filter.ini and the hidden columns to Columns.ini, deletes the temporary
    ''' .sdf copies, then ends the application.
    ''' </summary>
    Private Sub Form1_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        'qua viene salvato il filtro

        Dim tmp(8) As String
        Dim tmp1 As Byte
        Dim Lavoro As New List(Of String)

        'TMP filtro
        If TB1.Text = "" AndAlso TB2.Text = "" AndAlso CLB6.CheckedItems.Count >= CLB6.Items.Count AndAlso
            TB4.Text = "" AndAlso TB11.Text = "" AndAlso TB12.Text = "" AndAlso TB13.Text = "" Then
            ' When every text filter is empty and all CLB6 items are checked, Filter.ini is
            ' deleted instead of written, and the code jumps straight to the column settings.
            If TB17.Text = "" AndAlso TB18.Text = "" Then
                Functions.sFileDelete(DirAllUsers + "\Filter.ini")
                GoTo Lab1
            End If

        End If
        tmp(0) = "C1=" & TB1.Text
        tmp(1) = "C2=" & TB2.Text
        ' Only the first four CLB6 items are stored, as bits: item k checked sets 2^k, so items 0
        ' and 2 checked give 1 + 4 = 5 and the line "C6=5".
        For tmp2 As Integer = 0 To 3
            If CLB6.GetItemChecked(tmp2) = True Then tmp1 = tmp1 Or 2 ^ tmp2

        Next
        tmp(2) = "C6=" & tmp1
        tmp(3) = "C4=" & TB4.Text
        tmp(4) = "C11=" & TB11.Text
        tmp(5) = "C12=" & TB12.Text
        tmp(6) = "C13=" & TB13.Text
        tmp(7) = "C17=" & TB17.Text
        tmp(8) = "C18=" & TB18.Text
        Try
            ' A write failure is ignored so that closing still goes on.
            File.WriteAllLines(DirAllUsers + "\Filter.ini", tmp)

        Catch
        End Try
Lab1:
        '*********************************************
        '*************    x COLUMNS    ***************
        '*********************************************
        For Each tsmi As ToolStripMenuItem In VisualizzaToolStripMenuItem.DropDownItems
            If tsmi.Checked = False Then
                Lavoro.Add(tsmi.Name)

            End If
        Next

        If Lavoro.Count > 0 Then
            Try
                File.WriteAllLines(DirAllUsers + "\Columns.ini", Lavoro.ToArray())

            Catch
            End Try

        Else
            Functions.sFileDelete(DirAllUsers + "\Columns.ini")

        End If

        ' Each .sdf left in DirTemp is deleted; the End statement after this loop then terminates
        ' the whole application.
        For Each itemtmp As String In Directory.GetFiles(DirTemp, "*.sdf")
            Functions.sFileDelete(itemtmp)

        Next

        End

    End Sub

    ''' <summary>
    ''' Returns full paths of the databases to load. Without FileLst this is every .sdf in DirDB, or
    ''' an empty array if the folder cannot be read. With FileLst it is the entries that still
    ''' exist and are new or changed, and the .sdf files it does not name.
    ''' </summary>
    Private Function GetNewFileListDB() As String()
        ' Example: DirDB holds a.sdf, b.sdf and c.sdf, and FileLst lists a and b. If only b's
        ' write time changed, the result is b (changed) and c (not listed).
        Dim tmpnn As String() = New String(-1) {}
        Dim tmpn As String() = New String(-1) {}
        Dim y As Integer = 0

        Try
            ' If DirDB cannot be read, tmpnn stays empty and, without FileLst, an empty array is
            ' returned.
            tmpnn = Directory.GetFiles(DirDB, "*.sdf")
        Catch
        End Try

        ' tmpn holds the bare file names in the same order as the full paths in tmpnn, for
        ' matching against FileLst entries.
        System.Array.Resize(tmpn, tmpnn.Length)

        For Each File As String In tmpnn ' elenca per un controllo parziale
            tmpn(y) = Path.GetFileName(File)
            y += 1
        Next

        ' ---------------------------------
        If IO.File.Exists(FileLst) = True Then
            Dim letti = New List(Of String)
            Dim fileinfo As IO.FileInfo
            Dim Righe As String() = New String(-1) {}
            Dim Righe1 As String() = New String(-1) {}

            Try
                Righe1 = IO.File.ReadAllLines(FileLst)
                For Each Linea As String In Righe1
                    ' Each line has the form "name;time" written by SaveListDB; Righe(1) is the
                    ' ToBinary value of the UTC write time.
                    Righe = Linea.Split(";") ' spezza in 3 parti
                    fileinfo = New FileInfo(DirDB + "\" + Righe(0)) ' eentro se con filelist trovati nella cartella
                    If fileinfo.Exists = True Then
                        ' A listed file is kept when it is not among the .sdf names read above, or
                        ' when its stored time differs from the file's current LastWriteTimeUtc.
                        ' Unchanged listed files are dropped.
                        If Array.IndexOf(tmpn, fileinfo.Name) < 0 Then ' se file lista non può essere in lista lo accetta
                            letti.Add(fileinfo.FullName)

                        ElseIf Righe(1) <> fileinfo.LastWriteTimeUtc.ToBinary.ToString Then ' se DB di info diversa da lista lo accetta
                            letti.Add(fileinfo.FullName)

                        End If
                    End If
                Next
                ' .sdf files added to the folder after FileLst was saved are new, so they are returned too.
                For Each File As String In tmpnn
                    If Not Righe1.Any(Function(R) R.Split(";")(0) = Path.GetFileName(File)) Then letti.Add(File)
                Next

                ' tmpnn is overwritten only after the whole list has been read; if an exception
                ' occurs earlier, the full folder list from above is returned.
                System.Array.Resize(tmpnn, letti.Count)
                System.Array.Copy(letti.ToArray, tmpnn, tmpnn.Length) ' sovrascrive tmpnn

            Catch
            End Try
        End If


        Return tmpnn ' nuova lista di tutti i file

    End Function

    Private Sub SaveListDB()
        ' GetFiles is outside the Try, so an unreadable DirDB raises its exception to the caller.
        Dim DirInfo As New IO.DirectoryInfo(DirDB)

        Dim files As IO.FileInfo() = DirInfo.GetFiles("*.sdf")
        Dim Response() As String
        Dim i As Integer

        ' With no .sdf files, FileLst is left as it was.
        If files.Length = 0 Then Exit Sub
        ReDim Response(files.Length - 1)

        i = 0
        For Each Filetmp As IO.FileInfo In files
            ' Uses the same "name;LastWriteTimeUtc.ToBinary" form that GetNewFileListDB compares,
            ' so the two must change together.
            Response(i) = Filetmp.Name + ";" + Filetmp.LastWriteTimeUtc.ToBinary.ToString
            i += 1
        Next

        Try
            ' The hidden attribute is cleared first because overwriting a hidden file with
            ' WriteAllLines throws UnauthorizedAccessException. It is set again after writing. A
            ' list not yet made has no attribute to clear.
            If File.Exists(FileLst) Then File.SetAttributes(FileLst, IO.FileAttributes.Normal)
            File.WriteAllLines(FileLst, Response)

            If (File.GetAttributes(FileLst) And IO.FileAttributes.Hidden) <> IO.FileAttributes.Hidden Then
                File.SetAttributes(FileLst, IO.FileAttributes.Hidden)

            End If
        Catch
        End Try

    End Sub


    ''' <summary>
    ''' Nothing is saved when FileDBn is empty. If the grid file exists, only the row whose column 2
    ''' equals FileDBn is updated; otherwise the whole grid is written.
    ''' </summary>
    Private Sub SaveGridList()
        Dim fileinfo As FileInfo

        If FileDBn = "" Then Exit Sub

        fileinfo = New FileInfo(FileGrd)
        If fileinfo.Exists = True Then
            SaveDVG(FileDBn)

        Else
            SaveDVG()

        End If

    End Sub

    ''' <summary>
    ''' With no ID, the visible grid is written whole; with an ID and an existing FileGrd, only the
    ''' matching line is replaced or appended; with an ID and no file, the whole grid is written.
    ''' </summary>
    Private Sub SaveDVG(Optional ID As String = "")
        Dim Tipo As String
        Dim DGR As DataGridViewRow
        Dim dgc As DataGridViewCell
        Dim dgh As DataGridViewColumn
        Dim Lavoro1 As String

        If ID = "" Then ' senza file
            Lavoro1 = ""

            For Each dgh In DGV.Columns
                ' The first line holds the visible column headers, each followed by ';'.
                If dgh.Visible = True Then Lavoro1 += dgh.HeaderText + ";"

            Next

            For Each DGR In DGV.Rows
                If DGR.Visible = True Then
                    Lavoro1 += vbNewLine

                    ' Each cell of the row is written, including those in hidden columns, each
                    ' followed by ';'.
                    For Each dgc In DGR.Cells
                        ' A cell without a value (such as a status LoadDGV could not read) is
                        ' written as empty text.
                        Tipo = If(dgc.Value, "").GetType.Name
                        Select Case Tipo
                            Case "DataGridViewImageCell", "Bitmap"
                                ' An image cell is written as fixed nine-character text built from
                                ' its Tag: the first digit is M and the second S, so "10" gives
                                ' "M=OK S=KO". Any other Tag gives nine spaces.
                                Select Case dgc.Tag
                                    Case "0" ' M0
                                        Lavoro1 += "M=KO     "
                                    Case "1" ' M1
                                        Lavoro1 += "M=OK     "
                                    Case "00" ' S0 M0
                                        Lavoro1 += "M=KO S=KO"
                                    Case "01" ' S1 M0
                                        Lavoro1 += "M=KO S=OK"
                                    Case "10" ' S0 M1
                                        Lavoro1 += "M=OK S=KO"
                                    Case "11" ' S1 M1
                                        Lavoro1 += "M=OK S=OK"
                                    Case Else
                                        Lavoro1 += "         "
                                End Select

                            Case "String"
                                ' Text is appended as it is; other values use ToString, so an
                                ' integer 5 becomes "5".
                                Lavoro1 &= dgc.Value

                            Case Else
                                Lavoro1 += dgc.Value.ToString

                        End Select
                        Lavoro1 += ";"
                    Next

                End If
            Next

            Try
                File.WriteAllText(FileGrd, Lavoro1)

                If (File.GetAttributes(FileGrd) And IO.FileAttributes.Hidden) <> IO.FileAttributes.Hidden Then
                    File.SetAttributes(FileGrd, IO.FileAttributes.Hidden)

                End If
            Catch
            End Try

        ElseIf File.Exists(FileGrd) = True Then
            Dim Nuovo As Boolean
            Dim RowsTMP() As String
            Dim Lavoro2 As String

            Lavoro2 = ""
            ' Builds the line for the first row whose column 2 equals ID. It has no header and no
            ' line break, which matches a line read back by ReadAllLines.
            For Each DGR In DGV.Rows
                If DGR.Cells(2).Value = ID Then
                    For Each dgc In DGR.Cells
                        Tipo = If(dgc.Value, "").GetType.Name
                        Select Case Tipo
                            Case "DataGridViewImageCell", "Bitmap"
                                Select Case dgc.Tag
                                    Case "0" ' M0
                                        Lavoro2 += "M=KO     "
                                    Case "1" ' M1
                                        Lavoro2 += "M=OK     "
                                    Case "00" ' S0 M0
                                        Lavoro2 += "M=KO S=KO"
                                    Case "01" ' S1 M0
                                        Lavoro2 += "M=KO S=OK"
                                    Case "10" ' S0 M1
                                        Lavoro2 += "M=OK S=KO"
                                    Case "11" ' S1 M1
                                        Lavoro2 += "M=OK S=OK"
                                    Case Else
                                        Lavoro2 += "         "
                                End Select

                            Case "String"
                                Lavoro2 &= dgc.Value

                            Case Else
                                Lavoro2 += dgc.Value.ToString

                        End Select
                        Lavoro2 += ";"
                    Next

                    Exit For
                End If
            Next

            ' When no grid row has this ID, the file is left untouched.
            If Lavoro2 = "" Then Exit Sub
            Nuovo = True


            'TMP CERCA RIGA ATTUALE SE ESISTE
            RowsTMP = File.ReadAllLines(FileGrd)
            ' Lines are matched by field 2; the header line is checked too and can match only if
            ' its third header text equals the ID.
            For i As Integer = 0 To RowsTMP.Length - 1
                Dim CellTMP() As String = RowsTMP(i).Split(";")

                If CellTMP(2) = ID Then
                    ' An identical stored line means nothing changed, so the file is not
                    ' rewritten.
                    If RowsTMP(i) = Lavoro2 Then Exit Sub
                    RowsTMP(i) = Lavoro2
                    Nuovo = False

                    Exit For
                End If
            Next

            ' An ID not yet in the file is appended as a new last line.
            If Nuovo = True Then
                System.Array.Resize(RowsTMP, RowsTMP.Length + 1)
                RowsTMP(RowsTMP.Length - 1) = Lavoro2

            End If

            Try
                ' FileGrd is hidden once made, and overwriting a hidden file throws, so the
                ' attribute is cleared first, as SaveListDB does; it is set again below.
                File.SetAttributes(FileGrd, IO.FileAttributes.Normal)
                File.WriteAllLines(FileGrd, RowsTMP)

                If (File.GetAttributes(FileGrd) And IO.FileAttributes.Hidden) <> IO.FileAttributes.Hidden Then
                    File.SetAttributes(FileGrd, IO.FileAttributes.Hidden)

                End If
            Catch
            End Try

        Else ' non esiste file
            ' With no grid file, the whole grid is written instead.
            SaveDVG()

        End If

    End Sub

    Private Sub LoadDGV()
        Dim tmpFW As Image
        Dim tmpTag As String
        Dim tmp() As String

        If File.Exists(FileGrd) Then
            ' The grid is cleared only when the file exists; otherwise it is rebuilt by LoadInst.
            DGV.Rows.Clear()

            Dim Righe As String() = File.ReadAllLines(FileGrd)
            For i As Integer = 1 To Righe.Length - 1
                tmp = Righe(i).Split(";")

                ' Reverses SaveDVG's status text: "M=OK S=KO" becomes the FW_M1_S0 image with Tag
                ' "10". Any other text gives no image and no Tag.
                Select Case tmp(3)
                    Case "M=KO     "
                        tmpFW = My.Resources.FW_M0
                        tmpTag = "0"

                    Case "M=OK     "
                        tmpFW = My.Resources.FW_M1
                        tmpTag = "1"

                    Case "M=KO S=KO"
                        tmpFW = My.Resources.FW_M0_S0
                        tmpTag = "00"

                    Case "M=KO S=OK"
                        tmpFW = My.Resources.FW_M0_S1
                        tmpTag = "01"

                    Case "M=OK S=KO"
                        tmpFW = My.Resources.FW_M1_S0
                        tmpTag = "10"

                    Case "M=OK S=OK"
                        tmpFW = My.Resources.FW_M1_S1
                        tmpTag = "11"

                    Case Else
                        tmpFW = Nothing
                        tmpTag = Nothing

                End Select

                ' The row array has one slot per grid column. Fields beyond the column count are
                ' ignored, and missing ones stay Nothing. For "a;b;c;M=OK S=KO;", the five fields
                ' fill columns 0 to 3 plus an empty column 4.
                Dim DVGRow(DGV.ColumnCount - 1) As Object
                For tmpcol As Byte = 0 To tmp.Length - 1
                    If tmpcol = DGV.ColumnCount Then Exit For

                    If tmpcol = 3 Then
                        DVGRow(tmpcol) = tmpFW

                    Else
                        DVGRow(tmpcol) = tmp(tmpcol)

                    End If
                Next

                DGV.Rows.Add(DVGRow)
                ' The status goes back into the Tag, as the list loader sets it, for SaveDVG to write.
                DGV.Rows(DGV.RowCount - 1).Cells(3).Tag = tmpTag
            Next

        Else
            ' Without a grid file, the list is built again by LoadInst(Nothing).
            LoadInst(Nothing)

        End If

    End Sub

    Private Sub FixDBFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FixDBFileToolStripMenuItem.Click

        ' Show(Me) makes this form the owner of FrmFixDB, so it stays above this form.
        FrmFixDB.Show(Me)
        FrmFixDB.BringToFront()

    End Sub

    Private Sub smnuAuto_Click(sender As System.Object, e As System.EventArgs) Handles smnuAuto.Click

        ' The menu command only starts CreateCDsdf.
        CreateCDsdf()

    End Sub

    ''' <summary>
    ''' Makes a new installation file without asking for its IDs: it starts under a provisional
    ''' ID, and AutoSdf lets the first read of the connected controller give the file its real
    ''' IDs and name (FrmInstallazione).
    ''' </summary>
    Private Sub CreateCDsdf()
        AutoSdf = FrmNewInst.CreateInst("", "0000000")
    End Sub

End Class
