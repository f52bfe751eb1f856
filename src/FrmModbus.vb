Imports System.Data.SqlServerCe

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmModbus
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    'Form esegue l'override di Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is always disposed, even if releasing the
        ' components throws.
        Try
            ' The disposing flag is false on a finalizer call, so the container is released only
            ' by an explicit Dispose.
            If disposing AndAlso components IsNot Nothing Then
                ' The container owns the components created with Me.components: Timer1 and both
                ' binding sources.
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form.
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmModbus))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.GroupBoxNav = New System.Windows.Forms.GroupBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.L2 = New System.Windows.Forms.Label
        Me.L1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TB_B = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.RB4 = New System.Windows.Forms.RadioButton
        Me.RB5 = New System.Windows.Forms.RadioButton
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.RB9 = New System.Windows.Forms.RadioButton
        Me.RB10 = New System.Windows.Forms.RadioButton
        Me.RB11 = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RB6 = New System.Windows.Forms.RadioButton
        Me.RB7 = New System.Windows.Forms.RadioButton
        Me.RB8 = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RBL = New System.Windows.Forms.RadioButton
        Me.RB1 = New System.Windows.Forms.RadioButton
        Me.RB2 = New System.Windows.Forms.RadioButton
        Me.RB3 = New System.Windows.Forms.RadioButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.ButtonM = New System.Windows.Forms.Button
        Me.ButtonA = New System.Windows.Forms.Button
        Me.ButtonL = New System.Windows.Forms.Button
        Me.ButtonI = New System.Windows.Forms.Button
        Me.ButtonS = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.DGV1 = New System.Windows.Forms.DataGridView
        Me.TabModbusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatabaseDataSet = New lorvaDex.DatabaseDataSet
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.ButtonR = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.ButtonRA = New System.Windows.Forms.Button
        Me.ButtonIG = New System.Windows.Forms.Button
        Me.ButtonOF = New System.Windows.Forms.Button
        Me.ButtonSF = New System.Windows.Forms.Button
        Me.ButtonLGM = New System.Windows.Forms.Button
        Me.LabelMonitor = New System.Windows.Forms.Label
        Me.B_Excel = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ButtonVM = New System.Windows.Forms.Button
        Me.ButtonVS = New System.Windows.Forms.Button
        Me.ButtonVA = New System.Windows.Forms.Button
        Me.ButtonVI = New System.Windows.Forms.Button
        Me.CB1 = New System.Windows.Forms.CheckBox
        Me.DGV2 = New System.Windows.Forms.DataGridView
        Me.CBColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BloccoColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ParametroColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MODBUSColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MINIMOColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MASSIMOColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NOTEColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ROColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ValoreColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabModbusBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatabaseDataSet1 = New lorvaDex.DatabaseDataSet
        Me.ButtonLG = New System.Windows.Forms.Button
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.P_ChangeSlave = New System.Windows.Forms.Panel
        Me.LabelM = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TB_NS = New System.Windows.Forms.TextBox
        Me.Button_First = New System.Windows.Forms.Button
        Me.Button_Previous = New System.Windows.Forms.Button
        Me.Button_Last = New System.Windows.Forms.Button
        Me.Button_Next = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFileDialogCFG = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialogCFG = New System.Windows.Forms.OpenFileDialog
        Me.IDMasterDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IndSlaveDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MatricolaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TipoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BloccoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ParametroColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MODBUSColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MINIMOColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MASSIMOColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NOTEColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ROColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ValoreColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CancelColumn = New System.Windows.Forms.DataGridViewImageColumn
        Me.FormatoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AllarmeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MoltiplicatoreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DecimaliDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBoxNav.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabModbusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DGV2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabModbusBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatabaseDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P_ChangeSlave.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxNav
        '
        Me.GroupBoxNav.Controls.Add(Me.Panel3)
        Me.GroupBoxNav.Controls.Add(Me.Panel1)
        Me.GroupBoxNav.Controls.Add(Me.GroupBox5)
        Me.GroupBoxNav.Controls.Add(Me.GroupBox4)
        Me.GroupBoxNav.Controls.Add(Me.GroupBox3)
        Me.GroupBoxNav.Controls.Add(Me.GroupBox2)
        Me.GroupBoxNav.Controls.Add(Me.Label5)
        Me.GroupBoxNav.Location = New System.Drawing.Point(9, 3)
        Me.GroupBoxNav.Name = "GroupBoxNav"
        Me.GroupBoxNav.Size = New System.Drawing.Size(161, 431)
        Me.GroupBoxNav.TabIndex = 654
        Me.GroupBoxNav.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.L2)
        Me.Panel3.Controls.Add(Me.L1)
        Me.Panel3.Location = New System.Drawing.Point(9, 64)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(143, 38)
        Me.Panel3.TabIndex = 669
        Me.Panel3.Visible = False
        '
        'L2
        '
        Me.L2.AutoEllipsis = True
        Me.L2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2.Location = New System.Drawing.Point(2, 22)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(139, 13)
        Me.L2.TabIndex = 516
        Me.L2.Tag = ""
        Me.L2.Text = "0000"
        Me.L2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L1
        '
        Me.L1.AutoEllipsis = True
        Me.L1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1.Location = New System.Drawing.Point(3, 1)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(139, 13)
        Me.L1.TabIndex = 515
        Me.L1.Tag = ""
        Me.L1.Text = "32 BIT"
        Me.L1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.TB_B)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Location = New System.Drawing.Point(9, 27)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(143, 22)
        Me.Panel1.TabIndex = 653
        '
        'TB_B
        '
        Me.TB_B.BackColor = System.Drawing.Color.Yellow
        Me.TB_B.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_B.Location = New System.Drawing.Point(52, 2)
        Me.TB_B.MaxLength = 2
        Me.TB_B.Name = "TB_B"
        Me.TB_B.Size = New System.Drawing.Size(38, 18)
        Me.TB_B.TabIndex = 437
        Me.TB_B.Text = "1"
        Me.TB_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button3
        '
        Me.Button3.AutoEllipsis = True
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button3.Enabled = False
        Me.Button3.Location = New System.Drawing.Point(1, 1)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(23, 20)
        Me.Button3.TabIndex = 433
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.AutoEllipsis = True
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button4.Enabled = False
        Me.Button4.Location = New System.Drawing.Point(27, 1)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(23, 20)
        Me.Button4.TabIndex = 436
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.AutoEllipsis = True
        Me.Button5.BackgroundImage = CType(resources.GetObject("Button5.BackgroundImage"), System.Drawing.Image)
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button5.Location = New System.Drawing.Point(119, 1)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(23, 20)
        Me.Button5.TabIndex = 434
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.AutoEllipsis = True
        Me.Button6.BackgroundImage = CType(resources.GetObject("Button6.BackgroundImage"), System.Drawing.Image)
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button6.Location = New System.Drawing.Point(93, 1)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(23, 20)
        Me.Button6.TabIndex = 435
        Me.Button6.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RB4)
        Me.GroupBox5.Controls.Add(Me.RB5)
        Me.GroupBox5.Location = New System.Drawing.Point(9, 175)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(143, 64)
        Me.GroupBox5.TabIndex = 652
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Tag = "10"
        Me.GroupBox5.Text = "ALLARME"
        '
        'RB4
        '
        Me.RB4.AutoSize = True
        Me.RB4.Checked = True
        Me.RB4.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB4.Location = New System.Drawing.Point(13, 20)
        Me.RB4.Name = "RB4"
        Me.RB4.Size = New System.Drawing.Size(40, 16)
        Me.RB4.TabIndex = 517
        Me.RB4.TabStop = True
        Me.RB4.Tag = "11"
        Me.RB4.Text = "NO"
        Me.RB4.UseVisualStyleBackColor = True
        '
        'RB5
        '
        Me.RB5.AutoSize = True
        Me.RB5.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB5.Location = New System.Drawing.Point(13, 39)
        Me.RB5.Name = "RB5"
        Me.RB5.Size = New System.Drawing.Size(35, 16)
        Me.RB5.TabIndex = 516
        Me.RB5.Tag = "12"
        Me.RB5.Text = "SI"
        Me.RB5.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RB9)
        Me.GroupBox4.Controls.Add(Me.RB10)
        Me.GroupBox4.Controls.Add(Me.RB11)
        Me.GroupBox4.Location = New System.Drawing.Point(9, 336)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(142, 85)
        Me.GroupBox4.TabIndex = 651
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Tag = "14"
        Me.GroupBox4.Text = "DECIMALI"
        '
        'RB9
        '
        Me.RB9.AutoSize = True
        Me.RB9.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB9.Location = New System.Drawing.Point(13, 22)
        Me.RB9.Name = "RB9"
        Me.RB9.Size = New System.Drawing.Size(30, 16)
        Me.RB9.TabIndex = 517
        Me.RB9.Text = "0"
        Me.RB9.UseVisualStyleBackColor = True
        '
        'RB10
        '
        Me.RB10.AutoSize = True
        Me.RB10.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB10.Location = New System.Drawing.Point(13, 41)
        Me.RB10.Name = "RB10"
        Me.RB10.Size = New System.Drawing.Size(30, 16)
        Me.RB10.TabIndex = 516
        Me.RB10.Text = "1"
        Me.RB10.UseVisualStyleBackColor = True
        '
        'RB11
        '
        Me.RB11.AutoSize = True
        Me.RB11.Checked = True
        Me.RB11.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB11.Location = New System.Drawing.Point(13, 60)
        Me.RB11.Name = "RB11"
        Me.RB11.Size = New System.Drawing.Size(30, 16)
        Me.RB11.TabIndex = 515
        Me.RB11.TabStop = True
        Me.RB11.Text = "2"
        Me.RB11.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RB6)
        Me.GroupBox3.Controls.Add(Me.RB7)
        Me.GroupBox3.Controls.Add(Me.RB8)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 246)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(143, 83)
        Me.GroupBox3.TabIndex = 650
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Tag = "13"
        Me.GroupBox3.Text = "MOLTIPLICATORE"
        '
        'RB6
        '
        Me.RB6.AutoSize = True
        Me.RB6.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB6.Location = New System.Drawing.Point(13, 20)
        Me.RB6.Name = "RB6"
        Me.RB6.Size = New System.Drawing.Size(30, 16)
        Me.RB6.TabIndex = 517
        Me.RB6.Text = "1"
        Me.RB6.UseVisualStyleBackColor = True
        '
        'RB7
        '
        Me.RB7.AutoSize = True
        Me.RB7.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB7.Location = New System.Drawing.Point(13, 39)
        Me.RB7.Name = "RB7"
        Me.RB7.Size = New System.Drawing.Size(40, 16)
        Me.RB7.TabIndex = 516
        Me.RB7.Text = "0,1"
        Me.RB7.UseVisualStyleBackColor = True
        '
        'RB8
        '
        Me.RB8.AutoSize = True
        Me.RB8.Checked = True
        Me.RB8.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB8.Location = New System.Drawing.Point(13, 58)
        Me.RB8.Name = "RB8"
        Me.RB8.Size = New System.Drawing.Size(47, 16)
        Me.RB8.TabIndex = 515
        Me.RB8.TabStop = True
        Me.RB8.Text = "0,01"
        Me.RB8.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RBL)
        Me.GroupBox2.Controls.Add(Me.RB1)
        Me.GroupBox2.Controls.Add(Me.RB2)
        Me.GroupBox2.Controls.Add(Me.RB3)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 64)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(142, 104)
        Me.GroupBox2.TabIndex = 518
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Tag = "6"
        Me.GroupBox2.Text = "TIPO"
        '
        'RBL
        '
        Me.RBL.AutoSize = True
        Me.RBL.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBL.Location = New System.Drawing.Point(13, 79)
        Me.RBL.Name = "RBL"
        Me.RBL.Size = New System.Drawing.Size(54, 16)
        Me.RBL.TabIndex = 518
        Me.RBL.Tag = ""
        Me.RBL.Text = "LONG"
        Me.RBL.UseVisualStyleBackColor = True
        '
        'RB1
        '
        Me.RB1.AutoSize = True
        Me.RB1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB1.Location = New System.Drawing.Point(13, 22)
        Me.RB1.Name = "RB1"
        Me.RB1.Size = New System.Drawing.Size(42, 16)
        Me.RB1.TabIndex = 517
        Me.RB1.Tag = "7"
        Me.RB1.Text = "BIT"
        Me.RB1.UseVisualStyleBackColor = True
        '
        'RB2
        '
        Me.RB2.AutoSize = True
        Me.RB2.Checked = True
        Me.RB2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB2.Location = New System.Drawing.Point(13, 41)
        Me.RB2.Name = "RB2"
        Me.RB2.Size = New System.Drawing.Size(56, 16)
        Me.RB2.TabIndex = 516
        Me.RB2.TabStop = True
        Me.RB2.Tag = "8"
        Me.RB2.Text = "WORD"
        Me.RB2.UseVisualStyleBackColor = True
        '
        'RB3
        '
        Me.RB3.AutoSize = True
        Me.RB3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB3.Location = New System.Drawing.Point(13, 60)
        Me.RB3.Name = "RB3"
        Me.RB3.Size = New System.Drawing.Size(126, 16)
        Me.RB3.TabIndex = 515
        Me.RB3.Tag = "9"
        Me.RB3.Text = "WORD CON SEGNO"
        Me.RB3.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(149, 13)
        Me.Label5.TabIndex = 514
        Me.Label5.Tag = "5"
        Me.Label5.Text = "BLOCCO"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonM
        '
        Me.ButtonM.AutoEllipsis = True
        Me.ButtonM.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonM.Image = CType(resources.GetObject("ButtonM.Image"), System.Drawing.Image)
        Me.ButtonM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonM.Location = New System.Drawing.Point(9, 11)
        Me.ButtonM.Name = "ButtonM"
        Me.ButtonM.Size = New System.Drawing.Size(143, 24)
        Me.ButtonM.TabIndex = 661
        Me.ButtonM.Tag = "17"
        Me.ButtonM.Text = "MODIFICA"
        Me.ButtonM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonM.UseVisualStyleBackColor = True
        '
        'ButtonA
        '
        Me.ButtonA.AutoEllipsis = True
        Me.ButtonA.Enabled = False
        Me.ButtonA.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonA.Image = CType(resources.GetObject("ButtonA.Image"), System.Drawing.Image)
        Me.ButtonA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonA.Location = New System.Drawing.Point(9, 37)
        Me.ButtonA.Name = "ButtonA"
        Me.ButtonA.Size = New System.Drawing.Size(143, 24)
        Me.ButtonA.TabIndex = 663
        Me.ButtonA.Tag = "18"
        Me.ButtonA.Text = "ANNULLA"
        Me.ButtonA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonA.UseVisualStyleBackColor = True
        '
        'ButtonL
        '
        Me.ButtonL.AutoEllipsis = True
        Me.ButtonL.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonL.Image = CType(resources.GetObject("ButtonL.Image"), System.Drawing.Image)
        Me.ButtonL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonL.Location = New System.Drawing.Point(9, 107)
        Me.ButtonL.Name = "ButtonL"
        Me.ButtonL.Size = New System.Drawing.Size(143, 24)
        Me.ButtonL.TabIndex = 660
        Me.ButtonL.Tag = "20"
        Me.ButtonL.Text = "LEGGI"
        Me.ButtonL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonL.UseVisualStyleBackColor = True
        '
        'ButtonI
        '
        Me.ButtonI.AutoEllipsis = True
        Me.ButtonI.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonI.Image = CType(resources.GetObject("ButtonI.Image"), System.Drawing.Image)
        Me.ButtonI.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonI.Location = New System.Drawing.Point(9, 133)
        Me.ButtonI.Name = "ButtonI"
        Me.ButtonI.Size = New System.Drawing.Size(143, 24)
        Me.ButtonI.TabIndex = 662
        Me.ButtonI.Tag = "21"
        Me.ButtonI.Text = "INVIA"
        Me.ButtonI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonI.UseVisualStyleBackColor = True
        '
        'ButtonS
        '
        Me.ButtonS.AutoEllipsis = True
        Me.ButtonS.Enabled = False
        Me.ButtonS.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonS.Image = CType(resources.GetObject("ButtonS.Image"), System.Drawing.Image)
        Me.ButtonS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonS.Location = New System.Drawing.Point(9, 63)
        Me.ButtonS.Name = "ButtonS"
        Me.ButtonS.Size = New System.Drawing.Size(143, 24)
        Me.ButtonS.TabIndex = 664
        Me.ButtonS.Tag = "19"
        Me.ButtonS.Text = "SALVA"
        Me.ButtonS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonS.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(5, 7)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(884, 658)
        Me.TabControl1.TabIndex = 667
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Lavender
        Me.TabPage1.Controls.Add(Me.DGV1)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Controls.Add(Me.GroupBoxNav)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(876, 632)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Tag = "3"
        Me.TabPage1.Text = "CONFIGURAZIONE BLOCCHI"
        '
        'DGV1
        '
        Me.DGV1.AllowUserToAddRows = False
        Me.DGV1.AllowUserToDeleteRows = False
        Me.DGV1.AllowUserToResizeRows = False
        Me.DGV1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV1.AutoGenerateColumns = False
        Me.DGV1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV1.BackgroundColor = System.Drawing.Color.Lavender
        Me.DGV1.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDMasterDataGridViewTextBoxColumn, Me.IndSlaveDataGridViewTextBoxColumn, Me.MatricolaDataGridViewTextBoxColumn, Me.TipoDataGridViewTextBoxColumn, Me.BloccoColumn, Me.ParametroColumn, Me.MODBUSColumn, Me.MINIMOColumn, Me.MASSIMOColumn, Me.NOTEColumn, Me.ROColumn1, Me.ValoreColumn, Me.CancelColumn, Me.FormatoDataGridViewTextBoxColumn, Me.AllarmeDataGridViewTextBoxColumn, Me.MoltiplicatoreDataGridViewTextBoxColumn, Me.DecimaliDataGridViewTextBoxColumn})
        Me.DGV1.DataSource = Me.TabModbusBindingSource
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV1.DefaultCellStyle = DataGridViewCellStyle5
        Me.DGV1.Location = New System.Drawing.Point(187, 8)
        Me.DGV1.MultiSelect = False
        Me.DGV1.Name = "DGV1"
        Me.DGV1.RowHeadersVisible = False
        Me.DGV1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DGV1.Size = New System.Drawing.Size(674, 617)
        Me.DGV1.TabIndex = 668
        '
        'TabModbusBindingSource
        '
        Me.TabModbusBindingSource.DataMember = "TabModbus"
        Me.TabModbusBindingSource.DataSource = Me.DatabaseDataSet
        '
        'DatabaseDataSet
        '
        Me.DatabaseDataSet.DataSetName = "DatabaseDataSet"
        Me.DatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ButtonR)
        Me.Panel2.Controls.Add(Me.ButtonI)
        Me.Panel2.Controls.Add(Me.ButtonA)
        Me.Panel2.Controls.Add(Me.ButtonL)
        Me.Panel2.Controls.Add(Me.ButtonS)
        Me.Panel2.Controls.Add(Me.ButtonM)
        Me.Panel2.Location = New System.Drawing.Point(9, 438)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(161, 189)
        Me.Panel2.TabIndex = 667
        '
        'ButtonR
        '
        Me.ButtonR.AutoEllipsis = True
        Me.ButtonR.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonR.Image = CType(resources.GetObject("ButtonR.Image"), System.Drawing.Image)
        Me.ButtonR.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonR.Location = New System.Drawing.Point(9, 159)
        Me.ButtonR.Name = "ButtonR"
        Me.ButtonR.Size = New System.Drawing.Size(143, 24)
        Me.ButtonR.TabIndex = 686
        Me.ButtonR.Tag = "32"
        Me.ButtonR.Text = "RESET"
        Me.ButtonR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonR.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Lavender
        Me.TabPage2.Controls.Add(Me.ButtonRA)
        Me.TabPage2.Controls.Add(Me.ButtonIG)
        Me.TabPage2.Controls.Add(Me.ButtonOF)
        Me.TabPage2.Controls.Add(Me.ButtonSF)
        Me.TabPage2.Controls.Add(Me.ButtonLGM)
        Me.TabPage2.Controls.Add(Me.LabelMonitor)
        Me.TabPage2.Controls.Add(Me.B_Excel)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.CB1)
        Me.TabPage2.Controls.Add(Me.DGV2)
        Me.TabPage2.Controls.Add(Me.ButtonLG)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(876, 632)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Tag = "4"
        Me.TabPage2.Text = "GENERALE"
        '
        'ButtonRA
        '
        Me.ButtonRA.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonRA.AutoEllipsis = True
        Me.ButtonRA.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRA.Image = CType(resources.GetObject("ButtonRA.Image"), System.Drawing.Image)
        Me.ButtonRA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonRA.Location = New System.Drawing.Point(749, 403)
        Me.ButtonRA.Name = "ButtonRA"
        Me.ButtonRA.Size = New System.Drawing.Size(118, 37)
        Me.ButtonRA.TabIndex = 686
        Me.ButtonRA.Tag = "33"
        Me.ButtonRA.Text = "ELIMINA TUTTO"
        Me.ButtonRA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonRA.UseVisualStyleBackColor = True
        '
        'ButtonIG
        '
        Me.ButtonIG.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonIG.AutoEllipsis = True
        Me.ButtonIG.BackColor = System.Drawing.Color.White
        Me.ButtonIG.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonIG.Image = CType(resources.GetObject("ButtonIG.Image"), System.Drawing.Image)
        Me.ButtonIG.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonIG.Location = New System.Drawing.Point(749, 60)
        Me.ButtonIG.Name = "ButtonIG"
        Me.ButtonIG.Size = New System.Drawing.Size(118, 37)
        Me.ButtonIG.TabIndex = 684
        Me.ButtonIG.Tag = "21"
        Me.ButtonIG.Text = "INVIA"
        Me.ButtonIG.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonIG.UseVisualStyleBackColor = False
        '
        'ButtonOF
        '
        Me.ButtonOF.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonOF.AutoEllipsis = True
        Me.ButtonOF.BackColor = System.Drawing.Color.White
        Me.ButtonOF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonOF.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOF.ForeColor = System.Drawing.Color.Black
        Me.ButtonOF.Image = CType(resources.GetObject("ButtonOF.Image"), System.Drawing.Image)
        Me.ButtonOF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonOF.Location = New System.Drawing.Point(749, 565)
        Me.ButtonOF.Name = "ButtonOF"
        Me.ButtonOF.Size = New System.Drawing.Size(118, 24)
        Me.ButtonOF.TabIndex = 682
        Me.ButtonOF.Tag = "15"
        Me.ButtonOF.Text = "Apri File"
        Me.ButtonOF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonOF.UseVisualStyleBackColor = False
        '
        'ButtonSF
        '
        Me.ButtonSF.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSF.AutoEllipsis = True
        Me.ButtonSF.BackColor = System.Drawing.Color.White
        Me.ButtonSF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonSF.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSF.ForeColor = System.Drawing.Color.Black
        Me.ButtonSF.Image = CType(resources.GetObject("ButtonSF.Image"), System.Drawing.Image)
        Me.ButtonSF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonSF.Location = New System.Drawing.Point(749, 591)
        Me.ButtonSF.Name = "ButtonSF"
        Me.ButtonSF.Size = New System.Drawing.Size(118, 24)
        Me.ButtonSF.TabIndex = 683
        Me.ButtonSF.Tag = "16"
        Me.ButtonSF.Text = "Salva File"
        Me.ButtonSF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonSF.UseVisualStyleBackColor = False
        '
        'ButtonLGM
        '
        Me.ButtonLGM.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonLGM.BackColor = System.Drawing.Color.White
        Me.ButtonLGM.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLGM.Image = CType(resources.GetObject("ButtonLGM.Image"), System.Drawing.Image)
        Me.ButtonLGM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonLGM.Location = New System.Drawing.Point(749, 112)
        Me.ButtonLGM.Name = "ButtonLGM"
        Me.ButtonLGM.Size = New System.Drawing.Size(118, 37)
        Me.ButtonLGM.TabIndex = 681
        Me.ButtonLGM.Tag = ""
        Me.ButtonLGM.Text = "MONITOR"
        Me.ButtonLGM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonLGM.UseVisualStyleBackColor = False
        '
        'LabelMonitor
        '
        Me.LabelMonitor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelMonitor.BackColor = System.Drawing.Color.Lime
        Me.LabelMonitor.Location = New System.Drawing.Point(745, 108)
        Me.LabelMonitor.Name = "LabelMonitor"
        Me.LabelMonitor.Size = New System.Drawing.Size(126, 45)
        Me.LabelMonitor.TabIndex = 680
        Me.LabelMonitor.Visible = False
        '
        'B_Excel
        '
        Me.B_Excel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.B_Excel.AutoEllipsis = True
        Me.B_Excel.BackColor = System.Drawing.Color.White
        Me.B_Excel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Excel.ForeColor = System.Drawing.Color.Black
        Me.B_Excel.Image = CType(resources.GetObject("B_Excel.Image"), System.Drawing.Image)
        Me.B_Excel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B_Excel.Location = New System.Drawing.Point(749, 504)
        Me.B_Excel.Name = "B_Excel"
        Me.B_Excel.Size = New System.Drawing.Size(118, 37)
        Me.B_Excel.TabIndex = 678
        Me.B_Excel.Tag = "31"
        Me.B_Excel.Text = "ESPORTA IN EXCEL"
        Me.B_Excel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_Excel.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.B_Excel.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.ButtonVM)
        Me.GroupBox1.Controls.Add(Me.ButtonVS)
        Me.GroupBox1.Controls.Add(Me.ButtonVA)
        Me.GroupBox1.Controls.Add(Me.ButtonVI)
        Me.GroupBox1.Location = New System.Drawing.Point(738, 172)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(132, 167)
        Me.GroupBox1.TabIndex = 677
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = "30"
        Me.GroupBox1.Text = "Value management"
        '
        'ButtonVM
        '
        Me.ButtonVM.AutoEllipsis = True
        Me.ButtonVM.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonVM.Image = CType(resources.GetObject("ButtonVM.Image"), System.Drawing.Image)
        Me.ButtonVM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonVM.Location = New System.Drawing.Point(11, 35)
        Me.ButtonVM.Name = "ButtonVM"
        Me.ButtonVM.Size = New System.Drawing.Size(115, 24)
        Me.ButtonVM.TabIndex = 671
        Me.ButtonVM.Tag = "17"
        Me.ButtonVM.Text = "MODIFICA"
        Me.ButtonVM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonVM.UseVisualStyleBackColor = True
        '
        'ButtonVS
        '
        Me.ButtonVS.AutoEllipsis = True
        Me.ButtonVS.Enabled = False
        Me.ButtonVS.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonVS.Image = CType(resources.GetObject("ButtonVS.Image"), System.Drawing.Image)
        Me.ButtonVS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonVS.Location = New System.Drawing.Point(11, 87)
        Me.ButtonVS.Name = "ButtonVS"
        Me.ButtonVS.Size = New System.Drawing.Size(115, 24)
        Me.ButtonVS.TabIndex = 674
        Me.ButtonVS.Tag = "19"
        Me.ButtonVS.Text = "SALVA"
        Me.ButtonVS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonVS.UseVisualStyleBackColor = True
        '
        'ButtonVA
        '
        Me.ButtonVA.AutoEllipsis = True
        Me.ButtonVA.Enabled = False
        Me.ButtonVA.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonVA.Image = CType(resources.GetObject("ButtonVA.Image"), System.Drawing.Image)
        Me.ButtonVA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonVA.Location = New System.Drawing.Point(11, 61)
        Me.ButtonVA.Name = "ButtonVA"
        Me.ButtonVA.Size = New System.Drawing.Size(115, 24)
        Me.ButtonVA.TabIndex = 673
        Me.ButtonVA.Tag = "18"
        Me.ButtonVA.Text = "ANNULLA"
        Me.ButtonVA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonVA.UseVisualStyleBackColor = True
        '
        'ButtonVI
        '
        Me.ButtonVI.AutoEllipsis = True
        Me.ButtonVI.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonVI.Image = CType(resources.GetObject("ButtonVI.Image"), System.Drawing.Image)
        Me.ButtonVI.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonVI.Location = New System.Drawing.Point(11, 129)
        Me.ButtonVI.Name = "ButtonVI"
        Me.ButtonVI.Size = New System.Drawing.Size(115, 24)
        Me.ButtonVI.TabIndex = 672
        Me.ButtonVI.Tag = "29"
        Me.ButtonVI.Text = "INVIA SEL."
        Me.ButtonVI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonVI.UseVisualStyleBackColor = True
        '
        'CB1
        '
        Me.CB1.BackColor = System.Drawing.Color.Transparent
        Me.CB1.Location = New System.Drawing.Point(24, 12)
        Me.CB1.Name = "CB1"
        Me.CB1.Size = New System.Drawing.Size(13, 13)
        Me.CB1.TabIndex = 675
        Me.CB1.UseVisualStyleBackColor = False
        '
        'DGV2
        '
        Me.DGV2.AllowUserToAddRows = False
        Me.DGV2.AllowUserToDeleteRows = False
        Me.DGV2.AllowUserToResizeRows = False
        Me.DGV2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV2.AutoGenerateColumns = False
        Me.DGV2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV2.BackgroundColor = System.Drawing.Color.Lavender
        Me.DGV2.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DGV2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CBColumn2, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.BloccoColumn2, Me.ParametroColumn2, Me.MODBUSColumn2, Me.MINIMOColumn2, Me.MASSIMOColumn2, Me.NOTEColumn2, Me.ROColumn2, Me.ValoreColumn2, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15})
        Me.DGV2.DataSource = Me.TabModbusBindingSource1
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV2.DefaultCellStyle = DataGridViewCellStyle2
        Me.DGV2.Location = New System.Drawing.Point(13, 8)
        Me.DGV2.MultiSelect = False
        Me.DGV2.Name = "DGV2"
        Me.DGV2.RowHeadersVisible = False
        Me.DGV2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DGV2.Size = New System.Drawing.Size(714, 617)
        Me.DGV2.TabIndex = 669
        '
        'CBColumn2
        '
        Me.CBColumn2.FillWeight = 25.0!
        Me.CBColumn2.HeaderText = ""
        Me.CBColumn2.Name = "CBColumn2"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "IDMaster"
        Me.DataGridViewTextBoxColumn1.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "IDMaster"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "IndSlave"
        Me.DataGridViewTextBoxColumn2.HeaderText = "IndSlave"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Matricola"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Matricola"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Tipo"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Tipo"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'BloccoColumn2
        '
        Me.BloccoColumn2.DataPropertyName = "Blocco"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.BloccoColumn2.DefaultCellStyle = DataGridViewCellStyle8
        Me.BloccoColumn2.FillWeight = 40.0!
        Me.BloccoColumn2.HeaderText = "BLOCCO"
        Me.BloccoColumn2.Name = "BloccoColumn2"
        Me.BloccoColumn2.ReadOnly = True
        Me.BloccoColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ParametroColumn2
        '
        Me.ParametroColumn2.DataPropertyName = "Parametro"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ParametroColumn2.DefaultCellStyle = DataGridViewCellStyle9
        Me.ParametroColumn2.FillWeight = 50.0!
        Me.ParametroColumn2.HeaderText = "PARAMETRO"
        Me.ParametroColumn2.Name = "ParametroColumn2"
        Me.ParametroColumn2.ReadOnly = True
        Me.ParametroColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MODBUSColumn2
        '
        Me.MODBUSColumn2.DataPropertyName = "IndVariabile"
        Me.MODBUSColumn2.FillWeight = 50.0!
        Me.MODBUSColumn2.HeaderText = "MODBUS"
        Me.MODBUSColumn2.MaxInputLength = 5
        Me.MODBUSColumn2.Name = "MODBUSColumn2"
        Me.MODBUSColumn2.ReadOnly = True
        Me.MODBUSColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MINIMOColumn2
        '
        Me.MINIMOColumn2.DataPropertyName = "Min"
        Me.MINIMOColumn2.FillWeight = 50.0!
        Me.MINIMOColumn2.HeaderText = "MINIMO"
        Me.MINIMOColumn2.MaxInputLength = 5
        Me.MINIMOColumn2.Name = "MINIMOColumn2"
        Me.MINIMOColumn2.ReadOnly = True
        Me.MINIMOColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MINIMOColumn2.Visible = False
        '
        'MASSIMOColumn2
        '
        Me.MASSIMOColumn2.DataPropertyName = "Max"
        Me.MASSIMOColumn2.FillWeight = 50.0!
        Me.MASSIMOColumn2.HeaderText = "MASSIMO"
        Me.MASSIMOColumn2.MaxInputLength = 5
        Me.MASSIMOColumn2.Name = "MASSIMOColumn2"
        Me.MASSIMOColumn2.ReadOnly = True
        Me.MASSIMOColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MASSIMOColumn2.Visible = False
        '
        'NOTEColumn2
        '
        Me.NOTEColumn2.DataPropertyName = "Note"
        Me.NOTEColumn2.FillWeight = 80.0!
        Me.NOTEColumn2.HeaderText = "NOTE"
        Me.NOTEColumn2.MaxInputLength = 100
        Me.NOTEColumn2.Name = "NOTEColumn2"
        Me.NOTEColumn2.ReadOnly = True
        Me.NOTEColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ROColumn2
        '
        Me.ROColumn2.DataPropertyName = "RO"
        Me.ROColumn2.FillWeight = 50.0!
        Me.ROColumn2.HeaderText = "Read Only"
        Me.ROColumn2.Name = "ROColumn2"
        Me.ROColumn2.ReadOnly = True
        '
        'ValoreColumn2
        '
        Me.ValoreColumn2.DataPropertyName = "Valore"
        Me.ValoreColumn2.FillWeight = 50.0!
        Me.ValoreColumn2.HeaderText = "VALORE"
        Me.ValoreColumn2.MaxInputLength = 30
        Me.ValoreColumn2.Name = "ValoreColumn2"
        Me.ValoreColumn2.ReadOnly = True
        Me.ValoreColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Formato"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Formato"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Allarme"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Allarme"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Moltiplicatore"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Moltiplicatore"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Decimali"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Decimali"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'TabModbusBindingSource1
        '
        Me.TabModbusBindingSource1.DataMember = "TabModbus"
        Me.TabModbusBindingSource1.DataSource = Me.DatabaseDataSet1
        '
        'DatabaseDataSet1
        '
        Me.DatabaseDataSet1.DataSetName = "DatabaseDataSet1"
        Me.DatabaseDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ButtonLG
        '
        Me.ButtonLG.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonLG.BackColor = System.Drawing.Color.White
        Me.ButtonLG.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLG.Image = CType(resources.GetObject("ButtonLG.Image"), System.Drawing.Image)
        Me.ButtonLG.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonLG.Location = New System.Drawing.Point(749, 8)
        Me.ButtonLG.Name = "ButtonLG"
        Me.ButtonLG.Size = New System.Drawing.Size(118, 37)
        Me.ButtonLG.TabIndex = 555
        Me.ButtonLG.Tag = "20"
        Me.ButtonLG.Text = "LEGGI"
        Me.ButtonLG.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonLG.UseVisualStyleBackColor = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(45, 2)
        Me.TextBox2.MaxLength = 3
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(33, 18)
        Me.TextBox2.TabIndex = 437
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.AutoEllipsis = True
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.Location = New System.Drawing.Point(1, 1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(20, 20)
        Me.Button1.TabIndex = 433
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.AutoEllipsis = True
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button2.Location = New System.Drawing.Point(23, 1)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(20, 20)
        Me.Button2.TabIndex = 436
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.AutoEllipsis = True
        Me.Button7.BackgroundImage = CType(resources.GetObject("Button7.BackgroundImage"), System.Drawing.Image)
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button7.Location = New System.Drawing.Point(102, 1)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(20, 20)
        Me.Button7.TabIndex = 434
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.AutoEllipsis = True
        Me.Button8.BackgroundImage = CType(resources.GetObject("Button8.BackgroundImage"), System.Drawing.Image)
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button8.Location = New System.Drawing.Point(80, 1)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(20, 20)
        Me.Button8.TabIndex = 435
        Me.Button8.UseVisualStyleBackColor = True
        '
        'P_ChangeSlave
        '
        Me.P_ChangeSlave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.P_ChangeSlave.BackColor = System.Drawing.Color.Transparent
        Me.P_ChangeSlave.Controls.Add(Me.LabelM)
        Me.P_ChangeSlave.Controls.Add(Me.Label2)
        Me.P_ChangeSlave.Controls.Add(Me.Label1)
        Me.P_ChangeSlave.Controls.Add(Me.TB_NS)
        Me.P_ChangeSlave.Controls.Add(Me.Button_First)
        Me.P_ChangeSlave.Controls.Add(Me.Button_Previous)
        Me.P_ChangeSlave.Controls.Add(Me.Button_Last)
        Me.P_ChangeSlave.Controls.Add(Me.Button_Next)
        Me.P_ChangeSlave.Location = New System.Drawing.Point(503, 3)
        Me.P_ChangeSlave.Name = "P_ChangeSlave"
        Me.P_ChangeSlave.Size = New System.Drawing.Size(375, 22)
        Me.P_ChangeSlave.TabIndex = 668
        '
        'LabelM
        '
        Me.LabelM.AutoEllipsis = True
        Me.LabelM.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelM.Location = New System.Drawing.Point(341, 5)
        Me.LabelM.Name = "LabelM"
        Me.LabelM.Size = New System.Drawing.Size(30, 13)
        Me.LabelM.TabIndex = 517
        Me.LabelM.Tag = ""
        Me.LabelM.Text = "000"
        Me.LabelM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(238, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 13)
        Me.Label2.TabIndex = 516
        Me.Label2.Tag = "2"
        Me.Label2.Text = "Matricola:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 13)
        Me.Label1.TabIndex = 515
        Me.Label1.Tag = "1"
        Me.Label1.Text = "Indirizzo slave"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TB_NS
        '
        Me.TB_NS.BackColor = System.Drawing.Color.White
        Me.TB_NS.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_NS.Location = New System.Drawing.Point(156, 2)
        Me.TB_NS.MaxLength = 3
        Me.TB_NS.Name = "TB_NS"
        Me.TB_NS.Size = New System.Drawing.Size(33, 18)
        Me.TB_NS.TabIndex = 437
        Me.TB_NS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button_First
        '
        Me.Button_First.AutoEllipsis = True
        Me.Button_First.BackgroundImage = CType(resources.GetObject("Button_First.BackgroundImage"), System.Drawing.Image)
        Me.Button_First.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button_First.Location = New System.Drawing.Point(112, 1)
        Me.Button_First.Name = "Button_First"
        Me.Button_First.Size = New System.Drawing.Size(20, 20)
        Me.Button_First.TabIndex = 433
        Me.Button_First.UseVisualStyleBackColor = True
        '
        'Button_Previous
        '
        Me.Button_Previous.AutoEllipsis = True
        Me.Button_Previous.BackgroundImage = CType(resources.GetObject("Button_Previous.BackgroundImage"), System.Drawing.Image)
        Me.Button_Previous.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button_Previous.Location = New System.Drawing.Point(134, 1)
        Me.Button_Previous.Name = "Button_Previous"
        Me.Button_Previous.Size = New System.Drawing.Size(20, 20)
        Me.Button_Previous.TabIndex = 436
        Me.Button_Previous.UseVisualStyleBackColor = True
        '
        'Button_Last
        '
        Me.Button_Last.AutoEllipsis = True
        Me.Button_Last.BackgroundImage = CType(resources.GetObject("Button_Last.BackgroundImage"), System.Drawing.Image)
        Me.Button_Last.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button_Last.Location = New System.Drawing.Point(213, 1)
        Me.Button_Last.Name = "Button_Last"
        Me.Button_Last.Size = New System.Drawing.Size(20, 20)
        Me.Button_Last.TabIndex = 434
        Me.Button_Last.UseVisualStyleBackColor = True
        '
        'Button_Next
        '
        Me.Button_Next.AutoEllipsis = True
        Me.Button_Next.BackgroundImage = CType(resources.GetObject("Button_Next.BackgroundImage"), System.Drawing.Image)
        Me.Button_Next.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button_Next.Location = New System.Drawing.Point(191, 1)
        Me.Button_Next.Name = "Button_Next"
        Me.Button_Next.Size = New System.Drawing.Size(20, 20)
        Me.Button_Next.TabIndex = 435
        Me.Button_Next.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'SaveFileDialogCFG
        '
        Me.SaveFileDialogCFG.Filter = "Configuration files (*.cfg)|*.cfg"
        Me.SaveFileDialogCFG.RestoreDirectory = True
        '
        'OpenFileDialogCFG
        '
        Me.OpenFileDialogCFG.Filter = "Configuration files (*.cfg)|*.cfg"
        Me.OpenFileDialogCFG.RestoreDirectory = True
        '
        'IDMasterDataGridViewTextBoxColumn
        '
        Me.IDMasterDataGridViewTextBoxColumn.DataPropertyName = "IDMaster"
        Me.IDMasterDataGridViewTextBoxColumn.FillWeight = 50.0!
        Me.IDMasterDataGridViewTextBoxColumn.HeaderText = "IDMaster"
        Me.IDMasterDataGridViewTextBoxColumn.Name = "IDMasterDataGridViewTextBoxColumn"
        Me.IDMasterDataGridViewTextBoxColumn.Visible = False
        '
        'IndSlaveDataGridViewTextBoxColumn
        '
        Me.IndSlaveDataGridViewTextBoxColumn.DataPropertyName = "IndSlave"
        Me.IndSlaveDataGridViewTextBoxColumn.HeaderText = "IndSlave"
        Me.IndSlaveDataGridViewTextBoxColumn.Name = "IndSlaveDataGridViewTextBoxColumn"
        Me.IndSlaveDataGridViewTextBoxColumn.Visible = False
        '
        'MatricolaDataGridViewTextBoxColumn
        '
        Me.MatricolaDataGridViewTextBoxColumn.DataPropertyName = "Matricola"
        Me.MatricolaDataGridViewTextBoxColumn.HeaderText = "Matricola"
        Me.MatricolaDataGridViewTextBoxColumn.Name = "MatricolaDataGridViewTextBoxColumn"
        Me.MatricolaDataGridViewTextBoxColumn.Visible = False
        '
        'TipoDataGridViewTextBoxColumn
        '
        Me.TipoDataGridViewTextBoxColumn.DataPropertyName = "Tipo"
        Me.TipoDataGridViewTextBoxColumn.HeaderText = "Tipo"
        Me.TipoDataGridViewTextBoxColumn.Name = "TipoDataGridViewTextBoxColumn"
        Me.TipoDataGridViewTextBoxColumn.Visible = False
        '
        'BloccoColumn
        '
        Me.BloccoColumn.DataPropertyName = "Blocco"
        Me.BloccoColumn.HeaderText = "Blocco"
        Me.BloccoColumn.Name = "BloccoColumn"
        Me.BloccoColumn.Visible = False
        '
        'ParametroColumn
        '
        Me.ParametroColumn.DataPropertyName = "Parametro"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ParametroColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.ParametroColumn.FillWeight = 50.0!
        Me.ParametroColumn.HeaderText = "PARAMETRO"
        Me.ParametroColumn.Name = "ParametroColumn"
        Me.ParametroColumn.ReadOnly = True
        Me.ParametroColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MODBUSColumn
        '
        Me.MODBUSColumn.DataPropertyName = "IndVariabile"
        Me.MODBUSColumn.FillWeight = 50.0!
        Me.MODBUSColumn.HeaderText = "MODBUS"
        Me.MODBUSColumn.MaxInputLength = 5
        Me.MODBUSColumn.Name = "MODBUSColumn"
        Me.MODBUSColumn.ReadOnly = True
        Me.MODBUSColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MINIMOColumn
        '
        Me.MINIMOColumn.DataPropertyName = "Min"
        Me.MINIMOColumn.FillWeight = 50.0!
        Me.MINIMOColumn.HeaderText = "MINIMO"
        Me.MINIMOColumn.MaxInputLength = 5
        Me.MINIMOColumn.Name = "MINIMOColumn"
        Me.MINIMOColumn.ReadOnly = True
        Me.MINIMOColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MINIMOColumn.Visible = False
        '
        'MASSIMOColumn
        '
        Me.MASSIMOColumn.DataPropertyName = "Max"
        Me.MASSIMOColumn.FillWeight = 50.0!
        Me.MASSIMOColumn.HeaderText = "MASSIMO"
        Me.MASSIMOColumn.MaxInputLength = 5
        Me.MASSIMOColumn.Name = "MASSIMOColumn"
        Me.MASSIMOColumn.ReadOnly = True
        Me.MASSIMOColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MASSIMOColumn.Visible = False
        '
        'NOTEColumn
        '
        Me.NOTEColumn.DataPropertyName = "Note"
        Me.NOTEColumn.FillWeight = 80.0!
        Me.NOTEColumn.HeaderText = "NOTE"
        Me.NOTEColumn.MaxInputLength = 100
        Me.NOTEColumn.Name = "NOTEColumn"
        Me.NOTEColumn.ReadOnly = True
        Me.NOTEColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ROColumn1
        '
        Me.ROColumn1.DataPropertyName = "RO"
        Me.ROColumn1.FillWeight = 50.0!
        Me.ROColumn1.HeaderText = "Read Only"
        Me.ROColumn1.Name = "ROColumn1"
        Me.ROColumn1.ReadOnly = True
        '
        'ValoreColumn
        '
        Me.ValoreColumn.DataPropertyName = "Valore"
        Me.ValoreColumn.FillWeight = 50.0!
        Me.ValoreColumn.HeaderText = "VALORE"
        Me.ValoreColumn.MaxInputLength = 30
        Me.ValoreColumn.Name = "ValoreColumn"
        Me.ValoreColumn.ReadOnly = True
        Me.ValoreColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'CancelColumn
        '
        Me.CancelColumn.FillWeight = 15.0!
        Me.CancelColumn.HeaderText = ""
        Me.CancelColumn.Image = CType(resources.GetObject("CancelColumn.Image"), System.Drawing.Image)
        Me.CancelColumn.Name = "CancelColumn"
        Me.CancelColumn.ReadOnly = True
        Me.CancelColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CancelColumn.Visible = False
        '
        'FormatoDataGridViewTextBoxColumn
        '
        Me.FormatoDataGridViewTextBoxColumn.DataPropertyName = "Formato"
        Me.FormatoDataGridViewTextBoxColumn.HeaderText = "Formato"
        Me.FormatoDataGridViewTextBoxColumn.Name = "FormatoDataGridViewTextBoxColumn"
        Me.FormatoDataGridViewTextBoxColumn.Visible = False
        '
        'AllarmeDataGridViewTextBoxColumn
        '
        Me.AllarmeDataGridViewTextBoxColumn.DataPropertyName = "Allarme"
        Me.AllarmeDataGridViewTextBoxColumn.HeaderText = "Allarme"
        Me.AllarmeDataGridViewTextBoxColumn.Name = "AllarmeDataGridViewTextBoxColumn"
        Me.AllarmeDataGridViewTextBoxColumn.Visible = False
        '
        'MoltiplicatoreDataGridViewTextBoxColumn
        '
        Me.MoltiplicatoreDataGridViewTextBoxColumn.DataPropertyName = "Moltiplicatore"
        Me.MoltiplicatoreDataGridViewTextBoxColumn.HeaderText = "Moltiplicatore"
        Me.MoltiplicatoreDataGridViewTextBoxColumn.Name = "MoltiplicatoreDataGridViewTextBoxColumn"
        Me.MoltiplicatoreDataGridViewTextBoxColumn.Visible = False
        '
        'DecimaliDataGridViewTextBoxColumn
        '
        Me.DecimaliDataGridViewTextBoxColumn.DataPropertyName = "Decimali"
        Me.DecimaliDataGridViewTextBoxColumn.HeaderText = "Decimali"
        Me.DecimaliDataGridViewTextBoxColumn.Name = "DecimaliDataGridViewTextBoxColumn"
        Me.DecimaliDataGridViewTextBoxColumn.Visible = False
        '
        'FrmModbus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(894, 668)
        Me.Controls.Add(Me.P_ChangeSlave)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmModbus"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SLAVE MODBUS"
        Me.GroupBoxNav.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabModbusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.DGV2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabModbusBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatabaseDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_ChangeSlave.ResumeLayout(False)
        Me.P_ChangeSlave.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    ''' <summary>
    ''' Panel3 starts hidden and sits at the same point as GroupBox2 (9, 64), so the two overlap
    ''' when it is shown.
    ''' </summary>
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents L2 As System.Windows.Forms.Label
    Friend WithEvents L1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' TB_B accepts at most two characters and defaults to "1".
    ''' </summary>
    Friend WithEvents TB_B As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Button3 and Button4 start disabled, while Button5 and Button6 start enabled.
    ''' </summary>
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' RB4 ("NO") is checked by default.
    ''' </summary>
    Friend WithEvents RB4 As System.Windows.Forms.RadioButton
    Friend WithEvents RB5 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' RB11 ("2") is the default choice in this group.
    ''' </summary>
    Friend WithEvents RB9 As System.Windows.Forms.RadioButton
    Friend WithEvents RB10 As System.Windows.Forms.RadioButton
    Friend WithEvents RB11 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' RB8 ("0,01") is the default choice in this group.
    ''' </summary>
    Friend WithEvents RB6 As System.Windows.Forms.RadioButton
    Friend WithEvents RB7 As System.Windows.Forms.RadioButton
    Friend WithEvents RB8 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' RB2 ("WORD") is checked by default.
    ''' </summary>
    Friend WithEvents RB1 As System.Windows.Forms.RadioButton
    Friend WithEvents RB2 As System.Windows.Forms.RadioButton
    Friend WithEvents RB3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' ButtonA and ButtonS start disabled.
    ''' </summary>
    Friend WithEvents ButtonA As System.Windows.Forms.Button
    Friend WithEvents ButtonL As System.Windows.Forms.Button
    Friend WithEvents ButtonI As System.Windows.Forms.Button
    Friend WithEvents ButtonS As System.Windows.Forms.Button
    ''' <summary>
    ''' DGV1 binds through this source to TabModbus in DatabaseDataSet. DGV2 uses
    ''' TabModbusBindingSource1 over DatabaseDataSet1, so the two grids keep separate rows and
    ''' positions.
    ''' </summary>
    Friend WithEvents TabModbusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ButtonOF As System.Windows.Forms.Button
    Friend WithEvents ButtonSF As System.Windows.Forms.Button
    ''' <summary>
    ''' LabelMonitor is hidden, lime and 8 pixels larger each way than ButtonLGM, which sits 4
    ''' pixels inside it. When shown, it frames the button.
    ''' </summary>
    Friend WithEvents LabelMonitor As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' CB1 sits over DGV2's top-left corner, above its unbound checkbox column.
    ''' </summary>
    Friend WithEvents CB1 As System.Windows.Forms.CheckBox
    Friend WithEvents DatabaseDataSet1 As lorvaDex.DatabaseDataSet
    ''' <summary>
    ''' TextBox2 and Button1, Button2, Button7 and Button8 are never added to any container here, so
    ''' they are not displayed.
    ''' </summary>
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' TB_NS accepts at most three characters.
    ''' </summary>
    Friend WithEvents TB_NS As System.Windows.Forms.TextBox
    Friend WithEvents Button_First As System.Windows.Forms.Button
    Friend WithEvents Button_Previous As System.Windows.Forms.Button
    Friend WithEvents Button_Last As System.Windows.Forms.Button
    Friend WithEvents Button_Next As System.Windows.Forms.Button
    ''' <summary>
    ''' Both dialogs filter for .cfg files and restore the working directory after closing.
    ''' </summary>
    Friend WithEvents SaveFileDialogCFG As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialogCFG As System.Windows.Forms.OpenFileDialog

#End Region

End Class
