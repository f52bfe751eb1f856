' Runs the configuration panel of the metering form in two states, read-only and edit, with
' InModifica as the flag between them, and moves the configuration held in Cfg between the form,
' the board and the database through SendCfgTo and LoadCfgFrom. Edit, cancel and save only move
' data between the form, Cfg and the database. Read and write talk to the board through
' SendCommand and, when a database exists, check that the value returned by command 10 equals
' TBI.Text before storing anything. After a verified write on a connection that is not direct, the
' same configuration can be pushed to other boards listed in DGV_SS, where row colours track
' progress and Button2 doubles as cancel. NoClose is held True for the length of each board
' exchange and cleared at its end.
Partial Public Class FrmContabilizzazione
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Outside edit mode a colour change is ignored and GroupBox10 keeps its current state; while
    ''' editing, a DarkGreen BL8 locks GroupBox10 and any other colour unlocks it.
    ''' </summary>
    Private Sub BL8_BackColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BL8.BackColorChanged

        If InModifica Then
            If BL8.BackColor = Color.DarkGreen Then
                GroupBox10.Enabled = False
            Else
                GroupBox10.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' DUDT is editable only while TrackBar2 sits at 0; for example, moving TrackBar2 to 1 during
    ''' editing disables DUDT at once, and moving it back to 0 re-enables it.
    ''' </summary>
    Private Sub TrackBar2_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TrackBar2.ValueChanged

        If InModifica Then
            DUDT.Enabled = TrackBar2.Value = 0
        End If

    End Sub

    ''' <summary>
    ''' Unlocks the editable fields and turns P_ChangeSlave off, the opposite of the fields; it must
    ''' run after InModifica is set True, because BL8_BackColorChanged, which it replays at the end,
    ''' acts only in edit mode.
    ''' </summary>
    Private Sub EnableAll()

        TB5.ReadOnly = False                'Data e Ora
        TB5.BackColor = Color.White
        DateTimePicker1.Enabled = True
        TB10.BackColor = Color.White
        TB10.ReadOnly = False
        TB11.BackColor = Color.White
        TB11.ReadOnly = False
        TB12.BackColor = Color.White
        TB12.ReadOnly = False
        DUD2.Enabled = True

        BL1.Enabled = True                  'Variazione Intervallo Allarmi
        BL2.Enabled = True
        BL3.Enabled = True
        BL8.Enabled = True
        BL10.Enabled = True
        TrackBar1.Enabled = True
        TrackBar2.Enabled = True
        TrackBar_CI1.Enabled = True
        TrackBar_CI2.Enabled = True
        TrackBar_CI3.Enabled = True
        P_ChangeSlave.Enabled = False

        NUD15.Enabled = True                'Termostato
        NUD16.Enabled = True
        BL6.Enabled = True
        TrackBar3.Enabled = True

        DUD1.Enabled = True                 'Consumi
        ' DUDT follows the same TrackBar2 rule as TrackBar2_ValueChanged, so a non-zero position
        ' leaves it disabled.
        If TrackBar2.Value = 0 Then
            DUDT.Enabled = True
        End If

        ' The handlers are called directly with Nothing arguments to bring dependent controls in
        ' line with the values just unlocked, since those values have not changed and their events
        ' would not fire on their own.
        DUD1_TextChanged(Nothing, Nothing)      'POTENZE
        BL1_6_BackColorChanged(Nothing, Nothing)
        BL8_BackColorChanged(Nothing, Nothing)

        ' Moving focus to a label leaves no input field focused after the switch.
        Label2.Focus()

    End Sub

    ''' <summary>
    ''' Mirror of EnableAll for the read-only state: fields get a Lavender background and
    ''' P_ChangeSlave is re-enabled; unlike EnableAll it replays no handlers, so GroupBox10 keeps
    ''' its last state.
    ''' </summary>
    Private Sub DisableAll()

        TB5.ReadOnly = True                'Data e Ora
        TB5.BackColor = Color.Lavender
        DateTimePicker1.Enabled = False
        TB10.ReadOnly = True
        TB10.BackColor = Color.Lavender
        TB11.ReadOnly = True
        TB11.BackColor = Color.Lavender
        TB12.ReadOnly = True
        TB12.BackColor = Color.Lavender
        DUD2.Enabled = False

        BL1.Enabled = False                  'Variazione Intervallo Allarmi
        BL2.Enabled = False
        BL3.Enabled = False
        BL8.Enabled = False
        BL10.Enabled = False
        TrackBar1.Enabled = False
        TrackBar2.Enabled = False
        TrackBar_CI1.Enabled = False
        TrackBar_CI2.Enabled = False
        TrackBar_CI3.Enabled = False
        P_ChangeSlave.Enabled = True

        NUD15.Enabled = False                'Termostato
        NUD16.Enabled = False
        BL6.Enabled = False
        TrackBar3.Enabled = False

        DUD1.Enabled = False                 'Consumi
        DUDT.Enabled = False

        Label2.Focus()

    End Sub

    ''' <summary>
    ''' Enters edit mode with only cancel and save available; InModifica is raised before EnableAll
    ''' so the handlers it replays take effect.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonM.Click

        ButtonM.Enabled = False
        ButtonI.Enabled = False
        ButtonL.Enabled = False
        ButtonA.Enabled = True
        ButtonS.Enabled = True
        ButtonLS.Enabled = False
        P_ChangeSlave.Enabled = False

        InModifica = True

        EnableAll()

    End Sub

    ''' <summary>
    ''' Cancels editing: SendCfgTo("FORM") repaints the fields, so unsaved values are replaced
    ''' before the form is locked again.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA.Click

        ButtonA.Enabled = False
        ButtonI.Enabled = True
        ButtonL.Enabled = True
        ButtonM.Enabled = True
        ButtonS.Enabled = False
        ButtonLS.Enabled = True
        P_ChangeSlave.Enabled = True

        SendCfgTo("FORM", False, 0)

        DisableAll()

        InModifica = False

    End Sub

    Private Sub ButtonS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonS.Click

        ' Required labels that are empty are collected and painted red, and nothing is saved; for
        ' example, an empty LB2 alone turns only LB2 red.
        Dim IsErr As New Collection

        If LabelDate.Text = "" Then IsErr.Add(LabelDate)
        If LB2.Text = "" Then IsErr.Add(LB2)
        If LB13.Text = "" Then IsErr.Add(LB13)

        If IsErr.Count > 0 Then
            For Each elem As Control In IsErr
                elem.BackColor = Color.Red
            Next
        Else
            ' A red background on NUD15, NUD16 or DUDT blocks the save with no message, leaving
            ' edit mode and its buttons as they were.
            If NUD15.BackColor = Color.Red Then Exit Sub
            If NUD16.BackColor = Color.Red Then Exit Sub
            If DUDT.BackColor = Color.Red Then Exit Sub

            ButtonA.Enabled = False
            ButtonS.Enabled = False
            ButtonI.Enabled = True
            ButtonL.Enabled = True
            ButtonM.Enabled = True
            ButtonLS.Enabled = True
            P_ChangeSlave.Enabled = True

            ' The form values become the current Cfg; when a database exists Cfg is written to it,
            ' and FrmBririzo is refreshed only when CONN_DIR is False.
            LoadCfgFrom("FORM")

            If DB_Exist Then
                SendCfgTo("DB", False, 0)
                If Not CONN_DIR Then FrmBririzo.RefreshData_DB(True)
            End If

            DisableAll()

            InModifica = False
        End If

    End Sub

    ''' <summary>
    ''' Reads the configuration from the board; all buttons are locked during the exchange, and at
    ''' the end ButtonI, ButtonL, ButtonM and P_ChangeSlave come back while ButtonA and ButtonS stay
    ''' off, leaving the form read-only.
    ''' </summary>
    Private Sub ButtonL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonL.Click

        NoClose = True

        Label2.Focus()

        ButtonM.Enabled = False
        ButtonI.Enabled = False
        ButtonL.Enabled = False
        ButtonA.Enabled = False
        ButtonS.Enabled = False
        P_ChangeSlave.Enabled = False

        CursorON(True, QWE(29))

        ' Request payload for command 10: the master serial from LoadString, then the slave
        ' address, then a trailing 0.
        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then
            DatiTX.Add(0)                                           'in caso di connessione diretta l'indirizzo slave è per forza zero
        Else
            DatiTX.Add(Me.Cfg.IndSlave)
        End If
        DatiTX.Add(0)
        If SendCommand(0, 10, False, False) Then
            If DB_Exist Then
                ' With a database present the first reply field must equal TBI.Text; a mismatch
                ' shows the returned value, and nothing is loaded or stored.
                If CStr(DatiRX(0)(0)) = TBI.Text Then
                    LoadCfgFrom("BOARD")
                    SendCfgTo("FORM", False, 0)
                    FlashBorder(GroupBox1, "Lime", 5, 0.5D)
                    SendCfgTo("DB", False, 0)
                    If Not CONN_DIR Then FrmBririzo.RefreshData_DB(True)
                    UpdateXML(3, 1, Cfg.IndSlave, Nothing)
                Else
                    CursorOFF(True, True)
                    MsgBox(QWE(254) & " " & QWE(252) & " = " & CStr(DatiRX(0)(0)) & " !", MsgBoxStyle.Critical)
                End If
            Else
                ' Without a database the reply is loaded and shown with no serial check.
                LoadCfgFrom("BOARD")
                SendCfgTo("FORM", False, 0)
                FlashBorder(GroupBox1, "Lime", 5, 0.5D)
            End If
            CursorOFF(True, True)
            DisableAll()

            ' TBI.Text and 0 are queued in ListSlave and Chiamata(170) runs after any successful
            ' exchange, including the mismatch case.
            ListSlave.Add(TBI.Text)
            ListSlave.Add(0)
            Chiamata(170, "")
        Else
            CursorOFF(True, True)
            ShowMsgBoxError(QWE(36))
        End If

        ButtonI.Enabled = True
        ButtonL.Enabled = True
        ButtonM.Enabled = True
        P_ChangeSlave.Enabled = True
        NoClose = False

    End Sub

    ''' <summary>
    ''' Writes the form's configuration to the board and verifies it: after the same checks as
    ''' ButtonS_Click, SendCfgTo("BOARD") runs, command 11 is sent, then command 10 reads the board
    ''' back with the same payload as ButtonL_Click.
    ''' </summary>
    Private Sub ButtonI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonI.Click

        Label2.Focus()

        Dim IsErr As New Collection

        If LabelDate.Text = "" Then IsErr.Add(LabelDate)
        If LB2.Text = "" Then IsErr.Add(LB2)
        If LB13.Text = "" Then IsErr.Add(LB13)

        If IsErr.Count > 0 Then
            For Each elem As Control In IsErr
                elem.BackColor = Color.Red
            Next
        Else
            If NUD15.BackColor = Color.Red Then Exit Sub
            If NUD16.BackColor = Color.Red Then Exit Sub
            If DUDT.BackColor = Color.Red Then Exit Sub

            NoClose = True

            ButtonM.Enabled = False
            ButtonI.Enabled = False
            ButtonL.Enabled = False
            ButtonA.Enabled = False
            ButtonS.Enabled = False
            P_ChangeSlave.Enabled = False

            CursorON(True, QWE(37))

            SendCfgTo("BOARD", False, 0)

            If SendCommand(0, 11, False, True) Then
                LoadString(MATRICOLA_MASTER, 7)
                If CONN_DIR Then
                    DatiTX.Add(0)                                           'in caso di connessione diretta l'indirizzo slave è per forza zero
                Else
                    DatiTX.Add(Me.Cfg.IndSlave)
                End If
                DatiTX.Add(0)
                If Not SendCommand(0, 10, False, False) Then
                    CursorOFF(True, True)
                    ShowMsgBoxError(QWE(38))
                Else
                    CursorOFF(True, True)
                    If DB_Exist Then
                        If CStr(DatiRX(0)(0)) = TBI.Text Then
                            LoadCfgFrom("BOARD")
                            SendCfgTo("FORM", False, 0)
                            FlashBorder(GroupBox1, "Lime", 5, 0.5D)
                            SendCfgTo("DB", False, 0)
                            If Not CONN_DIR Then FrmBririzo.RefreshData_DB(True)
                            UpdateXML(3, 1, Cfg.IndSlave, Nothing)

                            ListSlave.Add(TBI.Text)
                            ListSlave.Add(0)

                            ' When CONN_DIR is False and more than one type 1 slave is recorded,
                            ' the user may copy this configuration: Yes fills TabSlaveBririzo for
                            ' type 1 and Cfg.IndSlave, opens P_SS and locks GroupBox1, handing
                            ' over to Button1_Click; No, or a single slave, goes straight to
                            ' Chiamata(110).
                            If Not CONN_DIR Then
                                Try
                                    If Form1.TabSlaveTableAdapter.GetNumSlaveLiv1Tipo(1) > 1 Then
                                        Dim answ As MsgBoxResult = MsgBox(QWE(255), MsgBoxStyle.Information Or MsgBoxStyle.YesNo)
                                        If answ = MsgBoxResult.Yes Then
                                            Form1.TabSlaveBririzoTableAdapter.FillTipo(Me.DatabaseDataSet.TabSlaveBririzo, 1, Cfg.IndSlave)
                                            P_SS.Visible = True
                                            GroupBox1.Enabled = False
                                        Else
                                            Chiamata(110, "")
                                        End If
                                    Else
                                        Chiamata(110, "")
                                    End If
                                Catch
                                    ErrorDB("")
                                End Try
                            Else
                                Chiamata(110, "")
                            End If
                        Else
                            CursorOFF(True, True)
                            MsgBox(QWE(254) & " " & QWE(252) & " = " & CStr(DatiRX(0)(0)) & " !", MsgBoxStyle.Critical)
                        End If
                    Else
                        LoadCfgFrom("BOARD")
                        SendCfgTo("FORM", False, 0)
                        FlashBorder(GroupBox1, "Lime", 5, 0.5D)
                    End If
                    DisableAll()
                End If
            Else
                CursorOFF(True, True)
                ShowMsgBoxError(QWE(38))
            End If

            ButtonI.Enabled = True
            ButtonL.Enabled = True
            ButtonM.Enabled = True
            ' While P_SS is open P_ChangeSlave stays disabled; Button2_Click or Button1_Click
            ' re-enables it when the panel closes.
            If Not P_SS.Visible Then P_ChangeSlave.Enabled = True
            NoClose = False
        End If

    End Sub

    Private Sub DGV_SS_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGV_SS.SizeChanged
        ' Centres CheckBox1 over the first column; for example, a column width of 40 and a
        ' checkbox width of 14 put it 13 pixels right of the grid's left edge. The division yields
        ' a Double, which is rounded when assigned to Left.
        CheckBox1.Left = DGV_SS.Left + (DGV_SS.Columns(0).Width - CheckBox1.Width) / 2
    End Sub

    Private Sub DGV_SS_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGV_SS.SelectionChanged
        ' Keeps the grid with no selected row, so rows show only the colours set while sending.
        DGV_SS.ClearSelection()
    End Sub

    ''' <summary>
    ''' Copies the header checkbox state to column 0 of every row, checking or unchecking all boards
    ''' together.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        For cont As Integer = 1 To DGV_SS.Rows.Count
            DGV_SS.Item(0, cont - 1).Value = CheckBox1.CheckState
        Next

    End Sub

    ''' <summary>
    ''' Each time the panel opens, every board starts checked and Button2 is usable.
    ''' </summary>
    Private Sub P_SS_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_SS.VisibleChanged

        If P_SS.Visible Then
            Button2.Enabled = True
            CheckBox1.Checked = True
            For cont As Integer = 1 To DGV_SS.Rows.Count
                DGV_SS.Item(0, cont - 1).Value = CheckState.Checked
            Next
        End If

    End Sub

    ''' <summary>
    ''' Closes the panel when no send is running; during a send it only lowers InvioConfInCorso,
    ''' which Button1_Click checks after each row to stop its loop, and it disables itself until
    ''' that loop ends.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        If Not InvioConfInCorso Then
            P_SS.Visible = False
            GroupBox1.Enabled = True
            P_ChangeSlave.Enabled = True
            NoClose = False
        Else
            Button2.Enabled = False
            Form1.StatusLabel.Text = QWE(44)
            InvioConfInCorso = False
        End If

    End Sub

    ''' <summary>
    ''' Sends the configuration to every checked board in DGV_SS, using column 1 as the slave
    ''' address; a row turns Yellow while in progress, YellowGreen on success and Red on any
    ''' failure.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim Selected As Boolean = False

        ' Nothing happens unless at least one row is checked.
        For cont As Integer = 1 To DGV_SS.Rows.Count
            If DGV_SS.Item(0, cont - 1).Value = CheckState.Checked Then
                Selected = True
                Exit For
            End If
        Next

        If Not Selected Then Exit Sub

        NoClose = True
        InvioConfInCorso = True

        Button1.Enabled = False
        CheckBox1.Enabled = False
        ' Checkboxes are frozen so the set of target rows cannot change during the loop.
        DGV_SS.Columns(0).ReadOnly = True
        DGV_SS.ClearSelection()

        ' CopiaCfg keeps the configuration to send; Cfg is reset to it after each successful
        ' board, because LoadCfgFrom("BOARD") has just been called for that board.
        Dim CopiaCfg As FrmContabilizzazione.TipoCfgContab = Cfg

' Retry entry point: errImbBoard is reset on each pass and YellowGreen rows are skipped, so a
' retry resends only rows that are not yet done.
ProvaaInviare:
        Dim errImbBoard As Boolean = False
        CursorON(True, QWE(37))
        For index As Integer = 1 To DGV_SS.Rows.Count
            If DGV_SS.Item(0, index - 1).Value = CheckState.Checked AndAlso DGV_SS.Rows.Item(index - 1).Cells(0).Style.BackColor <> Color.YellowGreen Then
                SetDGVRowColor(DGV_SS.Rows.Item(index - 1), Color.Yellow)
                DGV_SS.Refresh()
                SendCfgTo("BOARD", True, DGV_SS.Item(1, index - 1).Value)
                ' A board fails at any of three steps: command 25 not accepted, the command 10
                ' read-back failing, or the returned value differing from the row's column 1.
                If SendCommand(0, 25, False, False) Then
                    LoadString(MATRICOLA_MASTER, 7)
                    DatiTX.Add(DGV_SS.Item(1, index - 1).Value)
                    DatiTX.Add(0)
                    If SendCommand(0, 10, False, False) Then
                        If CStr(DatiRX(0)(0)) = DGV_SS.Item(1, index - 1).Value Then
                            LoadCfgFrom("BOARD")
                            Try
                                ' DS_Row is pointed at this board before the database write; a
                                ' lookup failure is ignored and the write goes ahead.
                                Form1.TabSlaveBririzoTableAdapter.GetDataSlave(DS_Row, DGV_SS.Item(1, index - 1).Value)
                            Catch
                            End Try
                            SendCfgTo("DB", False, 0)
                            FrmBririzo.RefreshData_DB(True)
                            UpdateXML(3, 1, DGV_SS.Item(1, index - 1).Value, Nothing)

                            SetDGVRowColor(DGV_SS.Rows.Item(index - 1), Color.YellowGreen)
                            ListSlave.Add(DGV_SS.Item(1, index - 1).Value)
                            ListSlave.Add(0)

                            Cfg = CopiaCfg
                        Else
                            SetDGVRowColor(DGV_SS.Rows.Item(index - 1), Color.Red)
                            errImbBoard = True
                        End If
                    Else
                        SetDGVRowColor(DGV_SS.Rows.Item(index - 1), Color.Red)
                        errImbBoard = True
                    End If
                Else
                    SetDGVRowColor(DGV_SS.Rows.Item(index - 1), Color.Red)
                    errImbBoard = True
                End If
                ' Scrolls so the row just processed stays in view.
                DGV_SS.FirstDisplayedScrollingRowIndex = index - 1
            End If
            ' Checked after every row, processed or not, so a cancel from Button2 stops the loop
            ' at the next row.
            If Not InvioConfInCorso Then Exit For
        Next
        CursorOFF(True, True)
        DGV_SS.ClearSelection()
        ' After a cancel no message appears; otherwise failures offer a retry, where Yes turns Red
        ' rows White and jumps back to ProvaaInviare, and a run with no failure shows QWE(398).
        If InvioConfInCorso Then
            If errImbBoard Then
                Dim answ As MsgBoxResult = MsgBox(QWE(397), MsgBoxStyle.Critical Or MsgBoxStyle.YesNo)
                If answ = MsgBoxResult.Yes Then
                    For r As Integer = 1 To DGV_SS.Rows.Count
                        If DGV_SS.Rows.Item(r - 1).Cells(0).Style.BackColor = Color.Red Then
                            SetDGVRowColor(DGV_SS.Rows.Item(r - 1), Color.White)
                        End If
                    Next
                    GoTo ProvaaInviare
                End If
            Else
                MsgBox(QWE(398))
            End If
        End If

        ' Chiamata(110) runs once after the whole batch, whether it finished, failed or was
        ' cancelled.
        Chiamata(110, "")

        Try
            ' DS_Row is reloaded for the board selected in FrmBririzo, because the loop left it on
            ' the last board written.
            Form1.TabSlaveBririzoTableAdapter.GetDataSlave(DS_Row, FrmBririzo.DGV_Ind.Item("IndSlave1", FrmBririzo.SelectedRow).Value)
        Catch
        End Try

        ' Closes the panel and restores the grid, the buttons and the flags to their state before
        ' sending.
        P_SS.Visible = False
        GroupBox1.Enabled = True
        DGV_SS.Columns(0).ReadOnly = False
        Button1.Enabled = True
        Button2.Enabled = True
        CheckBox1.Enabled = True
        InvioConfInCorso = False
        P_ChangeSlave.Enabled = True
        NoClose = False

    End Sub

    ''' <summary>
    ''' Sets the Enabled state of the ButtonK buttons and P_ChangeSlave from the flags; the
    ''' parameter order differs from the assignment order, with P, the eighth argument, driving
    ''' P_ChangeSlave, and L_L and I_L coming after it.
    ''' </summary>
    Private Sub EnableButtons(ByVal M_C As Boolean, ByVal A_C As Boolean, ByVal S_C As Boolean, ByVal L_C As Boolean, ByVal I_C As Boolean, _
                              ByVal L_PO As Boolean, ByVal I_PO As Boolean, ByVal P As Boolean, ByVal L_L As Boolean, ByVal I_L As Boolean)

        ButtonKM.Enabled = M_C
        ButtonKA.Enabled = A_C
        ButtonKS.Enabled = S_C
        ButtonKL.Enabled = L_C
        ButtonKI.Enabled = I_C
        ButtonKPO_L.Enabled = L_PO
        ButtonKPO_I.Enabled = I_PO
        ButtonKL_L.Enabled = L_L
        ButtonKL_I.Enabled = I_L
        P_ChangeSlave.Enabled = P

    End Sub

End Class
