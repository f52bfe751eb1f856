Partial Public Class FrmCaldaiaL1
    Inherits System.Windows.Forms.Form

#Region "Caricamento form"

    ''' <summary>
    ''' Picks one of three start-up paths and fills the form from it. Offline shows only the
    ''' configuration and alarm tabs, from DS_RowC or a blank row. Direct connection reads the
    ''' configuration with command 10 and the state with command 9 from the board, then copies them
    ''' onto the stored row when one exists. The master-plus-database path takes the unit addresses
    ''' from VarGlobal, FrmBririzo's grid or zero, and the configuration from TabCaldaia. Offline
    ''' returns early; the other two share the enabling rules, time programs and record setup that
    ''' follow.
    ''' </summary>
    Private Sub FrmCaldaiaL1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any run-time error in the load jumps to errorHandler, which reports it and closes the form.
        On Error GoTo errorHandler
        SetDoubleBuffered(Me) 'per ridurre il FLICKERING
        ResizeForm(Me, 1178, 704, True)

        'RICHIESTE (ShowMax)
        C_RA.Add(Label_PF1)
        C_RA.Add(Label_PF2)
        C_RA.Add(Label_PO)
        C_RA.Add(Label_C)
        C_RA.Add(Label_0_10V)
        C_RA.Add(Label_S)
        C_RA.Add(Label_VM)
        C_RA.Add(Label_PC)

        ' Both tabs start read-only: EnableConf(False) leaves ButtonM, ButtonI and ButtonL
        ' enabled, disables ButtonA and ButtonS, and clears InModifica, so changing tabs and grid
        ' rows is allowed.
        EnableConf(False)
        EnableConfAlm(False)
        'COLORAZIONE CONTROLLI (il rosso si toglie alla modifica)
        SetHandles(TP2)
        SetHandles(TP7)
        ' P_ChangeSlave is shown again only on the database path, and there only for master types
        ' 1 and 3.
        P_ChangeSlave.Visible = False

        If offline Then
            'CONFIGURAZIONE OFFLINE: solo configurazione generale e allarmi
            TabControl1.TabPages.Remove(TP1)
            TabControl1.TabPages.Remove(TP4)
            TabControl1.TabPages.Remove(TP3)
            TabControl1.TabPages.Remove(TP5)
            TabControl1.TabPages.Remove(TP6)
            ' Under Mono the page that takes the removed one's place stays hidden until shown.
            TabControl1.SelectedTab.Show()
            ' In offline mode these buttons stay hidden; the configuration can still be edited,
            ' loaded from a file or saved to one.
            ButtonL.Visible = False
            ButtonI.Visible = False
            ButtonL_A.Visible = False
            ButtonI_A.Visible = False
            Button_RDB_A.Visible = False
            Button_Esci.Visible = False

            ' InsertRowConf guarantees a row 0 in DS_RowC, so when nothing is stored the
            ' configuration read from "DB" is the blank row of empty strings and zeros.
            InsertRowConf()
            LoadCfgFrom("DB")
            SendCfgTo("FORM", True)
            LoadCfgAlmFrom("DB")
            SendCfgAlmTo("FORM", True)
            ' With no board state offline, the operating-mode controls are enabled as in the case
            ' where L_IB2 shows "0", and the cascade controls follow DUD_CALD index 1.
            TipoFunzionamento(True)
            Cascata(DUD_CALD.SelectedIndex = 1)
            If DUD6.SelectedIndex = 0 Then DHW(False)
            If DUD1.SelectedIndex = 0 Then ValvolaMiscelatrice(False)
            SetOutR("")
            SetControlsForCheckCompatibility()
            InitMessaggi()
            HideCursor(TabControl1)
            ' Time programs, state, records and calls are not set up in offline mode.
            Exit Sub
        End If

        ' Without CONN_DIR the form works from the database through a master, possibly as a
        ' second-level unit.
        If CONN_DIR Then
            'CONNESSIONE DIRETTA: configurazione e stato letti dalla scheda
            Ind_L1 = 0
            Ind_L2 = 0
            ' The request for command 10 is LoadString(MATRICOLA_MASTER, 7) followed by two zero
            ' bytes in DatiTX. A False from SendCommand jumps to errorBoard, which shows QWE(36)
            ' and closes the form before anything is shown.
            LoadString(MATRICOLA_MASTER, 7)
            DatiTX.Add(0)
            DatiTX.Add(0)
            If Not SendCommand(0, 10, False, False) Then GoTo errorBoard
            LoadCfgFrom("BOARD")
            ' The request for command 9 is built the same way with five zero bytes. Its reply in
            ' DatiRX(0) is decoded by LoadStatoFrom("BOARD"), which also refreshes CfgAlm.
            LoadString(MATRICOLA_MASTER, 7)
            DatiTX.Add(0)
            DatiTX.Add(0)
            DatiTX.Add(0)
            DatiTX.Add(0)
            DatiTX.Add(0)
            If Not SendCommand(0, 9, False, False) Then GoTo errorBoard
            LoadStatoFrom("BOARD")
            ' The digital inputs and the four input descriptions carried by the state reply
            ' replace those from the configuration reply. The configuration tab and the row saved
            ' below then agree with the state shown.
            If Cfg.InDigitali <> CfgStato.InDigitali Then Cfg.InDigitali = CfgStato.InDigitali
            If Cfg.DescrizioneInNTC <> CfgStato.DescrizioneInNTC Then Cfg.DescrizioneInNTC = CfgStato.DescrizioneInNTC
            If Cfg.DescrizioneInPT2 <> CfgStato.DescrizioneInPT2 Then Cfg.DescrizioneInPT2 = CfgStato.DescrizioneInPT2
            If Cfg.DescrizioneInPT3 <> CfgStato.DescrizioneInPT3 Then Cfg.DescrizioneInPT3 = CfgStato.DescrizioneInPT3
            If Cfg.DescrizioneIn010V <> CfgStato.DescrizioneIn010V Then Cfg.DescrizioneIn010V = CfgStato.DescrizioneIn010V
            SendCfgTo("FORM", True)
            ' CfgAlm now holds the alarm configuration taken from the state reply, so the alarm
            ' tab shows the board's values.
            SendCfgAlmTo("FORM", True)
            SendStatoTo("FORM", True, 0, True)
            ' Without a database the state is only shown; nothing read from the board is stored
            ' here.
            If DB_Exist Then
                ' The stored row is looked up by the addresses the board reported in its
                ' configuration, not by Ind_L1 and Ind_L2, which are 0 here.
                Form1.TabCaldaiaTableAdapter.GetDataSlave(DS_RowC, Cfg.IndSlave1, Cfg.IndSlave2)
                ' The configuration just read from the board is written onto the stored row.
                If DS_RowC.Rows.Count > 0 Then
                    SendCfgTo("DB", True)
                    SendCfgAlmTo("DB", True)
                End If
            Else
                Button_RDB_A.Visible = False   'TOGLIE IL TASTO LEGGI DA DB
            End If
        Else            'CONNESSIONE TRAMITE MASTER + DATABASE
            ' On this path a database is assumed, which enables the records grid and the stored
            ' time programs later on.
            DB_Exist = True
            ' The same handler runs for FrmCaldaiaL2, which derives from this form. A second-level
            ' unit takes both addresses from VarGlobal, and a generic master (type 2) uses 0 and
            ' 0. Any other master type takes the first-level address from the row selected in
            ' FrmBririzo's grid.
            If TypeOf Me Is FrmCaldaiaL2 Then
                'CALDAIA DI SECONDO LIVELLO (aperta dalla griglia di FrmCaldaiaL1)
                Ind_L1 = VarGlobal.CaldaiaLiv1
                Ind_L2 = VarGlobal.CaldaiaLiv2
            ElseIf Form1.DatabaseDataSet.TabAnagraficaMaster(0).TipoMaster = 2 Then    'MASTER GENERICO
                Ind_L1 = 0
                Ind_L2 = 0
            Else                    'BRIRIZO
                Ind_L1 = FrmBririzo.DGV_Ind("IndSlave1", FrmBririzo.SelectedRow).Value
                Ind_L2 = 0
                FrmBririzo.TabControl1.Enabled = False    'DISABILITA IL TABCONTROL PER NON APRIRE PIU' FORM CALDAIE
            End If
            If Form1.DatabaseDataSet.TabAnagraficaMaster(0).TipoMaster = 1 OrElse Form1.DatabaseDataSet.TabAnagraficaMaster(0).TipoMaster = 3 Then
                P_ChangeSlave.Visible = True
            End If

            'memorizzare in AL_SlavesOnThisLevel tutti gli indirizzi delle caldaie sullo stesso livello
            Form1.TabSlaveTableAdapter.FillOrd(Form1.DatabaseDataSet.TabSlave)
            For Each R As DatabaseDataSet.TabSlaveRow In Form1.DatabaseDataSet.TabSlave
                If R.Tipo = 3 Then
                    If Ind_L2 = 0 Then
                        If R.IndSlave2 = 0 Then AL_SlavesOnThisLevel.Add(R.IndSlave1)
                    ElseIf R.IndSlave1 = Ind_L1 AndAlso R.IndSlave2 > 0 Then
                        AL_SlavesOnThisLevel.Add(R.IndSlave2)
                    End If
                End If
            Next
            ' TB_NS shows the unit's own address on its level. That address is added to the list
            ' when TabSlave lacks it, so the list always contains the current unit.
            If Ind_L2 = 0 Then TB_NS.Text = Ind_L1 Else TB_NS.Text = Ind_L2
            If Not AL_SlavesOnThisLevel.Contains(CShort(TB_NS.Text)) Then AL_SlavesOnThisLevel.Add(CShort(TB_NS.Text))

            ' DS_RowC receives the stored configuration row for this address pair. When none
            ' exists, the later steps that test DS_RowC.Rows.Count skip the stored time programs.
            Form1.TabCaldaiaTableAdapter.GetDataSlave(DS_RowC, Ind_L1, Ind_L2)
            LoadCfgFrom("DB")
            SendCfgTo("FORM", True)
            LoadCfgAlmFrom("DB")
            SendCfgAlmTo("FORM", True)

            ' The second-level units under Ind_L1 go into this form's own TabSlave. Only the
            ' first-level form then calls RefreshData_DB and clears the selection of DGV_Ind.
            Form1.TabSlaveTableAdapter.FillOrdLiv2(DatabaseDataSet.TabSlave, Ind_L1)
            If Not TypeOf Me Is FrmCaldaiaL2 Then
                RefreshData_DB(True)
                DGV_Ind.ClearSelection()
            End If
            ' Exactly one of GroupBox10 and GroupBox14 is visible, chosen by SlaveDetected.
            If Not SlaveDetected() Then
                GroupBox10.Visible = True
                GroupBox14.Visible = False
            Else
                GroupBox10.Visible = False
                GroupBox14.Visible = True
            End If
        End If

        ' Same rule as in EnableConf. With L_IB2 showing "0", the operating-mode controls are on
        ' and cascade follows DUD_CALD index 1; otherwise operating mode follows DUD_CALD index 0
        ' and cascade is off.
        If L_IB2.Text = "0" Then
            TipoFunzionamento(True)
            Cascata(DUD_CALD.SelectedIndex = 1)
        Else
            TipoFunzionamento(DUD_CALD.SelectedIndex = 0)
            Cascata(False)
        End If
        ' Only the off case is applied at load; EnableConf(True) applies both on and off when
        ' editing starts.
        If DUD6.SelectedIndex = 0 Then DHW(False)
        If DUD1.SelectedIndex = 0 Then ValvolaMiscelatrice(False)
        SetOutR("")
        SetControlsForCheckCompatibility()

        '#############################################################################################
        'PROGRAMMAZIONE ORARIA
        DrawPanels()
        Array.Clear(ProgrammiOrari, 0, ProgrammiOrari.Length)
        ProgramsView()
        ' Stored programs are read only when a database exists and a row for this unit was found;
        ' otherwise the season selector starts at its first item.
        If DB_Exist AndAlso DS_RowC.Rows.Count > 0 Then
            LoadProgOrFrom("DB")
            SendProgOrTo("FORM")
        Else
            DUD_Stagione.SelectedIndex = 0
        End If
        ' Clock setting is enabled in direct connection or when both addresses are 0.
        If CONN_DIR OrElse (Ind_L1 = 0 AndAlso Ind_L2 = 0) Then
            GroupBox_SetDataOra.Enabled = True
            ButtonClock_I.Enabled = True
        End If
        ' Bounds of the time-program label column: horizontally the width of LabelCP1, vertically
        ' from LabelCP1's top to LabelCP21's bottom edge.
        LabelX_min = LabelCP1.Left
        LabelX_max = LabelX_min + LabelCP1.Width
        LabelY_min = LabelCP1.Top
        LabelY_max = LabelCP21.Top + LabelCP21.Height

        '#############################################################################################
        'STATO - REGISTRAZIONI - CHIAMATE
        ClearForzature(GroupBox3)
        ' The manual set point is limited to the span between NUD25 and NUD24 and starts at its
        ' lower end.
        NUD_MAN.Minimum = NUD25.Value
        NUD_MAN.Maximum = NUD24.Value
        NUD_MAN.Value = NUD_MAN.Minimum
        If DB_Exist Then
            ' Detached while the grid is filled, so loading the records never opens one of them.
            RemoveHandler DGV_R.SelectionChanged, AddressOf DGV_R_SelectionChanged
            ' Records of this unit are selected by the addresses in Cfg, which on the direct path
            ' are the ones the board reported.
            Form1.TabStatoCaldaiaTableAdapter.FillOrdP(Me.DatabaseDataSet.TabStatoCaldaia, Cfg.IndSlave1, Cfg.IndSlave2)
            DGV_R.ClearSelection()
            AddHandler DGV_R.SelectionChanged, AddressOf DGV_R_SelectionChanged
            ' TabChiamate is filled without an address filter.
            Form1.TabChiamateTableAdapter.FillOrd(DatabaseDataSet.TabChiamate)
        Else
            GB_Rec.Visible = False
        End If
        FirstSelect = True

        InitMessaggi()
        HideCursor(TabControl1)
        Exit Sub

' Reached only from the two SendCommand failures; the Exit Sub below keeps it from running into
' errorHandler.
errorBoard:
        CursorOFF(True, True)
        ShowMsgBoxError(QWE(36))
        Me.Close()
        Exit Sub

errorHandler:
        ' Errors whose source starts with "SQL Server" go to ErrorDB, all others to a message box;
        ' the form is closed in both cases.
        If Err.Source.StartsWith("SQL Server") Then  'errore in sql
            ErrorDB("")
        Else                            'errore di programmazione
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Inserisco la riga di configurazione se la tabella è vuota (configurazione offline o senza DB)
    ''' </summary>
    Private Sub InsertRowConf()
        ' Exits when a row exists, so a stored configuration is never replaced by blanks. The
        ' offline load, ButtonOF_Click and ButtonSF_Click call it before using row 0.
        If DS_RowC.Rows.Count <> 0 Then Exit Sub
        Dim R As DataRow = DS_RowC.NewRow
        For Each C As DataColumn In DS_RowC.Columns
            ' String columns get an empty string; every other column gets 0.
            If C.DataType Is GetType(String) Then R(C) = "" Else R(C) = 0
        Next
        DS_RowC.Rows.Add(R)
    End Sub

#End Region

#Region "Stato caldaia"

    ''' <summary>
    ''' SOURCE= "DB": stato dalla riga DS_RowS(0) (TabStatoCaldaia)
    ''' SOURCE= "BOARD": stato dalla risposta del comando 9 (DatiRX(0)), che porta anche la
    ''' configurazione degli allarmi (passa in CfgAlm). Byte: 0 Ind1, 1 tipo (3), 2 Ind2,
    ''' 3-8 aa mm gg hh mi ss; poi i campi nell'ordine di TipoStato: 9 stato, 10 InDigitali,
    ''' 11-12 NTC, 13-14 PT1, 15-16 PT2, 17-18 PT3, 19 0-10V, 20 uscite, 21-22 richieste attive,
    ''' 23-30 temperature richieste, 31 programma orario, 32-33 numero start, 34-35 ore funz.,
    ''' 36 forzature, 37 tipo funzionamento, 38 set manuale; 39-84 configurazione allarmi come la
    ''' scrive il comando 44; 85-99 nome ingresso 0-10V, 100-107 unita' di misura, 108-109
    ''' temperatura esterna, 110 stadio modulazione, 111 uscita 0-10V, 112-115 contatori R1 / R2,
    ''' 116 tipo bruciatore, 117-124 descrizioni ingressi NTC, PT2, PT3, 0-10V, 125-126 descrizioni
    ''' uscite R1 / R2, 127-128 set point mix, 129 apertura mix, 130-131 temperatura mix,
    ''' 132-135 allarmi, 136 impostazione prog. oraria, 137 potenza GSM, 138-141 / 142-145
    ''' contatore totale / parziale.
    ''' </summary>
    Public Sub LoadStatoFrom(ByVal Source As String)
        ' Both branches fill the shared CfgStato, but only "BOARD" also updates CfgAlm, through
        ' StatoToCfgAlm. After a "DB" read CfgAlm keeps what it held before, and any other Source
        ' changes nothing.
        Select Case Source
            Case "DB"
                ' Only row 0 is read, so the table must hold at least one row.
                CfgStato.IndSlave1 = DS_RowS(0).IndSlave1
                CfgStato.IndSlave2 = DS_RowS(0).IndSlave2
                CfgStato.DataOra = DS_RowS(0).DataOra
                CfgStato.Stato = DS_RowS(0).Stato
                CfgStato.InDigitali = DS_RowS(0).InDigitali
                CfgStato.In_NTC = DS_RowS(0).In_NTC
                CfgStato.In_PT1 = DS_RowS(0).In_PT1
                CfgStato.In_PT2 = DS_RowS(0).In_PT2
                CfgStato.In_PT3 = DS_RowS(0).In_PT3
                CfgStato.In_010V = DS_RowS(0).In_010V
                CfgStato.OutDigit = DS_RowS(0).OutDigit
                CfgStato.RichiesteAttive = DS_RowS(0).RichiesteAttive
                CfgStato.Temperatura_PF1 = DS_RowS(0).Temperatura_PF1
                CfgStato.Temperatura_PF2 = DS_RowS(0).Temperatura_PF2
                CfgStato.Temperatura_010V = DS_RowS(0).Temperatura_010V
                CfgStato.Temperatura_Sanit = DS_RowS(0).Temperatura_Sanit
                CfgStato.Temperatura_Mix = DS_RowS(0).Temperatura_Mix
                ' Field and column names differ here and for the mix values. SendStatoTo writes
                ' the fields back in the parameter order of AddTabStatoCaldaiaRow, so both lists
                ' must stay aligned with the table.
                CfgStato.Temperatura_Potenza_Cascata = DS_RowS(0).Potenza_Cascata
                CfgStato.ProgrammaOrario = DS_RowS(0).ProgrammaOrario
                CfgStato.NumeroStart = DS_RowS(0).NumeroStart
                CfgStato.OreFunz = DS_RowS(0).OreFunz
                CfgStato.ForzatureAttive = DS_RowS(0).ForzatureAttive
                CfgStato.TipoFunzionamento = DS_RowS(0).TipoFunzionamento
                CfgStato.TempSetManuale = DS_RowS(0).TempSetManuale
                CfgStato.Soglia_Alm_NTC_min = DS_RowS(0).Soglia_Alm_NTC_min
                CfgStato.Soglia_Alm_NTC_max = DS_RowS(0).Soglia_Alm_NTC_max
                CfgStato.Soglia_Alm_PT1_min = DS_RowS(0).Soglia_Alm_PT1_min
                CfgStato.Soglia_Alm_PT1_max = DS_RowS(0).Soglia_Alm_PT1_max
                CfgStato.Soglia_Alm_PT2_min = DS_RowS(0).Soglia_Alm_PT2_min
                CfgStato.Soglia_Alm_PT2_max = DS_RowS(0).Soglia_Alm_PT2_max
                CfgStato.Soglia_Alm_PT3_min = DS_RowS(0).Soglia_Alm_PT3_min
                CfgStato.Soglia_Alm_PT3_max = DS_RowS(0).Soglia_Alm_PT3_max
                CfgStato.Soglia_Alm_010V_min = DS_RowS(0).Soglia_Alm_010V_min
                CfgStato.Soglia_Alm_010V_max = DS_RowS(0).Soglia_Alm_010V_max
                CfgStato.Alm_SMS = DS_RowS(0).Alm_SMS
                CfgStato.Registrazione = DS_RowS(0).Registrazione
                CfgStato.Int_Registrazioni = DS_RowS(0).Int_Registrazioni
                CfgStato.NomeIn0_10V = DS_RowS(0).NomeIn0_10V
                CfgStato.Temperatura_ProgOr = DS_RowS(0).Temperatura_ProgOr
                CfgStato.Temperatura_Climatico = DS_RowS(0).Temperatura_Climatico
                CfgStato.Temperatura_Esterna = DS_RowS(0).Temperatura_Esterna
                CfgStato.Stadio_Modulazione = DS_RowS(0).Stadio_Modulazione
                CfgStato.P_0_10V = DS_RowS(0).P_0_10V
                CfgStato.ContatoreTempoAttivazioneR1 = DS_RowS(0).ContatoreTempoAttivazioneR1
                CfgStato.ContatoreTempoAttivazioneR2 = DS_RowS(0).ContatoreTempoAttivazioneR2
                CfgStato.TipoBruciatore = DS_RowS(0).TipoBruciatore
                CfgStato.FlagVari = DS_RowS(0).FlagVari
                CfgStato.UnitaMisura = DS_RowS(0).UnitaMisura
                CfgStato.DescrizioneInNTC = DS_RowS(0).DescrizioneInNTC
                CfgStato.DescrizioneInPT2 = DS_RowS(0).DescrizioneInPT2
                CfgStato.DescrizioneInPT3 = DS_RowS(0).DescrizioneInPT3
                CfgStato.DescrizioneIn010V = DS_RowS(0).DescrizioneIn010V
                CfgStato.DescrizioneOutR1 = DS_RowS(0).DescrizioneOutR1
                CfgStato.DescrizioneOutR2 = DS_RowS(0).DescrizioneOutR2
                CfgStato.Mix_setPoint = DS_RowS(0).Mix_SetPoint
                CfgStato.Mix_TempAtt = DS_RowS(0).Mix_TempAttuale
                CfgStato.Mix_Apertura = DS_RowS(0).Mix_Apertura
                CfgStato.Alm_FlagVari_PT1 = DS_RowS(0).Alm_FlagVari_PT1
                CfgStato.Alm_InDgt_PT1 = DS_RowS(0).Alm_InDgt_PT1
                CfgStato.Alm_Ritardo_PT1 = DS_RowS(0).Alm_Ritardo_PT1
                CfgStato.Alm_FlagVari_PT2 = DS_RowS(0).Alm_FlagVari_PT2
                CfgStato.Alm_InDgt_PT2 = DS_RowS(0).Alm_InDgt_PT2
                CfgStato.Alm_Ritardo_PT2 = DS_RowS(0).Alm_Ritardo_PT2
                CfgStato.Alm_FlagVari_PT3 = DS_RowS(0).Alm_FlagVari_PT3
                CfgStato.Alm_InDgt_PT3 = DS_RowS(0).Alm_InDgt_PT3
                CfgStato.Alm_Ritardo_PT3 = DS_RowS(0).Alm_Ritardo_PT3
                CfgStato.Alm_FlagVari_NTC = DS_RowS(0).Alm_FlagVari_NTC
                CfgStato.Alm_InDgt_NTC = DS_RowS(0).Alm_InDgt_NTC
                CfgStato.Alm_Ritardo_NTC = DS_RowS(0).Alm_Ritardo_NTC
                CfgStato.Alm_FlagVari_0_10V = DS_RowS(0).Alm_FlagVari_0_10V
                CfgStato.Alm_InDgt_0_10V = DS_RowS(0).Alm_InDgt_0_10V
                CfgStato.Alm_Ritardo_0_10V = DS_RowS(0).Alm_Ritardo_0_10V
                CfgStato.Allarmi = DS_RowS(0).Allarmi
                CfgStato.TipoLettura = DS_RowS(0).TipoLettura
                CfgStato.ImpostazProgrOraria = DS_RowS(0).ImpostazProgrOraria
                CfgStato.PotenzaSegnaleGSM = DS_RowS(0).PotenzaSegnaleGSM
                CfgStato.Soglia_Temp_SondaFumi = DS_RowS(0).Soglia_Temp_SondaFumi
                CfgStato.Contatore_PesoImpulso = DS_RowS(0).Contatore_PesoImpulso
                CfgStato.Contatore_SogliaAllarme = DS_RowS(0).Contatore_SogliaAllarme
                CfgStato.Contatore_TempoReset = DS_RowS(0).Contatore_TempoReset
                CfgStato.Contatore_Totale = DS_RowS(0).Contatore_Totale
                CfgStato.Contatore_Parziale = DS_RowS(0).Contatore_Parziale

            Case "BOARD"
                ' ReDim Preserve below gives B a new array, so DatiRX(0) keeps its received
                ' length. Example: a 120-byte reply reads zeros for bytes 120-145, so the alarm
                ' word and both counters come out 0.
                Dim B() As Byte = DatiRX(0)
                ' Short replies are padded with zero bytes up to the highest index read.
                If B.Length < 146 Then ReDim Preserve B(145)

                CfgStato.IndSlave1 = B(0)
                CfgStato.IndSlave2 = B(2)
                ' The date text is day/month/year hour:minute:second, built from bytes 5, 4, 3, 6,
                ' 7 and 8. Example: B(5)=7, B(4)=3, B(6)=9, B(7)=5, B(8)=0 gives "07/03/", then
                ' GetYear's text for B(3), then " 09:05:00".
                CfgStato.DataOra = Format(B(5), "00") & "/" & Format(B(4), "00") & "/" & GetYear(B(3), True) & " " & Format(B(6), "00") & ":" & Format(B(7), "00") & ":" & Format(B(8), "00")
                CfgStato.Stato = B(9)
                CfgStato.InDigitali = B(10)
                CfgStato.In_NTC = Complemento2_2Byte_Dec_AD(B(11), B(12))
                CfgStato.In_PT1 = Complemento2_2Byte_Dec_AD(B(13), B(14))
                CfgStato.In_PT2 = Complemento2_2Byte_Dec_AD(B(15), B(16))
                CfgStato.In_PT3 = Complemento2_2Byte_Dec_AD(B(17), B(18))
                ' Select Case takes the first matching case, so 253-255 must stay above Case Is >
                ' 100. Example: 42 gives "42 %", 150 gives "---" and 254 gives "CLOSED".
                Select Case B(19)
                    Case 255
                        CfgStato.In_010V = "Err."
                    Case 254
                        CfgStato.In_010V = "CLOSED"
                    Case 253
                        CfgStato.In_010V = "OPEN"
                    Case Is > 100
                        CfgStato.In_010V = "---"
                    Case Else
                        CfgStato.In_010V = CStr(B(19)) & " %"
                End Select
                CfgStato.OutDigit = B(20)
                ' Two-byte values are low byte first. Example: B(21)=5 and B(22)=1 give 261, that
                ' is bits 0, 2 and 8; only bits 0-7 have a label in C_RA.
                CfgStato.RichiesteAttive = B(21) + B(22) * 256
                CfgStato.Temperatura_PF1 = B(23)
                CfgStato.Temperatura_PF2 = B(24)
                CfgStato.Temperatura_ProgOr = B(25)
                CfgStato.Temperatura_Climatico = B(26)
                CfgStato.Temperatura_010V = B(27)
                CfgStato.Temperatura_Sanit = B(28)
                CfgStato.Temperatura_Mix = B(29)
                CfgStato.Temperatura_Potenza_Cascata = B(30)
                CfgStato.ProgrammaOrario = B(31)
                CfgStato.NumeroStart = B(32) + B(33) * 256
                CfgStato.OreFunz = B(34) + B(35) * 256
                CfgStato.ForzatureAttive = B(36)
                CfgStato.TipoFunzionamento = B(37)
                CfgStato.TempSetManuale = B(38)
                ' An empty result from ConvTemp is shown as "---"; for the mix set point below the
                ' same case shows "OFF" instead.
                CfgStato.Temperatura_Esterna = ConvTemp(B(108), B(109), &H7FFF)
                If CfgStato.Temperatura_Esterna = "" Then CfgStato.Temperatura_Esterna = "---"
                CfgStato.Stadio_Modulazione = B(110)
                CfgStato.P_0_10V = B(111)
                CfgStato.ContatoreTempoAttivazioneR1 = B(112) + B(113) * 256
                CfgStato.ContatoreTempoAttivazioneR2 = B(114) + B(115) * 256
                CfgStato.TipoBruciatore = B(116)
                CfgStato.DescrizioneOutR1 = B(125)
                CfgStato.DescrizioneOutR2 = B(126)
                CfgStato.Mix_setPoint = Complemento2_2Byte_Dec(B(127), B(128), &H7FFF)
                If CfgStato.Mix_setPoint = "" Then CfgStato.Mix_setPoint = "OFF"
                CfgStato.Mix_TempAtt = Complemento2_2Byte_Dec(B(130), B(131), &H7FFF)
                If CfgStato.Mix_TempAtt = "" Then CfgStato.Mix_TempAtt = "---"
                CfgStato.Mix_Apertura = B(129)
                ' The top byte is multiplied by a Long. With the Integer literal 16777216, a byte
                ' of 128 or more would overflow: 128 × 16777216 = 2147483648, one above
                ' Integer.MaxValue. The lower three bytes fit in Integer.
                CfgStato.Allarmi = CLng(B(132) + B(133) * 256 + B(134) * 65536 + B(135) * CLng(16777216))
                CfgStato.ImpostazProgrOraria = B(136)
                CfgStato.PotenzaSegnaleGSM = B(137)
                CfgStato.DescrizioneInNTC = B(117) + B(118) * 256
                CfgStato.DescrizioneInPT2 = B(119) + B(120) * 256
                CfgStato.DescrizioneInPT3 = B(121) + B(122) * 256
                CfgStato.DescrizioneIn010V = B(123) + B(124) * 256
                ' Name and unit are fixed-length fields: 15 bytes from offset 85 and 8 bytes from
                ' offset 100.
                CfgStato.NomeIn0_10V = VettByte_to_String(B, 85, 15)
                CfgStato.UnitaMisura = VettByte_to_String(B, 100, 8)

                'CONFIGURAZIONE ALLARMI (stesso ordine del comando 44)
                If B(39) + B(40) * 256 = 32767 Then
                    CfgStato.Soglia_Temp_SondaFumi = "OFF"
                Else
                    CfgStato.Soglia_Temp_SondaFumi = CStr(B(39) + B(40) * 256)
                End If
                ' One-byte thresholds (NTC, 0-10 V) go through GetThreshold; the two-byte ones
                ' (PT1-PT3) go through GetThreshold2.
                CfgStato.Soglia_Alm_NTC_min = GetThreshold(B(41), "°C")
                CfgStato.Soglia_Alm_NTC_max = GetThreshold(B(42), "°C")
                CfgStato.Soglia_Alm_PT1_min = GetThreshold2(B(43) + B(44) * 256, "°C")
                CfgStato.Soglia_Alm_PT1_max = GetThreshold2(B(45) + B(46) * 256, "°C")
                CfgStato.Soglia_Alm_PT2_min = GetThreshold2(B(47) + B(48) * 256, "°C")
                CfgStato.Soglia_Alm_PT2_max = GetThreshold2(B(49) + B(50) * 256, "°C")
                CfgStato.Soglia_Alm_PT3_min = GetThreshold2(B(51) + B(52) * 256, "°C")
                CfgStato.Soglia_Alm_PT3_max = GetThreshold2(B(53) + B(54) * 256, "°C")
                CfgStato.Soglia_Alm_010V_min = GetThreshold(B(55), "%")
                CfgStato.Soglia_Alm_010V_max = GetThreshold(B(56), "%")
                CfgStato.Alm_SMS = B(57) + B(58) * 256
                ' Byte 60 is not read; FlagVari starts at byte 61.
                CfgStato.Registrazione = B(59)
                CfgStato.FlagVari = B(61) + B(62) * 256
                CfgStato.Int_Registrazioni = B(63) + B(64) * 256
                CfgStato.Alm_FlagVari_PT1 = B(65)
                CfgStato.Alm_InDgt_PT1 = B(66)
                CfgStato.Alm_Ritardo_PT1 = B(67)
                CfgStato.Alm_FlagVari_PT2 = B(68)
                CfgStato.Alm_InDgt_PT2 = B(69)
                CfgStato.Alm_Ritardo_PT2 = B(70)
                CfgStato.Alm_FlagVari_PT3 = B(71)
                CfgStato.Alm_InDgt_PT3 = B(72)
                CfgStato.Alm_Ritardo_PT3 = B(73)
                CfgStato.Alm_FlagVari_NTC = B(74)
                CfgStato.Alm_InDgt_NTC = B(75)
                CfgStato.Alm_Ritardo_NTC = B(76)
                CfgStato.Alm_FlagVari_0_10V = B(77)
                CfgStato.Alm_InDgt_0_10V = B(78)
                CfgStato.Alm_Ritardo_0_10V = B(79)
                CfgStato.Contatore_PesoImpulso = B(80)
                CfgStato.Contatore_SogliaAllarme = B(81) + B(82) * 256
                CfgStato.Contatore_TempoReset = B(83) + B(84) * 256
                CfgStato.Contatore_Totale = B(138) + B(139) * 256 + B(140) * 65536 + B(141) * CLng(16777216)
                CfgStato.Contatore_Parziale = B(142) + B(143) * 256 + B(144) * 65536 + B(145) * CLng(16777216)

                ' Copies the alarm part just decoded into CfgAlm, the alarm configuration kept in
                ' RAM.
                StatoToCfgAlm(CfgAlm)
        End Select
    End Sub

    ''' <summary>
    ''' Copia nella configurazione allarmi quella portata dallo stato
    ''' </summary>
    Private Sub StatoToCfgAlm(ByRef CA As TipoCfgAllarmi)
        CA.Soglia_Alm_NTC_min = CfgStato.Soglia_Alm_NTC_min
        CA.Soglia_Alm_NTC_max = CfgStato.Soglia_Alm_NTC_max
        CA.Soglia_Alm_PT1_min = CfgStato.Soglia_Alm_PT1_min
        CA.Soglia_Alm_PT1_max = CfgStato.Soglia_Alm_PT1_max
        CA.Soglia_Alm_PT2_min = CfgStato.Soglia_Alm_PT2_min
        CA.Soglia_Alm_PT2_max = CfgStato.Soglia_Alm_PT2_max
        CA.Soglia_Alm_PT3_min = CfgStato.Soglia_Alm_PT3_min
        CA.Soglia_Alm_PT3_max = CfgStato.Soglia_Alm_PT3_max
        CA.Soglia_Alm_010V_min = CfgStato.Soglia_Alm_010V_min
        CA.Soglia_Alm_010V_max = CfgStato.Soglia_Alm_010V_max
        CA.Alm_SMS = CfgStato.Alm_SMS
        CA.Registrazione = CfgStato.Registrazione
        CA.Int_Registrazioni = CfgStato.Int_Registrazioni
        CA.FlagVari = CfgStato.FlagVari
        CA.Alm_FlagVari_PT1 = CfgStato.Alm_FlagVari_PT1
        CA.Alm_InDgt_PT1 = CfgStato.Alm_InDgt_PT1
        CA.Alm_Ritardo_PT1 = CfgStato.Alm_Ritardo_PT1
        CA.Alm_FlagVari_PT2 = CfgStato.Alm_FlagVari_PT2
        CA.Alm_InDgt_PT2 = CfgStato.Alm_InDgt_PT2
        CA.Alm_Ritardo_PT2 = CfgStato.Alm_Ritardo_PT2
        CA.Alm_FlagVari_PT3 = CfgStato.Alm_FlagVari_PT3
        CA.Alm_InDgt_PT3 = CfgStato.Alm_InDgt_PT3
        CA.Alm_Ritardo_PT3 = CfgStato.Alm_Ritardo_PT3
        CA.Alm_FlagVari_NTC = CfgStato.Alm_FlagVari_NTC
        CA.Alm_InDgt_NTC = CfgStato.Alm_InDgt_NTC
        CA.Alm_Ritardo_NTC = CfgStato.Alm_Ritardo_NTC
        CA.Alm_FlagVari_0_10V = CfgStato.Alm_FlagVari_0_10V
        CA.Alm_InDgt_0_10V = CfgStato.Alm_InDgt_0_10V
        CA.Alm_Ritardo_0_10V = CfgStato.Alm_Ritardo_0_10V
        CA.Soglia_Temp_SondaFumi = CfgStato.Soglia_Temp_SondaFumi
        CA.Contatore_PesoImpulso = CfgStato.Contatore_PesoImpulso
        CA.Contatore_SogliaAllarme = CfgStato.Contatore_SogliaAllarme
        CA.Contatore_TempoReset = CfgStato.Contatore_TempoReset
    End Sub

    ''' <summary>
    ''' Destination "DB" adds CfgStato as a new TabStatoCaldaia row (saved only with SaveInDB) and
    ''' "FORM" shows it on the state tab and its alarm configuration on the alarm tab. False comes
    ''' only from a failure in the "DB" branch.
    ''' </summary>
    Public Function SendStatoTo(ByVal Destination As String, Optional ByVal SaveInDB As Boolean = True, Optional ByVal TipoLettura As Byte = 0, Optional ByVal ShowMsgBox As Boolean = True) As Boolean
        ' Ris starts True and only the Catch in "DB" sets it False, so "FORM" and unknown
        ' destinations return True.
        Dim Ris As Boolean = True
        Select Case Destination
            Case "DB"
                Try
                    ' TipoLettura is also stored in CfgStato, so it remains there after the row is
                    ' added.
                    CfgStato.TipoLettura = TipoLettura
                    ' Row values go in parameter order, and IDMaster is read from row 0 of Form1's
                    ' TabInstallazione. Any exception while building or saving the row lands in
                    ' Catch.
                    DatabaseDataSet.TabStatoCaldaia.AddTabStatoCaldaiaRow(Form1.DatabaseDataSet.TabInstallazione.Item(0).IDMaster, CfgStato.IndSlave1, CfgStato.IndSlave2, CfgStato.DataOra, CfgStato.Stato, CfgStato.InDigitali, CfgStato.In_NTC, CfgStato.In_PT1, CfgStato.In_PT2, CfgStato.In_PT3, CfgStato.In_010V, CfgStato.OutDigit, CfgStato.RichiesteAttive, CfgStato.Temperatura_PF1, CfgStato.Temperatura_PF2, CfgStato.Temperatura_010V, CfgStato.Temperatura_Sanit, CfgStato.Temperatura_Mix, CfgStato.Temperatura_Potenza_Cascata, CfgStato.ProgrammaOrario, CfgStato.NumeroStart, CfgStato.OreFunz, CfgStato.ForzatureAttive, CfgStato.TipoFunzionamento, CfgStato.TempSetManuale, CfgStato.Soglia_Alm_NTC_min, CfgStato.Soglia_Alm_NTC_max, CfgStato.Soglia_Alm_PT1_min, CfgStato.Soglia_Alm_PT1_max, CfgStato.Soglia_Alm_PT2_min, CfgStato.Soglia_Alm_PT2_max, CfgStato.Soglia_Alm_PT3_min, CfgStato.Soglia_Alm_PT3_max, CfgStato.Soglia_Alm_010V_min, CfgStato.Soglia_Alm_010V_max, CfgStato.Alm_SMS, CfgStato.Registrazione, CfgStato.Int_Registrazioni, CfgStato.NomeIn0_10V, CfgStato.Temperatura_ProgOr, CfgStato.Temperatura_Climatico, CfgStato.Temperatura_Esterna, CfgStato.Stadio_Modulazione, CfgStato.P_0_10V, CfgStato.ContatoreTempoAttivazioneR1, CfgStato.ContatoreTempoAttivazioneR2, CfgStato.TipoBruciatore, CfgStato.FlagVari, CfgStato.UnitaMisura, CfgStato.DescrizioneInNTC, CfgStato.DescrizioneInPT2, CfgStato.DescrizioneInPT3, CfgStato.DescrizioneIn010V, CfgStato.DescrizioneOutR1, CfgStato.DescrizioneOutR2, CfgStato.Mix_setPoint, CfgStato.Mix_TempAtt, CfgStato.Mix_Apertura, CfgStato.Alm_FlagVari_PT1, CfgStato.Alm_InDgt_PT1, CfgStato.Alm_Ritardo_PT1, CfgStato.Alm_FlagVari_PT2, CfgStato.Alm_InDgt_PT2, CfgStato.Alm_Ritardo_PT2, CfgStato.Alm_FlagVari_PT3, CfgStato.Alm_InDgt_PT3, CfgStato.Alm_Ritardo_PT3, CfgStato.Alm_FlagVari_NTC, CfgStato.Alm_InDgt_NTC, CfgStato.Alm_Ritardo_NTC, CfgStato.Alm_FlagVari_0_10V, CfgStato.Alm_InDgt_0_10V, CfgStato.Alm_Ritardo_0_10V, CfgStato.Allarmi, CfgStato.TipoLettura, CfgStato.ImpostazProgrOraria, CfgStato.PotenzaSegnaleGSM, CfgStato.Soglia_Temp_SondaFumi, CfgStato.Contatore_PesoImpulso, CfgStato.Contatore_SogliaAllarme, CfgStato.Contatore_TempoReset, CfgStato.Contatore_Totale, CfgStato.Contatore_Parziale)
                    ' With SaveInDB False the row stays in the dataset unsaved and is written by the
                    ' next Update.
                    If SaveInDB Then
                        Form1.TabStatoCaldaiaTableAdapter.Update(DatabaseDataSet.TabStatoCaldaia)
                        ' The Update writes this form's TabStatoCaldaia; afterwards Form1's
                        ' TabStatoCaldaia is refilled with FillOrd.
                        Form1.TabStatoCaldaiaTableAdapter.FillOrd(Form1.DatabaseDataSet.TabStatoCaldaia)
                    End If
                Catch
                    Ris = False
                    If ShowMsgBox Then ErrorDB("")
                End Try
            Case "FORM"
                Label_DO.Text = CfgStato.DataOra
                Label_TE.Text = CfgStato.Temperatura_Esterna

                'INGRESSI
                LabelS1.Text = CfgStato.In_PT1
                LabelS2.Text = CfgStato.In_NTC
                LabelS3.Text = CfgStato.In_PT2
                LabelS4.Text = CfgStato.In_PT3
                LabelS5.Text = CfgStato.In_010V
                ' Stato: bit 0 blocco bruciatore, bit 1 alimentazione bruciatore, bit 2 e 3 presenza
                ' fiamma primo e secondo stadio.
                LabelS6.Text = OnOff(CfgStato.Stato And 1)
                LabelS7.Text = OnOff(CfgStato.Stato And 2)
                Label_PF_1.Text = OnOff(CfgStato.Stato And 4)
                Label_PF_2.Text = OnOff(CfgStato.Stato And 8)
                SetListBox()

                'RICHIESTE: una per bit di RichiesteAttive, nell'ordine dei riquadri
                Dim T() As Byte = {CfgStato.Temperatura_PF1, CfgStato.Temperatura_PF2, CfgStato.Temperatura_ProgOr, CfgStato.Temperatura_Climatico, CfgStato.Temperatura_010V, CfgStato.Temperatura_Sanit, CfgStato.Temperatura_Mix, CfgStato.Temperatura_Potenza_Cascata}
                Dim I As Integer = 0
                For Each L As Label In C_RA
                    ' Example: RichiesteAttive = 5 shows the first and third requested
                    ' temperatures and "OFF" in the other six labels.
                    If (CfgStato.RichiesteAttive And (1 << I)) <> 0 Then L.Text = CStr(T(I)) Else L.Text = "OFF"
                    I += 1
                Next
                ShowMax()

                'PROGRAMMI ORARI (due bit per programma)
                Dim Prog As Byte = CfgStato.ProgrammaOrario
                Dim LP() As Label = {Label_P1, Label_P2, Label_P3}
                For I = 0 To 2
                    Select Case (Prog >> (I * 2)) And &H3
                        Case 0
                            LP(I).Text = "OFF"
                        Case 1
                            LP(I).Text = QWE(268)
                        Case 2
                            LP(I).Text = QWE(269)
                    End Select
                Next
                ' Any GetBit value outside 0-2 clears the label.
                Select Case GetBit(CfgStato.ImpostazProgrOraria, 1, 2)
                    Case 0
                        Label_St.Text = QWE(22)
                    Case 1
                        Label_St.Text = QWE(23)
                    Case 2
                        Label_St.Text = QWE(24)
                    Case Else
                        Label_St.Text = ""
                End Select

                'FUNZIONAMENTO
                If CfgStato.TipoFunzionamento < DUD_Funz.Items.Count Then Label_F.Text = DUD_Funz.Items(CfgStato.TipoFunzionamento) Else Label_F.Text = "---"
                If CfgStato.TipoFunzionamento = 1 Then Label_F_SM.Text = CfgStato.TempSetManuale Else Label_F_SM.Text = ""

                'BRUCIATORE
                Select Case CfgStato.TipoBruciatore
                    Case 0
                        SetPanelBlocks("", 1, CfgStato.Stadio_Modulazione)
                    Case 1, 2
                        SetPanelBlocks("", 2, CfgStato.Stadio_Modulazione)
                    Case 3
                        SetPanelBlocks("", 3, CfgStato.Stadio_Modulazione)
                    Case Else
                        SetPanelBlocks("", 100, CfgStato.Stadio_Modulazione)
                End Select
                Label_PSM.Text = CfgStato.Stadio_Modulazione
                Label_NS.Text = CfgStato.NumeroStart
                Label_OF.Text = CfgStato.OreFunz

                'USCITE: bit 0 bruciatore, 1 T6/T7, 2 T6/T8, 3 R1, 4 R2; la stessa posizione in
                'ForzatureAttive (bit 5 per l'uscita 0-10V) indica l'uscita forzata.
                Dim LU() As Label = {Label_Bruc, Label_OutT6T7, Label_OutT6T8, Label_R1, Label_R2, Label_010V}
                For I = 0 To 5
                    If I < 5 Then LU(I).Text = OnOff(CfgStato.OutDigit And (1 << I))
                    If (CfgStato.ForzatureAttive And (1 << I)) <> 0 Then LU(I).BackColor = Color.Khaki Else LU(I).BackColor = Color.White
                Next
                ' The percent text is written here for the one label the loop left without text.
                Label_010V.Text = CfgStato.P_0_10V & " %"
                Label_Cont_R1.Text = CfgStato.ContatoreTempoAttivazioneR1
                Label_Cont_R2.Text = CfgStato.ContatoreTempoAttivazioneR2

                'VALVOLA MISCELATRICE
                Label_Mix_SP.Text = CfgStato.Mix_setPoint
                Label_Mix_TA.Text = CfgStato.Mix_TempAtt
                Label_Mix_Ap.Text = CfgStato.Mix_Apertura

                'CONTATORE REINTEGRO (litri = impulsi per peso impulso)
                If CfgStato.Contatore_PesoImpulso < DUD_CR_LI.Items.Count Then
                    LabelCR_T.Text = CfgStato.Contatore_Totale * Val(DUD_CR_LI.Items(CfgStato.Contatore_PesoImpulso))
                    LabelCR_P.Text = CfgStato.Contatore_Parziale * Val(DUD_CR_LI.Items(CfgStato.Contatore_PesoImpulso))
                Else
                    LabelCR_T.Text = ""
                    LabelCR_P.Text = ""
                End If

                Label_GSM.Text = CfgStato.PotenzaSegnaleGSM

                ' TA is cleared first, then filled with GetAlmString's text for the alarm word.
                TA.ResetText()
                TA.Text = GetAlmString(CfgStato.Allarmi, 3, True, False)

                'CONFIGURAZIONE ALLARMI dello stato
                Dim CfgAlmAtt As TipoCfgAllarmi = CfgAlm
                StatoToCfgAlm(CfgAlm)
                SendCfgAlmTo("FORM", True)
                CfgAlm = CfgAlmAtt
        End Select
        Return Ris
    End Function

    ''' <summary>
    ''' Any nonzero input gives "ON". Callers pass a masked value: for example Stato And 4 = 4 gives
    ''' "ON", and 0 gives "OFF".
    ''' </summary>
    Private Function OnOff(ByVal Bit As Integer) As String
        If Bit <> 0 Then Return "ON" Else Return "OFF"
    End Function

#End Region

#Region "Configurazione generale"

    ''' <summary>
    ''' Par True enters editing and False leaves it. Only direct children of the listed group boxes
    ''' are touched: labels and nested group boxes are skipped, text boxes switch ReadOnly, and
    ''' every other control switches Enabled.
    ''' </summary>
    Private Sub EnableConf(Optional ByVal Par As Boolean = True)
        For Each Gr As Control In New Control() {GroupBox1, GroupBox2, GroupBox21, GroupBox4, GroupBox5, GroupBox6, GroupBox7, GroupBox11, GroupBox13, GroupBox24}
            For Each c As Control In Gr.Controls
                If TypeOf c Is Label OrElse TypeOf c Is GroupBox Then Continue For
                If TypeOf c Is TextBox Then
                    CType(c, TextBox).ReadOnly = Not Par
                Else
                    c.Enabled = Par
                End If
            Next
        Next
        ' Among these buttons, ButtonA and ButtonS work only while editing, and the others only
        ' outside it.
        ButtonM.Enabled = Not Par
        ButtonI.Enabled = Not Par
        ButtonL.Enabled = Not Par
        ButtonA.Enabled = Par
        ButtonS.Enabled = Par
        ButtonOF.Enabled = Not Par
        ButtonSF.Enabled = Not Par
        P_ChangeSlave.Enabled = Not Par
        ' While InModifica is True the tabs and the grids refuse a change, so edits are not lost.
        InModifica = Par
        ' The dependent fields are switched back off when their selector excludes them.
        If Par Then
            If L_IB2.Text = "0" Then
                TipoFunzionamento(True)
                Cascata(DUD_CALD.SelectedIndex = 1)
            Else
                TipoFunzionamento(DUD_CALD.SelectedIndex = 0)
                Cascata(False)
            End If
            DHW(DUD6.SelectedIndex > 0)
            ValvolaMiscelatrice(DUD1.SelectedIndex > 0)
            SetOutR("")
            ' These handlers are called directly with Nothing as e; DUD15_TextChanged and
            ' DUD4_TextChanged read neither argument. They run after the calls above because they
            ' test DUD15.Enabled and DUD4.Enabled as those calls left them.
            DUD18_SelectedItemChanged(DUD18, Nothing)
            DUD15_TextChanged(DUD15, Nothing)
            DUD4_TextChanged(DUD4, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Enters editing; ButtonA_Click and ButtonS_Click are the two ways out.
    ''' </summary>
    Private Sub ButtonM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonM.Click
        EnableConf()
    End Sub

    Private Sub ButtonA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA.Click
        EnableConf(False)
        ' Cancel redraws the configuration fields from the configuration in RAM, discarding the edits.
        SendCfgTo("FORM", True)
    End Sub

    Private Sub ButtonS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonS.Click
        ' Edit mode is left only once the values pass validation.
        If Not CheckConfOK() Then Exit Sub
        EnableConf(False)
        ' The fields are read into Cfg only after validation, so Cfg is not given values that
        ' CheckConfOK rejected.
        LoadCfgFrom("FORM")
        ' Saved configuration reaches the database only when one exists; otherwise it lives only in RAM.
        If DB_Exist Then SendCfgTo("DB", True)
    End Sub

    ''' <summary>
    ''' Carica la configurazione (generale e allarmi) da file, la salva nel DB e a richiesta la invia
    ''' </summary>
    Private Sub ButtonOF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOF.Click
        Dim DS As DataSet

        ' DoEvents lets pending messages run, so the form repaints where the dialog was before the
        ' work below.
        OpenFileDialogCFG.InitialDirectory = DirSettings
        If OpenFileDialogCFG.ShowDialog = System.Windows.Forms.DialogResult.Cancel Then Exit Sub
        Application.DoEvents()

        If CheckCfg(OpenFileDialogCFG.FileName, "TabCaldaia") = False Then Exit Sub

        ' InsertRowConf guarantees DS_RowC(0), whose IDMaster is copied below.
        InsertRowConf()
        ' The table is an emptied copy of Form1's TabCaldaia, so ReadXml fills rows that have its
        ' columns. ReadXml matches the file's elements against the DataSet name and the table name
        ' TabCaldaia. With InferSchema, columns found only in the file are appended after the
        ' existing ones.
        DS = New DataSet("DatabaseDataSet")
        DS.Tables.Add(Form1.DatabaseDataSet.TabCaldaia.Copy)
        DS.Tables("TabCaldaia").Clear()
        DS.ReadXml(OpenFileDialogCFG.FileName, XmlReadMode.InferSchema)
        RemoveDbNull(DS)

        ' Identity fields come from the unit in use, not from the file.
        DS.Tables("TabCaldaia")(0)("IDMaster") = DS_RowC(0).IDMaster
        DS.Tables("TabCaldaia")(0)("IndSlave1") = Cfg.IndSlave1
        DS.Tables("TabCaldaia")(0)("IndSlave2") = Cfg.IndSlave2
        DS.Tables("TabCaldaia")(0)("Matricola") = Cfg.Matricola
        DS.Tables("TabCaldaia")(0)("ContatoreConfig") = Cfg.ContatoreConfig
        DS.Tables("TabCaldaia")(0)("RevFW") = Cfg.RevFW
        DS.Tables("TabCaldaia")(0)("Locazione") = Cfg.Locazione

        ' Values are copied by column position, so the copied table must list its columns in the
        ' same order as DS_RowC. Inferred columns appended past DS_RowC's count are not copied,
        ' and only row 0 of the file is used.
        For I1 As Integer = 0 To DS_RowC.Columns.Count - 1
            DS_RowC(0)(I1) = DS.Tables("TabCaldaia")(0)(I1)
        Next

        ' Cfg and CfgAlm are rebuilt from the imported row and shown.
        LoadCfgFrom("DB")
        SendCfgTo("FORM", True)
        LoadCfgAlmFrom("DB")
        SendCfgAlmTo("FORM", True)

        ' Offline there is no database or board to update, so the imported values stay in RAM.
        If offline Then Exit Sub
        If DB_Exist Then
            Try
                ' UpdateTabSlave gets 3, the Tipo value the load uses to pick these units in
                ' TabSlave. A database error stops the method before the offer to send.
                Form1.TabCaldaiaTableAdapter.Update(DS_RowC)
                Form1.TabCaldaiaTableAdapter.FillOrd(Form1.DatabaseDataSet.TabCaldaia)
                UpdateTabSlave(DS_RowC(0), 3)
            Catch
                ErrorDB("")
                Exit Sub
            End Try
        End If

        ' The offer to send is made only when the imported values pass both checks. Yes runs
        ' ButtonI_Click with ButtonOF as sender.
        If Not CheckConfOK() Then Exit Sub
        If Not CheckAlmOK() Then Exit Sub
        Dim msg As String
        If DB_Exist Then msg = QWE(527) Else msg = QWE(528)
        If MsgBox(msg, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then ButtonI_Click(ButtonOF, Nothing)
    End Sub

    ''' <summary>
    ''' Salva su file la configurazione in RAM (generale e allarmi), senza l'identita' della scheda
    ''' </summary>
    Private Sub ButtonSF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSF.Click
        SaveFileDialogCFG.InitialDirectory = DirSettings
        If SaveFileDialogCFG.ShowDialog = System.Windows.Forms.DialogResult.Cancel Then Exit Sub
        Application.DoEvents()

        ' The configuration and alarm settings in RAM are written into DS_RowC(0) before the
        ' export.
        InsertRowConf()
        SendCfgTo("DB", False)
        SendCfgAlmTo("DB", False)
        ' The exported copy is not bound to one board.
        DS_RowC(0).IndSlave1 = 0
        DS_RowC(0).IndSlave2 = 0
        DS_RowC(0).Matricola = ""
        DS_RowC(0).RevFW = ""

        Try
            ' On a write error the method exits and the offline flag below is not set.
            DS_RowC.WriteXml(SaveFileDialogCFG.FileName)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        ' Set only in offline mode, and only by this export.
        If offline Then ModOfflineExported = True
    End Sub

    ''' <summary>
    ''' Scala dei campi che cambiano formato con la revisione firmware 0.0.63 (vedi LoadCfgFrom "BOARD")
    ''' </summary>
    Private Sub SetNewScale()
        ' The first branch applies when CkRevFw accepts Cfg.RevFW against "0.0.63". NUD52's top
        ' values, 255 and 25.5, differ by a factor of ten, as do its steps of 1 and 0.1.
        If CkRevFw(Cfg.RevFW, "0.0.63") Then
            NUD52.DecimalPlaces = 0
            NUD52.Increment = 1
            NUD52.Minimum = 1
            NUD52.Maximum = 255
            NUD38.Minimum = -12.8D
            NUD38.Maximum = 12.7D
        Else
            NUD52.DecimalPlaces = 1
            NUD52.Increment = 0.1D
            NUD52.Minimum = 0.5D
            NUD52.Maximum = 25.5D
            NUD38.Minimum = 1
            NUD38.Maximum = 10
        End If
    End Sub

    ''' <summary>
    ''' Limiti dei set point che dipendono da altri set point, aperti ai valori da caricare
    ''' </summary>
    Private Sub SetNUDMinMax()
        ' NumericUpDown rejects a Value outside Minimum..Maximum, so these linked limits are first
        ' set from Cfg. Otherwise a limit left by the previous values could block the new ones;
        ' for example, NUD25.Maximum left at 60 would refuse a stored value of 70.
        NUD25.Maximum = Cfg.TemperaturaMaxSetPoint
        NUD24.Minimum = Cfg.TemperaturaMaxSetPoint
        NUD42.Maximum = Cfg.ValvolaMixTempSetPointMax
        NUD58.Minimum = Cfg.ValvolaMixTempSetPointMin
    End Sub

    ''' <summary>
    ''' Example: NUD39 at 80 caps NUD25 at 80 and sets NUD24's floor at 80.
    ''' </summary>
    Private Sub NUD39_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUD39.ValueChanged
        ' Il set point minimo non supera il massimo e la temperatura massima caldaia non scende sotto.
        NUD25.Maximum = NUD39.Value
        NUD24.Minimum = NUD39.Value
    End Sub

    ''' <summary>
    ''' NUD42 and NUD58 limit each other so that NUD42 never exceeds NUD58. For example, raising
    ''' NUD42 to 45 raises NUD58's floor to 45.
    ''' </summary>
    Private Sub NUD58_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUD58.ValueChanged
        NUD42.Maximum = NUD58.Value
    End Sub

    Private Sub NUD42_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUD42.ValueChanged
        NUD58.Minimum = NUD42.Value
    End Sub

    Private Sub DUD15_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUD15.TextChanged
        ' An index of -1 (no item selected) leaves the controls as they are.
        If DUD15.SelectedIndex < 0 Then Exit Sub
        ' Temperatura a 10 V, consenso e programma valgono con l'ingresso 0-10 V attivo; nome,
        ' unita' e valori dell'ingresso solo con l'ingresso 0-10 V spento.
        Dim P As Boolean = (DUD15.SelectedIndex = 1)
        ' DUD15.Enabled is included so the dependents stay off while DUD15 itself is disabled;
        ' GroupBox21 follows only the selection.
        NUD14.Enabled = P AndAlso DUD15.Enabled
        DUD16.Enabled = P AndAlso DUD15.Enabled
        DUD_P5.Enabled = P AndAlso DUD15.Enabled
        GroupBox21.Enabled = Not P
    End Sub

    Private Sub DUD4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUD4.TextChanged
        ' Con il differenziale caldaie/collettore a OFF l'aggiustamento del collettore non si usa.
        Dim P As Boolean = (DUD4.Text <> "OFF") AndAlso DUD4.Enabled
        NUD63.Enabled = P
        NUD65.Enabled = P
        NUD66.Enabled = P
    End Sub

    ''' <summary>
    ''' It has no Handles clause, so it runs only for controls it is attached to at run time; each
    ''' text change reruns CheckCompatibility.
    ''' </summary>
    Private Sub Control_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        CheckCompatibility()
    End Sub

#End Region

#Region "Contatore reintegro"

    Private Sub NUD_CR_SA_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NUD_CR_SA.ValueChanged
        ' "OFF" copre la soglia a 0 (allarme disattivo).
        Label275.Text = "OFF"
        Label275.BackColor = Color.White
        Label275.Visible = (NUD_CR_SA.Value = 0)
        ' The litre value of the threshold is recomputed on every change.
        SetLabelCR_TRL()
    End Sub

    Private Sub DUD_CR_LI_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUD_CR_LI.SelectedItemChanged
        SetLabelCR_TRL()
    End Sub

    ''' <summary>
    ''' Both events are handled, and only hour and minute are tested, so the seconds do not matter.
    ''' </summary>
    Private Sub DTP_CR_TR_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DTP_CR_TR.TextChanged, DTP_CR_TR.ValueChanged
        ' "OFF" copre il tempo di reset a 00:00 (nessun reset).
        Label276.Text = "OFF"
        Label276.BackColor = Color.White
        Label276.Visible = (DTP_CR_TR.Value.Hour = 0 AndAlso DTP_CR_TR.Value.Minute = 0)
    End Sub

    ''' <summary>
    ''' Soglia allarme in litri: impulsi per peso impulso
    ''' </summary>
    Private Sub SetLabelCR_TRL()
        ' Val reads the leading number of the item's text. Example: threshold 40 with item "5"
        ' gives "200"; with no selection the label is empty.
        If DUD_CR_LI.SelectedIndex < 0 Then
            LabelCR_TRL.Text = ""
        Else
            LabelCR_TRL.Text = NUD_CR_SA.Value * Val(DUD_CR_LI.Items(DUD_CR_LI.SelectedIndex))
        End If
    End Sub

#End Region

#Region "Programmazione oraria"

    ''' <summary>
    ''' Copies the cell colours of one program panel in Panel1 onto another; the two panels are
    ''' picked by the names of LabelSource and LabelDestination.
    ''' </summary>
    Private Sub CopyProgram()
        Dim pnSource, pnDestination As New Panel
        Dim temp As String
        Dim i As Integer
        Dim bytSource, bytDestination As Byte

        ' Each number is the part of the label's name after its seventh character, converted to
        ' Byte.
        bytSource = Me.LabelSource.Name.Substring(7)
        bytDestination = Me.LabelDestination.Name.Substring(7)

        ' A matching panel has a name of at most three characters whose part after the first
        ' character equals the number. pnSource and pnDestination keep their new empty panels
        ' until a match replaces them.
        For Each x In Me.Panel1.Controls
            If TypeOf x Is Panel Then
                If x.Name.Length <= 3 Then
                    If bytSource = CByte(x.Name.Substring(1)) Then
                        pnSource = x
                        Exit For
                    End If
                End If
            End If
        Next

        For Each x In Me.Panel1.Controls
            If TypeOf x Is Panel Then
                If x.Name.Length <= 3 Then
                    If bytDestination = CByte(x.Name.Substring(1)) Then
                        pnDestination = x
                        Exit For
                    End If
                End If
            End If
        Next

        ' Cell order is kept as a string, one character per cell: red, clear, red gives "101".
        temp = Nothing
        ' For Each with As Panel and As Label casts each child, so both panels must hold only
        ' panels of labels. Only red counts as set; any other colour is copied as clear.
        For Each x As Panel In pnSource.Controls
            For Each y As Label In x.Controls
                If y.BackColor = Color.Red Then
                    temp &= "1"
                Else
                    temp &= "0"
                End If
            Next
        Next

        ' The destination is walked in the same order, with i as the position in temp, so both
        ' panels must have the same cell layout. Clear cells become Transparent.
        i = 0
        For Each x As Panel In pnDestination.Controls
            For Each y As Label In x.Controls
                If temp(i) = "0" Then
                    y.BackColor = Color.Transparent
                Else
                    y.BackColor = Color.Red
                End If
                i += 1
            Next
        Next
    End Sub

#End Region

    'MENU' DEI COMANDI DELLA CONFIGURAZIONE GENERALE
    Private Sub PanelF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelF.Click, Panel8.Click, Panel10.Click
        ' Three panels share this click, and each one toggles PanelT.
        PanelT.Visible = Not PanelT.Visible
    End Sub

    'CHIUSURA FORM IN CONNESSIONE DIRETTA
    Private Sub TimerCloseCD_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerCloseCD.Tick
        ' The timer is stopped first so its Tick does not fire again while the form closes.
        TimerCloseCD.Stop()
        Me.Close()
    End Sub

End Class
