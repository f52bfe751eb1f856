' Handles three operations against the connected board: reading its Kronos configuration, sending
' configuration or programs to a list of slaves, and reading its state. ButtonKI and ButtonLS
' build a payload from the master serial and a slave address (0 on a direct connection), send it
' with SendCommand, and load the reply into the form. ButtonKI can open panel P_SK, where
' ButtonI_Ks walks the checked grid rows one by one, colouring each Yellow while sending, then
' YellowGreen on success or Red on failure, and offering to retry the failed ones. ButtonA_Ks
' stops that loop by clearing InvioConfInCorso, which the loop tests before each row. NoClose
' stays True from the start of each operation until it ends or P_SK is hidden.
Imports System.Collections.ObjectModel
Imports System.Drawing.Color

Partial Public Class FrmContabilizzazione
    Inherits System.Windows.Forms.Form

    Private Sub ButtonKI_Click(sender As System.Object, e As System.EventArgs) Handles ButtonKI.Click

        ' Exits before NoClose is set or any button is disabled, so a failed check leaves the form
        ' unchanged.
        If CheckValid() = False Then Exit Sub

        NoClose = True
        ' Every button stays disabled until the Cont label re-enables them, or until P_SK is
        ' hidden if the method leaves early.
        EnableButtons(False, False, False, False, False, False, False, False, False, False)

        SendCfgKronosTo("BOARD", 0, 63)
        CursorON(True, QWE(37))
        ' Command 15 is sent first; if it fails, command 54 is never sent and the form is not
        ' changed.
        If SendCommand(0, 15, False, False) = False Then
            CursorOFF(True, True)
            ShowMsgBoxError(QWE(38))
            GoTo Cont
        End If

        Form1.StatusLabel.Text = QWE(29)
        ' The payload is the master serial from LoadString followed by one address byte: 0 on a
        ' direct connection, otherwise the configured slave address.
        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR = True Then
            DatiTX.Add(0)
        Else
            DatiTX.Add(Cfg.IndSlave)        ' Aggiunge indirizzo slave
        End If
        If SendCommand(0, 54, False, False) = False Then
            CursorOFF(True, True)
            ShowMsgBoxError(QWE(36))
            GoTo Cont
        End If

        CursorOFF(True, True)

        If DB_Exist = True Then

            ' The first item of the reply must equal the address in TBI; on a mismatch the error
            ' is shown and nothing is loaded into the form or the database.
            If CStr(DatiRX(0)(0)) <> TBI.Text Then
                MsgBox(QWE(254) & " " & QWE(252) & " = " & CStr(DatiRX(0)(0)) & " !", MsgBoxStyle.Critical)
                GoTo Cont
            End If

            LoadCfgKronosFrom("BOARD")
            SendCfgKronosTo("FORM", 0, 63)
            SendCfgKronosTo("DB", 0, 63)
            ' ListSlave receives a pair: the address, then 0.
            ListSlave.Add(TBI.Text)
            ListSlave.Add(0)
        Else
            LoadCfgKronosFrom("BOARD")
            SendCfgKronosTo("FORM", 0, 63)
        End If

        ' lampeggio dei pannelli di configurazione
        Dim ListControl As New Collection
        ' Only visible GroupBoxes on TP3 flash, so the hidden configuration panels stay dark.
        For Each x As Object In TP3.Controls
            If ((TypeOf x Is GroupBox) AndAlso (x.visible = True)) = False Then Continue For
            ListControl.Add(x)
        Next
        FlashBorders(ListControl, "Lime", 5, 0.5D)

        Try
            If CONN_DIR = False Then
                ' Offers to send to the other slaves only when not directly connected and the
                ' database holds more than one slave of type K.
                If Form1.TabSlaveTableAdapter.GetNumSlaveTipoK > 1 Then
                    If MsgBox(QWE(255), MsgBoxStyle.Information Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        Form1.TabSlaveBririzoTableAdapter.FillTipoK(Me.DatabaseDataSet.TabSlaveBririzo, Cfg.IndSlave)
                        P_SK.Visible = True
                        ' Leaves with NoClose True and the buttons disabled; the Else branch of
                        ' P_SK_VisibleChanged restores both when the panel is hidden.
                        Exit Sub
                    End If
                End If
            End If
        Catch
            ' A database error is reported and the code goes on to Chiamata as if the user had
            ' declined.
            ErrorDB("")
        End Try

        If DB_Exist = True Then Chiamata(110, "")

Cont:
        EnableButtons(True, False, False, True, True, True, True, True, True, True)
        NoClose = False

    End Sub

    Private Sub DGV_SK_SizeChanged(sender As Object, e As System.EventArgs) Handles DGV_SK.SizeChanged
        ' Centres CheckBox2 over column 0: with the grid at Left 10, column width 50 and checkbox
        ' width 14, Left becomes 10 + 36 / 2 = 28.
        CheckBox2.Left = DGV_SK.Left + (DGV_SK.Columns(0).Width - CheckBox2.Width) / 2
    End Sub

    Private Sub DGV_SK_SelectionChanged(sender As Object, e As System.EventArgs) Handles DGV_SK.SelectionChanged
        ' Any selection is cleared immediately, so the grid never shows a selected row.
        DGV_SK.ClearSelection()
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBox2.CheckedChanged
        ' Copies CheckBox2's state into column 0 of every row; N runs from 1, so the row index is
        ' N - 1.
        For N = 1 To DGV_SK.Rows.Count
            DGV_SK.Item(0, N - 1).Value = CheckBox2.CheckState
        Next
    End Sub

    Private Sub P_SK_VisibleChanged(sender As Object, e As System.EventArgs) Handles P_SK.VisibleChanged

        If P_SK.Visible = True Then

            ' When GB_Param is hidden (program mode), the panel shrinks to the grid width plus 32
            ' and is centred inside GB_Zona1.
            If GB_Param.Visible = False Then
                P_SK.Width = DGV_SK.Width + 32
                P_SK.Left = GB_Zona1.Left + (GB_Zona1.Width - P_SK.Width) / 2
            End If

            SetDGVColor(DGV_SK, White)

            ' Every row and every parameter checkbox starts checked each time the panel opens.
            CheckBox2.Checked = True
            For N = 1 To DGV_SK.Rows.Count
                DGV_SK.Item(0, N - 1).Value = CheckState.Checked
            Next
            ' Every control in GB_Param must be a CheckBox, because the loop casts each one.
            For Each x As CheckBox In GB_Param.Controls
                x.Checked = True
            Next

            P_SK.Refresh()
            ' Panel2 stays disabled while the selection panel is open.
            Panel2.Enabled = False

        Else

            ' Hiding the panel puts GB_Param back to visible, so parameter mode is the default
            ' when the panel next opens.
            GB_Param.Visible = True

            P_SK.Width = GB_Zona1.Width
            P_SK.Left = GB_Zona1.Left

            EnableButtons(True, False, False, True, True, True, True, True, True, True)

            NoClose = False

            P_SK.Refresh()
            Panel2.Enabled = True

        End If

    End Sub

    Private Sub ButtonA_Ks_Click(sender As Object, e As EventArgs) Handles ButtonA_Ks.Click

        ' The same button closes the panel when idle and cancels when a send is running; a cancel
        ' lets the current row finish, because the flag is read only before each row.
        If Me.InvioConfInCorso = False Then
            P_SK.Visible = False
            Exit Sub
        End If

        Me.InvioConfInCorso = False
        ButtonA_Ks.Enabled = False
        Form1.StatusLabel.Text = QWE(44)

    End Sub

    Private Sub ButtonI_Ks_Click(sender As Object, e As System.EventArgs) Handles ButtonI_Ks.Click

        ' In parameter mode at least one parameter must be checked, and at least one row must be
        ' checked; otherwise the click does nothing.
        If GB_Param.Visible = True Then
            Dim trovato As Boolean
            For Each x As CheckBox In GB_Param.Controls
                If x.Checked = True Then
                    trovato = True
                    Exit For
                End If
            Next
            If trovato = False Then
                Exit Sub
            End If
        End If

        Dim dati As Boolean = False
        For N = 1 To DGV_SK.Rows.Count
            If DGV_SK.Item(0, N - 1).Value = CheckState.Checked Then dati = True : Exit For
        Next
        If dati = False Then Exit Sub

        Me.InvioConfInCorso = True

        Me.ButtonI_Ks.Enabled = False
        Me.CheckBox2.Enabled = False
        DGV_SK.Columns(0).ReadOnly = True
        GB_Param.Enabled = False

        Dim DataOut As Byte
        DGV_SK.ClearSelection()

        ' Each checked parameter sets one bit: CheckBox3 and CheckBox5 give &H1 Or &H4 = 5, all
        ' six give 63, the same mask ButtonKI uses.
        If CheckBox3.Checked = True Then DataOut = DataOut Or &H1
        If CheckBox4.Checked = True Then DataOut = DataOut Or &H2
        If CheckBox5.Checked = True Then DataOut = DataOut Or &H4
        If CheckBox6.Checked = True Then DataOut = DataOut Or &H8
        If CheckBox7.Checked = True Then DataOut = DataOut Or &H10
        If CheckBox8.Checked = True Then DataOut = DataOut Or &H20

' Retry point; rows already YellowGreen are skipped, so a retry resends only the rows reset to
' White.
Ripeti:
        Dim M As Boolean = False
        If GB_Param.Visible = True Then

            ' *******  TRASMISSIONE K ***********
            CursorON(True, QWE(195))

            For N = 1 To DGV_SK.Rows.Count
                If InvioConfInCorso = False Then Exit For
                If DGV_SK.Item(0, N - 1).Value <> CheckState.Checked Then Continue For
                If DGV_SK.Rows.Item(N - 1).Cells(0).Style.BackColor = YellowGreen Then Continue For

                DGV_SK.FirstDisplayedScrollingRowIndex() = N - 1

                Dim selectedRow As DataGridViewRow = DGV_SK.Rows.Item(N - 1)
                SetDGVRowColor(selectedRow, Yellow)
                DGV_SK.Refresh()

                ' The row's address from column 1 and the bit mask go out with command 15, then
                ' command 54; the row counts as sent only if the reply's first item equals that
                ' address.
                SendCfgKronosTo("BOARD", DGV_SK.Item(1, N - 1).Value, DataOut)

                If SendCommand(0, 15, False, False) = False Then
                    selectedRow = DGV_SK.Rows.Item(N - 1)
                    SetDGVRowColor(selectedRow, Red)
                    M = True
                    Continue For
                End If

                LoadString(MATRICOLA_MASTER, 7)
                DatiTX.Add(DGV_SK.Item(1, N - 1).Value)        ' Aggiunge indirizzo slave
                If SendCommand(0, 54, False, False) = True Then
                    If DatiRX(0)(0) = DGV_SK.Item(1, N - 1).Value Then
                        Try
                            ' Loads DS_Row for this slave before saving to the database; a lookup
                            ' failure is ignored.
                            Form1.TabSlaveBririzoTableAdapter.GetDataSlave(DS_Row, DGV_SK.Item(1, N - 1).Value)
                        Catch
                        End Try

                        LoadCfgKronosFrom("BOARD")
                        SendCfgKronosTo("DB", 0, 63)

                        selectedRow = DGV_SK.Rows.Item(N - 1)
                        SetDGVRowColor(selectedRow, YellowGreen)
                        ListSlave.Add(DGV_SK.Item(1, N - 1).Value)
                        ListSlave.Add(0)
                        Continue For
                    End If
                End If
                selectedRow = DGV_SK.Rows.Item(N - 1)
                SetDGVRowColor(selectedRow, Red)
                M = True
            Next
        Else
            ' *******  TRASMISSIONE S ***********

            CursorON(True, QWE(262))
            ' The programs are read from the form once, then sent to each checked row.
            LoadProgramsFromForm()

            For N = 1 To DGV_SK.Rows.Count
                If InvioConfInCorso = False Then Exit For
                If DGV_SK.Item(0, N - 1).Value <> CheckState.Checked Then Continue For
                If DGV_SK.Rows.Item(N - 1).Cells(0).Style.BackColor = YellowGreen Then Continue For

                DGV_SK.FirstDisplayedScrollingRowIndex() = N - 1

                Dim selectedRow As DataGridViewRow = DGV_SK.Rows.Item(N - 1)
                SetDGVRowColor(selectedRow, Yellow)
                DGV_SK.Refresh()

                ' The sending button's AccessibleDescription is passed with each row.
                If SendProgramsToBoard(DGV_SK.Item(1, N - 1).Value, sender.accessibledescription) = False Then
                    selectedRow = DGV_SK.Rows.Item(N - 1)
                    SetDGVRowColor(selectedRow, Red)
                    M = True
                Else
                    selectedRow = DGV_SK.Rows.Item(N - 1)
                    SetDGVRowColor(selectedRow, YellowGreen)
                    ListSlave.Add(DGV_SK.Item(1, N - 1).Value)
                    ListSlave.Add(0)
                End If
            Next

        End If
        CursorOFF(True, True)

        DGV_SK.ClearSelection()
        ' After a cancel, no result message is shown.
        If InvioConfInCorso = False Then GoTo Fine
        ' M is True if any row turned Red; Yes resets those rows to White and repeats the loop, No
        ' leaves them Red.
        If M = True Then
            If MsgBox(QWE(397), MsgBoxStyle.Critical Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                For N = 1 To DGV_SK.Rows.Count
                    If DGV_SK.Rows.Item(N - 1).Cells(0).Style.BackColor = Red Then
                        Dim selectedRow As DataGridViewRow = DGV_SK.Rows.Item(N - 1)
                        SetDGVRowColor(selectedRow, White)
                    End If
                Next
                GoTo Ripeti
            End If
            GoTo Fine
        End If
        MsgBox(QWE(398))
Fine:
        ' Chiamata gets 110 after a parameter send and 240 after a program send.
        If GB_Param.Visible = True Then
            Chiamata(110, "")
            Try
                ' Reloads DS_Row for the slave selected in FrmBririzo, because the loop left it
                ' holding the last slave sent.
                Form1.TabSlaveBririzoTableAdapter.GetDataSlave(DS_Row, FrmBririzo.DGV_Ind("IndSlave1", FrmBririzo.SelectedRow).Value)
            Catch
            End Try
        Else
            Chiamata(240, "")
        End If

        Me.InvioConfInCorso = False
        Me.ButtonI_Ks.Enabled = True
        Me.ButtonA_Ks.Enabled = True
        Me.CheckBox2.Enabled = True
        DGV_SK.Columns(0).ReadOnly = False
        GB_Param.Enabled = True
        ' Hiding the panel runs the Else branch of P_SK_VisibleChanged, which re-enables the
        ' buttons and clears NoClose.
        P_SK.Visible = False

    End Sub

    Private Sub ClearStato()

        ' Only labels with a Fixed3D border are cleared, so the caption labels keep their text.
        For Each C As Control In GroupBox2.Controls
            If (TypeOf (C) Is Label) = True Then
                If DirectCast(C, Label).BorderStyle = BorderStyle.Fixed3D Then
                    C.BackColor = White
                    C.Text = ""
                End If
            End If
        Next
        TA.Clear()

    End Sub

    Private Sub ButtonMC_Click(sender As Object, e As System.EventArgs) Handles ButtonMC.Click

        Me.AccessibleName = Cfg.Matricola


        ' The dialog opens only when all four labels hold text; otherwise the click does nothing.
        If L98.Text <> "" AndAlso L10.Text <> "" AndAlso L11.Text <> "" AndAlso L12.Text <> "" Then

            FrmModConsSlave.Show(Me)

        End If

    End Sub

    Private Sub ButtonLS_Click(sender As Object, e As EventArgs) Handles ButtonLS.Click
        Dim esito As Boolean

        NoClose = True
        Me.Label12.Focus()

        ' Clear stato precedente
        ClearStato()

        Me.ButtonLS.Enabled = False
        Me.BF_OFF.Enabled = False
        Me.BF_ON.Enabled = False
        Me.P_ChangeSlave.Enabled = False

        CursorON(True, QWE(270))

        ' The state request is the master serial, the address byte (0 on a direct connection) and
        ' an extra 0, sent as command 9.
        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR = True Then
            DatiTX.Add(0)
        Else
            DatiTX.Add(Cfg.IndSlave)
        End If
        DatiTX.Add(0)
        If SendCommand(0, 9, False, False) = False Then
            CursorOFF(True, True)
            ShowMsgBoxError(QWE(272))
        Else
            CursorOFF(True, True)
            ' Even when StateView returns False, the panel still flashes, the slave is added to
            ' ListSlave and Chiamata runs; only a warning follows.
            esito = StateView(True)
            FlashBorder(GroupBox2, "Lime", 5, 0.5D)
            ListSlave.Add(TBI.Text)
            ListSlave.Add(0)
            Chiamata(180, "")
            If esito = False Then
                MsgBox(QWE(498), MsgBoxStyle.Exclamation)
            End If
        End If

        Me.ButtonLS.Enabled = True
        Me.BF_OFF.Enabled = True
        Me.BF_ON.Enabled = True
        Me.P_ChangeSlave.Enabled = True

        NoClose = False

    End Sub

End Class
