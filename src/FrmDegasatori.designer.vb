Partial Class FrmDegasatori
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTipPar = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label482 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label_Commissioning = New System.Windows.Forms.Label
        Me.Label_BoilerSN = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.LabelF_V1A = New System.Windows.Forms.Label
        Me.LabelF_V1B = New System.Windows.Forms.Label
        Me.LabelF_V2A = New System.Windows.Forms.Label
        Me.LabelF_V2B = New System.Windows.Forms.Label
        Me.LabelF_V3A = New System.Windows.Forms.Label
        Me.LabelF_V3B = New System.Windows.Forms.Label
        Me.LabelF_OC1 = New System.Windows.Forms.Label
        Me.LabelF_OC2 = New System.Windows.Forms.Label
        Me.LabelF_OT1 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.BFstart = New System.Windows.Forms.Button
        Me.BFstop = New System.Windows.Forms.Button
        Me.DomainUpDown1 = New System.Windows.Forms.DomainUpDown
        Me.DomainUpDown2 = New System.Windows.Forms.DomainUpDown
        Me.DomainUpDown3 = New System.Windows.Forms.DomainUpDown
        Me.DomainUpDown4 = New System.Windows.Forms.DomainUpDown
        Me.DomainUpDown5 = New System.Windows.Forms.DomainUpDown
        Me.DomainUpDown6 = New System.Windows.Forms.DomainUpDown
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.LabelF_IC1 = New System.Windows.Forms.Label
        Me.LabelF_IC2 = New System.Windows.Forms.Label
        Me.LabelF_IC3 = New System.Windows.Forms.Label
        Me.LabelF_PT1 = New System.Windows.Forms.Label
        Me.LabelF_PT2 = New System.Windows.Forms.Label
        Me.LabelF_PT3 = New System.Windows.Forms.Label
        Me.LabelF_PT4 = New System.Windows.Forms.Label
        Me.LabelF_PT5 = New System.Windows.Forms.Label
        Me.LabelF_PT6 = New System.Windows.Forms.Label
        Me.LabelF_PT7 = New System.Windows.Forms.Label
        Me.LabelF_PT8 = New System.Windows.Forms.Label
        Me.LabelF_PT9 = New System.Windows.Forms.Label
        Me.LabelF_PT10 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.LabelT57 = New lorvaDex.LabelT
        Me.LabelT56 = New lorvaDex.LabelT
        Me.LabelT55 = New lorvaDex.LabelT
        Me.LabelT54 = New lorvaDex.LabelT
        Me.NumericUpDownT1 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT134 = New lorvaDex.NumericUpDownT
        Me.LabelT91 = New lorvaDex.LabelT
        Me.LabelT90 = New lorvaDex.LabelT
        Me.LabelT89 = New lorvaDex.LabelT
        Me.LabelT88 = New lorvaDex.LabelT
        Me.LabelT87 = New lorvaDex.LabelT
        Me.LabelT86 = New lorvaDex.LabelT
        Me.LabelT85 = New lorvaDex.LabelT
        Me.LabelT84 = New lorvaDex.LabelT
        Me.LabelT82 = New lorvaDex.LabelT
        Me.LabelT81 = New lorvaDex.LabelT
        Me.LabelT80 = New lorvaDex.LabelT
        Me.LabelT79 = New lorvaDex.LabelT
        Me.LabelT78 = New lorvaDex.LabelT
        Me.LabelT77 = New lorvaDex.LabelT
        Me.LabelT76 = New lorvaDex.LabelT
        Me.LabelT75 = New lorvaDex.LabelT
        Me.LabelT74 = New lorvaDex.LabelT
        Me.LabelT73 = New lorvaDex.LabelT
        Me.LabelT72 = New lorvaDex.LabelT
        Me.LabelT71 = New lorvaDex.LabelT
        Me.LabelT70 = New lorvaDex.LabelT
        Me.LabelT69 = New lorvaDex.LabelT
        Me.LabelT68 = New lorvaDex.LabelT
        Me.LabelT67 = New lorvaDex.LabelT
        Me.LabelT66 = New lorvaDex.LabelT
        Me.LabelT65 = New lorvaDex.LabelT
        Me.LabelT64 = New lorvaDex.LabelT
        Me.LabelT63 = New lorvaDex.LabelT
        Me.LabelT62 = New lorvaDex.LabelT
        Me.LabelT61 = New lorvaDex.LabelT
        Me.LabelT60 = New lorvaDex.LabelT
        Me.LabelT59 = New lorvaDex.LabelT
        Me.LabelT58 = New lorvaDex.LabelT
        Me.NumericUpDownT2 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT24 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT23 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT22 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT21 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT14 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT234 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT233 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT192 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT191 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT190 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT145 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT39 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT38 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT37 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT36 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT35 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT251 = New lorvaDex.NumericUpDownT
        Me.LabelT92 = New lorvaDex.LabelT
        Me.NumericUpDownT55 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT54 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT53 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT52 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT51 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT50 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT49 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT48 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT47 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT46 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT45 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT44 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT43 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT42 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT41 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT40 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT65 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT64 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT63 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT62 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT61 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT60 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT59 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT58 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT57 = New lorvaDex.NumericUpDownT
        Me.LabelT93 = New lorvaDex.LabelT
        Me.LabelT5 = New lorvaDex.LabelT
        Me.LabelT2 = New lorvaDex.LabelT
        Me.LabelT4 = New lorvaDex.LabelT
        Me.LabelT21 = New lorvaDex.LabelT
        Me.LabelT1 = New lorvaDex.LabelT
        Me.LabelT3 = New lorvaDex.LabelT
        Me.LabelT10 = New lorvaDex.LabelT
        Me.LabelT9 = New lorvaDex.LabelT
        Me.LabelT8 = New lorvaDex.LabelT
        Me.LabelT7 = New lorvaDex.LabelT
        Me.LabelT6 = New lorvaDex.LabelT
        Me.LabelT32 = New lorvaDex.LabelT
        Me.LabelT47 = New lorvaDex.LabelT
        Me.LabelT43 = New lorvaDex.LabelT
        Me.LabelT44 = New lorvaDex.LabelT
        Me.LabelT41 = New lorvaDex.LabelT
        Me.LabelT42 = New lorvaDex.LabelT
        Me.LabelT39 = New lorvaDex.LabelT
        Me.LabelT40 = New lorvaDex.LabelT
        Me.LabelT37 = New lorvaDex.LabelT
        Me.LabelT38 = New lorvaDex.LabelT
        Me.LabelT35 = New lorvaDex.LabelT
        Me.LabelT36 = New lorvaDex.LabelT
        Me.LabelT33 = New lorvaDex.LabelT
        Me.LabelT34 = New lorvaDex.LabelT
        Me.LabelT30 = New lorvaDex.LabelT
        Me.LabelT31 = New lorvaDex.LabelT
        Me.LabelT28 = New lorvaDex.LabelT
        Me.LabelT29 = New lorvaDex.LabelT
        Me.LabelT26 = New lorvaDex.LabelT
        Me.LabelT27 = New lorvaDex.LabelT
        Me.LabelT24 = New lorvaDex.LabelT
        Me.LabelT25 = New lorvaDex.LabelT
        Me.LabelT22 = New lorvaDex.LabelT
        Me.LabelT23 = New lorvaDex.LabelT
        Me.LabelT19 = New lorvaDex.LabelT
        Me.LabelT20 = New lorvaDex.LabelT
        Me.LabelT17 = New lorvaDex.LabelT
        Me.LabelT18 = New lorvaDex.LabelT
        Me.LabelT15 = New lorvaDex.LabelT
        Me.LabelT16 = New lorvaDex.LabelT
        Me.LabelT13 = New lorvaDex.LabelT
        Me.LabelT14 = New lorvaDex.LabelT
        Me.LabelT11 = New lorvaDex.LabelT
        Me.LabelT12 = New lorvaDex.LabelT
        Me.LabelT295 = New lorvaDex.LabelT
        Me.LabelT83 = New lorvaDex.LabelT
        Me.LabelT53 = New lorvaDex.LabelT
        Me.LabelT52 = New lorvaDex.LabelT
        Me.LabelT51 = New lorvaDex.LabelT
        Me.LabelT50 = New lorvaDex.LabelT
        Me.LabelT49 = New lorvaDex.LabelT
        Me.LabelT48 = New lorvaDex.LabelT
        Me.LabelT46 = New lorvaDex.LabelT
        Me.LabelT45 = New lorvaDex.LabelT
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.Label735 = New System.Windows.Forms.Label
        Me.Label736 = New System.Windows.Forms.Label
        Me.Label737 = New System.Windows.Forms.Label
        Me.Label738 = New System.Windows.Forms.Label
        Me.Label739 = New System.Windows.Forms.Label
        Me.Label740 = New System.Windows.Forms.Label
        Me.Label741 = New System.Windows.Forms.Label
        Me.Label742 = New System.Windows.Forms.Label
        Me.Label743 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.Tab_Service = New System.Windows.Forms.TabPage
        Me.TabControl_SER = New System.Windows.Forms.TabControl
        Me.TabPage_Sistema = New System.Windows.Forms.TabPage
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.L_MB = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.L_IB2 = New System.Windows.Forms.Label
        Me.L_IB1 = New System.Windows.Forms.Label
        Me.Label_CD = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.L_FWB = New System.Windows.Forms.Label
        Me.Label245 = New System.Windows.Forms.Label
        Me.TabPage_Forzature = New System.Windows.Forms.TabPage
        Me.PanelForz1 = New System.Windows.Forms.Panel
        Me.PanelForz2 = New System.Windows.Forms.Panel
        Me.Label494 = New System.Windows.Forms.Label
        Me.DTPF = New System.Windows.Forms.DateTimePicker
        Me.Tab_Generali = New System.Windows.Forms.TabPage
        Me.TabControl_GEN = New System.Windows.Forms.TabControl
        Me.TabPage_Ingressi = New System.Windows.Forms.TabPage
        Me.NumericUpDownT20 = New lorvaDex.NumericUpDownT
        Me.Label22 = New System.Windows.Forms.Label
        Me.NumericUpDownT19 = New lorvaDex.NumericUpDownT
        Me.Label21 = New System.Windows.Forms.Label
        Me.NumericUpDownT18 = New lorvaDex.NumericUpDownT
        Me.Label20 = New System.Windows.Forms.Label
        Me.NumericUpDownT17 = New lorvaDex.NumericUpDownT
        Me.Label19 = New System.Windows.Forms.Label
        Me.NumericUpDownT16 = New lorvaDex.NumericUpDownT
        Me.Label18 = New System.Windows.Forms.Label
        Me.NumericUpDownT15 = New lorvaDex.NumericUpDownT
        Me.Label671 = New System.Windows.Forms.Label
        Me.NumericUpDownT13 = New lorvaDex.NumericUpDownT
        Me.Label16 = New System.Windows.Forms.Label
        Me.NumericUpDownT32 = New lorvaDex.NumericUpDownT
        Me.Label666 = New System.Windows.Forms.Label
        Me.TabPage_Uscite = New System.Windows.Forms.TabPage
        Me.NumericUpDownT34 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT33 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT31 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT30 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT29 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT28 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT27 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT26 = New lorvaDex.NumericUpDownT
        Me.NumericUpDownT25 = New lorvaDex.NumericUpDownT
        Me.TabPage_Porte = New System.Windows.Forms.TabPage
        Me.TabPage_ScaleOffset = New System.Windows.Forms.TabPage
        Me.Tab_Operativi = New System.Windows.Forms.TabPage
        Me.TabControl_OPE = New System.Windows.Forms.TabControl
        Me.TabPage_ConfDegasatore = New System.Windows.Forms.TabPage
        Me.NumericUpDownT56 = New lorvaDex.NumericUpDownT
        Me.TabPage_ConfAllarmi = New System.Windows.Forms.TabPage
        Me.Tab_Informazione = New System.Windows.Forms.TabPage
        Me.TabControl_INF = New System.Windows.Forms.TabControl
        Me.TabPage_StatoIngressi = New System.Windows.Forms.TabPage
        Me.TabPage_StatoUscite = New System.Windows.Forms.TabPage
        Me.TabPage_Allarmi = New System.Windows.Forms.TabPage
        Me.Label642 = New System.Windows.Forms.Label
        Me.TabPage_StoricoAllarmi = New System.Windows.Forms.TabPage
        Me.TabPage_Contatori = New System.Windows.Forms.TabPage
        Me.Tab_Firmware = New System.Windows.Forms.TabPage
        Me.GroupBoxFW = New System.Windows.Forms.GroupBox
        Me.Label630 = New System.Windows.Forms.Label
        Me.ButtonInviaFW = New System.Windows.Forms.Button
        Me.LabelFWN = New System.Windows.Forms.Label
        Me.ButtonSelectFW = New System.Windows.Forms.Button
        Me.PanelButton = New System.Windows.Forms.Panel
        Me.ButtonL = New System.Windows.Forms.Button
        Me.ButtonOF = New System.Windows.Forms.Button
        Me.ButtonM = New System.Windows.Forms.Button
        Me.ButtonSF = New System.Windows.Forms.Button
        Me.ButtonA = New System.Windows.Forms.Button
        Me.ButtonIsel = New System.Windows.Forms.Button
        Me.ButtonS = New System.Windows.Forms.Button
        Me.ButtonIall = New System.Windows.Forms.Button
        Me.CheckBoxMonitor = New System.Windows.Forms.CheckBox
        Me.TimerF2 = New System.Windows.Forms.Timer(Me.components)
        Me.DatabaseDataSet = New lorvaDex.DatabaseDataSet
        Me.OpenFileDialogCFG = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialogCFG = New System.Windows.Forms.SaveFileDialog
        Me.TimerFW = New System.Windows.Forms.Timer(Me.components)
        Me.myPB = New lorvaDex.MyPB
        Me.TimerAutoRead = New System.Windows.Forms.Timer(Me.components)
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT234, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT233, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT251, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT57, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.Tab_Service.SuspendLayout()
        Me.TabControl_SER.SuspendLayout()
        Me.TabPage_Sistema.SuspendLayout()
        Me.TabPage_Forzature.SuspendLayout()
        Me.PanelForz1.SuspendLayout()
        Me.PanelForz2.SuspendLayout()
        Me.Tab_Generali.SuspendLayout()
        Me.TabControl_GEN.SuspendLayout()
        Me.TabPage_Ingressi.SuspendLayout()
        CType(Me.NumericUpDownT20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_Uscite.SuspendLayout()
        CType(Me.NumericUpDownT34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownT25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_Porte.SuspendLayout()
        Me.TabPage_ScaleOffset.SuspendLayout()
        Me.Tab_Operativi.SuspendLayout()
        Me.TabControl_OPE.SuspendLayout()
        Me.TabPage_ConfDegasatore.SuspendLayout()
        CType(Me.NumericUpDownT56, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_ConfAllarmi.SuspendLayout()
        Me.Tab_Informazione.SuspendLayout()
        Me.TabControl_INF.SuspendLayout()
        Me.TabPage_StatoIngressi.SuspendLayout()
        Me.TabPage_StatoUscite.SuspendLayout()
        Me.TabPage_Allarmi.SuspendLayout()
        Me.TabPage_Contatori.SuspendLayout()
        Me.Tab_Firmware.SuspendLayout()
        Me.GroupBoxFW.SuspendLayout()
        Me.PanelButton.SuspendLayout()
        CType(Me.DatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(20, 222)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(260, 16)
        Me.Label2.TabIndex = 922
        Me.Label2.Tag = "58"
        Me.Label2.Text = "UNITA VISUALIZZAIONE PRESSIONE"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label2, "01.07")
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(20, 248)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(260, 16)
        Me.Label3.TabIndex = 924
        Me.Label3.Tag = "59"
        Me.Label3.Text = "MODO VISUALIZZAIONE POMPA E VALVOLA"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label3, "01.08")
        '
        'Label17
        '
        Me.Label17.AutoEllipsis = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(20, 92)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 16)
        Me.Label17.TabIndex = 1079
        Me.Label17.Tag = ""
        Me.Label17.Text = "IC3"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label17, "03.01")
        '
        'Label23
        '
        Me.Label23.AutoEllipsis = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(20, 274)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(40, 16)
        Me.Label23.TabIndex = 1093
        Me.Label23.Tag = ""
        Me.Label23.Text = "PT7"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label23, "03.02")
        '
        'Label24
        '
        Me.Label24.AutoEllipsis = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(20, 300)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 16)
        Me.Label24.TabIndex = 1095
        Me.Label24.Tag = ""
        Me.Label24.Text = "PT8"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label24, "03.03")
        '
        'Label25
        '
        Me.Label25.AutoEllipsis = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(20, 326)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(40, 16)
        Me.Label25.TabIndex = 1097
        Me.Label25.Tag = ""
        Me.Label25.Text = "PT9"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label25, "03.04")
        '
        'Label26
        '
        Me.Label26.AutoEllipsis = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(20, 352)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(40, 16)
        Me.Label26.TabIndex = 1099
        Me.Label26.Tag = ""
        Me.Label26.Text = "PT10"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label26, "03.05")
        '
        'Label482
        '
        Me.Label482.AutoEllipsis = True
        Me.Label482.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label482.ForeColor = System.Drawing.Color.Black
        Me.Label482.Location = New System.Drawing.Point(20, 39)
        Me.Label482.Name = "Label482"
        Me.Label482.Size = New System.Drawing.Size(90, 16)
        Me.Label482.TabIndex = 1082
        Me.Label482.Tag = "76"
        Me.Label482.Text = "RS1"
        Me.Label482.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label482, "04.01")
        '
        'Label27
        '
        Me.Label27.AutoEllipsis = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(20, 66)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(90, 16)
        Me.Label27.TabIndex = 1092
        Me.Label27.Tag = "77"
        Me.Label27.Text = "Indirizzo"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label27, "04.02")
        '
        'Label28
        '
        Me.Label28.AutoEllipsis = True
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(20, 92)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(90, 16)
        Me.Label28.TabIndex = 1093
        Me.Label28.Tag = "78"
        Me.Label28.Text = "Baud rate"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label28, "04.03")
        '
        'Label29
        '
        Me.Label29.AutoEllipsis = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(20, 118)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(90, 16)
        Me.Label29.TabIndex = 1094
        Me.Label29.Tag = "79"
        Me.Label29.Text = "Data bit"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label29, "04.04")
        '
        'Label30
        '
        Me.Label30.AutoEllipsis = True
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(20, 144)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(90, 16)
        Me.Label30.TabIndex = 1095
        Me.Label30.Tag = "80"
        Me.Label30.Text = "Parità"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label30, "04.05")
        '
        'Label31
        '
        Me.Label31.AutoEllipsis = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(20, 170)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(90, 16)
        Me.Label31.TabIndex = 1096
        Me.Label31.Tag = "81"
        Me.Label31.Text = "Bit stop"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label31, "04.06")
        '
        'Label69
        '
        Me.Label69.AutoEllipsis = True
        Me.Label69.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(20, 41)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(310, 16)
        Me.Label69.TabIndex = 508
        Me.Label69.Tag = "86"
        Me.Label69.Text = "OFFSET TEMPERATURA SONDA DEGASATORE (°C)"
        Me.ToolTipPar.SetToolTip(Me.Label69, "05.01")
        '
        'Label32
        '
        Me.Label32.AutoEllipsis = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(20, 67)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(310, 16)
        Me.Label32.TabIndex = 510
        Me.Label32.Tag = "87"
        Me.Label32.Text = "OFFSET TEMPERATURA SONDA VASO CONDENSE (°C)"
        Me.ToolTipPar.SetToolTip(Me.Label32, "05.02")
        '
        'Label33
        '
        Me.Label33.AutoEllipsis = True
        Me.Label33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(20, 93)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(310, 16)
        Me.Label33.TabIndex = 512
        Me.Label33.Tag = "88"
        Me.Label33.Text = "VALORE PRESSIONE DEGASATORE A 4 MA (BAR)"
        Me.ToolTipPar.SetToolTip(Me.Label33, "05.03")
        '
        'Label34
        '
        Me.Label34.AutoEllipsis = True
        Me.Label34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(20, 119)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(310, 16)
        Me.Label34.TabIndex = 514
        Me.Label34.Tag = "89"
        Me.Label34.Text = "VALORE PRESSIONE DEGASATORE A 20 MA (BAR)"
        Me.ToolTipPar.SetToolTip(Me.Label34, "05.04")
        '
        'Label35
        '
        Me.Label35.AutoEllipsis = True
        Me.Label35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(20, 145)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(310, 16)
        Me.Label35.TabIndex = 516
        Me.Label35.Tag = "90"
        Me.Label35.Text = "VALORE PRESSIONE DEGASATORE A 4 MA (PSI)"
        Me.ToolTipPar.SetToolTip(Me.Label35, "05.05")
        '
        'Label36
        '
        Me.Label36.AutoEllipsis = True
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(20, 171)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(310, 16)
        Me.Label36.TabIndex = 518
        Me.Label36.Tag = "91"
        Me.Label36.Text = "VALORE PRESSIONE DEGASATORE A 20 MA (PSI)"
        Me.ToolTipPar.SetToolTip(Me.Label36, "05.06")
        '
        'Label37
        '
        Me.Label37.AutoEllipsis = True
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(20, 40)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(330, 16)
        Me.Label37.TabIndex = 926
        Me.Label37.Tag = "96"
        Me.Label37.Text = "FUNZIONAMENTO DEGASATORE"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label37, "06.01")
        '
        'Label38
        '
        Me.Label38.AutoEllipsis = True
        Me.Label38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(20, 66)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(330, 16)
        Me.Label38.TabIndex = 942
        Me.Label38.Tag = "97"
        Me.Label38.Text = "TEMPERATURA MASSIMA DEGASATORE (°C)"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label38, "06.02")
        '
        'Label39
        '
        Me.Label39.AutoEllipsis = True
        Me.Label39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(20, 92)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(330, 16)
        Me.Label39.TabIndex = 943
        Me.Label39.Tag = "98"
        Me.Label39.Text = "PRESSIONE MASSIMA DEL DEGASATORE (BAR)"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label39, "06.03")
        '
        'Label40
        '
        Me.Label40.AutoEllipsis = True
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(20, 118)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(330, 16)
        Me.Label40.TabIndex = 945
        Me.Label40.Tag = "99"
        Me.Label40.Text = "PRESSIONE MASSIMA DEL DEGASATORE (PSI)"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label40, "06.04")
        '
        'Label41
        '
        Me.Label41.AutoEllipsis = True
        Me.Label41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(20, 144)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(330, 16)
        Me.Label41.TabIndex = 947
        Me.Label41.Tag = "100"
        Me.Label41.Text = "SETPOINT TEMPERATURA DEGASATORE (°C)"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label41, "06.05")
        '
        'Label42
        '
        Me.Label42.AutoEllipsis = True
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(20, 170)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(330, 16)
        Me.Label42.TabIndex = 949
        Me.Label42.Tag = "101"
        Me.Label42.Text = "DIFFERENZIALE SETPOINT TEMPERATURA DEGASATORE (°C)"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label42, "06.06")
        '
        'Label43
        '
        Me.Label43.AutoEllipsis = True
        Me.Label43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(20, 196)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(330, 16)
        Me.Label43.TabIndex = 951
        Me.Label43.Tag = "102"
        Me.Label43.Text = "INTERVALLO PROPORZIONALE TEMPERATURA DEGASATORE (°C)"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label43, "06.07")
        '
        'Label44
        '
        Me.Label44.AutoEllipsis = True
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(20, 222)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(330, 16)
        Me.Label44.TabIndex = 953
        Me.Label44.Tag = "103"
        Me.Label44.Text = "SETPOINT PRESSIONE DEGASATORE (BAR)"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label44, "06.08")
        '
        'Label45
        '
        Me.Label45.AutoEllipsis = True
        Me.Label45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(20, 248)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(330, 16)
        Me.Label45.TabIndex = 955
        Me.Label45.Tag = "104"
        Me.Label45.Text = "DIFFERENZIALE SETPOINT PRESSIONE DEGASATORE (BAR)"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label45, "06.09")
        '
        'Label46
        '
        Me.Label46.AutoEllipsis = True
        Me.Label46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(20, 273)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(330, 16)
        Me.Label46.TabIndex = 957
        Me.Label46.Tag = "105"
        Me.Label46.Text = "BANDA PROPORZIONALE CONTROLLO TEMPERATURA DEGASATORE (BAR)"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label46, "06.10")
        '
        'Label47
        '
        Me.Label47.AutoEllipsis = True
        Me.Label47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(20, 300)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(330, 16)
        Me.Label47.TabIndex = 959
        Me.Label47.Tag = "106"
        Me.Label47.Text = "SETPOINT PRESSIONE DEGASATORE (PSI)"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label47, "06.11")
        '
        'Label48
        '
        Me.Label48.AutoEllipsis = True
        Me.Label48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(20, 326)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(330, 16)
        Me.Label48.TabIndex = 961
        Me.Label48.Tag = "107"
        Me.Label48.Text = "DIFFERENZIALE APERURA VALVOLA PRESSURIZZAZIONE DEGASATORE (PSI)"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label48, "06.12")
        '
        'Label49
        '
        Me.Label49.AutoEllipsis = True
        Me.Label49.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(20, 352)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(330, 16)
        Me.Label49.TabIndex = 963
        Me.Label49.Tag = "108"
        Me.Label49.Text = "BANDA PROPORZIONALE CONTROLLO PRESSIONE DEGASATORE (PSI)"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label49, "06.13")
        '
        'Label50
        '
        Me.Label50.AutoEllipsis = True
        Me.Label50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(20, 378)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(330, 16)
        Me.Label50.TabIndex = 965
        Me.Label50.Tag = "109"
        Me.Label50.Text = "SETPOINT LIVELLO DEGASATORE (%)"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label50, "06.14")
        '
        'Label51
        '
        Me.Label51.AutoEllipsis = True
        Me.Label51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(20, 403)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(330, 16)
        Me.Label51.TabIndex = 967
        Me.Label51.Tag = "110"
        Me.Label51.Text = "DIFFERENZIALE APERURA/PARTENZA VALVOLA/POMPA ALIMENTAZIONE ACQUA DEGASATORE (%)"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label51, "06.15")
        '
        'Label52
        '
        Me.Label52.AutoEllipsis = True
        Me.Label52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(20, 429)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(330, 16)
        Me.Label52.TabIndex = 969
        Me.Label52.Tag = "111"
        Me.Label52.Text = "BANDA PROPORZIONALE CONTROLLO LIVELLO DEGASATORE (%)"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label52, "06.16")
        '
        'Label53
        '
        Me.Label53.AutoEllipsis = True
        Me.Label53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(20, 455)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(330, 16)
        Me.Label53.TabIndex = 971
        Me.Label53.Tag = "112"
        Me.Label53.Text = "DEGASATORE ABILITATO"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label53, "06.17")
        '
        'Label54
        '
        Me.Label54.AutoEllipsis = True
        Me.Label54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(20, 40)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(330, 16)
        Me.Label54.TabIndex = 943
        Me.Label54.Tag = "116"
        Me.Label54.Text = "SOGLIA TEMPERATURA MINIMA DEGASATORE (°C)"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label54, "07.01")
        '
        'Label55
        '
        Me.Label55.AutoEllipsis = True
        Me.Label55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(20, 66)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(330, 16)
        Me.Label55.TabIndex = 945
        Me.Label55.Tag = "117"
        Me.Label55.Text = "SOGLIA TEMPERATURA MASSIMA DEGASATORE (°C)"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label55, "07.02")
        '
        'Label56
        '
        Me.Label56.AutoEllipsis = True
        Me.Label56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(20, 92)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(330, 16)
        Me.Label56.TabIndex = 947
        Me.Label56.Tag = "118"
        Me.Label56.Text = "ISTERESI ALLARMI SOGLIE TEMPERATURA DEGASATORE (°C)"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label56, "07.03")
        '
        'Label57
        '
        Me.Label57.AutoEllipsis = True
        Me.Label57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(20, 118)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(330, 16)
        Me.Label57.TabIndex = 949
        Me.Label57.Tag = "119"
        Me.Label57.Text = "SOGLIA TEMPERATURA MINIMA VASO CONDENSE (°C)"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label57, "07.04")
        '
        'Label58
        '
        Me.Label58.AutoEllipsis = True
        Me.Label58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(20, 144)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(330, 16)
        Me.Label58.TabIndex = 951
        Me.Label58.Tag = "120"
        Me.Label58.Text = "SOGLIA TEMPERATURA MASSIMA VASO CONDENSE (°C)"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label58, "07.05")
        '
        'Label59
        '
        Me.Label59.AutoEllipsis = True
        Me.Label59.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(20, 170)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(330, 16)
        Me.Label59.TabIndex = 953
        Me.Label59.Tag = "121"
        Me.Label59.Text = "ISTERESI ALLARMI SOGLIE TEMPERATURA VASO CONDENSE (°C)"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label59, "07.06")
        '
        'Label60
        '
        Me.Label60.AutoEllipsis = True
        Me.Label60.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(20, 196)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(330, 16)
        Me.Label60.TabIndex = 955
        Me.Label60.Tag = "122"
        Me.Label60.Text = "SOGLIA LIVELLO MINIMO VASO CONDENSE (%)"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
    End Sub
End Class
