Partial Class FrmContabilizzazione
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmContabilizzazione))
        Dim DataGridViewCellStyle102 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle103 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle104 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle105 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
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
        Me.DatabaseDataSet = New DatabaseDataSet
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.BL10 = New System.Windows.Forms.Button
        Me.Label73 = New System.Windows.Forms.Label
        Me.DUDT = New System.Windows.Forms.DomainUpDown
        Me.Label72 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.TrackBar3 = New System.Windows.Forms.TrackBar
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.BL6 = New System.Windows.Forms.Button
        Me.Label82 = New System.Windows.Forms.Label
        Me.TB13 = New System.Windows.Forms.TextBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.LB2 = New System.Windows.Forms.Label
        Me.DUD1 = New System.Windows.Forms.DomainUpDown
        Me.Label71 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.TrackBar2 = New System.Windows.Forms.TrackBar
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.ButtonS = New System.Windows.Forms.Button
        Me.ButtonI = New System.Windows.Forms.Button
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.NUD15 = New System.Windows.Forms.NumericUpDown
        Me.Label65 = New System.Windows.Forms.Label
        Me.NUD16 = New System.Windows.Forms.NumericUpDown
        Me.LB13 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.BL8 = New System.Windows.Forms.Button
        Me.LabelDate = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.DUD2 = New System.Windows.Forms.DomainUpDown
        Me.ButtonL = New System.Windows.Forms.Button
        Me.TB12 = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.TrackBar_CI3 = New System.Windows.Forms.TrackBar
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.TrackBar_CI2 = New System.Windows.Forms.TrackBar
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.TrackBar_CI1 = New System.Windows.Forms.TrackBar
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.ButtonA = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.ButtonM = New System.Windows.Forms.Button
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.TBI = New System.Windows.Forms.TextBox
        Me.BL2 = New System.Windows.Forms.Button
        Me.TB4 = New System.Windows.Forms.TextBox
        Me.BL3 = New System.Windows.Forms.Button
        Me.BL1 = New System.Windows.Forms.Button
        Me.TB5 = New System.Windows.Forms.TextBox
        Me.TB6 = New System.Windows.Forms.TextBox
        Me.TB7 = New System.Windows.Forms.TextBox
        Me.TB8 = New System.Windows.Forms.TextBox
        Me.TB11 = New System.Windows.Forms.TextBox
        Me.TB10 = New System.Windows.Forms.TextBox
        Me.TP2 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.ButtonMC = New System.Windows.Forms.Button
        Me.Label88 = New System.Windows.Forms.Label
        Me.TA = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.DUD15 = New System.Windows.Forms.DomainUpDown
        Me.CB6 = New System.Windows.Forms.CheckBox
        Me.CB7 = New System.Windows.Forms.CheckBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.DTPF = New System.Windows.Forms.DateTimePicker
        Me.BF_ON = New System.Windows.Forms.Button
        Me.BF_OFF = New System.Windows.Forms.Button
        Me.DUD14 = New System.Windows.Forms.DomainUpDown
        Me.ButtonLS = New System.Windows.Forms.Button
        Me.L99 = New System.Windows.Forms.Label
        Me.L98 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.L96 = New System.Windows.Forms.Label
        Me.L95 = New System.Windows.Forms.Label
        Me.L93 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.L92 = New System.Windows.Forms.Label
        Me.L91 = New System.Windows.Forms.Label
        Me.L90 = New System.Windows.Forms.Label
        Me.L94 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.L2_F2 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.L17 = New System.Windows.Forms.Label
        Me.L25 = New System.Windows.Forms.Label
        Me.L16 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.L15 = New System.Windows.Forms.Label
        Me.L12 = New System.Windows.Forms.Label
        Me.L14 = New System.Windows.Forms.Label
        Me.L11 = New System.Windows.Forms.Label
        Me.L13 = New System.Windows.Forms.Label
        Me.L10 = New System.Windows.Forms.Label
        Me.L23 = New System.Windows.Forms.Label
        Me.L9 = New System.Windows.Forms.Label
        Me.L22 = New System.Windows.Forms.Label
        Me.L8 = New System.Windows.Forms.Label
        Me.L21 = New System.Windows.Forms.Label
        Me.L7 = New System.Windows.Forms.Label
        Me.L20 = New System.Windows.Forms.Label
        Me.L6 = New System.Windows.Forms.Label
        Me.L19 = New System.Windows.Forms.Label
        Me.L5 = New System.Windows.Forms.Label
        Me.L18 = New System.Windows.Forms.Label
        Me.L4 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.L3 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.L2_F1 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.L1 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.TP3 = New System.Windows.Forms.TabPage
        Me.ButtonKL_L = New System.Windows.Forms.Button
        Me.ButtonKL_I = New System.Windows.Forms.Button
        Me.ButtonKPO_L = New System.Windows.Forms.Button
        Me.ButtonKPO_I = New System.Windows.Forms.Button
        Me.ButtonKM = New System.Windows.Forms.Button
        Me.ButtonKS = New System.Windows.Forms.Button
        Me.ButtonKA = New System.Windows.Forms.Button
        Me.GB_Zona2 = New System.Windows.Forms.GroupBox
        Me.Label78 = New System.Windows.Forms.Label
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
        Me.Label74 = New System.Windows.Forms.Label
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
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.DUD_MV = New System.Windows.Forms.DomainUpDown
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.NUD_LC_Est = New System.Windows.Forms.NumericUpDown
        Me.NUD_LC_Inv = New System.Windows.Forms.NumericUpDown
        Me.StatusStrip2 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel23 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Label181 = New System.Windows.Forms.Label
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel22 = New System.Windows.Forms.ToolStripStatusLabel
        Me.LabelP1 = New System.Windows.Forms.Label
        Me.LabelCP14 = New System.Windows.Forms.Label
        Me.LabelCP7 = New System.Windows.Forms.Label
        Me.LabelCP13 = New System.Windows.Forms.Label
        Me.LabelCP12 = New System.Windows.Forms.Label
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
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label24 = New System.Windows.Forms.Label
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
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabControl1.SuspendLayout()
        Me.TP1.SuspendLayout()
        Me.P_SS.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.DGV_SS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabSlaveBririzoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.NUD15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.TrackBar_CI3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.TrackBar_CI2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.TrackBar_CI1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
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
        'Label59
        '
        Me.Label59.AutoEllipsis = True
        Me.Label59.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(13, 289)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(193, 13)
        Me.Label59.TabIndex = 286
        Me.Label59.Tag = "13"
        Me.Label59.Text = "Lingua"
        '
        'Label58
        '
        Me.Label58.AutoEllipsis = True
        Me.Label58.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(13, 266)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(193, 13)
        Me.Label58.TabIndex = 285
        Me.Label58.Tag = "12"
        Me.Label58.Text = "Note"
        '
        'Label56
        '
        Me.Label56.AutoEllipsis = True
        Me.Label56.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(13, 243)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(193, 13)
        Me.Label56.TabIndex = 284
        Me.Label56.Tag = "11"
        Me.Label56.Text = "Nome inquilino"
        '
        'Label54
        '
        Me.Label54.AutoEllipsis = True
        Me.Label54.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(13, 114)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(193, 13)
        Me.Label54.TabIndex = 283
        Me.Label54.Tag = "4"
        Me.Label54.Text = "Codice SMS"
        '
        'Label15
        '
        Me.Label15.AutoEllipsis = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(13, 220)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(193, 13)
        Me.Label15.TabIndex = 282
        Me.Label15.Tag = "10"
        Me.Label15.Text = "Locazione"
        '
        'Label13
        '
        Me.Label13.AutoEllipsis = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(211, 181)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(73, 13)
        Me.Label13.TabIndex = 281
        Me.Label13.Tag = "7"
        Me.Label13.Text = "N° serie"
        '
        'Label11
        '
        Me.Label11.AutoEllipsis = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(355, 181)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(96, 13)
        Me.Label11.TabIndex = 280
        Me.Label11.Tag = "8"
        Me.Label11.Text = "Data installazione"
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(13, 160)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(193, 13)
        Me.Label8.TabIndex = 279
        Me.Label8.Tag = "6"
        Me.Label8.Text = "Versione FW Kronos"
        '
        'Label6
        '
        Me.Label6.AutoEllipsis = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(13, 137)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(193, 13)
        Me.Label6.TabIndex = 278
        Me.Label6.Tag = "5"
        Me.Label6.Text = "Versione FW Slave"
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(13, 68)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(193, 13)
        Me.Label4.TabIndex = 277
        Me.Label4.Tag = "3"
        Me.Label4.Text = "Matricola"
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(13, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(193, 13)
        Me.Label2.TabIndex = 276
        Me.Label2.Tag = "2"
        Me.Label2.Text = "Indirizzo"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TP1)
        Me.TabControl1.Controls.Add(Me.TP2)
        Me.TabControl1.Controls.Add(Me.TP3)
        Me.TabControl1.Controls.Add(Me.TP4)
        Me.TabControl1.Location = New System.Drawing.Point(9, 7)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(959, 617)
        Me.TabControl1.TabIndex = 287
        '
        'TP1
        '
        Me.TP1.BackColor = System.Drawing.Color.Lavender
        Me.TP1.Controls.Add(Me.P_SS)
        Me.TP1.Controls.Add(Me.GroupBox1)
        Me.TP1.Location = New System.Drawing.Point(4, 22)
        Me.TP1.Name = "TP1"
        Me.TP1.Padding = New System.Windows.Forms.Padding(3)
        Me.TP1.Size = New System.Drawing.Size(951, 591)
        Me.TP1.TabIndex = 0
        Me.TP1.Tag = "69"
        Me.TP1.Text = "CONFIGURAZIONE"
        '
        'P_SS
        '
        Me.P_SS.BackColor = System.Drawing.Color.Gold
        Me.P_SS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P_SS.Controls.Add(Me.Panel1)
        Me.P_SS.Location = New System.Drawing.Point(411, 481)
        Me.P_SS.Name = "P_SS"
        Me.P_SS.Size = New System.Drawing.Size(128, 235)
        Me.P_SS.TabIndex = 425
        Me.P_SS.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Lavender
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.DGV_SS)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(114, 221)
        Me.Panel1.TabIndex = 426
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(22, 12)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 21
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.AutoEllipsis = True
        Me.Button1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(38, 191)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(68, 23)
        Me.Button1.TabIndex = 15
        Me.Button1.Tag = "30"
        Me.Button1.Text = "INVIA"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DGV_SS
        '
        Me.DGV_SS.AllowUserToAddRows = False
        Me.DGV_SS.AllowUserToDeleteRows = False
        Me.DGV_SS.AllowUserToResizeColumns = False
        Me.DGV_SS.AllowUserToResizeRows = False
        Me.DGV_SS.AutoGenerateColumns = False
        Me.DGV_SS.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV_SS.BackgroundColor = System.Drawing.Color.Lavender
        Me.DGV_SS.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle102.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle102.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle102.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle102.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle102.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle102.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle102.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_SS.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle102
        Me.DGV_SS.ColumnHeadersHeight = 24
        Me.DGV_SS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_SS.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C_C, Me.CI})
        Me.DGV_SS.DataSource = Me.TabSlaveBririzoBindingSource
        DataGridViewCellStyle103.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle103.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle103.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle103.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle103.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle103.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle103.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_SS.DefaultCellStyle = DataGridViewCellStyle103
        Me.DGV_SS.EnableHeadersVisualStyles = False
        Me.DGV_SS.Location = New System.Drawing.Point(7, 6)
        Me.DGV_SS.Name = "DGV_SS"
        Me.DGV_SS.RowHeadersVisible = False
        Me.DGV_SS.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_SS.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_SS.Size = New System.Drawing.Size(99, 179)
        Me.DGV_SS.TabIndex = 0
        '
        'C_C
        '
        DataGridViewCellStyle104.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle104.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle104.NullValue = False
        Me.C_C.DefaultCellStyle = DataGridViewCellStyle104
        Me.C_C.FalseValue = "0"
        Me.C_C.FillWeight = 80.0!
        Me.C_C.HeaderText = " "
        Me.C_C.IndeterminateValue = "2"
        Me.C_C.Name = "C_C"
        Me.C_C.TrueValue = "1"
        '
        'CI
        '
        Me.CI.DataPropertyName = "IndSlave1"
        DataGridViewCellStyle105.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle105.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle105.SelectionForeColor = System.Drawing.Color.Black
        Me.CI.DefaultCellStyle = DataGridViewCellStyle105
        Me.CI.FillWeight = 120.0!
        Me.CI.HeaderText = "slave"
        Me.CI.Name = "CI"
        Me.CI.ReadOnly = True
        Me.CI.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'TabSlaveBririzoBindingSource
        '
        Me.TabSlaveBririzoBindingSource.DataMember = "TabSlaveBririzo"
        Me.TabSlaveBririzoBindingSource.DataSource = Me.DatabaseDataSet
        '
        'DatabaseDataSet
        '
        Me.DatabaseDataSet.DataSetName = "DatabaseDataSet"
        Me.DatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button2
        '
        Me.Button2.AutoEllipsis = True
        Me.Button2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(7, 191)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(29, 23)
        Me.Button2.TabIndex = 17
        Me.Button2.Tag = ""
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.BL10)
        Me.GroupBox1.Controls.Add(Me.Label73)
        Me.GroupBox1.Controls.Add(Me.DUDT)
        Me.GroupBox1.Controls.Add(Me.Label72)
        Me.GroupBox1.Controls.Add(Me.GroupBox13)
        Me.GroupBox1.Controls.Add(Me.BL6)
        Me.GroupBox1.Controls.Add(Me.Label82)
        Me.GroupBox1.Controls.Add(Me.TB13)
        Me.GroupBox1.Controls.Add(Me.Label77)
        Me.GroupBox1.Controls.Add(Me.LB2)
        Me.GroupBox1.Controls.Add(Me.DUD1)
        Me.GroupBox1.Controls.Add(Me.Label71)
        Me.GroupBox1.Controls.Add(Me.GroupBox12)
        Me.GroupBox1.Controls.Add(Me.ButtonS)
        Me.GroupBox1.Controls.Add(Me.ButtonI)
        Me.GroupBox1.Controls.Add(Me.GroupBox11)
        Me.GroupBox1.Controls.Add(Me.GroupBox10)
        Me.GroupBox1.Controls.Add(Me.LB13)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.BL8)
        Me.GroupBox1.Controls.Add(Me.LabelDate)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.DUD2)
        Me.GroupBox1.Controls.Add(Me.ButtonL)
        Me.GroupBox1.Controls.Add(Me.TB12)
        Me.GroupBox1.Controls.Add(Me.GroupBox6)
        Me.GroupBox1.Controls.Add(Me.ButtonA)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.ButtonM)
        Me.GroupBox1.Controls.Add(Me.Label53)
        Me.GroupBox1.Controls.Add(Me.Label57)
        Me.GroupBox1.Controls.Add(Me.TBI)
        Me.GroupBox1.Controls.Add(Me.BL2)
        Me.GroupBox1.Controls.Add(Me.TB4)
        Me.GroupBox1.Controls.Add(Me.BL3)
        Me.GroupBox1.Controls.Add(Me.BL1)
        Me.GroupBox1.Controls.Add(Me.TB5)
        Me.GroupBox1.Controls.Add(Me.TB6)
        Me.GroupBox1.Controls.Add(Me.TB7)
        Me.GroupBox1.Controls.Add(Me.TB8)
        Me.GroupBox1.Controls.Add(Me.TB11)
        Me.GroupBox1.Controls.Add(Me.TB10)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label59)
        Me.GroupBox1.Controls.Add(Me.Label58)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label56)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label54)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(832, 519)
        Me.GroupBox1.TabIndex = 422
        Me.GroupBox1.TabStop = False
        '
        'BL10
        '
        Me.BL10.BackColor = System.Drawing.Color.DarkGreen
        Me.BL10.Location = New System.Drawing.Point(501, 214)
        Me.BL10.Name = "BL10"
        Me.BL10.Size = New System.Drawing.Size(22, 22)
        Me.BL10.TabIndex = 504
        Me.BL10.UseVisualStyleBackColor = False
        '
        'Label73
        '
        Me.Label73.AutoEllipsis = True
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(529, 219)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(149, 13)
        Me.Label73.TabIndex = 503
        Me.Label73.Tag = "71"
        Me.Label73.Text = "Allarme blocco contatore"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.DUDT.Location = New System.Drawing.Point(746, 258)
        Me.DUDT.Name = "DUDT"
        Me.DUDT.ReadOnly = True
        Me.DUDT.Size = New System.Drawing.Size(59, 20)
        Me.DUDT.TabIndex = 502
        Me.DUDT.Text = "OFF"
        Me.DUDT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label72
        '
        Me.Label72.AutoEllipsis = True
        Me.Label72.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(499, 261)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(245, 13)
        Me.Label72.TabIndex = 499
        Me.Label72.Tag = "14"
        Me.Label72.Text = "Tolleranza allarme trafilamento (KWh)"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.TrackBar3)
        Me.GroupBox13.Controls.Add(Me.Label84)
        Me.GroupBox13.Controls.Add(Me.Label85)
        Me.GroupBox13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(690, 154)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(129, 89)
        Me.GroupBox13.TabIndex = 498
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Tag = "79"
        Me.GroupBox13.Text = "Sensore Zona 2"
        '
        'TrackBar3
        '
        Me.TrackBar3.AutoSize = False
        Me.TrackBar3.BackColor = System.Drawing.Color.Lavender
        Me.TrackBar3.Location = New System.Drawing.Point(10, 20)
        Me.TrackBar3.Maximum = 1
        Me.TrackBar3.Name = "TrackBar3"
        Me.TrackBar3.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar3.Size = New System.Drawing.Size(29, 63)
        Me.TrackBar3.TabIndex = 442
        '
        'Label84
        '
        Me.Label84.AutoEllipsis = True
        Me.Label84.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(50, 64)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(61, 13)
        Me.Label84.TabIndex = 444
        Me.Label84.Text = "TA"
        '
        'Label85
        '
        Me.Label85.AutoEllipsis = True
        Me.Label85.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(50, 27)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(61, 13)
        Me.Label85.TabIndex = 443
        Me.Label85.Text = "NTC"
        '
        'BL6
        '
        Me.BL6.BackColor = System.Drawing.Color.DarkGreen
        Me.BL6.Location = New System.Drawing.Point(501, 175)
        Me.BL6.Name = "BL6"
        Me.BL6.Size = New System.Drawing.Size(22, 22)
        Me.BL6.TabIndex = 497
        Me.BL6.UseVisualStyleBackColor = False
        '
        'Label82
        '
        Me.Label82.AutoEllipsis = True
        Me.Label82.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(530, 180)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(154, 13)
        Me.Label82.TabIndex = 496
        Me.Label82.Tag = "78"
        Me.Label82.Text = "Zona 2"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB13
        '
        Me.TB13.BackColor = System.Drawing.Color.Lavender
        Me.TB13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB13.Location = New System.Drawing.Point(214, 88)
        Me.TB13.MaxLength = 7
        Me.TB13.Name = "TB13"
        Me.TB13.ReadOnly = True
        Me.TB13.Size = New System.Drawing.Size(257, 21)
        Me.TB13.TabIndex = 495
        '
        'Label77
        '
        Me.Label77.AutoEllipsis = True
        Me.Label77.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(13, 91)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(193, 13)
        Me.Label77.TabIndex = 494
        Me.Label77.Tag = "77"
        Me.Label77.Text = "Matricola e-kronos"
        '
        'LB2
        '
        Me.LB2.AutoEllipsis = True
        Me.LB2.BackColor = System.Drawing.Color.Lavender
        Me.LB2.Location = New System.Drawing.Point(215, 43)
        Me.LB2.Name = "LB2"
        Me.LB2.Size = New System.Drawing.Size(238, 19)
        Me.LB2.TabIndex = 493
        Me.LB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DUD1
        '
        Me.DUD1.BackColor = System.Drawing.Color.Lavender
        Me.DUD1.Enabled = False
        Me.DUD1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD1.Items.Add("01")
        Me.DUD1.Items.Add("02")
        Me.DUD1.Items.Add("03")
        Me.DUD1.Items.Add("04")
        Me.DUD1.Items.Add("05")
        Me.DUD1.Location = New System.Drawing.Point(214, 42)
        Me.DUD1.Name = "DUD1"
        Me.DUD1.ReadOnly = True
        Me.DUD1.Size = New System.Drawing.Size(257, 21)
        Me.DUD1.TabIndex = 492
        '
        'Label71
        '
        Me.Label71.AutoEllipsis = True
        Me.Label71.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(13, 45)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(193, 13)
        Me.Label71.TabIndex = 491
        Me.Label71.Tag = "1"
        Me.Label71.Text = "Tipo"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.TrackBar2)
        Me.GroupBox12.Controls.Add(Me.Label70)
        Me.GroupBox12.Controls.Add(Me.Label69)
        Me.GroupBox12.Controls.Add(Me.Label68)
        Me.GroupBox12.Controls.Add(Me.Label67)
        Me.GroupBox12.Location = New System.Drawing.Point(371, 324)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(189, 139)
        Me.GroupBox12.TabIndex = 490
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Tag = "18"
        Me.GroupBox12.Text = "Tipo contacalorie"
        '
        'TrackBar2
        '
        Me.TrackBar2.AutoSize = False
        Me.TrackBar2.Enabled = False
        Me.TrackBar2.LargeChange = 1
        Me.TrackBar2.Location = New System.Drawing.Point(12, 29)
        Me.TrackBar2.Maximum = 3
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar2.Size = New System.Drawing.Size(29, 97)
        Me.TrackBar2.TabIndex = 483
        '
        'Label70
        '
        Me.Label70.AutoEllipsis = True
        Me.Label70.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(47, 58)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(131, 13)
        Me.Label70.TabIndex = 485
        Me.Label70.Tag = "74"
        Me.Label70.Text = "Produzione ACS"
        '
        'Label69
        '
        Me.Label69.AutoEllipsis = True
        Me.Label69.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(47, 35)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(131, 13)
        Me.Label69.TabIndex = 484
        Me.Label69.Tag = "73"
        Me.Label69.Text = "Energia alternativa"
        '
        'Label68
        '
        Me.Label68.AutoEllipsis = True
        Me.Label68.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(47, 81)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(131, 13)
        Me.Label68.TabIndex = 486
        Me.Label68.Tag = "75"
        Me.Label68.Text = "Montante risc./raff."
        '
        'Label67
        '
        Me.Label67.AutoEllipsis = True
        Me.Label67.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(47, 104)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(131, 13)
        Me.Label67.TabIndex = 487
        Me.Label67.Tag = "76"
        Me.Label67.Text = "Appartamento"
        '
        'ButtonS
        '
        Me.ButtonS.AutoEllipsis = True
        Me.ButtonS.Enabled = False
        Me.ButtonS.Image = CType(resources.GetObject("ButtonS.Image"), System.Drawing.Image)
        Me.ButtonS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonS.Location = New System.Drawing.Point(234, 480)
        Me.ButtonS.Name = "ButtonS"
        Me.ButtonS.Size = New System.Drawing.Size(100, 25)
        Me.ButtonS.TabIndex = 428
        Me.ButtonS.Tag = "28"
        Me.ButtonS.Text = "SALVA"
        Me.ButtonS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonS.UseVisualStyleBackColor = True
        '
        'ButtonI
        '
        Me.ButtonI.AutoEllipsis = True
        Me.ButtonI.Image = CType(resources.GetObject("ButtonI.Image"), System.Drawing.Image)
        Me.ButtonI.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonI.Location = New System.Drawing.Point(718, 480)
        Me.ButtonI.Name = "ButtonI"
        Me.ButtonI.Size = New System.Drawing.Size(100, 25)
        Me.ButtonI.TabIndex = 424
        Me.ButtonI.Tag = "30"
        Me.ButtonI.Text = "INVIA"
        Me.ButtonI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonI.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.TrackBar1)
        Me.GroupBox11.Controls.Add(Me.Label45)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
