' Lets the operator browse, save and download stored plant state snapshots shown in the DGV_R
' grid. Selecting a grid row loads that snapshot into the form and switches it to a read-only
' viewing mode, while Button_RDB returns the form to the live configuration; both paths toggle the
' same set of panels and buttons. Button_LR polls the board one sample at a time with an
' increasing index, stores each new snapshot through SendStatoTo and persists the batch at the
' end, and B__LR_Stop ends that loop through the shared AbortRequest flag. Code that changes the
' grid detaches SelectionChanged first, so the refresh is not taken as the user picking a row.
Partial Public Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form

    Private Sub Button_Rec_Click(sender As System.Object, e As System.EventArgs) Handles Button_Rec.Click
        Try
            Dim DT As Date = CfgStato.DataOra
            ' The handler is detached while saving so the grid update does not trigger a row load,
            ' and it is reattached only after the selection has been cleared.
            RemoveHandler DGV_R.SelectionChanged, AddressOf DGV_R_SelectionChanged
            SendStatoTo("DB", True, True, 0, True)
            DGV_R.ClearSelection()
            AddHandler DGV_R.SelectionChanged, AddressOf DGV_R_SelectionChanged
            Try
                ' With no rows the index is -1 and the setter throws; the empty Catch keeps a
                ' successful save from being reported as a failure.
                DGV_R.FirstDisplayedScrollingRowIndex = DGV_R.RowCount - 1
            Catch
            End Try
            ' The button stays disabled until Label_DO's text changes again (see
            ' Label_DO_TextChanged).
            Button_Rec.Enabled = False
        Catch
            ' Any failure in the save is shown by flashing the date label red, with no message
            ' box.
            FlashControl(Label_DO, "Red", 0.5)
        End Try
    End Sub

    Private Sub ButtonRDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_RDB.Click, Button_RDB_A.Click
        DGV_R.ClearSelection()
        ' Reloads the general configuration and clears the displayed snapshot, then reverses the
        ' nine toggles made in DGV_R_SelectionChanged, putting the form back into live mode.
        LoadCfgGenFrom("DB", 0)
        SendCfgGenTo("FORM", 0, True)
        ClearStato()
        Button_Funz_OFF.Visible = True
        Button_Funz_RUN.Visible = True
        GroupBox1.Enabled = True
        Panel8.Enabled = True
        P_ChangeSlave.Enabled = True
        Button_RDB.Enabled = False
        Button_Del.Enabled = False
        Button_Rec.Enabled = False
        GroupBox16.Enabled = True
        Label23.Focus()
    End Sub

    Private Sub Label_DO_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_DO.TextChanged
        ' Saving is offered only in live mode, meaning no row is selected, and only while a date
        ' is shown; after a row is viewed SelectedRows.Count is 1, so the button stays off.
        Button_Rec.Enabled = ((DGV_R.SelectedRows.Count = 0) And (Label_DO.Text <> String.Empty))
    End Sub

    Private Sub DGV_R_RowPostPaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles DGV_R.RowPostPaint
        ' Under Mono a bound grid is rebuilt without RowsAdded: a painted row means there is one to export.
        B_Excel.Enabled = True
        ' Rows whose alarm count is above zero get a red date cell; the Else branch sets black
        ' explicitly so a repainted row that no longer has alarms loses the red.
        If (DGV_R.Item("AllarmiDGV", e.RowIndex).Value > 0) Then
            DGV_R.Rows(e.RowIndex).Cells("DataOraDGV").Style.ForeColor = Color.Red
        Else
            DGV_R.Rows(e.RowIndex).Cells("DataOraDGV").Style.ForeColor = Color.Black
        End If
    End Sub

    Private Sub DGV_R_RowsAdded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles DGV_R.RowsAdded
        B_Excel.Enabled = True
    End Sub

    Private Sub DGV_R_RowsRemoved(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DGV_R.RowsRemoved
        ' Export is disabled only once the last row has been removed.
        If (DGV_R.RowCount = 0) Then B_Excel.Enabled = False
    End Sub

    Private Sub DGV_R_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DGV_R.SelectionChanged
        ' Only a single selected row loads a snapshot; clearing the selection (count 0) leaves the
        ' form as it is.
        If DGV_R.SelectedRows.Count = 1 Then
            ' Column 0 holds the snapshot timestamp, which is used with the slave addresses as the
            ' key to fetch the full record.
            Dim datao As Date = DGV_R.SelectedRows.Item(0).Cells(0).Value
            Form1.TabStatoGestioneImpiantoTableAdapter.GetDataSlave(DS_Row_Stato, Ind_L1, Ind_L2, datao)
            LoadStatoFrom("DB", False)
            SendStatoTo("FORM", True, True, 0, True)
            GB_A.Text = QWE(55) & " (" & Label_DO.Text & ")"
            Button_Funz_OFF.Visible = False
            Button_Funz_RUN.Visible = False
            GroupBox1.Enabled = False
            Panel8.Enabled = False
            P_ChangeSlave.Enabled = False
            Button_RDB.Enabled = True
            Button_Del.Enabled = True
            Button_Rec.Enabled = False
            GroupBox16.Enabled = False
        End If
    End Sub

    Private Sub GroupBox1_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox1.EnabledChanged
        ' The forcing panels show only when the group is enabled and their checkbox is ticked;
        ' disabling the group hides both regardless of the checkboxes.
        If GroupBox1.Enabled Then
            Panel_Forz_OC1.Visible = CB_F4.Checked
            Panel_Forz_OC2.Visible = CB_F5.Checked
        Else
            Panel_Forz_OC1.Visible = False
            Panel_Forz_OC2.Visible = False
        End If
    End Sub

    Private Sub B__LR_Stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B__LR_Stop.Click
        ' Button_LR_Click checks this flag at the start of each sample and resets it when it
        ' finishes.
        AbortRequest = True
        B__LR_Stop.Visible = False
        PanelStop.Visible = False
    End Sub


    Private Sub Button_LR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_LR.Click

        ' A chosen start date must not be later than now and must not be earlier than the
        ' timestamp in the last grid row; either case exits before anything is locked.
        If DTPS.Checked = True Then
            If DTPS.Value > Now Then
                MsgBox(QWE(501), MsgBoxStyle.Critical)
                Exit Sub
            End If
            If DGV_R.RowCount > 0 Then
                If DTPS.Value < DGV_R.Rows(DGV_R.RowCount - 1).Cells(0).Value Then
                    MsgBox(QWE(501), MsgBoxStyle.Critical)
                    Exit Sub
                End If
            End If
        End If

        ' NoClose and the disabled controls block the form and grid while the download runs;
        ' End_SUB restores them on each labelled exit path.
        NoClose = True
        GroupBoxS.Enabled = False
        Panel8.Enabled = False
        P_ChangeSlave.Enabled = False
        Button_LR.Enabled = False
        RadioButton1.Enabled = False
        RadioButton2.Enabled = False
        Button_RDB.Enabled = False
        Button_Rec.Enabled = False
        Button_Del.Enabled = False
        B__LR_Stop.Visible = True
        PanelStop.Visible = False
        DGV_R.Enabled = False

        CursorON(True, QWE(356))

        ' The read type is 0 if neither radio button is checked; it is sent in the request, passed
        ' to SendStatoTo and compared with TipoLettura.
        Dim type_lett As Byte = 0
        If RadioButton1.Checked Then
            type_lett = 1
        ElseIf RadioButton2.Checked Then
            type_lett = 2
        End If

        ' Index of the sample requested from the board; it advances only after a successful reply,
        ' so a retry asks for the same sample again.
        Dim progressivo As Int16 = 0
        Dim nuovi_campioni As Int16 = 0
        Dim ultimo_campione As Date

Next_campione:
        If AbortRequest Then
            If nuovi_campioni > 0 Then
                RemoveHandler DGV_R.SelectionChanged, AddressOf DGV_R_SelectionChanged
                Form1.TabStatoGestioneImpiantoTableAdapter.FillOrdP(Me.DatabaseDataSet.TabStatoGestioneImpianto, CfgGen.IndSlave1, CfgGen.IndSlave2)
                DGV_R.ClearSelection()
                AddHandler DGV_R.SelectionChanged, AddressOf DGV_R_SelectionChanged
            End If
            CursorOFF(True, True)
            GoTo End_SUB
        End If

        ' Re-initialised each time execution passes here, which is once per sample, while TryAgain
        ' sits below it; each sample therefore gets one retry after Functions.Wait(1) before the
        ' read fails.
        Dim Cont As Boolean = True
TryAgain:
        ' Request payload: the master identifier, two address bytes (zeros on a direct
        ' connection), the read type and the 2-byte sample index.
        Functions.LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR = True Then
            DatiTX.Add(0)
            DatiTX.Add(0)
        Else
            DatiTX.Add(CfgGen.IndSlave1)
            DatiTX.Add(CfgGen.IndSlave2)
        End If
        DatiTX.Add(type_lett)
        Functions.LoadNumeric(progressivo, 2)

        If Not SendCommand(0, 9, False, False) Then
            ' An identifier check failure ends the read at once with its own message and no retry.
            If (ERROR_CODE.Contains("ErrCheckMatr")) Then
                CursorOFF(True, True)
                ShowMsgBoxError(QWE(81))
                GoTo End_SUB
            End If
GoErrAgain:
            If Cont = True Then
                Cont = False
                Functions.Wait(1)
                GoTo TryAgain
            Else
                GoTo ExitWithError
            End If
        Else
            progressivo += 1
            ' Bytes 3 to 8 all equal to 255 mark that the board has no more samples.
            If DatiRX(0)(3) = 255 Then
                If DatiRX(0)(4) = 255 Then
                    If DatiRX(0)(5) = 255 Then
                        If DatiRX(0)(6) = 255 Then
                            If DatiRX(0)(7) = 255 Then
                                If DatiRX(0)(8) = 255 Then
                                    GoTo Ciclo_completato
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' A reply is used only when it comes from the expected slave pair with 4 in byte 1;
            ' any other reply moves on to the next index.
            If DatiRX(0)(0) = Ind_L1 Then
                If DatiRX(0)(1) = 4 Then
                    If DatiRX(0)(2) = Ind_L2 Then
                        Try
                            ' Bytes 3 to 8 hold year, month, day, hour, minute and second; an
                            ' impossible date throws, and the empty Catch below skips that sample.
                            Dim year As Int32 = Functions.GetYear(DatiRX(0)(3), True)
                            Dim newDT As Date = New Date(year, DatiRX(0)(4), DatiRX(0)(5), DatiRX(0)(6), DatiRX(0)(7), DatiRX(0)(8))
                            If DTPS.Checked = True Then
                                ' The comparison is against the chosen day at midnight, so the
                                ' first sample dated before that day ends the read.
                                If newDT < DTPS.Value.Date Then
                                    GoTo Ciclo_completato
                                End If
                            End If
                            ' A timestamp equal to the previous sample's is skipped without
                            ' storing.
                            If newDT <> ultimo_campione Then ultimo_campione = newDT Else GoTo Next_campione
                            Dim DS() As DataRow
                            DS = Me.DatabaseDataSet.TabStatoGestioneImpianto.Select("DataOra = '" + newDT.ToString + "'")
                            ' If a sample of the same read type is already stored, the read ends
                            ' there; a stored sample of a different type is skipped and the loop
                            ' continues.
                            If (DS.Count > 0) Then
                                If (DS(0).Item("TipoLettura") = type_lett) Then
                                    GoTo Ciclo_completato
                                End If
                            Else
                                Form1.StatusLabel.Text = QWE(356) & "   " & newDT.ToLongDateString & " - " & newDT.ToLongTimeString
                                Try
                                    LoadStatoFrom("BOARD", True)
                                    RemoveHandler DGV_R.SelectionChanged, AddressOf DGV_R_SelectionChanged
                                    Try
                                        ' The handler is reattached in Finally so a failed save
                                        ' does not leave row selection disconnected; the failure
                                        ' itself goes to ExitWithError.
                                        SendStatoTo("DB", True, False, type_lett, True)
                                        DGV_R.Sort(DGV_R.Columns.Item("DataOraDGV"), System.ComponentModel.ListSortDirection.Ascending)
                                        DGV_R.ClearSelection()
                                    Finally
                                        AddHandler DGV_R.SelectionChanged, AddressOf DGV_R_SelectionChanged
                                    End Try
                                Catch
                                    GoTo ExitWithError
                                End Try
                                Try
                                    DGV_R.FirstDisplayedScrollingRowIndex = DGV_R.RowCount - 1
                                Catch
                                End Try
                                nuovi_campioni += 1
                            End If
                        Catch
                        End Try
                        GoTo Next_campione
                    End If
                End If
            End If
            GoTo Next_campione
        End If

Ciclo_completato:
        ' Update persists the new rows before FillOrd reloads Form1's table; with no new samples
        ' the database is not written.
        If nuovi_campioni > 0 Then
            Form1.TabStatoGestioneImpiantoTableAdapter.Update(Me.DatabaseDataSet.TabStatoGestioneImpianto)
            Form1.TabStatoGestioneImpiantoTableAdapter.FillOrd(Form1.DatabaseDataSet.TabStatoGestioneImpianto)
        End If
        ListSlave.Add(Ind_L1)
        ListSlave.Add(Ind_L2)
        Chiamata(180, "")
        CursorOFF(True, True)
        MsgBox(QWE(357) & vbNewLine & nuovi_campioni & " " & QWE(358), MsgBoxStyle.Information)
        GoTo End_SUB

ExitWithError:
        CursorOFF(True, True)
        ShowMsgBoxError(QWE(93))
        ' If rows were added before the error, the grid is reloaded from the database filtered by
        ' the slave pair, with the selection handler detached so the reload does not load a
        ' record.
        If nuovi_campioni > 0 Then
            RemoveHandler DGV_R.SelectionChanged, AddressOf DGV_R_SelectionChanged
            Form1.TabStatoGestioneImpiantoTableAdapter.FillOrdP(Me.DatabaseDataSet.TabStatoGestioneImpianto, CfgGen.IndSlave1, CfgGen.IndSlave2)
            DGV_R.ClearSelection()
            AddHandler DGV_R.SelectionChanged, AddressOf DGV_R_SelectionChanged
        End If

End_SUB:
        GroupBoxS.Enabled = True
        Panel8.Enabled = True
        P_ChangeSlave.Enabled = True
        Button_LR.Enabled = True
        RadioButton1.Enabled = True
        RadioButton2.Enabled = True
        DGV_R.Enabled = True
        ' Cleared here so the next download does not stop at its first sample.
        AbortRequest = False
        B__LR_Stop.Visible = False
        PanelStop.Visible = True
        NoClose = False
    End Sub

End Class
