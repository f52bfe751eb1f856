' Opens, converts, repairs and closes SQL Server Compact database files, keeping the typed dataset
' and table adapters on Form1 pointed at the current file, and supplies tolerant file, directory
' and cursor helpers. ConnectDB sets the path on the adapters through SetDBConnectionString and
' loads the main tables. When loading fails with a message naming certain columns, it calls ConvDB
' once and starts over. ConvDB carries old data through an XML file in DirTemp into a fresh copy
' of the template database, using RemoveDbNull to fill all-null columns first. FixDB hands a
' connection string to TaskFixDB through the module field FixConn, so that field must be set
' before the task runs. Most helpers catch every exception and report failure only through a
' Boolean result or a message box.
Imports System.Data.SqlServerCe

Partial Module Functions

    ''' <summary>
    ''' Connection string passed from FixDB to TaskFixDB; a module field is used because TaskFixDB
    ''' is started as a thread entry with no parameters, and it does nothing while this is empty.
    ''' </summary>
    Private FixConn As String
    ''' <summary>
    ''' ThreadStatic gives each thread its own copy, so a value set on a worker thread is not seen
    ''' by the UI thread.
    ''' </summary>
    <ThreadStatic()> Public FwStatus As String
    Private Load_Tipo As String

    ''' <summary>
    ''' Points the adapters at the file Name inside DirDB and fills four tables. Returns False if
    ''' the file is missing, the connection string can't be set, loading fails for another reason,
    ''' or conversion fails.
    ''' </summary>
    Function ConnectDB(ByVal Name As String) As Boolean

        ' Declared above the label, so jumping back to ReCallMe keeps its value: after one
        ' conversion, a second schema error returns False instead of looping.
        Dim FuckingRecursion As Integer = 0

ReCallMe:
        ' Cleared on every pass so a failed connect never leaves the value from a previously
        ' connected database.
        VarGlobal.MATRICOLA_MASTER = ""


        'VERIFICO SE ESISTE FISICAMENTE
        If Not System.IO.File.Exists(VarGlobal.DirDB & "\" & Name) Then
            Return False
        End If


        'AGGIORNO LA STRINGA DI CONNESSIONE
        Dim CString As String = "Data Source=" & VarGlobal.DirDB & "\" & Name
        ' Every listed adapter gets the new path before any Fill, so the tables below read from
        ' this file and not from the one connected before.
        If Not SetDBConnectionString(CString) Then Return False


        Dim FixDB As Boolean = False

        'CONTROLLO SE DEVO CONVERTIRE IL DB, LETTURA DISABILITATA. PROVO SE SCRITTURA FUNZIONA
        Try
            'ME L'ERO BELLO FACILE: ALLORA LEGGO ANCHE 'STE CAZZO DI TABELLE
            Form1.TabInstallazioneTableAdapter.Fill(Form1.DatabaseDataSet.TabInstallazione)
            Form1.TabAnagraficaMasterTableAdapter.Fill(Form1.DatabaseDataSet.TabAnagraficaMaster)
            Form1.TabCaldaiaTableAdapter.Fill(Form1.DatabaseDataSet.TabCaldaia)
            Form1.TabMasterBririzoTableAdapter.Fill(Form1.DatabaseDataSet.TabMasterBririzo)

        Catch
            ' Only a load error whose message mentions one of these two column names is taken as
            ' an older layout that ConvDB can upgrade; any other error ends with False.
            If Err.Description.Contains("LAN_AbilWiFi2") Or Err.Description.Contains("NumeroBoilerStandby") Then
                FixDB = True

            Else
                Return False
            End If
        End Try

        If FixDB Then
            'CONVERTO IL DB
            If FuckingRecursion = 0 Then
                FuckingRecursion += 1
                ' ConvDB empties the connection string before returning True, so the jump back
                ' sets it again for the converted file.
                If ConvDB(Name) Then
                    GoTo ReCallMe
                Else
                    Return False
                End If
            Else
                Return False
            End If
        End If

        ' Takes Matricola from the first row only; with no rows MATRICOLA_MASTER stays empty but
        ' the connect still succeeds.
        If Form1.DatabaseDataSet.TabAnagraficaMaster.Rows.Count > 0 Then VarGlobal.MATRICOLA_MASTER = Form1.DatabaseDataSet.TabAnagraficaMaster(0).Matricola
        Return True

    End Function

    ''' <summary>
    ''' Undoes ConnectDB: empties the adapters' connection string, drops all rows held in the
    ''' dataset and clears MATRICOLA_MASTER.
    ''' </summary>
    Public Sub DisConnectDB()
        SetDBConnectionString("")
        Form1.DatabaseDataSet.Clear()
        VarGlobal.MATRICOLA_MASTER = ""
    End Sub

    ''' <summary>
    ''' Shows the QWE(256) text followed by the database name; with no argument VarGlobal.FileDB is
    ''' used.
    ''' </summary>
    Public Sub ErrorDB(Optional DBName As String = "")
        If DBName = "" Then DBName = VarGlobal.FileDB

        MsgBox(QWE(256) & DBName, MsgBoxStyle.Critical)
    End Sub

    ''' <summary>
    ''' Rebuilds an old database file in the current layout: reads its tables into a plain DataSet,
    ''' saves them as XML in DirTemp, moves the old file to DirTemp, reloads the XML into the typed
    ''' dataset, copies the empty template over the old name and inserts all rows through the
    ''' adapters.
    ''' </summary>
    Public Function ConvDB(ByVal Name As String) As Boolean
        Dim FileN As String
        Dim DBCon As SqlCeConnection
        Dim DBAdap As SqlCeDataAdapter
        Dim DBTab As DataTable
        Dim DBTabN As String
        Dim tempDs As New DataSet
        ' The result starts False, so the outer Catch and every early Return without True report
        ' failure.
        ConvDB = False

        'RIMUOVO ESTENSIONE FILE E CREO STRINGA CONNESSIONE
        Name = Name.Replace(".sdf", "")
        ' Replace removes every ".sdf" in Name, so "Plant.sdf" becomes "Plant", and the extension
        ' is added back here and on each path below.
        FileN = "Data Source=" & VarGlobal.DirDB & "\" & Name & ".sdf"

        Try

            'APRO IL DB DA CONVERTIRE
            DBCon = New SqlCeConnection(FileN)
            DBCon.Open()

            ' Tables are read by the typed dataset's own table names, so a table missing from the
            ' old file makes Fill throw and is skipped by the empty Catch.
            For Each DBTab In Form1.DatabaseDataSet.Tables
                DBTabN = DBTab.TableName

                'CARICO DATATABLE DALLA VECCHIA TABELLA
                DBAdap = New SqlCeDataAdapter("SELECT * FROM " & DBTabN, DBCon)
                Try
                    DBAdap.Fill(tempDs, DBTabN)
                Catch
                End Try
            Next DBTab
            ' Closed before the move below, because an open connection keeps the file in use.
            DBCon.Close()

            'SCRIVO XML
            WriteXml(tempDs, VarGlobal.DirTemp & "\" & Name & ".xml")

            'SPOSTO IL FILE DEL DB IN TEMP
            If Not sFileMove(VarGlobal.DirDB & "\" & Name & ".sdf", VarGlobal.DirTemp & "\" & Name & ".sdf") Then Return False


            ' From here on the original file sits in DirTemp; if any step below throws, the Catch
            ' deletes the half-built file and moves the original back. If WriteXml failed, ReadXml
            ' throws on the missing file and lands in that Catch too.
            Try
                'CARICO DATATABLE DALL'XML
                Form1.DatabaseDataSet.Clear()
                ' Rows loaded by ReadXml are in Added state, so the Update calls below insert
                ' every one of them into the new empty file.
                Form1.DatabaseDataSet.ReadXml(VarGlobal.DirTemp & "\" & Name & ".xml", XmlReadMode.InferSchema)

                ' A column the old file did not have arrives as DBNull in every row, so it gets a
                ' default value before the insert.
                RemoveDbNull(Form1.DatabaseDataSet)

                'ELIMINO XML
                sFileDelete(VarGlobal.DirTemp & "\" & Name & ".xml")


                'CREO DB VUOTO
                sFileCopy(VarGlobal.DirApp & "\Database.sdf", VarGlobal.DirDB & "\" & Name & ".sdf")

                'VERIFICO STRINGA CONNESSIONE
                If Not SetDBConnectionString(FileN) Then Return False


                'SCRIVO DATI NEL NUOVO DB
                Form1.TabInstallazioneTableAdapter.Update(Form1.DatabaseDataSet.TabInstallazione)
                Form1.TabAnagraficaMasterTableAdapter.Update(Form1.DatabaseDataSet.TabAnagraficaMaster)
                Form1.TabMasterBririzoTableAdapter.Update(Form1.DatabaseDataSet.TabMasterBririzo)
                Form1.TabSlaveTableAdapter.Update(Form1.DatabaseDataSet.TabSlave)
                Form1.TabSlaveBririzoTableAdapter.Update(Form1.DatabaseDataSet.TabSlaveBririzo)
                Form1.TabCaldaiaTableAdapter.Update(Form1.DatabaseDataSet.TabCaldaia)
                Form1.TabStatoCaldaiaTableAdapter.Update(Form1.DatabaseDataSet.TabStatoCaldaia)
                Form1.TabGestioneImpiantoTableAdapter.Update(Form1.DatabaseDataSet.TabGestioneImpianto)
                Form1.TabUsciteGestioneImpiantoTableAdapter.Update(Form1.DatabaseDataSet.TabUsciteGestioneImpianto)
                Form1.TabStatoGestioneImpiantoTableAdapter.Update(Form1.DatabaseDataSet.TabStatoGestioneImpianto)
                Form1.TabConsumiMasterTableAdapter.Update(Form1.DatabaseDataSet.TabConsumiMaster)
                Form1.TabConsumiSlaveTableAdapter.Update(Form1.DatabaseDataSet.TabConsumiSlave)
                Form1.TabChiamateTableAdapter.Update(Form1.DatabaseDataSet.TabChiamate)
                Form1.TabAllarmiTableAdapter.Update(Form1.DatabaseDataSet.TabAllarmi)
                Form1.TabAccentratoreTableAdapter.Update(Form1.DatabaseDataSet.TabAccentratore)
                Form1.TabModbusTableAdapter.Update(Form1.DatabaseDataSet.TabModbus)
                Form1.TabModbusSlaveTableAdapter.Update(Form1.DatabaseDataSet.TabModbusSlave)
                Form1.TabVaporeTableAdapter.Update(Form1.DatabaseDataSet.TabVapore)
                Form1.TabVaporeGestioneImpiantoTableAdapter.Update(Form1.DatabaseDataSet.TabVaporeGestioneImpianto)
                Form1.TabVaporeFotoTableAdapter.Update(Form1.DatabaseDataSet.TabVaporeFoto)
                Form1.TabDegasatoreTableAdapter.Update(Form1.DatabaseDataSet.TabDegasatore)

                'ELIMINO COPIA TEMPORANEA DEL DB
                sFileDelete(VarGlobal.DirTemp & "\" & Name & ".sdf")

                'DISCONNETTO DB
                SetDBConnectionString("")

                Return True
            Catch
                'RISCRIVO IL DB SDF VECCHIO CHE AVEVO SPOSTATO IN TEMP
                sFileDelete(VarGlobal.DirDB & "\" & Name & ".sdf")
                ' Restores the original under its old name; the code after this Try then empties
                ' the connection string, and the function returns False.
                sFileMove(VarGlobal.DirTemp & "\" & Name & ".sdf", VarGlobal.DirDB & "\" & Name & ".sdf")
            End Try

            'AZZERO LA STRINGA CONNESSIONE
            SetDBConnectionString("")

        Catch
        End Try
    End Function

    ''' <summary>
    ''' For each table with rows, finds columns where every row is DBNull and writes a type-based
    ''' default into all of them. A column with even one real value is left untouched, including its
    ''' null cells.
    ''' </summary>
    Public Sub RemoveDbNull(ByRef DS As DataSet)
        Dim X As Object
        Dim i, j As Integer
        Dim Null As Boolean
        Dim ColType As String
        Dim Table As DataTable

        For Each Table In DS.Tables
            If Table.Rows.Count > 0 Then
                For i = 1 To Table.Columns.Count
                    X = Nothing
                    Null = True
                    For j = 1 To Table.Rows.Count
                        X = Table.Rows(j - 1).Item(i - 1)
                        ' Compares the runtime type name, so the scan stops at the first non-null
                        ' value and the column is kept as it is.
                        If X.GetType.Name <> "DBNull" Then
                            Null = False
                            Exit For
                        End If
                    Next
                    If Null Then
                        ' The columns listed here stay all-null: Continue For moves to the next
                        ' column of the i loop, since the row loop has already finished.
                        Select Case Table.TableName
                            Case "TabConsumiMaster"
                                If Table.Columns(i - 1).ColumnName = "TempEst" Then Continue For
                            Case "TabConsumiSlave"
                                If Table.Columns(i - 1).ColumnName = "TempEst" Then
                                    Continue For
                                ElseIf Table.Columns(i - 1).ColumnName = "AperturaMix" Then
                                    Continue For
                                ElseIf Table.Columns(i - 1).ColumnName = "TempRiscEff" Then
                                    Continue For
                                ElseIf Table.Columns(i - 1).ColumnName = "TempAmbSet" Then
                                    Continue For
                                ElseIf Table.Columns(i - 1).ColumnName = "TempAmbEff" Then
                                    Continue For
                                ElseIf Table.Columns(i - 1).ColumnName = "TempAmbSet_Z2" Then
                                    Continue For
                                ElseIf Table.Columns(i - 1).ColumnName = "TempAmbEff_Z2" Then
                                    Continue For
                                ElseIf Table.Columns(i - 1).ColumnName = "Flags1" Then
                                    Continue For
                                End If
                        End Select

                        ' The default follows the column's type name: a String column with three
                        ' null rows gets an empty string three times, a DateTime column gets the
                        ' current time, a Boolean gets False, and any other type, such as Int32 or
                        ' Double, gets 0 converted to the column type.
                        Select Case Table.Columns(i - 1).DataType.Name
                            Case "String"
                                'Nothing = ""
                                For j = 1 To Table.Rows.Count
                                    Table.Rows(j - 1).Item(i - 1) = ""
                                Next
                            Case "DateTime"
                                'Nothing = Now
                                For j = 1 To Table.Rows.Count
                                    Table.Rows(j - 1).Item(i - 1) = Now()
                                Next
                            Case "Boolean"
                                'Nothing = False
                                For j = 1 To Table.Rows.Count
                                    Table.Rows(j - 1).Item(i - 1) = False
                                Next
                            Case Else 'int,float...
                                'Nothing = 0
                                For j = 1 To Table.Rows.Count
                                    Table.Rows(j - 1).Item(i - 1) = 0
                                Next
                        End Select
                    End If
                Next
            End If
        Next

    End Sub

    ''' <summary>
    ''' Assigns ConnectionSTR to each listed adapter's connection; callers pass an empty string to
    ''' disconnect. Returns False as soon as one assignment throws, leaving the adapters before it
    ''' already changed.
    ''' </summary>
    Public Function SetDBConnectionString(ByVal ConnectionSTR As String) As Boolean
        'SETTO LE STRINGHE DI CONNESSIONE
        Try
            Form1.TabInstallazioneTableAdapter.Connection.ConnectionString = ConnectionSTR
            Form1.TabAnagraficaMasterTableAdapter.Connection.ConnectionString = ConnectionSTR
            Form1.TabMasterBririzoTableAdapter.Connection.ConnectionString = ConnectionSTR
            Form1.TabSlaveBririzoTableAdapter.Connection.ConnectionString = ConnectionSTR
            Form1.TabSlaveTableAdapter.Connection.ConnectionString = ConnectionSTR
            Form1.TabCaldaiaTableAdapter.Connection.ConnectionString = ConnectionSTR
            Form1.TabStatoCaldaiaTableAdapter.Connection.ConnectionString = ConnectionSTR
            Form1.TabGestioneImpiantoTableAdapter.Connection.ConnectionString = ConnectionSTR
            Form1.TabUsciteGestioneImpiantoTableAdapter.Connection.ConnectionString = ConnectionSTR
            Form1.TabStatoGestioneImpiantoTableAdapter.Connection.ConnectionString = ConnectionSTR
            Form1.TabConsumiMasterTableAdapter.Connection.ConnectionString = ConnectionSTR
            Form1.TabConsumiSlaveTableAdapter.Connection.ConnectionString = ConnectionSTR
            Form1.TabChiamateTableAdapter.Connection.ConnectionString = ConnectionSTR
            Form1.TabAllarmiTableAdapter.Connection.ConnectionString = ConnectionSTR
            Form1.TabAccentratoreTableAdapter.Connection.ConnectionString = ConnectionSTR
            Form1.TabModbusTableAdapter.Connection.ConnectionString = ConnectionSTR
            Form1.TabModbusSlaveTableAdapter.Connection.ConnectionString = ConnectionSTR
            Form1.TabVaporeTableAdapter.Connection.ConnectionString = ConnectionSTR
            Form1.TabVaporeGestioneImpiantoTableAdapter.Connection.ConnectionString = ConnectionSTR
            Form1.TabVaporeFotoTableAdapter.Connection.ConnectionString = ConnectionSTR
            Form1.TabDegasatoreTableAdapter.Connection.ConnectionString = ConnectionSTR

            Return True
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Verifies, repairs and compacts a database file, then deletes its .log file. With FullPath,
    ''' Name is a complete path and the work runs on a worker thread; otherwise Name is a file name
    ''' resolved against DirTemp or DirDB and the work runs on the calling thread.
    ''' </summary>
    Public Sub FixDB(ByVal Name As String, Optional ByVal FullPath As Boolean = False)
        Dim FileDB As String = ""
        Dim FileName As String = ""

        If FullPath Then
            'VERIFICO SE ESISTE FISICAMENTE
            If Not System.IO.File.Exists(Name) Then Exit Sub
            FixConn = "Data Source=" & Name

            ' The path reaches the thread only through FixConn, set just above.
            Dim T As New System.Threading.Thread(AddressOf TaskFixDB)
            T.Start()
            ''TRUCCO PER NON FREEZARE L'INTERFACCIA SU WinCE
            Do
                System.Windows.Forms.Application.DoEvents()
                System.Threading.Thread.Sleep(10)
            Loop While T.IsAlive

        Else
            'VERIFICO SE DB IN DIRTEMP
            If System.IO.Path.GetPathRoot(VarGlobal.DirDB) <> System.IO.Path.GetPathRoot(VarGlobal.DirApp) Then 'CF o DIFFERENTE
                'VERIFICO SE ESISTE FISICAMENTE IN DIRTEMP
                If Not System.IO.File.Exists(VarGlobal.DirTemp & "\" & Name) Then Exit Sub
                ' When DirDB is on a different drive root than DirApp, the file is expected in
                ' DirTemp and repaired there; otherwise it is repaired in place in DirDB.
                FixConn = "Data Source=" & VarGlobal.DirTemp & "\" & Name
            Else 'LOCALE
                'VERIFICO SE ESISTE FISICAMENTE
                If Not System.IO.File.Exists(VarGlobal.DirDB & "\" & Name) Then Exit Sub
                FixConn = "Data Source=" & VarGlobal.DirDB & "\" & Name
            End If

            ' Runs synchronously here, so the UI does not respond until verify, repair and compact
            ' finish.
            TaskFixDB()
        End If

        Try
            'CANCELLO IL LOGFILE
            FileName = System.IO.Path.GetFileNameWithoutExtension(VarGlobal.DirTemp & "\" & Name)
            FileDB = VarGlobal.DirTemp & "\" & FileName & ".log"

            sFileDelete(FileDB)

            FileName = System.IO.Path.GetFileNameWithoutExtension(VarGlobal.DirDB & "\" & Name)
            FileDB = VarGlobal.DirDB & "\" & FileName & ".log"

            sFileDelete(FileDB)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Runs an enhanced verification and repairs the file, keeping recoverable corrupted rows, only
    ''' when verification fails; then compacts it. A failed compact is ignored, and any other error
    ''' ends the task silently.
    ''' </summary>
    Private Sub TaskFixDB()
        If FixConn = "" Then Exit Sub

        Try
            Using SqlCE As New SqlCeEngine(FixConn)

            Dim B As Boolean = SqlCE.Verify(VerifyOption.Enhanced)

            If Not B Then SqlCE.Repair(FixConn, RepairOption.RecoverCorruptedRows)

            Try
                SqlCE.Compact(FixConn)
            Catch
            End Try

            End Using

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' A missing file counts as success; only an exception gives False.
    ''' </summary>
    Function sFileDelete(ByVal FileN As String) As Boolean
        Try
            If System.IO.File.Exists(FileN) Then System.IO.File.Delete(FileN)
            Return True
        Catch
            Return False
        End Try
    End Function

    Function sFileCopy(ByVal FileN As String, ByVal NewFileN As String) As Boolean
        Try
            ' Copy overwrites NewFileN; a missing source is a no-op that still returns True.
            If System.IO.File.Exists(FileN) Then System.IO.File.Copy(FileN, NewFileN, True)
            Return True
        Catch
            Return False
        End Try
    End Function

    Function sFileMove(ByVal FileN As String, ByVal NewFileN As String) As Boolean
        Try
            If System.IO.File.Exists(FileN) Then
                ' File.Move fails when the destination exists, so the target is removed first; if
                ' that delete fails, the move throws and the result is False.
                sFileDelete(NewFileN)
                System.IO.File.Move(FileN, NewFileN)
            End If
            Return True
        Catch
            Return False
        End Try
    End Function

    Function sCreateDirectory(ByVal DirN As String) As Boolean
        Try
            If Not System.IO.Directory.Exists(DirN) Then
                System.IO.Directory.CreateDirectory(DirN)
            End If
            Return True
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Empties subdirectories and files first, since a non-recursive Directory.Delete needs the
    ''' folder empty; if anything inside stayed, that delete throws and the result is False.
    ''' </summary>
    Function sDeleteDirectory(ByVal DirN As String) As Boolean
        Try
            If System.IO.Directory.Exists(DirN) Then
                For Each tempdirs As String In System.IO.Directory.GetDirectories(DirN)
                    sDeleteDirectory(tempdirs)
                Next
                For Each tempfiles As String In System.IO.Directory.GetFiles(DirN)
                    sFileDelete(tempfiles)
                Next
                System.IO.Directory.Delete(DirN)
            End If
            Return True
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Moves only the top-level files of DirN into NewDirN, creating it if needed, and deletes DirN
    ''' only when every file moved. Returns True even when some files stayed; only an exception
    ''' gives False.
    ''' </summary>
    Function sMoveDirectory(ByVal DirN As String, ByVal NewDirN As String) As Boolean
        Try
            If System.IO.Directory.Exists(DirN) Then
                sCreateDirectory(NewDirN)
                Dim allMoved As Boolean = True
                For Each tempfiles As String In System.IO.Directory.GetFiles(DirN)
                    If Not sFileMove(tempfiles, NewDirN & "\" & System.IO.Path.GetFileName(tempfiles)) Then allMoved = False
                Next
                If allMoved Then sDeleteDirectory(DirN)
            End If
            Return True
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' DBDS is late-bound, so any object with a WriteXml(String) method is accepted; returns False
    ''' without writing when the target folder does not exist.
    ''' </summary>
    Public Function WriteXml(ByRef DBDS As Object, ByVal FileN As String) As Boolean
        Try
            If Not System.IO.Directory.Exists(System.IO.Path.GetDirectoryName(FileN)) Then Return False
            DBDS.WriteXml(FileN)
            Return True
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reads the first three lines of NomeFile and returns True only if the third contains Tab. On
    ''' a mismatch it shows the QWE(612) text and returns the default False. A file with fewer than
    ''' three lines makes LineInput throw, which ends in the Catch.
    ''' </summary>
    Public Function CheckCfg(ByVal NomeFile As String, ByVal Tab As String) As Boolean
        Dim Num As Integer = 0
        Try
            'LEGGO LA RIGA (apro il file)
            Num = FreeFile()
            FileOpen(Num, NomeFile, OpenMode.Input, OpenAccess.Read)
            Dim Lettura As String = ""
            Dim cont As Integer = 1
            Do
                Lettura = LineInput(Num)
                cont = cont + 1
            Loop While cont <= 3
            FileClose(Num)
            If Lettura.Contains(Tab) Then
                Return True
            Else
                MsgBox(QWE(612), MsgBoxStyle.Critical)
            End If
        Catch
            ' Closes the file if a number was obtained, then shows the exception text; the
            ' function still returns False.
            If Num <> 0 Then FileClose(Num)
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Function

    ''' <summary>
    ''' Switches the status bar to Marquee when asked, shows Msg in the status label when not empty,
    ''' and sets the wait cursor on every open form, with Refresh repainting each at once.
    ''' </summary>
    Public Sub CursorON(Optional ByVal ProgressBar As Boolean = False, Optional ByVal Msg As String = "")
        'SE RICHIESTO, MODIFICO PB
        If ProgressBar Then
            Form1.StatusPB.Style = ProgressBarStyle.Marquee
        End If

        If Msg <> "" Then
            Form1.StatusLabel.Text = Msg
        End If

        'IMPOSTO IL CURSORE CHE GIRA SU TUTTE LE FORM APERTE
        Try
            Dim ctrl As Form
            For Each ctrl In My.Application.OpenForms
                ctrl.Cursor = Cursors.WaitCursor
                ctrl.Refresh()
            Next
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Reverses CursorON: ProgressBar puts the bar back to Blocks at zero, Msg as True clears the
    ''' label, and Form1, its DGV grid and every open form get the default cursor. Here Msg is a
    ''' Boolean, unlike the text parameter of CursorON.
    ''' </summary>
    Public Sub CursorOFF(Optional ByVal ProgressBar As Boolean = False, Optional ByVal Msg As Boolean = False)
        'SE RICHIESTO, AZZERO PB
        If ProgressBar Then
            Form1.StatusPB.Style = ProgressBarStyle.Blocks
            Form1.StatusPB.Value = 0
        End If

        'SE RICHIESTO, AZZERO MSG
        If Msg Then
            Form1.StatusLabel.Text = ""
        End If

        Try
            Form1.Cursor = Cursors.Default
            Form1.DGV.Cursor = Cursors.Default
            'IMPOSTO IL CURSORE CHE GIRA SU TUTTE LE FORM APERTE
            Dim ctrl As Form
            For Each ctrl In My.Application.OpenForms
                ctrl.Cursor = Cursors.Default
                ctrl.Refresh()
            Next


        Catch
        End Try
    End Sub

End Module
