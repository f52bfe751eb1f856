' Fills the form's visible texts from the indexed QWE table and switches the form to another slave
' address. InitMessaggi sets numeric Tags on controls and passes the form to SetMenu.LoadMessages.
' It then rewrites the items of each up-down list, calling Functions.SetDUD after each list, and
' sets the tooltips and a window title built from OFFLINE, CONN_DIR, Ind_L2 and the master type.
' The address box TB_NS and the First/Previous buttons feed LoadNewSlave, which stores the new
' address in Ind_L1 or Ind_L2 and reloads configuration, alarms, status and programs from the
' database into the form. OnChange stays raised for the whole reload, so the focus and navigation
' handlers leave the box alone while it is being rewritten.
Partial Class FrmCaldaiaL1
    Inherits System.Windows.Forms.Form

#Region " Gestione Messaggi "
    Public Sub InitMessaggi()

        ' Tags 11 through 26 follow the order of the trailing 0–15 comments and are all assigned
        ' before SetMenu.LoadMessages receives the form.
        IndSlave2.Tag = 11 '0
        Matricola.Tag = 12 '1
        TipoSlave.Tag = 13 '2
        FW.Tag = 14 '3
        Locazione.Tag = 15 '4
        Stato.Tag = 16 '5
        TempSet.Tag = 17 '6
        TempAttuale.Tag = 18 '7
        StatoBruciatore.Tag = 19 '8
        PotenzaBruciatore.Tag = 20 '9
        Allarmi.Tag = 21 '10
        DataOra.Tag = 22 '11
        TipoChiamata.Tag = 23 '12
        Descrizione.Tag = 24 '13
        Durata.Tag = 25    '14
        Slave.Tag = 26 '15
        SetMenu.LoadMessages(Me)

        ' Each panel is sized to its label plus the width of Panel_PIU, so a label whose
        ' translated text is longer or shorter resizes its panel.
        Panel_MI.Width = Label_INDIRIZZAMENTO.Width + Panel_PIU.Width
        Panel_MD.Width = Label_DATI.Width + Panel_PIU.Width

        Dim x As Integer
        Dim I As Integer

        'Tipo slave
        For I = 1 To DGV_Ind.Rows.Count
            ' The stored code in TipoSlaveDB picks the display text; any code other than 0, 3 or 4
            ' leaves the TipoSlave cell unchanged.
            Select Case DGV_Ind("TipoSlaveDB", I - 1).Value
                Case 0
                    DGV_Ind("TipoSlave", I - 1).Value = QWE(45)
                Case 3
                    DGV_Ind("TipoSlave", I - 1).Value = QWE(4)
                Case 4
                    DGV_Ind("TipoSlave", I - 1).Value = QWE(57)
            End Select
            ' The first row (I = 1) never gets the delete text; only the second row onward does.
            If I > 1 Then
                DGV_Ind("C_Delete", I - 1).Value = QWE(21)
            End If
        Next

        'items of combo for Language
        For x = 0 To 8
            ' Nine language entries map to consecutive indices, so x = 0 reads QWE(424) and x = 8
            ' reads QWE(432).
            DUD_Lingua.Items(x) = QWE(424 + x)
        Next

        ' Each list is passed to Functions.SetDUD only after all of its items have been replaced.
        Functions.SetDUD(DUD_Lingua)
        'tipo caldaia
        DUD_CALD.Items(0) = QWE(198) 'Gas
        DUD_CALD.Items(1) = QWE(199) 'Diesel
        Functions.SetDUD(DUD_CALD)

        'sonda esterna
        DUD_SONDAEXT.Items(0) = QWE(200) 'NO
        ' Only items 0 and 2 are renamed here; item 1 keeps whatever text it already had. DUD6
        ' likewise skips item 0, DUD17 and DUD21 skip item 0, and DUD1 renames only item 2.
        DUD_SONDAEXT.Items(2) = QWE(202) 'AP
        Functions.SetDUD(DUD_SONDAEXT)

        'Comando
        DUD6.Items(1) = QWE(204) 'Mandata
        DUD6.Items(2) = QWE(205) 'Ritorno
        Functions.SetDUD(DUD6)

        DUD10.Items(0) = QWE(206) 'TImer
        DUD10.Items(1) = QWE(207) 'Ext1
        DUD10.Items(2) = QWE(208) 'Ext2
        Functions.SetDUD(DUD10)

        'Buzzer vento
        DUD11.Items(0) = QWE(5) 'Disabled
        DUD11.Items(1) = QWE(210) 'Wind Fault
        Functions.SetDUD(DUD11)

        'Modo Estate Inverno
        LanguageChanging = True
        ' LanguageChanging is True only while DUD17 and DUD21 are rewritten and goes back to False
        ' right after them.
        DUD17.Items(1) = QWE(212) 'Set Unit parameters
        DUD17.Items(2) = QWE(213) 'OFF
        DUD17.Items(3) = QWE(214) 'Standby
        DUD17.Items(4) = QWE(215) 'Summer
        DUD17.Items(5) = QWE(354) 'Winter
        DUD17.Items(6) = QWE(12) 'None
        Functions.SetDUD(DUD17)

        'Stato estate/inverno Simple Summer Mode
        DUD21.Items(1) = QWE(217) 'Autostart/stop
        DUD21.Items(2) = QWE(213) 'OFF
        DUD21.Items(3) = QWE(214) 'Standby
        DUD21.Items(4) = QWE(215) 'Summer
        DUD21.Items(5) = QWE(354) 'Winter
        DUD21.Items(6) = QWE(12) 'Not used
        Functions.SetDUD(DUD21)
        LanguageChanging = False

        'Modalità di funzionamento
        DUD19.Items(0) = QWE(221) & " 1"
        ' Items 0–4 reuse two base texts with a number suffix, so item 1 is QWE(221) followed by "
        ' 2" and item 4 is QWE(223) followed by " 3"; DUD22 below receives the same seven texts.
        DUD19.Items(1) = QWE(221) & " 2"
        DUD19.Items(2) = QWE(223) & " 1"
        DUD19.Items(3) = QWE(223) & " 2"
        DUD19.Items(4) = QWE(223) & " 3"
        DUD19.Items(5) = QWE(226) 'Summer
        DUD19.Items(6) = QWE(227) 'Winter
        Functions.SetDUD(DUD19)

        '03SET09
        DUD22.Items(0) = QWE(221) & " 1"
        DUD22.Items(1) = QWE(221) & " 2"
        DUD22.Items(2) = QWE(223) & " 1"
        DUD22.Items(3) = QWE(223) & " 2"
        DUD22.Items(4) = QWE(223) & " 3"
        DUD22.Items(5) = QWE(226) 'Summer
        DUD22.Items(6) = QWE(227) 'Winter
        Functions.SetDUD(DUD22)

        'Solar enabled
        DUD1.Items(2) = QWE(230) 'Solar enabled
        Functions.SetDUD(DUD1)

        'Outdoor temp input signal type
        DUD2.Items(0) = QWE(231) '0-2V
        DUD2.Items(1) = QWE(232) '2-10V
        DUD2.Items(2) = QWE(441) 'NTC
        Functions.SetDUD(DUD2)

        'Domestic HOT Water pump Priority over Heating pump
        DUD18.Items(0) = QWE(233) '1 min
        DUD18.Items(1) = QWE(234) '2 min
        DUD18.Items(2) = QWE(235) '3 min
        DUD18.Items(3) = QWE(236) '4 min
        DUD18.Items(4) = QWE(237) '5 min
        DUD18.Items(5) = QWE(238) '10 min
        DUD18.Items(6) = QWE(539) '20 min
        DUD18.Items(7) = QWE(540) '40 min
        DUD18.Items(8) = QWE(627) 'Disactivated
        Functions.SetDUD(DUD18)

        'Caldaia
        If DGV_R.SelectedRows.Count > 0 Then
            ' With a row selected in DGV_R, the group title is QWE(55) with Label_DO's text in
            ' parentheses; otherwise it is plain QWE(54).
            GB_CA.Text = QWE(55) & " (" & Label_DO.Text & ")" 'CALDAIA
        Else
            GB_CA.Text = QWE(54) 'Caldaia
        End If

        'Set Description Slave
        Call SetDescriptionIn()

        'Set Listbox
        Call SetListBox()

        '13NOV09 force refresh A (HARD!)
        If TA.Text <> "" Then
            ' Only a non-empty TA is rebuilt; it is reset first and then regenerated from
            ' CfgStato.Allarmi with the current texts.
            TA.ResetText()
            TA.Text = GetAlmString(CfgStato.Allarmi, 3, True, False)
        End If

        'Imposta Stagione
        If Not Label_St.Text = "" Then
            ' An empty Label_St is skipped; otherwise the value read by GetBit(…, 1, 2) picks one
            ' of three season texts, and any value other than 0, 1 or 2 leaves the label as it
            ' was.
            Select Case GetBit(CfgStato.ImpostazProgrOraria, 1, 2)

                Case 0
                    Label_St.Text = QWE(22) 'Winter
                Case 1
                    Label_St.Text = QWE(23) 'Summer
                Case 2
                    Label_St.Text = QWE(24) 'Standby

            End Select
        End If

        'Set Stagione
        DUD_Stagione.Items(0) = QWE(22) 'Winter
        DUD_Stagione.Items(1) = QWE(23) 'Summer
        DUD_Stagione.Items(2) = QWE(24) 'Standby
        Functions.SetDUD(DUD_Stagione)

        'Set chiamate
        For x = 1 To DGV_CHIAMATE.RowCount
            ' Rows are zero-based, so each of the RowCount rows is passed as x - 1.
            Call Chiamate.SetMessageCall(Me.DGV_CHIAMATE, x - 1)
        Next

        'Set Tooltip for buttons
        Me.ToolTip2.SetToolTip(Me.ButtonM, QWE(222))
        Me.ToolTip2.SetToolTip(Me.ButtonA, QWE(289))
        Me.ToolTip2.SetToolTip(Me.ButtonS, QWE(290))
        Me.ToolTip2.SetToolTip(Me.ButtonL, QWE(291))
        Me.ToolTip2.SetToolTip(Me.ButtonI, QWE(97).ToUpper)
        Me.ToolTip2.SetToolTip(Me.ButtonClock_I, QWE(97))
        Me.ToolTip2.SetToolTip(Me.Button_Refresh, QWE(96))
        Me.ToolTip2.SetToolTip(Me.B__R, QWE(257))
        Me.ToolTip2.SetToolTip(Me.B_Delete, QWE(258))
        Me.ToolTip2.SetToolTip(Me.B_Excel, QWE(259))
        Me.ToolTip2.SetToolTip(Me.BF_start, QWE(100))
        Me.ToolTip2.SetToolTip(Me.BF_end, QWE(101))
        Me.ToolTip2.SetToolTip(Me.ButtonSelectFWC, QWE(98))
        Me.ToolTip2.SetToolTip(Me.ButtonDeselectFWC, QWE(99))
        Me.ToolTip2.SetToolTip(Me.ButtonInviaFunz, QWE(56))
        Me.ToolTip2.SetToolTip(Me.Button_Esci, QWE(333))
        Me.ToolTip2.SetToolTip(Me.Button_RDB_A, QWE(299))

        ' Offline, the window title is left as it is, and nothing below reads the dataset.
        If OFFLINE Then Exit Sub

        ' CONN_DIR takes precedence. Otherwise Ind_L2 = 0 selects the first level, where master
        ' types 1 and 3 show Ind_L1 in the title and any other type gets a fixed title plus
        ' installation details in LabelStatusID.
        If CONN_DIR Then
            Me.Text = QWE(191)
        ElseIf Ind_L2 = 0 Then
            ' This work only at master
            If Form1.DatabaseDataSet.TabAnagraficaMaster(0).TipoMaster = 1 Or _
            Form1.DatabaseDataSet.TabAnagraficaMaster(0).TipoMaster = 3 Then 'modificato 01DIC09
                Me.Text = QWE(192) & (Ind_L1)
            Else
                Me.Text = CStr(QWE(194))

                ' Leading spaces, one per four pixels of TabControl1.Left (rounded), indent the
                ' status text; with Left = 40 it starts after 10 spaces.
                Me.LabelStatusID.Text = Space(Math.Round(Me.TabControl1.Left / 4)) + QWE(364) & ": " & Form1.DatabaseDataSet.TabInstallazione(0).IDInst & _
                "   -   " & QWE(19) & ": " & Form1.DatabaseDataSet.TabInstallazione(0).IDMaster & _
                "   -   " & QWE(20) & ": " & Form1.DatabaseDataSet.TabAnagraficaMaster(0).Descrizione
            End If
        Else
            ' At the second level, master types 1 and 3 use QWE(193) and all other types use
            ' QWE(192), each followed by Ind_L2.
            If Form1.DatabaseDataSet.TabAnagraficaMaster(0).TipoMaster = 1 Or _
            Form1.DatabaseDataSet.TabAnagraficaMaster(0).TipoMaster = 3 Then 'modificato 01DIC09
                Me.Text = QWE(193) & (Ind_L2)
            Else
                Me.Text = QWE(192) & (Ind_L2)
            End If
        End If

        ' When DB_Exist is set, installation and master IDs are appended to whichever title was
        ' chosen above.
        If DB_Exist Then
            Me.Text &= "  -  (" & QWE(364) & ": " & Form1.DatabaseDataSet.TabInstallazione(0).IDInst & _
            "  -  " & QWE(19) & ": " & Form1.DatabaseDataSet.TabInstallazione(0).IDMaster & ")"
        End If

    End Sub
#End Region

    Private Sub LoadNewSlave()
        ' Any error jumps to ErrorHandler, which reports through ErrorDB and clears InModifica and
        ' OnChange.
        On Error GoTo ErrorHandler

        ' OnChange makes TB_NS_LostFocus and the First/Previous buttons return early while the
        ' reload runs; both the normal end and the error handler clear it.
        OnChange = True

        If Ind_L2 = 0 Then
            ' Val reads the leading number of the text, so "7a" gives 7 and text with no leading
            ' digits gives 0.
            Ind_L1 = Val(TB_NS.Text)

            Dim I As Integer

            ' SelectedRow on FrmBririzo changes only if a row with this IndSlave1 is found.
            ' Otherwise it keeps its old value.
            For I = 1 To FrmBririzo.DGV_Ind.RowCount
                ' The loop stops at the first match, so only the first row with this address
                ' becomes FrmBririzo.SelectedRow.
                If (FrmBririzo.DGV_Ind("IndSlave1", I - 1).Value = Ind_L1) Then
                    ' find
                    FrmBririzo.SelectedRow = I - 1
                    Exit For
                End If
            Next I
        Else
            Ind_L2 = Val(TB_NS.Text)
        End If

        ' Master type 2 always titles with Ind_L2; other types use Ind_L2 when it is non-zero,
        ' otherwise Ind_L1. Here the IDs are appended whether or not DB_Exist is set.
        If Form1.DatabaseDataSet.TabAnagraficaMaster(0).TipoMaster = 2 Then
            Me.Text = QWE(192) & CStr(Ind_L2) & "  -  (" & QWE(364) & ": " & Form1.DatabaseDataSet.TabInstallazione(0).IDInst & _
            "  -  " & QWE(19) & ": " & Form1.DatabaseDataSet.TabInstallazione(0).IDMaster & ")"
        Else
            If Ind_L2 > 0 Then
                Me.Text = QWE(193) & CStr(Ind_L2) & "  -  (" & QWE(364) & ": " & Form1.DatabaseDataSet.TabInstallazione(0).IDInst & _
                "  -  " & QWE(19) & ": " & Form1.DatabaseDataSet.TabInstallazione(0).IDMaster & ")"
            Else
                Me.Text = QWE(192) & CStr(Ind_L1) & "  -  (" & QWE(364) & ": " & Form1.DatabaseDataSet.TabInstallazione(0).IDInst & _
                "  -  " & QWE(19) & ": " & Form1.DatabaseDataSet.TabInstallazione(0).IDMaster & ")"
            End If
        End If

        ' The slave's rows are fetched into DS_RowC for the current Ind_L1/Ind_L2 first, then
        ' configuration and alarm configuration are each loaded from "DB" and sent to "FORM" in
        ' turn.
        Form1.TabCaldaiaTableAdapter.GetDataSlave(DS_RowC, Ind_L1, Ind_L2)
        Call LoadCfgFrom("DB") 'Load Cfg Values from DB
        Call SendCfgTo("FORM", True) 'Send Cfg values to Form

        Call LoadCfgAlmFrom("DB") 'Load Cfg Alm Values from DB
        Call SendCfgAlmTo("FORM", True) 'Send Cfg values to Form

        ' When L_IB2 reads "0", TipoFunzionamento is turned on and DUD_CALD index 1 turns cascade
        ' on; any other text turns TipoFunzionamento on only for index 0 and keeps cascade off.
        If L_IB2.Text = "0" Then
            ' Is a Split master
            Call TipoFunzionamento(True)
            Call Cascata(DUD_CALD.SelectedIndex = 1)
        Else
            ' Is a Traditional Master
            Call TipoFunzionamento(DUD_CALD.SelectedIndex = 0)
            Call Cascata(False)
        End If

        ' Index 0 of DUD6 and of DUD1 switches its section off; other indices leave that section
        ' as it was.
        If DUD6.SelectedIndex = 0 Then
            Call DHW(False)
        End If

        If DUD1.SelectedIndex = 0 Then
            Call ValvolaMiscelatrice(False)
        End If

        Call SetOutR("")    'clear & set

        ' Reload slave table
        Form1.TabSlaveTableAdapter.FillOrdLiv2(DatabaseDataSet.TabSlave, Ind_L1)

        ' The refilled slave table is redisplayed only when CaldaiaLiv2 is 0, and no row is left
        ' selected.
        If CaldaiaLiv2 = 0 Then
            Call RefreshData_DB(True)
            DGV_Ind.ClearSelection()
        End If

        ' Exactly one of GroupBox10 and GroupBox14 is visible, chosen by SlaveDetected.
        If Not SlaveDetected() Then
            Me.GroupBox10.Visible = True
            Me.GroupBox14.Visible = False
        Else
            Me.GroupBox10.Visible = False
            Me.GroupBox14.Visible = True
        End If

        '11JUL10
        ClearStato() 'aggunto 1.1.2.2

        ' InModifica is True only around FillOrdP; the error handler resets it if the fill throws.
        InModifica = True
        Form1.TabStatoCaldaiaTableAdapter.FillOrdP(Me.DatabaseDataSet.TabStatoCaldaia, Cfg.IndSlave1, Cfg.IndSlave2)
        InModifica = False

        'ADDED 28.4.5 + condensing
        Array.Clear(ProgrammiOrari, 0, ProgrammiOrari.Length)

        'View ProgrammiOrari (from DB)
        ProgramsView()

        'clear Forzature
        Call ClearForzature(GroupBox3)

        'added 21JUL09
        NUD_MAN.Minimum = NUD25.Value
        ' If NUD24 is below NUD25, setting Maximum also lowers Minimum to match; Value is then
        ' reset to whatever Minimum ends up as.
        NUD_MAN.Maximum = NUD24.Value
        NUD_MAN.Value = NUD_MAN.Minimum

        OnChange = False
        Exit Sub

ErrorHandler:
        ErrorDB("")
        InModifica = False
        OnChange = False

    End Sub

    Private Sub TB_NS_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_NS.KeyDown
        ' KeyValue 13 is Enter. Entering the address already shown only moves focus to Label50,
        ' without reloading.
        If e.KeyValue = 13 Then 'ENTER
            'Check value of Slave (the same)
            If Ind_L2 = 0 Then
                If Val(TB_NS.Text) = Ind_L1 Then Label50.Focus() : Exit Sub
            Else
                If Val(TB_NS.Text) = Ind_L2 Then Label50.Focus() : Exit Sub
            End If

            Dim I As Integer

            ' loop sulla collection degli slave
            For I = 1 To AL_SlavesOnThisLevel.Count
                ' The typed value must be in AL_SlavesOnThisLevel. With entries 1, 3, 5, typing 3
                ' loads that slave, while typing 4 flashes the box red for 0.3 and restores the
                ' current address.
                If AL_SlavesOnThisLevel(I - 1) = Val(TB_NS.Text) Then
                    Call LoadNewSlave()
                    Exit Sub
                End If
            Next

            FlashControl(TB_NS, "Red", 0.3D)
            If Ind_L2 = 0 Then
                TB_NS.Text = Ind_L1
            Else
                TB_NS.Text = Ind_L2
            End If

            ' reset focus
            Label50.Focus()
        End If
    End Sub

    Private Sub TB_NS_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_NS.LostFocus
        ' While LoadNewSlave runs the box is left alone; otherwise leaving it discards unconfirmed
        ' typing and shows the current address again.
        If OnChange Then Exit Sub
        If Ind_L2 = 0 Then
            TB_NS.Text = CStr(Ind_L1)
        Else
            TB_NS.Text = CStr(Ind_L2)
        End If


    End Sub

    Private Sub Button_First_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_First.Click
        ' Nothing happens when the box already shows the first address in the list.
        If AL_SlavesOnThisLevel(0) = Val(TB_NS.Text) Then Exit Sub

        If OnChange Then Exit Sub

        TB_NS.Text = AL_SlavesOnThisLevel(0)
        LoadNewSlave()
    End Sub

    Private Sub Button_Previous_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Previous.Click
        If AL_SlavesOnThisLevel(0) = Val(TB_NS.Text) Then Exit Sub

        If OnChange Then Exit Sub

        Dim I As Integer

        ' The search starts at the second entry and loads the predecessor of the match. With 1, 3,
        ' 5 and 5 shown, 3 is loaded; an address not in the list changes nothing.
        For I = 1 To AL_SlavesOnThisLevel.Count - 1
            If AL_SlavesOnThisLevel(I) = Val(TB_NS.Text) Then
                TB_NS.Text = AL_SlavesOnThisLevel(I - 1)
                LoadNewSlave()
                Exit Sub
            End If
        Next
    End Sub

End Class
