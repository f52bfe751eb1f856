' Sends and reads Kronos settings to and from slaves. ButtonKI_Click stages the board
' configuration, runs commands 15 and 54 for one slave, and loads the reply into the form and,
' when DB_Exist is set, into the database. It can then open the P_SK panel so ButtonI_Ks_Click
' repeats the transfer, or sends programs, for each slave checked in DGV_SK. ButtonLS_Click runs
' command 9 and shows the result in GroupBox8. While a transfer runs, NoClose stays True. Hiding
' P_SK re-enables the buttons and clears NoClose, which ends any flow that left the form disabled.
' Each slave handled successfully is added to ListSlave as a pair with 0.
Partial Public Class FrmClima
    Inherits System.Windows.Forms.Form

#Region " Sottoprogrammi "
    Private Sub ButtonKI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKI.Click
        Dim r As Boolean
        Dim QV As Object
        Dim listErrors As Collection

        If Not CheckValid() Then Exit Sub
        ' Stays True until Fine, or until P_SK is hidden if the method leaves through the Exit Sub
        ' below.
        NoClose = True

        EnableButtons(False, False, False, False, False, False, False, False, False, False)

        ' 63 is the value with all six bits set (1+2+4+8+16+32), the same bits ButtonI_Ks_Click
        ' builds from its check boxes, so the whole configuration is staged here.
        SendCfgKronosTo("BOARD", 0, 63)
        CursorON(True, QWE(37))

        ' If this first command fails, only the error is shown and control falls through to Fine,
        ' which re-enables the form.
        r = SendCommand(0, 15, False, False)
        If Not r Then
            CursorOFF(True, True)
            ShowMsgBoxError(QWE(38))
        Else
            Form1.StatusLabel.Text = QWE(29)

            LoadString(MATRICOLA_MASTER, 7)
            ' The address sent is 0 when CONN_DIR is set, and Cfg.IndSlave otherwise.
            If CONN_DIR Then
                DatiTX.Add(0)              'Indirizzo Slave
            Else
                DatiTX.Add(Cfg.IndSlave)
            End If

            r = SendCommand(0, 54, False, False)
            CursorOFF(True, True)

            If Not r Then
                ShowMsgBoxError(QWE(36))
            Else
                If DB_Exist Then
                    ' The first value of the reply must equal TBI.Text. If it differs, nothing is
                    ' loaded or written to the database.
                    If CStr(DatiRX(0)(0)) <> TBI.Text Then
                        MsgBox(QWE(254) & " " & QWE(252) & " = " & CStr(DatiRX(0)(0)) & " !", MsgBoxStyle.Critical)
                        ' Esci e riabilita la form
                        GoTo Fine
                    End If

                    ' The reply configuration goes to the form and the database, and the slave is
                    ' recorded in ListSlave. Without a database, only the form is updated.
                    LoadCfgKronosFrom("BOARD")
                    SendCfgKronosTo("FORM", 0, 63)
                    SendCfgKronosTo("DB", 0, 63)
                    ListSlave.Add(TBI.Text)
                    ListSlave.Add(0)
                Else
                    LoadCfgKronosFrom("BOARD")
                    SendCfgKronosTo("FORM", 0, 63)
                End If

                ' mostra finestre impostazioni modificate
                listErrors = New Collection
                For Each QV In TP3.Controls

                    ' The double negation reduces to "is a GroupBox AndAlso is visible", so only
                    ' the visible group boxes of TP3 are collected for flashing.
                    If Not ((Not TypeOf QV Is GroupBox) OrElse (Not QV.visible)) Then
                        listErrors.Add(QV)
                    End If

                Next

                FlashBorders(listErrors, "Lime", 5, 0.5)

                ' mostra finestra tipo K.s
                Try
                    ' A slave list is offered only when CONN_DIR is False and more than one type K
                    ' slave exists. Any exception from the table adapters is swallowed, and the
                    ' method goes on.
                    If Not CONN_DIR AndAlso Form1.TabSlaveTableAdapter.GetNumSlaveTipoK > 1 Then
                        If MsgBox(QWE(255), MsgBoxStyle.Information Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            Form1.TabSlaveBririzoTableAdapter.FillTipoK(Me.DatabaseDataSet.TabSlaveBririzo, Cfg.IndSlave)
                            P_SK.Visible = True

                            ' Leaves with the buttons still disabled and NoClose still True.
                            ' P_SK_VisibleChanged restores both when the panel is hidden again.
                            Exit Sub
                        End If
                    End If
                    ' nel caso DS_2 risulti vuoto o nothing gestisco l'errore catchando l'eccezione
                Catch
                End Try

                If DB_Exist Then Chiamata(110, "")
            End If
        End If

        ' riabilita la form trasparente
Fine:   EnableButtons(True, False, False, True, True, True, True, True, True, True)
        NoClose = False
    End Sub
#End Region

#Region " Slave K.s "
    Private Sub DGV_SK_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGV_SK.SizeChanged
        ' "/" gives a Double that VB rounds to the Integer Left. For example, a 40-pixel column
        ' and a 15-pixel box give 12.5, which rounds to 12.
        CheckBox2.Left = DGV_SK.Left + (DGV_SK.Columns(0).Width - CheckBox2.Width) / 2
    End Sub

    Private Sub DGV_SK_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGV_SK.SelectionChanged
        ' Any selection is removed as soon as it is made, so no row shows the selection highlight
        ' over its status color.
        DGV_SK.ClearSelection()
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        ' Rows are 1-based here and indexed as i - 1. An empty grid skips the loop.
        For i As Integer = 1 To DGV_SK.Rows.Count
            DGV_SK.Item(0, i - 1).Value = CheckBox2.CheckState
        Next
    End Sub

    Private Sub P_SK_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles P_SK.VisibleChanged
        Dim i As Integer

        If P_SK.Visible Then
            ' Without the parameter box, the panel shrinks to the grid width plus 32 and is
            ' centred on GB_Zona1. For example, with Left 10, a width of 400 and a grid of 200,
            ' the panel is 232 wide at Left 10 + 168/2 = 94.
            If Not GB_Param.Visible Then
                P_SK.Width = DGV_SK.Width + 32
                P_SK.Left = GB_Zona1.Left + (GB_Zona1.Width - P_SK.Width) / 2
            End If

            SetDGVColor(DGV_SK, Color.White)
            ' Opening the panel selects every slave row and every parameter check box by default.
            CheckBox2.Checked = True

            For i = 1 To DGV_SK.Rows.Count
                DGV_SK.Item(0, i - 1).Value = CheckState.Checked
            Next

            Dim chk As CheckBox
            For Each chk In GB_Param.Controls
                chk.Checked = True
            Next

            P_SK.Refresh()
            Panel2.Enabled = False
        Else
            ' evita che la stessa opzione possa essere comandata contemporaneamente da due form
            GB_Param.Visible = True

            ' ripristina pannello x slave K.s
            P_SK.Width = GB_Zona1.Width
            P_SK.Left = GB_Zona1.Left

            ' riabilita la form trasparente
            EnableButtons(True, False, False, True, True, True, True, True, True, True)
            ' This ends the disabled state that ButtonKI_Click leaves when it opens the panel, and
            ' the state at the end of ButtonI_Ks_Click.
            NoClose = False

            P_SK.Refresh()
            Panel2.Enabled = True
        End If
    End Sub

    Private Sub ButtonA_Ks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA_Ks.Click
        ' When idle, this button closes the panel. During a send, it clears InvioConfInCorso, and
        ' the send loop tests that flag before each row, so it stops before the next slave.
        If Not InvioConfInCorso Then
            P_SK.Visible = False
        Else
            InvioConfInCorso = False
            ButtonA_Ks.Enabled = False

            Form1.StatusLabel.Text = QWE(44)
        End If
    End Sub

    Private Sub ButtonI_Ks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonI_Ks.Click
        Dim r As Boolean
        Dim datiTemp As Byte
        Dim i As Integer
        Dim info As Boolean, err As Boolean

        ' verifica es. selezione check box
        If GB_Param.Visible Then
            For Each chk As CheckBox In GB_Param.Controls
                If chk.Checked Then
                    info = True
                    Exit For
                End If
            Next
            If Not info Then Exit Sub
        End If

        ' verifica es. selezione slave in DGV
        info = False
        For i = 1 To DGV_SK.Rows.Count
            If DGV_SK.Item(0, i - 1).Value = CheckState.Checked Then
                info = True
                Exit For
            End If
        Next
        If Not info Then Exit Sub

        InvioConfInCorso = True

        ButtonI_Ks.Enabled = False
        CheckBox2.Enabled = False
        DGV_SK.Columns(0).ReadOnly = True
        GB_Param.Enabled = False

        DGV_SK.ClearSelection()

        ' carica dati selezionati in mask
        If CheckBox3.Checked Then datiTemp = datiTemp Or 1
        If CheckBox4.Checked Then datiTemp = datiTemp Or 2
        If CheckBox5.Checked Then datiTemp = datiTemp Or 4
        If CheckBox6.Checked Then datiTemp = datiTemp Or 8
        If CheckBox7.Checked Then datiTemp = datiTemp Or 16
        If CheckBox8.Checked Then datiTemp = datiTemp Or 32

        ' Repeats until a pass has no errors, the send is cancelled, or the user declines to
        ' retry.
        Do
            err = False

            If GB_Param.Visible Then
                CursorON(True, QWE(195))

                For i = 1 To DGV_SK.Rows.Count
                    If Not InvioConfInCorso Then Exit For

                    If DGV_SK.Item(0, i - 1).Value = CheckState.Checked Then
                        ' Rows already green succeeded in an earlier pass and are skipped, so a
                        ' retry sends only to the other checked rows.
                        If DGV_SK.Rows(i - 1).Cells(0).Style.BackColor <> Color.YellowGreen Then
                            ' scroll up/down
                            DGV_SK.FirstDisplayedScrollingRowIndex = i - 1

                            SetDGVRowColor(DGV_SK.Rows(i - 1), Color.Yellow)

                            DGV_SK.Refresh()

                            SendCfgKronosTo("BOARD", DGV_SK.Item(1, i - 1).Value, datiTemp)

                            r = SendCommand(0, 15, False, False)
                            If Not r Then
                                SetDGVRowColor(DGV_SK.Rows(i - 1), Color.Red)
                                err = True
                            Else
                                LoadString(MATRICOLA_MASTER, 7)
                                DatiTX.Add(DGV_SK.Item(1, i - 1).Value)

                                r = SendCommand(0, 54, False, False)
                                ' Success also needs the first reply value to match the slave
                                ' address just sent.
                                If r AndAlso DatiRX(0)(0) = DGV_SK.Item(1, i - 1).Value Then
                                    Try
                                        ' Errors from loading the slave's row are ignored. The
                                        ' board configuration is still copied to the database.
                                        Form1.TabSlaveBririzoTableAdapter.GetDataSlave(DS_Row, DGV_SK.Item(1, i - 1).Value)
                                    Catch
                                    End Try
                                    LoadCfgKronosFrom("BOARD")
                                    SendCfgKronosTo("DB", 0, 63)

                                    SetDGVRowColor(DGV_SK.Rows(i - 1), Color.YellowGreen)
                                    ListSlave.Add(DGV_SK.Item(1, i - 1).Value)
                                    ListSlave.Add(0)
                                Else
                                    SetDGVRowColor(DGV_SK.Rows(i - 1), Color.Red)
                                    err = True
                                End If
                            End If
                        End If
                    End If
                Next
            Else
                CursorON(True, QWE(262))

                ' Programs are loaded from the form once, before the loop, and then sent to each
                ' checked slave.
                LoadProgramsFromForm()

                For i = 1 To DGV_SK.Rows.Count
                    If Not InvioConfInCorso Then Exit For

                    If DGV_SK.Item(0, i - 1).Value = CheckState.Checked Then
                        If DGV_SK.Rows(i - 1).Cells(0).Style.BackColor <> Color.YellowGreen Then
                            ' scroll up/down
                            DGV_SK.FirstDisplayedScrollingRowIndex = i - 1

                            SetDGVRowColor(DGV_SK.Rows(i - 1), Color.Yellow)
                            DGV_SK.Refresh()

                            r = SendProgramsToBoard(DGV_SK.Item(1, i - 1).Value, CByte(sender.accessibledescription))
                            If Not r Then
                                ' evidenzio errore trasmissione
                                SetDGVRowColor(DGV_SK.Rows(i - 1), Color.Red)
                                err = True
                            Else
                                SetDGVRowColor(DGV_SK.Rows(i - 1), Color.YellowGreen)
                                ListSlave.Add(DGV_SK.Item(1, i - 1).Value)
                                ListSlave.Add(0)
                            End If
                        End If
                    End If
                Next
            End If

            CursorOFF(True, True)

            DGV_SK.ClearSelection()

            ' A cancel skips the completion message but still runs the cleanup at Info.
            If Not InvioConfInCorso Then GoTo Info

            If Not err Then Exit Do
            ' evidenzio gli errori e chiedo se riprovare
            If MsgBox(QWE(397), MsgBoxStyle.Critical + MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then GoTo Info

            ' ripristino colore
            For i = 1 To DGV_SK.Rows.Count
                ' Failed rows go back to white before the retry. They are re-sent anyway because
                ' they are not green.
                If DGV_SK.Rows(i - 1).Cells(0).Style.BackColor = Color.Red Then SetDGVRowColor(DGV_SK.Rows(i - 1), Color.White)
            Next
        Loop

        ' Reached only when a pass finishes with no error rows.
        MsgBox(QWE(398))
Info:
        If GB_Param.Visible Then
            Chiamata(110, "")
            Try
                ' DS_Row was moved to each target slave, so it is reloaded for the slave selected
                ' in FrmBririzo.
                Form1.TabSlaveBririzoTableAdapter.GetDataSlave(DS_Row, FrmBririzo.DGV_Ind("IndSlave1", FrmBririzo.SelectedRow).Value)
            Catch
            End Try
        Else
            Chiamata(240, "")
        End If

        InvioConfInCorso = False

        ButtonI_Ks.Enabled = True
        ButtonA_Ks.Enabled = True
        CheckBox2.Enabled = True
        DGV_SK.Columns(0).ReadOnly = False
        GB_Param.Enabled = True

        ' Hiding the panel runs P_SK_VisibleChanged, which restores GB_Param, the form buttons and
        ' NoClose.
        P_SK.Visible = False
    End Sub
#End Region

    Private Sub ClearStato()
        Dim c As Control

        For Each c In GroupBox8.Controls
            ' Only labels with a Fixed3D border are reset, so plain caption labels in GroupBox8
            ' keep their text.
            If TypeOf c Is Label AndAlso DirectCast(c, Label).BorderStyle = BorderStyle.Fixed3D Then
                c.BackColor = Color.White
                c.Text = ""
            End If
        Next

        ' cancella testo allarme/blocco
        TA.Clear()
    End Sub

    Private Sub ButtonMC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMC.Click
        AccessibleName = Cfg.Matricola

        ' The owned form opens only when all five labels have text. Otherwise the click has no
        ' visible effect.
        If L13.Text <> "" AndAlso L14.Text <> "" AndAlso L15.Text <> "" AndAlso LTR.Text <> "" AndAlso LTS.Text <> "" Then
            FrmModConsSlave.Show(Me)
        End If
    End Sub

    Private Sub ButtonLS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLS.Click
        Dim r As Boolean
        NoClose = True

        Label38.Focus()

        ' resetta dati posizione e stato
        ClearStato()

        ButtonLS.Enabled = False
        BF_OFF.Enabled = False
        BF_ON.Enabled = False
        P_ChangeSlave.Enabled = False

        CursorON(True, QWE(270))

        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then
            DatiTX.Add(0)
        Else
            DatiTX.Add(Cfg.IndSlave)
        End If
        DatiTX.Add(0)

        ' The request holds the string from LoadString, then the slave address (0 when CONN_DIR is
        ' set), then a trailing 0.
        r = SendCommand(0, 9, False, False)
        If Not r Then
            CursorOFF(True, True)
            ShowMsgBoxError(QWE(272))
        Else
            CursorOFF(True, True)
            ' After this, r holds the StateView result. False still records the slave and calls
            ' Chiamata(180), then warns with QWE(498).
            r = StateView(True)
            FlashBorder(GroupBox8, "Lime", 5, 0.5)

            ListSlave.Add(TBI.Text)
            ListSlave.Add(0)
            Chiamata(180, "")

            ' msgbox slave non raggiungibile
            If Not r Then MsgBox(QWE(498), MsgBoxStyle.Exclamation)
        End If

        ButtonLS.Enabled = True
        BF_OFF.Enabled = True
        BF_ON.Enabled = True
        P_ChangeSlave.Enabled = True
        NoClose = False
    End Sub
End Class
