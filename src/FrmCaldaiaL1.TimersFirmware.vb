' Runs the firmware-download follow-up for the boiler form with a chain of timers. It also guards
' tab switching, loads the calls grid and registers the compatibility controls. Timer3 polls the
' boards with command 43, moves a yellow highlight from row to row in ListView1 and, when the
' master row is included, hands over to Timer5, to Timer4 or to the internet disconnect steps.
' Each poll first calls Functions.LoadString, then adds three payload bytes to Seriale.DatiTX,
' then calls Seriale.SendCommand. VarGlobal.Tx_Fw_InProgress, set by EnableAll, locks the row
' checkboxes and the tab changes while a transfer is running.
Partial Public Class FrmCaldaiaL1
    Inherits System.Windows.Forms.Form

#Region "Dichiarazioni"

    ' verifica compatibilità

    ' Config Caldaia records

#End Region

#Region "Controlli"

#End Region

    Private Sub TimerCD_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCD.Tick
        ' The counter keeps its value between ticks, so the first four ticks do nothing and the
        ' request is first sent on the fifth tick.
        Static ContTX As Byte

        ContTX += 1
        If ContTX >= 5 Then
            TimerCD.Enabled = False

            ' richiesta stato attuale con messaggi in coda
            Functions.LoadString(VarGlobal.MATRICOLA_MASTER, 7)
            Seriale.DatiTX.Add(0)
            Seriale.DatiTX.Add(0)
            Seriale.DatiTX.Add(0)
            ' If the send fails and ContTX is still below 30, the timer is started again without
            ' resetting the counter, so each later tick sends again at once: ticks 5 to 29 retry,
            ' and at 30 the code falls through.
            If Seriale.SendCommand(0, 43, False, False) Then
                ' funzione andata a buon fine
            Else
                ' mancata risposta / invio
                If ContTX < 30 Then
                    ' ripeti invio
                    TimerCD.Enabled = True
                    Exit Sub
                End If
            End If
            ' Reached both after a good answer and after the 30th failed attempt; both board
            ' addresses are queued before Chiamata(160, "").
            Chiamate.ListSlave.Add(Ind_L1)
            Chiamate.ListSlave.Add(Ind_L2)
            Chiamate.Chiamata(160, "")

            Functions.CursorOFF(True, True)
            MsgBox(SetMenu.QWE(146))
            ButtonInviaFW.Enabled = True
            ButtonSelectFW.Enabled = True
            ' The flag is cleared here directly instead of through EnableAll, so ButtonSelectFWC,
            ' ButtonDeselectFWC and ComboBox1 keep whatever state they had.
            VarGlobal.Tx_Fw_InProgress = False
            ' The reset makes the next run of TimerCD start again with four idle ticks.
            ContTX = 0
        End If
    End Sub

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        ' Runs once per start. EnableAll below also sets Timer5.Enabled to False, and every row is
        ' painted white again.
        Timer5.Enabled = False
        Seriale.SP.Close()

        EnableAll()
        For az = 1 To ListView1.Items.Count
            ListView1.Items(az - 1).BackColor = Color.White
        Next
    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Static ContTX As Byte

        ' Like TimerCD, this waits until the fifth tick, then sends command 43 with the board
        ' addresses Ind_L1 and Ind_L2 as payload.
        ContTX += 1
        If ContTX >= 5 Then
            Timer4.Enabled = False

            ' richiesta conferma termine aggiornamento firmware
            Functions.LoadString(VarGlobal.MATRICOLA_MASTER, 7)
            Seriale.DatiTX.Add(Ind_L1)
            Seriale.DatiTX.Add(Ind_L2)
            Seriale.DatiTX.Add(0)
            ' On success row 0 turns YellowGreen only while the message box is open, because all
            ' rows are painted white right after it.
            If Seriale.SendCommand(0, 43, False, False) Then
                ' almeno una scheda ripristinata ....... OK !
                ColorLVRow(0, "YellowGreen")
                Functions.CursorOFF(True, True)
                MsgBox(SetMenu.QWE(146))

                ' azzero i colori relativi al completamento del FW
                For az = 1 To ListView1.Items.Count
                    ListView1.Items(az - 1).BackColor = Color.White
                Next
                EnableAll()
                ContTX = 0
            Else
                ' mancata risposta / invio
                If ContTX < 20 Then
                    ' ripeti invio
                    Timer4.Enabled = True
                Else
                    ' non Ok
                    Functions.CursorOFF(True, True)
                    MsgBox(SetMenu.QWE(146))

                    ' azzero i colori relativi al ritorno folrzato al FW precedente
                    For az = 1 To ListView1.Items.Count
                        ListView1.Items(az - 1).BackColor = Color.White
                    Next
                    EnableAll()
                    ContTX = 0
                End If
            End If
        End If
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' LastColored keeps, across ticks, the SubItems(0) value of the row now shown yellow; 0
        ' means no slave row is highlighted.
        Static LastColored As Byte

        Timer3.Enabled = False
        ' AggMaster is true only when row 0 is checked and ComboBox1 has index 0; that decides
        ' whether the master steps run at the end.
        Dim AggMaster As Boolean = ListView1.Items(0).Checked AndAlso ComboBox1.SelectedIndex = 0
        Dim SecItem As Byte = 0

' Retry point inside the same tick. SecItem counts the jumps back here and stops them after three.
Ripeti:
        ' richiesta stato attuale con messaggi in coda
        Functions.LoadString(VarGlobal.MATRICOLA_MASTER, 7)
        Seriale.DatiTX.Add(Cfg.IndSlave1)
        Seriale.DatiTX.Add(Cfg.IndSlave2)
        Seriale.DatiTX.Add(0)
        If Seriale.SendCommand(0, 43, False, False) Then
            ' funzione andata a buon fine
            ' va alla routine di visualizzaizone 
        Else
            ' se interno alla funzione è andato in errore con un comando ErrCode all'interno del messaggio verifichiamo chi è
            If Seriale.ERROR_CODE.Contains("ErrCode") Then
                Try
                    ' The reply text is parsed by position. For "ErrCode:3:5:x", character 8 is
                    ' "3", s becomes "3:5:x", and the text between the first and last colon of s
                    ' gives Val = 5.
                    If CByte(Seriale.ERROR_CODE.Substring(8, 1)) = 3 Then
                        Dim s As String = Seriale.ERROR_CODE.Substring(Seriale.ERROR_CODE.IndexOf(":") + 1)
                        Dim Val As Byte = CByte(s.Substring(s.IndexOf(":") + 1, s.LastIndexOf(":") - s.IndexOf(":") - 1))
                        ' The row that was yellow before turns YellowGreen (done) and the newly
                        ' reported row turns yellow. Val 0 colours nothing yellow here.
                        If Val <> LastColored Then
                            If LastColored > 0 Then ColorLVRow(LastColored, "YellowGreen")
                            If Val > 0 Then ColorLVRow(Val, "Yellow")
                            LastColored = Val
                        End If
                        ' ripristino senza terminare il download
                        If VarGlobal.STOP_FW Then
                            ' The stop request is used once. If command 36 gets no good answer,
                            ' the flag is already cleared and polling just goes on at the re-arm
                            ' below.
                            VarGlobal.STOP_FW = False
                            ' ripristino firmware precedente su slave
                            Seriale.DatiTX.Add(6)
                            Functions.LoadString(VarGlobal.MATRICOLA_MASTER, 7)
                            If Seriale.SendCommand(0, 36, False, False) Then
                                ' almeno una scheda ripristinata ....... OK !
                                Functions.CursorOFF(True, True)
                                MsgBox(SetMenu.QWE(449))

                                ' azzero i colori relativi al ritorno folrzato al FW precedente
                                For Col = 1 To ListView1.Items.Count
                                    ListView1.Items(Col - 1).BackColor = Color.White
                                Next
                                EnableAll()
                                LastColored = 0
                                Exit Sub
                            End If
                        End If
                    End If
                Catch

                End Try
                ' Every ErrCode reply, including a code other than 3 or a parse error swallowed by
                ' the empty Catch, re-arms Timer3 so the next tick polls again.
                Timer3.Enabled = True
                Exit Sub
            ElseIf Seriale.ERROR_CODE = "ErrRX" Then
                LastColored = 0
                If AggMaster Then
                    For i = ListView1.Items.Count - 1 To 1 Step -1
                        If ListView1.Items(i).Checked = True Then
                            If ListView1.Items(i).BackColor = Color.Yellow Then
                                ListView1.Items(i).BackColor = Color.YellowGreen
                                ColorLVRow(0, "Yellow")
                                If VarGlobal.DCD Then
                                    ' With VarGlobal.DCD set, Timer5 finishes the job; the
                                    ' internet case disconnects here; any other case waits for
                                    ' confirmation through Timer4.
                                    Timer5.Enabled = True
                                    Exit Sub
                                Else
                                    If Internet.InternetSelected Then
                                        ColorLVRow(0, "Yellow")
                                        ' The master row stays yellow during Wait(10) before it
                                        ' turns green and the board is disconnected.
                                        Functions.Wait(10)
                                        ColorLVRow(0, "YellowGreen")
                                        Internet.DisConnectBoard()
                                        Functions.CursorOFF(True, True)
                                        Form1.StatusLabel.Text = SetMenu.QWE(617)
                                        MsgBox(SetMenu.QWE(146))
                                        EnableAll()
                                        ' After the disconnect the installation form's buttons are
                                        ' reset to the not-connected state.
                                        FrmInstallazione.ButtonConnetti.Text = SetMenu.QWE(504)
                                        FrmInstallazione.ButtonLeggi.Enabled = False
                                        FrmInstallazione.ButtonInvia.Enabled = False
                                        FrmInstallazione.ButtonGestionePassword.Enabled = False
                                        ' azzero i colori relativi al completamento del FW
                                        For Col = 1 To ListView1.Items.Count
                                            ListView1.Items(Col - 1).BackColor = Color.White
                                        Next
                                    Else
                                        Timer4.Enabled = True
                                    End If
                                End If
                                Exit Sub
                            Else
                                Exit For
                            End If
                        End If
                    Next
                End If
            End If
            ' Shared failure path: a critical message, every row painted white, controls unlocked
            ' and the highlight memory cleared.
            Functions.CursorOFF(True, True)
            MsgBox(SetMenu.QWE(147) & vbCrLf & SetMenu.QWE(148), MsgBoxStyle.Critical)
            ' azzero i colori relativi al mancato aggiornamento del FW
            For Col = 1 To ListView1.Items.Count
                ListView1.Items(Col - 1).BackColor = Color.White
            Next
            EnableAll()
            LastColored = 0
            Exit Sub
        End If

        ' A good answer means the last highlighted board has finished, so its row is marked
        ' YellowGreen.
        If LastColored > 0 Then ColorLVRow(LastColored, "YellowGreen")

        ' Only the checked row nearest the bottom is tested, because every branch leaves the loop.
        ' If its SubItems(0) equals LastColored, every slave is taken as done. Otherwise the poll
        ' repeats after Wait(3), up to three more times.
        For i = ListView1.Items.Count - 1 To 1 Step -1
            If ListView1.Items(i).Checked = True Then
                If CByte(ListView1.Items(i).SubItems(0).Text) = LastColored Then
                    Exit For
                Else
                    If SecItem >= 3 Then
                        Functions.CursorOFF(True, True)
                        MsgBox(SetMenu.QWE(147) & vbCrLf & SetMenu.QWE(148), MsgBoxStyle.Critical)
                        ' azzero i colori relativi al mancato aggiornamento del FW
                        For Col = 1 To ListView1.Items.Count
                            ListView1.Items(Col - 1).BackColor = Color.White
                        Next
                        EnableAll()
                        LastColored = 0
                        Exit Sub
                    End If
                    SecItem += 1
                    Functions.Wait(3)
                    GoTo Ripeti
                End If
            End If
        Next

        ' With no slave left, the master either goes through the same handover as in the ErrRX
        ' branch or, if not included, the job ends with message 146.
        If AggMaster Then
            ' aggiorniamo il tutto con rispristino anche della seriale
            ColorLVRow(0, "Yellow")

            If VarGlobal.DCD Then
                Timer5.Enabled = True
            Else
                If Internet.InternetSelected Then
                    ColorLVRow(0, "Yellow")
                    Functions.Wait(10)
                    ColorLVRow(0, "YellowGreen")
                    Internet.DisConnectBoard()
                    Functions.CursorOFF(True, True)
                    Form1.StatusLabel.Text = SetMenu.QWE(617)
                    MsgBox(SetMenu.QWE(146))
                    EnableAll()
                    FrmInstallazione.ButtonConnetti.Text = SetMenu.QWE(504)
                    FrmInstallazione.ButtonLeggi.Enabled = False
                    FrmInstallazione.ButtonInvia.Enabled = False
                    FrmInstallazione.ButtonGestionePassword.Enabled = False

                    ' azzero i colori relativi al completamento del FW
                    For Col = 1 To ListView1.Items.Count
                        ListView1.Items(Col - 1).BackColor = Color.White
                    Next
                Else
                    Timer4.Enabled = True
                End If
            End If
        Else
            Functions.CursorOFF(True, True)
            MsgBox(SetMenu.QWE(146))

            ' azzero i colori relativi al completamento del FW
            For Col = 1 To ListView1.Items.Count
                ListView1.Items(Col - 1).BackColor = Color.White
            Next
            EnableAll()
        End If
        ' Cleared on every path that reaches the end, so the next download starts with no
        ' highlighted row.
        LastColored = 0
    End Sub

    ' trascinamento colori in base al firmware in esecuzione
    Private Sub ColorLVRow(ByVal Idx As Byte, ByVal Col As String)
        ' Paints the first checked row whose SubItems(0) number equals Idx, using a colour name
        ' passed to Color.FromName. Unchecked rows are never coloured.
        For u = 1 To ListView1.Items.Count
            If ListView1.Items(u - 1).Checked Then
                If CByte(ListView1.Items(u - 1).SubItems(0).Text) = Idx Then
                    ListView1.Items(u - 1).BackColor = Color.FromName(Col)
                    Exit Sub
                End If
            End If
        Next
    End Sub

    Public Sub EnableAll(Optional ByVal Par As Boolean = True)
        ' Par True unlocks the controls and clears the in-progress flag; False locks them and sets
        ' it. Only unlocking also stops Timer5.
        VarGlobal.Tx_Fw_InProgress = Not Par
        ButtonInviaFW.Enabled = Par
        ButtonSelectFW.Enabled = Par
        ButtonSelectFWC.Enabled = Par
        ButtonDeselectFWC.Enabled = Par
        ComboBox1.Enabled = Par
        If Par Then
            Timer5.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Any mouse press or release on the list moves the focus to Label203.
    ''' </summary>
    Private Sub ListView1_MouseUpDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView1.MouseUp, ListView1.MouseDown
        ' da rendere visibile recuperando codice seriale, il label203 è nascosto ad elemento disattivato
        Label203.Focus()
    End Sub

    Private Sub ListView1_ItemChecked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.ItemChecked
        ' While a transfer runs, each check change is undone. Undoing it raises ItemChecked again,
        ' and ctrlbusy makes that second event only clear the guard instead of flipping the item
        ' back.
        Static ctrlbusy As Boolean

        If VarGlobal.Tx_Fw_InProgress Then
            If ctrlbusy Then
                ctrlbusy = False
            Else
                ctrlbusy = True
                Dim o As ItemCheckedEventArgs = e
                ListView1.Items(o.Item.Index).Checked = Not o.Item.Checked
            End If
        Else
            ' Outside a transfer, the send button is enabled only when at least one row is checked
            ' and LabelMHX is not empty.
            If ListView1.CheckedIndices.Count > 0 AndAlso LabelMHX.Text <> "" Then ButtonInviaFW.Enabled = True Else ButtonInviaFW.Enabled = False
        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Runs once. Setting InitCalls first means rows added from now on are handled by
        ' DGV_CHIAMATE_RowsAdded, while rows already present are handled by this loop.
        Timer2.Enabled = False
        ' carica dgv chiamate con eventuali chiamate attive dalla lista cortese del funzionamento server
        InitCalls = True
        If DGV_CHIAMATE.RowCount > 0 Then
            For i = 1 To DGV_CHIAMATE.RowCount
                Chiamate.SetMessageCall(DGV_CHIAMATE, i - 1)
            Next
            DGV_CHIAMATE.ClearSelection()
            ' Scrolls so that the last call is visible, with no row selected.
            If DGV_CHIAMATE.RowCount > 0 Then DGV_CHIAMATE.FirstDisplayedScrollingRowIndex = DGV_CHIAMATE.RowCount - 1
        End If
    End Sub

    Private Sub DGV_CHIAMATE_RowsAdded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles DGV_CHIAMATE.RowsAdded
        ' verificare positivamente di non essere nella fase di caricamento della lista chimate da elenco server
        ' incrementando la chiamate al server da parte di questo utente si ha il riget delle chiamate da parte dell'utente per comunicare uno stato
        If InitCalls = False Then Exit Sub
        ' Rows added before Timer2 has run are skipped here, because Timer2 processes them all at
        ' once.
        Chiamate.SetMessageCall(DGV_CHIAMATE, e.RowIndex)
    End Sub


    Private Sub TabControl1_Selecting(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.Selecting
        ' When offline nothing is checked, so every tab change is allowed.
        If VarGlobal.offline Then Exit Sub

        ' Verifica se deve rifiutare l'accesso al tabcontrol1
        Dim z As TabControlCancelEventArgs = e

        ' z is the cancelable event data. Without a master serial number, pages TP3, TP4 and TP5
        ' cannot be opened.
        If MATRICOLA_MASTER = "" AndAlso (TabControl1.SelectedTab.Name = "TP3" OrElse TabControl1.SelectedTab.Name = "TP4" OrElse TabControl1.SelectedTab.Name = "TP5") Then
            z.Cancel = True
            Exit Sub
        End If

        ' Editing, the monitor label, a firmware transfer or GIFW being visible blocks every tab
        ' change.
        If InModifica OrElse LabelMonitor.Visible OrElse Tx_Fw_InProgress OrElse GIFW.Visible Then
            ' in modifica rifiuta altra modifica
            z.Cancel = True
            Exit Sub
        End If
        ' comportamento generale per caldaia
        If TabControl1.SelectedTab.Name = "TP2" Then
            ' lettura dati
            If (Ind_L2 = 0) Then
                ' The configuration is reloaded from the database only when Ind_L2 is 0 and
                ' RefreshConfCaldaia is set; the flag is cleared first, so this happens once until
                ' it is set again.
                If RefreshConfCaldaia Then
                    RefreshConfCaldaia = False
                    Form1.TabCaldaiaTableAdapter.GetDataSlave(DS_RowC, Ind_L1, Ind_L2)
                    LoadCfgFrom("DB")
                    ' invio al form dati del DB
                    SendCfgTo("FORM", True)
                    ' invio al form dati del DB
                    SendCfgAlmTo("FORM", True)
                End If

            End If

        ElseIf TabControl1.SelectedTab.Name = "TP3" Then
            DTP_DataOra_PC.Value = Now
            ' The date-time timer runs only for a direct connection or when both board addresses
            ' are 0.
            TimerDataOra.Enabled = VarGlobal.CONN_DIR OrElse (Ind_L1 = 0 AndAlso Ind_L2 = 0)

        ElseIf TabControl1.SelectedTab.Name = "TP4" Then
            ' NoSelect is set only on the first visit to TP4.
            If FirstSelect Then
                NoSelect = True
                FirstSelect = False
            End If
            ' setting limit set point manuale
            NUD_MAN.Minimum = NUD25.Value
            ' The manual set point is limited by NUD25 as minimum and NUD24 as maximum.
            NUD_MAN.Maximum = NUD24.Value

        ElseIf TabControl1.SelectedTab.Name = "TP5" Then
            ' On the first visit Timer2 loads the calls; on later visits the grid is only
            ' deselected and scrolled to its end.
            If InitCalls = False Then
                Timer2.Enabled = True
            Else
                ' azzero la selezione della prima riga quando selezioniamo la pagina
                DGV_CHIAMATE.ClearSelection()
                If DGV_CHIAMATE.RowCount > 0 Then DGV_CHIAMATE.FirstDisplayedScrollingRowIndex = DGV_CHIAMATE.RowCount - 1
            End If
            ' può essere ridimensionato
            Me.MaximizeBox = True
        End If

        ' TimerDataOra runs only while TP3 is involved.
        If TabControl1.SelectedTab.Name <> "TP3" Then TimerDataOra.Enabled = False
        If TabControl1.SelectedTab.Name <> "TP6" Then
            Form1.mnuLanguage.Enabled = True
            ' recupera il bottone per selezione master/slave
            If CONN_DIR = False Then
                ' P_ChangeSlave is shown only when not connected directly and the first master
                ' record has TipoMaster 1 or 3.
                If Form1.DatabaseDataSet.TabAnagraficaMaster.Item(0).TipoMaster = 1 OrElse Form1.DatabaseDataSet.TabAnagraficaMaster.Item(0).TipoMaster = 3 Then
                    P_ChangeSlave.Visible = True
                End If
            End If
        End If

        ' Only TP5 may be maximized; any other page turns the maximize box off and restores the
        ' window.
        If TabControl1.SelectedTab.Name <> "TP5" Then
            Me.MaximizeBox = False
            Me.WindowState = FormWindowState.Normal
        End If
    End Sub

    Private Sub SetControlsForCheckCompatibility()

        ' Registers 18 DomainUpDown controls for the compatibility check; each call attaches
        ' Control_TextChanged again to every control in C_Compatibility.
        C_Compatibility.Add(DUD_SONDAEXT)
        C_Compatibility.Add(DUD7)
        C_Compatibility.Add(DUD9)
        C_Compatibility.Add(DUD13)
        C_Compatibility.Add(DUD15)
        C_Compatibility.Add(DUD16)

        C_Compatibility.Add(DUD8)
        C_Compatibility.Add(DUD24)

        C_Compatibility.Add(DUD18)
        C_Compatibility.Add(DUD1)
        C_Compatibility.Add(DUD6)
        C_Compatibility.Add(DUD_CALD)
        C_Compatibility.Add(DUD_CDVM)

        C_Compatibility.Add(DUD17)
        C_Compatibility.Add(DUD21)
        C_Compatibility.Add(DUD25)

        C_Compatibility.Add(DUD_SondaFumi)

        C_Compatibility.Add(DUD_CR_I)

        Dim c As DomainUpDown
        ' Every item in C_Compatibility is read as a DomainUpDown, so the list must hold only that
        ' type.
        For Each c In C_Compatibility
            AddHandler c.TextChanged, AddressOf Control_TextChanged
        Next
    End Sub

End Class
