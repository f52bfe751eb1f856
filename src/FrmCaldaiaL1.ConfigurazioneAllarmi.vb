' Runs the alarm configuration panel and the grid of saved state records. EnableConfAlm switches
' the panel between edit and view mode and sets InModifica, which DGV_R_SelectionChanged reads to
' refuse row selection while editing. Selecting one grid row shows that saved record and locks the
' panel. Button_RDB_A, Button_Esci or deleting the row put the live configuration back and restore
' the same set of button states. Board exchanges stage a payload with LoadString and
' Seriale.DatiTX, then call Seriale.SendCommand with a command number. Each long exchange sets
' NoClose and disables Panel5, GB_CA and P_ChangeSlave until it ends.
Imports System.IO.Ports
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe

Partial Public Class FrmCaldaiaL1
    Inherits System.Windows.Forms.Form

#Region " Configurazione Allarmi "

    ''' <summary>
    ''' Par True enters edit mode and False returns to view mode. The loop reaches only direct
    ''' children of GB_CA and skips labels, list boxes, status strips and group boxes, so the
    ''' controls that must follow the mode are then switched one by one.
    ''' </summary>
    Private Sub EnableConfAlm(Optional ByVal Par As Boolean = True)
        For Each c As Object In GB_CA.Controls
            If TypeOf c Is Label OrElse TypeOf c Is ListBox OrElse TypeOf c Is StatusStrip OrElse TypeOf c Is GroupBox Then
                Continue For
            End If

            ' c is typed Object, so Enabled is set late-bound on whatever control type the child
            ' is.
            c.Enabled = Par
        Next

        DUD_SondaFumi.Enabled = Par
        DUD_SondaFumiSoglia.Enabled = Par
        CB_RAT.Enabled = Par
        ' DTP_OI can be edited only when CB_RAT is also checked, the same rule
        ' CB_RAT_CheckedChanged keeps afterwards.
        DTP_OI.Enabled = Par AndAlso CB_RAT.Checked
        DUD_CR_I.Enabled = Par
        DUD_CR_LI.Enabled = Par
        NUD_CR_SA.Enabled = Par
        Label275.Enabled = Par
        DTP_CR_TR.Enabled = Par

        Label276.Enabled = Par
        CB_CR.Enabled = Par

        ' The modify, read and write buttons work only in view mode, and the cancel and save
        ' buttons only in edit mode.
        ButtonM_A.Enabled = Not Par
        ButtonI_A.Enabled = Not Par
        ButtonL_A.Enabled = Not Par
        ButtonA_A.Enabled = Par
        ButtonS_A.Enabled = Par
        ' Gestione delle combo delle valvole miscelatrici del Tank SE esistono ...
        If Par Then
            ' These lines run only when entering edit mode. Each set of four combos is enabled
            ' only while its DUD_S_Max control is hidden; for example, a visible DUD_S_Max2
            ' disables the four combos ending in _4.
            CB_A_INDGT1_4.Enabled = Not DUD_S_Max2.Visible
            CB_A_INDGT3_4.Enabled = Not DUD_S_Max2.Visible
            CB_A_INDGT4_4.Enabled = Not DUD_S_Max2.Visible
            CB_A_INDGT5_4.Enabled = Not DUD_S_Max2.Visible

            CB_A_INDGT1_2.Enabled = Not DUD_S_Max3.Visible
            CB_A_INDGT2_2.Enabled = Not DUD_S_Max3.Visible
            CB_A_INDGT4_2.Enabled = Not DUD_S_Max3.Visible
            CB_A_INDGT5_2.Enabled = Not DUD_S_Max3.Visible

            CB_A_INDGT1_3.Enabled = Not DUD_S_Max4.Visible
            CB_A_INDGT2_3.Enabled = Not DUD_S_Max4.Visible
            CB_A_INDGT3_3.Enabled = Not DUD_S_Max4.Visible
            CB_A_INDGT5_3.Enabled = Not DUD_S_Max4.Visible

            CB_A_INDGT1_5.Enabled = Not DUD_S_Max5.Visible
            CB_A_INDGT2_5.Enabled = Not DUD_S_Max5.Visible
            CB_A_INDGT3_5.Enabled = Not DUD_S_Max5.Visible
            CB_A_INDGT4_5.Enabled = Not DUD_S_Max5.Visible
        End If
        ' InModifica stays True for the whole edit, so grid selections are cleared until
        ' EnableConfAlm(False) runs.
        P_ChangeSlave.Enabled = Not Par
        InModifica = Par
    End Sub

    Private Sub ButtonM_A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonM_A.Click
        ' Leaving out the argument takes the default True, which opens edit mode.
        EnableConfAlm()
    End Sub

    Private Sub ButtonA_A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA_A.Click
        ' Cancel leaves edit mode, then repaints the form from the in-memory alarm configuration,
        ' so unsaved edits are discarded.
        EnableConfAlm(False)
        SendCfgAlmTo("FORM", True)
    End Sub

    Private Sub ButtonS_A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonS_A.Click
        ' If validation fails, the panel stays in edit mode so the user can correct the values.
        If Not CheckAlmOK() Then
            Exit Sub
        End If
        EnableConfAlm(False)
        ' The form values go into the in-memory configuration first, and that is then written to
        ' the database only when one exists. The board is not written here.
        LoadCfgAlmFrom("FORM")
        If DB_Exist Then SendCfgAlmTo("DB", True)
    End Sub
#End Region

    ''' <summary>
    ''' Ends viewing a saved record: it drops the selection, blanks the state display and repaints
    ''' the live alarm configuration. It then restores the same button states that DGV_R_Row_Delete
    ''' sets after a delete.
    ''' </summary>
    Private Sub Button_RDB_A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_RDB_A.Click, Button_Esci.Click
        DGV_R.ClearSelection()
        ClearStato()
        SendCfgAlmTo("FORM", True)

        GroupBox19.Enabled = True
        B_Restart.Enabled = True
        GroupBox3.Enabled = True
        GroupBox16.Enabled = True
        B__L.Enabled = True
        B__M.Enabled = True

        Button_Esci.Enabled = False
        B_Delete.Enabled = False
        B__R.Enabled = False

        ButtonM_A.Enabled = True
        ButtonA_A.Enabled = False
        ButtonS_A.Enabled = False
        ButtonL_A.Enabled = True
        ButtonI_A.Enabled = True
        Button_RDB_A.Enabled = False

        ' Puts back the caption that DGV_R_SelectionChanged replaced with the record's date.
        GB_CA.Text = QWE(54)
    End Sub

    Private Sub ButtonL_A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonL_A.Click, ButtonL.Click
        ' Nothing is read until a master serial number is known.
        If MATRICOLA_MASTER = vbNullString Then Exit Sub

        ' NoClose is cleared again at Fine on every exit path.
        NoClose = True

        Panel5.Enabled = False
        GB_CA.Enabled = False
        P_ChangeSlave.Enabled = False

        CursorON(True, QWE(29))
        ' The command 10 payload is the serial number followed by two address bytes: 0 and 0 for a
        ' direct connection, or the two slave addresses from Cfg otherwise.
        LoadString(MATRICOLA_MASTER, 7)

        If CONN_DIR Then
            Seriale.DatiTX.Add(0)
            Seriale.DatiTX.Add(0)
        Else
            Seriale.DatiTX.Add(Cfg.IndSlave1)
            Seriale.DatiTX.Add(Cfg.IndSlave2)
        End If

        If Not Seriale.SendCommand(0, 10, False, False) Then GoTo Err_Com
        If DB_Exist Then
            ' With a database, the values in DatiRX(0)(0) and DatiRX(0)(2) must match the texts of
            ' L_IB1 and L_IB2, or nothing is loaded and Err_IB reports the difference. Without a
            ' database this check is skipped.
            If CStr(Seriale.DatiRX(0)(0)) = L_IB1.Text Then
                If CStr(Seriale.DatiRX(0)(2)) = L_IB2.Text Then
                    LoadCfgFrom("BOARD")
                    LoadString(MATRICOLA_MASTER, 7)
                    If CONN_DIR Then
                        Seriale.DatiTX.Add(0)
                        Seriale.DatiTX.Add(0)
                    Else
                        Seriale.DatiTX.Add(Cfg.IndSlave1)
                        Seriale.DatiTX.Add(Cfg.IndSlave2)
                    End If
                    ' The command 9 payload repeats the serial number and address bytes, then adds
                    ' three zero bytes.
                    Seriale.DatiTX.Add(0)
                    Seriale.DatiTX.Add(0)
                    Seriale.DatiTX.Add(0)
                    If Not Seriale.SendCommand(0, 9, False, False) Then GoTo Err_Com
                    ' LoadStatoFrom("BOARD") fills CfgStato, and the input settings read into it
                    ' are then copied into Cfg, field by field, only where they differ.
                    LoadStatoFrom("BOARD")
                    ' Salva la configurazione degli ingressi ed uscite nella configurazione attuale (in RAM)
                    If Cfg.InDigitali <> CfgStato.InDigitali Then Cfg.InDigitali = CfgStato.InDigitali
                    If Cfg.DescrizioneInNTC <> CfgStato.DescrizioneInNTC Then Cfg.DescrizioneInNTC = CfgStato.DescrizioneInNTC
                    If Cfg.DescrizioneInPT2 <> CfgStato.DescrizioneInPT2 Then Cfg.DescrizioneInPT2 = CfgStato.DescrizioneInPT2
                    If Cfg.DescrizioneInPT3 <> CfgStato.DescrizioneInPT3 Then Cfg.DescrizioneInPT3 = CfgStato.DescrizioneInPT3
                    If Cfg.DescrizioneIn010V <> CfgStato.DescrizioneIn010V Then Cfg.DescrizioneIn010V = CfgStato.DescrizioneIn010V

                    SendCfgTo("FORM", True) 'Invia la configurazione (in RAM) alla pagina !
                    SendCfgAlmTo("FORM", True) 'Invia la configurazione (in RAM) alla pagina !

                    SendCfgTo("DB", True) 'Invia la configurazione (in RAM) al DB !
                    SendCfgAlmTo("DB", True) 'Invia la configurazione allarmi (in RAM) al DB !

                    ' Rinfresca i dati
                    ' SE non si è in CONN_DIR !!!!
                    If Not CONN_DIR Then
                        RefreshData(Ind_L1, Ind_L2, True)
                    End If

                    ' Cancella gli eventi sotto il data-grid
                    If DGV_R.SelectedRows.Count > 0 Then
                        ' A shown record is cleared because the panel now holds live board data.
                        DGV_R.ClearSelection()
                        ClearStato()
                    End If
                    FlashBorder(GB_CA, "Lime", 5, 0.5D)
                    ' Both addresses are added to ListSlave only when at least one of them is
                    ' non-zero.
                    If Ind_L1 > 0 OrElse Ind_L2 > 0 Then
                        ListSlave.Add(Ind_L1)
                        ListSlave.Add(Ind_L2)
                    End If
                    Chiamata(170, "")
                    GoTo Fine_OK
                Else
                    GoTo Err_IB
                End If
            Else
                GoTo Err_IB
            End If
        Else
            ' Without a database, the same read runs with no identity check, no database write, no
            ' refresh and no ListSlave entry.
            LoadCfgFrom("BOARD")
            LoadString(MATRICOLA_MASTER, 7)
            If CONN_DIR Then
                Seriale.DatiTX.Add(0)
                Seriale.DatiTX.Add(0)
            Else
                Seriale.DatiTX.Add(Cfg.IndSlave1)
                Seriale.DatiTX.Add(Cfg.IndSlave2)
            End If
            Seriale.DatiTX.Add(0)
            Seriale.DatiTX.Add(0)
            Seriale.DatiTX.Add(0)
            If Not Seriale.SendCommand(0, 9, False, False) Then GoTo Err_Com
            LoadStatoFrom("BOARD")
            ' Salva la configurazione degli ingressi ed uscite nella configurazione attuale (in RAM)
            If Cfg.InDigitali <> CfgStato.InDigitali Then Cfg.InDigitali = CfgStato.InDigitali
            If Cfg.DescrizioneInNTC <> CfgStato.DescrizioneInNTC Then Cfg.DescrizioneInNTC = CfgStato.DescrizioneInNTC
            If Cfg.DescrizioneInPT2 <> CfgStato.DescrizioneInPT2 Then Cfg.DescrizioneInPT2 = CfgStato.DescrizioneInPT2
            If Cfg.DescrizioneInPT3 <> CfgStato.DescrizioneInPT3 Then Cfg.DescrizioneInPT3 = CfgStato.DescrizioneInPT3
            If Cfg.DescrizioneIn010V <> CfgStato.DescrizioneIn010V Then Cfg.DescrizioneIn010V = CfgStato.DescrizioneIn010V
            SendCfgTo("FORM", True) 'Invia la configurazione (in RAM) alla pagina !
            SendCfgAlmTo("FORM", True) 'Invia la configurazione (in RAM) alla pagina !
            FlashBorder(GB_CA, "Lime", 5, 0.5D)
            GoTo Fine_OK
        End If

' Err_Com jumps past Fine_OK. Err_IB has no jump, so it falls through into Fine_OK and calls
' CursorOFF a second time before reaching Fine.
Err_Com:
        CursorOFF(True, True)
        ShowMsgBoxError(QWE(36))
        GoTo Fine
Err_IB:
        CursorOFF(True, True)
        Dim stringa As String = ""
        ' The message lists only the values that differ; for example, if only the second one
        ' differs, stringa holds just the QWE(253) line.
        If CStr(Seriale.DatiRX(0)(0)) <> L_IB1.Text Then stringa = QWE(252) & " = " & CStr(Seriale.DatiRX(0)(0)) & " !" & vbCrLf
        If CStr(Seriale.DatiRX(0)(2)) <> L_IB2.Text Then stringa &= QWE(253) & " = " & CStr(Seriale.DatiRX(0)(2)) & " !"
        MsgBox(QWE(254) & vbNewLine & stringa, MsgBoxStyle.Critical)
Fine_OK:
        CursorOFF(True, True)
Fine:
        Panel5.Enabled = True
        GB_CA.Enabled = True
        P_ChangeSlave.Enabled = True
        NoClose = False
    End Sub

    ''' <summary>
    ''' The checks run in this order: serial number, alarm values, general configuration, then user
    ''' confirmation. A failed configuration check opens tab TP2 so the user can see the problem.
    ''' </summary>
    Private Sub B_I_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonI_A.Click
        If MATRICOLA_MASTER = vbNullString Then Exit Sub
        If Not CheckAlmOK() Then Exit Sub
        If Not CheckConfOK() Then
            TabControl1.SelectTab(TP2)
            Exit Sub
        End If
        If MsgBox(QWE(53), MsgBoxStyle.OkCancel + MsgBoxStyle.Exclamation) = MsgBoxResult.Cancel Then Exit Sub

        NoClose = True

        Panel5.Enabled = False
        GB_CA.Enabled = False
        P_ChangeSlave.Enabled = False

        CursorON(True, QWE(37))

        ' The general configuration is staged and sent with command 11 before the alarm
        ' configuration goes with command 44. ReReadCfg then reads back, and any failed step jumps
        ' to Err_Com.
        SendCfgTo("BOARD", True)
        If Not Seriale.SendCommand(0, 11, False, False) Then GoTo Err_Com

        SendCfgAlmTo("BOARD", True)
        If Not Seriale.SendCommand(0, 44, False, False) Then GoTo Err_Com

        If Not ReReadCfg() Then GoTo Err_Com

        FlashBorder(GB_CA, "Lime", 5, 0.5D)
        CursorOFF(True, True)
        ' On success, the Err_Com message is skipped and only the shared re-enabling at Fine runs.
        GoTo Fine
Err_Com:
        CursorOFF(True, True)
        ShowMsgBoxError(QWE(38))
Fine:
        Panel5.Enabled = True
        GB_CA.Enabled = True
        P_ChangeSlave.Enabled = True
        NoClose = False
    End Sub

    ''' <summary>
    ''' Stores the current state in the database through SendStatoTo("DB"). The selection handler is
    ''' detached meanwhile, so grid changes and the ClearSelection call do not load a record. The
    ''' grid then scrolls to the newest row at the bottom.
    ''' </summary>
    Private Sub B__R_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B__R.Click
        Try
            Dim dataora As Date = CfgStato.DataOra
            RemoveHandler DGV_R.SelectionChanged, AddressOf DGV_R_SelectionChanged
            SendStatoTo("DB", True, 0, True)
            DGV_R.ClearSelection()
            AddHandler DGV_R.SelectionChanged, AddressOf DGV_R_SelectionChanged
            If DGV_R.RowCount > 0 Then DGV_R.FirstDisplayedScrollingRowIndex = DGV_R.RowCount - 1
            B__R.Enabled = False
        Catch
            ' Removing before adding leaves exactly one subscription wherever the failure
            ' happened: if the handler was still attached, Remove then Add keeps one, and if it
            ' was detached, Remove does nothing and Add restores it.
            RemoveHandler DGV_R.SelectionChanged, AddressOf DGV_R_SelectionChanged
            AddHandler DGV_R.SelectionChanged, AddressOf DGV_R_SelectionChanged
            FlashControl(Label_DO, "Red", 0.5D)
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves both Click and KeyDown, so e is typed Object. OrElse evaluates e.KeyCode
    ''' only when the sender is not B_Delete, which keeps a Click's EventArgs from being asked for a
    ''' key.
    ''' </summary>
    Private Sub DGV_R_Row_Delete(ByVal sender As Object, ByVal e As Object) Handles B_Delete.Click, DGV_R.KeyDown
        If DGV_R.SelectedRows.Count = 0 Then Exit Sub
        If sender.name = "B_Delete" OrElse e.KeyCode = Keys.Delete Then
            Dim res As MsgBoxResult
            res = MsgBox(QWE(275), MsgBoxStyle.YesNo + MsgBoxStyle.Information)
            If res = MsgBoxResult.Yes Then
                ' The handler is detached so that removing selected rows does not load another
                ' record.
                RemoveHandler DGV_R.SelectionChanged, AddressOf DGV_R_SelectionChanged
                For Each row As DataGridViewRow In DGV_R.SelectedRows
                    ' Deleting the bound row removes it from grid and table (under Mono Rows.Remove leaves the table row).
                    CType(row.DataBoundItem, DataRowView).Delete()
                Next
                DGV_R.ClearSelection()
                AddHandler DGV_R.SelectionChanged, AddressOf DGV_R_SelectionChanged
                Try
                    ' The table adapter writes the pending deletions to the database, and a
                    ' failure goes to ErrorDB. The panel is reset after this either way.
                    Form1.TabStatoCaldaiaTableAdapter.Update(Me.DatabaseDataSet.TabStatoCaldaia)
                Catch
                    ErrorDB("")
                End Try

                ClearStato()
                SendCfgAlmTo("FORM", True)

                GroupBox19.Enabled = True
                B_Restart.Enabled = True
                GroupBox3.Enabled = True
                GroupBox16.Enabled = True
                B__L.Enabled = True
                B__M.Enabled = True

                Button_Esci.Enabled = False
                B_Delete.Enabled = False
                B__R.Enabled = False

                ButtonM_A.Enabled = True
                ButtonA_A.Enabled = False
                ButtonS_A.Enabled = False
                ButtonL_A.Enabled = True
                ButtonI_A.Enabled = True
                Button_RDB_A.Enabled = False

                GB_CA.Text = QWE(54)
                Label23.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Blanks the whole state display: it clears texts, resets backgrounds to white and empties the
    ''' list boxes. It also disposes every control in PanelBlocks and puts the inputs in GroupBox3
    ''' back to their first or lowest values.
    ''' </summary>
    Private Sub ClearStato()
        Label_PF1.ResetText()
        Label_PF1.BackColor = Color.White
        Label_PF2.ResetText()
        Label_PF2.BackColor = Color.White
        Label_PO.ResetText()
        Label_PO.BackColor = Color.White
        Label_C.ResetText()
        Label_C.BackColor = Color.White
        Label_0_10V.ResetText()
        Label_0_10V.BackColor = Color.White
        Label_S.ResetText()
        Label_S.BackColor = Color.White
        Label_VM.ResetText()
        Label_VM.BackColor = Color.White
        Label_PC.ResetText()
        Label_PC.BackColor = Color.White
        Label_DO.ResetText()
        Label_Mix_Ap.ResetText()
        Label_Mix_SP.ResetText()
        Label_Mix_TA.ResetText()
        TA.ResetText()

        LB_010V.Items.Clear()
        LB_NTC.Items.Clear()
        LB_PT2.Items.Clear()
        LB_PT3.Items.Clear()
        LB_R1.Items.Clear()
        LB_R2.Items.Clear()
        LB_TipoBruciatore.Items.Clear()

        For Each objControl As Object In GroupBoxS.Controls
            If TypeOf (objControl) Is Label Then
                Dim lb As Label
                lb = CType(objControl, Label)
                ' Only labels with a FixedSingle border are reset, so the other labels in
                ' GroupBoxS keep their text.
                If lb.BorderStyle = Windows.Forms.BorderStyle.FixedSingle Then
                    lb.ResetText()
                    lb.BackColor = Color.White
                End If
            End If
        Next

        ' Each disposed control leaves PanelBlocks.Controls while it is being walked, so the pass
        ' repeats until the collection is empty.
        Do
            For Each c As Object In PanelBlocks.Controls
                c.dispose()
            Next
        Loop While Not PanelBlocks.Controls.Count = 0

        ' Setting SelectedIndex to 0 assumes these up-down controls hold at least one item.
        DUD_Funz.SelectedIndex = 0
        NUD_MAN.Value = NUD_MAN.Minimum
        DTP_T.Text = "00:00:00"
        NUD_010V.Value = Decimal.Zero

        For Each c As Object In GroupBox3.Controls
            If TypeOf c Is CheckBox Then
                Dim cb As CheckBox = CType(c, CheckBox)
                cb.Checked = False
            ElseIf TypeOf c Is DomainUpDown Then
                Dim dud As DomainUpDown = CType(c, DomainUpDown)
                dud.SelectedIndex = 0
            End If
        Next

        Label_GSM.ResetText()
    End Sub

    Private Sub DGV_R_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles DGV_R.RowPostPaint
        ' Under Mono a bound grid is rebuilt without RowsAdded: a painted row means there is one to export.
        B_Excel.Enabled = True
        ' This runs on every repaint, so the date colour follows the current value: red when
        ' AllarmiDGV is above zero, black otherwise.
        If DGV_R("AllarmiDGV", e.RowIndex).Value > 0 Then
            DGV_R.Rows(e.RowIndex).Cells("DataOraDGV").Style.ForeColor = Color.Red
        Else
            DGV_R.Rows(e.RowIndex).Cells("DataOraDGV").Style.ForeColor = Color.Black
        End If
    End Sub

    Private Sub DGV_R_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles DGV_R.RowsAdded
        B_Excel.Enabled = True
    End Sub

    Private Sub DGV_R_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DGV_R.RowsRemoved
        ' Export stays possible until the last row is removed.
        If DGV_R.RowCount = 0 Then
            B_Excel.Enabled = False
        End If
    End Sub

    Private Sub DGV_R_SelectionChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles DGV_R.SelectionChanged
        ' NoSelect gives a one-shot suppression: the selection is cleared and the flag reset. With
        ' no row selected afterwards, the load below is skipped.
        If NoSelect Then
            DGV_R.ClearSelection()
            NoSelect = False
        End If
        If InModifica Then
            DGV_R.ClearSelection()
            Exit Sub
        End If

        ' Only exactly one selected row loads a record, so a multi-row selection kept for deletion
        ' shows nothing. The first cell's date, with Ind_L1 and Ind_L2, selects the stored row.
        If DGV_R.SelectedRows.Count = 1 Then
            Dim DO1 As Date = DGV_R.SelectedRows(0).Cells(0).Value

            ' A failing query is reported through ErrorDB and the row is not loaded.
            Try
                Form1.TabStatoCaldaiaTableAdapter.GetDataSlave(DS_RowS, Ind_L1, Ind_L2, DO1)
            Catch
                ErrorDB("")
                Exit Sub
            End Try

            ' The fetched row goes through the in-memory state and then onto the form, which also
            ' fills Label_DO, used in the caption below.
            LoadStatoFrom("DB")
            SendStatoTo("FORM", True, 0, True)

            GB_CA.Text = QWE(55) & " (" & Label_DO.Text & ")"
            ' While a record is shown, only exit, delete and leave-record stay usable; editing,
            ' reading, writing and restarting are locked.
            GroupBox19.Enabled = False
            B_Restart.Enabled = False
            GroupBox3.Enabled = False
            GroupBox16.Enabled = False
            B__L.Enabled = False
            B__M.Enabled = False

            Button_Esci.Enabled = True
            B_Delete.Enabled = True
            B__R.Enabled = False

            ButtonM_A.Enabled = False
            ButtonA_A.Enabled = False
            ButtonS_A.Enabled = False
            ButtonL_A.Enabled = False
            ButtonI_A.Enabled = False
            Button_RDB_A.Enabled = True
        End If
    End Sub

    Private Sub CB_RAT_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_RAT.CheckedChanged
        ' Keeps DTP_OI enabled only while CB_RAT is checked, outside the mode switch as well.
        DTP_OI.Enabled = CB_RAT.Checked
    End Sub

    Private Sub B_Restart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Restart.Click
        If MATRICOLA_MASTER = "" Then Exit Sub

        ' Any answer other than Yes cancels the restart.
        If MsgBox(QWE(391), MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation) <> MsgBoxResult.Yes Then Exit Sub

        NoClose = True
        B__M.Enabled = False
        B__L.Enabled = False
        GroupBox3.Enabled = False
        GroupBox19.Enabled = False
        B_Restart.Enabled = False
        GB_Rec.Enabled = False
        P_ChangeSlave.Enabled = False


        CursorON(True, "")

        ' The command 12 payload is the serial number, then the first address byte (0 for a direct
        ' connection, otherwise Ind_L1), 3, 255 and four zero bytes. It ends with the second
        ' address byte (0 or Ind_L2) and a last 0. These addresses come from Ind_L1 and Ind_L2
        ' rather than from Cfg.
        LoadString(MATRICOLA_MASTER, 7)
        If CONN_DIR Then
            Seriale.DatiTX.Add(0)
        Else
            Seriale.DatiTX.Add(Ind_L1)
        End If
        Seriale.DatiTX.Add(3)
        Seriale.DatiTX.Add(255)
        Seriale.DatiTX.Add(0)
        Seriale.DatiTX.Add(0)
        Seriale.DatiTX.Add(0)
        Seriale.DatiTX.Add(0)
        If CONN_DIR Then
            Seriale.DatiTX.Add(0)
        Else
            Seriale.DatiTX.Add(Ind_L2)
        End If
        Seriale.DatiTX.Add(0)

        If Not Seriale.SendCommand(0, 12, False, False) Then
            CursorOFF(True, False)
            ShowMsgBoxError(Nothing)
        Else
            CursorOFF(True, False)
            FlashBorder(B_Restart, "Lime", 5, 0.5D)
            ' After a successful restart, the FrmInstallazione connect handler is called directly,
            ' but only when DUD1 is at index 1 and InternetConnected is True.
            If DUD1.SelectedIndex = 1 AndAlso InternetConnected Then FrmInstallazione.ButtonConnetti_Click(Nothing, Nothing)
        End If

        ' This runs on both outcomes, since there is no early exit between CursorON and here.
        B__M.Enabled = True
        B__L.Enabled = True
        GroupBox3.Enabled = True
        GroupBox19.Enabled = True
        B_Restart.Enabled = True
        GB_Rec.Enabled = True
        P_ChangeSlave.Enabled = True
        NoClose = False
    End Sub

End Class
