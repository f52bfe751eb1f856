' Opens the management form for a single boiler or for a cascade master board, loads its
' configuration and fills every caption through InitMessaggi. The Load handler collects control
' groups, lays out the consent panels, then takes one of three paths. Offline, it shrinks the
' layout to one boiler and reads everything from the database. On a direct connection, it reads
' the general configuration from the board and copies it into the database when one exists.
' Otherwise it works out the L1/L2 addresses from the parent forms and loads from the database.
' InitMessaggi, run last on every successful path, assigns QWE texts to dropdown items, labels,
' the title and tooltips, and it can be run again later.
Imports System.ComponentModel
Imports System.Runtime.InteropServices.Marshal
'#############################################################################################################################
'############################### APERTURA DI UNA CALDAIA BRIRIZO ##############################################################
'####################### O DI UNA SCHEDA MASTER PER GESTIONE CALDAIA MULTIPLA IN CASCATA ####################################
'#############################################################################################################################
Partial Public Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form
    '###################################################################################################################################################
    '############ CARICAMENTO FORM #####################################################################################################################
    '###################################################################################################################################################
    Private Sub FrmGestioneImpianto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any runtime error below jumps to errorHandler, which reports it and closes the form, so
        ' a half-initialized form is never left open from an exception.
        On Error GoTo errorHandler
        SetDoubleBuffered(Me) 'per ridurre il FLICKERING
        ResizeForm(Me, 1206, 669, True)
        '#############################################################################################
        'GROUP BOXES
        C_CG.Add(GB_G)
        C_CG.Add(GB_I)
        C_CG.Add(GB_U)
        'PANEL ALLARMI
        CA.Add(PA1)
        CA.Add(PA2)
        CA.Add(PA3)
        CA.Add(PA4)
        'PANELS MODO CONSENSI
        Dim Ctrol As Control
        ' Only direct children of TabPage2 are checked, and only Panels whose name contains
        ' "Panel_Cons_" go into OutPanels, so panels nested inside other containers are not
        ' collected.
        For Each Ctrol In TabPage2.Controls
            If TypeOf (Ctrol) Is Panel AndAlso Ctrol.Name.Contains("Panel_Cons_") Then OutPanels.Add(Ctrol)
        Next
        '#############################################################################################
        If Not offline AndAlso DB_Exist Then
            ' The addresses come from CfgGen as it stands, because no LoadCfgGenFrom call has run
            ' yet in this handler.
            Form1.TabUsciteGestioneImpiantoTableAdapter.Fill(DatabaseDataSet.TabUsciteGestioneImpianto, CfgGen.IndSlave1, CfgGen.IndSlave2)
        End If
        EnableConf(False)

        ' The mod panel sits exactly on the mixing-valve panel. PropAn and PropN move to x=500,
        ' and PropN is bottom-aligned with ValvMix: with ValvMix Top 20, Height 100 and PropN
        ' Height 40, PropN.Top = 20 + (100 - 40) = 80, so both panels end at 120.
        Panel_Cons_Mod.Location = Panel_Cons_ValvMix.Location
        Panel_Cons_PropAn.Left = 500
        Panel_Cons_PropAn.Top = Panel_Cons_ValvMix.Top
        Panel_Cons_PropN.Left = 500
        Panel_Cons_PropN.Top = Panel_Cons_ValvMix.Top + (Panel_Cons_ValvMix.Height - Panel_Cons_PropN.Height)
        CentraCtrl_X(Panel4)
        '#############################################################################################
        'COLORAZIONE CONTROLLI CON ENABLED=FALSE
        SetHandles(TabPage1)
        SetHandles(TabPage2)
        SetHandles(TabPageAlm)
        SetHandlesColorTB(C_CG)
        '#############################################################################################
        If offline Then
            ' Index 4 is removed before index 3, so index 3 still points at the original fourth
            ' page. In the reverse order the second call would remove what was originally the
            ' sixth page.
            TabControl1.TabPages.RemoveAt(4)
            TabControl1.TabPages.RemoveAt(3)
            P_ChangeSlave.Visible = False

            'OCCULTO GLI OGGETTI DI INGRESSI GENERALI (quando solo una caldaia)
            Dim ctrl
            ' ctrl is untyped, so top and visible are late-bound. Every control placed above GB_G
            ' is hidden, and the box then shrinks to GB_I with equal margins: Left 10 and Width
            ' 300 give 320.
            For Each ctrl In GroupBoxS.Controls
                If ctrl.top < GB_G.Top Then ctrl.visible = False
            Next
            GroupBoxS.Width = GB_I.Width + GB_I.Left * 2
            CentraCtrl_X(GroupBoxS)

            'GENERALE
            Panel8.Width = B_Restart.Left
            ' The panel was just cut to end at B_Restart's left edge, which clips that button and
            ' anything to its right before centering.
            CentraCtrl_X(Panel8)

            'USCITE
            For Each ctrl In GB_U.Controls
                ' Output controls to the right of TB_Descr_P1 are hidden. The group is then
                ' narrowed so its right edge lines up with GB_I's right edge (GB_I.Left +
                ' GB_I.Width - GB_U.Left).
                If ctrl.left > TB_Descr_P1.Left Then ctrl.visible = False
            Next
            GB_U.Width = GB_I.Left + GB_I.Width - GB_U.Left

            Label35.Visible = False
            L_V_I1.Visible = False
            L_V_I2.Visible = False
            L_V_I3.Visible = False
            L_V_I4.Visible = False
            L_V_I5.Visible = False
            L_V_I6.Visible = False
            GB_Rec.Visible = False
            GroupBox5.Visible = False       'VALV MIX
            GroupBox6.Visible = False       'OUT MOD
            GroupBox9.Visible = False       'PROG ORARIO OUT MOD
            ButtonL.Visible = False
            ButtonI.Visible = False
            Button_Monitor.Visible = False
            Button_RDB_A.Visible = False
            ButtonL_A.Visible = False
            ButtonI_A.Visible = False
            ButtonOut_I.Visible = False
            ButtonOut_L.Visible = False

            ' In offline mode everything is read from the database for the seven output keys, and
            ' then captions are applied. The Exit Sub skips the rest of the handler, including the
            ' forced-output dropdown reset, DrawPanels, the schedule load and the history grid
            ' fill.
            InsertRowConf()
            LoadCfgGenFrom("DB", 0)
            SendCfgGenTo("FORM", 0, True)
            LoadCfgOutFrom("DB", "P1")
            LoadCfgOutFrom("DB", "P2")
            LoadCfgOutFrom("DB", "PM")
            LoadCfgOutFrom("DB", "V1")
            LoadCfgOutFrom("DB", "V2")
            LoadCfgOutFrom("DB", "0_10V")
            LoadCfgOutFrom("DB", "4_20mA")
            InitMessaggi()
            HideCursor(TabControl1)
            Exit Sub
        End If

        GB_A.Text = QWE(54)
        ' On a direct connection the general configuration is read from the board first. If
        ' ReadConf_GI_Block1_2 fails, ConnDirGI_OK is cleared and the handler returns without
        ' InitMessaggi or the remaining setup, leaving the form open. Ind_L1/Ind_L2 are converted
        ' implicitly from the label texts.
        If conn_dir = True Then
            Me.Text = QWE(292)      'TITOLO DELLA SCHEDA MASTER PER GESTIONE MULTICALDAIA
            P_ChangeSlave.Visible = False            'NON UTILIZZATO IN CONNESSIONE DICRETTA A UNO SLAVE PER SOSTITUIRE I FILES
            LoadCfgGenFrom("BOARD", 0)
            If ReadConf_GI_Block1_2() = True Then
                Form1.ConnDirGI_OK = True
                SendCfgGenTo("FORM", 0, True)
                Ind_L1 = Label_I1.Text
                Ind_L2 = Label_I2.Text
            Else
                Form1.ConnDirGI_OK = False
                Exit Sub
            End If
            ' The row for the board's addresses is fetched and then overwritten with the values
            ' read from the board (SendCfgGenTo "DB"). The outputs, by contrast, are taken from
            ' the database. Each GetDataOut must come before the LoadCfgOutFrom for the same key,
            ' because that call reads the row just fetched.
            If DB_Exist = True Then
                Form1.TabGestioneImpiantoTableAdapter.GetDataSlave(DS_Row_CfgGen, CfgGen.IndSlave1, CfgGen.IndSlave2)
                SendCfgGenTo("DB", 0, True)
                Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(DS_Row_CfgOutP1, CfgGen.IndSlave1, CfgGen.IndSlave2, "P1")
                LoadCfgOutFrom("DB", "P1")
                Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(DS_Row_CfgOutP2, CfgGen.IndSlave1, CfgGen.IndSlave2, "P2")
                LoadCfgOutFrom("DB", "P2")
                Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(DS_Row_CfgOutPM, CfgGen.IndSlave1, CfgGen.IndSlave2, "PM")
                LoadCfgOutFrom("DB", "PM")
                Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(DS_Row_CfgOutV1, CfgGen.IndSlave1, CfgGen.IndSlave2, "V1")
                LoadCfgOutFrom("DB", "V1")
                Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(DS_Row_CfgOutV2, CfgGen.IndSlave1, CfgGen.IndSlave2, "V2")
                LoadCfgOutFrom("DB", "V2")
                Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(DS_Row_CfgOut0_10V, CfgGen.IndSlave1, CfgGen.IndSlave2, "0_10V")
                LoadCfgOutFrom("DB", "0_10V")
                Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(DS_Row_CfgOut4_20mA, CfgGen.IndSlave1, CfgGen.IndSlave2, "4_20mA")
                LoadCfgOutFrom("DB", "4_20mA")
            Else
                Button_RDB_A.Visible = False   'TOGLIE IL TASTO LEGGI DA BOARD
            End If
        Else            'CONNESSIONE TRAMITE BOARD + PC (modem,rete,seriale) + DATABASE
            ' Forced to True because this path always works against the database, and the later
            ' DB_Exist checks depend on it.
            DB_Exist = True             'IL DB CI DEVE ESSERE (non esiste la modalità con solo il DB caldaie senza la scheda connessa)
            TabControl1.TabPages.RemoveAt(4)    'TOGLIE LA TAB AGENDA PER IL CONSENSO GENERALE
            ' For master type 2, L1 is fixed at 0 and L2 comes from the selected row in
            ' FrmCaldaiaL1. After an ordered refill of TabSlave, every Tipo 4 row contributes its
            ' IndSlave2 to AL_SlavesOnThisLevel.
            If Form1.DatabaseDataSet.TabAnagraficaMaster(0).TipoMaster = 2 Then    'MASTER
                Me.Top = FrmCaldaiaL1.Top + 30
                Me.Left = FrmCaldaiaL1.Left + 30
                Ind_L1 = 0
                Ind_L2 = FrmCaldaiaL1.DGV_Ind("IndSlave2", FrmCaldaiaL1.SelectedRow).Value
                Me.Text = QWE(293) & Ind_L2
                FrmCaldaiaL1.TabControl1.Enabled = False    'DISABILITA IL TABCONTROL PER NON APRIRE PIU' FORM CALDAIE
                TB_NS.Text = Ind_L2
                Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)
                Dim ctr As Integer = 1
                ' The counter is 1-based and indexes with ctr - 1, which covers rows 0 to Count-1.
                ' An empty table adds nothing.
                While ctr <= Form1.DatabaseDataSet.TabSlave.Count
                    If Form1.DatabaseDataSet.TabSlave(ctr - 1).Tipo = 4 Then AL_SlavesOnThisLevel.Add(Form1.DatabaseDataSet.TabSlave(ctr - 1).IndSlave2)
                    ctr += 1
                End While
                'memorizzare in AL_SlavesOnThisLevel tutti gli indirizzi L2 sotto questo master
            Else                    'BRIRIZO
                ' This branch uses TabSlave as it is, without the FillOrd refill the master branch
                ' does. When FrmCaldaiaL1 is open, Tipo 4 rows with the same IndSlave1 and
                ' IndSlave2 > 0 add their IndSlave2. With L1=3 and rows (3,0), (3,2), (5,1), only
                ' 2 is added.
                Ind_L1 = FrmBririzo.DGV_Ind("IndSlave1", FrmBririzo.SelectedRow).Value
                If IsOpen("FrmCaldaiaL1") = True Then
                    Me.Top = FrmCaldaiaL1.Top + 30
                    Me.Left = FrmCaldaiaL1.Left + 30
                    Ind_L2 = FrmCaldaiaL1.DGV_Ind("IndSlave2", FrmCaldaiaL1.SelectedRow).Value
                    Me.Text = QWE(294) & Ind_L2
                    FrmCaldaiaL1.TabControl1.Enabled = False    'DISABILITA IL TABCONTROL PER NON APRIRE PIU' FORM CALDAIE
                    TB_NS.Text = Ind_L2
                    Dim ctr As Integer = 1
                    While ctr <= Form1.DatabaseDataSet.TabSlave.Count
                        If Form1.DatabaseDataSet.TabSlave(ctr - 1).Tipo = 4 AndAlso Form1.DatabaseDataSet.TabSlave(ctr - 1).IndSlave1 = Ind_L1 AndAlso Form1.DatabaseDataSet.TabSlave(ctr - 1).IndSlave2 > 0 Then AL_SlavesOnThisLevel.Add(Form1.DatabaseDataSet.TabSlave(ctr - 1).IndSlave2)
                        ctr += 1
                    End While
                    'memorizzare in AL_SlavesOnThisLevel tutti gli indirizzi L2 sotto questo master
                Else
                    ' At L1 level, Tipo 4 rows with IndSlave2 = 0 add their IndSlave1. With rows
                    ' (3,0), (3,2), (5,1), only 3 is added.
                    Ind_L2 = 0
                    Me.Text = QWE(293) & Ind_L1
                    FrmBririzo.TabControl1.Enabled = False    'DISABILITA IL TABCONTROL PER NON APRIRE PIU' FORM CALDAIE
                    TB_NS.Text = Ind_L1
                    Dim ctr As Integer = 1
                    While ctr <= Form1.DatabaseDataSet.TabSlave.Count
                        If Form1.DatabaseDataSet.TabSlave(ctr - 1).Tipo = 4 AndAlso Form1.DatabaseDataSet.TabSlave(ctr - 1).IndSlave2 = 0 Then AL_SlavesOnThisLevel.Add(Form1.DatabaseDataSet.TabSlave(ctr - 1).IndSlave1)
                        ctr += 1
                    End While
                End If
            End If
            ' The addresses resolved above select the general and output rows. The same
            ' fetch-then-load order applies to each output key.
            Form1.TabGestioneImpiantoTableAdapter.GetDataSlave(DS_Row_CfgGen, Ind_L1, Ind_L2)
            LoadCfgGenFrom("DB", 0)
            SendCfgGenTo("FORM", 0, True)
            Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(DS_Row_CfgOutP1, Ind_L1, Ind_L2, "P1")
            LoadCfgOutFrom("DB", "P1")
            Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(DS_Row_CfgOutP2, Ind_L1, Ind_L2, "P2")
            LoadCfgOutFrom("DB", "P2")
            Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(DS_Row_CfgOutPM, Ind_L1, Ind_L2, "PM")
            LoadCfgOutFrom("DB", "PM")
            Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(DS_Row_CfgOutV1, Ind_L1, Ind_L2, "V1")
            LoadCfgOutFrom("DB", "V1")
            Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(DS_Row_CfgOutV2, Ind_L1, Ind_L2, "V2")
            LoadCfgOutFrom("DB", "V2")
            Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(DS_Row_CfgOut0_10V, Ind_L1, Ind_L2, "0_10V")
            LoadCfgOutFrom("DB", "0_10V")
            Form1.TabUsciteGestioneImpiantoTableAdapter.GetDataOut(DS_Row_CfgOut4_20mA, Ind_L1, Ind_L2, "4_20mA")
            LoadCfgOutFrom("DB", "4_20mA")
        End If
        'GRUPPO BOX MODBUS FW UPGRADE
        CentraCtrl(GroupBoxFW)
        'GRUPPO DOMANDA PARAMETRI PER MODBUS
        DUD_Forz_P1.SelectedIndex = 0
        DUD_Forz_P2.SelectedIndex = 0
        DUD_Forz_PM.SelectedIndex = 0
        DUD_Forz_V1.SelectedIndex = 0
        DUD_Forz_V2.SelectedIndex = 0
        SetForzOutPM()
        '###########################################################################################################################################
        'settaggio dei controlli in modo che sianao visualizzati in modo coerente per il tipo di caldaia
        SetHandles(GB1)
        DrawPanels()
        '############################################################################################################################################
        'CARICA IL GIORNO DELLA SETTIMANA(regione solare) NEL CONTROLLO
        If DB_Exist Then
            LoadProgOrFrom("DB")
            SendProgOrTo("FORM")
        Else
            DUD_Stagione.SelectedIndex = 0
        End If
        '############################################################################################################################################
        If conn_dir OrElse (Ind_L1 = 0 AndAlso Ind_L2 = 0) Then
            GroupBox_SetDataOra.Enabled = True
            ButtonClock_I.Enabled = True
        End If

        '#############################################################################################################################################
        LabelX_min = LabelCP1.Left
        LabelX_max = LabelX_min + LabelCP1.Width
        LabelY_min = LabelCP1.Top
        LabelY_max = LabelCP21.Top + LabelCP21.Height
        '#############################################################################################################################################
        'GIFW
        GIFW.Left = GroupBoxS.Left + (GroupBoxS.Width - GIFW.Width) / 2
        GIFW.Top = GroupBoxS.Top + (GroupBoxS.Height - GIFW.Height) / 2
        If DB_Exist = True Then
            ' DGV_R_SelectionChanged is detached while the grid fills and its selection is
            ' cleared, so those changes don't trigger it. It is reattached afterwards.
            RemoveHandler DGV_R.SelectionChanged, AddressOf DGV_R_SelectionChanged
            Form1.TabStatoGestioneImpiantoTableAdapter.FillOrdP(Me.DatabaseDataSet.TabStatoGestioneImpianto, CfgGen.IndSlave1, CfgGen.IndSlave2)
            DGV_R.ClearSelection()
            AddHandler DGV_R.SelectionChanged, AddressOf DGV_R_SelectionChanged
        Else
            GB_Rec.Visible = False
        End If
        '###########################################################################################################################################
        If DB_Exist Then Me.Text &= "  -  (" & QWE(364) & ": " & Form1.DatabaseDataSet.TabInstallazione(0).IDInst & "  -  " & QWE(19) & ": " & Form1.DatabaseDataSet.TabInstallazione(0).IDMaster & ")"
        InitMessaggi()
        HideCursor(TabControl1)
        Exit Sub

errorHandler:
        ' An error whose Source starts with "SQL Server" goes to ErrorDB. Any other error is shown
        ' in a message box. In both cases the form closes.
        If Err.Source.StartsWith("SQL Server") Then  'errore in sql
            ErrorDB("")
        Else                            'errore di programmazione
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End If
        Me.Close()
    End Sub
    ''' <summary>
    ''' LoadMessages(Me) runs first and the specific items below overwrite it. Each dropdown is
    ''' refreshed with SetDUD after its items change. Every Items.Item index used here must already
    ''' exist, or an ArgumentOutOfRangeException is thrown.
    ''' </summary>
    Public Sub InitMessaggi()
        LoadMessages(Me)
        Dim ctr As Integer
        ' Items 0 to 8 receive QWE(424) to QWE(432), so DUD_Lingua needs at least nine items.
        For ctr = 0 To 8        'solo le lingue
            DUD_Lingua.Items.Item(ctr) = QWE(424 + ctr)
        Next
        SetDUD(DUD_Lingua)
        ' Only items 0 and 2 are replaced. Item 1 keeps whatever text it has.
        DUD_SondaExt.Items.Item(0) = QWE(200)
        DUD_SondaExt.Items.Item(2) = QWE(202)
        SetDUD(DUD_SondaExt)
        '##########################################################################################
        If TA.Text <> "" Then
            TA.ResetText()                                          'RESET TEXTBOX ALLARMI
            TA.Text = GetAlmString(CfgStato.Allarmi, 4, True, False)       'attiva la scrittura degli allarmi in TextBox
        End If
        '##########################################################################################
        If DGV_R.SelectedRows.Count > 0 Then GB_A.Text = QWE(55) & " (" & Label_DO.Text & ")" Else If offline = False Then GB_A.Text = QWE(54)
        If Label_St.Text <> "" Then
            ' The GetBit value 0, 1 or 2 selects QWE(22), QWE(23) or QWE(24), the same texts as
            ' DUD_Stagione items 0 to 2. Any other value leaves the label unchanged. This runs
            ' only if the label is not empty.
            Select Case GetBit(CfgStato.ImpostazProgOraria, 1, 2)
                Case 0
                    Label_St.Text = QWE(22)
                Case 1
                    Label_St.Text = QWE(23)
                Case 2
                    Label_St.Text = QWE(24)
            End Select
        End If

        DUD_C_InputDGT.Items.Item(1) = QWE(224)
        DUD_C_InputDGT.Items.Item(2) = QWE(225)
        SetDUD(DUD_C_InputDGT)

        DUD_C_SogliaT.Items.Item(1) = QWE(224)
        DUD_C_SogliaT.Items.Item(2) = QWE(225)
        SetDUD(DUD_C_SogliaT)

        DUD_DeT_IndRif.Items.Item(0) = QWE(211)
        SetDUD(DUD_DeT_IndRif)

        DUD_SogliaSgnAn_IndRif.Items.Item(0) = QWE(211)
        SetDUD(DUD_SogliaSgnAn_IndRif)

        DUD_C_OutValvMix.Items.Item(1) = QWE(216)   'VALV MIX
        SetDUD(DUD_C_OutValvMix)

        DUD_OutValvMix_Consensi_PS.Items.Item(0) = QWE(228)
        DUD_OutValvMix_Consensi_PS.Items.Item(1) = QWE(229)
        SetDUD(DUD_OutValvMix_Consensi_PS)

        DUD_OutValvMix_ProgrOrario.Items.Item(0) = QWE(5)
        SetDUD(DUD_OutValvMix_ProgrOrario)

        SetLabelValvMix()

        DUD_CG_Funz.Items.Item(0) = QWE(228)
        DUD_CG_Funz.Items.Item(1) = QWE(229)
        SetDUD(DUD_CG_Funz)

        DUD_Out_Prop_In_An_IndRif.Items.Item(0) = QWE(211)  'IND NA PROPORZIONALE
        SetDUD(DUD_Out_Prop_In_An_IndRif)

        DUD_OutMod_IndRif.Items.Item(0) = QWE(211)           'OUT MOD
        SetDUD(DUD_OutMod_IndRif)

        DUD_Stagione.Items.Item(0) = QWE(22)                'PROG ORARIO
        DUD_Stagione.Items.Item(1) = QWE(23)
        DUD_Stagione.Items.Item(2) = QWE(24)
        SetDUD(DUD_Stagione)

        DUD_OutValvMix_IndSondaRif.Items.Item(0) = QWE(211)
        SetDUD(DUD_OutValvMix_IndSondaRif)

        ' Offline mode stops here, so the title and tooltips below are not set.
        If offline Then Exit Sub
        ' This repeats the Load handler's title choice, so a second call rebuilds the title from
        ' scratch. The ID suffix is therefore replaced rather than doubled, and these branches
        ' must stay in step with Load.
        If conn_dir = True Then
            Me.Text = QWE(292)      'TITOLO DELLA SCHEDA MASTER PER GESTIONE MULTICALDAIA
        ElseIf Form1.DatabaseDataSet.TabAnagraficaMaster(0).TipoMaster = 2 Then
            Me.Text = QWE(293) & Ind_L2
        Else
            If IsOpen("FrmCaldaiaL1") = True Then
                Me.Text = QWE(294) & Ind_L2
            Else
                Me.Text = QWE(293) & Ind_L1
            End If
        End If
        If DB_Exist = True Then Me.Text &= "  -  (" & QWE(364) & ": " & Form1.DatabaseDataSet.TabInstallazione(0).IDInst & "  -  " & QWE(19) & ": " & Form1.DatabaseDataSet.TabInstallazione(0).IDMaster & ")"

        ToolTip2.SetToolTip(Button_RDB, QWE(299))               'R 
        ToolTip2.SetToolTip(Button_RDB_A, QWE(299))             'R
        ToolTip2.SetToolTip(Button_Rec, QWE(257))               'REC
        ToolTip2.SetToolTip(Button_Del, QWE(258))               'DELETE
        ToolTip2.SetToolTip(B_Excel, QWE(259))                  'REPORT IN EXCEL
        ToolTip2.SetToolTip(Button_Refresh, QWE(96))            'RICARICA ORE E DATA
        ToolTip2.SetToolTip(ButtonClock_I, QWE(97))             'INVIA ORA AL DB
        ToolTip2.SetToolTip(BF_ON, QWE(100))                        'FORZAMENTO ON
        ToolTip2.SetToolTip(BF_OFF, QWE(101))                       'FORZAMENTO OFF

    End Sub
    '###########################################################################################################################################
End Class
