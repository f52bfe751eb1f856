' Handles completion of the background workers that each report one installation, and also exports
' the grid to CSV and builds and applies the language menu. Each worker result either adds error
' text to a static buffer or becomes one DGV row, and every completion advances StatusPB. When
' StatusPB.Value reaches StatusPB.Maximum, one final pass runs for the whole batch: it shows the
' timing, offers to convert rows marked orange, refreshes menus and filters, and reports the
' collected errors. StatusPB.Maximum therefore has to equal the number of workers that will
' complete.
Imports System.ComponentModel
Imports System.Data.SqlServerCe
Imports System.IO
Imports System.Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The first finished batch builds the filter with LoadFilter. Every later batch only reapplies
    ''' it with SetFilter.
    ''' </summary>
    Dim LoadInstFirst As Boolean = True

    Friend WithEvents TabVaporeTableAdapter As lorvaDex.DatabaseDataSetTableAdapters.TabVaporeTableAdapter
    Friend WithEvents C3 As System.Windows.Forms.DataGridViewTextBoxColumn

    Private Sub BackgroundWorker_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' Both error results and data results count toward the progress value, so the final pass
        ' still runs when some workers fail.
        StatusPB.Value += 1
        StatusLabel.Text = QWE(2) & " " & StatusPB.Value & "/" & StatusPB.Maximum
        StatusStrip1.Refresh()
        ' Static, so error text builds up across all completions of a batch. It is cleared only
        ' after the final pass has shown it.
        Static str_Err As String
        If TypeOf e.Result Is String Then

            ' Appending to a Nothing string in VB yields just the new text, so the first error
            ' needs no setup.
            str_Err &= e.Result & vbNewLine
        Else
            ' A worker returns either an error String or this 21-element array. The index order
            ' must match the producer and the column order used in DGV.Rows.Add below.
            Dim X = DirectCast(e.Result, Object())
            Dim sPostazione = X(0)
            Dim sIDImpianto = X(1)
            Dim sNameImpianto = X(2)
            Dim sVersImpianto = X(3)
            Dim sAzienda = X(4)
            Dim iLanguage = X(5)
            Dim dtDataCon = X(6)
            Dim sstVerLng = X(7)
            Dim sfwVerLng = X(8)
            Dim bin_matr = X(9)
            Dim spl_type_page = X(10)
            Dim sLastDateImp = X(11)
            Dim sNamePdb = X(12)
            Dim bIO = X(13)
            Dim bo_Mod_Setpoint = X(14)
            Dim bJOB = X(15)
            Dim sInfo = X(16)
            Dim bHotFast = X(17)
            Dim dt = X(18)
            Dim sfw_type = X(19)

            ' The ID reported by the worker differs from the one GetID_I gives now, so the new ID
            ' is written into every table of that installation's .sdf. Each adapter is pointed at
            ' the file only for its UpdateIDMaster call, and its connection string is emptied
            ' again afterwards.
            If sIDImpianto <> GetID_I(sNameImpianto) Then
                Dim MasterFile As String = GetID_I(DirDB & "\" & sNameImpianto & ".sdf")
                Dim strIDDBMaster As String = "Data Source=" & DirDB & "\" & sNameImpianto & ".sdf"
                TabInstallazioneTableAdapter.Connection.ConnectionString = strIDDBMaster
                TabInstallazioneTableAdapter.UpdateIDMaster(MasterFile)
                TabInstallazioneTableAdapter.Connection.ConnectionString = ""
                TabAnagraficaMasterTableAdapter.Connection.ConnectionString = strIDDBMaster
                TabAnagraficaMasterTableAdapter.UpdateIDMaster(MasterFile)
                TabAnagraficaMasterTableAdapter.Connection.ConnectionString = ""
                TabSlaveTableAdapter.Connection.ConnectionString = strIDDBMaster
                TabSlaveTableAdapter.UpdateIDMaster(MasterFile)
                TabSlaveTableAdapter.Connection.ConnectionString = ""
                TabMasterBririzoTableAdapter.Connection.ConnectionString = strIDDBMaster
                TabMasterBririzoTableAdapter.UpdateIDMaster(MasterFile)
                TabMasterBririzoTableAdapter.Connection.ConnectionString = ""
                TabCaldaiaTableAdapter.Connection.ConnectionString = strIDDBMaster
                TabCaldaiaTableAdapter.UpdateIDMaster(MasterFile)
                TabCaldaiaTableAdapter.Connection.ConnectionString = ""
                TabVaporeTableAdapter.Connection.ConnectionString = strIDDBMaster
                TabVaporeTableAdapter.UpdateIDMaster(MasterFile)
                TabVaporeTableAdapter.Connection.ConnectionString = ""
                TabSlaveBririzoTableAdapter.Connection.ConnectionString = strIDDBMaster
                TabSlaveBririzoTableAdapter.UpdateIDMaster(MasterFile)
                TabSlaveBririzoTableAdapter.Connection.ConnectionString = ""
                TabGestioneImpiantoTableAdapter.Connection.ConnectionString = strIDDBMaster
                TabGestioneImpiantoTableAdapter.UpdateIDMaster(MasterFile)
                TabGestioneImpiantoTableAdapter.Connection.ConnectionString = ""
                TabUsciteGestioneImpiantoTableAdapter.Connection.ConnectionString = strIDDBMaster
                TabUsciteGestioneImpiantoTableAdapter.UpdateIDMaster(MasterFile)
                TabUsciteGestioneImpiantoTableAdapter.Connection.ConnectionString = ""

                ' The row then shows the ID that was just written, not the one the worker
                ' reported.
                sIDImpianto = MasterFile
            End If
            ' The station no longer matches, so the .sdf is renamed to the name from GetSdfName
            ' and the row uses the new name. Any exception leaves the old name in place, with no
            ' message.
            If sPostazione <> GetID_E(sNameImpianto) Then

                Try
                    Dim nome As String = GetSdfName(sPostazione, sIDImpianto)
                    sFileMove(DirDB & "\" & sNameImpianto & ".sdf", DirDB & "\" & nome & ".sdf")
                    sNameImpianto = nome
                Catch

                End Try

            End If
            Dim sModello As String = ""
            ' The numeric code picks the model text shown in the grid. For example, 3 gives
            ' "JALNELOR", and an unlisted code leaves an empty string.
            Select Case iLanguage
                Case 1
                    sModello = "BRIRIZO"
                Case 2
                    sModello = QWE(4)
                Case 3
                    sModello = "JALNELOR"
                Case 8
                    sModello = QWE(551)
                Case 11
                    sModello = "HWETERM"
            End Select
            Dim sBloccoTopoint As String = QWE(5)
            ' This text is what the final pass compares column C7 against to decide whether
            ' smnuAttiva is enabled.
            If bo_Mod_Setpoint > 0 Then
                sBloccoTopoint = QWE(210)
            End If
            ' The values follow the grid's column order, not the array order: dt (X(18)) comes
            ' seventh and sfw_type comes before sNamePdb. X(20) and the raw flags are not shown
            ' and are kept in cell Tags instead.
            DGV.Rows.Add(sPostazione, sIDImpianto, sNameImpianto, sVersImpianto, sAzienda, sModello, dt, dtDataCon, sstVerLng, sfwVerLng, bin_matr, spl_type_page, sLastDateImp, sfw_type, sNamePdb, bIO, sBloccoTopoint, bJOB, sInfo)
            DGV.Rows(DGV.RowCount - 1).Cells("C10").Tag = X(20)
            ' C7 displays text, while its Tag keeps the flag as a Boolean.
            DGV.Rows(DGV.RowCount - 1).Cells("C7").Tag = CBool(bo_Mod_Setpoint)
            ' C6 displays the model name, while its Tag keeps the numeric code it came from.
            DGV.Rows(DGV.RowCount - 1).Cells("C6").Tag = iLanguage
            ' The orange colour is the only marker the final pass uses to find these rows again,
            ' through the back colour of cell C1.
            If CBool(bHotFast) Then
                Call SetDGVRowColor(DGV.Rows(DGV.RowCount - 1), Color.Orange)
            End If
        End If

        ' Reached once per batch, on the completion that fills the progress bar.
        If StatusPB.Value = StatusPB.Maximum Then
            stw.Stop()
            StatusLabel.Text = stw.ElapsedMilliseconds.ToString + " ms"
            ' Resetting zeroes the stopwatch, so the next batch reports only its own time.
            stw.Reset()
            DGV.ClearSelection()

            StatusPB.Value = 0
            Cursor = Cursors.Default
            Application.DoEvents()

#Region "Stato Hot Fast"
            '##################################################
            'GESTIONE HOT FAST
            Dim iListRow As New List(Of UInt16)
            Dim iListNameIMP As New List(Of String)
            ' Collects the grid index and the C3 value of each orange row. The two lists stay
            ' parallel, so item k of one belongs to item k of the other.
            For i = 1 To DGV.RowCount
                If DGV.Rows(i - 1).Cells("C1").Style.BackColor = Color.Orange Then
                    iListRow.Add(i - 1)
                    iListNameIMP.Add(DGV.Rows(i - 1).Cells("C3").Value)
                End If

            Next

            If iListRow.Count > 0 Then
                DGV.Height = Me.Height - DGV.Top - StatusStrip1.Height - 35
                Dim strNameIMP As String = ""
                For i = 1 To iListNameIMP.Count

                    strNameIMP &= iListNameIMP.Item(i - 1) & ", "
                Next
                ' Strips the final ", ". For example, "A, B, " becomes "A, B". This is only
                ' reached with at least one name, so the length is at least 2.
                strNameIMP = strNameIMP.Remove(strNameIMP.Length - 2)
                Dim strERR As String = ""
                ' On Yes, each marked installation goes through ConvDB. A success turns its row
                ' white, and a failure adds its name to strERR for one summary message.
                If MsgBox(QWE(48) & vbNewLine & strNameIMP & vbNewLine & QWE(49), MsgBoxStyle.YesNo Or _
                          MsgBoxStyle.Question Or MsgBoxStyle.Critical) = MsgBoxResult.Yes Then
                    StatusLabel.Text = ""
                    StatusPB.Maximum = iListRow.Count

                    Cursor = Cursors.WaitCursor
                    Application.DoEvents()
                    For ii = 1 To iListNameIMP.Count

                        StatusLabel.Text = QWE(50) & iListNameIMP.Item(ii - 1)
                        Application.DoEvents()
                        If ConvDB(iListNameIMP.Item(ii - 1)) Then
                            SetDGVRowColor(DGV.Rows(iListRow.Item(ii - 1)), Color.White)
                            Application.DoEvents()
                        Else
                            strERR &= (iListNameIMP.Item(ii - 1)) & vbNewLine
                        End If
                        StatusPB.Value += 1
                    Next
                    StatusPB.Value = 0
                    Cursor = Cursors.Default
                    StatusLabel.Text = ""

                    Application.DoEvents()
                    If strERR <> "" Then
                        MsgBox(QWE(51) & vbNewLine & strERR, MsgBoxStyle.Critical)

                    End If
                End If
                ' Rows still orange at this point were either declined or failed to convert, and
                ' they are hidden. Converted rows are white now and stay visible.
                For i = DGV.RowCount - 1 To 0 Step -1
                    If DGV.Rows(i).Cells("C1").Style.BackColor = Color.Orange Then
                        DGV.Rows(i).Visible = False
                        DGV.ClearSelection()
                    End If
                Next
            End If
            '##################################################

#End Region
            ' Enabled only when some row's C7 shows the same text set when bo_Mod_Setpoint > 0.
            smnuAttiva.Enabled = False
            For i = 1 To DGV.RowCount
                If (DGV.Rows(i - 1).Cells("C7").Value = QWE(210)) Then
                    smnuAttiva.Enabled = True
                    Exit For
                End If
            Next
            MenuStrip1.Enabled = True
            DGV.Enabled = True
            DGV.ScrollBars = ScrollBars.None
            DGV.ScrollBars = ScrollBars.Vertical
            If LoadInstFirst Then
                LoadFilter()
                LoadInstFirst = False
            Else
                SetFilter()
            End If

            ' ListB and ListF are walked with the same index, so ListF needs at least as many
            ' items as ListB.
            For i = 1 To ListB.Count
                ListB.Item(i - 1).BringToFront()
                ListF.Item(i - 1).BringToFront()
            Next
            DGV.Height = Me.Height - DGV.Top - StatusStrip1.Height - 35
            Me.Cursor = Cursors.Default
            ' Shown only if some worker returned a String. It is then reset so the next batch
            ' starts with no errors.
            If str_Err IsNot Nothing Then
                MsgBox(str_Err, MsgBoxStyle.Critical, QWE(613))

            End If
            str_Err = Nothing
        End If
        ' The sender is the worker that finished, and it is disposed after its single result is
        ' handled.
        sender.Dispose()
        sender = Nothing
    End Sub

    ''' <summary>
    ''' Builds a semicolon-separated text: a header of visible column titles, then one line per
    ''' visible row with visible cells only. Every field, including the last one, is followed by
    ''' ";".
    ''' </summary>
    Private Sub SmnuEsporta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SmnuEsporta.Click
        Dim strx As String = ""
        For Each hc As DataGridViewColumn In DGV.Columns
            If hc.Visible Then
                strx &= hc.HeaderText & ";"
            End If
        Next
        For Each row As DataGridViewRow In DGV.Rows
            If row.Visible Then
                strx &= vbNewLine
                For Each cell As DataGridViewCell In row.Cells
                    If cell.Visible Then
                        ' The formatting depends on the value's type name. A Nothing value becomes
                        ' "", which is of type String and so appends nothing.
                        Select Case If(cell.Value, "").GetType.Name
                            Case "DataGridViewImageCell", "Bitmap"
                                ' Image cells are exported from their Tag. A one-character Tag
                                ' gives M alone, and a two-character Tag gives M then S. For
                                ' example, "10" gives "M=OK S=KO". Any other Tag gives nine
                                ' spaces, the same width as "M=OK     ".
                                Select Case cell.Tag
                                    Case "0"
                                        strx &= "M=KO     "
                                    Case "1"
                                        strx &= "M=OK     "
                                    Case "00"
                                        strx &= "M=KO S=KO"
                                    Case "01"
                                        strx &= "M=KO S=OK"
                                    Case "10"
                                        strx &= "M=OK S=KO"
                                    Case "11"
                                        strx &= "M=OK S=OK"
                                    Case Else
                                        strx &= "         "
                                End Select
                            Case "String"
                                strx &= cell.Value
                            Case Else
                                strx &= cell.Value.ToString
                        End Select
                        strx &= ";"
                    End If
                Next
            End If
        Next

        SaveFileDialog1.Filter = "Csv document (*.csv)|*.csv"
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim x = SaveFileDialog1.FileName
            Try
                ' Encoding.UTF8 makes WriteAllText start the file with a byte order mark. Any
                ' write failure is shown to the user, and nothing is retried.
                File.WriteAllText(x, strx, Encoding.UTF8)
            Catch
                MsgBox(Err.Description, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' One Lingue item per DirLNG\*.lng, named after its file (SetMessages opens DirLNG\<Text>.lng).
    ''' A file that fails LanguageOK is listed disabled, so LoadINI never picks it.
    ''' </summary>
    Private Sub CreateMnuLanguage()
        ' Sorting makes the menu follow file-name order.
        Dim Files() As String = IO.Directory.GetFiles(DirLNG, "*.lng")
        Array.Sort(Files)
        For Each F As String In Files
            Dim Item As New ToolStripMenuItem(IO.Path.GetFileNameWithoutExtension(F))
            Item.Enabled = LanguageOK(F)
            AddHandler Item.Click, AddressOf smnuLanguage_Click
            mnuLanguage.DropDownItems.Add(Item)
        Next
    End Sub

    ''' <summary>
    ''' The sender is either a language name passed as a String or a clicked menu item, whose Text
    ''' is used. In both cases the value becomes Language before anything else.
    ''' </summary>
    Public Sub smnuLanguage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim FormBef As Form = Nothing
        isITALY = False
        Dim l As String = ""
        Try
            If TypeOf sender Is String Then
                l = sender
            Else
                l = sender.text
            End If
            Language = l
            ' The most recently opened form is remembered so it can be focused again once the
            ' messages have been reloaded. If no form is open, the Catch falls back to the current
            ' Language.
            FormBef = My.Application.OpenForms.Item(My.Application.OpenForms.Count - 1)
        Catch
            l = Language
        End Try

        ' Items are accessed late-bound by name. Every item whose text equals l is checked and all
        ' others are unchecked, so an unknown name leaves none checked. isITALY is True only for
        ' "Italiano", and a name without a Case here keeps Label1's previous image.
        For Each i In mnuLanguage.DropDownItems
            If i.text = l Then
                i.checked = True
                Select Case l
                    Case "Italiano"
                        isITALY = True
                        Label1.Image = My.Resources.Ita
                        Label1.Visible = True
                    Case "English"
                        Label1.Image = My.Resources.Eng
                        Label1.Visible = True
                    Case "Español"
                        Label1.Image = My.Resources.Spa
                        Label1.Visible = True
                    Case "Francais"
                        Label1.Image = My.Resources.Fra
                        Label1.Visible = True
                    Case "Russian"
                        Label1.Image = My.Resources.Rus
                        Label1.Visible = True
                    Case "Roman"
                        Label1.Image = My.Resources.Rom
                        Label1.Visible = True
                    Case "Polski"
                        Label1.Image = My.Resources.Pol
                        Label1.Visible = True
                    Case "Portugues"
                        Label1.Image = My.Resources.Por
                        Label1.Visible = True
                    Case "Deutsch"
                        Label1.Image = My.Resources.Ger
                        Label1.Visible = True
                End Select
            Else
                i.checked = False
            End If
        Next

        ' The choice is saved first, and then SetMessages loads DirLNG\<l>.lng.
        Call SaveINI()
        SetMessages(l)
        Try
            ' An empty Catch covers the case where FormBef is still Nothing.
            FormBef.Focus()
        Catch
        End Try
    End Sub


End Class
