' Drives the configuration screen through its edit, save, read and write cycle, switching between
' a locked view and an editing mode that the shared InModifica flag records. EnableAll and
' DisableAll flip the input controls between the two modes, and the buttons' handlers set which of
' ButtonM, ButtonA, ButtonS, ButtonL and ButtonI can be pressed. The configuration moves between
' form, database and board through LoadCfgFrom and SendCfgTo with the targets "FORM", "DB" and
' "BOARD". Board requests are built in DatiTX, sent with SendCommand and answered in DatiRX. After
' a write, the P_SS panel can resend the same configuration to several units, colouring each grid
' row by its outcome, while NoClose stays True through each exchange.
Imports System.ComponentModel
Imports System.Data.SqlServerCe


Partial Public Class FrmClima
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Acts only while InModifica is True, using Lime as the on colour. When BL8 is Lime, the
    ''' handler swaps GroupBox4 for GroupBox4H, forces BL6 to DarkGreen and disabled, zeroes
    ''' TrackBar3 and locks GroupBox13. Otherwise it restores the non-H group box and re-enables BL6
    ''' and GroupBox13 only where their own conditions hold. EnableAll also calls it with Nothing to
    ''' re-apply these rules.
    ''' </summary>
    Private Sub BL8_BackColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BL8.BackColorChanged
        If InModifica Then
            If BL8.BackColor = Color.Lime Then
                GroupBox10.Enabled = True
                GroupBox4.Visible = False
                GroupBox4H.Visible = True
                BL6.BackColor = Color.DarkGreen
                BL6.Enabled = False
                TrackBar3.Value = 0
                GroupBox13.Enabled = False
            Else
                GroupBox10.Enabled = False
                GroupBox4.Visible = True
                GroupBox4H.Visible = False

                ' BL6 is only ever enabled here, for DUD1 indices 0, 1, 2, 4, 5, 6, 10, 11 or 12.
                ' For any other index, such as 3, this branch leaves BL6's current Enabled state
                ' untouched.
                If DUD1.SelectedIndex = 0 OrElse DUD1.SelectedIndex = 1 OrElse DUD1.SelectedIndex = 2 OrElse DUD1.SelectedIndex = 4 OrElse DUD1.SelectedIndex = 5 OrElse DUD1.SelectedIndex = 6 OrElse DUD1.SelectedIndex = 10 OrElse DUD1.SelectedIndex = 11 OrElse DUD1.SelectedIndex = 12 Then
                    BL6.Enabled = True
                End If

                ' GroupBox13 needs both BL1 and BL6 showing Lime; a DarkGreen BL6 left by the
                ' branch above keeps it disabled.
                If BL1.BackColor = Color.Lime AndAlso BL6.BackColor = Color.Lime Then
                    GroupBox13.Enabled = True
                End If
            End If
        End If

    End Sub

    Private Sub TrackBar_CI3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar_CI3.ValueChanged
        Try
            ' Keeps TrackBar_CI3H two steps below TrackBar_CI3; for example, CI3 at 5 sets CI3H to
            ' 3. The empty Catch swallows the exception raised when CI3 - 2 falls outside CI3H's
            ' range, so the two bars simply stop tracking there.
            TrackBar_CI3H.Value = TrackBar_CI3.Value - 2

        Catch
        End Try
    End Sub
    Private Sub TrackBar_CI3H_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar_CI3H.ValueChanged
        ' Reverse link: CI3H at 3 writes 5 back to CI3. This equals CI3's current value, so
        ' TrackBar raises no further ValueChanged and the pair does not loop. Unlike the handler
        ' above, an out-of-range result is not caught here.
        TrackBar_CI3.Value = TrackBar_CI3H.Value + 2
    End Sub


    ''' <summary>
    ''' Unlocks the editing controls for edit mode. BL4, BL5, NUD1 and NUD2 are not re-enabled here,
    ''' although DisableAll disables them.
    ''' </summary>
    Private Sub EnableAll()
        DTP1.Enabled = True
        DUD1.Enabled = True
        DUD2.Enabled = True


        TB4.ReadOnly = False
        TB4.BackColor = Color.White
        TB8.ReadOnly = False
        TB8.BackColor = Color.White
        TB9.ReadOnly = False
        TB9.BackColor = Color.White
        TB10.ReadOnly = False
        TB10.BackColor = Color.White

        BL1.Enabled = True
        BL2.Enabled = True
        BL3.Enabled = True
        BL6.Enabled = True
        BL7.Enabled = True
        BL13.Enabled = True
        BL10.Enabled = True
        BL8.Enabled = True

        TrackBar1.Enabled = True
        TrackBar_CI1.Enabled = True
        TrackBar_CI2.Enabled = True
        TrackBar_CI3.Enabled = True
        TrackBar_CI3H.Enabled = True
        TrackBar3.Enabled = True
        TrackBar2.Enabled = True

        NUD3.Enabled = True
        NUD4.Enabled = True
        NUD5.Enabled = True
        NUD6.Enabled = True
        NUD7.Enabled = True
        NUD8.Enabled = True
        NUD15.Enabled = True
        BL9.Enabled = True
        NUD16.Enabled = True

        P_ChangeSlave.Enabled = False

        DUDT.Enabled = True
        ' The blanket Enabled = True lines above override the dependency rules, so the change
        ' handlers are replayed with Nothing to restore them. BL8's handler runs last, so when BL8
        ' is Lime its disabling of BL6 and GroupBox13 is final. That handler acts only because the
        ' caller sets InModifica first.
        DUD1_TextChanged(Nothing, Nothing)
        BL1_BackColorChanged(Nothing, Nothing)
        BL3_5_BackColorChanged(Nothing, Nothing)
        BL13_BackColorChanged(Nothing, Nothing)
        BL8_BackColorChanged(Nothing, Nothing)

        Label2.Focus()
    End Sub
    ''' <summary>
    ''' Locks the form for view mode: text boxes turn read-only with a Lavender background.
    ''' P_ChangeSlave is the one control enabled here, the reverse of EnableAll.
    ''' </summary>
    Private Sub DisableAll()
        DTP1.Enabled = False
        DUD1.Enabled = False
        DUD2.Enabled = False


        TB4.ReadOnly = True
        TB4.BackColor = Color.Lavender
        TB8.ReadOnly = True
        TB8.BackColor = Color.Lavender
        TB9.ReadOnly = True
        TB9.BackColor = Color.Lavender
        TB10.ReadOnly = True
        TB10.BackColor = Color.Lavender

        BL1.Enabled = False
        BL2.Enabled = False
        BL3.Enabled = False
        BL4.Enabled = False
        BL5.Enabled = False
        BL6.Enabled = False
        BL7.Enabled = False
        BL13.Enabled = False
        BL10.Enabled = False
        BL8.Enabled = False

        TrackBar1.Enabled = False
        TrackBar_CI1.Enabled = False
        TrackBar_CI2.Enabled = False
        TrackBar_CI3.Enabled = False
        TrackBar_CI3H.Enabled = False
        TrackBar3.Enabled = False
        TrackBar2.Enabled = False

        NUD1.Enabled = False
        NUD2.Enabled = False
        NUD3.Enabled = False
        NUD4.Enabled = False
        NUD5.Enabled = False
        NUD6.Enabled = False
        NUD7.Enabled = False
        NUD8.Enabled = False
        NUD15.Enabled = False
        BL9.Enabled = False
        NUD16.Enabled = False

        P_ChangeSlave.Enabled = True
        DUDT.Enabled = False

        Label2.Focus()
    End Sub


    ''' <summary>
    ''' Bound to ButtonM. Enters edit mode, leaving only ButtonA and ButtonS usable. InModifica must
    ''' be set before EnableAll so that the replayed BL8 handler applies its rules.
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
    ''' Bound to ButtonA. Leaves edit mode without saving: SendCfgTo("FORM") rewrites the form from
    ''' the configuration before the controls are locked again.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA.Click
        ButtonA.Enabled = False
        ButtonI.Enabled = True
        ButtonL.Enabled = True
        ButtonM.Enabled = True
        ButtonS.Enabled = False
        ButtonLS.Enabled = True

        P_ChangeSlave.Enabled = True

        SendCfgTo("FORM", False, Nothing)
        DisableAll()
        InModifica = False
    End Sub
    ''' <summary>
    ''' Saves the edits. Empty LabelDate, LB2 or LB11 are painted Red and the save stops there. A
    ''' Red numeric field or DUDT aborts silently, with edit mode left open.
    ''' </summary>
    Private Sub ButtonS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonS.Click
        Dim TestoVuoto As New Collection
        Dim ctrl As Control

        If LabelDate.Text = String.Empty Then TestoVuoto.Add(LabelDate)
        If LB2.Text = String.Empty Then TestoVuoto.Add(LB2)
        If LB11.Text = String.Empty Then TestoVuoto.Add(LB11)

        If TestoVuoto.Count > 0 Then
            For Each ctrl In TestoVuoto
                ctrl.BackColor = Color.Red
            Next
        Else
            ' A Red BackColor on these inputs is treated as the invalid marker; nothing here sets
            ' it, so it must come from the fields' own validation.
            If NUD1.BackColor = Color.Red Then Exit Sub
            If NUD2.BackColor = Color.Red Then Exit Sub
            If NUD3.BackColor = Color.Red Then Exit Sub
            If NUD4.BackColor = Color.Red Then Exit Sub
            If NUD5.BackColor = Color.Red Then Exit Sub
            If NUD6.BackColor = Color.Red Then Exit Sub
            If NUD7.BackColor = Color.Red Then Exit Sub
            If NUD8.BackColor = Color.Red Then Exit Sub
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

            ' The form is read into the configuration first, so the database write below stores
            ' the edited values. FrmBririzo is refreshed only when CONN_DIR is False.
            LoadCfgFrom("FORM")

            If DB_Exist Then
                SendCfgTo("DB", False, Nothing)
                If CONN_DIR = False Then FrmBririzo.RefreshData_DB(True)
            End If

            DisableAll()

            InModifica = False
        End If


    End Sub
    ''' <summary>
    ''' Reads the configuration from the board. Every button stays disabled and NoClose stays True
    ''' for the whole exchange, and both are restored at the end whatever the outcome.
    ''' </summary>
    Private Sub ButtonL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonL.Click
        NoClose = True
        Label2.Focus()
        ButtonM.Enabled = False
        ButtonI.Enabled = False
        ButtonL.Enabled = False
        ButtonA.Enabled = False
        ButtonS.Enabled = False
        P_ChangeSlave.Enabled = False

        CursorON(True, QWE(29))

        ' Request layout for command 10: the LoadString(MATRICOLA_MASTER, 7) content, then an
        ' address byte (0 when CONN_DIR is True, otherwise Cfg.IndSlave), then a closing 0.
        LoadString(MATRICOLA_MASTER, 7)

        If CONN_DIR Then
            DatiTX.Add(CByte(0))
        Else
            DatiTX.Add(Cfg.IndSlave)
        End If
        DatiTX.Add(CByte(0))


        If SendCommand(0, 10, False, False) Then
            If DB_Exist Then
                ' The first reply value must match TBI.Text as a string before the data is stored.
                ' On a mismatch nothing is loaded and the received value is reported in the
                ' message.
                If CStr(DatiRX(0)(0)) = TBI.Text Then
                    LoadCfgFrom("BOARD")
                    SendCfgTo("FORM", False, Nothing)
                    FlashBorder(GroupBox1, "Lime", 5, 0.5D)
                    SendCfgTo("DB", False, Nothing)
                    If CONN_DIR = False Then FrmBririzo.RefreshData_DB(True)
                    UpdateXML(3, 1, Cfg.IndSlave, Nothing)

                Else
                    CursorOFF(True, True)
                    MsgBox(QWE(254) & " " & QWE(252) & " = " & CStr(DatiRX(0)(0)) & " !", MsgBoxStyle.Critical)
                End If
            Else
                ' Without a database, the board data is only shown on the form.
                LoadCfgFrom("BOARD")
                SendCfgTo("FORM", False, Nothing)
                FlashBorder(GroupBox1, "Lime", 5, 0.5D)
            End If

            CursorOFF(True, True)


            DisableAll()
            ' CByte(TBI.Text) requires a number from 0 to 255, otherwise it raises. The address is
            ' queued in ListSlave followed by a 0 before Chiamata(170).
            ListSlave.Add(CByte(TBI.Text))
            ListSlave.Add(CByte(0))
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
    ''' Writes the form's configuration to the board, using the same validation as ButtonS_Click. It
    ''' then reads the board back with command 10 and treats the write as good only if that
    ''' read-back succeeds.
    ''' </summary>
    Private Sub ButtonI_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonI.Click
        Dim TestoVuoto As New Collection
        Dim ctrl As Control

        Label2.Focus()
        If LabelDate.Text = String.Empty Then TestoVuoto.Add(LabelDate)
        If LB2.Text = String.Empty Then TestoVuoto.Add(LB2)
        If LB11.Text = String.Empty Then TestoVuoto.Add(LB11)

        If TestoVuoto.Count > 0 Then
            For Each ctrl In TestoVuoto
                ctrl.BackColor = Color.Red
            Next
        Else
            If NUD1.BackColor = Color.Red Then Exit Sub
            If NUD2.BackColor = Color.Red Then Exit Sub
            If NUD3.BackColor = Color.Red Then Exit Sub
            If NUD4.BackColor = Color.Red Then Exit Sub
            If NUD5.BackColor = Color.Red Then Exit Sub
            If NUD6.BackColor = Color.Red Then Exit Sub
            If NUD7.BackColor = Color.Red Then Exit Sub
            If NUD8.BackColor = Color.Red Then Exit Sub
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

            ' SendCfgTo("BOARD") prepares the outgoing data, and command 11 sends it. Any failure
            ' jumps to Exit_Error.
            SendCfgTo("BOARD", False, Nothing)

            If SendCommand(0, 11, False, True) Then
                LoadString(MATRICOLA_MASTER, 7)
                If CONN_DIR Then
                    DatiTX.Add(CByte(0))
                Else
                    DatiTX.Add(Cfg.IndSlave)
                End If
                DatiTX.Add(CByte(0))

                If SendCommand(0, 10, False, False) Then
                    CursorOFF(True, True)

                    If DB_Exist Then
                        If CStr(DatiRX(0)(0)) = TBI.Text Then
                            LoadCfgFrom("BOARD")
                            SendCfgTo("FORM", False, Nothing)
                            FlashBorder(GroupBox1, "Lime", 5, 0.5D)
                            SendCfgTo("DB", False, Nothing)
                            If CONN_DIR = False Then FrmBririzo.RefreshData_DB(True)
                            UpdateXML(3, 1, Cfg.IndSlave, Nothing)

                            ListSlave.Add(CByte(TBI.Text))
                            ListSlave.Add(CByte(0))
                            If CONN_DIR = False Then
                                Try
                                    ' When more than one unit of type 2 exists, the user may
                                    ' choose to resend this configuration to others.
                                    ' TabSlaveBririzo is filled for type 2 with Cfg.IndSlave, and
                                    ' the P_SS panel replaces GroupBox1. Otherwise, or if the user
                                    ' declines, Chiamata(110) runs directly.
                                    If Form1.TabSlaveTableAdapter.GetNumSlaveLiv1Tipo(2) > 1 Then
                                        If MsgBox(QWE(255), MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                                            Form1.TabSlaveBririzoTableAdapter.FillTipo(Me.DatabaseDataSet.TabSlaveBririzo, 2, Cfg.IndSlave)
                                            P_SS.Visible = True
                                            GroupBox1.Enabled = False
                                        Else
                                            Chiamata(110, "")
                                        End If
                                    Else
                                        Chiamata(110, "")
                                    End If
                                Catch
                                    ' A database exception is reported, then handled like a board
                                    ' failure.
                                    ErrorDB("")
                                    GoTo Exit_Error
                                End Try
                            Else
                                Chiamata(110, "")
                            End If
                        Else
                            MsgBox(QWE(254) & " " & QWE(252) & " = " & CStr(DatiRX(0)(0)) & " !", MsgBoxStyle.Critical)
                        End If
                    Else
                        LoadCfgFrom("BOARD")
                        SendCfgTo("FORM", False, Nothing)
                        FlashBorder(GroupBox1, "Lime", 5, 0.5D)
                    End If

                    DisableAll()
                Else
' Exit_Error is reached from a failed write, a failed read-back or a database exception. In each
' case execution then falls through to the button restore below.
Exit_Error:
                    CursorOFF(True, True)
                    ShowMsgBoxError(QWE(38))

                End If
            Else
                GoTo Exit_Error
            End If
            ButtonI.Enabled = True
            ButtonL.Enabled = True
            ButtonM.Enabled = True
            ' While the P_SS panel is open, P_ChangeSlave stays disabled. Button1_Click or
            ' Button2_Click re-enables it when the panel closes.
            If Not P_SS.Visible Then P_ChangeSlave.Enabled = True
            NoClose = False
        End If
    End Sub

    Private Sub DGV_SS_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGV_SS.SizeChanged
        ' Centres CheckBox1 over the grid's first column; for example, a 40-wide column and a
        ' 14-wide box put it 13 pixels right of DGV_SS.Left. The "/" division gives a Double,
        ' which is rounded to Integer when assigned.
        CheckBox1.Left = DGV_SS.Left + ((DGV_SS.Columns(0).Width - CheckBox1.Width) / 2)
    End Sub
    Private Sub DGV_SS_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGV_SS.SelectionChanged
        ' Clears any selection as soon as it changes, so rows never show as selected.
        DGV_SS.ClearSelection()
    End Sub
    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Copies CheckBox1's state into column 0 of every row; with zero rows the loop does not
        ' run.
        For IndexRow As Integer = 1 To DGV_SS.Rows.Count
            DGV_SS(0, IndexRow - 1).Value = CheckBox1.CheckState
        Next
    End Sub
    Private Sub P_SS_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_SS.VisibleChanged
        If P_SS.Visible Then
            Button2.Enabled = True

            ' Setting Checked raises CheckedChanged only if the value changes. The explicit loop
            ' below therefore still checks every row when CheckBox1 was already checked.
            CheckBox1.Checked = True

            For IndexRow As Integer = 1 To DGV_SS.Rows.Count
                DGV_SS(0, IndexRow - 1).Value = CheckState.Checked
            Next
        End If
    End Sub
    ''' <summary>
    ''' Button2 has two roles. With no send running, it closes the panel and restores the form.
    ''' During a send, it clears InvioConfInCorso, which Button1_Click's loop checks after each row
    ''' to stop early, and disables itself so it cannot be pressed twice.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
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
    ''' Sends the configuration to each checked unit in DGV_SS. Row colours track progress: Yellow
    ''' while sending, YellowGreen on success, Red on failure. The method returns at once if no row
    ''' is checked.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim flag_error As Boolean
        Dim IndexRow As Integer


        Dim flag_checked As Boolean = False

        For IndexRow = 1 To DGV_SS.Rows.Count
            If DGV_SS(0, IndexRow - 1).Value = CheckState.Checked Then
                flag_checked = True
                Exit For
            End If
        Next

        If Not flag_checked Then Exit Sub


        NoClose = True
        InvioConfInCorso = True

        Button1.Enabled = False
        CheckBox1.Enabled = False
        DGV_SS.Columns(0).ReadOnly = True
        DGV_SS.ClearSelection()

        ' Cfg is saved in temp and reassigned from it after each successful unit, so every row is
        ' sent from the configuration held at the start.
        Dim temp = Cfg

' A retry jumps back here. Rows already YellowGreen are skipped, so only rows reset from Red to
' White are sent again.
Repeat:
        flag_error = False

        CursorON(True, QWE(37))
        For IndexRow = 1 To DGV_SS.Rows.Count

            If DGV_SS(0, IndexRow - 1).Value = CheckState.Checked Then
                If DGV_SS.Rows(IndexRow - 1).Cells(0).Style.BackColor <> Color.YellowGreen Then

                    SetDGVRowColor(DGV_SS.Rows(IndexRow - 1), Color.Yellow)
                    DGV_SS.Refresh()


                    ' The unit's address from column 1 is passed to SendCfgTo. Command 25 sends
                    ' the data, and command 10 then reads it back using the same address byte.
                    SendCfgTo("BOARD", True, CByte(DGV_SS(1, IndexRow - 1).Value))


                    If SendCommand(0, 25, False, False) Then
                        LoadString(MATRICOLA_MASTER, 7)

                        DatiTX.Add(CByte(DGV_SS(1, IndexRow - 1).Value))

                        DatiTX.Add(CByte(0))
                        If SendCommand(0, 10, False, False) Then

                            ' Compares the reply's first value with the row's address cell, so a
                            ' board answering from another address is marked Red.
                            If CStr(DatiRX(0)(0)) = DGV_SS(1, IndexRow - 1).Value Then
                                '<------ VERIFICARE CHE CI SIA LO STESSO INDIRIZZO
                                LoadCfgFrom("BOARD")

                                Try
                                    Form1.TabSlaveBririzoTableAdapter.GetDataSlave(DS_Row, DGV_SS(1, IndexRow - 1).Value)
                                Catch
                                    'Forza a "Annullato" la modifica del datarow e rileva il numTun dallo slave ->
                                    'accettazione della modifica del datarow com'è e qui il datarow non è nello stato corretto
                                    'altrimenti viene rilanciata un'eccezione
                                End Try
                                SendCfgTo("DB", False, Nothing)
                                FrmBririzo.RefreshData_DB(True)
                                UpdateXML(3, 1, DGV_SS(1, IndexRow - 1).Value, Nothing)


                                SetDGVRowColor(DGV_SS.Rows(IndexRow - 1), Color.YellowGreen)

                                ListSlave.Add(CByte(DGV_SS(1, IndexRow - 1).Value))
                                ListSlave.Add(CByte(0))

                                Cfg = temp
                                ' Jumps past the Red marking below, which is reached only when the
                                ' read-back fails or does not match.
                                GoTo End_Invio
                            End If
                        End If

                        SetDGVRowColor(DGV_SS.Rows(IndexRow - 1), Color.Red)
                        flag_error = True
                    Else
                        SetDGVRowColor(DGV_SS.Rows(IndexRow - 1), Color.Red)
                        flag_error = True
                    End If
End_Invio:
                    ' Scrolls so the row just handled is the first one displayed.
                    DGV_SS.FirstDisplayedScrollingRowIndex = IndexRow - 1
                End If
            End If

            ' Checked after every row, checked or not, so a cancel from Button2 stops the pass at
            ' the next row.
            If Not InvioConfInCorso Then Exit For
        Next
        CursorOFF(True, True)
        DGV_SS.ClearSelection()
        ' After a cancel, neither the retry prompt nor the success message is shown.
        If InvioConfInCorso Then

            If flag_error Then
                Dim risp = MsgBox(QWE(397), MsgBoxStyle.Critical + MsgBoxStyle.YesNo)
                If risp = MsgBoxResult.Yes Then
                    'Resetta lo stato delle righe nel DGV
                    For IndexRow = 1 To DGV_SS.Rows.Count
                        If DGV_SS.Rows(IndexRow - 1).Cells(0).Style.BackColor = Color.Red Then
                            SetDGVRowColor(DGV_SS.Rows(IndexRow - 1), Color.White)
                        End If
                    Next
                    'Riesegue al punto avvio
                    GoTo Repeat
                End If
            Else
                MsgBox(QWE(398))
            End If
        End If

        ' Cleanup runs whether the pass completed, was cancelled or was declined for retry: the
        ' panel closes and the grid, buttons and flags go back to their idle state.
        Chiamata(110, "")
        Try
            ' Reloads DS_Row for the unit selected in FrmBririzo, since the loop filled it for
            ' other units.
            Form1.TabSlaveBririzoTableAdapter.GetDataSlave(DS_Row, FrmBririzo.DGV_Ind("IndSlave1", FrmBririzo.SelectedRow).Value)
        Catch
            'Forza a "Annullato" la modifica del datarow e rileva il numTun dallo slave ->
            'accettazione della modifica del datarow com'è e qui il datarow non è nello stato corretto
            'altrimenti viene rilanciata un'eccezione
        End Try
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
    ''' Sets the ButtonK* buttons and P_ChangeSlave from ten flags taken in parameter order, so each
    ''' caller's arguments must follow that order exactly.
    ''' </summary>
    Private Sub EnableButtons(ByVal M_C As Boolean, ByVal A_C As Boolean, ByVal S_C As Boolean, ByVal L_C As Boolean, ByVal I_C As Boolean, ByVal L_PO As Boolean, ByVal I_PO As Boolean, ByVal P As Boolean, ByVal L_L As Boolean, ByVal I_L As Boolean)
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
