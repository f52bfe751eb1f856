Partial Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla utilizzando l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGestioneImpianto))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GIFW = New System.Windows.Forms.PictureBox
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.B_Restart = New System.Windows.Forms.Button
        Me.ButtonSF = New System.Windows.Forms.Button
        Me.ButtonM = New System.Windows.Forms.Button
        Me.ButtonOF = New System.Windows.Forms.Button
        Me.ButtonL = New System.Windows.Forms.Button
        Me.ButtonI = New System.Windows.Forms.Button
        Me.Button_Monitor = New System.Windows.Forms.Button
        Me.ButtonA = New System.Windows.Forms.Button
        Me.LabelM = New System.Windows.Forms.Label
        Me.ButtonS = New System.Windows.Forms.Button
        Me.GroupBoxS = New System.Windows.Forms.GroupBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label_St = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label_P3 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label_P2 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label_P1 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.TA = New System.Windows.Forms.TextBox
        Me.GB_R = New System.Windows.Forms.GroupBox
        Me.Label_H_OI = New System.Windows.Forms.Label
        Me.DTP_OI = New System.Windows.Forms.DateTimePicker
        Me.CB_RAT = New System.Windows.Forms.CheckBox
        Me.Label231 = New System.Windows.Forms.Label
        Me.Button_Funz_RUN = New System.Windows.Forms.Button
        Me.Button_Funz_OFF = New System.Windows.Forms.Button
        Me.Label_RunOff = New System.Windows.Forms.Label
        Me.Label_Funz = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label_TE = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GB_I = New System.Windows.Forms.GroupBox
        Me.NUD_OFFSET_NTC = New System.Windows.Forms.NumericUpDown
        Me.NUD_OFFSET_PT3 = New System.Windows.Forms.NumericUpDown
        Me.NUD_OFFSET_PT2 = New System.Windows.Forms.NumericUpDown
        Me.Label46 = New System.Windows.Forms.Label
        Me.NUD_OFFSET_PT1 = New System.Windows.Forms.NumericUpDown
        Me.Label14 = New System.Windows.Forms.Label
        Me.P_RB1 = New System.Windows.Forms.Panel
        Me.RB_I1_A = New System.Windows.Forms.RadioButton
        Me.RB_I1_D = New System.Windows.Forms.RadioButton
        Me.TB_UM1 = New System.Windows.Forms.TextBox
        Me.TB_UM2 = New System.Windows.Forms.TextBox
        Me.TB_UM3 = New System.Windows.Forms.TextBox
        Me.TB_UM4 = New System.Windows.Forms.TextBox
        Me.P_RB5 = New System.Windows.Forms.Panel
        Me.RB_I5_A = New System.Windows.Forms.RadioButton
        Me.RB_I5_D = New System.Windows.Forms.RadioButton
        Me.P_RB4 = New System.Windows.Forms.Panel
        Me.RB_I4_A = New System.Windows.Forms.RadioButton
        Me.RB_I4_D = New System.Windows.Forms.RadioButton
        Me.P_RB3 = New System.Windows.Forms.Panel
        Me.RB_I3_A = New System.Windows.Forms.RadioButton
        Me.RB_I3_D = New System.Windows.Forms.RadioButton
        Me.P_RB2 = New System.Windows.Forms.Panel
        Me.RB_I2_A = New System.Windows.Forms.RadioButton
        Me.RB_I2_D = New System.Windows.Forms.RadioButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.TB_Descr_In_PT2 = New System.Windows.Forms.TextBox
        Me.TB_Descr_In_PT3 = New System.Windows.Forms.TextBox
        Me.TB_Descr_In_NTC = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TB_Descr_In_PT1 = New System.Windows.Forms.TextBox
        Me.L_V_I1 = New System.Windows.Forms.Label
        Me.L_V_I2 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.L_V_I3 = New System.Windows.Forms.Label
        Me.L_V_I4 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.TB_Descr_In_0_10V = New System.Windows.Forms.TextBox
        Me.TB_Descr_In_4_20mA = New System.Windows.Forms.TextBox
        Me.L_V_I5 = New System.Windows.Forms.Label
        Me.L_V_I6 = New System.Windows.Forms.Label
        Me.TB_UM5 = New System.Windows.Forms.TextBox
        Me.TB_UM6 = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.NUD1_MIN = New System.Windows.Forms.NumericUpDown
        Me.NUD1_MAX = New System.Windows.Forms.NumericUpDown
        Me.NUD2_MIN = New System.Windows.Forms.NumericUpDown
        Me.NUD2_MAX = New System.Windows.Forms.NumericUpDown
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.GB_U = New System.Windows.Forms.GroupBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label_TA_420mA = New System.Windows.Forms.Label
        Me.Label_TA_V2 = New System.Windows.Forms.Label
        Me.Label_TA_010V = New System.Windows.Forms.Label
        Me.Label_TA_V1 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label_SP_420mA = New System.Windows.Forms.Label
        Me.Label_SP_V2 = New System.Windows.Forms.Label
        Me.Label_SP_010V = New System.Windows.Forms.Label
        Me.Label_SP_V1 = New System.Windows.Forms.Label
        Me.Label_Cont_V2 = New System.Windows.Forms.Label
        Me.Label_Cont_PM = New System.Windows.Forms.Label
        Me.Label_Cont_V1 = New System.Windows.Forms.Label
        Me.Label_Cont_P1 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label_Cont_P2 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.Panel_Forz_OC1 = New System.Windows.Forms.Panel
        Me.Lab_closed_dx1 = New System.Windows.Forms.Label
        Me.Lab_closed_sx1 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Panel_Forz_OC2 = New System.Windows.Forms.Panel
        Me.Lab_closed_dx2 = New System.Windows.Forms.Label
        Me.Lab_closed_sx2 = New System.Windows.Forms.Label
        Me.CB_F6 = New System.Windows.Forms.CheckBox
        Me.CB_F7 = New System.Windows.Forms.CheckBox
        Me.CB_F5 = New System.Windows.Forms.CheckBox
        Me.CB_F4 = New System.Windows.Forms.CheckBox
        Me.CB_F3 = New System.Windows.Forms.CheckBox
        Me.CB_F2 = New System.Windows.Forms.CheckBox
        Me.CB_F1 = New System.Windows.Forms.CheckBox
        Me.DUD_Forz_PM = New System.Windows.Forms.DomainUpDown
        Me.DUD_Forz_P1 = New System.Windows.Forms.DomainUpDown
        Me.DUD_Forz_P2 = New System.Windows.Forms.DomainUpDown
        Me.DUD_Forz_V1 = New System.Windows.Forms.DomainUpDown
        Me.NUD_Forz_0_10V = New System.Windows.Forms.NumericUpDown
        Me.NUD_Forz_4_20mA = New System.Windows.Forms.NumericUpDown
        Me.DUD_Forz_V2 = New System.Windows.Forms.DomainUpDown
        Me.BF_OFF = New System.Windows.Forms.Button
        Me.Label62 = New System.Windows.Forms.Label
        Me.BF_ON = New System.Windows.Forms.Button
        Me.DTP_Timeout = New System.Windows.Forms.DateTimePicker
        Me.Label29 = New System.Windows.Forms.Label
        Me.TB_Descr_P2 = New System.Windows.Forms.TextBox
        Me.TB_Descr_PM = New System.Windows.Forms.TextBox
        Me.TB_Descr_V1 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.TB_Descr_P1 = New System.Windows.Forms.TextBox
        Me.Label_Stato_P1 = New System.Windows.Forms.Label
        Me.Label_Stato_P2 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label_Stato_PM = New System.Windows.Forms.Label
        Me.Label_Stato_V1 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.TB_Descr_V2 = New System.Windows.Forms.TextBox
        Me.TB_Descr_0_10V = New System.Windows.Forms.TextBox
        Me.Label_Stato_V2 = New System.Windows.Forms.Label
        Me.Label_Stato_0_10V = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.TB_Descr_4_20mA = New System.Windows.Forms.TextBox
        Me.Label_Stato_4_20mA = New System.Windows.Forms.Label
        Me.GB_G = New System.Windows.Forms.GroupBox
        Me.L_Matricola = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.LabelRevFW = New System.Windows.Forms.Label
        Me.Label_I2 = New System.Windows.Forms.Label
        Me.Label_I1 = New System.Windows.Forms.Label
        Me.Label640 = New System.Windows.Forms.Label
        Me.Label641 = New System.Windows.Forms.Label
        Me.DUD_Lingua = New System.Windows.Forms.DomainUpDown
        Me.Label642 = New System.Windows.Forms.Label
        Me.Label643 = New System.Windows.Forms.Label
        Me.DUD_SondaExt = New System.Windows.Forms.DomainUpDown
        Me.TB_Loc = New System.Windows.Forms.TextBox
        Me.Label644 = New System.Windows.Forms.Label
        Me.Label646 = New System.Windows.Forms.Label
        Me.Label648 = New System.Windows.Forms.Label
        Me.Label_DO = New System.Windows.Forms.Label
        Me.GB_Rec = New System.Windows.Forms.GroupBox
        Me.B_Excel = New System.Windows.Forms.Button
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.PanelStop = New System.Windows.Forms.Panel
        Me.Label285 = New System.Windows.Forms.Label
        Me.DTPS = New System.Windows.Forms.DateTimePicker
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.B__LR_Stop = New System.Windows.Forms.Button
        Me.Button_LR = New System.Windows.Forms.Button
        Me.Button_Del = New System.Windows.Forms.Button
        Me.DGV_R = New System.Windows.Forms.DataGridView
        Me.DataOraDGV = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AllarmiDGV = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabStatoGestioneImpiantoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatabaseDataSet = New lorvaDex.DatabaseDataSet
        Me.Button_Rec = New System.Windows.Forms.Button
        Me.Button_RDB = New System.Windows.Forms.Button
        Me.TabPageAlm = New System.Windows.Forms.TabPage
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.ButtonM_A = New System.Windows.Forms.Button
        Me.Button_RDB_A = New System.Windows.Forms.Button
        Me.ButtonL_A = New System.Windows.Forms.Button
        Me.ButtonS_A = New System.Windows.Forms.Button
        Me.ButtonI_A = New System.Windows.Forms.Button
        Me.ButtonA_A = New System.Windows.Forms.Button
        Me.GB_A = New System.Windows.Forms.GroupBox
        Me.CB_SMS_SG = New System.Windows.Forms.CheckBox
        Me.Label255 = New System.Windows.Forms.Label
        Me.StatusStrip5 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel12 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel9 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel10 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel11 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.CB_A_INDGT6_1 = New System.Windows.Forms.CheckBox
        Me.CB_A_INDGT6_2 = New System.Windows.Forms.CheckBox
        Me.CB_A_INDGT6_3 = New System.Windows.Forms.CheckBox
        Me.CB_A_INDGT6_4 = New System.Windows.Forms.CheckBox
        Me.CB_A_INDGT6_5 = New System.Windows.Forms.CheckBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.CB_A_INDGT5_1 = New System.Windows.Forms.CheckBox
        Me.CB_A_INDGT5_2 = New System.Windows.Forms.CheckBox
        Me.CB_A_INDGT5_3 = New System.Windows.Forms.CheckBox
        Me.CB_A_INDGT5_4 = New System.Windows.Forms.CheckBox
        Me.CB_A_INDGT5_5 = New System.Windows.Forms.CheckBox
        Me.PA4 = New System.Windows.Forms.Panel
        Me.CB_RIC_4 = New System.Windows.Forms.CheckBox
        Me.CB_A_P1_4 = New System.Windows.Forms.CheckBox
        Me.CB_A_P2_4 = New System.Windows.Forms.CheckBox
        Me.CB_A_P3_4 = New System.Windows.Forms.CheckBox
        Me.CB_A_INDGT4_1 = New System.Windows.Forms.CheckBox
        Me.CB_A_INDGT4_2 = New System.Windows.Forms.CheckBox
        Me.CB_A_INDGT4_3 = New System.Windows.Forms.CheckBox
        Me.CB_A_INDGT4_4 = New System.Windows.Forms.CheckBox
        Me.CB_A_INDGT4_5 = New System.Windows.Forms.CheckBox
        Me.CB_A_S4_1 = New System.Windows.Forms.CheckBox
        Me.CB_A_S4_2 = New System.Windows.Forms.CheckBox
        Me.CB_A_S4_3 = New System.Windows.Forms.CheckBox
        Me.PA2 = New System.Windows.Forms.Panel
        Me.CB_RIC_2 = New System.Windows.Forms.CheckBox
        Me.CB_A_P1_2 = New System.Windows.Forms.CheckBox
        Me.CB_A_P2_2 = New System.Windows.Forms.CheckBox
        Me.CB_A_P3_2 = New System.Windows.Forms.CheckBox
        Me.CB_A_INDGT2_1 = New System.Windows.Forms.CheckBox
        Me.CB_A_INDGT2_2 = New System.Windows.Forms.CheckBox
        Me.CB_A_INDGT2_3 = New System.Windows.Forms.CheckBox
        Me.CB_A_INDGT2_4 = New System.Windows.Forms.CheckBox
        Me.CB_A_INDGT2_5 = New System.Windows.Forms.CheckBox
        Me.CB_A_S2_1 = New System.Windows.Forms.CheckBox
        Me.CB_A_S2_2 = New System.Windows.Forms.CheckBox
        Me.CB_A_S2_3 = New System.Windows.Forms.CheckBox
        Me.PA3 = New System.Windows.Forms.Panel
        Me.CB_RIC_3 = New System.Windows.Forms.CheckBox
        Me.CB_A_S3_2 = New System.Windows.Forms.CheckBox
        Me.CB_A_S3_1 = New System.Windows.Forms.CheckBox
        Me.CB_A_INDGT3_5 = New System.Windows.Forms.CheckBox
        Me.CB_A_INDGT3_4 = New System.Windows.Forms.CheckBox
        Me.CB_A_P1_3 = New System.Windows.Forms.CheckBox
        Me.CB_A_S3_3 = New System.Windows.Forms.CheckBox
        Me.CB_A_P2_3 = New System.Windows.Forms.CheckBox
        Me.CB_A_INDGT3_3 = New System.Windows.Forms.CheckBox
        Me.CB_A_P3_3 = New System.Windows.Forms.CheckBox
        Me.CB_A_INDGT3_2 = New System.Windows.Forms.CheckBox
        Me.CB_A_INDGT3_1 = New System.Windows.Forms.CheckBox
        Me.NUD_A_R6 = New System.Windows.Forms.NumericUpDown
        Me.PA1 = New System.Windows.Forms.Panel
        Me.CB_RIC_1 = New System.Windows.Forms.CheckBox
        Me.CB_A_P1_1 = New System.Windows.Forms.CheckBox
        Me.CB_A_P2_1 = New System.Windows.Forms.CheckBox
        Me.CB_A_P3_1 = New System.Windows.Forms.CheckBox
        Me.CB_A_INDGT1_1 = New System.Windows.Forms.CheckBox
        Me.CB_A_INDGT1_2 = New System.Windows.Forms.CheckBox
        Me.CB_A_INDGT1_3 = New System.Windows.Forms.CheckBox
        Me.CB_A_INDGT1_4 = New System.Windows.Forms.CheckBox
        Me.CB_A_INDGT1_5 = New System.Windows.Forms.CheckBox
        Me.CB_A_S1_1 = New System.Windows.Forms.CheckBox
        Me.CB_A_S1_2 = New System.Windows.Forms.CheckBox
        Me.CB_A_S1_3 = New System.Windows.Forms.CheckBox
        Me.NUD_A_R5 = New System.Windows.Forms.NumericUpDown
        Me.NUD_A_R4 = New System.Windows.Forms.NumericUpDown
        Me.NUD_A_R3 = New System.Windows.Forms.NumericUpDown
        Me.NUD_A_R2 = New System.Windows.Forms.NumericUpDown
        Me.NUD_A_R1 = New System.Windows.Forms.NumericUpDown
        Me.CB_A_S6_3 = New System.Windows.Forms.CheckBox
        Me.CB_A_S5_3 = New System.Windows.Forms.CheckBox
        Me.CB_A_S6_2 = New System.Windows.Forms.CheckBox
        Me.CB_A_S5_2 = New System.Windows.Forms.CheckBox
        Me.CB_A_S6_1 = New System.Windows.Forms.CheckBox
        Me.CB_A_S5_1 = New System.Windows.Forms.CheckBox
        Me.CB_A_P3_6 = New System.Windows.Forms.CheckBox
        Me.CB_A_P3_5 = New System.Windows.Forms.CheckBox
        Me.CB_A_P2_6 = New System.Windows.Forms.CheckBox
        Me.CB_A_P2_5 = New System.Windows.Forms.CheckBox
        Me.CB_A_P1_6 = New System.Windows.Forms.CheckBox
        Me.CB_A_P1_5 = New System.Windows.Forms.CheckBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.DUD_S_Max6 = New System.Windows.Forms.DomainUpDown
        Me.TBA2 = New System.Windows.Forms.TextBox
        Me.DUD_S_Min6 = New System.Windows.Forms.DomainUpDown
        Me.TBA3 = New System.Windows.Forms.TextBox
        Me.DUD_S_Max5 = New System.Windows.Forms.DomainUpDown
        Me.TBA4 = New System.Windows.Forms.TextBox
        Me.DUD_S_Max4 = New System.Windows.Forms.DomainUpDown
        Me.Label47 = New System.Windows.Forms.Label
        Me.DUD_S_Max3 = New System.Windows.Forms.DomainUpDown
        Me.TBA1 = New System.Windows.Forms.TextBox
        Me.DUD_S_Max2 = New System.Windows.Forms.DomainUpDown
        Me.Label49 = New System.Windows.Forms.Label
        Me.DUD_S_Max1 = New System.Windows.Forms.DomainUpDown
        Me.Label50 = New System.Windows.Forms.Label
        Me.DUD_S_Min5 = New System.Windows.Forms.DomainUpDown
        Me.Label53 = New System.Windows.Forms.Label
        Me.DUD_S_Min4 = New System.Windows.Forms.DomainUpDown
        Me.Label54 = New System.Windows.Forms.Label
        Me.DUD_S_Min3 = New System.Windows.Forms.DomainUpDown
        Me.Label55 = New System.Windows.Forms.Label
        Me.DUD_S_Min2 = New System.Windows.Forms.DomainUpDown
        Me.TBA5 = New System.Windows.Forms.TextBox
        Me.DUD_S_Min1 = New System.Windows.Forms.DomainUpDown
        Me.TBA6 = New System.Windows.Forms.TextBox
        Me.CB_S_Max6 = New System.Windows.Forms.CheckBox
        Me.CB_S_Min6 = New System.Windows.Forms.CheckBox
        Me.CB_S_Max5 = New System.Windows.Forms.CheckBox
        Me.CB_S_Max4 = New System.Windows.Forms.CheckBox
        Me.CB_S_Max3 = New System.Windows.Forms.CheckBox
        Me.CB_S_Max2 = New System.Windows.Forms.CheckBox
        Me.CB_S_Max1 = New System.Windows.Forms.CheckBox
        Me.CB_S_Min5 = New System.Windows.Forms.CheckBox
        Me.CB_S_Min4 = New System.Windows.Forms.CheckBox
        Me.CB_S_Min3 = New System.Windows.Forms.CheckBox
        Me.CB_S_Min2 = New System.Windows.Forms.CheckBox
        Me.CB_S_Min1 = New System.Windows.Forms.CheckBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Panel_Cons_Allarme = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.DUD_C_Allarme = New System.Windows.Forms.DomainUpDown
        Me.Label_DescrizioneUscita = New System.Windows.Forms.Label
        Me.Panel_Cons_PropN = New System.Windows.Forms.Panel
        Me.Label_OutPropBririzo = New System.Windows.Forms.Label
        Me.DUD_C_Out_Prop_Bririzo = New System.Windows.Forms.DomainUpDown
        Me.Pnl_Out_Prop_Bririzo = New System.Windows.Forms.Panel
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.NUD_Out_Prop_Bririzo_ModMax = New System.Windows.Forms.NumericUpDown
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.NUD_Out_Prop_Bririzo_ModMin = New System.Windows.Forms.NumericUpDown
        Me.NUD_Out_Prop_Bririzo_OutMax = New System.Windows.Forms.NumericUpDown
        Me.NUD_Out_Prop_Bririzo_OutMin = New System.Windows.Forms.NumericUpDown
        Me.Label60 = New System.Windows.Forms.Label
        Me.Panel_Cons_Mod = New System.Windows.Forms.Panel
        Me.Label_OutMod = New System.Windows.Forms.Label
        Me.DUD_C_OutMod = New System.Windows.Forms.DomainUpDown
        Me.Pnl_OutMod = New System.Windows.Forms.Panel
        Me.Label108 = New System.Windows.Forms.Label
        Me.DUD_OutMod_IndRif = New System.Windows.Forms.DomainUpDown
        Me.NUD_OutMod_ModStart = New System.Windows.Forms.NumericUpDown
        Me.Label223 = New System.Windows.Forms.Label
        Me.DUD_OutMod_SondaA = New System.Windows.Forms.DomainUpDown
        Me.DUD_OutMod_SondaB = New System.Windows.Forms.DomainUpDown
        Me.Label226 = New System.Windows.Forms.Label
        Me.NUD_OutMod_DiffMax = New System.Windows.Forms.NumericUpDown
        Me.Label246 = New System.Windows.Forms.Label
        Me.Label247 = New System.Windows.Forms.Label
        Me.Label248 = New System.Windows.Forms.Label
        Me.NUD_OutMod_DiffMin = New System.Windows.Forms.NumericUpDown
        Me.Panel_Cons_ValvMix = New System.Windows.Forms.Panel
        Me.Label_OutValvMix = New System.Windows.Forms.Label
        Me.DUD_C_OutValvMix = New System.Windows.Forms.DomainUpDown
        Me.Pnl_OutValvMix = New System.Windows.Forms.Panel
        Me.DUD_OutValvMix_IndSondaRif = New System.Windows.Forms.DomainUpDown
        Me.Label90 = New System.Windows.Forms.Label
        Me.DUD__OutValvMix_F_CurvaClimatica = New System.Windows.Forms.DomainUpDown
        Me.DUD__OutValvMix_C_CurvaClimatica = New System.Windows.Forms.DomainUpDown
        Me.Label45 = New System.Windows.Forms.Label
        Me.NUD__OutValvMix_C_TCR = New System.Windows.Forms.NumericUpDown
        Me.NUD__OutValvMix_C_TCC = New System.Windows.Forms.NumericUpDown
        Me.NUD__OutValvMix_F_TCC = New System.Windows.Forms.NumericUpDown
        Me.NUD__OutValvMix_F_TCR = New System.Windows.Forms.NumericUpDown
        Me.Label43 = New System.Windows.Forms.Label
        Me.DUD_OutValvMix_Consensi_PS = New System.Windows.Forms.DomainUpDown
        Me.DUD_OutValvMix_InputDGT = New System.Windows.Forms.DomainUpDown
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.DUD_OutValvMix_ProgrOrario = New System.Windows.Forms.DomainUpDown
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.NUD__OutValvMix_C_PFR = New System.Windows.Forms.NumericUpDown
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label155 = New System.Windows.Forms.Label
        Me.DUD_OutValvMix_RichCald = New System.Windows.Forms.DomainUpDown
        Me.NUD_OutValvMix_PerCamp = New System.Windows.Forms.NumericUpDown
        Me.NUD__OutValvMix_F_LMinC = New System.Windows.Forms.NumericUpDown
        Me.Label156 = New System.Windows.Forms.Label
        Me.Label157 = New System.Windows.Forms.Label
        Me.Label158 = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.NUD_OutValvMix_DiffCald = New System.Windows.Forms.NumericUpDown
        Me.NUD__OutValvMix_F_PFR = New System.Windows.Forms.NumericUpDown
        Me.NUD_OutValvMix_PidD = New System.Windows.Forms.NumericUpDown
        Me.NUD__OutValvMix_C_PFC = New System.Windows.Forms.NumericUpDown
        Me.DUD_OutValvMix_TipoFunz = New System.Windows.Forms.DomainUpDown
        Me.NUD__OutValvMix_C_LMaxC = New System.Windows.Forms.NumericUpDown
        Me.Label160 = New System.Windows.Forms.Label
        Me.NUD__OutValvMix_F_LMaxC = New System.Windows.Forms.NumericUpDown
        Me.Label161 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.NUD_OutValvMix_PidI = New System.Windows.Forms.NumericUpDown
        Me.Label163 = New System.Windows.Forms.Label
        Me.Label164 = New System.Windows.Forms.Label
        Me.NUD__OutValvMix_F_PFC = New System.Windows.Forms.NumericUpDown
        Me.NUD_OutValvMix_3pt = New System.Windows.Forms.NumericUpDown
        Me.NUD__OutValvMix_C_LMinC = New System.Windows.Forms.NumericUpDown
        Me.DUD_OutValvMix_SondaRif = New System.Windows.Forms.DomainUpDown
        Me.Label165 = New System.Windows.Forms.Label
        Me.NUD_OutValvMix_PidP = New System.Windows.Forms.NumericUpDown
        Me.Label166 = New System.Windows.Forms.Label
        Me.NUD_OutValvMix_Corsa = New System.Windows.Forms.NumericUpDown
        Me.Panel_Cons_DGT = New System.Windows.Forms.Panel
        Me.Pnl_InputDGT = New System.Windows.Forms.Panel
        Me.CB_DGT4_n = New System.Windows.Forms.CheckBox
        Me.Label167 = New System.Windows.Forms.Label
        Me.Label168 = New System.Windows.Forms.Label
        Me.Label169 = New System.Windows.Forms.Label
        Me.CB_DGT5_n = New System.Windows.Forms.CheckBox
        Me.NUD_IndRif_DGT = New System.Windows.Forms.NumericUpDown
        Me.CB_DGT3_n = New System.Windows.Forms.CheckBox
        Me.CB_DGT2_0 = New System.Windows.Forms.CheckBox
        Me.CB_DGT1_n = New System.Windows.Forms.CheckBox
        Me.Label170 = New System.Windows.Forms.Label
        Me.Label171 = New System.Windows.Forms.Label
        Me.CB_DGT1_0 = New System.Windows.Forms.CheckBox
        Me.CB_DGT2_n = New System.Windows.Forms.CheckBox
        Me.CB_DGT3_0 = New System.Windows.Forms.CheckBox
        Me.Label172 = New System.Windows.Forms.Label
        Me.Label173 = New System.Windows.Forms.Label
        Me.CB_DGT4_0 = New System.Windows.Forms.CheckBox
        Me.CB_DGT5_0 = New System.Windows.Forms.CheckBox
        Me.Label174 = New System.Windows.Forms.Label
        Me.DUD_C_InputDGT = New System.Windows.Forms.DomainUpDown
        Me.Label_Input_DGT = New System.Windows.Forms.Label
        Me.Panel_Cons_PropAn = New System.Windows.Forms.Panel
        Me.Label_OutPropAn = New System.Windows.Forms.Label
        Me.DUD_C_Out_Prop_In_An = New System.Windows.Forms.DomainUpDown
        Me.Pnl_Out_Prop_In_An = New System.Windows.Forms.Panel
        Me.Label64 = New System.Windows.Forms.Label
        Me.DUD_Out_Prop_In_An_SondaA = New System.Windows.Forms.DomainUpDown
        Me.DUD_Out_Prop_In_An_SondaB = New System.Windows.Forms.DomainUpDown
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.DUD_Out_Prop_In_An_IndRif = New System.Windows.Forms.DomainUpDown
        Me.NUD_Out_Prop_In_An_DeltaMax = New System.Windows.Forms.NumericUpDown
        Me.NUD_Out_Prop_In_An_DeltaMin = New System.Windows.Forms.NumericUpDown
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Panel_Cons_Gen = New System.Windows.Forms.Panel
        Me.Panel69 = New System.Windows.Forms.Panel
        Me.NUD_CG_IstDisatt = New System.Windows.Forms.NumericUpDown
        Me.Label32 = New System.Windows.Forms.Label
        Me.NUD_CG_IstAtt = New System.Windows.Forms.NumericUpDown
        Me.Label30 = New System.Windows.Forms.Label
        Me.CB_CG_PO1 = New System.Windows.Forms.CheckBox
        Me.CB_CG_PO3 = New System.Windows.Forms.CheckBox
        Me.DUD_CG_Funz = New System.Windows.Forms.DomainUpDown
        Me.CB_CG_PO2 = New System.Windows.Forms.CheckBox
        Me.Label176 = New System.Windows.Forms.Label
        Me.CB_CG_St_Est = New System.Windows.Forms.CheckBox
        Me.CB_CG_St_Inv = New System.Windows.Forms.CheckBox
        Me.CB_CG_St_Int = New System.Windows.Forms.CheckBox
        Me.Panel_Cons_SogliaAn = New System.Windows.Forms.Panel
        Me.DUD_C_SogliaSgnAn = New System.Windows.Forms.DomainUpDown
        Me.Pnl_SogliaSgnAn = New System.Windows.Forms.Panel
        Me.DUD_SogliaSgnAn_In = New System.Windows.Forms.DomainUpDown
        Me.Label177 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.NUD_SogliaSgnAn_ValLim = New System.Windows.Forms.NumericUpDown
        Me.RB_SogliaSgnAn_Inf = New System.Windows.Forms.RadioButton
        Me.RB_SogliaSgnAn_Sup = New System.Windows.Forms.RadioButton
        Me.Label178 = New System.Windows.Forms.Label
        Me.NUD_SogliaSgnAn_Isteresi = New System.Windows.Forms.NumericUpDown
        Me.Label179 = New System.Windows.Forms.Label
        Me.DUD_SogliaSgnAn_IndRif = New System.Windows.Forms.DomainUpDown
        Me.Label_SogliaAn = New System.Windows.Forms.Label
        Me.Panel_Cons_RichiestaN = New System.Windows.Forms.Panel
        Me.Label_OutRichBririzo = New System.Windows.Forms.Label
        Me.DUD_C_OutBririzo = New System.Windows.Forms.DomainUpDown
        Me.Pnl_OutBririzo = New System.Windows.Forms.Panel
        Me.NUD_OutBririzo_max = New System.Windows.Forms.NumericUpDown
        Me.Label182 = New System.Windows.Forms.Label
        Me.Label185 = New System.Windows.Forms.Label
        Me.Label186 = New System.Windows.Forms.Label
        Me.NUD_OutBririzo_min = New System.Windows.Forms.NumericUpDown
        Me.Panel_Cons_DeltaT = New System.Windows.Forms.Panel
        Me.Label_DiffTemp = New System.Windows.Forms.Label
        Me.DUD_C_DeltaT = New System.Windows.Forms.DomainUpDown
        Me.Pnl_DeltaT = New System.Windows.Forms.Panel
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.NUD_DeT_Diff = New System.Windows.Forms.NumericUpDown
        Me.RB_DeT_Inf = New System.Windows.Forms.RadioButton
        Me.RB_DeT_Sup = New System.Windows.Forms.RadioButton
        Me.NUD_DeT_Isteresi = New System.Windows.Forms.NumericUpDown
        Me.Label188 = New System.Windows.Forms.Label
        Me.Label189 = New System.Windows.Forms.Label
        Me.DUD_DeT_SondaA = New System.Windows.Forms.DomainUpDown
        Me.DUD_DeT_SondaB = New System.Windows.Forms.DomainUpDown
        Me.Label190 = New System.Windows.Forms.Label
        Me.Label191 = New System.Windows.Forms.Label
        Me.DUD_DeT_IndRif = New System.Windows.Forms.DomainUpDown
        Me.Panel_Cons_SogliaT = New System.Windows.Forms.Panel
        Me.Pnl_SogliaT = New System.Windows.Forms.Panel
        Me.CB_SogliaT_EXT = New System.Windows.Forms.CheckBox
        Me.Panel_ST_EXT = New System.Windows.Forms.Panel
        Me.RB_SogliaT_EXT_Sup = New System.Windows.Forms.RadioButton
        Me.RB_SogliaT_EXT_Inf = New System.Windows.Forms.RadioButton
        Me.NUD_SogliaT_Temp_EXT = New System.Windows.Forms.NumericUpDown
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Panel_ST_PT1_E = New System.Windows.Forms.Panel
        Me.RB_SogliaT_PT1_Sup_E = New System.Windows.Forms.RadioButton
        Me.RB_SogliaT_PT1_Inf_E = New System.Windows.Forms.RadioButton
        Me.NUD_SogliaT_Temp_PT1_E = New System.Windows.Forms.NumericUpDown
        Me.CB_SogliaT_PT2_E = New System.Windows.Forms.CheckBox
        Me.CB_SogliaT_PT3_E = New System.Windows.Forms.CheckBox
        Me.Panel_ST_PT2_E = New System.Windows.Forms.Panel
        Me.RB_SogliaT_PT2_Sup_E = New System.Windows.Forms.RadioButton
        Me.RB_SogliaT_PT2_Inf_E = New System.Windows.Forms.RadioButton
        Me.NUD_SogliaT_Temp_PT2_E = New System.Windows.Forms.NumericUpDown
        Me.CB_SogliaT_NTC_E = New System.Windows.Forms.CheckBox
        Me.Panel_ST_PT3_E = New System.Windows.Forms.Panel
        Me.RB_SogliaT_PT3_Sup_E = New System.Windows.Forms.RadioButton
        Me.RB_SogliaT_PT3_Inf_E = New System.Windows.Forms.RadioButton
        Me.NUD_SogliaT_Temp_PT3_E = New System.Windows.Forms.NumericUpDown
        Me.Panel_ST_NTC_E = New System.Windows.Forms.Panel
        Me.RB_SogliaT_NTC_Sup_E = New System.Windows.Forms.RadioButton
        Me.RB_SogliaT_NTC_Inf_E = New System.Windows.Forms.RadioButton
        Me.NUD_SogliaT_Temp_NTC_E = New System.Windows.Forms.NumericUpDown
        Me.CB_SogliaT_PT1_E = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Panel_ST_PT1 = New System.Windows.Forms.Panel
        Me.RB_SogliaT_PT1_Sup = New System.Windows.Forms.RadioButton
        Me.RB_SogliaT_PT1_Inf = New System.Windows.Forms.RadioButton
        Me.NUD_SogliaT_Temp_PT1 = New System.Windows.Forms.NumericUpDown
        Me.CB_SogliaT_PT2 = New System.Windows.Forms.CheckBox
        Me.CB_SogliaT_PT3 = New System.Windows.Forms.CheckBox
        Me.Panel_ST_PT2 = New System.Windows.Forms.Panel
        Me.RB_SogliaT_PT2_Sup = New System.Windows.Forms.RadioButton
        Me.RB_SogliaT_PT2_Inf = New System.Windows.Forms.RadioButton
        Me.NUD_SogliaT_Temp_PT2 = New System.Windows.Forms.NumericUpDown
        Me.CB_SogliaT_NTC = New System.Windows.Forms.CheckBox
        Me.Panel_ST_PT3 = New System.Windows.Forms.Panel
        Me.RB_SogliaT_PT3_Sup = New System.Windows.Forms.RadioButton
        Me.RB_SogliaT_PT3_Inf = New System.Windows.Forms.RadioButton
        Me.NUD_SogliaT_Temp_PT3 = New System.Windows.Forms.NumericUpDown
        Me.Panel_ST_NTC = New System.Windows.Forms.Panel
        Me.RB_SogliaT_NTC_Sup = New System.Windows.Forms.RadioButton
        Me.RB_SogliaT_NTC_Inf = New System.Windows.Forms.RadioButton
        Me.NUD_SogliaT_Temp_NTC = New System.Windows.Forms.NumericUpDown
        Me.CB_SogliaT_PT1 = New System.Windows.Forms.CheckBox
        Me.NUD_SogliaT_IndRif = New System.Windows.Forms.NumericUpDown
        Me.Label24 = New System.Windows.Forms.Label
        Me.NUD_SogliaT_Isteresi = New System.Windows.Forms.NumericUpDown
        Me.Label193 = New System.Windows.Forms.Label
        Me.Label_SogliaTemp = New System.Windows.Forms.Label
        Me.DUD_C_SogliaT = New System.Windows.Forms.DomainUpDown
        Me.Panel_Out = New System.Windows.Forms.Panel
        Me.ButtonOut_M = New System.Windows.Forms.Button
        Me.Label40 = New System.Windows.Forms.Label
        Me.ButtonOut_A = New System.Windows.Forms.Button
        Me.Out_P1 = New System.Windows.Forms.Label
        Me.ButtonOut_L = New System.Windows.Forms.Button
        Me.Out_4_20mA = New System.Windows.Forms.Label
        Me.ButtonOut_S = New System.Windows.Forms.Button
        Me.Out_V1 = New System.Windows.Forms.Label
        Me.ButtonOut_I = New System.Windows.Forms.Button
        Me.Out_PM = New System.Windows.Forms.Label
        Me.Out_0_10V = New System.Windows.Forms.Label
        Me.Out_V2 = New System.Windows.Forms.Label
        Me.Out_P2 = New System.Windows.Forms.Label
        Me.TP3 = New System.Windows.Forms.TabPage
        Me.GB1 = New System.Windows.Forms.GroupBox
        Me.GroupBox_SetDataOra = New System.Windows.Forms.GroupBox
        Me.Label284 = New System.Windows.Forms.Label
        Me.Label283 = New System.Windows.Forms.Label
        Me.CB_Ora = New System.Windows.Forms.CheckBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.Button_Refresh = New System.Windows.Forms.Button
        Me.Label_H_IE = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.DUD_Stagione = New System.Windows.Forms.DomainUpDown
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label_H_FI = New System.Windows.Forms.Label
        Me.CB_Stagione = New System.Windows.Forms.CheckBox
        Me.Label_H_FE = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.DTP_DataOra_PC = New System.Windows.Forms.DateTimePicker
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label_H_II = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.DTP_IE = New System.Windows.Forms.DateTimePicker
        Me.DTP_II = New System.Windows.Forms.DateTimePicker
        Me.DTP_FI = New System.Windows.Forms.DateTimePicker
        Me.DTP_FE = New System.Windows.Forms.DateTimePicker
        Me.LabelDataOraScheda = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.ButtonClock_L = New System.Windows.Forms.Button
        Me.ButtonClock_I = New System.Windows.Forms.Button
        Me.ButtonInvia = New System.Windows.Forms.Button
        Me.ButtonLeggi = New System.Windows.Forms.Button
        Me.StatusStrip3 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Label545 = New System.Windows.Forms.Label
        Me.StatusStrip2 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Label546 = New System.Windows.Forms.Label
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.LabelP1 = New System.Windows.Forms.Label
        Me.LabelCP14 = New System.Windows.Forms.Label
        Me.LabelCP21 = New System.Windows.Forms.Label
        Me.LabelCP7 = New System.Windows.Forms.Label
        Me.LabelCP13 = New System.Windows.Forms.Label
        Me.LabelCP12 = New System.Windows.Forms.Label
        Me.LabelCP6 = New System.Windows.Forms.Label
        Me.LabelCP5 = New System.Windows.Forms.Label
        Me.LabelCP15 = New System.Windows.Forms.Label
        Me.LabelCP19 = New System.Windows.Forms.Label
        Me.LabelCP18 = New System.Windows.Forms.Label
        Me.LabelCP17 = New System.Windows.Forms.Label
        Me.LabelCP16 = New System.Windows.Forms.Label
        Me.LabelCP11 = New System.Windows.Forms.Label
        Me.LabelCP10 = New System.Windows.Forms.Label
        Me.LabelCP9 = New System.Windows.Forms.Label
        Me.LabelCP8 = New System.Windows.Forms.Label
        Me.LabelCP4 = New System.Windows.Forms.Label
        Me.LabelCP3 = New System.Windows.Forms.Label
        Me.LabelCP2 = New System.Windows.Forms.Label
        Me.LabelCP20 = New System.Windows.Forms.Label
        Me.LabelCP1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.P21 = New System.Windows.Forms.Panel
        Me.P14 = New System.Windows.Forms.Panel
        Me.P7 = New System.Windows.Forms.Panel
        Me.P15 = New System.Windows.Forms.Panel
        Me.P16 = New System.Windows.Forms.Panel
        Me.P20 = New System.Windows.Forms.Panel
        Me.P17 = New System.Windows.Forms.Panel
        Me.P19 = New System.Windows.Forms.Panel
        Me.P18 = New System.Windows.Forms.Panel
        Me.P8 = New System.Windows.Forms.Panel
        Me.P9 = New System.Windows.Forms.Panel
        Me.P13 = New System.Windows.Forms.Panel
        Me.P10 = New System.Windows.Forms.Panel
        Me.P12 = New System.Windows.Forms.Panel
        Me.P11 = New System.Windows.Forms.Panel
        Me.P1 = New System.Windows.Forms.Panel
        Me.P2 = New System.Windows.Forms.Panel
        Me.P6 = New System.Windows.Forms.Panel
        Me.P3 = New System.Windows.Forms.Panel
        Me.P5 = New System.Windows.Forms.Panel
        Me.P4 = New System.Windows.Forms.Panel
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.myPB = New lorvaDex.MyPB
        Me.GroupBoxFW = New System.Windows.Forms.GroupBox
        Me.Label630 = New System.Windows.Forms.Label
        Me.ButtonInviaFW = New System.Windows.Forms.Button
        Me.LabelFWN = New System.Windows.Forms.Label
        Me.ButtonSelectFW = New System.Windows.Forms.Button
        Me.P_ChangeSlave = New System.Windows.Forms.Panel
        Me.TB_NS = New System.Windows.Forms.TextBox
        Me.Button_First = New System.Windows.Forms.Button
        Me.Button_Previous = New System.Windows.Forms.Button
        Me.Button_Last = New System.Windows.Forms.Button
        Me.Button_Next = New System.Windows.Forms.Button
        Me.LabelStatusID = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.TimerCD = New System.Windows.Forms.Timer(Me.components)
        Me.TimerMonitor = New System.Windows.Forms.Timer(Me.components)
        Me.TimerDataOra = New System.Windows.Forms.Timer(Me.components)
        Me.TimerForzatura = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SaveFileDialogCFG = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialogCFG = New System.Windows.Forms.OpenFileDialog
        Me.TabGestioneImpiantoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabStatoGestioneImpiantoTableAdapter = New lorvaDex.DatabaseDataSetTableAdapters.TabStatoGestioneImpiantoTableAdapter
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.GIFW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.GroupBoxS.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GB_R.SuspendLayout()
        Me.GB_I.SuspendLayout()
        CType(Me.NUD_OFFSET_NTC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_OFFSET_PT3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_OFFSET_PT2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_OFFSET_PT1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P_RB1.SuspendLayout()
        Me.P_RB5.SuspendLayout()
        Me.P_RB4.SuspendLayout()
        Me.P_RB3.SuspendLayout()
        Me.P_RB2.SuspendLayout()
        CType(Me.NUD1_MIN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD1_MAX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD2_MIN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD2_MAX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_U.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel_Forz_OC1.SuspendLayout()
        Me.Panel_Forz_OC2.SuspendLayout()
        CType(Me.NUD_Forz_0_10V, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Forz_4_20mA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_G.SuspendLayout()
        Me.GB_Rec.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.PanelStop.SuspendLayout()
        CType(Me.DGV_R, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabStatoGestioneImpiantoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageAlm.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GB_A.SuspendLayout()
        Me.StatusStrip5.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.PA4.SuspendLayout()
        Me.PA2.SuspendLayout()
        Me.PA3.SuspendLayout()
        CType(Me.NUD_A_R6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PA1.SuspendLayout()
        CType(Me.NUD_A_R5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_R4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_R3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_R2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_R1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Panel_Cons_Allarme.SuspendLayout()
        Me.Panel_Cons_PropN.SuspendLayout()
        Me.Pnl_Out_Prop_Bririzo.SuspendLayout()
        CType(Me.NUD_Out_Prop_Bririzo_ModMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Out_Prop_Bririzo_ModMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Out_Prop_Bririzo_OutMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Out_Prop_Bririzo_OutMin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Cons_Mod.SuspendLayout()
        Me.Pnl_OutMod.SuspendLayout()
        CType(Me.NUD_OutMod_ModStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_OutMod_DiffMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_OutMod_DiffMin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Cons_ValvMix.SuspendLayout()
        Me.Pnl_OutValvMix.SuspendLayout()
        CType(Me.NUD__OutValvMix_C_TCR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD__OutValvMix_C_TCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD__OutValvMix_F_TCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD__OutValvMix_F_TCR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD__OutValvMix_C_PFR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_OutValvMix_PerCamp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD__OutValvMix_F_LMinC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_OutValvMix_DiffCald, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD__OutValvMix_F_PFR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_OutValvMix_PidD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD__OutValvMix_C_PFC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD__OutValvMix_C_LMaxC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD__OutValvMix_F_LMaxC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_OutValvMix_PidI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD__OutValvMix_F_PFC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_OutValvMix_3pt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD__OutValvMix_C_LMinC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_OutValvMix_PidP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_OutValvMix_Corsa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Cons_DGT.SuspendLayout()
        Me.Pnl_InputDGT.SuspendLayout()
        CType(Me.NUD_IndRif_DGT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Cons_PropAn.SuspendLayout()
        Me.Pnl_Out_Prop_In_An.SuspendLayout()
        CType(Me.NUD_Out_Prop_In_An_DeltaMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Out_Prop_In_An_DeltaMin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Cons_Gen.SuspendLayout()
        Me.Panel69.SuspendLayout()
        CType(Me.NUD_CG_IstDisatt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_CG_IstAtt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Cons_SogliaAn.SuspendLayout()
        Me.Pnl_SogliaSgnAn.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.NUD_SogliaSgnAn_ValLim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_SogliaSgnAn_Isteresi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Cons_RichiestaN.SuspendLayout()
        Me.Pnl_OutBririzo.SuspendLayout()
        CType(Me.NUD_OutBririzo_max, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_OutBririzo_min, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Cons_DeltaT.SuspendLayout()
        Me.Pnl_DeltaT.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.NUD_DeT_Diff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_DeT_Isteresi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Cons_SogliaT.SuspendLayout()
        Me.Pnl_SogliaT.SuspendLayout()
        Me.Panel_ST_EXT.SuspendLayout()
        CType(Me.NUD_SogliaT_Temp_EXT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.Panel_ST_PT1_E.SuspendLayout()
        CType(Me.NUD_SogliaT_Temp_PT1_E, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_ST_PT2_E.SuspendLayout()
        CType(Me.NUD_SogliaT_Temp_PT2_E, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_ST_PT3_E.SuspendLayout()
        CType(Me.NUD_SogliaT_Temp_PT3_E, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_ST_NTC_E.SuspendLayout()
        CType(Me.NUD_SogliaT_Temp_NTC_E, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.Panel_ST_PT1.SuspendLayout()
        CType(Me.NUD_SogliaT_Temp_PT1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_ST_PT2.SuspendLayout()
        CType(Me.NUD_SogliaT_Temp_PT2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_ST_PT3.SuspendLayout()
        CType(Me.NUD_SogliaT_Temp_PT3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_ST_NTC.SuspendLayout()
        CType(Me.NUD_SogliaT_Temp_NTC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_SogliaT_IndRif, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_SogliaT_Isteresi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Out.SuspendLayout()
        Me.TP3.SuspendLayout()
        Me.GB1.SuspendLayout()
        Me.GroupBox_SetDataOra.SuspendLayout()
        Me.StatusStrip3.SuspendLayout()
        Me.StatusStrip2.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        Me.GroupBoxFW.SuspendLayout()
        Me.P_ChangeSlave.SuspendLayout()
        CType(Me.TabGestioneImpiantoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPageAlm)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TP3)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Location = New System.Drawing.Point(12, 26)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1185, 607)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Lavender
        Me.TabPage1.Controls.Add(Me.GIFW)
        Me.TabPage1.Controls.Add(Me.Panel8)
        Me.TabPage1.Controls.Add(Me.GroupBoxS)
        Me.TabPage1.Controls.Add(Me.GB_Rec)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1177, 581)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Tag = "1"
        Me.TabPage1.Text = "CONFIGURAZIONE GENERALE"
        '
        'GIFW
        '
        Me.GIFW.Image = CType(resources.GetObject("GIFW.Image"), System.Drawing.Image)
        Me.GIFW.Location = New System.Drawing.Point(-314, 132)
        Me.GIFW.Name = "GIFW"
        Me.GIFW.Size = New System.Drawing.Size(317, 317)
        Me.GIFW.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.GIFW.TabIndex = 651
        Me.GIFW.TabStop = False
        Me.GIFW.Visible = False
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.Controls.Add(Me.B_Restart)
        Me.Panel8.Controls.Add(Me.ButtonSF)
        Me.Panel8.Controls.Add(Me.ButtonM)
        Me.Panel8.Controls.Add(Me.ButtonOF)
        Me.Panel8.Controls.Add(Me.ButtonL)
        Me.Panel8.Controls.Add(Me.ButtonI)
        Me.Panel8.Controls.Add(Me.Button_Monitor)
        Me.Panel8.Controls.Add(Me.ButtonA)
        Me.Panel8.Controls.Add(Me.LabelM)
        Me.Panel8.Controls.Add(Me.ButtonS)
        Me.Panel8.Location = New System.Drawing.Point(14, 527)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(977, 41)
        Me.Panel8.TabIndex = 634
        '
        'B_Restart
        '
        Me.B_Restart.AutoEllipsis = True
        Me.B_Restart.BackColor = System.Drawing.Color.White
        Me.B_Restart.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Restart.Image = CType(resources.GetObject("B_Restart.Image"), System.Drawing.Image)
        Me.B_Restart.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B_Restart.Location = New System.Drawing.Point(552, 10)
        Me.B_Restart.Name = "B_Restart"
        Me.B_Restart.Size = New System.Drawing.Size(90, 22)
        Me.B_Restart.TabIndex = 649
        Me.B_Restart.Tag = ""
        Me.B_Restart.Text = "RESTART"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()
        InitializeComponentPart12()
        InitializeComponentPart13()
    End Sub

End Class
