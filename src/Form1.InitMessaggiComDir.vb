' Form1 localizes its grid, menus and tooltips, manages the list of installation databases shown
' in DGV, and opens a direct connection to a device. mnuComDir_Click drives the connection: it
' finds a port through GetUSB("ICI"), reads the master serial with command 22, identifies the
' device with command 10, optionally matches an .sdf database through DBFound, then shows the form
' for the device type and starts TimerConnDir. The timer polls GetUSB and, once it returns an
' empty string, closes the open device form and reruns the connection handler. Each SendCommand
' call is preceded by filling DatiTX, and replies are read from DatiRX(0). CONN_DIR,
' MATRICOLA_MASTER and DB_Exist carry the session state, and the grid and menus stay disabled
' while a session or installation form is active.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents FixDBFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Read right after FrmGestioneImpianto.Show() for type-4 devices; if it is False at that point
    ''' the form is closed and the connection ends with the QWE(11) message.
    ''' </summary>
    Public ConnDirGI_OK As Boolean

    ''' <summary>
    ''' While True, double-clicking a grid row does nothing.
    ''' </summary>
    Private ConvDB_InProgress As Boolean

    ''' <summary>
    ''' When this is 3 both before and after the FrmPwdVap dialog, the type-8 connection aborts
    ''' through ERR without opening FrmVaporeL1.
    ''' </summary>
    Public LivelloVapore As Byte

    ''' <summary>
    ''' The Tag numbers are assigned first so that they are already in place when LoadMessages(Me)
    ''' receives the form.
    ''' </summary>
    Sub InitMessaggi()
        C1.Tag = 9
        C2.Tag = 10
        C4.Tag = 11
        C5.Tag = 12
        C6.Tag = 13
        C7.Tag = 14
        C8.Tag = 15
        C9.Tag = 16
        C10.Tag = 48
        C11.Tag = 43
        C12.Tag = 44
        C13.Tag = 45
        C14.Tag = 46
        C15.Tag = 47
        C16.Tag = 55
        C17.Tag = 56
        C18.Tag = 57

        LoadMessages(Me)
        ' Each row's C7 and C6 display text is rebuilt from the Tag stored on the cell, so the
        ' grid follows the current messages. A C7 Tag of True shows QWE(210) and anything else
        ' shows QWE(5). C6 Tags 1, 2, 3, 8 and 11 map to fixed text or QWE entries, and any other
        ' Tag leaves the cell's value as it was.
        For i = 1 To DGV.RowCount
            If DGV.Rows(i - 1).Cells("C7").Tag = True Then
                DGV.Rows(i - 1).Cells("C7").Value = QWE(210)
            Else
                DGV.Rows(i - 1).Cells("C7").Value = QWE(5)
            End If
            Select Case DGV.Rows(i - 1).Cells("C6").Tag
                Case 1 'jalnelor 0
                    DGV.Rows(i - 1).Cells("C6").Value = "BRIRIZO"
                Case 2 'jalnelor 1
                    DGV.Rows(i - 1).Cells("C6").Value = QWE(4)
                Case 3 'jalnelor 2
                    DGV.Rows(i - 1).Cells("C6").Value = "JALNELOR"
                Case 8 'cmms 0
                    DGV.Rows(i - 1).Cells("C6").Value = QWE(551)
                Case 11 'hwetherm
                    DGV.Rows(i - 1).Cells("C6").Value = "HWETERM"
            End Select
        Next
        ' Items 1 and 3 get the same strings as C6 Tags 2 and 8, so the list and the grid read
        ' alike; the list needs at least four items.
        CLB6.Items(1) = QWE(4)
        CLB6.Items(3) = QWE(551)

        ContextMenuStrip1.Items(0).Text = QWE(560)
        ContextMenuStrip1.Items(2).Text = QWE(561)

        ' A border size of 2 wins over a black border. For example, a button with size 2 and a
        ' black colour gets QWE(563), while a button with neither gets its tooltip cleared.
        For i = 1 To ListB.Count
            If ListB(i - 1).FlatAppearance.BorderSize = 2 Then
                ToolTip1.SetToolTip(ListB(i - 1), QWE(563))
            ElseIf ListB(i - 1).FlatAppearance.BorderColor = Color.Black Then
                ToolTip1.SetToolTip(ListB(i - 1), QWE(562))
            Else
                ToolTip1.SetToolTip(ListB(i - 1), Nothing)
            End If
        Next
    End Sub

    Private Sub smnuNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuNew.Click
        FrmNewInst.Show()
    End Sub

    Private Sub smnuDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuDelete.Click
        ' The confirmation names the .sdf file. The database file is deleted before the grid row
        ' is removed, so a failing sFileDelete leaves the row in place and skips the XML cleanup.
        If DGV.RowCount = 0 Then Exit Sub
        Try
            Dim S As String
            Dim S1 As String = DGV.Rows(DGV.CurrentRow.Index).Cells("C1").Value
            Dim S2 As String = DGV.Rows(DGV.CurrentRow.Index).Cells("C2").Value
            Dim S3 = GetSdfName(S1, S2)

            S = QWE(0) & S3 & ".sdf " & QWE(1)
            If MsgBox(S, vbYesNo + vbCritical + vbQuestion) = vbYes Then

                Try
                    sFileDelete(DirDB & "\" & S3 & ".sdf")
                    DGV.Rows.RemoveAt(DGV.CurrentRow.Index)

                    Dim Di = New System.IO.DirectoryInfo(DirTemp)
                    Dim FIS() As System.IO.FileInfo = Di.GetFiles("*.xml")
                    For Each FI In FIS
                        ' This is a substring match. With S1 "A" and S2 "7", both "A_7.xml" and
                        ' "XA_70.xml" in DirTemp are deleted.
                        If FI.Name.Contains(S1 & "_" & S2) Then
                            sFileDelete(FI.FullName)
                        End If
                    Next
                Catch
                    MsgBox(Err.Description, MsgBoxStyle.Critical)
                End Try

            End If
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    Public Sub DGV_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DGV.CellMouseDoubleClick
        ' FileDBn is cleared first so that it stays empty on every early exit below. The guards
        ' run in order: left button, a data row rather than the header, no conversion running, no
        ' busy marker accepted, and a current row present.
        FileDBn = ""
        Dim CMDCE As DataGridViewCellMouseEventArgs = e
        If CMDCE.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        If CMDCE.RowIndex = -1 Then Exit Sub
        If ConvDB_InProgress = True Then Exit Sub
        If DBisBusy() = True Then Exit Sub
        If DGV.CurrentRow Is Nothing Then Exit Sub

        Cursor = Cursors.WaitCursor

        FileDBn = GetSdfName(DGV.CurrentRow.Cells("C1").Value, DGV.CurrentRow.Cells("C2").Value)
        FileDB = FileDBn & ".sdf"
        If ConnectDB(FileDB) = False Then
            Cursor = Cursors.Default
            ErrorDB("")
            Exit Sub
        End If

        ' The busy-marker path is handed to FrmInstallazione through AccessibleName. The grid and
        ' menus stay disabled until that form re-enables them.
        Dim F As String = DirDB & "\bsy\" & FileDBn
        FrmInstallazione.AccessibleName = F
        FrmInstallazione.Show()

        DGV.Enabled = False
        mnuFile.Enabled = False
        mnuComDir.Enabled = False
        mnuChiamateAut.Enabled = False
        FixDBFileToolStripMenuItem.Enabled = False

        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The busy marker is a file without an extension under DirDB\bsy named after the row's
    ''' database. When it exists, its text and path go to FrmCheckBusy. A Yes answer shows QWE(616)
    ''' and returns True; any other answer or any exception returns False.
    ''' </summary>
    Private Function DBisBusy() As Boolean
        Dim F As String = DirDB & "\bsy\" & GetSdfName(DGV.CurrentRow.Cells("C1").Value, DGV.CurrentRow.Cells("C2").Value)
        If IO.File.Exists(F) Then
            Try
                ' Closing the default instance first means ShowDialog is never called on a form
                ' that is already visible.
                FrmCheckBusy.Close()
                FrmCheckBusy.AccessibleDescription = IO.File.ReadAllText(F)
                FrmCheckBusy.AccessibleName = F
                If FrmCheckBusy.ShowDialog = DialogResult.Yes Then
                    MsgBox(QWE(616), vbInformation)
                    Return True
                End If
            Catch
            End Try
        End If
        Return False
    End Function

    Private Sub TimerConnDir_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerConnDir.Tick
        ' The timer stays off while this handler runs, including through the message boxes in
        ' mnuComDir_Click. It is re-enabled here only when no device form was found. Otherwise
        ' mnuComDir_Click starts it again if the reconnection succeeds.
        TimerConnDir.Enabled = False
        Dim S As String = GetUSB("ICI")
        If S = "" Then
            For Each F As Form In My.Application.OpenForms
                ' Only the first matching form is closed before the connection is retried.
                If F.Name = "FrmContabilizzazione" OrElse
                   F.Name = "FrmClima" OrElse
                   F.Name = "FrmCaldaiaL1" OrElse
                   F.Name = "FrmGestioneImpianto" OrElse
                   F.Name = "FrmVaporeL1" Then
                    F.Close()
                    mnuComDir_Click(Nothing, Nothing)
                    Exit Sub
                End If
            Next
        End If

        TimerConnDir.Enabled = True
    End Sub

    Private Sub mnuComDir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuComDir.Click
        If MsgBox(QWE(7), vbOKCancel) <> vbOK Then Exit Sub

        ' Set before any check. Every failure path below resets it to False.
        CONN_DIR = True

        Dim S As String = GetUSB("ICI")
        If S = "" Then
            MsgBox(QWE(14), vbCritical)
            CONN_DIR = False
            Exit Sub
        End If

        Try
            ' The port is reopened only when its name differs from the one GetUSB found, followed
            ' by a 0.1 wait before the first command.
            If SP.PortName <> S Then
                If SP.IsOpen Then
                    SP.Close()
                End If
                SP.PortName = S
                SP.Open()
                Wait(0.1)
            End If
        Catch
            MsgBox(QWE(279), vbCritical)
            CONN_DIR = False
            Exit Sub
        End Try

        DGV.Enabled = False
        mnuFile.Enabled = False
        mnuComDir.Enabled = False
        mnuChiamateAut.Enabled = False

        StatusLabel.Text = QWE(8)

        Cursor = Cursors.WaitCursor

        StatusPB.Style = ProgressBarStyle.Marquee
        Dim Err As String = ""
        ' A False result with an empty Err is not treated as a failure: the connection carries on
        ' without the 1.5 wait.
        If Switch_Troll_To_ICI(Err) Then
            Wait(1.5)
        Else
            If Err <> "" Then
                StatusLabel.Text = Nothing
                StatusPB.Style = ProgressBarStyle.Blocks
                Cursor = Cursors.Default
                DGV.Enabled = True
                DGV.Enabled = True
                mnuFile.Enabled = True
                mnuComDir.Enabled = True
                mnuChiamateAut.Enabled = True

                CONN_DIR = False

                MsgBox(Err, vbCritical)
                Exit Sub
            End If
        End If

        MATRICOLA_MASTER = ""
        RealPassword = ""
        ' Command 22 reads the master serial from the first reply buffer. "ErrCode:5" aborts
        ' silently through ERR, and "ErrRX" gets one retry. Any other failure continues with an
        ' empty serial.
        If SendCommand(0, 22, False, False) = True Then
            MATRICOLA_MASTER = VettByte_to_String(DatiRX(0), 0, 7)
        Else
            If ERROR_CODE.Contains("ErrCode:5") = True Then GoTo ERR
            If ERROR_CODE.Contains("ErrRX") = True Then
                If SendCommand(0, 22, False, False) = True Then
                    MATRICOLA_MASTER = VettByte_to_String(DatiRX(0), 0, 7)
                End If
            End If
        End If

        If MATRICOLA_MASTER = "" Then
            MATRICOLA_MASTER = MATRICOLA_NULL
            DB_Exist = False
        End If

        ' Tentativo allows exactly one resend of command 10. The frame is the serial loaded by
        ' LoadString followed by three zero bytes. A second failure falls through to NoConn, and
        ' "ErrCode:5" goes to ERR.
        Dim Tentativo As Boolean = False
SendCheckDevice:
        LoadString(MATRICOLA_MASTER, 7)
        DatiTX.Add(0)
        DatiTX.Add(0)
        DatiTX.Add(0)
        If SendCommand(0, 10, False, False) = True Then
            GoTo OutputDatiRX
        Else
            If ERROR_CODE.Contains("ErrCode:5") = True Then GoTo ERR
            If Tentativo = False Then
                Tentativo = True
                GoTo SendCheckDevice
            End If
        End If

' Reached from the failed retries and from the type-10 branch. Unlike ERR, it closes SP and
' reports QWE(281).
NoConn:
        SP.Close()
        StatusLabel.Text = ""
        StatusPB.Style = ProgressBarStyle.Blocks
        Cursor = Cursors.Default
        DGV.Enabled = True
        MsgBox(QWE(281), vbCritical)
        DGV.Enabled = True
        mnuFile.Enabled = True
        mnuComDir.Enabled = True
        mnuChiamateAut.Enabled = True

        CONN_DIR = False
        Exit Sub

OutputDatiRX:
        Dim B() As Byte = DatiRX(0)
        Dim DevType As Byte = B(1)
        ' Types 1 to 4 are accepted from byte 1 as sent. Any other reply is accepted only if
        ' VettByte_to_String(B, 0, 7) equals the serial that was sent and byte 8 is 8 or 10; 8
        ' jumps straight into the Case 8 body and skips the database lookup. Every other reply
        ' ends with the unknown-device message.
        Select Case DevType
            Case 1, 2, 3, 4

            Case Else
                If VettByte_to_String(B, 0, 7) = MATRICOLA_MASTER Then
                    Select Case B(8)
                        Case 8
                            DevType = 8
                            GoTo GotoOutputDatiRX
                        Case 10
                            DevType = 10
                    End Select
                End If
                If DevType = 10 Then Exit Select
                StatusLabel.Text = Nothing
                StatusPB.Style = ProgressBarStyle.Blocks
                Cursor = Cursors.Default
                DGV.Enabled = True
                MsgBox(QWE(10), vbCritical)
                DGV.Enabled = True
                mnuFile.Enabled = True
                mnuComDir.Enabled = True
                mnuChiamateAut.Enabled = True

                CONN_DIR = False
                Exit Sub
        End Select
        ' For a type-10 reply, B(1) is outside 1 to 4, so DBFound matches none of its cases and
        ' looks up the slave with ID 0, Rit 0 and an empty identifier string.
        If MATRICOLA_MASTER <> MATRICOLA_NULL Then DB_Exist = DBFound(B)

        ' A type-4 connection counts only if ConnDirGI_OK is True once FrmGestioneImpianto has
        ' been shown; otherwise that form is closed and QWE(11) is reported.
        Select Case DevType
            Case 1
                FrmContabilizzazione.Show()
            Case 2
                FrmClima.Show()
            Case 3
                FrmCaldaiaL1.Show()
            Case 4
                FrmGestioneImpianto.Show()
                If ConnDirGI_OK = True Then Exit Select

                FrmGestioneImpianto.Close()

                StatusLabel.Text = Nothing
                Cursor = Cursors.Default
                StatusPB.Style = ProgressBarStyle.Blocks
                MsgBox(QWE(11), vbCritical)

                CONN_DIR = False
                Exit Sub

            Case 8 'idro altezza
GotoOutputDatiRX:
                ' Application.DoEvents lets pending messages run after the modal password dialog
                ' before LivelloVapore is checked again.
                If LivelloVapore = 3 Then
                    Cursor = Cursors.Default
                    FrmPwdVap.Close()
                    FrmPwdVap.ShowDialog()
                    Application.DoEvents()
                    If LivelloVapore = 3 Then GoTo ERR
                    Cursor = Cursors.WaitCursor
                End If
                FrmVaporeL1.Show()

            Case 10 'cmms iniz
                ' Command 64 is sent with the bytes 0,0,0,10,11,1. A first reply byte of 129 gives
                ' 129 And 128 = 128, which is nonzero, so byte 5 is passed to
                ' FrmVaporeGestioneImpianto as its AccessibleName. With that bit clear, no form
                ' opens but the session still ends as a success. A reply that is too short throws
                ' and goes to NoConn.
                DatiTX.Add(0)
                DatiTX.Add(0)
                DatiTX.Add(0)
                DatiTX.Add(10)
                DatiTX.Add(11)
                DatiTX.Add(1)
                If SendCommand(0, 64, False, False) = True Then
                    Try
                        If DatiRX(0)(0) And 128 Then
                            FrmVaporeGestioneImpianto.AccessibleName = DatiRX(0)(5)
                            FrmVaporeGestioneImpianto.Show()
                        End If
                    Catch
                        GoTo NoConn
                    End Try
                Else
                    GoTo NoConn
                End If
        End Select

        StatusLabel.Text = Nothing
        Cursor = Cursors.Default
        StatusPB.Style = ProgressBarStyle.Blocks

        ' Polling starts only on the paths that reach this point.
        TimerConnDir.Enabled = True
        Exit Sub

' The UI is restored without a message. This covers "ErrCode:5" and a cancelled steam password,
' and SP is left open.
ERR:
        StatusLabel.Text = Nothing
        StatusPB.Style = ProgressBarStyle.Blocks
        Cursor = Cursors.Default
        DGV.Enabled = True
        DGV.Enabled = True
        mnuFile.Enabled = True
        mnuComDir.Enabled = True
        mnuChiamateAut.Enabled = True

        CONN_DIR = False
        Exit Sub
    End Sub

    ''' <summary>
    ''' This sends the same frame as the type-10 branch, but with command 65 and with Ind1 and Ind2
    ''' as bytes 2 and 3. It returns "CMMS" when reply byte 5 is 0 and "BSE" otherwise. It returns
    ''' "" when the command fails, when bit 128 of byte 0 is clear, or when the reply is too short.
    ''' </summary>
    Public Function CMMSorBSE(Optional ByVal Ind1 As Byte = 0, Optional ByVal Ind2 As Byte = 0) As String
        CMMSorBSE = ""

        DatiTX.Add(0)
        DatiTX.Add(Ind1)
        DatiTX.Add(Ind2)
        DatiTX.Add(10)
        DatiTX.Add(11)
        DatiTX.Add(1)
        If SendCommand(0, 65, False, False) = True Then
            Try
                If DatiRX(0)(0) And 128 Then
                    If DatiRX(0)(5) = 0 Then
                        CMMSorBSE = "CMMS"
                    Else
                        CMMSorBSE = "BSE"
                    End If
                End If
            Catch
            End Try
        End If
    End Function

    ''' <summary>
    ''' The slave key is taken from B according to type. Types 1 and 2 read the identifier from
    ''' offset 2 with Rit 0. Types 3 and 4 read it from offsets 3 and 4, with Rit from B(2), and ID
    ''' is always B(0). Each .sdf file in DirDB is then scanned for a master whose serial equals
    ''' MATRICOLA_MASTER.
    ''' </summary>
    Private Function DBFound(ByVal B() As Byte) As Boolean
        Dim ID, Rit As Byte
        Dim ID_JALNELOR As String = ""
        Dim DevType As Byte = B(1)
        Select Case DevType
            Case 1, 2
                ID_JALNELOR = VettByte_to_String(B, 2, 7)
                ID = B(0)
                Rit = 0
            Case 3
                ID_JALNELOR = VettByte_to_String(B, 3, 7)
                ID = B(0)
                Rit = B(2)
            Case 4
                ID_JALNELOR = VettByte_to_String(B, 4, 7)
                ID = B(0)
                Rit = B(2)
        End Select

        If System.IO.Directory.Exists(DirDB) = False Then Return False

        Dim ListDB() As String = System.IO.Directory.GetFiles(DirDB, "*.sdf")
        If ListDB.Length = 0 Then Return False

        For i = 0 To ListDB.Length - 1
            Dim DB As String = IO.Path.GetFileName(ListDB(i))
            Dim S As String = "Data Source=" & DirDB & "\" & DB
            TabAnagraficaMasterTableAdapter.Connection.ConnectionString = S
            TabSlaveTableAdapter.Connection.ConnectionString = S
            ' A file that cannot be opened or has no master row throws and is skipped, and the
            ' scan moves on to the next file.
            Try
                Dim S1 As String = TabAnagraficaMasterTableAdapter.GetData()(0).Matricola
                If MATRICOLA_MASTER = TabAnagraficaMasterTableAdapter.GetData()(0).Matricola Then
                    ' The slave count comes back as an object and is converted with CInt. A
                    ' positive count makes the result depend on whether ConnectDB opens that file.
                    If CInt(TabSlaveTableAdapter.SlaveExist(ID, Rit, DevType, ID_JALNELOR)) > 0 Then
                        Return ConnectDB(DB)
                    Else
                        ' The first file with a matching master but without this slave ends the
                        ' search, so later files with the same serial are never checked.
                        Exit For
                    End If
                End If
            Catch
            End Try
        Next
        ' Both adapters are left with empty connection strings on this path, so no scanned file
        ' stays attached.
        TabAnagraficaMasterTableAdapter.Connection.ConnectionString = ""
        TabSlaveTableAdapter.Connection.ConnectionString = ""
        Return False
    End Function

    Private Sub DGV_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGV.SelectionChanged
        ' Deleting is possible only while a row is selected.
        smnuDelete.Enabled = DGV.SelectedRows.Count > 0
    End Sub

    Private Sub SmnuStopFW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SmnuStopFW.Click
        STOP_FW = True
    End Sub

    ''' <summary>
    ''' Writes empty values through UpdateChiamataAutLast into the selected row's database and clears
    ''' C8 and C9 only if that call succeeded. If it throws, the row's cells are kept.
    ''' </summary>
    Private Sub SsmnuCancellaEsitiSel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SsmnuCancellaEsitiSel.Click
        If DGV.SelectedRows.Count > 0 Then
            ' Rows whose C8 is already empty are not written to.
            If DGV.Item("C8", DGV.SelectedRows.Item(0).Index).Value.ToString <> "" Then
                Try
                    '--- aggiorno impostazioni globali del Master ---
                    Dim S As String = "Data Source=" & DirDB & "\" & GetSdfName(DGV.Item("C1", DGV.SelectedRows.Item(0).Index).Value, DGV.Item("C2", DGV.SelectedRows.Item(0).Index).Value) & ".sdf"
                    TabAnagraficaMasterTableAdapter.Connection.ConnectionString = S
                    TabAnagraficaMasterTableAdapter.UpdateChiamataAutLast("", "")
                    TabAnagraficaMasterTableAdapter.Connection.ConnectionString = ""
                    DGV.Item("C8", DGV.SelectedRows.Item(0).Index).Value = ""
                    DGV.Item("C9", DGV.SelectedRows.Item(0).Index).Value = ""
                Catch

                End Try

            End If
        End If

    End Sub

    Private Sub SsmnuCancellaEsitiAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SsmnuCancellaEsitiAll.Click
        ' This applies the same clearing as the selected-row handler to every row. A failure on
        ' one row keeps that row's cells and moves on to the next.
        For i = 1 To DGV.RowCount
            If DGV.Item("C8", i - 1).Value.ToString <> "" Then
                Try
                    '--- aggiorno impostazioni globali del Master ---
                    Dim S As String = "Data Source=" & DirDB & "\" & GetSdfName(DGV.Item("C1", i - 1).Value, DGV.Item("C2", i - 1).Value) & ".sdf"
                    TabAnagraficaMasterTableAdapter.Connection.ConnectionString = S
                    TabAnagraficaMasterTableAdapter.UpdateChiamataAutLast("", "")
                    TabAnagraficaMasterTableAdapter.Connection.ConnectionString = ""
                    DGV.Item("C8", i - 1).Value = ""
                    DGV.Item("C9", i - 1).Value = ""
                Catch

                End Try
            End If

        Next

    End Sub

    Private Sub SmnuInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SmnuInfo.Click
        FrmRegistrazione.ShowDialog()
    End Sub
End Class
