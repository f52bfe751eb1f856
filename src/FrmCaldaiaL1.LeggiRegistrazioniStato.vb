' Reads boiler state records from a board over a request/reply link, then shows them on the form
' and stores them in the database table. Each exchange fills DatiTX with the master serial, two
' address bytes and command arguments, and calls SendCommand. It then reads the reply from
' DatiRX(0), whose first and third bytes are checked against the expected addresses. B__L_Click
' reads the current state, B__LR_Click walks the board's stored records by index into
' TabStatoCaldaia, and ButtonInviaFunz_Click sends a function setting and then rereads the state.
' The handlers set NoClose before talking to the board and clear it on every exit path, while
' B__LR_Stop_Click only raises AbortRequest, which the download loop polls.
Partial Public Class FrmCaldaiaL1
    Inherits System.Windows.Forms.Form

#Region "FUNZIONI BASE"

    ''' <summary>
    ''' Joins the items in display order, one per line, then cuts the CRLF after the last item:
    ''' items "A" and "B" give "A" CRLF "B", and an empty list gives an empty string.
    ''' </summary>
    Private Function GetListBox(ByVal LB As ListBox) As String
        '
        GetListBox = ""
        For ib As Integer = 1 To LB.Items.Count
            GetListBox &= LB.Items.Item(ib - 1) & vbCrLf
        Next
        ' The guard keeps Remove from getting a negative start when there are no items.
        If GetListBox <> "" Then GetListBox = GetListBox.Remove(GetListBox.Length - 2)
        '
    End Function

#End Region

#Region "FUNZIONI AGGIUNTIVE"

    ''' <summary>
    ''' Stato is tested as a bit mask: Stato = 6 gives 6 And 2 = 2, which is non-zero, so the burner
    ''' counts as on and the text comes from TipoBruciatore and Stadio_Modulazione; Stato = 5 gives
    ''' 0 and returns "OFF".
    ''' </summary>
    Private Function GetPanelBlocks() As String
        '
        GetPanelBlocks = ""
        '
        If (CfgStato.Stato And &H2) Then
            '
            Select Case CfgStato.TipoBruciatore
                Case 0
                    GetPanelBlocks = "1/1"
                    Exit Function
                ' Stadio_Modulazione is zero-based, so stage 0 shows "1/2" and stage 1 shows
                ' "2/2"; any other stage shows "error".
                Case 1, 2
                    Select Case CfgStato.Stadio_Modulazione
                        Case 0
                            GetPanelBlocks = "1/2"
                            Exit Function
                        Case 1
                            GetPanelBlocks = "2/2"
                            Exit Function
                        Case Else
                            GetPanelBlocks = "error"
                            Exit Function
                    End Select
                ' Same zero-based stage rule over three stages: 2 shows "3/3".
                Case 3
                    Select Case CfgStato.Stadio_Modulazione
                        Case 0
                            GetPanelBlocks = "1/3"
                            Exit Function
                        Case 1
                            GetPanelBlocks = "2/3"
                            Exit Function
                        Case 2
                            GetPanelBlocks = "3/3"
                            Exit Function
                        Case Else
                            GetPanelBlocks = "error"
                            Exit Function
                    End Select
                ' The stage is shown as a percentage, e.g. 75 gives "75%"; any value above 100
                ' shows "error".
                Case 4, 5
                    If CfgStato.Stadio_Modulazione <= 100 Then
                        GetPanelBlocks = CfgStato.Stadio_Modulazione & "%"
                        Exit Function
                    Else
                        GetPanelBlocks = "error"
                        Exit Function
                    End If
                ' An unknown burner type returns the initial empty result rather than "error".
                Case Else

                    Exit Function
            End Select
            '
        Else
            GetPanelBlocks = "OFF"
            Exit Function
        End If
        '
    End Function

    ''' <summary>
    ''' Only raises the abort request; the download loop in B__LR_Click checks AbortRequest at the
    ''' start of each pass, and that handler clears it again when it ends.
    ''' </summary>
    Private Sub B__LR_Stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B__LR_Stop.Click
        '
        AbortRequest = True
        B__LR_Stop.Visible = False
        PanelStop.Visible = False
        '
    End Sub

    Private Sub B__LR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B__LR.Click
        '
        If DTPS.Checked Then
            ' The chosen day may not lie in the future, nor before the value in the first cell of
            ' the grid's last row; the grid is kept sorted ascending by DataOraDGV during
            ' downloads.
            If DTPS.Value > Now OrElse (DGV_R.RowCount > 0 AndAlso DTPS.Value < DGV_R.Rows(DGV_R.RowCount - 1).Cells(0).Value) Then
                MsgBox(QWE(501), MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
                Exit Sub
            End If
        End If
        '
        NoClose = True
        '
        B__M.Enabled = False
        B__L.Enabled = False
        GroupBoxS.Enabled = False
        B__R.Enabled = False
        DGV_R.ClearSelection()
        DGV_R.Enabled = False
        B__LR.Enabled = False
        RadioButton1.Enabled = False
        RadioButton2.Enabled = False
        B__LR_Stop.Visible = True
        PanelStop.Visible = False
        P_ChangeSlave.Enabled = False
        '
        CursorON(True, QWE(356))
        '
        Dim ToDate As Date
        Dim i As Short
        Dim idx As Short
        Dim filter As String
        Dim datarows() As System.Data.DataRow

        ' Reading type sent to the board and stored with each record: 1 or 2 from the radio
        ' buttons, 0 if neither is checked.
        Dim Stato As Byte = 0
        If RadioButton1.Checked Then
            Stato = 1
        ElseIf RadioButton2.Checked Then
            Stato = 2
        End If
        '
        i = 0
        ' i is the board record index to request next and rises after every reply; idx counts
        ' records actually saved; ToDate holds the last timestamp seen and starts at the Date
        ' default, so the first record never matches it.
        idx = 0
        ToDate = Nothing
        While True
            ' On abort, records already saved are reloaded into the table, filtered by the slave
            ' addresses; SelectionChanged is detached so the refill does not run the grid handler.
            If AbortRequest Then
                '
                If idx > 0 Then
                    '
                    RemoveHandler DGV_R.SelectionChanged, AddressOf DGV_R_SelectionChanged
                    '
                    Try
                        Form1.TabStatoCaldaiaTableAdapter.FillOrdP(DatabaseDataSet.TabStatoCaldaia, Cfg.IndSlave1, Cfg.IndSlave2)
                        LoadCfgAlmFrom("DB")
                    Catch ex As Exception
                    End Try
                    '
                    DGV_R.ClearSelection()
                    AddHandler DGV_R.SelectionChanged, AddressOf DGV_R_SelectionChanged
                    '
                End If
                '
                CursorOFF(True, True)
                GoTo A4
            Else
                ' Flag allows one retry per record: the first failure that is not a serial error
                ' waits and resends, and the second goes to A3.
                Dim Flag As Boolean = True
                While True
                    '
                    LoadString(MATRICOLA_MASTER, 7)
                    If CONN_DIR Then
                        DatiTX.Add(0)
                        DatiTX.Add(0)
                    Else
                        DatiTX.Add(Cfg.IndSlave1)
                        DatiTX.Add(Cfg.IndSlave2)
                    End If
                    DatiTX.Add(Stato)
                    LoadNumeric(i, 2)
                    If SendCommand(0, 9, False, False) = True Then
                        Exit While
                    Else
                        ' A serial check error ends the download at once, without the retry.
                        If ERROR_CODE.Contains("ErrCheckMatr") Then
                            CursorOFF(True, True)
                            ShowMsgBoxError(QWE(81))
                            GoTo A4
                        Else
                            'if timeout
                            If Flag Then
                                Flag = False
                                Wait(1)
                            Else
                                GoTo A3
                            End If
                        End If
                    End If
                End While
                '
                i += 1
                '
                If DatiRX(0)(3) = &HFF AndAlso DatiRX(0)(4) = &HFF AndAlso DatiRX(0)(5) = &HFF AndAlso DatiRX(0)(6) = &HFF AndAlso DatiRX(0)(7) = &HFF AndAlso DatiRX(0)(8) = &HFF Then
                    ' All six timestamp bytes at &HFF mean no further record, so the loop ends
                    ' normally.
                    Exit While
                Else
                    ' A reply from other addresses, or with a second byte other than 3, is skipped
                    ' without saving; i has already risen, so the next index is still requested.
                    If (DatiRX(0)(0) = Ind_L1) AndAlso (DatiRX(0)(1) = 3) AndAlso (DatiRX(0)(2) = Ind_L2) Then
                        Try
                            ' Bytes 3 to 8 are year, month, day, hour, minute and second; invalid
                            ' values make the DateTime constructor throw, and the Catch below just
                            ' drops that record.
                            Dim anno As Integer = GetYear(DatiRX(0)(3), True)
                            Dim mese As Integer = DatiRX(0)(4)
                            Dim giorno As Integer = DatiRX(0)(5)
                            Dim ora As Integer = DatiRX(0)(6)
                            Dim minuto As Integer = DatiRX(0)(7)
                            Dim secondo As Integer = DatiRX(0)(8)
                            '
                            Dim CurrDate As Date = New DateTime(anno, mese, giorno, ora, minuto, secondo)
                            '
                            If DTPS.Checked Then
                                ' Taking only the date part drops the time, so every
                                ' record from the chosen day is kept. Reading stops at the first
                                ' record older than midnight of that day.
                                If CurrDate < DTPS.Value.Date Then
                                    Exit While
                                End If
                            End If
                            '
                            If CurrDate = ToDate Then
                                ' Consecutive replies with the same timestamp store only the
                                ' first.
                                GoTo A2
                            Else
                                ToDate = CurrDate
                            End If
                            '
                            filter = "DataOra = '" & CurrDate.ToString & "'"
                            ' Looks for an already stored row whose DataOra matches the
                            ' timestamp's text form.
                            datarows = DatabaseDataSet.TabStatoCaldaia.Select(filter)
                            '
                            If datarows.Count > 0 Then
                                ' A stored row of the same reading type ends the download; a row
                                ' of a different type leaves the table untouched and only this
                                ' board record is skipped.
                                If datarows(0)("TipoLettura") = Stato Then
                                    Exit While
                                Else
                                    GoTo A2
                                End If
                                '
                            End If
                            '
                            Form1.StatusLabel.Text = QWE(356) & "   " & CurrDate.ToLongDateString & " - " & CurrDate.ToLongTimeString
                            ' The reply is parsed into the state, then added to the database table
                            ' tagged with reading type Stato.
                            LoadStatoFrom("BOARD")
                            '
                            RemoveHandler DGV_R.SelectionChanged, AddressOf DGV_R_SelectionChanged
                            ' The grid handler stays detached while the row is added and the grid
                            ' is resorted, so these changes do not run DGV_R_SelectionChanged.
                            SendStatoTo("DB", False, Stato, True)
                            '
                            DGV_R.Sort(DGV_R.Columns("DataOraDGV"), System.ComponentModel.ListSortDirection.Ascending)
                            DGV_R.ClearSelection()
                            '
                            AddHandler DGV_R.SelectionChanged, AddressOf DGV_R_SelectionChanged
                            If DGV_R.RowCount > 0 Then
                                ' Scrolling to the last row keeps the newest position of the
                                ' ascending sort in view.
                                DGV_R.FirstDisplayedScrollingRowIndex = DGV_R.RowCount - 1
                            End If
                            '
                            idx += 1
                        Catch
                            ' Removing before adding leaves exactly one subscription, whether or
                            ' not the exception came after the handler was detached above.
                            RemoveHandler DGV_R.SelectionChanged, AddressOf DGV_R_SelectionChanged
                            AddHandler DGV_R.SelectionChanged, AddressOf DGV_R_SelectionChanged
                        End Try
                    End If
                End If
A2:
            End If
        End While
        '
        If idx > 0 Then
            ' Saved rows are written with Update only after a normal end of the loop, then Form1's
            ' table is reloaded; a database failure goes to ErrorDB and the count is still
            ' reported.
            Try
                Form1.TabStatoCaldaiaTableAdapter.Update(DatabaseDataSet.TabStatoCaldaia)
                Form1.TabStatoCaldaiaTableAdapter.FillOrd(Form1.DatabaseDataSet.TabStatoCaldaia)
            Catch
                'QUERY SU DB non effettuata
                ErrorDB("")
            End Try
            '
            LoadCfgAlmFrom("DB")
        End If
        '
        Chiamate.ListSlave.Add(Ind_L1)
        Chiamate.ListSlave.Add(Ind_L2)
        ' Both addresses are queued and Chiamata runs with 180 after every normal end, even when
        ' no record was saved.
        Chiamate.Chiamata(180, "")
        '
        CursorOFF(True, True)
        ' The message shows idx, the records saved, not the indexes read.
        MsgBox(QWE(357) & vbCrLf & CStr(idx) & " " & QWE(358), MsgBoxStyle.Information)
        '
        GoTo A4
        '
A3:     '
        ' A3 is reached after two failed sends for one record; records saved before the failure
        ' are reloaded as on abort.
        CursorOFF(True, True)
        ShowMsgBoxError(QWE(93))
        '
        If idx > 0 Then
            RemoveHandler DGV_R.SelectionChanged, AddressOf DGV_R_SelectionChanged
            Try
                Form1.TabStatoCaldaiaTableAdapter.FillOrdP(DatabaseDataSet.TabStatoCaldaia, Cfg.IndSlave1, Cfg.IndSlave2)
                LoadCfgAlmFrom("DB")
            Catch
            End Try
            '
            DGV_R.ClearSelection()
            AddHandler DGV_R.SelectionChanged, AddressOf DGV_R_SelectionChanged
        End If
        '
A4:     '
        ' A4 is the shared exit: it restores the controls, clears AbortRequest so the next
        ' download starts unaborted, and releases NoClose.
        B__M.Enabled = True
        B__L.Enabled = True
        B__LR.Enabled = True
        GroupBoxS.Enabled = True
        DGV_R.Enabled = True
        B__LR_Stop.Visible = False
        PanelStop.Visible = True
        RadioButton1.Enabled = True
        RadioButton2.Enabled = True
        P_ChangeSlave.Enabled = True
        AbortRequest = False
        NoClose = False
        '
    End Sub

    ''' <summary>
    ''' Reads the board's current state with command 9, checks the reply's addresses against the
    ''' labels, and rereads the board configuration with command 10 when the digital inputs differ,
    ''' before pushing state and configuration to the form and database.
    ''' </summary>
    Private Sub B__L_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B__L.Click
        '
        NoClose = True
        '
        B__M.Enabled = False
        B__L.Enabled = False
        GroupBox3.Enabled = False
        GroupBox19.Enabled = False
        B_Restart.Enabled = False
        GB_Rec.Enabled = False
        P_ChangeSlave.Enabled = False
        '
        CursorON(True, QWE(270))
        '
        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then
            DatiTX.Add(0)
            DatiTX.Add(0)
        Else
            DatiTX.Add(Cfg.IndSlave1)
            DatiTX.Add(Cfg.IndSlave2)
        End If
        ' Reading type 0 and record index 0, the same layout the download loop uses.
        DatiTX.Add(0)
        DatiTX.Add(0)
        DatiTX.Add(0)
        If SendCommand(0, 9, False, False) = True Then
            '
            CursorOFF(True, True)
            ' 
            If CStr(DatiRX(0)(0)) = L_IB1.Text AndAlso CStr(DatiRX(0)(2)) = L_IB2.Text Then
                'arrivata risposta e ind corretti
                '
                LoadStatoFrom("BOARD")
                ' A difference in InDigitali between the state just read and the stored
                ' configuration triggers the configuration read.
                If CfgStato.InDigitali <> Cfg.InDigitali Then
                    'qui invio comando di configurazione
                    '
                    LoadString(MATRICOLA_MASTER, 7)
                    If CONN_DIR Then
                        DatiTX.Add(0)
                        DatiTX.Add(0)
                    Else
                        DatiTX.Add(Cfg.IndSlave1)
                        DatiTX.Add(Cfg.IndSlave2)
                    End If
                    If SendCommand(0, 10, False, False) = True Then    'se risposta ok
                        LoadCfgFrom("BOARD")
                        ' After LoadCfgFrom, InDigitali and the four input descriptions are
                        ' overwritten from the state reply, so the state wins over the
                        ' configuration reply for these fields.
                        If Cfg.InDigitali <> CfgStato.InDigitali Then
                            Cfg.InDigitali = CfgStato.InDigitali
                        End If
                        If Cfg.DescrizioneInNTC <> CfgStato.DescrizioneInNTC Then
                            Cfg.DescrizioneInNTC = CfgStato.DescrizioneInNTC
                        End If
                        If Cfg.DescrizioneInPT2 <> CfgStato.DescrizioneInPT2 Then
                            Cfg.DescrizioneInPT2 = CfgStato.DescrizioneInPT2
                        End If
                        If Cfg.DescrizioneInPT3 <> CfgStato.DescrizioneInPT3 Then
                            Cfg.DescrizioneInPT3 = CfgStato.DescrizioneInPT3
                        End If
                        If Cfg.DescrizioneIn010V <> CfgStato.DescrizioneIn010V Then
                            Cfg.DescrizioneIn010V = CfgStato.DescrizioneIn010V
                        End If
                        SendCfgTo("FORM", True)
                        SendCfgAlmTo("FORM", True)
                        ' Database writes run only when the database exists; RefreshData also
                        ' needs a connection through slaves.
                        If DB_Exist Then
                            SendCfgTo("DB", True)
                            SendCfgAlmTo("DB", True)
                            If CONN_DIR = False Then
                                RefreshData(Ind_L1, Ind_L2, True)
                            End If
                            RefreshData_DB(True)
                        End If
                        SendStatoTo("FORM", True, 0, True)
                    Else
                        GoTo A1
                    End If
                Else
                    '
                    SendStatoTo("FORM", True, 0, True)
                    '
                    SendCfgAlmTo("FORM", True)
                    If DB_Exist Then
                        SendCfgAlmTo("DB", True)
                    End If
                    '
                End If
                '
                If Ind_L1 > 0 OrElse Ind_L2 > 0 Then
                    '
                    Chiamate.ListSlave.Add(Ind_L1)
                    Chiamate.ListSlave.Add(Ind_L2)
                    '
                End If
                ' Addresses are queued only when at least one is non-zero, but Chiamata(180) runs
                ' in both cases.
                Chiamate.Chiamata(180, "")
                FlashBorder(GroupBoxS, "Lime", 5, 0.5D)
            Else
                ' On an address mismatch the message names each side that differs, with the
                ' address actually received.
                Dim TMP As String = ""
                '
                If CStr(DatiRX(0)(0)) <> L_IB1.Text Then
                    TMP = QWE(252) & ": " & CStr(DatiRX(0)(0)) & " !" & vbCrLf
                End If
                If CStr(DatiRX(0)(2)) <> L_IB2.Text Then
                    TMP &= QWE(253) & ": " & CStr(DatiRX(0)(2)) & " !"
                End If
                MsgBox(QWE(271) & vbCrLf & TMP, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
            End If
            '
            DGV_R.ClearSelection()
            ' Runs after any state reply, whether or not the addresses matched.
            B__R.Enabled = True
            '
        Else
            GoTo A1
        End If
        GoTo A2
' A1 handles a failed command 9 or 10; A2 is the shared exit that restores the controls and
' releases NoClose.
A1:     '
        CursorOFF(True, True)
        ShowMsgBoxError(QWE(272))
        '
A2:     '
        B__M.Enabled = True
        B__L.Enabled = True
        GroupBox3.Enabled = True
        GroupBox19.Enabled = True
        B_Restart.Enabled = True
        GB_Rec.Enabled = True
        P_ChangeSlave.Enabled = True
        NoClose = False
        '
    End Sub
#End Region

#Region "CONTROLLI"
    '
    Private Sub ButtonInviaFunz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonInviaFunz.Click
        '
        NoClose = True
        '
        B__M.Enabled = False
        B__L.Enabled = False
        B__LR.Enabled = False
        GroupBoxS.Enabled = False
        '
        CursorON(True, QWE(334))
        '
        'TX dato 8 bit --master (16bit) X 'slave 1
        DatiTX.Add(1)
        ' Command 44 frame: 1, the master serial, address byte 1, then 3, address byte 2, the
        ' selected function and the manual value; both address bytes are 0 on a direct connection.
        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then
            DatiTX.Add(0)
        Else
            DatiTX.Add(Cfg.IndSlave1)
        End If
        'Atto
        DatiTX.Add(3)
        If CONN_DIR Then
            DatiTX.Add(0)
        Else
            DatiTX.Add(Cfg.IndSlave2)
        End If
        ' The function is sent as its list position, e.g. the third entry sends 2.
        DatiTX.Add(DUD_Funz.SelectedIndex)
        DatiTX.Add(NUD_MAN.Value)
        '
        If SendCommand(0, 44, False, False) = True Then
            '
            LoadString(MATRICOLA_MASTER, 7)
            ' After command 44 succeeds, the state is reread with command 9 as in B__L_Click,
            ' without the configuration check.
            If CONN_DIR Then
                DatiTX.Add(0)
                DatiTX.Add(0)
            Else
                DatiTX.Add(Cfg.IndSlave1)
                DatiTX.Add(Cfg.IndSlave2)
            End If
            DatiTX.Add(0)
            DatiTX.Add(0)
            DatiTX.Add(0)
            '
            If SendCommand(0, 9, False, False) = True Then
                CursorOFF(True, True)
                '
                If CStr(DatiRX(0)(0)) = L_IB1.Text AndAlso CStr(DatiRX(0)(2)) = L_IB2.Text Then
                    LoadStatoFrom("BOARD")
                    SendStatoTo("FORM", True, 0, True)
                    '
                    FlashBorder(GroupBoxS, "Lime", 5, 0.5D)
                    '
                    If Ind_L1 > 0 OrElse Ind_L2 > 0 Then
                        '
                        Chiamate.ListSlave.Add(Ind_L1)
                        Chiamate.ListSlave.Add(Ind_L2)
                        '
                    End If
                    ' Code 250 is used here, where the other handlers use 180.
                    Chiamate.Chiamata(250, "")
                    '
                    DGV_R.ClearSelection()
                    B__R.Enabled = True
                    '
                Else
                    '
                    Dim TMP As String = ""
                    '
                    If CStr(DatiRX(0)(0)) <> L_IB1.Text Then
                        TMP = QWE(252) & ": " & CStr(DatiRX(0)(0)) & " !" & vbCrLf
                    End If
                    If CStr(DatiRX(0)(2)) <> L_IB2.Text Then
                        TMP &= QWE(253) & ": " & CStr(DatiRX(0)(2)) & " !"
                    End If
                    MsgBox(QWE(271) & vbCrLf & TMP, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
                    '
                End If
            Else
                GoTo A1
            End If
        Else
' A1 serves a failed command 44 or 9; the controls below are restored in every case.
A1:         '
            CursorOFF(True, True)
            ShowMsgBoxError(QWE(335))
        End If
        '
        B__M.Enabled = True
        B__L.Enabled = True
        B__LR.Enabled = True
        GroupBoxS.Enabled = True
        '
        NoClose = False
        '
    End Sub

#End Region

End Class
