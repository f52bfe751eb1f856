Partial Class FrmClima
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label127 = New System.Windows.Forms.Label
        Me.TrackBar2 = New System.Windows.Forms.TrackBar
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.BL8 = New System.Windows.Forms.Button
        Me.Label51 = New System.Windows.Forms.Label
        Me.BL10 = New System.Windows.Forms.Button
        Me.Label39 = New System.Windows.Forms.Label
        Me.DUDT = New System.Windows.Forms.DomainUpDown
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.TB13 = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.NUD16 = New System.Windows.Forms.NumericUpDown
        Me.NUD15 = New System.Windows.Forms.NumericUpDown
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.BL9 = New System.Windows.Forms.Button
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.TrackBar3 = New System.Windows.Forms.TrackBar
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.LB11 = New System.Windows.Forms.Label
        Me.LB2 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.NUD8 = New System.Windows.Forms.NumericUpDown
        Me.NUD7 = New System.Windows.Forms.NumericUpDown
        Me.NUD6 = New System.Windows.Forms.NumericUpDown
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.NUD5 = New System.Windows.Forms.NumericUpDown
        Me.NUD4 = New System.Windows.Forms.NumericUpDown
        Me.NUD3 = New System.Windows.Forms.NumericUpDown
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.BL13 = New System.Windows.Forms.Button
        Me.ButtonS = New System.Windows.Forms.Button
        Me.DUD1 = New System.Windows.Forms.DomainUpDown
        Me.ButtonL = New System.Windows.Forms.Button
        Me.ButtonI = New System.Windows.Forms.Button
        Me.DUD2 = New System.Windows.Forms.DomainUpDown
        Me.LabelDate = New System.Windows.Forms.Label
        Me.DTP1 = New System.Windows.Forms.DateTimePicker
        Me.TB7 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label116 = New System.Windows.Forms.Label
        Me.NUD2 = New System.Windows.Forms.NumericUpDown
        Me.Label117 = New System.Windows.Forms.Label
        Me.NUD1 = New System.Windows.Forms.NumericUpDown
        Me.ButtonA = New System.Windows.Forms.Button
        Me.BL7 = New System.Windows.Forms.Button
        Me.BL6 = New System.Windows.Forms.Button
        Me.BL5 = New System.Windows.Forms.Button
        Me.ButtonM = New System.Windows.Forms.Button
        Me.BL4 = New System.Windows.Forms.Button
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TB10 = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.TrackBar_CI3 = New System.Windows.Forms.TrackBar
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.GroupBox4H = New System.Windows.Forms.GroupBox
        Me.TrackBar_CI3H = New System.Windows.Forms.TrackBar
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.TrackBar_CI2 = New System.Windows.Forms.TrackBar
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.TrackBar_CI1 = New System.Windows.Forms.TrackBar
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.TBI = New System.Windows.Forms.TextBox
        Me.BL2 = New System.Windows.Forms.Button
        Me.TB3 = New System.Windows.Forms.TextBox
        Me.BL3 = New System.Windows.Forms.Button
        Me.BL1 = New System.Windows.Forms.Button
        Me.TB4 = New System.Windows.Forms.TextBox
        Me.TB5 = New System.Windows.Forms.TextBox
        Me.TB6 = New System.Windows.Forms.TextBox
        Me.TB9 = New System.Windows.Forms.TextBox
        Me.TB8 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TP1 = New System.Windows.Forms.TabPage
        Me.P_SS = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.DGV_SS = New System.Windows.Forms.DataGridView
        Me.C_C = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.CI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabSlaveBririzoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatabaseDataSet = New lorvaDex.DatabaseDataSet
        Me.Button2 = New System.Windows.Forms.Button
        Me.TP2 = New System.Windows.Forms.TabPage
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.ButtonMC = New System.Windows.Forms.Button
        Me.LTS = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.LTR = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.L93 = New System.Windows.Forms.Label
        Me.L92 = New System.Windows.Forms.Label
        Me.L94 = New System.Windows.Forms.Label
        Me.L96 = New System.Windows.Forms.Label
        Me.L95 = New System.Windows.Forms.Label
        Me.L91 = New System.Windows.Forms.Label
        Me.L90 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.DUD15 = New System.Windows.Forms.DomainUpDown
        Me.Label75 = New System.Windows.Forms.Label
        Me.NUD14 = New System.Windows.Forms.NumericUpDown
        Me.DTPF = New System.Windows.Forms.DateTimePicker
        Me.BF_ON = New System.Windows.Forms.Button
        Me.DUD17 = New System.Windows.Forms.DomainUpDown
        Me.BF_OFF = New System.Windows.Forms.Button
        Me.CB6 = New System.Windows.Forms.CheckBox
        Me.CB7 = New System.Windows.Forms.CheckBox
        Me.DUD16 = New System.Windows.Forms.DomainUpDown
        Me.DUD14 = New System.Windows.Forms.DomainUpDown
        Me.CB8 = New System.Windows.Forms.CheckBox
        Me.CB10 = New System.Windows.Forms.CheckBox
        Me.CB9 = New System.Windows.Forms.CheckBox
        Me.TA = New System.Windows.Forms.TextBox
        Me.L34 = New System.Windows.Forms.Label
        Me.L37 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.L36 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.ButtonLS = New System.Windows.Forms.Button
        Me.Label96 = New System.Windows.Forms.Label
        Me.L22 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.L20 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.L19 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.L18 = New System.Windows.Forms.Label
        Me.L28 = New System.Windows.Forms.Label
        Me.L17 = New System.Windows.Forms.Label
        Me.L27 = New System.Windows.Forms.Label
        Me.L16 = New System.Windows.Forms.Label
        Me.L26 = New System.Windows.Forms.Label
        Me.L15 = New System.Windows.Forms.Label
        Me.L25 = New System.Windows.Forms.Label
        Me.L14 = New System.Windows.Forms.Label
        Me.L24_1 = New System.Windows.Forms.Label
        Me.L13 = New System.Windows.Forms.Label
        Me.L33 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.L32 = New System.Windows.Forms.Label
        Me.L31 = New System.Windows.Forms.Label
        Me.L30 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.L29 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.L12 = New System.Windows.Forms.Label
        Me.L11 = New System.Windows.Forms.Label
        Me.L10 = New System.Windows.Forms.Label
        Me.L9 = New System.Windows.Forms.Label
        Me.L8 = New System.Windows.Forms.Label
        Me.L7 = New System.Windows.Forms.Label
        Me.L6 = New System.Windows.Forms.Label
        Me.L5 = New System.Windows.Forms.Label
        Me.L4 = New System.Windows.Forms.Label
        Me.L3 = New System.Windows.Forms.Label
        Me.L2 = New System.Windows.Forms.Label
        Me.L1 = New System.Windows.Forms.Label
        Me.TP3 = New System.Windows.Forms.TabPage
        Me.ButtonKL_L = New System.Windows.Forms.Button
        Me.ButtonKL_I = New System.Windows.Forms.Button
        Me.LabelCP14 = New System.Windows.Forms.Label
        Me.LabelCP7 = New System.Windows.Forms.Label
        Me.LabelCP13 = New System.Windows.Forms.Label
        Me.LabelCP12 = New System.Windows.Forms.Label
        Me.LabelCP6 = New System.Windows.Forms.Label
        Me.LabelCP5 = New System.Windows.Forms.Label
        Me.LabelCP11 = New System.Windows.Forms.Label
        Me.LabelCP10 = New System.Windows.Forms.Label
        Me.LabelCP9 = New System.Windows.Forms.Label
        Me.LabelCP8 = New System.Windows.Forms.Label
        Me.LabelCP4 = New System.Windows.Forms.Label
        Me.LabelCP3 = New System.Windows.Forms.Label
        Me.LabelCP2 = New System.Windows.Forms.Label
        Me.LabelCP1 = New System.Windows.Forms.Label
        Me.ButtonKPO_L = New System.Windows.Forms.Button
        Me.ButtonKPO_I = New System.Windows.Forms.Button
        Me.ButtonKM = New System.Windows.Forms.Button
        Me.ButtonKS = New System.Windows.Forms.Button
        Me.ButtonKA = New System.Windows.Forms.Button
        Me.GB_Zona2 = New System.Windows.Forms.GroupBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.DUDZ2 = New System.Windows.Forms.DomainUpDown
        Me.NUD_TC_Est_Z2 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown
        Me.NUD_TC_Inv_Z2 = New System.Windows.Forms.NumericUpDown
        Me.Label165 = New System.Windows.Forms.Label
        Me.Label166 = New System.Windows.Forms.Label
        Me.Label167 = New System.Windows.Forms.Label
        Me.Label168 = New System.Windows.Forms.Label
        Me.Label169 = New System.Windows.Forms.Label
        Me.Label170 = New System.Windows.Forms.Label
        Me.NUD_TR_Est_Z2 = New System.Windows.Forms.NumericUpDown
        Me.NUD_TM_Z2 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown
        Me.NUD_OS_Z2 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.NUD_TR_Inv_Z2 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.ButtonKL = New System.Windows.Forms.Button
        Me.GB_Zona1 = New System.Windows.Forms.GroupBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.DUDZ1 = New System.Windows.Forms.DomainUpDown
        Me.NUD_TC_Est_Z1 = New System.Windows.Forms.NumericUpDown
        Me.NUD_TC_Inv_Z1 = New System.Windows.Forms.NumericUpDown
        Me.Label156 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label158 = New System.Windows.Forms.Label
        Me.Label160 = New System.Windows.Forms.Label
        Me.Label161 = New System.Windows.Forms.Label
        Me.NUD_TR_Est_Z1 = New System.Windows.Forms.NumericUpDown
        Me.NUD_TM_Z1 = New System.Windows.Forms.NumericUpDown
        Me.NUD_OS_Z1 = New System.Windows.Forms.NumericUpDown
        Me.NUD_TR_Inv_Z1 = New System.Windows.Forms.NumericUpDown
        Me.ButtonKI = New System.Windows.Forms.Button
        Me.GB_Generale = New System.Windows.Forms.GroupBox
        Me.DUD_TA = New System.Windows.Forms.DomainUpDown
        Me.NUD_LR_Est = New System.Windows.Forms.NumericUpDown
        Me.NUD_LR_Inv = New System.Windows.Forms.NumericUpDown
        Me.DUD_PO_Inv = New System.Windows.Forms.DomainUpDown
        Me.DUD_PO_Est = New System.Windows.Forms.DomainUpDown
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.DUD_MV = New System.Windows.Forms.DomainUpDown
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.NUD_LC_Est = New System.Windows.Forms.NumericUpDown
        Me.NUD_LC_Inv = New System.Windows.Forms.NumericUpDown
        Me.StatusStrip2 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel23 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Label181 = New System.Windows.Forms.Label
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel22 = New System.Windows.Forms.ToolStripStatusLabel
        Me.LabelP1 = New System.Windows.Forms.Label
        Me.P_SK = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.DGV_SK = New System.Windows.Forms.DataGridView
        Me.ButtonA_Ks = New System.Windows.Forms.Button
        Me.GB_Param = New System.Windows.Forms.GroupBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.ButtonI_Ks = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.P14 = New System.Windows.Forms.Panel
        Me.P7 = New System.Windows.Forms.Panel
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
        Me.TP4 = New System.Windows.Forms.TabPage
        Me.myPB = New lorvaDex.MyPB
        Me.GroupBoxFW = New System.Windows.Forms.GroupBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.ButtonInviaFW = New System.Windows.Forms.Button
        Me.LabelFWN = New System.Windows.Forms.Label
        Me.ButtonSelectFW = New System.Windows.Forms.Button
        Me.P_ChangeSlave = New System.Windows.Forms.Panel
        Me.TB_NS = New System.Windows.Forms.TextBox
        Me.Button_First = New System.Windows.Forms.Button
        Me.Button_Previous = New System.Windows.Forms.Button
        Me.Button_Last = New System.Windows.Forms.Button
        Me.Button_Next = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        CType(Me.NUD16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.NUD8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.NUD5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NUD2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.TrackBar_CI3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4H.SuspendLayout()
        CType(Me.TrackBar_CI3H, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.TrackBar_CI2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.TrackBar_CI1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TP1.SuspendLayout()
        Me.P_SS.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.DGV_SS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabSlaveBririzoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP2.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NUD14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP3.SuspendLayout()
        Me.GB_Zona2.SuspendLayout()
        CType(Me.NUD_TC_Est_Z2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_TC_Inv_Z2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_TR_Est_Z2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_TM_Z2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_OS_Z2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_TR_Inv_Z2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_Zona1.SuspendLayout()
        CType(Me.NUD_TC_Est_Z1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_TC_Inv_Z1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_TR_Est_Z1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_TM_Z1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_OS_Z1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_TR_Inv_Z1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_Generale.SuspendLayout()
        CType(Me.NUD_LR_Est, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_LR_Inv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_LC_Est, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_LC_Inv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip2.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.P_SK.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.DGV_SK, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_Param.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP4.SuspendLayout()
        Me.GroupBoxFW.SuspendLayout()
        Me.P_ChangeSlave.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox10)
        Me.GroupBox1.Controls.Add(Me.BL8)
        Me.GroupBox1.Controls.Add(Me.Label51)
        Me.GroupBox1.Controls.Add(Me.BL10)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.DUDT)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.GroupBox9)
        Me.GroupBox1.Controls.Add(Me.TB13)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.GroupBox14)
        Me.GroupBox1.Controls.Add(Me.Label82)
        Me.GroupBox1.Controls.Add(Me.BL9)
        Me.GroupBox1.Controls.Add(Me.GroupBox13)
        Me.GroupBox1.Controls.Add(Me.LB11)
        Me.GroupBox1.Controls.Add(Me.LB2)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.GroupBox7)
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.BL13)
        Me.GroupBox1.Controls.Add(Me.ButtonS)
        Me.GroupBox1.Controls.Add(Me.DUD1)
        Me.GroupBox1.Controls.Add(Me.ButtonL)
        Me.GroupBox1.Controls.Add(Me.ButtonI)
        Me.GroupBox1.Controls.Add(Me.DUD2)
        Me.GroupBox1.Controls.Add(Me.LabelDate)
        Me.GroupBox1.Controls.Add(Me.DTP1)
        Me.GroupBox1.Controls.Add(Me.TB7)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label71)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.ButtonA)
        Me.GroupBox1.Controls.Add(Me.BL7)
        Me.GroupBox1.Controls.Add(Me.BL6)
        Me.GroupBox1.Controls.Add(Me.BL5)
        Me.GroupBox1.Controls.Add(Me.ButtonM)
        Me.GroupBox1.Controls.Add(Me.BL4)
        Me.GroupBox1.Controls.Add(Me.Label97)
        Me.GroupBox1.Controls.Add(Me.Label90)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.TB10)
        Me.GroupBox1.Controls.Add(Me.GroupBox6)
        Me.GroupBox1.Controls.Add(Me.TBI)
        Me.GroupBox1.Controls.Add(Me.BL2)
        Me.GroupBox1.Controls.Add(Me.TB3)
        Me.GroupBox1.Controls.Add(Me.BL3)
        Me.GroupBox1.Controls.Add(Me.BL1)
        Me.GroupBox1.Controls.Add(Me.TB4)
        Me.GroupBox1.Controls.Add(Me.TB5)
        Me.GroupBox1.Controls.Add(Me.TB6)
        Me.GroupBox1.Controls.Add(Me.TB9)
        Me.GroupBox1.Controls.Add(Me.TB8)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label59)
        Me.GroupBox1.Controls.Add(Me.Label58)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label56)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label54)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(913, 588)
        Me.GroupBox1.TabIndex = 423
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = ""
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label127)
        Me.GroupBox10.Controls.Add(Me.TrackBar2)
        Me.GroupBox10.Controls.Add(Me.Label114)
        Me.GroupBox10.Controls.Add(Me.Label126)
        Me.GroupBox10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(730, 222)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(169, 89)
        Me.GroupBox10.TabIndex = 509
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Tag = "136"
        Me.GroupBox10.Text = "Tipo contatore embedded"
        '
        'Label127
        '
        Me.Label127.AutoEllipsis = True
        Me.Label127.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(57, 44)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(106, 13)
        Me.Label127.TabIndex = 445
        Me.Label127.Tag = "138"
        Me.Label127.Text = "Freddo"
        '
        'TrackBar2
        '
        Me.TrackBar2.AutoSize = False
        Me.TrackBar2.BackColor = System.Drawing.Color.Lavender
        Me.TrackBar2.LargeChange = 1
        Me.TrackBar2.Location = New System.Drawing.Point(17, 20)
        Me.TrackBar2.Maximum = 2
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar2.Size = New System.Drawing.Size(29, 63)
        Me.TrackBar2.TabIndex = 442
        '
        'Label114
        '
        Me.Label114.AutoEllipsis = True
        Me.Label114.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(57, 63)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(106, 13)
        Me.Label114.TabIndex = 444
        Me.Label114.Tag = "139"
        Me.Label114.Text = "Caldo + Freddo"
        '
        'Label126
        '
        Me.Label126.AutoEllipsis = True
        Me.Label126.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(57, 25)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(106, 13)
        Me.Label126.TabIndex = 443
        Me.Label126.Tag = "137"
        Me.Label126.Text = "Caldo"
        '
        'BL8
        '
        Me.BL8.BackColor = System.Drawing.Color.DarkGreen
        Me.BL8.Location = New System.Drawing.Point(498, 289)
        Me.BL8.Name = "BL8"
        Me.BL8.Size = New System.Drawing.Size(22, 22)
        Me.BL8.TabIndex = 508
        Me.BL8.UseVisualStyleBackColor = False
        '
        'Label51
        '
        Me.Label51.AutoEllipsis = True
        Me.Label51.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(537, 294)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(179, 13)
        Me.Label51.TabIndex = 507
        Me.Label51.Tag = ""
        Me.Label51.Text = "Embedded meter"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BL10
        '
        Me.BL10.BackColor = System.Drawing.Color.DarkGreen
        Me.BL10.Location = New System.Drawing.Point(498, 262)
        Me.BL10.Name = "BL10"
        Me.BL10.Size = New System.Drawing.Size(22, 22)
        Me.BL10.TabIndex = 506
        Me.BL10.UseVisualStyleBackColor = False
        '
        'Label39
        '
        Me.Label39.AutoEllipsis = True
        Me.Label39.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(537, 267)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(179, 13)
        Me.Label39.TabIndex = 505
        Me.Label39.Tag = "21"
        Me.Label39.Text = "Allarme blocco contatore"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DUDT
        '
        Me.DUDT.BackColor = System.Drawing.Color.White
        Me.DUDT.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUDT.Items.Add("OFF")
        Me.DUDT.Items.Add("9.9")
        Me.DUDT.Items.Add("9.8")
        Me.DUDT.Items.Add("9.7")
        Me.DUDT.Items.Add("9.6")
        Me.DUDT.Items.Add("9.5")
        Me.DUDT.Items.Add("9.4")
        Me.DUDT.Items.Add("9.3")
        Me.DUDT.Items.Add("9.2")
        Me.DUDT.Items.Add("9.1")
        Me.DUDT.Items.Add("9.0")
        Me.DUDT.Items.Add("8.9")
        Me.DUDT.Items.Add("8.8")
        Me.DUDT.Items.Add("8.7")
        Me.DUDT.Items.Add("8.6")
        Me.DUDT.Items.Add("8.5")
        Me.DUDT.Items.Add("8.4")
        Me.DUDT.Items.Add("8.3")
        Me.DUDT.Items.Add("8.2")
        Me.DUDT.Items.Add("8.1")
        Me.DUDT.Items.Add("8.0")
        Me.DUDT.Items.Add("7.9")
        Me.DUDT.Items.Add("7.8")
        Me.DUDT.Items.Add("7.7")
        Me.DUDT.Items.Add("7.6")
        Me.DUDT.Items.Add("7.5")
        Me.DUDT.Items.Add("7.4")
        Me.DUDT.Items.Add("7.3")
        Me.DUDT.Items.Add("7.2")
        Me.DUDT.Items.Add("7.1")
        Me.DUDT.Items.Add("7.0")
        Me.DUDT.Items.Add("6.9")
        Me.DUDT.Items.Add("6.8")
        Me.DUDT.Items.Add("6.7")
        Me.DUDT.Items.Add("6.6")
        Me.DUDT.Items.Add("6.5")
        Me.DUDT.Items.Add("6.4")
        Me.DUDT.Items.Add("6.3")
        Me.DUDT.Items.Add("6.2")
        Me.DUDT.Items.Add("6.1")
        Me.DUDT.Items.Add("6.0")
        Me.DUDT.Items.Add("5.9")
        Me.DUDT.Items.Add("5.8")
        Me.DUDT.Items.Add("5.7")
        Me.DUDT.Items.Add("5.6")
        Me.DUDT.Items.Add("5.5")
        Me.DUDT.Items.Add("5.4")
        Me.DUDT.Items.Add("5.3")
        Me.DUDT.Items.Add("5.2")
        Me.DUDT.Items.Add("5.1")
        Me.DUDT.Items.Add("5.0")
        Me.DUDT.Items.Add("4.9")
        Me.DUDT.Items.Add("4.8")
        Me.DUDT.Items.Add("4.7")
        Me.DUDT.Items.Add("4.6")
        Me.DUDT.Items.Add("4.5")
        Me.DUDT.Items.Add("4.4")
        Me.DUDT.Items.Add("4.3")
        Me.DUDT.Items.Add("4.2")
        Me.DUDT.Items.Add("4.1")
        Me.DUDT.Items.Add("4.0")
        Me.DUDT.Items.Add("3.9")
        Me.DUDT.Items.Add("3.8")
        Me.DUDT.Items.Add("3.7")
        Me.DUDT.Items.Add("3.6")
        Me.DUDT.Items.Add("3.5")
        Me.DUDT.Items.Add("3.4")
        Me.DUDT.Items.Add("3.3")
        Me.DUDT.Items.Add("3.2")
        Me.DUDT.Items.Add("3.1")
        Me.DUDT.Items.Add("3.0")
        Me.DUDT.Items.Add("2.9")
        Me.DUDT.Items.Add("2.8")
        Me.DUDT.Items.Add("2.7")
        Me.DUDT.Items.Add("2.6")
        Me.DUDT.Items.Add("2.5")
        Me.DUDT.Items.Add("2.4")
        Me.DUDT.Items.Add("2.3")
        Me.DUDT.Items.Add("2.2")
        Me.DUDT.Items.Add("2.1")
        Me.DUDT.Items.Add("2.0")
        Me.DUDT.Items.Add("1.9")
        Me.DUDT.Items.Add("1.8")
        Me.DUDT.Items.Add("1.7")
        Me.DUDT.Items.Add("1.6")
        Me.DUDT.Items.Add("1.5")
        Me.DUDT.Items.Add("1.4")
        Me.DUDT.Items.Add("1.3")
        Me.DUDT.Items.Add("1.2")
        Me.DUDT.Items.Add("1.1")
        Me.DUDT.Items.Add("1.0")
        Me.DUDT.Items.Add("0.9")
        Me.DUDT.Items.Add("0.8")
        Me.DUDT.Items.Add("0.7")
        Me.DUDT.Items.Add("0.6")
        Me.DUDT.Items.Add("0.5")
        Me.DUDT.Items.Add("0.4")
        Me.DUDT.Items.Add("0.3")
        Me.DUDT.Items.Add("0.2")
        Me.DUDT.Items.Add("0.1")
        Me.DUDT.Items.Add("0.0")
        Me.DUDT.Location = New System.Drawing.Point(838, 335)
        Me.DUDT.Name = "DUDT"
        Me.DUDT.ReadOnly = True
        Me.DUDT.Size = New System.Drawing.Size(51, 20)
        Me.DUDT.TabIndex = 501
        Me.DUDT.Text = "OFF"
        Me.DUDT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(562, 339)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(274, 13)
        Me.Label10.TabIndex = 500
        Me.Label10.Tag = "14"
        Me.Label10.Text = "Tolleranza allarme trafilamento (KWh)"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.TrackBar1)
        Me.GroupBox9.Controls.Add(Me.Label3)
        Me.GroupBox9.Controls.Add(Me.Label1)
        Me.GroupBox9.Controls.Add(Me.Label40)
        Me.GroupBox9.Controls.Add(Me.Label60)
        Me.GroupBox9.Location = New System.Drawing.Point(730, 19)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(169, 113)
        Me.GroupBox9.TabIndex = 498
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Tag = "74"
        Me.GroupBox9.Text = "Stagione"
        '
        'TrackBar1
        '
        Me.TrackBar1.AutoSize = False
        Me.TrackBar1.BackColor = System.Drawing.Color.Lavender
        Me.TrackBar1.LargeChange = 1
        Me.TrackBar1.Location = New System.Drawing.Point(17, 17)
        Me.TrackBar1.Maximum = 3
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar1.Size = New System.Drawing.Size(29, 90)
        Me.TrackBar1.TabIndex = 397
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(51, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(111, 13)
        Me.Label3.TabIndex = 400
        Me.Label3.Tag = "25"
        Me.Label3.Text = "Inverno"
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(51, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 13)
        Me.Label1.TabIndex = 399
        Me.Label1.Tag = "24"
        Me.Label1.Text = "Estate"
        '
        'Label40
        '
        Me.Label40.AutoEllipsis = True
        Me.Label40.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(51, 66)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(111, 13)
        Me.Label40.TabIndex = 470
        Me.Label40.Tag = "26"
        Me.Label40.Text = "Intermedia"
        '
        'Label60
        '
        Me.Label60.AutoEllipsis = True
        Me.Label60.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(51, 87)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(111, 13)
        Me.Label60.TabIndex = 471
        Me.Label60.Tag = "27"
        Me.Label60.Text = "Da sistema"
        '
        'TB13
        '
        Me.TB13.BackColor = System.Drawing.Color.Lavender
        Me.TB13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB13.Location = New System.Drawing.Point(210, 89)
        Me.TB13.MaxLength = 7
        Me.TB13.Name = "TB13"
        Me.TB13.ReadOnly = True
        Me.TB13.Size = New System.Drawing.Size(257, 21)
        Me.TB13.TabIndex = 497
        '
        'Label29
        '
        Me.Label29.AutoEllipsis = True
        Me.Label29.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(10, 92)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(193, 13)
        Me.Label29.TabIndex = 496
        Me.Label29.Tag = "135"
        Me.Label29.Text = "Matricola e-kronos"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label83)
        Me.GroupBox14.Controls.Add(Me.NUD16)
        Me.GroupBox14.Controls.Add(Me.NUD15)
        Me.GroupBox14.Controls.Add(Me.Label84)
        Me.GroupBox14.Location = New System.Drawing.Point(700, 374)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(199, 71)
        Me.GroupBox14.TabIndex = 479
        Me.GroupBox14.TabStop = False
        '
        'Label83
        '
        Me.Label83.AutoEllipsis = True
        Me.Label83.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(7, 22)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(129, 13)
        Me.Label83.TabIndex = 475
        Me.Label83.Tag = "35"
        Me.Label83.Text = "Soglia umidità (%)"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NUD16
        '
        Me.NUD16.BackColor = System.Drawing.Color.White
        Me.NUD16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD16.Location = New System.Drawing.Point(138, 42)
        Me.NUD16.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUD16.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.NUD16.Name = "NUD16"
        Me.NUD16.ReadOnly = True
        Me.NUD16.Size = New System.Drawing.Size(51, 20)
        Me.NUD16.TabIndex = 478
        Me.NUD16.Tag = "20"
        Me.NUD16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUD15
        '
        Me.NUD15.BackColor = System.Drawing.Color.White
        Me.NUD15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD15.Location = New System.Drawing.Point(138, 18)
        Me.NUD15.Name = "NUD15"
        Me.NUD15.ReadOnly = True
        Me.NUD15.Size = New System.Drawing.Size(51, 20)
        Me.NUD15.TabIndex = 476
        Me.NUD15.Tag = "20"
        Me.NUD15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label84
        '
        Me.Label84.AutoEllipsis = True
        Me.Label84.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(7, 46)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(129, 13)
        Me.Label84.TabIndex = 477
        Me.Label84.Tag = "36"
        Me.Label84.Text = "Offset umidità (%)"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label82
        '
        Me.Label82.AutoEllipsis = True
        Me.Label82.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(537, 240)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(179, 13)
        Me.Label82.TabIndex = 473
        Me.Label82.Tag = "23"
        Me.Label82.Text = "Controllo punto di rugiada"
        '
        'BL9
        '
        Me.BL9.BackColor = System.Drawing.Color.DarkGreen
        Me.BL9.Location = New System.Drawing.Point(498, 235)
        Me.BL9.Name = "BL9"
        Me.BL9.Size = New System.Drawing.Size(22, 22)
        Me.BL9.TabIndex = 474
        Me.BL9.UseVisualStyleBackColor = False
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.TrackBar3)
        Me.GroupBox13.Controls.Add(Me.Label25)
        Me.GroupBox13.Controls.Add(Me.Label17)
        Me.GroupBox13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(730, 137)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(169, 75)
        Me.GroupBox13.TabIndex = 472
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Tag = "28"
        Me.GroupBox13.Text = "Sensore Zona 2"
        '
        'TrackBar3
        '
        Me.TrackBar3.AutoSize = False
        Me.TrackBar3.BackColor = System.Drawing.Color.Lavender
        Me.TrackBar3.Location = New System.Drawing.Point(17, 17)
        Me.TrackBar3.Maximum = 1
        Me.TrackBar3.Name = "TrackBar3"
        Me.TrackBar3.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar3.Size = New System.Drawing.Size(29, 53)
        Me.TrackBar3.TabIndex = 442
        '
        'Label25
        '
        Me.Label25.AutoEllipsis = True
        Me.Label25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(57, 51)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(61, 13)
        Me.Label25.TabIndex = 444
        Me.Label25.Text = "TA"
        '
        'Label17
        '
        Me.Label17.AutoEllipsis = True
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(57, 24)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(61, 13)
        Me.Label17.TabIndex = 443
        Me.Label17.Text = "NTC"
        '
        'LB11
        '
        Me.LB11.BackColor = System.Drawing.Color.Lavender
        Me.LB11.Location = New System.Drawing.Point(211, 289)
        Me.LB11.Name = "LB11"
        Me.LB11.Size = New System.Drawing.Size(239, 19)
        Me.LB11.TabIndex = 469
        Me.LB11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB2
        '
        Me.LB2.BackColor = System.Drawing.Color.Lavender
        Me.LB2.Location = New System.Drawing.Point(211, 44)
        Me.LB2.Name = "LB2"
        Me.LB2.Size = New System.Drawing.Size(239, 19)
        Me.LB2.TabIndex = 468
        Me.LB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.AutoEllipsis = True
        Me.Label31.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(537, 213)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(179, 13)
        Me.Label31.TabIndex = 466
        Me.Label31.Tag = "22"
        Me.Label31.Text = "Sensore di umidità"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.NUD8)
        Me.GroupBox7.Controls.Add(Me.NUD7)
        Me.GroupBox7.Controls.Add(Me.NUD6)
        Me.GroupBox7.Controls.Add(Me.Label121)
        Me.GroupBox7.Controls.Add(Me.Label122)
        Me.GroupBox7.Controls.Add(Me.Label123)
        Me.GroupBox7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(513, 374)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(177, 139)
        Me.GroupBox7.TabIndex = 454
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Tag = "34"
        Me.GroupBox7.Text = "Temp. raffrescamento (°C)"
        '
        'NUD8
        '
        Me.NUD8.BackColor = System.Drawing.Color.White
        Me.NUD8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD8.Location = New System.Drawing.Point(112, 106)
        Me.NUD8.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NUD8.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NUD8.Name = "NUD8"
        Me.NUD8.ReadOnly = True
        Me.NUD8.Size = New System.Drawing.Size(51, 20)
        Me.NUD8.TabIndex = 462
        Me.NUD8.Tag = "20"
        Me.NUD8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD8.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NUD7
        '
        Me.NUD7.BackColor = System.Drawing.Color.White
        Me.NUD7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD7.Location = New System.Drawing.Point(112, 68)
        Me.NUD7.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUD7.Name = "NUD7"
        Me.NUD7.ReadOnly = True
        Me.NUD7.Size = New System.Drawing.Size(51, 20)
        Me.NUD7.TabIndex = 461
        Me.NUD7.Tag = "30"
        Me.NUD7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD7.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'NUD6
        '
        Me.NUD6.BackColor = System.Drawing.Color.White
        Me.NUD6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD6.Location = New System.Drawing.Point(112, 30)
        Me.NUD6.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUD6.Name = "NUD6"
        Me.NUD6.ReadOnly = True
        Me.NUD6.Size = New System.Drawing.Size(51, 20)
        Me.NUD6.TabIndex = 460
        Me.NUD6.Tag = "5"
        Me.NUD6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD6.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label121
        '
        Me.Label121.AutoEllipsis = True
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub
End Class
