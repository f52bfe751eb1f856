' Partial form code that draws a small block indicator panel, highlights the largest value among
' the C_RA labels, keeps some list boxes from holding a selection, and runs a board monitor. B__M
' flips ActiveMonitor, locks other controls and starts TimerMonitor. Each tick polls the board
' with command 09h and checks the reply. If the digital input setup differs, it also reads the
' configuration with 0Ah. It then pushes state and configuration to the form, and to the database
' when one exists. The tick re-arms itself while ActiveMonitor stays True, and otherwise restores
' the controls, so stopping is shared between the click handler and the tick.
Partial Public Class FrmCaldaiaL1
    Inherits System.Windows.Forms.Form

    Private Sub LB_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LB_TipoBruciatore.SelectedValueChanged, LB_010V.SelectedValueChanged, LB_R1.SelectedValueChanged, LB_R2.SelectedValueChanged, LB_PT2.SelectedValueChanged, LB_PT3.SelectedValueChanged, LB_NTC.SelectedValueChanged
        ' Clears every selection as soon as it is made, so these list boxes only display values.
        ' The call is late bound through sender.
        sender.ClearSelected()
    End Sub

    Private Sub SetPanelBlocks(Optional ByVal Msg As String = "", Optional ByVal NumBlocksTot As Byte = 0, Optional ByVal NumBlocksSet As Byte = 0)
        Dim L As System.Windows.Forms.Label

        ' Disposing a control removes it from the panel's Controls collection while the loop walks
        ' it, so one pass may skip children; the outer loop repeats until the panel is empty.
        Do
            For Each L In PanelBlocks.Controls
                L.Dispose()
            Next
        Loop Until PanelBlocks.Controls.Count = 0

        ' A nonempty Msg replaces the blocks with one white label filling the panel, and both
        ' counts are ignored.
        If Msg <> "" Then
            Dim L0 As New System.Windows.Forms.Label
            PanelBlocks.Controls.Add(L0)
            L0.BorderStyle = BorderStyle.None
            L0.Size = PanelBlocks.Size
            L0.Top = 0
            L0.Left = 0
            L0.TextAlign = ContentAlignment.MiddleCenter
            L0.BackColor = Color.White
            L0.ForeColor = Color.Black
            L0.Font = New Font("Verdana", 8.25, FontStyle.Regular)
            L0.Text = Msg

            Exit Sub
        End If

        ' W and H are Byte, so a panel wider or taller than 257 pixels overflows here. For
        ' example, a 102×22 panel gives W=100 and H=20.
        Dim W, H As Byte
        W = PanelBlocks.Width - 2
        H = PanelBlocks.Height - 2
        ' 100 draws a proportional red bar, while 1 to 3 draw that many bordered blocks. Any other
        ' total leaves the panel empty.
        Select Case NumBlocksTot
            Case 100
                Dim L1 As New System.Windows.Forms.Label
                PanelBlocks.Controls.Add(L1)
                L1.BorderStyle = BorderStyle.None
                L1.Top = 1
                L1.Left = 1
                ' Bar width is a percentage of the inner width: with W=100 and NumBlocksSet=50,
                ' (100-2)*50/100 = 49 pixels.
                L1.Width = (W - 2) * NumBlocksSet / 100
                L1.Height = H - 2
                L1.BackColor = Color.Red
            Case 1
                Dim L1 As New System.Windows.Forms.Label
                PanelBlocks.Controls.Add(L1)
                L1.BorderStyle = BorderStyle.FixedSingle
                L1.Top = 1
                L1.Left = 1
                L1.Width = W - 2
                L1.Height = H - 2
                ' Any nonzero NumBlocksSet turns the single block red.
                If NumBlocksSet = 0 Then
                    L1.BackColor = Color.White
                Else
                    L1.BackColor = Color.Red
                End If
            Case 2
                Dim L1, L2 As New System.Windows.Forms.Label

                PanelBlocks.Controls.Add(L1)
                L1.BorderStyle = BorderStyle.FixedSingle
                L1.Top = 1
                L1.Left = 1
                ' Three 1-pixel gaps (left, middle, right) are taken from W before halving. With
                ' W=100, 97/2 = 48.5 rounds to 48, and L2 then starts at 1+48+1 = 50.
                L1.Width = (W - 3) / 2
                L1.Height = H - 2

                PanelBlocks.Controls.Add(L2)
                L2.BorderStyle = BorderStyle.FixedSingle
                L2.Top = 1
                L2.Left = L1.Left + L1.Width + 1
                L2.Size = L1.Size

                ' Blocks turn red from the left, one per set block. A NumBlocksSet above the total
                ' matches no case and leaves the default colors.
                Select Case NumBlocksSet
                    Case 0
                        L1.BackColor = Color.White
                        L2.BackColor = Color.White
                    Case 1
                        L1.BackColor = Color.Red
                        L2.BackColor = Color.White
                    Case 2
                        L1.BackColor = Color.Red
                        L2.BackColor = Color.Red
                End Select
            Case 3
                Dim L1, L2, L3 As New System.Windows.Forms.Label

                PanelBlocks.Controls.Add(L1)
                L1.BorderStyle = BorderStyle.FixedSingle
                L1.Top = 1
                L1.Left = 1
                ' Four 1-pixel gaps are removed before dividing by three. With W=100, 96/3 = 32,
                ' so the blocks start at 1, 34 and 67.
                L1.Width = (W - 4) / 3
                L1.Height = H - 2

                PanelBlocks.Controls.Add(L2)
                L2.BorderStyle = BorderStyle.FixedSingle
                L2.Top = 1
                L2.Left = L1.Left + L1.Width + 1
                L2.Size = L1.Size

                PanelBlocks.Controls.Add(L3)
                L3.BorderStyle = BorderStyle.FixedSingle
                L3.Top = 1
                L3.Left = L2.Left + L2.Width + 1
                L3.Size = L2.Size

                Select Case NumBlocksSet
                    Case 0
                        L1.BackColor = Color.White
                        L2.BackColor = Color.White
                        L3.BackColor = Color.White
                    Case 1
                        L1.BackColor = Color.Red
                        L2.BackColor = Color.White
                        L3.BackColor = Color.White
                    Case 2
                        L1.BackColor = Color.Red
                        L2.BackColor = Color.Red
                        L3.BackColor = Color.White
                    Case 3
                        L1.BackColor = Color.Red
                        L2.BackColor = Color.Red
                        L3.BackColor = Color.Red
                End Select
        End Select
    End Sub

    Private Sub DUD_Funz_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DUD_Funz.TextChanged
        ' The manual value can only be edited while the second entry (index 1) of DUD_Funz is
        ' selected.
        NUD_MAN.Enabled = (DUD_Funz.SelectedIndex = 1)
    End Sub

    Private Sub ShowMax()
        Dim L As System.Windows.Forms.Label
        Dim M As Byte = 0

        ' The first pass resets every label to white and finds the highest numeric text as a Byte.
        ' Non-numeric texts are skipped.
        For Each L In C_RA
            L.BackColor = Color.White
            If IsNumeric(L.Text) Then
                If CByte(L.Text) > M Then
                    M = CByte(L.Text)
                End If
            End If
        Next
        ' Every label whose text equals the maximum is highlighted, so ties all turn yellow. For
        ' texts "3", "7", "", "7", both "7" labels turn yellow. A text such as "07" holds the
        ' value but does not match CStr(M), and nothing is highlighted when M stays 0.
        If M > 0 Then
            For Each L In C_RA
                If L.Text = CStr(M) Then
                    L.BackColor = Color.Yellow
                End If
            Next
        End If
    End Sub

    Private Sub B__M_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B__M.Click
        ActiveMonitor = Not ActiveMonitor

        If ActiveMonitor = True Then
            LabelMonitor.Visible = True
            B__L.Enabled = False
            GroupBox3.Enabled = False
            GroupBox19.Enabled = False
            B_Restart.Enabled = False
            GB_Rec.Enabled = False
            P_ChangeSlave.Enabled = False

            ' The first poll comes after 100 ms; each tick then sets the period to 4000 ms.
            TimerMonitor.Interval = 100
            TimerMonitor.Enabled = True

            CursorON(True, QWE(270))
        Else
            ' An enabled timer means no tick is running, so the monitor can stop at once.
            ' Otherwise a tick is in progress with the timer off; the button is disabled and the
            ' end of that tick restores the controls and re-enables it.
            If TimerMonitor.Enabled = True Then
                TimerMonitor.Enabled = False
                CursorOFF(True, True)
                LabelMonitor.Visible = False
                B__L.Enabled = True
                GroupBox3.Enabled = True
                GroupBox19.Enabled = True
                B_Restart.Enabled = True
                GB_Rec.Enabled = True
                P_ChangeSlave.Enabled = True
            Else
                B__M.Enabled = False
            End If
        End If
    End Sub

    Private Sub TimerMonitor_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerMonitor.Tick
        Dim ErroreCom As Boolean = False

        ' The timer stays off while the board exchange runs, so ticks cannot overlap. The 4000 ms
        ' period applies once the tick turns it back on.
        TimerMonitor.Enabled = False
        TimerMonitor.Interval = 4000

        'LOAD STATO DALLA BOARD
        LoadString(MATRICOLA_MASTER, 7)
        ' In a direct connection the two slave address bytes are zero; otherwise they come from
        ' Cfg.IndSlave1 and IndSlave2.
        If CONN_DIR = True Then
            DatiTX.Add(0) : DatiTX.Add(0)
        Else
            DatiTX.Add(Cfg.IndSlave1) : DatiTX.Add(Cfg.IndSlave2)
        End If
        DatiTX.Add(0) : DatiTX.Add(0) : DatiTX.Add(0)

        If SendCommand(&H0, &H9, False, False) = False Then
            FlashBorder(GroupBoxS, "Red", 5, 0.5D)
            WriteLog("SGC", Cfg.Matricola, Cfg.IndSlave1, Cfg.IndSlave2, "09h", "Communication error")
        Else
            ' Reply bytes 0 and 2 must match the texts of L_IB1 and L_IB2, or the reply is treated
            ' as a data error.
            If CStr(DatiRX(0)(0)) <> L_IB1.Text OrElse CStr(DatiRX(0)(2)) <> L_IB2.Text Then
                FlashBorder(GroupBoxS, "Red", 5, 0.5D)
                WriteLog("SGC", Cfg.Matricola, Cfg.IndSlave1, Cfg.IndSlave2, "09h", "Data error")
            Else
                'READ STATO
                LoadStatoFrom("BOARD")
                ' A change in the board's digital inputs means the stored configuration is stale,
                ' so it is read again with 0Ah before anything is displayed.
                If CfgStato.InDigitali <> Cfg.InDigitali Then
                    'LEGGO LA CONFIGURAZIONE DIRETTAMENTE DALLA BOARD
                    LoadString(MATRICOLA_MASTER, 7)
                    If CONN_DIR = True Then
                        DatiTX.Add(0) : DatiTX.Add(0)
                    Else
                        DatiTX.Add(Cfg.IndSlave1) : DatiTX.Add(Cfg.IndSlave2)
                    End If
                    If SendCommand(&H0, &HA, False, False) = False Then
                        FlashBorder(GroupBoxS, "Red", 5, 0.5D)
                        WriteLog("SGC", Cfg.Matricola, Cfg.IndSlave1, Cfg.IndSlave2, "0Ah", "Communication error")
                        ErroreCom = True
                    Else
                        LoadCfgFrom("BOARD")
                        ' After LoadCfgFrom, the input setup and descriptions read with the state
                        ' overwrite the configured ones, so the state values win.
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

                        'AGGIORNO IL DB 
                        If DB_Exist = True Then
                            SendCfgTo("DB", True)
                            SendCfgAlmTo("DB", True)

                            ' RefreshData runs only when the connection goes through slaves.
                            If CONN_DIR = False Then
                                RefreshData(Ind_L1, Ind_L2, True)
                            End If
                        End If

                        SendStatoTo("FORM", True, 0, True)
                    End If
                Else
                    ' With unchanged inputs, only the state and alarm configuration are refreshed;
                    ' the full configuration is not re-sent.
                    SendStatoTo("FORM", True, 0, True)
                    SendCfgAlmTo("FORM", True)
                    If DB_Exist = True Then
                        SendCfgAlmTo("DB", True)
                    End If
                End If

                ' ErroreCom is set only when the 0Ah read fails, and then the call and green flash
                ' are skipped. A 09h failure or data error never reaches this point.
                If ErroreCom = False Then
                    'CHIAMO
                    If Ind_L1 > 0 OrElse Ind_L2 > 0 Then
                        ' Ind_L1 and Ind_L2 are queued only when at least one is nonzero.
                        ListSlave.Add(Ind_L1) : ListSlave.Add(Ind_L2)
                    End If
                    Chiamata(180, "")

                    FlashBorder(GroupBoxS, "Lime", 5, 0.5D)
                End If
            End If
        End If

        ' This mirrors the stop path in B__M_Click and also re-enables B__M, which that handler
        ' disabled when stop was pressed during a tick.
        If ActiveMonitor = True Then
            TimerMonitor.Enabled = True
        Else
            LabelMonitor.Visible = False
            CursorOFF(True, True)
            B__M.Enabled = True
            B__L.Enabled = True
            GroupBox3.Enabled = True
            GroupBox19.Enabled = True
            B_Restart.Enabled = True
            GB_Rec.Enabled = True
            P_ChangeSlave.Enabled = True
        End If
    End Sub

End Class
