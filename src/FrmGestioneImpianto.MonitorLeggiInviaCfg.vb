' Polls and exchanges configuration with a board through a command/response protocol, and mirrors
' it into the form and, when a database exists, into its tables. Each exchange starts with
' LoadString(MATRICOLA_MASTER, 7) and appends two address bytes to DatiTX: zeros on a direct
' connection, otherwise Ind_L1 and Ind_L2. Command arguments follow, then SendCommand is called
' and the reply is read from DatiRX. General configuration moves as three blocks indexed 0 to 2,
' read with command 10 and written with command 11, and the state is read with command 9. The
' monitor timer, the read buttons and the write buttons all run this sequence, while a grid
' handler deletes stored records and reloads the configuration.
Imports System.IO.Ports
Imports System.Net.Sockets
Imports System.Data.DataTable
Imports System.Data.SqlServerCe

Partial Public Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' One monitor cycle: reads the three configuration blocks and then the state from the selected
    ''' slave. On any communication or address error it flashes the page red, writes a log line
    ''' naming the command and block, and skips to Fine.
    ''' </summary>
    Private Sub TimerMonitor_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerMonitor.Tick

        ' The timer is stopped for the whole exchange so a slow reply cannot overlap the next
        ' tick. It is restarted at Fine only while ActiveMonitor is True.
        TimerMonitor.Enabled = False

        ' After the first tick, polls are spaced 4000 ms apart whatever interval the timer started
        ' with.
        TimerMonitor.Interval = 4000


        ' Blocks 0, 1 and 2 are requested in turn, and each successful reply is loaded before the
        ' next request.
        For i As Integer = 0 To 2

            Call LoadString(MATRICOLA_MASTER, 7)
            ' On a direct connection both address bytes are sent as 0; otherwise the selected
            ' slave address pair is sent.
            If CONN_DIR = True Then
                DatiTX.Add(0)
                DatiTX.Add(0)
            Else
                DatiTX.Add(Ind_L1)
                DatiTX.Add(Ind_L2)
            End If
            ' The block index is the last argument of command 10.
            DatiTX.Add(i)
            If SendCommand(0, 10) = False Then
                Call FlashBorderInt(TabPage1, "Red", 5, 0.5)
                Call WriteLog("SGI", CfgGen.Matricola, CfgGen.IndSlave1, CfgGen.IndSlave2, "0Ah (" & i & ")", "Communication error")
                GoTo Fine

            Else

                ' With a database, the address echoed at reply positions 0 and 2 must equal the
                ' slave shown in Label_I1 and Label_I2. Otherwise the block is rejected rather
                ' than loaded under the wrong slave.
                If DB_Exist = True Then
                    If DatiRX(0)(0) = Label_I1.Text Then
                        If DatiRX(0)(2) = Label_I2.Text Then

                            Call LoadCfgGenFrom("BOARD", 0)
                            GoTo Proceed
                        End If
                    End If

                    Call FlashBorderInt(TabPage1, "Red", 5, 0.5)
                    Call WriteLog("SGI", CfgGen.Matricola, CfgGen.IndSlave1, CfgGen.IndSlave2, "0Ah (" & i & ")", "Data error")
                    GoTo Fine

                Else
                    Call LoadCfgGenFrom("BOARD", 0)
' Reached both from the matching-address branch and directly when there is no database; the loop
' then moves to the next block.
Proceed:
                End If

            End If
        Next

        ' Only after all three blocks are loaded is the configuration pushed to the form, to the
        ' database if present, and, on an addressed connection, refreshed for Ind_L1/Ind_L2.
        Call SendCfgGenTo("FORM", 0, True)
        If DB_Exist = True Then Call SendCfgGenTo("DB", 0, True)
        If CONN_DIR = False Then Call RefreshData(Ind_L1, Ind_L2, True)


        Call LoadString(MATRICOLA_MASTER, 7)

        If CONN_DIR = True Then
            DatiTX.Add(0)
            DatiTX.Add(0)
        Else
            DatiTX.Add(Ind_L1)
            DatiTX.Add(Ind_L2)
        End If
        ' Command 9 takes three zero argument bytes after the address pair.
        DatiTX.Add(0)
        DatiTX.Add(0)
        DatiTX.Add(0)

        If SendCommand(0, 9) = True Then


            ' Here the echoed address is compared with Ind_L1 and Ind_L2 rather than with the
            ' label text, and the check applies even without a database.
            If DatiRX(0)(0) = Ind_L1 Then
                If DatiRX(0)(2) = Ind_L2 Then
                    Call LoadStatoFrom("BOARD", False)
                    Call SendStatoTo("FORM", False, True, 0, True)
                    GoTo FLG1
                End If
            End If

            Call FlashBorderInt(TabPage1, "Red", 5, 0.5)
            Call WriteLog("SGI", CfgGen.Matricola, CfgGen.IndSlave1, CfgGen.IndSlave2, "09h", "Data error")
            GoTo Fine


        Else

            Call FlashBorderInt(TabPage1, "Red", 5, 0.5)
            Call WriteLog("SGI", CfgGen.Matricola, CfgGen.IndSlave1, CfgGen.IndSlave2, "09h", "Communication error")
            GoTo Fine


        End If

' Success path: the page flashes lime, the address pair is queued in ListSlave, and Chiamata(100)
' is called.
FLG1:
        Call FlashBorderInt(TabPage1, "Lime", 5, 0.5)
        ListSlave.Add(Ind_L1)
        ListSlave.Add(Ind_L2)
        Call Chiamata(100, "")


Fine:
        ' Every path ends here, errors included. While the monitor is active the timer resumes and
        ' the controls stay locked; otherwise the cursor is released and the buttons and panels
        ' are re-enabled.
        If ActiveMonitor = True Then
            TimerMonitor.Enabled = True
            Exit Sub
        Else
            LabelM.Visible = False
            Call CursorOFF(True, True)
            Button_Monitor.Enabled = True
            Button_Funz_OFF.Enabled = True
            Button_Funz_RUN.Enabled = True
            ButtonM.Enabled = True
            ButtonL.Enabled = True
            ButtonI.Enabled = True
            BF_ON.Enabled = True
            BF_OFF.Enabled = True
            GB_Rec.Enabled = True
            P_ChangeSlave.Enabled = True

        End If


    End Sub

    ''' <summary>
    ''' Reads configuration and state once for the selected slave. It is shared by ButtonL and
    ''' ButtonL_A, and the sender's name picks which tab page flashes.
    ''' </summary>
    Private Sub ButtonL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonL.Click _
                                                                                                , ButtonL_A.Click

        ' NoClose stays True from here until Fine, and the tab pages and slave panel are disabled
        ' for the same span.
        NoClose = True

        TabPage1.Enabled = False
        TabPageAlm.Enabled = False
        P_ChangeSlave.Enabled = False

        Call CursorON(True, QWE(29))


        For i As Integer = 0 To 2

            Call LoadString(MATRICOLA_MASTER, 7)
            If CONN_DIR = True Then
                DatiTX.Add(0)
                DatiTX.Add(0)
            Else
                DatiTX.Add(Ind_L1)
                DatiTX.Add(Ind_L2)
            End If
            DatiTX.Add(i)
            ' A failed block read jumps to FLG2, which shows QWE(36) and clears the state without
            ' updating the form.
            If SendCommand(0, 10) = False Then
                GoTo FLG2
            Else

                If DB_Exist = True Then
                    If DatiRX(0)(0) = Label_I1.Text Then
                        If DatiRX(0)(2) = Label_I2.Text Then
                            Call LoadCfgGenFrom("BOARD", 0)
                            GoTo Proceed
                        End If
                    End If

                    Call CursorOFF(True, True)

                    ' The message names only the address byte that differed. For example, if only
                    ' position 2 mismatches, mes holds just the QWE(253) line.
                    Dim mes As String = ""
                    If DatiRX(0)(0) <> Label_I1.Text Then
                        mes = QWE(252) & " = " & DatiRX(0)(0) & " !" & vbCrLf
                    End If

                    If DatiRX(0)(2) <> Label_I2.Text Then
                        mes = mes & QWE(253) & " = " & DatiRX(0)(2) & " !"

                    End If

                    MsgBox(QWE(254) & vbCrLf & mes, MsgBoxStyle.Critical)

                    Call ClearStato()
                    GoTo Fine

                Else
                    Call LoadCfgGenFrom("BOARD", 0)
Proceed:
                End If
            End If
        Next

        Call SendCfgGenTo("FORM", 0, True)
        If DB_Exist = True Then Call SendCfgGenTo("DB", 0, True)
        If CONN_DIR = False Then Call RefreshData(Ind_L1, Ind_L2, True)


        Call LoadString(MATRICOLA_MASTER, 7)

        If CONN_DIR = True Then
            DatiTX.Add(0)
            DatiTX.Add(0)
        Else
            DatiTX.Add(Ind_L1)
            DatiTX.Add(Ind_L2)
        End If
        DatiTX.Add(0)
        DatiTX.Add(0)
        DatiTX.Add(0)

        If SendCommand(0, 9) = True Then


            ' With a database, a state reply from another address clears the state instead of
            ' loading it. Execution still falls through to FLG1, so GB_A is relabelled and the
            ' page flashes lime.
            If DB_Exist = True Then

                If DatiRX(0)(0) = Ind_L1 Then
                    If DatiRX(0)(2) = Ind_L2 Then
                        Call LoadStatoFrom("BOARD", False)
                        Call SendStatoTo("FORM", False, True, 0, True)
                        GoTo FLG1
                    End If
                End If

                Call ClearStato()

            Else
                Call LoadStatoFrom("BOARD", False)
                Call SendStatoTo("FORM", False, True, 0, True)
            End If

FLG1:

            GB_A.Text = QWE(54)

        Else

            ' A failed state read only clears the state. It does not jump to FLG2, so the success
            ' flash and Chiamata(100) still run.
            Call ClearStato()

        End If
        ' sender.name is resolved late-bound, which works for either button.
        If sender.name = "ButtonL" Then
            Call FlashBorderInt(TabPage1, "Lime", 5, 0.5)
        Else
            Call FlashBorderInt(TabPageAlm, "Lime", 5, 0.5)
        End If
        Call CursorOFF(True, True)

        ListSlave.Add(Ind_L1)
        ListSlave.Add(Ind_L2)
        Call Chiamata(100, "")

        GoTo Fine
FLG2:
        Call CursorOFF(True, True)
        Call ShowMsgBoxError(QWE(36))

        Call ClearStato()

Fine:
        TabPage1.Enabled = True
        TabPageAlm.Enabled = True
        P_ChangeSlave.Enabled = True

        NoClose = False

    End Sub

    ''' <summary>
    ''' Validates the general page using red BackColor as the invalid marker set elsewhere. It
    ''' returns False at the first failing field. Offset and range fields count only when their
    ''' RB_I?_A option is checked, while the language, probe and NUD2 limits always count.
    ''' </summary>
    Private Function CheckCfgGen() As Boolean

        If DUD_Lingua.BackColor = Color.Red Then Return (False)
        If DUD_SondaExt.BackColor = Color.Red Then Return (False)
        ' A visible Label_H_OI or a time of exactly "00:00" rejects the configuration.
        If Label_H_OI.Visible = True OrElse DTP_OI.Text = "00:00" Then Return (False)
        If NUD_OFFSET_PT1.BackColor = Color.Red Then
            If RB_I1_A.Checked = True Then Return (False)
        End If
        If NUD_OFFSET_PT2.BackColor = Color.Red Then
            If RB_I2_A.Checked = True Then Return (False)
        End If
        If NUD_OFFSET_PT3.BackColor = Color.Red Then
            If RB_I3_A.Checked = True Then Return (False)
        End If
        If NUD_OFFSET_NTC.BackColor = Color.Red Then
            If RB_I4_A.Checked = True Then Return (False)
        End If

        If NUD1_MIN.BackColor = Color.Red OrElse NUD1_MAX.BackColor = Color.Red Then
            If RB_I5_A.Checked = True Then Return (False)
        End If

        If NUD2_MIN.BackColor = Color.Red Then Return (False)
        If NUD2_MAX.BackColor = Color.Red Then Return (False)

        Return (True)

    End Function

    ''' <summary>
    ''' Same red-marker check for the alarm page. Each minimum and each row NUD_A_R field always
    ''' counts; maximums 1 to 5 count only when the matching RB_I?_A is checked, and both limits of
    ''' channel 6 always count.
    ''' </summary>
    Private Function CheckCfgAlm() As Boolean

        If DUD_S_Min1.BackColor = Color.Red Then Return (False)
        If DUD_S_Max1.BackColor = Color.Red Then
            If RB_I1_A.Checked = True Then Return (False)
        End If
        If DUD_S_Min2.BackColor = Color.Red Then Return (False)
        If DUD_S_Max2.BackColor = Color.Red Then
            If RB_I2_A.Checked = True Then Return (False)
        End If
        If DUD_S_Min3.BackColor = Color.Red Then Return (False)
        If DUD_S_Max3.BackColor = Color.Red Then
            If RB_I3_A.Checked = True Then Return (False)
        End If
        If DUD_S_Min4.BackColor = Color.Red Then Return (False)
        If DUD_S_Max4.BackColor = Color.Red Then
            If RB_I4_A.Checked = True Then Return (False)
        End If
        If DUD_S_Min5.BackColor = Color.Red Then Return (False)
        If DUD_S_Max5.BackColor = Color.Red Then
            If RB_I5_A.Checked = True Then Return (False)
        End If
        If DUD_S_Min6.BackColor = Color.Red Then Return (False)
        If DUD_S_Max6.BackColor = Color.Red Then Return (False)


        If NUD_A_R1.BackColor = Color.Red Then Return (False)
        If NUD_A_R2.BackColor = Color.Red Then Return (False)
        If NUD_A_R3.BackColor = Color.Red Then Return (False)
        If NUD_A_R4.BackColor = Color.Red Then Return (False)
        If NUD_A_R5.BackColor = Color.Red Then Return (False)
        If NUD_A_R6.BackColor = Color.Red Then Return (False)

        Return (True)

    End Function

    ''' <summary>
    ''' Writes the configuration to the board, reads it back, and then reads the state. Validation
    ''' and a confirmation prompt come first, and Cancel or any invalid field ends the handler
    ''' silently.
    ''' </summary>
    Private Sub ButtonI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonI.Click _
                                                                                                  , ButtonI_A.Click

        ' The page owning the clicked button is checked first. If only the other page fails,
        ' TabControl1 switches to it so its red field is visible.
        If sender.name = "ButtonI" Then
            If CheckCfgGen() = False Then Exit Sub
            If CheckCfgAlm() = False Then TabControl1.SelectedIndex = 1 : Exit Sub
            If MsgBox(QWE(52), MsgBoxStyle.Exclamation Or MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then Exit Sub
        ElseIf sender.name = "ButtonI_A" Then
            If CheckCfgAlm() = False Then Exit Sub
            If CheckCfgGen() = False Then TabControl1.SelectedIndex = 0 : Exit Sub
            If MsgBox(QWE(53), MsgBoxStyle.Exclamation Or MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then Exit Sub
        End If

        NoClose = True

        TabPage1.Enabled = False
        TabPageAlm.Enabled = False
        P_ChangeSlave.Enabled = False

        Call CursorON(True, QWE(37))


        ' Each block is prepared with SendCfgGenTo("BOARD", i, ...) and sent with command 11. A
        ' failure jumps to FLG2, possibly after earlier blocks were already written.
        For i As Integer = 0 To 2

            Call SendCfgGenTo("BOARD", i, True)


            If SendCommand(0, 11) = False Then
                GoTo FLG2
            End If
        Next

        ' Reading back all three blocks with command 10 loads what the board actually stored,
        ' using the same address check as the read button.
        For i As Integer = 0 To 2

            Call LoadString(MATRICOLA_MASTER, 7)
            If CONN_DIR = True Then
                DatiTX.Add(0)
                DatiTX.Add(0)
            Else
                DatiTX.Add(Ind_L1)
                DatiTX.Add(Ind_L2)
            End If
            DatiTX.Add(i)
            If SendCommand(0, 10) = False Then
                GoTo FLG2
            Else

                If DB_Exist = True Then
                    If DatiRX(0)(0) = Label_I1.Text Then
                        If DatiRX(0)(2) = Label_I2.Text Then
                            Call LoadCfgGenFrom("BOARD", 0)
                            GoTo Proceed
                        End If
                    End If

                    Call CursorOFF(True, False)

                    Dim mes As String = ""
                    If DatiRX(0)(0) <> Label_I1.Text Then
                        mes = QWE(252) & " = " & DatiRX(0)(0) & " !" & vbCrLf
                    End If

                    If DatiRX(0)(2) <> Label_I2.Text Then
                        mes = mes & QWE(253) & " = " & DatiRX(0)(2) & " !"
                    End If

                    MsgBox(QWE(254) & vbCrLf & mes, MsgBoxStyle.Critical)

                    GoTo Fine

                Else
                    Call LoadCfgGenFrom("BOARD", 0)
Proceed:
                End If
            End If
        Next

        Call SendCfgGenTo("FORM", 0, True)
        ' Unlike the read paths, RefreshData and ListSlave run here only when a database exists.
        If DB_Exist = True Then
            Call SendCfgGenTo("DB", 0, True)
            If CONN_DIR = False Then Call RefreshData(Ind_L1, Ind_L2, True)
            ListSlave.Add(Ind_L1)
            ListSlave.Add(Ind_L2)
        End If


        Call LoadString(MATRICOLA_MASTER, 7)

        If CONN_DIR = True Then
            DatiTX.Add(0)
            DatiTX.Add(0)
        Else
            DatiTX.Add(Ind_L1)
            DatiTX.Add(Ind_L2)
        End If
        DatiTX.Add(0)
        DatiTX.Add(0)
        DatiTX.Add(0)

        If SendCommand(0, 9) = True Then


            If DatiRX(0)(0) = Ind_L1 Then
                If DatiRX(0)(2) = Ind_L2 Then
                    Call LoadStatoFrom("BOARD", False)
                    Call SendStatoTo("FORM", False, True, 0, True)
                    GoTo FLG1
                End If
            End If

            Call ClearStato()

        Else

            Call ClearStato()

        End If
' Reached after the state is either loaded or cleared; the write ends with Chiamata(110) instead
' of 100.
FLG1:
        If sender.name = "ButtonI" Then
            Call FlashBorderInt(TabPage1, "Lime", 5, 0.5)
        Else
            Call FlashBorderInt(TabPageAlm, "Lime", 5, 0.5)
        End If
        Call CursorOFF(True, False)

        Call Chiamata(110, "")

        GB_A.Text = QWE(54)

        GoTo Fine

' Reached only from a failed write or read-back of a configuration block, and shows QWE(38).
FLG2:
        Call CursorOFF(True, False)
        Call ShowMsgBoxError(QWE(38))


Fine:
        TabPage1.Enabled = True
        TabPageAlm.Enabled = True
        P_ChangeSlave.Enabled = True

        NoClose = False

    End Sub

    ''' <summary>
    ''' Shared by the grid's KeyDown event and the delete button, so e is typed Object and its
    ''' members are resolved late-bound.
    ''' </summary>
    Private Sub DGV_R_Row_Delete(ByVal sender As Object, ByVal e As Object) Handles DGV_R.KeyDown, Button_Del.Click
        Dim row As DataGridViewRow
        Dim a As MsgBoxResult

        If DGV_R.SelectedRows.Count > 0 Then

            ' OrElse matters here: for a button click e carries no KeyCode and is never asked for
            ' it, and for KeyDown the sender is the grid, so KeyCode is tested.
            If sender.name = "Button_Del" OrElse e.KeyCode = Keys.Delete Then
                a = MsgBox(QWE(275), MsgBoxStyle.Information Or MsgBoxStyle.YesNo)
                If a = MsgBoxResult.Yes Then

                    ' SelectionChanged is detached while rows are removed and the selection
                    ' cleared, so its handler does not run for each change.
                    RemoveHandler DGV_R.SelectionChanged, AddressOf DGV_R_SelectionChanged

                    For Each row In DGV_R.SelectedRows

                        ' Deleting the bound row removes it from grid and table (under Mono Rows.Remove leaves the table row).
                        CType(row.DataBoundItem, DataRowView).Delete()
                    Next
                    DGV_R.ClearSelection()
                    AddHandler DGV_R.SelectionChanged, AddressOf DGV_R_SelectionChanged

                    ' Persists the deleted rows to the database table.
                    Form1.TabStatoGestioneImpiantoTableAdapter.Update(DatabaseDataSet.TabStatoGestioneImpianto)

                    ' After the deletion, the configuration is reloaded from the database into the
                    ' form and the displayed state is cleared.
                    LoadCfgGenFrom("DB", 0)
                    SendCfgGenTo("FORM", 0, True)
                    ClearStato()

                    ' Restores the editing controls. The record buttons are disabled because no
                    ' row remains selected.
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
                End If
            End If
        End If

    End Sub

End Class
