' Keeps the grid DGV in step with its filter controls and loads every SQL Server Compact file
' found in DirDB. LoadInst clears the grid and starts one BackgroundWorker per .sdf file, handing
' each an unopened connection. BackgroundWorker_DoWork reads that file's tables and returns either
' a 21-element array or an error string through e.Result. SetFilter hides or shows each grid row
' using the text boxes and the CLB6 checklist. The menu Click handlers show or hide a column
' together with its filter button and box, and a red 1-pixel border on a filter button decides
' whether its box comes back when the column is shown again.
Imports System.Data.OleDb
Imports System.Data.SqlServerCe
Imports System.Threading
Imports System.Drawing.Image
Imports System.IO
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' LoadInst walks ListB and ListF together by the same index, so ListF must hold at least as
    ''' many controls as ListB. SetFilter scans ListF for text boxes that contain text.
    ''' </summary>
    Private ListB As New List(Of Button)
    Private ListF As New List(Of Control)
    ''' <summary>
    ''' Started by LoadInst when loading begins; it is not stopped or reset in this file.
    ''' </summary>
    Private stw As New Stopwatch

    Friend WithEvents TB1 As System.Windows.Forms.TextBox
    Friend WithEvents TB2 As System.Windows.Forms.TextBox
    Friend WithEvents TB4 As System.Windows.Forms.TextBox
    Friend WithEvents TB11 As System.Windows.Forms.TextBox
    Friend WithEvents TB12 As System.Windows.Forms.TextBox
    Friend WithEvents TB13 As System.Windows.Forms.TextBox
    Friend WithEvents CLB6 As System.Windows.Forms.CheckedListBox
    Friend WithEvents B11 As System.Windows.Forms.Button
    Friend WithEvents B13 As System.Windows.Forms.Button
    Friend WithEvents B12 As System.Windows.Forms.Button
    Friend WithEvents B4 As System.Windows.Forms.Button
    Friend WithEvents B6 As System.Windows.Forms.Button
    Friend WithEvents mnuFilters As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents B17 As System.Windows.Forms.Button
    Friend WithEvents TB17 As System.Windows.Forms.TextBox
    Friend WithEvents B18 As System.Windows.Forms.Button
    Friend WithEvents TB18 As System.Windows.Forms.TextBox
    Friend WithEvents TB16 As System.Windows.Forms.TextBox
    Friend WithEvents B19 As System.Windows.Forms.Button
    Friend WithEvents TB19 As System.Windows.Forms.TextBox
    Friend WithEvents C1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C10 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents C17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C6 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Each row takes the first rule that applies. An orange C1 cell keeps the row as it is. TB1
    ''' and TB2 are case-sensitive prefix matches on C1 and C2. Next comes the C6 type checklist,
    ''' then TB4 as a case-insensitive substring of C4, then the other boxes as case-insensitive
    ''' prefixes. A row that passes every rule is made visible, so emptying a box shows rows it hid
    ''' before.
    ''' </summary>
    Private Sub SetFilter()
        Dim i As Integer
        Dim k As Integer
        For i = 1 To DGV.RowCount
            ' Rows whose C1 cell is orange are skipped, so they keep their previous visibility
            ' whatever the filter text says.
            If DGV.Rows(i - 1).Cells("C1").Style.BackColor = Color.Orange Then
            ElseIf TB1.Text <> "" AndAlso Not DGV.Rows(i - 1).Cells("C1").Value.ToString.StartsWith(TB1.Text) Then
                DGV.Rows(i - 1).Visible = False
            ElseIf TB2.Text <> "" AndAlso Not DGV.Rows(i - 1).Cells("C2").Value.ToString.StartsWith(TB2.Text) Then
                DGV.Rows(i - 1).Visible = False
            Else
                ' C6's Tag picks a CLB6 position: 1→0, 2→1, 3→2, 8→3, 11→4. For example, a row
                ' tagged 8 is hidden when the fourth item is unchecked. Any other tag skips the
                ' checklist. Continue For skips the text checks, so that row stays hidden.
                Select Case DGV.Rows(i - 1).Cells("C6").Tag
                    Case 1
                        If CLB6.GetItemCheckState(0) = CheckState.Unchecked Then DGV.Rows(i - 1).Visible = False : Continue For
                    Case 2
                        If CLB6.GetItemCheckState(1) = CheckState.Unchecked Then DGV.Rows(i - 1).Visible = False : Continue For
                    Case 3
                        If CLB6.GetItemCheckState(2) = CheckState.Unchecked Then DGV.Rows(i - 1).Visible = False : Continue For
                    Case 8
                        If CLB6.GetItemCheckState(3) = CheckState.Unchecked Then DGV.Rows(i - 1).Visible = False : Continue For
                    Case 11
                        If CLB6.GetItemCheckState(4) = CheckState.Unchecked Then DGV.Rows(i - 1).Visible = False : Continue For
                End Select
                ' This is the only check that uses Contains. For example, "ab" matches a C4 value
                ' of "CAB" here, but it would fail the StartsWith checks below.
                If TB4.Text <> "" AndAlso Not DGV.Rows(i - 1).Cells("C4").Value.ToString.ToUpper.Contains(TB4.Text.ToUpper) Then
                    DGV.Rows(i - 1).Visible = False
                ElseIf TB11.Text <> "" AndAlso Not DGV.Rows(i - 1).Cells("C11").Value.ToString.ToUpper.StartsWith(TB11.Text.ToUpper) Then
                    DGV.Rows(i - 1).Visible = False
                ElseIf TB12.Text <> "" AndAlso Not DGV.Rows(i - 1).Cells("C12").Value.ToString.ToUpper.StartsWith(TB12.Text.ToUpper) Then
                    DGV.Rows(i - 1).Visible = False
                ElseIf TB13.Text <> "" AndAlso Not DGV.Rows(i - 1).Cells("C13").Value.ToString.ToUpper.StartsWith(TB13.Text.ToUpper) Then
                    DGV.Rows(i - 1).Visible = False
                ElseIf TB17.Text <> "" AndAlso Not DGV.Rows(i - 1).Cells("C17").Value.ToString.ToUpper.StartsWith(TB17.Text.ToUpper) Then
                    DGV.Rows(i - 1).Visible = False
                ElseIf TB18.Text <> "" AndAlso Not DGV.Rows(i - 1).Cells("C18").Value.ToString.ToUpper.StartsWith(TB18.Text.ToUpper) Then
                    DGV.Rows(i - 1).Visible = False
                ElseIf TB16.Text <> "" AndAlso Not DGV.Rows(i - 1).Cells("C16").Value.ToString.ToUpper.StartsWith(TB16.Text.ToUpper) Then
                    DGV.Rows(i - 1).Visible = False
                ElseIf TB19.Text <> "" AndAlso Not DGV.Rows(i - 1).Cells("C19").Value.ToString.ToUpper.StartsWith(TB19.Text.ToUpper) Then
                    DGV.Rows(i - 1).Visible = False
                Else
                    ' Reached only when no text box rules the row out.
                    DGV.Rows(i - 1).Visible = True
                End If
            End If
        Next
        ' Only the first selected row is tested. If filtering hid it, the whole selection is
        ' cleared so no hidden row stays selected.
        If DGV.SelectedRows.Count > 0 AndAlso Not DGV.SelectedRows(0).Visible Then DGV.ClearSelection()
        ' mnuFilters is shown as soon as any TextBox in ListF holds text. Entries that are not
        ' text boxes are ignored, and Return skips the checklist test.
        For k = 1 To ListF.Count
            If TypeOf ListF(k - 1) Is TextBox AndAlso ListF(k - 1).Text <> "" Then
                mnuFilters.Visible = True
                Return
            End If
        Next
        ' With no filter text, the menu shows only while at least one CLB6 item is unchecked.
        If CLB6.CheckedItems.Count < CLB6.Items.Count Then
            mnuFilters.Visible = True
        Else
            mnuFilters.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' sender.checked is read late-bound from the clicked menu item. Showing the column also shows
    ''' B4, but TB4 returns only if B4 has a red border of size 1.
    ''' </summary>
    Private Sub DescrizioneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DescrizioneToolStripMenuItem.Click
        If sender.checked Then
            B4.Visible = True
            If B4.FlatAppearance.BorderColor = Color.Red AndAlso B4.FlatAppearance.BorderSize = 1 Then TB4.Visible = True
            DGV.Columns("C4").Visible = True
        Else
            ' Hiding TB4 leaves its text in place, so SetFilter still filters on C4 while the
            ' column is hidden.
            B4.Visible = False
            TB4.Visible = False
            DGV.Columns("C4").Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Columns without a filter button only toggle the grid column.
    ''' </summary>
    Private Sub NumeroSlaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumeroSlaveToolStripMenuItem.Click
        DGV.Columns("C5").Visible = sender.checked
    End Sub

    ''' <summary>
    ''' Same pattern as the text filters, except that the filter control here is the CLB6 checklist.
    ''' Unchecked items keep filtering rows after the column is hidden.
    ''' </summary>
    Private Sub TipoMasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TipoMasterToolStripMenuItem.Click
        If sender.checked Then
            B6.Visible = True
            If B6.FlatAppearance.BorderColor = Color.Red AndAlso B6.FlatAppearance.BorderSize = 1 Then CLB6.Visible = True
            DGV.Columns("C6").Visible = True
        Else
            B6.Visible = False
            CLB6.Visible = False
            DGV.Columns("C6").Visible = False
        End If
    End Sub

    Private Sub ChiamataProgrammataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChiamataProgrammataToolStripMenuItem.Click
        DGV.Columns("C7").Visible = sender.checked
    End Sub

    Private Sub EsitoChiamataProgrammataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EsitoChiamataProgrammataToolStripMenuItem.Click
        DGV.Columns("C8").Visible = sender.checked
    End Sub

    Private Sub AllarmeRilevatoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllarmeRilevatoToolStripMenuItem.Click
        DGV.Columns("C9").Visible = sender.checked
    End Sub

    Private Sub StatoFirmwareToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatoFirmwareToolStripMenuItem.Click
        DGV.Columns("C10").Visible = sender.checked
    End Sub

    Private Sub NazioneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NazioneToolStripMenuItem.Click
        If sender.checked Then
            B11.Visible = True
            If B11.FlatAppearance.BorderColor = Color.Red AndAlso B11.FlatAppearance.BorderSize = 1 Then TB11.Visible = True
            DGV.Columns("C11").Visible = True
        Else
            B11.Visible = False
            TB11.Visible = False
            DGV.Columns("C11").Visible = False
        End If
    End Sub

    Private Sub CittàToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CittàToolStripMenuItem.Click
        If sender.checked Then
            B12.Visible = True
            If B12.FlatAppearance.BorderColor = Color.Red AndAlso B12.FlatAppearance.BorderSize = 1 Then TB12.Visible = True
            DGV.Columns("C12").Visible = True
        Else
            B12.Visible = False
            TB12.Visible = False
            DGV.Columns("C12").Visible = False
        End If
    End Sub

    Private Sub NumeroTelefonoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumeroTelefonoToolStripMenuItem.Click
        If sender.checked Then
            B13.Visible = True
            If B13.FlatAppearance.BorderColor = Color.Red AndAlso B13.FlatAppearance.BorderSize = 1 Then TB13.Visible = True
            DGV.Columns("C13").Visible = True
        Else
            B13.Visible = False
            TB13.Visible = False
            DGV.Columns("C13").Visible = False
        End If
    End Sub

    Private Sub ImeiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImeiToolStripMenuItem.Click
        B19.Visible = sender.checked
        ' Same result as the other filtered columns, written on one line. TB19 follows the menu
        ' state only when B19 has the red 1-pixel border; otherwise it is hidden.
        If B19.FlatAppearance.BorderColor = Color.Red AndAlso B19.FlatAppearance.BorderSize = 1 Then TB19.Visible = sender.checked Else TB19.Visible = False
        DGV.Columns("C19").Visible = sender.checked
    End Sub

    Private Sub ComunicazioneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComunicazioneToolStripMenuItem.Click
        DGV.Columns("C14").Visible = sender.checked
    End Sub

    Private Sub PasswordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasswordToolStripMenuItem.Click
        DGV.Columns("C15").Visible = sender.checked
    End Sub

    Private Sub FirmwareMasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirmwareMasterToolStripMenuItem.Click
        If sender.checked Then
            B17.Visible = True
            If B17.FlatAppearance.BorderColor = Color.Red AndAlso B17.FlatAppearance.BorderSize = 1 Then TB17.Visible = True
            DGV.Columns("C17").Visible = True
        Else
            B17.Visible = False
            TB17.Visible = False
            DGV.Columns("C17").Visible = False
        End If
    End Sub

    Private Sub NoteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoteToolStripMenuItem.Click
        If sender.checked Then
            B18.Visible = True
            If B18.FlatAppearance.BorderColor = Color.Red AndAlso B18.FlatAppearance.BorderSize = 1 Then TB18.Visible = True
            DGV.Columns("C18").Visible = True
        Else
            B18.Visible = False
            TB18.Visible = False
            DGV.Columns("C18").Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Returns as soon as every worker has been started, without waiting for them. The workers run
    ''' at the same time and each reports to BackgroundWorker_RunWorkerCompleted. When this method
    ''' returns, the menu strip and grid are still disabled and the wait cursor is still set.
    ''' </summary>
    Private Sub LoadInst(Optional ByVal NewFile() As String = Nothing)

        Dim i As Integer
        Dim k As Integer

        Dim argFiles As String()

        ' The grid is shrunk to its header height and emptied before any file is looked at.
        DGV.Height = DGV.ColumnHeadersHeight
        DGV.Rows.Clear()
        DGV.Refresh()

        Dim DirInfo As New System.IO.DirectoryInfo(DirDB)
        Dim FileArr() As System.IO.FileInfo = DirInfo.GetFiles("*.sdf")
        ' With no .sdf files the grid stays empty, and none of the disabling or status changes
        ' below happen.
        If FileArr.Length = 0 Then Exit Sub
        ReDim argFiles(FileArr.Length - 1)
        For i = 0 To FileArr.Length - 1
            argFiles(i) = FileArr(i).FullName
            ' The read-only flag is cleared because DoWork may write TabDB back. Any failure here
            ' is swallowed and the file is still queued.
            Try
                If (FileArr(i).Attributes And IO.FileAttributes.ReadOnly) = IO.FileAttributes.ReadOnly Then
                    FileArr(i).Attributes = FileAttributes.Normal
                End If
            Catch
            End Try
        Next

        For i = 1 To ListB.Count
            ListB(i - 1).SendToBack()
            ListF(i - 1).SendToBack()
        Next
        MenuStrip1.Enabled = False
        DGV.Enabled = False
        ' One progress step per file, since each file gets its own worker.
        StatusPB.Maximum = argFiles.Count
        StatusLabel.Text = QWE(2)
        StatusStrip1.Refresh()
        Cursor = Cursors.WaitCursor
        stw.Start()

        Dim ms_Path As String
        For k = 0 To argFiles.Count - 1

            ms_Path = argFiles(k)
            If IO.Path.GetPathRoot(ms_Path) = IO.Path.GetPathRoot(Application.StartupPath) Then
                Dim DBBytes() As Byte = IO.File.ReadAllBytes(ms_Path)
            End If
            ' The connection is created here but opened on the worker thread inside DoWork.
            Dim Connessione As New SqlCeConnection("Data Source=" & ms_Path)
            Dim worker As New System.ComponentModel.BackgroundWorker()
            AddHandler worker.DoWork, AddressOf BackgroundWorker_DoWork
            AddHandler worker.RunWorkerCompleted, AddressOf BackgroundWorker_RunWorkerCompleted
            ' Each file gets its own worker with the same two handlers, so completions can arrive
            ' in any order.
            worker.RunWorkerAsync(Connessione)
            ' DoEvents between launches lets the UI process messages while workers start.
            Application.DoEvents()

        Next

    End Sub

    ''' <summary>
    ''' Runs off the UI thread and reads one database. e.Result becomes a 21-element array on
    ''' success or an error string on failure. The loop repeats only on OutOfMemoryException,
    ''' retrying the whole file every 100 ms with no limit.
    ''' </summary>
    Private Sub BackgroundWorker_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs)
        ' Declared outside the loop so both Catch blocks can dispose the connection. ConnString
        ' also marks whether this is the first pass.
        Dim Connessione As SqlCeConnection = Nothing
        Dim ConnString As String = Nothing
        While True
            Dim FileName As String = ""
            Try
                ' The first pass uses the connection passed by LoadInst. A retry after
                ' OutOfMemoryException builds a new one from the saved string, because the earlier
                ' one was disposed.
                If ConnString Is Nothing Then
                    Connessione = e.Argument
                    ConnString = Connessione.ConnectionString
                Else
                    Connessione = New SqlCeConnection(ConnString)
                End If
                ' Taken before Open so every error message can name the file.
                FileName = Path.GetFileNameWithoutExtension(Connessione.DataSource)
                Connessione.Open()

                Dim ta As SqlCeDataAdapter
                Dim ds As New DataSet

                Dim DBVersion As Boolean = False
                Dim TableName As String = "TabDB"
                ta = New SqlCeDataAdapter("SELECT * FROM " & TableName, Connessione)
                ta.Fill(ds, TableName)
                ' Only the first cell of the first TabDB row is checked; any value other than 53
                ' sets DBVersion. An empty TabDB throws here and ends in the general Catch.
                If ds.Tables(TableName).Rows(0)(0) <> 53 Then DBVersion = True

                TableName = "TabInstallazione"

                ta = New SqlCeDataAdapter("SELECT * FROM " & TableName, Connessione)
                ta.Fill(ds, TableName)
                ' An empty TabInstallazione returns an error string. The connection is closed here
                ' because Exit Sub skips the close further down.
                If ds.Tables(TableName).Rows.Count = 0 Then e.Result = "File Error: " & FileName : Connessione.Close() : Connessione.Dispose() : Exit Sub
                Dim IDInst As String = ds.Tables(TableName).Rows(0)("IDInst")
                Dim IDMaster As String = ds.Tables(TableName).Rows(0)("IDMaster")

                TableName = "TabAnagraficaMaster"

                ta = New SqlCeDataAdapter("SELECT * FROM " & TableName, Connessione)
                ta.Fill(ds, TableName)
                ' Only the first row is used. A missing row, or a value that cannot convert to the
                ' local's type, throws into the general Catch.
                Dim Descrizione As String = ds.Tables(TableName).Rows(0)("Descrizione")
                Dim TipoMaster As Byte = ds.Tables(TableName).Rows(0)("TipoMaster")
                Dim ChiamataProgrammata As Byte = ds.Tables(TableName).Rows(0)("ChiamataAut_Prog")
                Dim Test As String = ds.Tables(TableName).Rows(0)("ChiamataAut_LastCall")
                Dim Allarme As String = ds.Tables(TableName).Rows(0)("ChiamataAut_LastAlarm")
                Dim Nazione As String = ds.Tables(TableName).Rows(0)("Nazione")
                Dim Citta As String = ds.Tables(TableName).Rows(0)("Citta")
                Dim NumTelMaster As String = ds.Tables(TableName).Rows(0)("NumTelMaster")
                Dim Comunicazione As String = ds.Tables(TableName).Rows(0)("Comunicazione")
                Dim Password As String = ds.Tables(TableName).Rows(0)("Password")
                Dim FW As String = ds.Tables(TableName).Rows(0)("FW")
                Dim Matricola As String = ds.Tables(TableName).Rows(0)("Matricola")
                Dim Note As String = ds.Tables(TableName).Rows(0)("Note")
                Dim IMEI As String = ds.Tables(TableName).Rows(0)("IMEI")

                TableName = "TabSlave"

                ta = New SqlCeDataAdapter("SELECT * FROM " & TableName, Connessione)
                ta.Fill(ds, TableName)
                ' A slave counts when either address is nonzero. The Bririzo count also requires
                ' Tipo > 0. The counts are stored in Byte, so more than 255 matching rows
                ' overflows into the general Catch.
                Dim NumSlave As Byte = ds.Tables(TableName).Select("IndSlave1 <> 0 OR IndSlave2 <> 0").Count
                Dim NumSlaveBririzo As Byte = ds.Tables(TableName).Select("(IndSlave1 <> 0 OR IndSlave2 <> 0) AND Tipo > 0").Count


                Dim TabSlaveBririzo As DataTable = Nothing
                Dim TabCaldaia As DataTable = Nothing
                Dim TabGestImpianto As DataTable = Nothing
                Dim TabVapore As DataTable = Nothing
                ' The four extra tables are read only when at least one Bririzo slave exists.
                ' Otherwise they stay Nothing for GetFwStatus.
                If NumSlaveBririzo > 0 Then

                    TableName = "TabSlaveBririzo"

                    ta = New SqlCeDataAdapter("SELECT * FROM " & TableName, Connessione)
                    ta.Fill(ds, TableName)
                    TabSlaveBririzo = ds.Tables(TableName)

                    TableName = "TabCaldaia"

                    ta = New SqlCeDataAdapter("SELECT * FROM " & TableName, Connessione)
                    ta.Fill(ds, TableName)
                    TabCaldaia = ds.Tables(TableName)

                    TableName = "TabGestioneImpianto"

                    ta = New SqlCeDataAdapter("SELECT * FROM " & TableName, Connessione)
                    ta.Fill(ds, TableName)
                    TabGestImpianto = ds.Tables(TableName)

                    TableName = "TabVapore"
                    ' Its own Try means a failed TabVapore read leaves only TabVapore as Nothing,
                    ' while the other three tables stay loaded.
                    Try
                        ta = New SqlCeDataAdapter("SELECT * FROM " & TableName, Connessione)
                        ta.Fill(ds, TableName)
                        TabVapore = ds.Tables(TableName)
                    Catch
                    End Try

                End If

                ' The 53 is written back only when TipoMaster is neither 8 nor 11. For example,
                ' TabDB holding 52 with TipoMaster 3 is updated, but with TipoMaster 8 it is left
                ' alone and DBVersion stays True in the result.
                If DBVersion AndAlso TipoMaster <> 8 And TipoMaster <> 11 Then
                    ta = New SqlCeDataAdapter("SELECT * FROM TabDB", Connessione)
                    ta.Fill(ds, "TabDB")
                    ds.Tables("TabDB").Rows(0)(0) = 53
                    ' The command builder derives the UPDATE from the SELECT. A failed update is
                    ' ignored and DBVersion stays True.
                    Dim SQLCB As New SqlCeCommandBuilder(ta)
                    SQLCB.GetUpdateCommand()
                    Try
                        ta.Update(ds, "TabDB")
                        DBVersion = False
                    Catch
                    End Try
                End If

                ' The connection is closed before GetFwStatus. ds.Tables.Clear removes the tables
                ' from the DataSet, but the local DataTable variables still refer to them.
                Connessione.Close()
                Connessione.Dispose()
                ds.Tables.Clear()

                Dim Cond As Image = GetFwStatus(TipoMaster, FW, NumSlaveBririzo, TabSlaveBririzo, TabCaldaia, TabGestImpianto, TabVapore)
                ' Fixed positions: IDInst 0, IDMaster 1, FileName 2, Cond 3, FW 4, TipoMaster 5,
                ' NumSlave 6, and so on to FwStatus at 20. Inserting or reordering an item shifts
                ' every later index.
                e.Result = {IDInst, IDMaster, FileName, Cond, FW, TipoMaster, NumSlave, Descrizione, Nazione, _
                            Citta, Note, NumTelMaster, Comunicazione, Password, ChiamataProgrammata, Test, Allarme, DBVersion, Matricola, IMEI, FwStatus}

            Catch OUTOFMEM As System.OutOfMemoryException
                ' The connection is released and the thread pauses, then the whole file is read
                ' again from the start.
                If Connessione IsNot Nothing Then Connessione.Dispose()
                System.Threading.Thread.Sleep(100)
                Continue While
            Catch
                ' An error whose Err.Source starts with "SQL Server" gives QWE(256) plus the file
                ' name and ".sdf". Other errors are prefixed with FileDB, or with "Error : " when
                ' no argument was passed.
                If Err.Source.StartsWith("SQL Server") Then
                    e.Result = QWE(256) & FileName & ".sdf"
                Else
                    If e.Argument IsNot Nothing Then
                        e.Result = FileDB & ": " & Err.Description
                    Else
                        e.Result = "Error : " & Err.Description
                    End If
                End If
                If Connessione IsNot Nothing Then Connessione.Dispose()
            End Try
            ' Every outcome except OutOfMemoryException leaves the loop after one pass.
            Exit While
        End While
    End Sub

End Class
