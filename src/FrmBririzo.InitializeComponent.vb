Partial Public Class FrmBririzo
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmBririzo))
        Me.LabelStatusID = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerL1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerL2 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerMN = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TP1 = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.B_NewMbus = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.B_AggiornaDB = New System.Windows.Forms.Button()
        Me.B_Esporta = New System.Windows.Forms.Button()
        Me.B_LeggiGenerale = New System.Windows.Forms.Button()
        Me.Panel_MD = New System.Windows.Forms.Panel()
        Me.Panel_PIU_dati = New System.Windows.Forms.Panel()
        Me.Panel_MENO_dati = New System.Windows.Forms.Panel()
        Me.Label_DATI = New System.Windows.Forms.Label()
        Me.Panel_MI = New System.Windows.Forms.Panel()
        Me.Panel_MENO = New System.Windows.Forms.Panel()
        Me.Panel_PIU = New System.Windows.Forms.Panel()
        Me.Label_INDIRIZZAMENTO = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.B_Invia_Dati = New System.Windows.Forms.Button()
        Me.B_Salva = New System.Windows.Forms.Button()
        Me.B_Modifica = New System.Windows.Forms.Button()
        Me.B_Annulla = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.DUD_MODBUS = New System.Windows.Forms.DomainUpDown()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.CB_MODBUS = New System.Windows.Forms.CheckBox()
        Me.B_InviaSel = New System.Windows.Forms.Button()
        Me.B_EliminaSel_Board = New System.Windows.Forms.Button()
        Me.B_EliminaSelDB = New System.Windows.Forms.Button()
        Me.TB_MC = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TB_I = New System.Windows.Forms.TextBox()
        Me.TB_M = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.B_Aggiungi = New System.Windows.Forms.Button()
        Me.B_Leggi = New System.Windows.Forms.Button()
        Me.B_Invia = New System.Windows.Forms.Button()
        Me.CB_MBUS = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.DGV_Ind = New System.Windows.Forms.DataGridView()
        Me.C_Sel = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IndSlave1 = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.Matricola = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDMaster = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IndSlave2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Locazione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Inquilino = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodiceSMS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumSlaveLiv2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoSlave = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoSchema = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FWSlave = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FWIciKronos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MatricolaContatore = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Allarmi = New System.Windows.Forms.DataGridViewImageColumn()
        Me.TabSlaveBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatabaseDataSet = New lorvaDex.DatabaseDataSet()
        Me.TP2 = New System.Windows.Forms.TabPage()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ButtonS = New System.Windows.Forms.Button()
        Me.Button_Refresh = New System.Windows.Forms.Button()
        Me.ButtonM = New System.Windows.Forms.Button()
        Me.ButtonClock = New System.Windows.Forms.Button()
        Me.ButtonA = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GB_RS485 = New System.Windows.Forms.GroupBox()
        Me.DUD_BR2 = New System.Windows.Forms.DomainUpDown()
        Me.CheckBoxM = New System.Windows.Forms.CheckBox()
        Me.ButtonReset = New System.Windows.Forms.Button()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.RB_485_Off = New System.Windows.Forms.RadioButton()
        Me.DUD_BR = New System.Windows.Forms.DomainUpDown()
        Me.RB_485_Master = New System.Windows.Forms.RadioButton()
        Me.RB_485_Slave = New System.Windows.Forms.RadioButton()
        Me.GB_RS232 = New System.Windows.Forms.GroupBox()
        Me.RB_RS232_Mbus = New System.Windows.Forms.RadioButton()
        Me.RB_RS232_Jalnelor = New System.Windows.Forms.RadioButton()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.CheckBoxOA = New System.Windows.Forms.CheckBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.CheckBoxSA = New System.Windows.Forms.CheckBox()
        Me.LabelDataOraScheda = New System.Windows.Forms.Label()
        Me.DUP_Stagione = New System.Windows.Forms.DomainUpDown()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label_H_FI = New System.Windows.Forms.Label()
        Me.Label_H_FE = New System.Windows.Forms.Label()
        Me.Label_H_II = New System.Windows.Forms.Label()
        Me.Label_H_IE = New System.Windows.Forms.Label()
        Me.DTP_FI = New System.Windows.Forms.DateTimePicker()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.DTP_FE = New System.Windows.Forms.DateTimePicker()
        Me.DTP_II = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.DTP_IE = New System.Windows.Forms.DateTimePicker()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ConsumiLed = New System.Windows.Forms.Button()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.NUD_R = New System.Windows.Forms.NumericUpDown()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.NUD_PC = New System.Windows.Forms.NumericUpDown()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.NUD_OFFSET_Temp = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.FS = New System.Windows.Forms.DomainUpDown()
        Me.BF_Stop = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.DTP1 = New System.Windows.Forms.DateTimePicker()
        Me.BF_Start = New System.Windows.Forms.Button()
        Me.L5 = New System.Windows.Forms.Label()
        Me.SmsLed = New System.Windows.Forms.Button()
        Me.OutLed = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.SondaExtLed = New System.Windows.Forms.Button()
        Me.DomainUpDown4 = New System.Windows.Forms.DomainUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.DomainUpDown3 = New System.Windows.Forms.DomainUpDown()
        Me.DomainUpDown2 = New System.Windows.Forms.DomainUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.L0 = New System.Windows.Forms.Label()
        Me.DomainUpDown1 = New System.Windows.Forms.DomainUpDown()
        Me.InLed1 = New System.Windows.Forms.Button()
        Me.TB_I1 = New System.Windows.Forms.TextBox()
        Me.TB_I2 = New System.Windows.Forms.TextBox()
        Me.TB_I3 = New System.Windows.Forms.TextBox()
        Me.TB_I4 = New System.Windows.Forms.TextBox()
        Me.InLed2 = New System.Windows.Forms.Button()
        Me.InLed3 = New System.Windows.Forms.Button()
        Me.InLed4 = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.L4 = New System.Windows.Forms.Label()
        Me.L3 = New System.Windows.Forms.Label()
        Me.L2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.L1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ButtonI = New System.Windows.Forms.Button()
        Me.ButtonL = New System.Windows.Forms.Button()
        Me.DTP_DataOra_PC = New System.Windows.Forms.DateTimePicker()
        Me.TP9 = New System.Windows.Forms.TabPage()
        Me.TP3 = New System.Windows.Forms.TabPage()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Panel_VM = New System.Windows.Forms.Panel()
        Me.CB9 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.DTP_FM = New System.Windows.Forms.DateTimePicker()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.BF_OFF = New System.Windows.Forms.Button()
        Me.BF_ON = New System.Windows.Forms.Button()
        Me.Panel_UPF2 = New System.Windows.Forms.Panel()
        Me.CB8 = New System.Windows.Forms.CheckBox()
        Me.CB7 = New System.Windows.Forms.CheckBox()
        Me.Panel_VD = New System.Windows.Forms.Panel()
        Me.CB6 = New System.Windows.Forms.CheckBox()
        Me.CB5 = New System.Windows.Forms.CheckBox()
        Me.Panel_P = New System.Windows.Forms.Panel()
        Me.CB4 = New System.Windows.Forms.CheckBox()
        Me.CB3 = New System.Windows.Forms.CheckBox()
        Me.Panel_UPF1 = New System.Windows.Forms.Panel()
        Me.CB2 = New System.Windows.Forms.CheckBox()
        Me.CB1 = New System.Windows.Forms.CheckBox()
        Me.DGV_Forz = New System.Windows.Forms.DataGridView()
        Me.Col_Check = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Col_Ind = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col_MatricolaSlave = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col_TipoSlave = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col_SchemaImpianto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col_UscitaProgF1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col_UscitaProgF2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col_Pompa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col_ValvolaDeviatrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col_ValvolaMix = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col_Tipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col_OutA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col_OutB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TP4 = New System.Windows.Forms.TabPage()
        Me.LabelAIC = New System.Windows.Forms.Label()
        Me.LabelSA = New System.Windows.Forms.Label()
        Me.DGV_Alm_S = New System.Windows.Forms.DataGridView()
        Me.DataOra_Alm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IndSlave1_Alm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SchedaH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AllarmiH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SchedaS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AllarmiS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabAllarmiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DGV_Alm_IC = New System.Windows.Forms.DataGridView()
        Me.C2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LeggiAlmS = New System.Windows.Forms.Button()
        Me.LeggiAlmIC = New System.Windows.Forms.Button()
        Me.TP5 = New System.Windows.Forms.TabPage()
        Me.B_Excel = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.ButtonMCM = New System.Windows.Forms.Button()
        Me.ButtonMCS = New System.Windows.Forms.Button()
        Me.LabelShowData1 = New System.Windows.Forms.Label()
        Me.LabelL = New System.Windows.Forms.Label()
        Me.DGV_CDate = New System.Windows.Forms.DataGridView()
        Me.LabelCS = New System.Windows.Forms.Label()
        Me.LabelCM = New System.Windows.Forms.Label()
        Me.DGV_CM = New System.Windows.Forms.DataGridView()
        Me.NumeroIngresso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomeIngresso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Consumo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TempEst = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV_CS = New System.Windows.Forms.DataGridView()
        Me.IndSlaveColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MatricolaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LocazioneColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InquilinoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumSerieCont1Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumSerieCont2Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EnRiscColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EnRaffColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AcquaCaldaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AcquaFreddaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Acqua3Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TempoRiscColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TempoSanitColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TempEstColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AperturaMixColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TempRiscSetColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TempRiscEffColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TempMandataColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TempRitornoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PortataIstColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PortataTotColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PotenzaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TempAmbSetColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TempAmbEffColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TempAmbSet_Z2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TempAmbEff_Z2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TA_H_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ciclo_H_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TA_Z2_H_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ciclo_Z2_H_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Stagione_H_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Allarmi_H_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDMasterColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataOraColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Flags_H_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Flags2_H_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Flags1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TA_S_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ciclo_S_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TA_S_Z2_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ciclo_S_Z2_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Stagione_S_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Allarmi_S_Column = New System.Windows.Forms.DataGridViewImageColumn()
        Me.TabConsumiSlaveBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonLSC = New System.Windows.Forms.Button()
        Me.ButtonLCI = New System.Windows.Forms.Button()
        Me.TP6 = New System.Windows.Forms.TabPage()
        Me.DGV_CHIAMATE = New System.Windows.Forms.DataGridView()
        Me.DataOra = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoDB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescrizioneDB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Durata = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Slave = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Extra = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoChiamata = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Descrizione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabChiamateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TP8 = New System.Windows.Forms.TabPage()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.CB_MS = New System.Windows.Forms.CheckBox()
        Me.GB_P = New System.Windows.Forms.GroupBox()
        Me.ButtonEE = New System.Windows.Forms.Button()
        Me.GB_Add = New System.Windows.Forms.GroupBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LabelDesc = New System.Windows.Forms.Label()
        Me.NUD_IM = New System.Windows.Forms.NumericUpDown()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.NUD_P = New System.Windows.Forms.NumericUpDown()
        Me.NUD_B = New System.Windows.Forms.NumericUpDown()
        Me.NUD_I2 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_I1 = New System.Windows.Forms.NumericUpDown()
        Me.ButtonMS_Add = New System.Windows.Forms.Button()
        Me.ButtonMS_Rem = New System.Windows.Forms.Button()
        Me.ButtonMS_M = New System.Windows.Forms.Button()
        Me.ButtonMS_IS = New System.Windows.Forms.Button()
        Me.ButtonMS_ES = New System.Windows.Forms.Button()
        Me.ButtonOF = New System.Windows.Forms.Button()
        Me.ButtonMS_A = New System.Windows.Forms.Button()
        Me.ButtonMS_L = New System.Windows.Forms.Button()
        Me.ButtonSF = New System.Windows.Forms.Button()
        Me.ButtonMS_IT = New System.Windows.Forms.Button()
        Me.ButtonMS_S = New System.Windows.Forms.Button()
        Me.DGV_MS = New System.Windows.Forms.DataGridView()
        Me.CBColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IDMasterDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IndModbusColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IndL1Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IndL2Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BloccoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ParametroColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoSchedaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescrizioneColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UMColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabModbusSlaveBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GB_IS = New System.Windows.Forms.GroupBox()
        Me.TB_IS = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TP7 = New System.Windows.Forms.TabPage()
        Me.myPB = New lorvaDex.MyPB()
        Me.GroupBoxFW = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.ButtonSelectFWeKronos = New System.Windows.Forms.Button()
        Me.ButtonDeselect2 = New System.Windows.Forms.Button()
        Me.ButtonDeselect1 = New System.Windows.Forms.Button()
        Me.ButtonSelect2 = New System.Windows.Forms.Button()
        Me.ButtonSelect1 = New System.Windows.Forms.Button()
        Me.ButtonFineMonitor = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.DGV_FW = New System.Windows.Forms.DataGridView()
        Me.Col_Ind_FW = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_L1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column_L2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ButtonInviaFW = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonSelectFW = New System.Windows.Forms.Button()
        Me.TimerDataOra = New System.Windows.Forms.Timer(Me.components)
        Me.TimerForzatura = New System.Windows.Forms.Timer(Me.components)
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialogCFG = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialogCFG = New System.Windows.Forms.SaveFileDialog()
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.TabControl1.SuspendLayout()
        Me.TP1.SuspendLayout()
        Me.Panel_MD.SuspendLayout()
        Me.Panel_MI.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.DGV_Ind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabSlaveBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GB_RS485.SuspendLayout()
        Me.GB_RS232.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.NUD_R, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_PC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_OFFSET_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.TP3.SuspendLayout()
        Me.Panel_VM.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_UPF2.SuspendLayout()
        Me.Panel_VD.SuspendLayout()
        Me.Panel_P.SuspendLayout()
        Me.Panel_UPF1.SuspendLayout()
        CType(Me.DGV_Forz, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP4.SuspendLayout()
        CType(Me.DGV_Alm_S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabAllarmiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_Alm_IC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.DGV_CDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_CM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_CS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabConsumiSlaveBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP6.SuspendLayout()
        CType(Me.DGV_CHIAMATE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabChiamateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP8.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_P.SuspendLayout()
        Me.GB_Add.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_IM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_P, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_I2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_I1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_MS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabModbusSlaveBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_IS.SuspendLayout()
        Me.TP7.SuspendLayout()
        Me.GroupBoxFW.SuspendLayout()
        CType(Me.DGV_FW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelStatusID
        '
        Me.LabelStatusID.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelStatusID.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LabelStatusID.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStatusID.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LabelStatusID.Location = New System.Drawing.Point(0, 0)
        Me.LabelStatusID.Name = "LabelStatusID"
        Me.LabelStatusID.Size = New System.Drawing.Size(1460, 22)
        Me.LabelStatusID.TabIndex = 9
        Me.LabelStatusID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog"
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'Timer2
        '
        Me.Timer2.Interval = 10
        '
        'TimerL1
        '
        Me.TimerL1.Interval = 4000
        '
        'Timer5
        '
        Me.Timer5.Interval = 120000
        '
        'TimerL2
        '
        Me.TimerL2.Interval = 4000
        '
        'TimerMN
        '
        Me.TimerMN.Interval = 3000
        '
        'Timer3
        '
        Me.Timer3.Interval = 10
        '
        'Button4
        '
        Me.Button4.AutoEllipsis = True
        Me.Button4.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.Location = New System.Drawing.Point(6, 27)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(26, 26)
        Me.Button4.TabIndex = 670
        Me.Button4.Tag = ""
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button4, "modifica")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.AutoEllipsis = True
        Me.Button6.BackColor = System.Drawing.Color.White
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button6.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.Location = New System.Drawing.Point(153, 27)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(26, 26)
        Me.Button6.TabIndex = 673
        Me.Button6.Tag = ""
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button6, "leggi")
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.AutoEllipsis = True
        Me.Button7.BackColor = System.Drawing.Color.White
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button7.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.Image = CType(resources.GetObject("Button7.Image"), System.Drawing.Image)
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button7.Location = New System.Drawing.Point(184, 27)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(26, 26)
        Me.Button7.TabIndex = 674
        Me.Button7.Tag = ""
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button7, "invia")
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.AutoEllipsis = True
        Me.Button2.Enabled = False
        Me.Button2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.Location = New System.Drawing.Point(68, 27)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(26, 26)
        Me.Button2.TabIndex = 672
        Me.Button2.Tag = ""
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button2, "salva")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.AutoEllipsis = True
        Me.Button5.Enabled = False
        Me.Button5.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.Location = New System.Drawing.Point(37, 27)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(26, 26)
        Me.Button5.TabIndex = 671
        Me.Button5.Tag = ""
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Button5, "annulla")
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TP1)
        Me.TabControl1.Controls.Add(Me.TP2)
        Me.TabControl1.Controls.Add(Me.TP9)
        Me.TabControl1.Controls.Add(Me.TP3)
        Me.TabControl1.Controls.Add(Me.TP4)
        Me.TabControl1.Controls.Add(Me.TP5)
        Me.TabControl1.Controls.Add(Me.TP6)
        Me.TabControl1.Controls.Add(Me.TP8)
        Me.TabControl1.Controls.Add(Me.TP7)
        Me.TabControl1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(10, 28)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.RightToLeftLayout = True
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1154, 534)
        Me.TabControl1.TabIndex = 0
        '
        'TP1
        '
        Me.TP1.AutoScroll = True
        Me.TP1.BackColor = System.Drawing.Color.Lavender
        Me.TP1.Controls.Add(Me.Panel3)
        Me.TP1.Controls.Add(Me.Label41)
        Me.TP1.Controls.Add(Me.B_NewMbus)
        Me.TP1.Controls.Add(Me.CheckBox1)
        Me.TP1.Controls.Add(Me.B_AggiornaDB)
        Me.TP1.Controls.Add(Me.B_Esporta)
        Me.TP1.Controls.Add(Me.B_LeggiGenerale)
        Me.TP1.Controls.Add(Me.Panel_MD)
        Me.TP1.Controls.Add(Me.Panel_MI)
        Me.TP1.Controls.Add(Me.GroupBox10)
        Me.TP1.Controls.Add(Me.GroupBox5)
        Me.TP1.Controls.Add(Me.DGV_Ind)
        Me.TP1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TP1.Location = New System.Drawing.Point(4, 22)
        Me.TP1.Name = "TP1"
        Me.TP1.Size = New System.Drawing.Size(1146, 508)
        Me.TP1.TabIndex = 3
        Me.TP1.Tag = "2"
        Me.TP1.Text = "INDIRIZZAMENTO"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(-5, -128)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(18, 18)
        Me.Panel3.TabIndex = 32
        Me.Panel3.Visible = False
        '
        'Label41
        '
        Me.Label41.AutoEllipsis = True
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label41.Location = New System.Drawing.Point(16, -125)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(175, 13)
        Me.Label41.TabIndex = 31
        Me.Label41.Tag = "21"
        Me.Label41.Text = "MODIFICA INDIRIZZAMENTO"
        '
        'B_NewMbus
        '
        Me.B_NewMbus.AutoEllipsis = True
        Me.B_NewMbus.BackColor = System.Drawing.Color.White
        Me.B_NewMbus.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_NewMbus.ForeColor = System.Drawing.Color.Black
        Me.B_NewMbus.Image = CType(resources.GetObject("B_NewMbus.Image"), System.Drawing.Image)
        Me.B_NewMbus.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B_NewMbus.Location = New System.Drawing.Point(923, 442)
        Me.B_NewMbus.Name = "B_NewMbus"
        Me.B_NewMbus.Size = New System.Drawing.Size(190, 22)
        Me.B_NewMbus.TabIndex = 29
        Me.B_NewMbus.Tag = "137"
        Me.B_NewMbus.Text = "CAMBIA ACCENTRATORE"
        Me.B_NewMbus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_NewMbus.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Location = New System.Drawing.Point(21, 24)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(13, 13)
        Me.CheckBox1.TabIndex = 28
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'B_AggiornaDB
        '
        Me.B_AggiornaDB.AutoEllipsis = True
        Me.B_AggiornaDB.BackColor = System.Drawing.Color.White
        Me.B_AggiornaDB.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_AggiornaDB.ForeColor = System.Drawing.Color.Black
        Me.B_AggiornaDB.Image = CType(resources.GetObject("B_AggiornaDB.Image"), System.Drawing.Image)
        Me.B_AggiornaDB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B_AggiornaDB.Location = New System.Drawing.Point(923, 416)
        Me.B_AggiornaDB.Name = "B_AggiornaDB"
        Me.B_AggiornaDB.Size = New System.Drawing.Size(190, 22)
        Me.B_AggiornaDB.TabIndex = 27
        Me.B_AggiornaDB.Tag = "34"
        Me.B_AggiornaDB.Text = "AGGIORNA DATABASE"
        Me.B_AggiornaDB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_AggiornaDB.UseVisualStyleBackColor = False
        '
        'B_Esporta
        '
        Me.B_Esporta.AutoEllipsis = True
        Me.B_Esporta.BackColor = System.Drawing.Color.White
        Me.B_Esporta.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Esporta.ForeColor = System.Drawing.Color.Black
        Me.B_Esporta.Image = CType(resources.GetObject("B_Esporta.Image"), System.Drawing.Image)
        Me.B_Esporta.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B_Esporta.Location = New System.Drawing.Point(923, 468)
        Me.B_Esporta.Name = "B_Esporta"
        Me.B_Esporta.Size = New System.Drawing.Size(190, 22)
        Me.B_Esporta.TabIndex = 12
        Me.B_Esporta.Tag = "33"
        Me.B_Esporta.Text = "ESPORTA IN EXCEL"
        Me.B_Esporta.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_Esporta.UseVisualStyleBackColor = False
        '
        'B_LeggiGenerale
        '
        Me.B_LeggiGenerale.AutoEllipsis = True
        Me.B_LeggiGenerale.BackColor = System.Drawing.Color.White
        Me.B_LeggiGenerale.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_LeggiGenerale.ForeColor = System.Drawing.Color.Black
        Me.B_LeggiGenerale.Image = CType(resources.GetObject("B_LeggiGenerale.Image"), System.Drawing.Image)
        Me.B_LeggiGenerale.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B_LeggiGenerale.Location = New System.Drawing.Point(923, 390)
        Me.B_LeggiGenerale.Name = "B_LeggiGenerale"
        Me.B_LeggiGenerale.Size = New System.Drawing.Size(190, 22)
        Me.B_LeggiGenerale.TabIndex = 16
        Me.B_LeggiGenerale.Tag = "32"
        Me.B_LeggiGenerale.Text = "LEGGI GENERALE"
        Me.B_LeggiGenerale.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_LeggiGenerale.UseVisualStyleBackColor = False
        '
        'Panel_MD
        '
        Me.Panel_MD.Controls.Add(Me.Panel_PIU_dati)
        Me.Panel_MD.Controls.Add(Me.Panel_MENO_dati)
        Me.Panel_MD.Controls.Add(Me.Label_DATI)
        Me.Panel_MD.Location = New System.Drawing.Point(602, 387)
        Me.Panel_MD.Name = "Panel_MD"
        Me.Panel_MD.Size = New System.Drawing.Size(232, 18)
        Me.Panel_MD.TabIndex = 26
        '
        'Panel_PIU_dati
        '
        Me.Panel_PIU_dati.BackColor = System.Drawing.Color.White
        Me.Panel_PIU_dati.BackgroundImage = CType(resources.GetObject("Panel_PIU_dati.BackgroundImage"), System.Drawing.Image)
        Me.Panel_PIU_dati.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel_PIU_dati.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_PIU_dati.Location = New System.Drawing.Point(0, 0)
        Me.Panel_PIU_dati.Name = "Panel_PIU_dati"
        Me.Panel_PIU_dati.Size = New System.Drawing.Size(18, 18)
        Me.Panel_PIU_dati.TabIndex = 27
        '
        'Panel_MENO_dati
        '
        Me.Panel_MENO_dati.BackColor = System.Drawing.Color.White
        Me.Panel_MENO_dati.BackgroundImage = CType(resources.GetObject("Panel_MENO_dati.BackgroundImage"), System.Drawing.Image)
        Me.Panel_MENO_dati.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel_MENO_dati.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_MENO_dati.Location = New System.Drawing.Point(0, 0)
        Me.Panel_MENO_dati.Name = "Panel_MENO_dati"
        Me.Panel_MENO_dati.Size = New System.Drawing.Size(18, 18)
        Me.Panel_MENO_dati.TabIndex = 24
        Me.Panel_MENO_dati.Visible = False
        '
        'Label_DATI
        '
        Me.Label_DATI.AutoEllipsis = True
        Me.Label_DATI.AutoSize = True
        Me.Label_DATI.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DATI.ForeColor = System.Drawing.Color.Blue
        Me.Label_DATI.Location = New System.Drawing.Point(21, 3)
        Me.Label_DATI.Name = "Label_DATI"
        Me.Label_DATI.Size = New System.Drawing.Size(100, 13)
        Me.Label_DATI.TabIndex = 23
        Me.Label_DATI.Tag = "22"
        Me.Label_DATI.Text = "MODIFICA DATI"
        '
        'Panel_MI
        '
        Me.Panel_MI.Controls.Add(Me.Panel_MENO)
        Me.Panel_MI.Controls.Add(Me.Panel_PIU)
        Me.Panel_MI.Controls.Add(Me.Label_INDIRIZZAMENTO)
        Me.Panel_MI.Location = New System.Drawing.Point(28, 387)
        Me.Panel_MI.Name = "Panel_MI"
        Me.Panel_MI.Size = New System.Drawing.Size(232, 18)
        Me.Panel_MI.TabIndex = 25
        '
        'Panel_MENO
        '
        Me.Panel_MENO.BackColor = System.Drawing.Color.White
        Me.Panel_MENO.BackgroundImage = CType(resources.GetObject("Panel_MENO.BackgroundImage"), System.Drawing.Image)
        Me.Panel_MENO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel_MENO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_MENO.Location = New System.Drawing.Point(0, 0)
        Me.Panel_MENO.Name = "Panel_MENO"
        Me.Panel_MENO.Size = New System.Drawing.Size(18, 18)
        Me.Panel_MENO.TabIndex = 24
        Me.Panel_MENO.Visible = False
        '
        'Panel_PIU
        '
        Me.Panel_PIU.BackColor = System.Drawing.Color.White
        Me.Panel_PIU.BackgroundImage = CType(resources.GetObject("Panel_PIU.BackgroundImage"), System.Drawing.Image)
        Me.Panel_PIU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel_PIU.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_PIU.Location = New System.Drawing.Point(0, 0)
        Me.Panel_PIU.Name = "Panel_PIU"
        Me.Panel_PIU.Size = New System.Drawing.Size(18, 18)
        Me.Panel_PIU.TabIndex = 25
        '
        'Label_INDIRIZZAMENTO
        '
        Me.Label_INDIRIZZAMENTO.AutoEllipsis = True
        Me.Label_INDIRIZZAMENTO.AutoSize = True
        Me.Label_INDIRIZZAMENTO.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_INDIRIZZAMENTO.ForeColor = System.Drawing.Color.Blue
        Me.Label_INDIRIZZAMENTO.Location = New System.Drawing.Point(21, 3)
        Me.Label_INDIRIZZAMENTO.Name = "Label_INDIRIZZAMENTO"
        Me.Label_INDIRIZZAMENTO.Size = New System.Drawing.Size(175, 13)
        Me.Label_INDIRIZZAMENTO.TabIndex = 23
        Me.Label_INDIRIZZAMENTO.Tag = "21"
        Me.Label_INDIRIZZAMENTO.Text = "MODIFICA INDIRIZZAMENTO"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.B_Invia_Dati)
        Me.GroupBox10.Controls.Add(Me.B_Salva)
        Me.GroupBox10.Controls.Add(Me.B_Modifica)
        Me.GroupBox10.Controls.Add(Me.B_Annulla)
        Me.GroupBox10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(596, 388)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(303, 103)
        Me.GroupBox10.TabIndex = 21
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Visible = False
        '
        'B_Invia_Dati
        '
        Me.B_Invia_Dati.AutoEllipsis = True
        Me.B_Invia_Dati.BackColor = System.Drawing.Color.White
        Me.B_Invia_Dati.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.B_Invia_Dati.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Invia_Dati.ForeColor = System.Drawing.Color.Black
        Me.B_Invia_Dati.Image = CType(resources.GetObject("B_Invia_Dati.Image"), System.Drawing.Image)
        Me.B_Invia_Dati.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B_Invia_Dati.Location = New System.Drawing.Point(175, 48)
        Me.B_Invia_Dati.Name = "B_Invia_Dati"
        Me.B_Invia_Dati.Size = New System.Drawing.Size(110, 22)
        Me.B_Invia_Dati.TabIndex = 21
        Me.B_Invia_Dati.Tag = "83"
        Me.B_Invia_Dati.Text = "INVIA TUTTO"
        Me.B_Invia_Dati.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_Invia_Dati.UseVisualStyleBackColor = False
        '
        'B_Salva
        '
        Me.B_Salva.AutoEllipsis = True
        Me.B_Salva.Enabled = False
        Me.B_Salva.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Salva.Image = CType(resources.GetObject("B_Salva.Image"), System.Drawing.Image)
        Me.B_Salva.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B_Salva.Location = New System.Drawing.Point(25, 72)
        Me.B_Salva.Name = "B_Salva"
        Me.B_Salva.Size = New System.Drawing.Size(110, 22)
        Me.B_Salva.TabIndex = 20
        Me.B_Salva.Tag = "30"
        Me.B_Salva.Text = "SALVA"
        Me.B_Salva.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_Salva.UseVisualStyleBackColor = True
        '
        'B_Modifica
        '
        Me.B_Modifica.AutoEllipsis = True
        Me.B_Modifica.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Modifica.Image = CType(resources.GetObject("B_Modifica.Image"), System.Drawing.Image)
        Me.B_Modifica.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B_Modifica.Location = New System.Drawing.Point(25, 24)
        Me.B_Modifica.Name = "B_Modifica"
        Me.B_Modifica.Size = New System.Drawing.Size(110, 22)
        Me.B_Modifica.TabIndex = 18
        Me.B_Modifica.Tag = "28"
        Me.B_Modifica.Text = "MODIFICA"
        Me.B_Modifica.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_Modifica.UseVisualStyleBackColor = True
        '
        'B_Annulla
        '
        Me.B_Annulla.AutoEllipsis = True
        Me.B_Annulla.Enabled = False
        Me.B_Annulla.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Annulla.Image = CType(resources.GetObject("B_Annulla.Image"), System.Drawing.Image)
        Me.B_Annulla.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B_Annulla.Location = New System.Drawing.Point(25, 48)
        Me.B_Annulla.Name = "B_Annulla"
        Me.B_Annulla.Size = New System.Drawing.Size(110, 22)
        Me.B_Annulla.TabIndex = 19
        Me.B_Annulla.Tag = "29"
        Me.B_Annulla.Text = "ANNULLA"
        Me.B_Annulla.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_Annulla.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.DUD_MODBUS)
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.Controls.Add(Me.Label49)
        Me.GroupBox5.Controls.Add(Me.CB_MODBUS)
        Me.GroupBox5.Controls.Add(Me.B_InviaSel)
        Me.GroupBox5.Controls.Add(Me.B_EliminaSel_Board)
        Me.GroupBox5.Controls.Add(Me.B_EliminaSelDB)
        Me.GroupBox5.Controls.Add(Me.TB_MC)
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Controls.Add(Me.TB_I)
        Me.GroupBox5.Controls.Add(Me.TB_M)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.B_Aggiungi)
        Me.GroupBox5.Controls.Add(Me.B_Leggi)
        Me.GroupBox5.Controls.Add(Me.B_Invia)
        Me.GroupBox5.Controls.Add(Me.CB_MBUS)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(18, 388)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(552, 103)
        Me.GroupBox5.TabIndex = 16
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Visible = False
        '
        'DUD_MODBUS
        '
        Me.DUD_MODBUS.BackColor = System.Drawing.Color.White
        Me.DUD_MODBUS.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_MODBUS.Items.Add("Integer")
        Me.DUD_MODBUS.Items.Add("Real")
        Me.DUD_MODBUS.Location = New System.Drawing.Point(86, 69)
        Me.DUD_MODBUS.Name = "DUD_MODBUS"
        Me.DUD_MODBUS.ReadOnly = True
        Me.DUD_MODBUS.Size = New System.Drawing.Size(66, 21)
        Me.DUD_MODBUS.TabIndex = 36
        Me.DUD_MODBUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DUD_MODBUS.Visible = False
        Me.DUD_MODBUS.Wrap = True
        '
        'Label42
        '
        Me.Label42.AutoEllipsis = True
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(160, 21)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(90, 12)
        Me.Label42.TabIndex = 35
        Me.Label42.Tag = "138"
        Me.Label42.Text = "Indirizzo Modbus"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label42.Visible = False
        '
        'Label49
        '
        Me.Label49.AutoEllipsis = True
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(8, 73)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(53, 12)
        Me.Label49.TabIndex = 29
        Me.Label49.Tag = ""
        Me.Label49.Text = "MODBUS"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label49.Visible = False
        '
        'CB_MODBUS
        '
        Me.CB_MODBUS.AutoSize = True
        Me.CB_MODBUS.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CB_MODBUS.Location = New System.Drawing.Point(64, 72)
        Me.CB_MODBUS.Name = "CB_MODBUS"
        Me.CB_MODBUS.Size = New System.Drawing.Size(15, 14)
        Me.CB_MODBUS.TabIndex = 28
        Me.CB_MODBUS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CB_MODBUS.UseVisualStyleBackColor = True
        Me.CB_MODBUS.Visible = False
        '
        'B_InviaSel
        '
        Me.B_InviaSel.AutoEllipsis = True
        Me.B_InviaSel.BackColor = System.Drawing.Color.White
        Me.B_InviaSel.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_InviaSel.ForeColor = System.Drawing.Color.Black
        Me.B_InviaSel.Image = CType(resources.GetObject("B_InviaSel.Image"), System.Drawing.Image)
        Me.B_InviaSel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B_InviaSel.Location = New System.Drawing.Point(421, 12)
        Me.B_InviaSel.Name = "B_InviaSel"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
