<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmInstallazione
    Inherits System.Windows.Forms.Form

    'Form esegue l'override di Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: l'intera procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata mediante Progettazione Windows Form.  
    'Non modificarla nell'Editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmInstallazione))
        Me.GB1 = New System.Windows.Forms.GroupBox()
        Me.DUDCOM = New System.Windows.Forms.DomainUpDown()
        Me.RB_USB = New System.Windows.Forms.RadioButton()
        Me.RB_Internet = New System.Windows.Forms.RadioButton()
        Me.RB_COM = New System.Windows.Forms.RadioButton()
        Me.RB_GSM = New System.Windows.Forms.RadioButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TabAnagraficaMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatabaseDataSet = New lorvaDex.DatabaseDataSet()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.L15 = New System.Windows.Forms.Label()
        Me.TB14 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TB16 = New System.Windows.Forms.TextBox()
        Me.L17 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.BL2 = New System.Windows.Forms.Button()
        Me.L18 = New System.Windows.Forms.Label()
        Me.TB21 = New System.Windows.Forms.TextBox()
        Me.TB20 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.L19 = New System.Windows.Forms.Label()
        Me.TB19 = New System.Windows.Forms.TextBox()
        Me.BL1 = New System.Windows.Forms.Button()
        Me.TB17 = New System.Windows.Forms.TextBox()
        Me.TB18 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.L1 = New System.Windows.Forms.Label()
        Me.TB2 = New System.Windows.Forms.TextBox()
        Me.TB4 = New System.Windows.Forms.TextBox()
        Me.L5 = New System.Windows.Forms.Label()
        Me.L2 = New System.Windows.Forms.Label()
        Me.TB1 = New System.Windows.Forms.TextBox()
        Me.TB12 = New System.Windows.Forms.TextBox()
        Me.L13 = New System.Windows.Forms.Label()
        Me.TB10 = New System.Windows.Forms.TextBox()
        Me.TB9 = New System.Windows.Forms.TextBox()
        Me.TB8 = New System.Windows.Forms.TextBox()
        Me.TB7 = New System.Windows.Forms.TextBox()
        Me.TB6 = New System.Windows.Forms.TextBox()
        Me.TB5 = New System.Windows.Forms.TextBox()
        Me.TB3 = New System.Windows.Forms.TextBox()
        Me.L12 = New System.Windows.Forms.Label()
        Me.L11 = New System.Windows.Forms.Label()
        Me.L10 = New System.Windows.Forms.Label()
        Me.L9 = New System.Windows.Forms.Label()
        Me.L8 = New System.Windows.Forms.Label()
        Me.L7 = New System.Windows.Forms.Label()
        Me.L6 = New System.Windows.Forms.Label()
        Me.L4 = New System.Windows.Forms.Label()
        Me.GB3 = New System.Windows.Forms.GroupBox()
        Me.PW = New System.Windows.Forms.Panel()
        Me.PanelW = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.LabelW2 = New System.Windows.Forms.Label()
        Me.LabelW1 = New System.Windows.Forms.Label()
        Me.GIFW = New System.Windows.Forms.PictureBox()
        Me.WebReset = New System.Windows.Forms.Button()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Linketerm = New System.Windows.Forms.LinkLabel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PanelButtons = New System.Windows.Forms.Panel()
        Me.ButtonGestionePassword = New System.Windows.Forms.Button()
        Me.ButtonModifica = New System.Windows.Forms.Button()
        Me.ButtonSalva = New System.Windows.Forms.Button()
        Me.ButtonAnnulla = New System.Windows.Forms.Button()
        Me.ButtonInvia = New System.Windows.Forms.Button()
        Me.ButtonMaster = New System.Windows.Forms.Button()
        Me.ButtonConnetti = New System.Windows.Forms.Button()
        Me.ButtonLeggi = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PanelWiFi = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.PanelModem = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TB_IMEI = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.LabelLAN = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.NUDLAN = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LabelBox2 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.GB5 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.BL3 = New System.Windows.Forms.Button()
        Me.LedGPRS = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.DUD2 = New System.Windows.Forms.DomainUpDown()
        Me.LabelBox1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DUD1 = New System.Windows.Forms.DomainUpDown()
        Me.TB_Data = New System.Windows.Forms.TextBox()
        Me.TimerCloseC = New System.Windows.Forms.Timer(Me.components)
        Me.TimerBusy = New System.Windows.Forms.Timer(Me.components)
        Me.TimerC = New System.Windows.Forms.Timer(Me.components)
        Me.TimerErr = New System.Windows.Forms.Timer(Me.components)
        Me.GB1.SuspendLayout()
        CType(Me.TabAnagraficaMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB3.SuspendLayout()
        Me.PW.SuspendLayout()
        Me.PanelW.SuspendLayout()
        CType(Me.GIFW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelButtons.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.PanelWiFi.SuspendLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelModem.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDLAN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB5.SuspendLayout()
        Me.SuspendLayout()
        '
        'GB1
        '
        Me.GB1.Controls.Add(Me.DUDCOM)
        Me.GB1.Controls.Add(Me.RB_USB)
        Me.GB1.Controls.Add(Me.RB_Internet)
        Me.GB1.Controls.Add(Me.RB_COM)
        Me.GB1.Controls.Add(Me.RB_GSM)
        Me.GB1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GB1.Location = New System.Drawing.Point(576, 29)
        Me.GB1.Name = "GB1"
        Me.GB1.Size = New System.Drawing.Size(200, 116)
        Me.GB1.TabIndex = 395
        Me.GB1.TabStop = False
        Me.GB1.Tag = "21"
        Me.GB1.Text = "Comunicazione"
        '
        'DUDCOM
        '
        Me.DUDCOM.BackColor = System.Drawing.Color.White
        Me.DUDCOM.Enabled = False
        Me.DUDCOM.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUDCOM.Location = New System.Drawing.Point(102, 116)
        Me.DUDCOM.Name = "DUDCOM"
        Me.DUDCOM.ReadOnly = True
        Me.DUDCOM.Size = New System.Drawing.Size(49, 21)
        Me.DUDCOM.TabIndex = 367
        Me.DUDCOM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB_USB
        '
        Me.RB_USB.AutoEllipsis = True
        Me.RB_USB.Checked = True
        Me.RB_USB.Enabled = False
        Me.RB_USB.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_USB.ForeColor = System.Drawing.Color.Black
        Me.RB_USB.Location = New System.Drawing.Point(14, 28)
        Me.RB_USB.Name = "RB_USB"
        Me.RB_USB.Size = New System.Drawing.Size(62, 17)
        Me.RB_USB.TabIndex = 363
        Me.RB_USB.TabStop = True
        Me.RB_USB.Tag = "2"
        Me.RB_USB.Text = "USB"
        Me.RB_USB.UseVisualStyleBackColor = True
        '
        'RB_Internet
        '
        Me.RB_Internet.AutoEllipsis = True
        Me.RB_Internet.Enabled = False
        Me.RB_Internet.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Internet.ForeColor = System.Drawing.Color.Black
        Me.RB_Internet.Location = New System.Drawing.Point(14, 82)
        Me.RB_Internet.Name = "RB_Internet"
        Me.RB_Internet.Size = New System.Drawing.Size(113, 17)
        Me.RB_Internet.TabIndex = 364
        Me.RB_Internet.Tag = "4"
        Me.RB_Internet.Text = "Internet"
        Me.RB_Internet.UseVisualStyleBackColor = True
        '
        'RB_COM
        '
        Me.RB_COM.AutoEllipsis = True
        Me.RB_COM.Enabled = False
        Me.RB_COM.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_COM.ForeColor = System.Drawing.Color.Black
        Me.RB_COM.Location = New System.Drawing.Point(14, 118)
        Me.RB_COM.Name = "RB_COM"
        Me.RB_COM.Size = New System.Drawing.Size(62, 17)
        Me.RB_COM.TabIndex = 366
        Me.RB_COM.Tag = "3"
        Me.RB_COM.Text = "COM"
        Me.RB_COM.UseVisualStyleBackColor = True
        '
        'RB_GSM
        '
        Me.RB_GSM.AutoEllipsis = True
        Me.RB_GSM.Enabled = False
        Me.RB_GSM.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_GSM.ForeColor = System.Drawing.Color.Black
        Me.RB_GSM.Location = New System.Drawing.Point(14, 55)
        Me.RB_GSM.Name = "RB_GSM"
        Me.RB_GSM.Size = New System.Drawing.Size(113, 17)
        Me.RB_GSM.TabIndex = 365
        Me.RB_GSM.Tag = "5"
        Me.RB_GSM.Text = "GSM"
        Me.RB_GSM.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(294, 103)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(61, 13)
        Me.Label8.TabIndex = 369
        Me.Label8.Tag = "34"
        Me.Label8.Text = "Password"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Lavender
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabAnagraficaMasterBindingSource, "Password", True))
        Me.TextBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Location = New System.Drawing.Point(297, 117)
        Me.TextBox1.MaxLength = 7
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(257, 21)
        Me.TextBox1.TabIndex = 368
        '
        'TabAnagraficaMasterBindingSource
        '
        Me.TabAnagraficaMasterBindingSource.DataMember = "TabAnagraficaMaster"
        Me.TabAnagraficaMasterBindingSource.DataSource = Me.DatabaseDataSet
        '
        'DatabaseDataSet
        '
        Me.DatabaseDataSet.DataSetName = "DatabaseDataSet"
        Me.DatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.Lavender
        Me.TextBox2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Black
        Me.TextBox2.Location = New System.Drawing.Point(297, 80)
        Me.TextBox2.MaxLength = 32
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(190, 21)
        Me.TextBox2.TabIndex = 370
        '
        'L15
        '
        Me.L15.AutoEllipsis = True
        Me.L15.AutoSize = True
        Me.L15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L15.ForeColor = System.Drawing.Color.Black
        Me.L15.Location = New System.Drawing.Point(13, 523)
        Me.L15.Name = "L15"
        Me.L15.Size = New System.Drawing.Size(82, 13)
        Me.L15.TabIndex = 355
        Me.L15.Tag = "22"
        Me.L15.Text = "Numero GSM"
        '
        'TB14
        '
        Me.TB14.BackColor = System.Drawing.Color.Lavender
        Me.TB14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabAnagraficaMasterBindingSource, "NumTelMaster", True))
        Me.TB14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB14.ForeColor = System.Drawing.Color.Black
        Me.TB14.Location = New System.Drawing.Point(16, 537)
        Me.TB14.MaxLength = 30
        Me.TB14.Name = "TB14"
        Me.TB14.ReadOnly = True
        Me.TB14.Size = New System.Drawing.Size(257, 21)
        Me.TB14.TabIndex = 353
        Me.TB14.Tag = ""
        '
        'Label9
        '
        Me.Label9.AutoEllipsis = True
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(294, 66)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(92, 13)
        Me.Label9.TabIndex = 371
        Me.Label9.Tag = "33"
        Me.Label9.Text = "Codice Licenza"
        '
        'TB16
        '
        Me.TB16.BackColor = System.Drawing.Color.Lavender
        Me.TB16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabAnagraficaMasterBindingSource, "NumTelSMS", True))
        Me.TB16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB16.ForeColor = System.Drawing.Color.Black
        Me.TB16.Location = New System.Drawing.Point(297, 43)
        Me.TB16.MaxLength = 30
        Me.TB16.Name = "TB16"
        Me.TB16.ReadOnly = True
        Me.TB16.Size = New System.Drawing.Size(257, 21)
        Me.TB16.TabIndex = 13
        '
        'L17
        '
        Me.L17.AutoEllipsis = True
        Me.L17.AutoSize = True
        Me.L17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L17.ForeColor = System.Drawing.Color.Black
        Me.L17.Location = New System.Drawing.Point(294, 29)
        Me.L17.Name = "L17"
        Me.L17.Size = New System.Drawing.Size(88, 13)
        Me.L17.TabIndex = 283
        Me.L17.Tag = "23"
        Me.L17.Text = "Tel. operatore"
        '
        'Label7
        '
        Me.Label7.AutoEllipsis = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(37, 70)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(157, 13)
        Me.Label7.TabIndex = 361
        Me.Label7.Tag = "31"
        Me.Label7.Text = "Genera XML"
        Me.Label7.Visible = False
        '
        'BL2
        '
        Me.BL2.BackColor = System.Drawing.Color.DarkGreen
        Me.BL2.Enabled = False
        Me.BL2.Location = New System.Drawing.Point(11, 66)
        Me.BL2.Name = "BL2"
        Me.BL2.Size = New System.Drawing.Size(24, 21)
        Me.BL2.TabIndex = 362
        Me.BL2.UseVisualStyleBackColor = False
        Me.BL2.Visible = False
        '
        'L18
        '
        Me.L18.AutoEllipsis = True
        Me.L18.AutoSize = True
        Me.L18.BackColor = System.Drawing.Color.Lavender
        Me.L18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L18.ForeColor = System.Drawing.Color.Black
        Me.L18.Location = New System.Drawing.Point(294, 144)
        Me.L18.Name = "L18"
        Me.L18.Size = New System.Drawing.Size(94, 13)
        Me.L18.TabIndex = 286
        Me.L18.Tag = "25"
        Me.L18.Text = "Tel. per allarmi"
        Me.L18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB21
        '
        Me.TB21.BackColor = System.Drawing.Color.Lavender
        Me.TB21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabAnagraficaMasterBindingSource, "SMS5", True))
        Me.TB21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB21.ForeColor = System.Drawing.Color.Black
        Me.TB21.Location = New System.Drawing.Point(297, 246)
        Me.TB21.MaxLength = 30
        Me.TB21.Name = "TB21"
        Me.TB21.ReadOnly = True
        Me.TB21.Size = New System.Drawing.Size(257, 21)
        Me.TB21.TabIndex = 335
        '
        'TB20
        '
        Me.TB20.BackColor = System.Drawing.Color.Lavender
        Me.TB20.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabAnagraficaMasterBindingSource, "SMS4", True))
        Me.TB20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB20.ForeColor = System.Drawing.Color.Black
        Me.TB20.Location = New System.Drawing.Point(297, 224)
        Me.TB20.MaxLength = 30
        Me.TB20.Name = "TB20"
        Me.TB20.ReadOnly = True
        Me.TB20.Size = New System.Drawing.Size(257, 21)
        Me.TB20.TabIndex = 334
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(281, 249)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(14, 13)
        Me.Label5.TabIndex = 360
        Me.Label5.Text = "5"
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(281, 161)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(14, 13)
        Me.Label1.TabIndex = 356
        Me.Label1.Text = "1"
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(281, 227)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(14, 13)
        Me.Label4.TabIndex = 359
        Me.Label4.Text = "4"
        '
        'L19
        '
        Me.L19.AutoEllipsis = True
        Me.L19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L19.ForeColor = System.Drawing.Color.Black
        Me.L19.Location = New System.Drawing.Point(37, 22)
        Me.L19.Name = "L19"
        Me.L19.Size = New System.Drawing.Size(157, 13)
        Me.L19.TabIndex = 341
        Me.L19.Tag = "24"
        Me.L19.Text = "Allarmi SMS da Master"
        '
        'TB19
        '
        Me.TB19.BackColor = System.Drawing.Color.Lavender
        Me.TB19.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabAnagraficaMasterBindingSource, "SMS3", True))
        Me.TB19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB19.ForeColor = System.Drawing.Color.Black
        Me.TB19.Location = New System.Drawing.Point(297, 202)
        Me.TB19.MaxLength = 30
        Me.TB19.Name = "TB19"
        Me.TB19.ReadOnly = True
        Me.TB19.Size = New System.Drawing.Size(257, 21)
        Me.TB19.TabIndex = 333
        '
        'BL1
        '
        Me.BL1.BackColor = System.Drawing.Color.DarkGreen
        Me.BL1.Enabled = False
        Me.BL1.Location = New System.Drawing.Point(11, 18)
        Me.BL1.Name = "BL1"
        Me.BL1.Size = New System.Drawing.Size(24, 21)
        Me.BL1.TabIndex = 342
        Me.BL1.UseVisualStyleBackColor = False
        '
        'TB17
        '
        Me.TB17.BackColor = System.Drawing.Color.Lavender
        Me.TB17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabAnagraficaMasterBindingSource, "SMS1", True))
        Me.TB17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB17.ForeColor = System.Drawing.Color.Black
        Me.TB17.Location = New System.Drawing.Point(297, 158)
        Me.TB17.MaxLength = 30
        Me.TB17.Name = "TB17"
        Me.TB17.ReadOnly = True
        Me.TB17.Size = New System.Drawing.Size(257, 21)
        Me.TB17.TabIndex = 331
        '
        'TB18
        '
        Me.TB18.AcceptsReturn = True
        Me.TB18.BackColor = System.Drawing.Color.Lavender
        Me.TB18.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabAnagraficaMasterBindingSource, "SMS2", True))
        Me.TB18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB18.ForeColor = System.Drawing.Color.Black
        Me.TB18.Location = New System.Drawing.Point(297, 180)
        Me.TB18.MaxLength = 30
        Me.TB18.Name = "TB18"
        Me.TB18.ReadOnly = True
        Me.TB18.Size = New System.Drawing.Size(257, 21)
        Me.TB18.TabIndex = 332
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(281, 183)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(14, 13)
        Me.Label2.TabIndex = 357
        Me.Label2.Text = "2"
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(281, 205)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 13)
        Me.Label3.TabIndex = 358
        Me.Label3.Text = "3"
        '
        'L1
        '
        Me.L1.AutoEllipsis = True
        Me.L1.AutoSize = True
        Me.L1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1.ForeColor = System.Drawing.Color.Black
        Me.L1.Location = New System.Drawing.Point(13, 29)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(73, 13)
        Me.L1.TabIndex = 368
        Me.L1.Tag = "8"
        Me.L1.Text = "Tipo Master"
        '
        'TB2
        '
        Me.TB2.BackColor = System.Drawing.Color.Lavender
        Me.TB2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TB2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabAnagraficaMasterBindingSource, "IDMaster", True))
        Me.TB2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2.ForeColor = System.Drawing.Color.Black
        Me.TB2.Location = New System.Drawing.Point(146, 81)
        Me.TB2.MaxLength = 7
        Me.TB2.Name = "TB2"
        Me.TB2.ReadOnly = True
        Me.TB2.Size = New System.Drawing.Size(127, 21)
        Me.TB2.TabIndex = 0
        '
        'TB4
        '
        Me.TB4.BackColor = System.Drawing.Color.Lavender
        Me.TB4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabAnagraficaMasterBindingSource, "MatricolaOLD", True))
        Me.TB4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB4.ForeColor = System.Drawing.Color.Black
        Me.TB4.Location = New System.Drawing.Point(16, 157)
        Me.TB4.MaxLength = 7
        Me.TB4.Name = "TB4"
        Me.TB4.ReadOnly = True
        Me.TB4.Size = New System.Drawing.Size(257, 21)
        Me.TB4.TabIndex = 381
        '
        'L5
        '
        Me.L5.AutoEllipsis = True
        Me.L5.AutoSize = True
        Me.L5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L5.ForeColor = System.Drawing.Color.Black
        Me.L5.Location = New System.Drawing.Point(13, 143)
        Me.L5.Name = "L5"
        Me.L5.Size = New System.Drawing.Size(126, 13)
        Me.L5.TabIndex = 394
        Me.L5.Tag = "11"
        Me.L5.Text = "Matricola precedente"
        '
        'L2
        '
        Me.L2.AutoEllipsis = True
        Me.L2.AutoSize = True
        Me.L2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2.ForeColor = System.Drawing.Color.Black
        Me.L2.Location = New System.Drawing.Point(143, 67)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(99, 13)
        Me.L2.TabIndex = 393
        Me.L2.Tag = "9"
        Me.L2.Text = "ID  installazione"
        '
        'TB1
        '
        Me.TB1.BackColor = System.Drawing.Color.Lavender
        Me.TB1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TB1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB1.ForeColor = System.Drawing.Color.Black
        Me.TB1.Location = New System.Drawing.Point(16, 81)
        Me.TB1.MaxLength = 7
        Me.TB1.Name = "TB1"
        Me.TB1.ReadOnly = True
        Me.TB1.Size = New System.Drawing.Size(127, 21)
        Me.TB1.TabIndex = 370
        '
        'TB12
        '
        Me.TB12.BackColor = System.Drawing.Color.Lavender
        Me.TB12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabAnagraficaMasterBindingSource, "Note", True))
        Me.TB12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB12.ForeColor = System.Drawing.Color.Black
        Me.TB12.Location = New System.Drawing.Point(16, 499)
        Me.TB12.MaxLength = 25
        Me.TB12.Name = "TB12"
        Me.TB12.ReadOnly = True
        Me.TB12.Size = New System.Drawing.Size(257, 21)
        Me.TB12.TabIndex = 380
        '
        'L13
        '
        Me.L13.AutoEllipsis = True
        Me.L13.AutoSize = True
        Me.L13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L13.ForeColor = System.Drawing.Color.Black
        Me.L13.Location = New System.Drawing.Point(13, 485)
        Me.L13.Name = "L13"
        Me.L13.Size = New System.Drawing.Size(33, 13)
        Me.L13.TabIndex = 391
        Me.L13.Tag = "20"
        Me.L13.Text = "Note"
        '
        'TB10
        '
        Me.TB10.BackColor = System.Drawing.Color.Lavender
        Me.TB10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabAnagraficaMasterBindingSource, "Provincia", True))
        Me.TB10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB10.ForeColor = System.Drawing.Color.Black
        Me.TB10.Location = New System.Drawing.Point(16, 423)
        Me.TB10.MaxLength = 2
        Me.TB10.Name = "TB10"
        Me.TB10.ReadOnly = True
        Me.TB10.Size = New System.Drawing.Size(257, 21)
        Me.TB10.TabIndex = 378
        '
        'TB9
        '
        Me.TB9.BackColor = System.Drawing.Color.Lavender
        Me.TB9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabAnagraficaMasterBindingSource, "Citta", True))
        Me.TB9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB9.ForeColor = System.Drawing.Color.Black
        Me.TB9.Location = New System.Drawing.Point(16, 385)
        Me.TB9.MaxLength = 20
        Me.TB9.Name = "TB9"
        Me.TB9.ReadOnly = True
        Me.TB9.Size = New System.Drawing.Size(257, 21)
        Me.TB9.TabIndex = 377
        '
        'TB8
        '
        Me.TB8.BackColor = System.Drawing.Color.Lavender
        Me.TB8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabAnagraficaMasterBindingSource, "Indirizzo", True))
        Me.TB8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB8.ForeColor = System.Drawing.Color.Black
        Me.TB8.Location = New System.Drawing.Point(16, 347)
        Me.TB8.MaxLength = 30
        Me.TB8.Name = "TB8"
        Me.TB8.ReadOnly = True
        Me.TB8.Size = New System.Drawing.Size(257, 21)
        Me.TB8.TabIndex = 376
        '
        'TB7
        '
        Me.TB7.AcceptsReturn = True
        Me.TB7.BackColor = System.Drawing.Color.Lavender
        Me.TB7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabAnagraficaMasterBindingSource, "Descrizione", True))
        Me.TB7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB7.ForeColor = System.Drawing.Color.Black
        Me.TB7.Location = New System.Drawing.Point(16, 309)
        Me.TB7.MaxLength = 30
        Me.TB7.Name = "TB7"
        Me.TB7.ReadOnly = True
        Me.TB7.Size = New System.Drawing.Size(257, 21)
        Me.TB7.TabIndex = 375
        '
        'TB6
        '
        Me.TB6.BackColor = System.Drawing.Color.Lavender
        Me.TB6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabAnagraficaMasterBindingSource, "DataOra", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "g"))
        Me.TB6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB6.ForeColor = System.Drawing.Color.Black
        Me.TB6.Location = New System.Drawing.Point(16, 271)
        Me.TB6.Name = "TB6"
        Me.TB6.ReadOnly = True
        Me.TB6.Size = New System.Drawing.Size(257, 21)
        Me.TB6.TabIndex = 374
        '
        'TB5
        '
        Me.TB5.BackColor = System.Drawing.Color.Lavender
        Me.TB5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabAnagraficaMasterBindingSource, "FW", True))
        Me.TB5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB5.ForeColor = System.Drawing.Color.Black
        Me.TB5.Location = New System.Drawing.Point(16, 195)
        Me.TB5.MaxLength = 20
        Me.TB5.Name = "TB5"
        Me.TB5.ReadOnly = True
        Me.TB5.Size = New System.Drawing.Size(257, 21)
        Me.TB5.TabIndex = 373
        '
        'TB3
        '
        Me.TB3.BackColor = System.Drawing.Color.Lavender
        Me.TB3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabAnagraficaMasterBindingSource, "Matricola", True))
        Me.TB3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB3.ForeColor = System.Drawing.Color.Black
        Me.TB3.Location = New System.Drawing.Point(16, 119)
        Me.TB3.MaxLength = 7
        Me.TB3.Name = "TB3"
        Me.TB3.ReadOnly = True
        Me.TB3.Size = New System.Drawing.Size(257, 21)
        Me.TB3.TabIndex = 372
        '
        'L12
        '
        Me.L12.AutoEllipsis = True
        Me.L12.AutoSize = True
        Me.L12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L12.ForeColor = System.Drawing.Color.Black
        Me.L12.Location = New System.Drawing.Point(13, 447)
        Me.L12.Name = "L12"
        Me.L12.Size = New System.Drawing.Size(52, 13)
        Me.L12.TabIndex = 390
        Me.L12.Tag = "19"
        Me.L12.Text = "Nazione"
        '
        'L11
        '
        Me.L11.AutoEllipsis = True
        Me.L11.AutoSize = True
        Me.L11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L11.ForeColor = System.Drawing.Color.Black
        Me.L11.Location = New System.Drawing.Point(13, 409)
        Me.L11.Name = "L11"
        Me.L11.Size = New System.Drawing.Size(59, 13)
        Me.L11.TabIndex = 389
        Me.L11.Tag = "18"
        Me.L11.Text = "Provincia"
        '
        'L10
        '
        Me.L10.AutoEllipsis = True
        Me.L10.AutoSize = True
        Me.L10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L10.ForeColor = System.Drawing.Color.Black
        Me.L10.Location = New System.Drawing.Point(13, 371)
        Me.L10.Name = "L10"
        Me.L10.Size = New System.Drawing.Size(34, 13)
        Me.L10.TabIndex = 388
        Me.L10.Tag = "17"
        Me.L10.Text = "Città"
        '
        'L9
        '
        Me.L9.AutoEllipsis = True
        Me.L9.AutoSize = True
        Me.L9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L9.ForeColor = System.Drawing.Color.Black
        Me.L9.Location = New System.Drawing.Point(13, 333)
        Me.L9.Name = "L9"
        Me.L9.Size = New System.Drawing.Size(56, 13)
        Me.L9.TabIndex = 387
        Me.L9.Tag = "16"
        Me.L9.Text = "Indirizzo"
        '
        'L8
        '
        Me.L8.AutoEllipsis = True
        Me.L8.AutoSize = True
        Me.L8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L8.ForeColor = System.Drawing.Color.Black
        Me.L8.Location = New System.Drawing.Point(13, 295)
        Me.L8.Name = "L8"
        Me.L8.Size = New System.Drawing.Size(73, 13)
        Me.L8.TabIndex = 386
        Me.L8.Tag = "15"
        Me.L8.Text = "Descrizione"
        '
        'L7
        '
        Me.L7.AutoEllipsis = True
        Me.L7.AutoSize = True
        Me.L7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L7.ForeColor = System.Drawing.Color.Black
        Me.L7.Location = New System.Drawing.Point(13, 257)
        Me.L7.Name = "L7"
        Me.L7.Size = New System.Drawing.Size(141, 13)
        Me.L7.TabIndex = 385
        Me.L7.Tag = "14"
        Me.L7.Text = "Data/Ora ultima config."
        '
        'L6
        '
        Me.L6.AutoEllipsis = True
        Me.L6.AutoSize = True
        Me.L6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L6.ForeColor = System.Drawing.Color.Black
        Me.L6.Location = New System.Drawing.Point(13, 181)
        Me.L6.Name = "L6"
        Me.L6.Size = New System.Drawing.Size(114, 13)
        Me.L6.TabIndex = 384
        Me.L6.Tag = "12"
        Me.L6.Text = "Versione Firmware"
        '
        'L4
        '
        Me.L4.AutoEllipsis = True
        Me.L4.AutoSize = True
        Me.L4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L4.ForeColor = System.Drawing.Color.Black
        Me.L4.Location = New System.Drawing.Point(13, 105)
        Me.L4.Name = "L4"
        Me.L4.Size = New System.Drawing.Size(58, 13)
        Me.L4.TabIndex = 383
        Me.L4.Tag = "10"
        Me.L4.Text = "Matricola"
        '
        'GB3
        '
        Me.GB3.Controls.Add(Me.PW)
        Me.GB3.Controls.Add(Me.WebReset)
        Me.GB3.Controls.Add(Me.TextBox8)
        Me.GB3.Controls.Add(Me.Label22)
        Me.GB3.Controls.Add(Me.Linketerm)
        Me.GB3.Controls.Add(Me.Label17)
        Me.GB3.Controls.Add(Me.PanelButtons)
        Me.GB3.Controls.Add(Me.GroupBox1)
        Me.GB3.Controls.Add(Me.LabelBox2)
        Me.GB3.Controls.Add(Me.Label19)
        Me.GB3.Controls.Add(Me.GB5)
        Me.GB3.Controls.Add(Me.LedGPRS)
        Me.GB3.Controls.Add(Me.GB1)
        Me.GB3.Controls.Add(Me.Label8)
        Me.GB3.Controls.Add(Me.DUD2)
        Me.GB3.Controls.Add(Me.LabelBox1)
        Me.GB3.Controls.Add(Me.Label6)
        Me.GB3.Controls.Add(Me.TextBox1)
        Me.GB3.Controls.Add(Me.DUD1)
        Me.GB3.Controls.Add(Me.TB_Data)
        Me.GB3.Controls.Add(Me.Label3)
        Me.GB3.Controls.Add(Me.L1)
        Me.GB3.Controls.Add(Me.TextBox2)
        Me.GB3.Controls.Add(Me.Label2)
        Me.GB3.Controls.Add(Me.L15)
        Me.GB3.Controls.Add(Me.L4)
        Me.GB3.Controls.Add(Me.TB18)
        Me.GB3.Controls.Add(Me.TB14)
        Me.GB3.Controls.Add(Me.Label9)
        Me.GB3.Controls.Add(Me.TB17)
        Me.GB3.Controls.Add(Me.TB16)
        Me.GB3.Controls.Add(Me.TB19)
        Me.GB3.Controls.Add(Me.L6)
        Me.GB3.Controls.Add(Me.L17)
        Me.GB3.Controls.Add(Me.L18)
        Me.GB3.Controls.Add(Me.L7)
        Me.GB3.Controls.Add(Me.Label4)
        Me.GB3.Controls.Add(Me.TB2)
        Me.GB3.Controls.Add(Me.L8)
        Me.GB3.Controls.Add(Me.TB21)
        Me.GB3.Controls.Add(Me.TB4)
        Me.GB3.Controls.Add(Me.L9)
        Me.GB3.Controls.Add(Me.Label1)
        Me.GB3.Controls.Add(Me.L5)
        Me.GB3.Controls.Add(Me.L10)
        Me.GB3.Controls.Add(Me.Label5)
        Me.GB3.Controls.Add(Me.L2)
        Me.GB3.Controls.Add(Me.L11)
        Me.GB3.Controls.Add(Me.TB20)
        Me.GB3.Controls.Add(Me.L12)
        Me.GB3.Controls.Add(Me.TB1)
        Me.GB3.Controls.Add(Me.TB3)
        Me.GB3.Controls.Add(Me.TB5)
        Me.GB3.Controls.Add(Me.TB12)
        Me.GB3.Controls.Add(Me.TB6)
        Me.GB3.Controls.Add(Me.L13)
        Me.GB3.Controls.Add(Me.TB7)
        Me.GB3.Controls.Add(Me.TB8)
        Me.GB3.Controls.Add(Me.TB9)
        Me.GB3.Controls.Add(Me.TB10)
        Me.GB3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GB3.Location = New System.Drawing.Point(9, 10)
        Me.GB3.Name = "GB3"
        Me.GB3.Size = New System.Drawing.Size(793, 579)
        Me.GB3.TabIndex = 400
        Me.GB3.TabStop = False
        Me.GB3.Tag = "7"
        Me.GB3.Text = "Anagrafica"
        '
        'PW
        '
        Me.PW.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PW.Controls.Add(Me.PanelW)
        Me.PW.Location = New System.Drawing.Point(278, 147)
        Me.PW.Name = "PW"
        Me.PW.Size = New System.Drawing.Size(292, 159)
        Me.PW.TabIndex = 499
        Me.PW.Visible = False
        '
        'PanelW
        '
        Me.PanelW.BackColor = System.Drawing.Color.White
        Me.PanelW.Controls.Add(Me.Label30)
        Me.PanelW.Controls.Add(Me.LabelW2)
        Me.PanelW.Controls.Add(Me.LabelW1)
        Me.PanelW.Controls.Add(Me.GIFW)
        Me.PanelW.Location = New System.Drawing.Point(5, 5)
        Me.PanelW.Name = "PanelW"
        Me.PanelW.Size = New System.Drawing.Size(282, 149)
        Me.PanelW.TabIndex = 498
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(112, 97)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(57, 14)
        Me.Label30.TabIndex = 661
        Me.Label30.Text = "00:00"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label30.Visible = False
        '
        'LabelW2
        '
        Me.LabelW2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelW2.Font = New System.Drawing.Font("Verdana", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelW2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelW2.Location = New System.Drawing.Point(2, 117)
        Me.LabelW2.Name = "LabelW2"
        Me.LabelW2.Size = New System.Drawing.Size(275, 25)
        Me.LabelW2.TabIndex = 660
        Me.LabelW2.Text = "...SERVER CONNECTING..."
        Me.LabelW2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelW1
        '
        Me.LabelW1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelW1.Font = New System.Drawing.Font("Verdana", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelW1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabelW1.Location = New System.Drawing.Point(2, 7)
        Me.LabelW1.Name = "LabelW1"
        Me.LabelW1.Size = New System.Drawing.Size(275, 20)
        Me.LabelW1.TabIndex = 659
        Me.LabelW1.Text = "WAIT"
        Me.LabelW1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GIFW
        '
        Me.GIFW.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GIFW.Image = CType(resources.GetObject("GIFW.Image"), System.Drawing.Image)
        Me.GIFW.Location = New System.Drawing.Point(111, 48)
        Me.GIFW.Name = "GIFW"
        Me.GIFW.Size = New System.Drawing.Size(57, 48)
        Me.GIFW.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.GIFW.TabIndex = 658
        Me.GIFW.TabStop = False
        '
        'WebReset
        '
        Me.WebReset.BackColor = System.Drawing.Color.White
        Me.WebReset.BackgroundImage = CType(resources.GetObject("WebReset.BackgroundImage"), System.Drawing.Image)
        Me.WebReset.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.WebReset.Enabled = False
        Me.WebReset.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebReset.Location = New System.Drawing.Point(746, 151)
        Me.WebReset.Name = "WebReset"
        Me.WebReset.Size = New System.Drawing.Size(24, 24)
        Me.WebReset.TabIndex = 500
        Me.WebReset.UseVisualStyleBackColor = False
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.Lavender
        Me.TextBox8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.ForeColor = System.Drawing.Color.Black
        Me.TextBox8.Location = New System.Drawing.Point(490, 80)
        Me.TextBox8.MaxLength = 32
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(64, 21)
        Me.TextBox8.TabIndex = 498
        '
        'Label22
        '
        Me.Label22.AutoEllipsis = True
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(487, 66)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(40, 13)
        Me.Label22.TabIndex = 499
        Me.Label22.Tag = ""
        Me.Label22.Text = "Serial"
        '
        'Linketerm
        '
        Me.Linketerm.ActiveLinkColor = System.Drawing.Color.DarkCyan
        Me.Linketerm.BackColor = System.Drawing.Color.Gold
        Me.Linketerm.DisabledLinkColor = System.Drawing.Color.DarkCyan
        Me.Linketerm.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Linketerm.ForeColor = System.Drawing.Color.DarkCyan
        Me.Linketerm.LinkColor = System.Drawing.Color.DarkCyan
        Me.Linketerm.Location = New System.Drawing.Point(579, 277)
        Me.Linketerm.Name = "Linketerm"
        Me.Linketerm.Size = New System.Drawing.Size(194, 21)
        Me.Linketerm.TabIndex = 497
        Me.Linketerm.TabStop = True
        Me.Linketerm.Text = "www.vendor.example"
        Me.Linketerm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Linketerm.VisitedLinkColor = System.Drawing.Color.DarkCyan
        '
        'Label17
        '
        Me.Label17.AutoEllipsis = True
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(13, 67)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(59, 13)
        Me.Label17.TabIndex = 455
        Me.Label17.Tag = ""
        Me.Label17.Text = "ID jalnelor"
        '
        'PanelButtons
        '
        Me.PanelButtons.Controls.Add(Me.ButtonGestionePassword)
        Me.PanelButtons.Controls.Add(Me.ButtonModifica)
        Me.PanelButtons.Controls.Add(Me.ButtonSalva)
        Me.PanelButtons.Controls.Add(Me.ButtonAnnulla)
        Me.PanelButtons.Controls.Add(Me.ButtonInvia)
        Me.PanelButtons.Controls.Add(Me.ButtonMaster)
        Me.PanelButtons.Controls.Add(Me.ButtonConnetti)
        Me.PanelButtons.Controls.Add(Me.ButtonLeggi)
        Me.PanelButtons.ForeColor = System.Drawing.SystemColors.Control
        Me.PanelButtons.Location = New System.Drawing.Point(571, 299)
        Me.PanelButtons.Name = "PanelButtons"
        Me.PanelButtons.Size = New System.Drawing.Size(210, 268)
        Me.PanelButtons.TabIndex = 402
        '
        'ButtonGestionePassword
        '
        Me.ButtonGestionePassword.AutoEllipsis = True
        Me.ButtonGestionePassword.BackColor = System.Drawing.Color.White
        Me.ButtonGestionePassword.Enabled = False
        Me.ButtonGestionePassword.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGestionePassword.ForeColor = System.Drawing.Color.Black
        Me.ButtonGestionePassword.Image = CType(resources.GetObject("ButtonGestionePassword.Image"), System.Drawing.Image)
        Me.ButtonGestionePassword.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonGestionePassword.Location = New System.Drawing.Point(8, 236)
        Me.ButtonGestionePassword.Name = "ButtonGestionePassword"
        Me.ButtonGestionePassword.Size = New System.Drawing.Size(194, 26)
        Me.ButtonGestionePassword.TabIndex = 372
        Me.ButtonGestionePassword.Tag = "37"
        Me.ButtonGestionePassword.Text = "GESTIONE PASSWORD"
        Me.ButtonGestionePassword.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonGestionePassword.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ButtonGestionePassword.UseVisualStyleBackColor = False
        '
        'ButtonModifica
        '
        Me.ButtonModifica.AutoEllipsis = True
        Me.ButtonModifica.BackColor = System.Drawing.Color.White
        Me.ButtonModifica.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonModifica.ForeColor = System.Drawing.Color.Black
        Me.ButtonModifica.Image = CType(resources.GetObject("ButtonModifica.Image"), System.Drawing.Image)
        Me.ButtonModifica.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonModifica.Location = New System.Drawing.Point(8, 44)
        Me.ButtonModifica.Name = "ButtonModifica"
        Me.ButtonModifica.Size = New System.Drawing.Size(194, 26)
        Me.ButtonModifica.TabIndex = 0
        Me.ButtonModifica.Tag = "27"
        Me.ButtonModifica.Text = "MODIFICA"
        Me.ButtonModifica.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonModifica.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ButtonModifica.UseVisualStyleBackColor = False
        '
        'ButtonSalva
        '
        Me.ButtonSalva.AutoEllipsis = True
        Me.ButtonSalva.BackColor = System.Drawing.Color.White
        Me.ButtonSalva.Enabled = False
        Me.ButtonSalva.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSalva.ForeColor = System.Drawing.Color.Black
        Me.ButtonSalva.Image = CType(resources.GetObject("ButtonSalva.Image"), System.Drawing.Image)
        Me.ButtonSalva.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonSalva.Location = New System.Drawing.Point(8, 108)
        Me.ButtonSalva.Name = "ButtonSalva"
        Me.ButtonSalva.Size = New System.Drawing.Size(194, 26)
        Me.ButtonSalva.TabIndex = 367
        Me.ButtonSalva.Tag = "29"
        Me.ButtonSalva.Text = "SALVA"
        Me.ButtonSalva.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonSalva.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ButtonSalva.UseVisualStyleBackColor = False
        '
        'ButtonAnnulla
        '
        Me.ButtonAnnulla.AutoEllipsis = True
        Me.ButtonAnnulla.BackColor = System.Drawing.Color.White
        Me.ButtonAnnulla.Enabled = False
        Me.ButtonAnnulla.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAnnulla.ForeColor = System.Drawing.Color.Black
        Me.ButtonAnnulla.Image = CType(resources.GetObject("ButtonAnnulla.Image"), System.Drawing.Image)
        Me.ButtonAnnulla.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonAnnulla.Location = New System.Drawing.Point(8, 76)
        Me.ButtonAnnulla.Name = "ButtonAnnulla"
        Me.ButtonAnnulla.Size = New System.Drawing.Size(194, 26)
        Me.ButtonAnnulla.TabIndex = 1
        Me.ButtonAnnulla.Tag = "28"
        Me.ButtonAnnulla.Text = "ANNULLA"
        Me.ButtonAnnulla.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonAnnulla.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ButtonAnnulla.UseVisualStyleBackColor = False
        '
        'ButtonInvia
        '
        Me.ButtonInvia.AutoEllipsis = True
        Me.ButtonInvia.BackColor = System.Drawing.Color.White
        Me.ButtonInvia.Enabled = False
        Me.ButtonInvia.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInvia.ForeColor = System.Drawing.Color.Black
        Me.ButtonInvia.Image = CType(resources.GetObject("ButtonInvia.Image"), System.Drawing.Image)
        Me.ButtonInvia.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonInvia.Location = New System.Drawing.Point(8, 204)
        Me.ButtonInvia.Name = "ButtonInvia"
        Me.ButtonInvia.Size = New System.Drawing.Size(194, 26)
        Me.ButtonInvia.TabIndex = 2
        Me.ButtonInvia.Tag = "30"
        Me.ButtonInvia.Text = "INVIA"
        Me.ButtonInvia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonInvia.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ButtonInvia.UseVisualStyleBackColor = False
        '
        'ButtonMaster
        '
        Me.ButtonMaster.AutoEllipsis = True
        Me.ButtonMaster.BackColor = System.Drawing.Color.White
        Me.ButtonMaster.Enabled = False
        Me.ButtonMaster.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMaster.ForeColor = System.Drawing.Color.Black
        Me.ButtonMaster.Image = CType(resources.GetObject("ButtonMaster.Image"), System.Drawing.Image)
        Me.ButtonMaster.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonMaster.Location = New System.Drawing.Point(8, 12)
        Me.ButtonMaster.Name = "ButtonMaster"
        Me.ButtonMaster.Size = New System.Drawing.Size(194, 26)
        Me.ButtonMaster.TabIndex = 368
        Me.ButtonMaster.Tag = "6"
        Me.ButtonMaster.Text = "MASTER"
        Me.ButtonMaster.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonMaster.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ButtonMaster.UseVisualStyleBackColor = False
        '
        'ButtonConnetti
        '
        Me.ButtonConnetti.AutoEllipsis = True
        Me.ButtonConnetti.BackColor = System.Drawing.Color.White
        Me.ButtonConnetti.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonConnetti.Enabled = False
        Me.ButtonConnetti.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonConnetti.ForeColor = System.Drawing.Color.Black
        Me.ButtonConnetti.Image = CType(resources.GetObject("ButtonConnetti.Image"), System.Drawing.Image)
        Me.ButtonConnetti.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonConnetti.Location = New System.Drawing.Point(8, 140)
        Me.ButtonConnetti.Name = "ButtonConnetti"
        Me.ButtonConnetti.Size = New System.Drawing.Size(194, 26)
        Me.ButtonConnetti.TabIndex = 369
        Me.ButtonConnetti.Tag = ""
        Me.ButtonConnetti.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonConnetti.UseVisualStyleBackColor = False
        '
        'ButtonLeggi
        '
        Me.ButtonLeggi.AutoEllipsis = True
        Me.ButtonLeggi.BackColor = System.Drawing.Color.White
        Me.ButtonLeggi.Enabled = False
        Me.ButtonLeggi.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLeggi.ForeColor = System.Drawing.Color.Black
        Me.ButtonLeggi.Image = CType(resources.GetObject("ButtonLeggi.Image"), System.Drawing.Image)
        Me.ButtonLeggi.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonLeggi.Location = New System.Drawing.Point(8, 172)
        Me.ButtonLeggi.Name = "ButtonLeggi"
        Me.ButtonLeggi.Size = New System.Drawing.Size(194, 26)
        Me.ButtonLeggi.TabIndex = 32
        Me.ButtonLeggi.Tag = "26"
        Me.ButtonLeggi.Text = "LEGGI"
        Me.ButtonLeggi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonLeggi.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ButtonLeggi.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PanelWiFi)
        Me.GroupBox1.Controls.Add(Me.PanelModem)
        Me.GroupBox1.Controls.Add(Me.LabelLAN)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.TextBox6)
        Me.GroupBox1.Controls.Add(Me.NUDLAN)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.TextBox7)
        Me.GroupBox1.Controls.Add(Me.LinkLabel1)
        Me.GroupBox1.Controls.Add(Me.LinkLabel2)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox1.Location = New System.Drawing.Point(284, 274)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(279, 295)
        Me.GroupBox1.TabIndex = 454
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = ""
        Me.GroupBox1.Text = "WEB"
        '
        'PanelWiFi
        '
        Me.PanelWiFi.Controls.Add(Me.Label26)
        Me.PanelWiFi.Controls.Add(Me.Label28)
        Me.PanelWiFi.Controls.Add(Me.NumericUpDown4)
        Me.PanelWiFi.Controls.Add(Me.TextBox9)
        Me.PanelWiFi.Controls.Add(Me.Label23)
        Me.PanelWiFi.Controls.Add(Me.Label25)
        Me.PanelWiFi.Controls.Add(Me.TextBox10)
        Me.PanelWiFi.Controls.Add(Me.Label27)
        Me.PanelWiFi.Controls.Add(Me.Label29)
        Me.PanelWiFi.Controls.Add(Me.NumericUpDown3)
        Me.PanelWiFi.Location = New System.Drawing.Point(58, 133)
        Me.PanelWiFi.Name = "PanelWiFi"
        Me.PanelWiFi.Size = New System.Drawing.Size(265, 156)
        Me.PanelWiFi.TabIndex = 503
        Me.PanelWiFi.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoEllipsis = True
        Me.Label26.BackColor = System.Drawing.Color.Lavender
        Me.Label26.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(6, 95)
        Me.Label26.Name = "Label26"
        Me.Label26.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label26.Size = New System.Drawing.Size(238, 17)
        Me.Label26.TabIndex = 511
        Me.Label26.Text = "none"
        '
        'Label28
        '
        Me.Label28.AutoEllipsis = True
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(1, 79)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(95, 13)
        Me.Label28.TabIndex = 509
        Me.Label28.Tag = "43"
        Me.Label28.Text = "Tipo Protezione"
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Location = New System.Drawing.Point(4, 93)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(257, 21)
        Me.NumericUpDown4.TabIndex = 510
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.Lavender
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabAnagraficaMasterBindingSource, "LAN_Password", True))
        Me.TextBox9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.ForeColor = System.Drawing.Color.Black
        Me.TextBox9.Location = New System.Drawing.Point(4, 55)
        Me.TextBox9.MaxLength = 32
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(257, 21)
        Me.TextBox9.TabIndex = 508
        '
        'Label23
        '
        Me.Label23.AutoEllipsis = True
        Me.Label23.BackColor = System.Drawing.Color.Lavender
        Me.Label23.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(6, 133)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(238, 17)
        Me.Label23.TabIndex = 499
        Me.Label23.Text = "WPA-TKIP"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.AutoEllipsis = True
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(1, 41)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(61, 13)
        Me.Label25.TabIndex = 507
        Me.Label25.Tag = ""
        Me.Label25.Text = "Password"
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.Lavender
        Me.TextBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabAnagraficaMasterBindingSource, "LAN_NomeRete", True))
        Me.TextBox10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(4, 16)
        Me.TextBox10.MaxLength = 20
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(257, 21)
        Me.TextBox10.TabIndex = 445
        '
        'Label27
        '
        Me.Label27.AutoEllipsis = True
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(1, 2)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(70, 13)
        Me.Label27.TabIndex = 449
        Me.Label27.Tag = "41"
        Me.Label27.Text = "Nome Rete"
        '
        'Label29
        '
        Me.Label29.AutoEllipsis = True
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(1, 117)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(125, 13)
        Me.Label29.TabIndex = 453
        Me.Label29.Tag = "42"
        Me.Label29.Text = "Tipo Protezione WPA"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Location = New System.Drawing.Point(4, 131)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(257, 21)
        Me.NumericUpDown3.TabIndex = 498
        '
        'PanelModem
        '
        Me.PanelModem.Controls.Add(Me.Label18)
        Me.PanelModem.Controls.Add(Me.TB_IMEI)
        Me.PanelModem.Controls.Add(Me.Label16)
        Me.PanelModem.Controls.Add(Me.Label24)
        Me.PanelModem.Controls.Add(Me.TextBox4)
        Me.PanelModem.Controls.Add(Me.Label12)
        Me.PanelModem.Controls.Add(Me.Label15)
        Me.PanelModem.Controls.Add(Me.TextBox3)
        Me.PanelModem.Controls.Add(Me.TextBox5)
        Me.PanelModem.Controls.Add(Me.Label11)
        Me.PanelModem.Controls.Add(Me.NumericUpDown1)
        Me.PanelModem.Location = New System.Drawing.Point(6, 133)
        Me.PanelModem.Name = "PanelModem"
        Me.PanelModem.Size = New System.Drawing.Size(265, 156)
        Me.PanelModem.TabIndex = 509
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Lavender
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(6, 18)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(238, 17)
        Me.Label18.TabIndex = 509
        Me.Label18.Text = "..."
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB_IMEI
        '
        Me.TB_IMEI.BackColor = System.Drawing.Color.Lavender
        Me.TB_IMEI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabAnagraficaMasterBindingSource, "IMEI", True))
        Me.TB_IMEI.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_IMEI.ForeColor = System.Drawing.Color.Black
        Me.TB_IMEI.Location = New System.Drawing.Point(4, 131)
        Me.TB_IMEI.MaxLength = 15
        Me.TB_IMEI.Name = "TB_IMEI"
        Me.TB_IMEI.ReadOnly = True
        Me.TB_IMEI.Size = New System.Drawing.Size(257, 21)
        Me.TB_IMEI.TabIndex = 508
        '
        'Label16
        '
        Me.Label16.AutoEllipsis = True
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(1, 2)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(65, 13)
        Me.Label16.TabIndex = 453
        Me.Label16.Tag = "36"
        Me.Label16.Text = "Operatore"
        '
        'Label24
        '
        Me.Label24.AutoEllipsis = True
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(1, 117)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(33, 13)
        Me.Label24.TabIndex = 507
        Me.Label24.Tag = ""
        Me.Label24.Text = "IMEI"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.Lavender
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabAnagraficaMasterBindingSource, "APN", True))
        Me.TextBox4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(4, 55)
        Me.TextBox4.MaxLength = 30
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(257, 21)
        Me.TextBox4.TabIndex = 445
        '
        'Label12
        '
        Me.Label12.AutoEllipsis = True
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(1, 79)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(65, 13)
        Me.Label12.TabIndex = 446
        Me.Label12.Tag = ""
        Me.Label12.Text = "Username"
        '
        'Label15
        '
        Me.Label15.AutoEllipsis = True
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(1, 41)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(30, 13)
        Me.Label15.TabIndex = 449
        Me.Label15.Tag = ""
        Me.Label15.Text = "APN"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.Lavender
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabAnagraficaMasterBindingSource, "GPRS_Password", True))
        Me.TextBox3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(135, 93)
        Me.TextBox3.MaxLength = 20
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(126, 21)
        Me.TextBox3.TabIndex = 450
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.Lavender
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabAnagraficaMasterBindingSource, "GPRS_UserName", True))
        Me.TextBox5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(5, 93)
        Me.TextBox5.MaxLength = 20
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(125, 21)
        Me.TextBox5.TabIndex = 442
        '
        'Label11
        '
        Me.Label11.AutoEllipsis = True
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(132, 79)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(61, 13)
        Me.Label11.TabIndex = 451
        Me.Label11.Tag = "34"
        Me.Label11.Text = "Password"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(4, 16)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(257, 21)
        Me.NumericUpDown1.TabIndex = 498
        '
        'LabelLAN
        '
        Me.LabelLAN.BackColor = System.Drawing.Color.Lavender
        Me.LabelLAN.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLAN.ForeColor = System.Drawing.Color.Black
        Me.LabelLAN.Location = New System.Drawing.Point(13, 35)
        Me.LabelLAN.Name = "LabelLAN"
        Me.LabelLAN.Size = New System.Drawing.Size(53, 18)
        Me.LabelLAN.TabIndex = MSG_DISCONNETTI
        Me.LabelLAN.Text = "Mod.3G"
        Me.LabelLAN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Lavender
        Me.Label21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(99, 35)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(151, 17)
        Me.Label21.TabIndex = 503
        Me.Label21.Text = "120"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.Lavender
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabAnagraficaMasterBindingSource, "IP_URL", True))
        Me.TextBox6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(10, 73)
        Me.TextBox6.MaxLength = 30
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(257, 21)
        Me.TextBox6.TabIndex = 443
        '
        'NUDLAN
        '
        Me.NUDLAN.BackColor = System.Drawing.Color.Lavender
        Me.NUDLAN.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDLAN.Location = New System.Drawing.Point(11, 34)
        Me.NUDLAN.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NUDLAN.Name = "NUDLAN"
        Me.NUDLAN.Size = New System.Drawing.Size(73, 21)
        Me.NUDLAN.TabIndex = MSG_CONNETTI
        '
        'Label14
        '
        Me.Label14.AutoEllipsis = True
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(7, 97)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(55, 13)
        Me.Label14.TabIndex = 448
        Me.Label14.Tag = "39"
        Me.Label14.Text = "N° Porta"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.BackColor = System.Drawing.Color.Lavender
        Me.NumericUpDown2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TabAnagraficaMasterBindingSource, "FreqConn", True))
        Me.NumericUpDown2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2.Location = New System.Drawing.Point(97, 34)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(171, 21)
        Me.NumericUpDown2.TabIndex = 502
        Me.NumericUpDown2.Value = New Decimal(New Integer() {120, 0, 0, 0})
        '
        'Label13
        '
        Me.Label13.AutoEllipsis = True
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(7, 59)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(54, 13)
        Me.Label13.TabIndex = 447
        Me.Label13.Tag = ""
        Me.Label13.Text = "IP / URL"
        '
        'Label20
        '
        Me.Label20.AutoEllipsis = True
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(94, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(140, 13)
        Me.Label20.TabIndex = 501
        Me.Label20.Tag = "40"
        Me.Label20.Text = "Frequenza connessione"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox7
        '
        Me.TextBox7.AcceptsReturn = True
        Me.TextBox7.BackColor = System.Drawing.Color.Lavender
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabAnagraficaMasterBindingSource, "NumPorta", True))
        Me.TextBox7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(10, 111)
        Me.TextBox7.MaxLength = 5
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(257, 21)
        Me.TextBox7.TabIndex = 444
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Enabled = False
        Me.LinkLabel1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(219, 59)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(48, 13)
        Me.LinkLabel1.TabIndex = 492
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Default"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Enabled = False
        Me.LinkLabel2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(219, 97)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(48, 13)
        Me.LinkLabel2.TabIndex = 493
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Default"
        '
        'LabelBox2
        '
        Me.LabelBox2.AutoEllipsis = True
        Me.LabelBox2.BackColor = System.Drawing.Color.Lavender
        Me.LabelBox2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBox2.ForeColor = System.Drawing.Color.Black
        Me.LabelBox2.Location = New System.Drawing.Point(18, 463)
        Me.LabelBox2.Name = "LabelBox2"
        Me.LabelBox2.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.LabelBox2.Size = New System.Drawing.Size(238, 17)
        Me.LabelBox2.TabIndex = 441
        '
        'Label19
        '
        Me.Label19.AutoEllipsis = True
        Me.Label19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(613, 157)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(127, 13)
        Me.Label19.TabIndex = 491
        Me.Label19.Tag = "38"
        Me.Label19.Text = "Registrazione WEB"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GB5
        '
        Me.GB5.Controls.Add(Me.Label10)
        Me.GB5.Controls.Add(Me.BL1)
        Me.GB5.Controls.Add(Me.L19)
        Me.GB5.Controls.Add(Me.BL3)
        Me.GB5.Controls.Add(Me.Label7)
        Me.GB5.Controls.Add(Me.BL2)
        Me.GB5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB5.ForeColor = System.Drawing.Color.Black
        Me.GB5.Location = New System.Drawing.Point(576, 172)
        Me.GB5.Name = "GB5"
        Me.GB5.Size = New System.Drawing.Size(200, 96)
        Me.GB5.TabIndex = 401
        Me.GB5.TabStop = False
        Me.GB5.Tag = ""
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(37, 46)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(157, 13)
        Me.Label10.TabIndex = 363
        Me.Label10.Tag = ""
        Me.Label10.Text = "WEB"
        '
        'BL3
        '
        Me.BL3.BackColor = System.Drawing.Color.DarkGreen
        Me.BL3.Enabled = False
        Me.BL3.Location = New System.Drawing.Point(11, 42)
        Me.BL3.Name = "BL3"
        Me.BL3.Size = New System.Drawing.Size(24, 21)
        Me.BL3.TabIndex = 364
        Me.BL3.UseVisualStyleBackColor = False
        '
        'LedGPRS
        '
        Me.LedGPRS.BackColor = System.Drawing.Color.Lavender
        Me.LedGPRS.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LedGPRS.ImageIndex = 0
        Me.LedGPRS.ImageList = Me.ImageList1
        Me.LedGPRS.Location = New System.Drawing.Point(590, 155)
        Me.LedGPRS.Name = "LedGPRS"
        Me.LedGPRS.Size = New System.Drawing.Size(16, 16)
        Me.LedGPRS.TabIndex = 490
        Me.LedGPRS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "LedOFF.ico")
        Me.ImageList1.Images.SetKeyName(1, "LedON.ico")
        '
        'DUD2
        '
        Me.DUD2.BackColor = System.Drawing.SystemColors.Window
        Me.DUD2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabAnagraficaMasterBindingSource, "Nazione", True))
        Me.DUD2.Enabled = False
        Me.DUD2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD2.ForeColor = System.Drawing.Color.Black
        Me.DUD2.Items.Add("ABW   Aruba")
        Me.DUD2.Items.Add("AFG   Afghanistan")
        Me.DUD2.Items.Add("AGO   Angola")
        Me.DUD2.Items.Add("AIA   Anguilla")
        Me.DUD2.Items.Add("ALA   Aland Islands")
        Me.DUD2.Items.Add("ALB   Albania")
        Me.DUD2.Items.Add("AND   Andorra")
        Me.DUD2.Items.Add("ARE   United Arab Emirates")
        Me.DUD2.Items.Add("ARG   Argentina")
        Me.DUD2.Items.Add("ARM   Armenia")
        Me.DUD2.Items.Add("ASM   American Samoa")
        Me.DUD2.Items.Add("ATA   Antarctica")
        Me.DUD2.Items.Add("ATF   French Southern Territories")
        Me.DUD2.Items.Add("ATG   Antigua and Barbuda")
        Me.DUD2.Items.Add("AUS   Australia")
        Me.DUD2.Items.Add("AUT   Austria")
        Me.DUD2.Items.Add("AZE   Azerbaijan")
        Me.DUD2.Items.Add("BDI   Burundi")
        Me.DUD2.Items.Add("BEL   Belgium")
        Me.DUD2.Items.Add("BEN   Benin")
        Me.DUD2.Items.Add("BES   Bonaire")
        Me.DUD2.Items.Add("BFA   Burkina Faso")
        Me.DUD2.Items.Add("BGD   Bangladesh")
        Me.DUD2.Items.Add("BGR   Bulgaria")
        Me.DUD2.Items.Add("BHR   Bahrain")
        Me.DUD2.Items.Add("BHS   Bahamas")
        Me.DUD2.Items.Add("BIH   Bosnia and Herzegovina")
        Me.DUD2.Items.Add("BLM   Saint Barthelemy")
        Me.DUD2.Items.Add("BLR   Belarus")
        Me.DUD2.Items.Add("BLZ   Belize")
        Me.DUD2.Items.Add("BMU   Bermuda")
        Me.DUD2.Items.Add("BOL   Bolivia")
        Me.DUD2.Items.Add("BRA   Brazil")
        Me.DUD2.Items.Add("BRB   Barbados")
        Me.DUD2.Items.Add("BRN   Brunei Darussalam")
        Me.DUD2.Items.Add("BTN   Bhutan")
        Me.DUD2.Items.Add("BVT   Bouvet Island")
        Me.DUD2.Items.Add("BWA   Botswana")
        Me.DUD2.Items.Add("CAF   Central African Republic")
        Me.DUD2.Items.Add("CAN   Canada")
        Me.DUD2.Items.Add("CCK   Cocos (Keeling) Islands")
        Me.DUD2.Items.Add("CHE   Switzerland")
        Me.DUD2.Items.Add("CHL   Chile")
        Me.DUD2.Items.Add("CHN   China")
        Me.DUD2.Items.Add("CIV   Côte d'Ivoire")
        Me.DUD2.Items.Add("CMR   Cameroon")
        Me.DUD2.Items.Add("COD   Democratic Republic of the Congo")
        Me.DUD2.Items.Add("COG   Congo")
        Me.DUD2.Items.Add("COK   Cook Islands")
        Me.DUD2.Items.Add("COL   Colombia")
        Me.DUD2.Items.Add("COM   Comoros")
        Me.DUD2.Items.Add("CPV   Cape Verde")
        Me.DUD2.Items.Add("CRI   Costa Rica")
        Me.DUD2.Items.Add("CUB   Cuba")
        Me.DUD2.Items.Add("CUW   Cura?ao")
        Me.DUD2.Items.Add("CXR   Christmas Island")
        Me.DUD2.Items.Add("CYM   Cayman Islands")
        Me.DUD2.Items.Add("CYP   Cyprus")
        Me.DUD2.Items.Add("CZE   Czech Republic")
        Me.DUD2.Items.Add("DEU   Germany")
        Me.DUD2.Items.Add("DJI   Djibouti")
        Me.DUD2.Items.Add("DMA   Dominica")
        Me.DUD2.Items.Add("DNK   Denmark")
        Me.DUD2.Items.Add("DOM   Dominican Republic")
        Me.DUD2.Items.Add("DZA   Algeria")
        Me.DUD2.Items.Add("ECU   Ecuador")
        Me.DUD2.Items.Add("EGY   Egypt")
        Me.DUD2.Items.Add("ERI   Eritrea")
        Me.DUD2.Items.Add("ESH   Western Sahara")
        Me.DUD2.Items.Add("ESP   Spain")
        Me.DUD2.Items.Add("EST   Estonia")
        Me.DUD2.Items.Add("ETH   Ethiopia")
        Me.DUD2.Items.Add("FIN   Finland")
        Me.DUD2.Items.Add("FJI   Fiji")
        Me.DUD2.Items.Add("FLK   Falkland Islands (Malvinas)")
        Me.DUD2.Items.Add("FRA   France")
        Me.DUD2.Items.Add("FRO   Faroe Islands")
        Me.DUD2.Items.Add("FSM   Micronesia, Federated States of")
        Me.DUD2.Items.Add("GAB   Gabon")
        Me.DUD2.Items.Add("GBR   United Kingdom")
        Me.DUD2.Items.Add("GEO   Georgia")
        Me.DUD2.Items.Add("GGY   Guernsey")
        Me.DUD2.Items.Add("GHA   Ghana")
        Me.DUD2.Items.Add("GIB   Gibraltar")
        Me.DUD2.Items.Add("GIN   Guinea")
        Me.DUD2.Items.Add("GLP   Guadeloupe")
        Me.DUD2.Items.Add("GMB   Gambia")
        Me.DUD2.Items.Add("GNB   Guinea-Bissau")
        Me.DUD2.Items.Add("GNQ   Equatorial Guinea")
        Me.DUD2.Items.Add("GRC   Greece")
        Me.DUD2.Items.Add("GRD   Grenada")
        Me.DUD2.Items.Add("GRL   Greenland")
        Me.DUD2.Items.Add("GTM   Guatemala")
        Me.DUD2.Items.Add("GUF   French Guiana")
        Me.DUD2.Items.Add("GUM   Guam")
        Me.DUD2.Items.Add("GUY   Guyana")
        Me.DUD2.Items.Add("HKG   Hong Kong")
        Me.DUD2.Items.Add("HMD   Heard Island and McDonald Islands")
        Me.DUD2.Items.Add("HND   Honduras")
        Me.DUD2.Items.Add("HRV   Croatia")
        Me.DUD2.Items.Add("HTI   Haiti")
        Me.DUD2.Items.Add("HUN   Hungary")
        Me.DUD2.Items.Add("IDN   Indonesia")
        Me.DUD2.Items.Add("IMN   Isle of Man")
        Me.DUD2.Items.Add("IND   India")
        Me.DUD2.Items.Add("IOT   British Indian Ocean Territory")
        Me.DUD2.Items.Add("IRL   Ireland")
        Me.DUD2.Items.Add("IRN   Iran, Islamic Republic of")
        Me.DUD2.Items.Add("IRQ   Iraq")
        Me.DUD2.Items.Add("ISL   Iceland")
        Me.DUD2.Items.Add("ISR   Israel")
        Me.DUD2.Items.Add("ITA   Italy")
        Me.DUD2.Items.Add("JAM   Jamaica")
        Me.DUD2.Items.Add("JEY   Jersey")
        Me.DUD2.Items.Add("JOR   Jordan")
        Me.DUD2.Items.Add("JPN   Japan")
        Me.DUD2.Items.Add("KAZ   Kazakhstan")
        Me.DUD2.Items.Add("KEN   Kenya")
        Me.DUD2.Items.Add("KGZ   Kyrgyzstan")
        Me.DUD2.Items.Add("KHM   Cambodia")
        Me.DUD2.Items.Add("KIR   Kiribati")
        Me.DUD2.Items.Add("KNA   Saint Kitts and Nevis")
        Me.DUD2.Items.Add("KOR   Korea, Republic of")
        Me.DUD2.Items.Add("KWT   Kuwait")
        Me.DUD2.Items.Add("LAO   Lao People's Democratic Republic")
        Me.DUD2.Items.Add("LBN   Lebanon")
        Me.DUD2.Items.Add("LBR   Liberia")
        Me.DUD2.Items.Add("LBY   Libya")
        Me.DUD2.Items.Add("LCA   Saint Lucia")
        Me.DUD2.Items.Add("LIE   Liechtenstein")
        Me.DUD2.Items.Add("LKA   Sri Lanka")
        Me.DUD2.Items.Add("LSO   Lesotho")
        Me.DUD2.Items.Add("LTU   Lithuania")
        Me.DUD2.Items.Add("LUX   Luxembourg")
        Me.DUD2.Items.Add("LVA   Latvia")
        Me.DUD2.Items.Add("MAC   Macao")
        Me.DUD2.Items.Add("MAF   Saint Martin (French part)")
        Me.DUD2.Items.Add("MAR   Morocco")
        Me.DUD2.Items.Add("MCO   Monaco")
        Me.DUD2.Items.Add("MDA   Moldova, Republic of")
        Me.DUD2.Items.Add("MDG   Madagascar")
        Me.DUD2.Items.Add("MDV   Maldives")
        Me.DUD2.Items.Add("MEX   Mexico")
        Me.DUD2.Items.Add("MHL   Marshall Islands")
        Me.DUD2.Items.Add("MKD   Macedonia, the Former Yugoslav Republic of")
        Me.DUD2.Items.Add("MLI   Mali")
        Me.DUD2.Items.Add("MLT   Malta")
        Me.DUD2.Items.Add("MMR   Myanmar")
        Me.DUD2.Items.Add("MNE   Montenegro")
        Me.DUD2.Items.Add("MNG   Mongolia")
        Me.DUD2.Items.Add("MNP   Northern Mariana Islands")
        Me.DUD2.Items.Add("MOZ   Mozambique")
        Me.DUD2.Items.Add("MRT   Mauritania")
        Me.DUD2.Items.Add("MSR   Montserrat")
        Me.DUD2.Items.Add("MTQ   Martinique")
        Me.DUD2.Items.Add("MUS   Mauritius")
        Me.DUD2.Items.Add("MWI   Malawi")
        Me.DUD2.Items.Add("MYS   Malaysia")
        Me.DUD2.Items.Add("MYT   Mayotte")
        Me.DUD2.Items.Add("NAM   Namibia")
        Me.DUD2.Items.Add("NCL   New Caledonia")
        Me.DUD2.Items.Add("NER   Niger")
        Me.DUD2.Items.Add("NFK   Norfolk Island")
        Me.DUD2.Items.Add("NGA   Nigeria")
        Me.DUD2.Items.Add("NIC   Nicaragua")
        Me.DUD2.Items.Add("NIU   Niue")
        Me.DUD2.Items.Add("NLD   Netherlands")
        Me.DUD2.Items.Add("NOR   Norway")
        Me.DUD2.Items.Add("NPL   Nepal")
        Me.DUD2.Items.Add("NRU   Nauru")
        Me.DUD2.Items.Add("NZL   New Zealand")
        Me.DUD2.Items.Add("OMN   Oman")
        Me.DUD2.Items.Add("PAK   Pakistan")
        Me.DUD2.Items.Add("PAN   Panama")
        Me.DUD2.Items.Add("PCN   Pitcairn")
        Me.DUD2.Items.Add("PER   Peru")
        Me.DUD2.Items.Add("PHL   Philippines")
        Me.DUD2.Items.Add("PLW   Palau")
        Me.DUD2.Items.Add("PNG   Papua New Guinea")
        Me.DUD2.Items.Add("POL   Poland")
        Me.DUD2.Items.Add("PRI   Puerto Rico")
        Me.DUD2.Items.Add("PRK   Korea, Democratic People's Republic of")
        Me.DUD2.Items.Add("PRT   Portugal")
        Me.DUD2.Items.Add("PRY   Paraguay")
        Me.DUD2.Items.Add("PSE   Palestine, State of")
        Me.DUD2.Items.Add("PYF   French Polynesia")
        Me.DUD2.Items.Add("QAT   Qatar")
        Me.DUD2.Items.Add("REU   Reunion")
        Me.DUD2.Items.Add("ROU   Romania")
        Me.DUD2.Items.Add("RUS   Russian Federation")
        Me.DUD2.Items.Add("RWA   Rwanda")
        Me.DUD2.Items.Add("SAU   Saudi Arabia")
        Me.DUD2.Items.Add("SDN   Sudan")
        Me.DUD2.Items.Add("SEN   Senegal")
        Me.DUD2.Items.Add("SGP   Singapore")
        Me.DUD2.Items.Add("SGS   South Georgia and the South Sandwich Islands")
        Me.DUD2.Items.Add("SHN   Saint Helena")
        Me.DUD2.Items.Add("SJM   Svalbard and Jan Mayen")
        Me.DUD2.Items.Add("SLB   Solomon Islands")
        Me.DUD2.Items.Add("SLE   Sierra Leone")
        Me.DUD2.Items.Add("SLV   El Salvador")
        Me.DUD2.Items.Add("SMR   San Marino")
        Me.DUD2.Items.Add("SOM   Somalia")
        Me.DUD2.Items.Add("SPM   Saint Pierre and Miquelon")
        Me.DUD2.Items.Add("SRB   Serbia")
        Me.DUD2.Items.Add("SSD   South Sudan")
        Me.DUD2.Items.Add("STP   Sao Tome and Principe")
        Me.DUD2.Items.Add("SUR   Suriname")
        Me.DUD2.Items.Add("SVK   Slovakia")
        Me.DUD2.Items.Add("SVN   Slovenia")
        Me.DUD2.Items.Add("SWE   Sweden")
        Me.DUD2.Items.Add("SWZ   Swaziland")
        Me.DUD2.Items.Add("SXM   Sint Maarten (Dutch part)")
        Me.DUD2.Items.Add("SYC   Seychelles")
        Me.DUD2.Items.Add("SYR   Syrian Arab Republic")
        Me.DUD2.Items.Add("TCA   Turks and Caicos Islands")
        Me.DUD2.Items.Add("TCD   Chad")
        Me.DUD2.Items.Add("TGO   Togo")
        Me.DUD2.Items.Add("THA   Thailand")
        Me.DUD2.Items.Add("TJK   Tajikistan")
        Me.DUD2.Items.Add("TKL   Tokelau")
        Me.DUD2.Items.Add("TKM   Turkmenistan")
        Me.DUD2.Items.Add("TLS   Timor-Leste")
        Me.DUD2.Items.Add("TON   Tonga")
        Me.DUD2.Items.Add("TTO   Trinidad and Tobago")
        Me.DUD2.Items.Add("TUN   Tunisia")
        Me.DUD2.Items.Add("TUR   Turkey")
        Me.DUD2.Items.Add("TUV   Tuvalu")
        Me.DUD2.Items.Add("TWN   Taiwan, Province of China")
        Me.DUD2.Items.Add("TZA   United Republic of Tanzania")
        Me.DUD2.Items.Add("UGA   Uganda")
        Me.DUD2.Items.Add("UKR   Ukraine")
        Me.DUD2.Items.Add("UMI   United States Minor Outlying Islands")
        Me.DUD2.Items.Add("URY   Uruguay")
        Me.DUD2.Items.Add("USA   United States")
        Me.DUD2.Items.Add("UZB   Uzbekistan")
        Me.DUD2.Items.Add("VAT   Holy See (Vatican City State)")
        Me.DUD2.Items.Add("VCT   Saint Vincent and the Grenadines")
        Me.DUD2.Items.Add("VEN   Venezuela")
        Me.DUD2.Items.Add("VGB   British Virgin Islands")
        Me.DUD2.Items.Add("VIR   US Virgin Islands")
        Me.DUD2.Items.Add("VNM   Viet Nam")
        Me.DUD2.Items.Add("VUT   Vanuatu")
        Me.DUD2.Items.Add("WLF   Wallis and Futuna")
        Me.DUD2.Items.Add("WSM   Samoa")
        Me.DUD2.Items.Add("YEM   Yemen")
        Me.DUD2.Items.Add("ZAF   South Africa")
        Me.DUD2.Items.Add("ZMB   Zambia")
        Me.DUD2.Items.Add("ZWE   Zimbabwe")
        Me.DUD2.Location = New System.Drawing.Point(16, 461)
        Me.DUD2.Name = "DUD2"
        Me.DUD2.ReadOnly = True
        Me.DUD2.Size = New System.Drawing.Size(257, 21)
        Me.DUD2.TabIndex = 440
        '
        'LabelBox1
        '
        Me.LabelBox1.BackColor = System.Drawing.Color.Lavender
        Me.LabelBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBox1.ForeColor = System.Drawing.Color.Black
        Me.LabelBox1.Location = New System.Drawing.Point(18, 45)
        Me.LabelBox1.Name = "LabelBox1"
        Me.LabelBox1.Size = New System.Drawing.Size(238, 17)
        Me.LabelBox1.TabIndex = 439
        Me.LabelBox1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoEllipsis = True
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(13, 219)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 13)
        Me.Label6.TabIndex = 400
        Me.Label6.Tag = "13"
        Me.Label6.Text = "Data"
        '
        'DUD1
        '
        Me.DUD1.Enabled = False
        Me.DUD1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD1.ForeColor = System.Drawing.Color.Black
        Me.DUD1.Location = New System.Drawing.Point(16, 43)
        Me.DUD1.Name = "DUD1"
        Me.DUD1.Size = New System.Drawing.Size(257, 21)
        Me.DUD1.TabIndex = 366
        '
        'TB_Data
        '
        Me.TB_Data.BackColor = System.Drawing.Color.Lavender
        Me.TB_Data.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabAnagraficaMasterBindingSource, "DataInst", True))
        Me.TB_Data.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Data.ForeColor = System.Drawing.Color.Black
        Me.TB_Data.Location = New System.Drawing.Point(16, 233)
        Me.TB_Data.MaxLength = 10
        Me.TB_Data.Name = "TB_Data"
        Me.TB_Data.ReadOnly = True
        Me.TB_Data.Size = New System.Drawing.Size(257, 21)
        Me.TB_Data.TabIndex = 399
        '
        'TimerCloseC
        '
        Me.TimerCloseC.Interval = 10
        '
        'TimerBusy
        '
        Me.TimerBusy.Interval = 1000
        '
        'TimerC
        '
        Me.TimerC.Interval = 1000
        '
        'FrmInstallazione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(812, 598)
        Me.Controls.Add(Me.GB3)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmInstallazione"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "1"
        Me.Text = "INSTALLAZIONE"
        Me.GB1.ResumeLayout(False)
        CType(Me.TabAnagraficaMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB3.ResumeLayout(False)
        Me.GB3.PerformLayout()
        Me.PW.ResumeLayout(False)
        Me.PanelW.ResumeLayout(False)
        CType(Me.GIFW, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelButtons.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.PanelWiFi.ResumeLayout(False)
        Me.PanelWiFi.PerformLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelModem.ResumeLayout(False)
        Me.PanelModem.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDLAN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonSalva As System.Windows.Forms.Button
    Friend WithEvents ButtonAnnulla As System.Windows.Forms.Button
    Friend WithEvents LabelBox2 As System.Windows.Forms.Label
    Friend WithEvents DUD2 As System.Windows.Forms.DomainUpDown
    Friend WithEvents GB1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents L15 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TB16 As System.Windows.Forms.TextBox
    Friend WithEvents L17 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents L18 As System.Windows.Forms.Label
    Friend WithEvents TB21 As System.Windows.Forms.TextBox
    Friend WithEvents TB20 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents L19 As System.Windows.Forms.Label
    Friend WithEvents TB19 As System.Windows.Forms.TextBox
    Friend WithEvents TB17 As System.Windows.Forms.TextBox
    Friend WithEvents TB18 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TB4 As System.Windows.Forms.TextBox
    Friend WithEvents L5 As System.Windows.Forms.Label
    Friend WithEvents L2 As System.Windows.Forms.Label
    Friend WithEvents TB12 As System.Windows.Forms.TextBox
    Friend WithEvents L13 As System.Windows.Forms.Label
    Friend WithEvents TB10 As System.Windows.Forms.TextBox
    Friend WithEvents TB9 As System.Windows.Forms.TextBox
    Friend WithEvents TB8 As System.Windows.Forms.TextBox
    Friend WithEvents TB6 As System.Windows.Forms.TextBox
    Friend WithEvents TB3 As System.Windows.Forms.TextBox
    Friend WithEvents L12 As System.Windows.Forms.Label
    Friend WithEvents L11 As System.Windows.Forms.Label
    Friend WithEvents L10 As System.Windows.Forms.Label
    Friend WithEvents L9 As System.Windows.Forms.Label
    Friend WithEvents L8 As System.Windows.Forms.Label
    Friend WithEvents L7 As System.Windows.Forms.Label
    Friend WithEvents L6 As System.Windows.Forms.Label
    Friend WithEvents L4 As System.Windows.Forms.Label
    Friend WithEvents GB3 As System.Windows.Forms.GroupBox
    Friend WithEvents PanelW As System.Windows.Forms.Panel
    Friend WithEvents LabelW1 As System.Windows.Forms.Label
    Friend WithEvents GIFW As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PanelWiFi As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents PanelModem As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TB_IMEI As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelLAN As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents GB5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
