Imports System.ComponentModel
Imports System.Data.SqlServerCe
Imports System.Data.OleDb
Imports System.String
Imports System.IO.Ports
Imports lorvaDex.WUGClimaProgHeat

Partial Public Class FrmClima

    Inherits System.Windows.Forms.Form

    'CODICE GENERATO IN AUTOMATICO
#Region " Codice generato da Progettazione Windows Form "


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmClima))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.NUD_TM_Z2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_TM_Z2.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NUD_TM_Z2.Location = New System.Drawing.Point(152, 48)
        Me.NUD_TM_Z2.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NUD_TM_Z2.Minimum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUD_TM_Z2.Name = "NUD_TM_Z2"
        Me.NUD_TM_Z2.ReadOnly = True
        Me.NUD_TM_Z2.Size = New System.Drawing.Size(137, 20)
        Me.NUD_TM_Z2.TabIndex = 481
        Me.NUD_TM_Z2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_TM_Z2.Value = New Decimal(New Integer() {22, 0, 0, 0})
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.BackColor = System.Drawing.Color.White
        Me.NumericUpDown5.DecimalPlaces = 1
        Me.NumericUpDown5.Enabled = False
        Me.NumericUpDown5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown5.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown5.Location = New System.Drawing.Point(-401, 153)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NumericUpDown5.Minimum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.ReadOnly = True
        Me.NumericUpDown5.Size = New System.Drawing.Size(66, 20)
        Me.NumericUpDown5.TabIndex = 490
        Me.NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown5.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'NUD_OS_Z2
        '
        Me.NUD_OS_Z2.BackColor = System.Drawing.Color.White
        Me.NUD_OS_Z2.DecimalPlaces = 1
        Me.NUD_OS_Z2.Enabled = False
        Me.NUD_OS_Z2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_OS_Z2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_OS_Z2.Location = New System.Drawing.Point(152, 131)
        Me.NUD_OS_Z2.Maximum = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.NUD_OS_Z2.Minimum = New Decimal(New Integer() {99, 0, 0, -2147418112})
        Me.NUD_OS_Z2.Name = "NUD_OS_Z2"
        Me.NUD_OS_Z2.ReadOnly = True
        Me.NUD_OS_Z2.Size = New System.Drawing.Size(66, 20)
        Me.NUD_OS_Z2.TabIndex = 486
        Me.NUD_OS_Z2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.BackColor = System.Drawing.Color.White
        Me.NumericUpDown4.DecimalPlaces = 1
        Me.NumericUpDown4.Enabled = False
        Me.NumericUpDown4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown4.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown4.Location = New System.Drawing.Point(-401, 109)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown4.Minimum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.ReadOnly = True
        Me.NumericUpDown4.Size = New System.Drawing.Size(66, 20)
        Me.NumericUpDown4.TabIndex = 489
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown4.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'NUD_TR_Inv_Z2
        '
        Me.NUD_TR_Inv_Z2.BackColor = System.Drawing.Color.White
        Me.NUD_TR_Inv_Z2.DecimalPlaces = 1
        Me.NUD_TR_Inv_Z2.Enabled = False
        Me.NUD_TR_Inv_Z2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_TR_Inv_Z2.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NUD_TR_Inv_Z2.Location = New System.Drawing.Point(152, 109)
        Me.NUD_TR_Inv_Z2.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NUD_TR_Inv_Z2.Minimum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUD_TR_Inv_Z2.Name = "NUD_TR_Inv_Z2"
        Me.NUD_TR_Inv_Z2.ReadOnly = True
        Me.NUD_TR_Inv_Z2.Size = New System.Drawing.Size(66, 20)
        Me.NUD_TR_Inv_Z2.TabIndex = 485
        Me.NUD_TR_Inv_Z2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_TR_Inv_Z2.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.BackColor = System.Drawing.Color.White
        Me.NumericUpDown3.DecimalPlaces = 1
        Me.NumericUpDown3.Enabled = False
        Me.NumericUpDown3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown3.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown3.Location = New System.Drawing.Point(-472, 109)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.ReadOnly = True
        Me.NumericUpDown3.Size = New System.Drawing.Size(66, 20)
        Me.NumericUpDown3.TabIndex = 483
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown3.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.Color.White
        Me.NumericUpDown1.DecimalPlaces = 1
        Me.NumericUpDown1.Enabled = False
        Me.NumericUpDown1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown1.Location = New System.Drawing.Point(-472, 153)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.ReadOnly = True
        Me.NumericUpDown1.Size = New System.Drawing.Size(66, 20)
        Me.NumericUpDown1.TabIndex = 485
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.BackColor = System.Drawing.Color.White
        Me.NumericUpDown2.DecimalPlaces = 1
        Me.NumericUpDown2.Enabled = False
        Me.NumericUpDown2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown2.Location = New System.Drawing.Point(-472, 175)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.ReadOnly = True
        Me.NumericUpDown2.Size = New System.Drawing.Size(66, 20)
        Me.NumericUpDown2.TabIndex = 486
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown2.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'ButtonKL
        '
        Me.ButtonKL.AutoEllipsis = True
        Me.ButtonKL.Image = CType(resources.GetObject("ButtonKL.Image"), System.Drawing.Image)
        Me.ButtonKL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonKL.Location = New System.Drawing.Point(601, 177)
        Me.ButtonKL.Name = "ButtonKL"
        Me.ButtonKL.Size = New System.Drawing.Size(100, 24)
        Me.ButtonKL.TabIndex = 524
        Me.ButtonKL.Tag = "42"
        Me.ButtonKL.Text = "LEGGI"
        Me.ButtonKL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonKL.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ButtonKL.UseVisualStyleBackColor = True
        '
        'GB_Zona1
        '
        Me.GB_Zona1.Controls.Add(Me.Label42)
        Me.GB_Zona1.Controls.Add(Me.DUDZ1)
        Me.GB_Zona1.Controls.Add(Me.NUD_TC_Est_Z1)
        Me.GB_Zona1.Controls.Add(Me.NUD_TC_Inv_Z1)
        Me.GB_Zona1.Controls.Add(Me.Label156)
        Me.GB_Zona1.Controls.Add(Me.Label129)
        Me.GB_Zona1.Controls.Add(Me.Label155)
        Me.GB_Zona1.Controls.Add(Me.Label158)
        Me.GB_Zona1.Controls.Add(Me.Label160)
        Me.GB_Zona1.Controls.Add(Me.Label161)
        Me.GB_Zona1.Controls.Add(Me.NUD_TR_Est_Z1)
        Me.GB_Zona1.Controls.Add(Me.NUD_TM_Z1)
        Me.GB_Zona1.Controls.Add(Me.NUD_OS_Z1)
        Me.GB_Zona1.Controls.Add(Me.NUD_TR_Inv_Z1)
        Me.GB_Zona1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_Zona1.Location = New System.Drawing.Point(328, 10)
        Me.GB_Zona1.Name = "GB_Zona1"
        Me.GB_Zona1.Size = New System.Drawing.Size(300, 161)
        Me.GB_Zona1.TabIndex = 521
        Me.GB_Zona1.TabStop = False
        Me.GB_Zona1.Tag = "113"
        Me.GB_Zona1.Text = "Zona 1"
        '
        'Label42
        '
        Me.Label42.AutoEllipsis = True
        Me.Label42.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(14, 30)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(135, 13)
        Me.Label42.TabIndex = 512
        Me.Label42.Tag = "75"
        Me.Label42.Text = "Funzionamento"
        '
        'DUDZ1
        '
        Me.DUDZ1.BackColor = System.Drawing.Color.White
        Me.DUDZ1.Enabled = False
        Me.DUDZ1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUDZ1.Items.Add("Auto")
        Me.DUDZ1.Items.Add("Man")
        Me.DUDZ1.Items.Add("OFF")
        Me.DUDZ1.Location = New System.Drawing.Point(152, 26)
        Me.DUDZ1.Name = "DUDZ1"
        Me.DUDZ1.ReadOnly = True
        Me.DUDZ1.Size = New System.Drawing.Size(137, 20)
        Me.DUDZ1.TabIndex = 511
        Me.DUDZ1.Text = "OFF"
        Me.DUDZ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUD_TC_Est_Z1
        '
        Me.NUD_TC_Est_Z1.BackColor = System.Drawing.Color.White
        Me.NUD_TC_Est_Z1.DecimalPlaces = 1
        Me.NUD_TC_Est_Z1.Enabled = False
        Me.NUD_TC_Est_Z1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_TC_Est_Z1.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NUD_TC_Est_Z1.Location = New System.Drawing.Point(223, 87)
        Me.NUD_TC_Est_Z1.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NUD_TC_Est_Z1.Minimum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUD_TC_Est_Z1.Name = "NUD_TC_Est_Z1"
        Me.NUD_TC_Est_Z1.ReadOnly = True
        Me.NUD_TC_Est_Z1.Size = New System.Drawing.Size(66, 20)
        Me.NUD_TC_Est_Z1.TabIndex = 508
        Me.NUD_TC_Est_Z1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_TC_Est_Z1.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'NUD_TC_Inv_Z1
        '
        Me.NUD_TC_Inv_Z1.BackColor = System.Drawing.Color.White
        Me.NUD_TC_Inv_Z1.DecimalPlaces = 1
        Me.NUD_TC_Inv_Z1.Enabled = False
        Me.NUD_TC_Inv_Z1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_TC_Inv_Z1.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NUD_TC_Inv_Z1.Location = New System.Drawing.Point(152, 87)
        Me.NUD_TC_Inv_Z1.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NUD_TC_Inv_Z1.Minimum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUD_TC_Inv_Z1.Name = "NUD_TC_Inv_Z1"
        Me.NUD_TC_Inv_Z1.ReadOnly = True
        Me.NUD_TC_Inv_Z1.Size = New System.Drawing.Size(66, 20)
        Me.NUD_TC_Inv_Z1.TabIndex = 507
        Me.NUD_TC_Inv_Z1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_TC_Inv_Z1.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'Label156
        '
        Me.Label156.AutoEllipsis = True
        Me.Label156.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(14, 91)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(136, 13)
        Me.Label156.TabIndex = 502
        Me.Label156.Tag = "116"
        Me.Label156.Text = "Temp. Comfort (°C)"
        '
        'Label129
        '
        Me.Label129.AutoEllipsis = True
        Me.Label129.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(14, 135)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(136, 13)
        Me.Label129.TabIndex = 501
        Me.Label129.Tag = "118"
        Me.Label129.Text = "Offset Sonda (K)"
        '
        'Label155
        '
        Me.Label155.AutoEllipsis = True
        Me.Label155.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(14, 113)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(136, 13)
        Me.Label155.TabIndex = 499
        Me.Label155.Tag = "117"
        Me.Label155.Text = "Temp. Ridotto (°C)"
        '
        'Label158
        '
        Me.Label158.AutoEllipsis = True
        Me.Label158.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(14, 52)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(136, 13)
        Me.Label158.TabIndex = 496
        Me.Label158.Tag = "115"
        Me.Label158.Text = "Temp. manuale (°C)"
        '
        'Label160
        '
        Me.Label160.AutoEllipsis = True
        Me.Label160.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(223, 73)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(66, 13)
        Me.Label160.TabIndex = 493
        Me.Label160.Tag = "24"
        Me.Label160.Text = "Estate"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label161
        '
        Me.Label161.AutoEllipsis = True
        Me.Label161.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(149, 73)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(69, 13)
        Me.Label161.TabIndex = 492
        Me.Label161.Tag = "25"
        Me.Label161.Text = "Inverno"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NUD_TR_Est_Z1
        '
        Me.NUD_TR_Est_Z1.BackColor = System.Drawing.Color.White
        Me.NUD_TR_Est_Z1.DecimalPlaces = 1
        Me.NUD_TR_Est_Z1.Enabled = False
        Me.NUD_TR_Est_Z1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_TR_Est_Z1.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NUD_TR_Est_Z1.Location = New System.Drawing.Point(223, 109)
        Me.NUD_TR_Est_Z1.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NUD_TR_Est_Z1.Minimum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUD_TR_Est_Z1.Name = "NUD_TR_Est_Z1"
        Me.NUD_TR_Est_Z1.ReadOnly = True
        Me.NUD_TR_Est_Z1.Size = New System.Drawing.Size(66, 20)
        Me.NUD_TR_Est_Z1.TabIndex = 490
        Me.NUD_TR_Est_Z1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_TR_Est_Z1.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'NUD_TM_Z1
        '
        Me.NUD_TM_Z1.BackColor = System.Drawing.Color.White
        Me.NUD_TM_Z1.DecimalPlaces = 1
        Me.NUD_TM_Z1.Enabled = False
        Me.NUD_TM_Z1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_TM_Z1.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NUD_TM_Z1.Location = New System.Drawing.Point(152, 48)
        Me.NUD_TM_Z1.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NUD_TM_Z1.Minimum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUD_TM_Z1.Name = "NUD_TM_Z1"
        Me.NUD_TM_Z1.ReadOnly = True
        Me.NUD_TM_Z1.Size = New System.Drawing.Size(137, 20)
        Me.NUD_TM_Z1.TabIndex = 481
        Me.NUD_TM_Z1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_TM_Z1.Value = New Decimal(New Integer() {22, 0, 0, 0})
        '
        'NUD_OS_Z1
        '
        Me.NUD_OS_Z1.BackColor = System.Drawing.Color.White
        Me.NUD_OS_Z1.DecimalPlaces = 1
        Me.NUD_OS_Z1.Enabled = False
        Me.NUD_OS_Z1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_OS_Z1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_OS_Z1.Location = New System.Drawing.Point(152, 131)
        Me.NUD_OS_Z1.Maximum = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.NUD_OS_Z1.Minimum = New Decimal(New Integer() {99, 0, 0, -2147418112})
        Me.NUD_OS_Z1.Name = "NUD_OS_Z1"
        Me.NUD_OS_Z1.ReadOnly = True
        Me.NUD_OS_Z1.Size = New System.Drawing.Size(66, 20)
        Me.NUD_OS_Z1.TabIndex = 486
        Me.NUD_OS_Z1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUD_TR_Inv_Z1
        '
        Me.NUD_TR_Inv_Z1.BackColor = System.Drawing.Color.White
        Me.NUD_TR_Inv_Z1.DecimalPlaces = 1
        Me.NUD_TR_Inv_Z1.Enabled = False
        Me.NUD_TR_Inv_Z1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_TR_Inv_Z1.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NUD_TR_Inv_Z1.Location = New System.Drawing.Point(152, 109)
        Me.NUD_TR_Inv_Z1.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NUD_TR_Inv_Z1.Minimum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUD_TR_Inv_Z1.Name = "NUD_TR_Inv_Z1"
        Me.NUD_TR_Inv_Z1.ReadOnly = True
        Me.NUD_TR_Inv_Z1.Size = New System.Drawing.Size(66, 20)
        Me.NUD_TR_Inv_Z1.TabIndex = 485
        Me.NUD_TR_Inv_Z1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_TR_Inv_Z1.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'ButtonKI
        '
        Me.ButtonKI.AutoEllipsis = True
        Me.ButtonKI.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonKI.Image = CType(resources.GetObject("ButtonKI.Image"), System.Drawing.Image)
        Me.ButtonKI.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonKI.Location = New System.Drawing.Point(786, 177)
        Me.ButtonKI.Name = "ButtonKI"
        Me.ButtonKI.Size = New System.Drawing.Size(100, 24)
        Me.ButtonKI.TabIndex = 503
        Me.ButtonKI.Tag = "43"
        Me.ButtonKI.Text = "INVIA"
        Me.ButtonKI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonKI.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ButtonKI.UseVisualStyleBackColor = True
        '
        'GB_Generale
        '
        Me.GB_Generale.Controls.Add(Me.DUD_TA)
        Me.GB_Generale.Controls.Add(Me.NUD_LR_Est)
        Me.GB_Generale.Controls.Add(Me.NUD_LR_Inv)
        Me.GB_Generale.Controls.Add(Me.DUD_PO_Inv)
        Me.GB_Generale.Controls.Add(Me.DUD_PO_Est)
        Me.GB_Generale.Controls.Add(Me.Label77)
        Me.GB_Generale.Controls.Add(Me.Label78)
        Me.GB_Generale.Controls.Add(Me.Label95)
        Me.GB_Generale.Controls.Add(Me.Label94)
        Me.GB_Generale.Controls.Add(Me.Label79)
        Me.GB_Generale.Controls.Add(Me.DUD_MV)
        Me.GB_Generale.Controls.Add(Me.Label86)
        Me.GB_Generale.Controls.Add(Me.Label89)
        Me.GB_Generale.Controls.Add(Me.NUD_LC_Est)
        Me.GB_Generale.Controls.Add(Me.NUD_LC_Inv)
        Me.GB_Generale.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_Generale.Location = New System.Drawing.Point(9, 10)
        Me.GB_Generale.Name = "GB_Generale"
        Me.GB_Generale.Size = New System.Drawing.Size(307, 161)
        Me.GB_Generale.TabIndex = 520
        Me.GB_Generale.TabStop = False
        Me.GB_Generale.Tag = "105"
        Me.GB_Generale.Text = "Generale"
        '
        'DUD_TA
        '
        Me.DUD_TA.BackColor = System.Drawing.Color.White
        Me.DUD_TA.Enabled = False
        Me.DUD_TA.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_TA.Items.Add("5,0")
        Me.DUD_TA.Items.Add("4,5")
        Me.DUD_TA.Items.Add("4,0")
        Me.DUD_TA.Items.Add("3,5")
        Me.DUD_TA.Items.Add("3,0")
        Me.DUD_TA.Items.Add("2,5")
        Me.DUD_TA.Items.Add("2,0")
        Me.DUD_TA.Items.Add("1,5")
        Me.DUD_TA.Items.Add("1,0")
        Me.DUD_TA.Items.Add("0,5")
        Me.DUD_TA.Items.Add("0,0")
        Me.DUD_TA.Items.Add("OFF")
        Me.DUD_TA.Location = New System.Drawing.Point(159, 46)
        Me.DUD_TA.Name = "DUD_TA"
        Me.DUD_TA.ReadOnly = True
        Me.DUD_TA.Size = New System.Drawing.Size(137, 20)
        Me.DUD_TA.TabIndex = 506
        Me.DUD_TA.Text = "0,0"
        Me.DUD_TA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUD_LR_Est
        '
        Me.NUD_LR_Est.BackColor = System.Drawing.Color.White
        Me.NUD_LR_Est.DecimalPlaces = 1
        Me.NUD_LR_Est.Enabled = False
        Me.NUD_LR_Est.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_LR_Est.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NUD_LR_Est.Location = New System.Drawing.Point(230, 131)
        Me.NUD_LR_Est.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NUD_LR_Est.Minimum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUD_LR_Est.Name = "NUD_LR_Est"
        Me.NUD_LR_Est.ReadOnly = True
        Me.NUD_LR_Est.Size = New System.Drawing.Size(66, 20)
        Me.NUD_LR_Est.TabIndex = 505
        Me.NUD_LR_Est.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_LR_Est.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'NUD_LR_Inv
        '
        Me.NUD_LR_Inv.BackColor = System.Drawing.Color.White
        Me.NUD_LR_Inv.DecimalPlaces = 1
        Me.NUD_LR_Inv.Enabled = False
        Me.NUD_LR_Inv.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_LR_Inv.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NUD_LR_Inv.Location = New System.Drawing.Point(159, 131)
        Me.NUD_LR_Inv.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NUD_LR_Inv.Minimum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUD_LR_Inv.Name = "NUD_LR_Inv"
        Me.NUD_LR_Inv.ReadOnly = True
        Me.NUD_LR_Inv.Size = New System.Drawing.Size(66, 20)
        Me.NUD_LR_Inv.TabIndex = 504
        Me.NUD_LR_Inv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_LR_Inv.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'DUD_PO_Inv
        '
        Me.DUD_PO_Inv.BackColor = System.Drawing.Color.White
        Me.DUD_PO_Inv.Enabled = False
        Me.DUD_PO_Inv.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_PO_Inv.Items.Add("OFF")
        Me.DUD_PO_Inv.Items.Add("ON")
        Me.DUD_PO_Inv.Location = New System.Drawing.Point(159, 87)
        Me.DUD_PO_Inv.Name = "DUD_PO_Inv"
        Me.DUD_PO_Inv.ReadOnly = True
        Me.DUD_PO_Inv.Size = New System.Drawing.Size(66, 20)
        Me.DUD_PO_Inv.TabIndex = 503
        Me.DUD_PO_Inv.Text = "OFF"
        Me.DUD_PO_Inv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DUD_PO_Est
        '
        Me.DUD_PO_Est.BackColor = System.Drawing.Color.White
        Me.DUD_PO_Est.Enabled = False
        Me.DUD_PO_Est.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_PO_Est.Items.Add("OFF")
        Me.DUD_PO_Est.Items.Add("ON")
        Me.DUD_PO_Est.Location = New System.Drawing.Point(230, 87)
        Me.DUD_PO_Est.Name = "DUD_PO_Est"
        Me.DUD_PO_Est.ReadOnly = True
        Me.DUD_PO_Est.Size = New System.Drawing.Size(66, 20)
        Me.DUD_PO_Est.TabIndex = 502
        Me.DUD_PO_Est.Text = "OFF"
        Me.DUD_PO_Est.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label77
        '
        Me.Label77.AutoEllipsis = True
        Me.Label77.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(10, 135)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(147, 13)
        Me.Label77.TabIndex = 499
        Me.Label77.Tag = "110"
        Me.Label77.Text = "Limite Ridotto (°C)"
        '
        'Label78
        '
        Me.Label78.AutoEllipsis = True
        Me.Label78.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(10, 113)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(147, 13)
        Me.Label78.TabIndex = 498
        Me.Label78.Tag = "109"
        Me.Label78.Text = "Limite Comfort (°C)"
        '
        'Label95
        '
        Me.Label95.AutoEllipsis = True
        Me.Label95.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(10, 91)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(147, 13)
        Me.Label95.TabIndex = 497
        Me.Label95.Tag = "108"
        Me.Label95.Text = "Prog. oraria da Kronos"
        '
        'Label94
        '
        Me.Label94.AutoEllipsis = True
        Me.Label94.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(10, 50)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(147, 13)
        Me.Label94.TabIndex = 496
        Me.Label94.Tag = "107"
        Me.Label94.Text = "Temp. Antigelo (°C)"
        '
        'Label79
        '
        Me.Label79.AutoEllipsis = True
        Me.Label79.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(10, 28)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(147, 13)
        Me.Label79.TabIndex = 495
        Me.Label79.Tag = "106"
        Me.Label79.Text = "Modalità Visual"
        '
        'DUD_MV
        '
        Me.DUD_MV.BackColor = System.Drawing.Color.White
        Me.DUD_MV.Enabled = False
        Me.DUD_MV.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_MV.Items.Add("OFF")
        Me.DUD_MV.Items.Add("ON")
        Me.DUD_MV.Location = New System.Drawing.Point(159, 24)
        Me.DUD_MV.Name = "DUD_MV"
        Me.DUD_MV.ReadOnly = True
        Me.DUD_MV.Size = New System.Drawing.Size(137, 20)
        Me.DUD_MV.TabIndex = 494
        Me.DUD_MV.Text = "OFF"
        Me.DUD_MV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label86
        '
        Me.Label86.AutoEllipsis = True
        Me.Label86.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(228, 73)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(68, 13)
        Me.Label86.TabIndex = 493
        Me.Label86.Tag = "24"
        Me.Label86.Text = "Estate"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label89
        '
        Me.Label89.AutoEllipsis = True
        Me.Label89.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(156, 73)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(69, 13)
        Me.Label89.TabIndex = 492
        Me.Label89.Tag = "25"
        Me.Label89.Text = "Inverno"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NUD_LC_Est
        '
        Me.NUD_LC_Est.BackColor = System.Drawing.Color.White
        Me.NUD_LC_Est.DecimalPlaces = 1
        Me.NUD_LC_Est.Enabled = False
        Me.NUD_LC_Est.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_LC_Est.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NUD_LC_Est.Location = New System.Drawing.Point(230, 109)
        Me.NUD_LC_Est.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NUD_LC_Est.Minimum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUD_LC_Est.Name = "NUD_LC_Est"
        Me.NUD_LC_Est.ReadOnly = True
        Me.NUD_LC_Est.Size = New System.Drawing.Size(66, 20)
        Me.NUD_LC_Est.TabIndex = 489
        Me.NUD_LC_Est.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_LC_Est.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'NUD_LC_Inv
        '
        Me.NUD_LC_Inv.BackColor = System.Drawing.Color.White
        Me.NUD_LC_Inv.DecimalPlaces = 1
        Me.NUD_LC_Inv.Enabled = False
        Me.NUD_LC_Inv.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_LC_Inv.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.NUD_LC_Inv.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NUD_LC_Inv.Location = New System.Drawing.Point(159, 109)
        Me.NUD_LC_Inv.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NUD_LC_Inv.Minimum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUD_LC_Inv.Name = "NUD_LC_Inv"
        Me.NUD_LC_Inv.ReadOnly = True
        Me.NUD_LC_Inv.Size = New System.Drawing.Size(66, 20)
        Me.NUD_LC_Inv.TabIndex = 483
        Me.NUD_LC_Inv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_LC_Inv.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'StatusStrip2
        '
        Me.StatusStrip2.AutoSize = False
        Me.StatusStrip2.BackColor = System.Drawing.Color.Transparent
        Me.StatusStrip2.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel23})
        Me.StatusStrip2.Location = New System.Drawing.Point(46, 399)
        Me.StatusStrip2.Name = "StatusStrip2"
        Me.StatusStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip2.Size = New System.Drawing.Size(17, 152)
        Me.StatusStrip2.SizingGrip = False
        Me.StatusStrip2.TabIndex = 519
        Me.StatusStrip2.Text = "StatusStrip2"
        Me.StatusStrip2.TextDirection = System.Windows.Forms.ToolStripTextDirection.Vertical270
        '
        'ToolStripStatusLabel23
        '
        Me.ToolStripStatusLabel23.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel23.ForeColor = System.Drawing.Color.Red
        Me.ToolStripStatusLabel23.Name = "ToolStripStatusLabel23"
        Me.ToolStripStatusLabel23.Size = New System.Drawing.Size(16, 147)
        Me.ToolStripStatusLabel23.Tag = "120"
        Me.ToolStripStatusLabel23.Text = "PROGRAMMA 2"
        '
        'Label181
        '
        Me.Label181.AutoEllipsis = True
        Me.Label181.BackColor = System.Drawing.Color.Lavender
        Me.Label181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label181.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.ForeColor = System.Drawing.Color.Red
        Me.Label181.Location = New System.Drawing.Point(45, 398)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(19, 154)
        Me.Label181.TabIndex = 518
        Me.Label181.Text = "PROGRAMMA  1"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatusStrip1
        '
        Me.StatusStrip1.AutoSize = False
        Me.StatusStrip1.BackColor = System.Drawing.Color.Transparent
        Me.StatusStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel22})
        Me.StatusStrip1.Location = New System.Drawing.Point(46, 232)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.Size = New System.Drawing.Size(17, 152)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 517
        Me.StatusStrip1.Text = "StatusStrip1"
        Me.StatusStrip1.TextDirection = System.Windows.Forms.ToolStripTextDirection.Vertical270
        '
        'ToolStripStatusLabel22
        '
        Me.ToolStripStatusLabel22.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel22.ForeColor = System.Drawing.Color.Red
        Me.ToolStripStatusLabel22.Name = "ToolStripStatusLabel22"
        Me.ToolStripStatusLabel22.Size = New System.Drawing.Size(16, 147)
        Me.ToolStripStatusLabel22.Tag = "119"
        Me.ToolStripStatusLabel22.Text = "PROGRAMMA 1"
        '
        'LabelP1
        '
        Me.LabelP1.AutoEllipsis = True
        Me.LabelP1.BackColor = System.Drawing.Color.Lavender
        Me.LabelP1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelP1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelP1.ForeColor = System.Drawing.Color.Red
        Me.LabelP1.Location = New System.Drawing.Point(45, 231)
        Me.LabelP1.Name = "LabelP1"
        Me.LabelP1.Size = New System.Drawing.Size(19, 154)
        Me.LabelP1.TabIndex = 516
        Me.LabelP1.Text = "PROGRAMMA  1"
        Me.LabelP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P_SK
        '
        Me.P_SK.BackColor = System.Drawing.Color.Gold
        Me.P_SK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P_SK.Controls.Add(Me.Panel3)
        Me.P_SK.Location = New System.Drawing.Point(334, 262)
        Me.P_SK.Name = "P_SK"
        Me.P_SK.Size = New System.Drawing.Size(300, 233)
        Me.P_SK.TabIndex = 504
        Me.P_SK.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.Lavender
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.CheckBox2)
        Me.Panel3.Controls.Add(Me.DGV_SK)
        Me.Panel3.Controls.Add(Me.ButtonA_Ks)
        Me.Panel3.Controls.Add(Me.GB_Param)
        Me.Panel3.Controls.Add(Me.ButtonI_Ks)
        Me.Panel3.Location = New System.Drawing.Point(6, 5)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(285, 221)
        Me.Panel3.TabIndex = 427
        '
        'CheckBox2
        '
        Me.CheckBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(191, 11)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 22
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'DGV_SK
        '
        Me.DGV_SK.AllowUserToAddRows = False
        Me.DGV_SK.AllowUserToDeleteRows = False
        Me.DGV_SK.AllowUserToResizeColumns = False
        Me.DGV_SK.AllowUserToResizeRows = False
        Me.DGV_SK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_SK.AutoGenerateColumns = False
        Me.DGV_SK.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV_SK.BackgroundColor = System.Drawing.Color.Lavender
        Me.DGV_SK.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_SK.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_SK.ColumnHeadersHeight = 24
        Me.DGV_SK.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_SK.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn1})
        Me.DGV_SK.DataSource = Me.TabSlaveBririzoBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_SK.DefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_SK.EnableHeadersVisualStyles = False
        Me.DGV_SK.Location = New System.Drawing.Point(177, 5)
        Me.DGV_SK.Name = "DGV_SK"
        Me.DGV_SK.RowHeadersVisible = False
        Me.DGV_SK.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_SK.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_SK.Size = New System.Drawing.Size(99, 179)
        Me.DGV_SK.TabIndex = 0
        '
        'ButtonA_Ks
        '
        Me.ButtonA_Ks.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonA_Ks.AutoEllipsis = True
        Me.ButtonA_Ks.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonA_Ks.Image = CType(resources.GetObject("ButtonA_Ks.Image"), System.Drawing.Image)
        Me.ButtonA_Ks.Location = New System.Drawing.Point(177, 191)
        Me.ButtonA_Ks.Name = "ButtonA_Ks"
        Me.ButtonA_Ks.Size = New System.Drawing.Size(29, 23)
        Me.ButtonA_Ks.TabIndex = 17
        Me.ButtonA_Ks.Tag = ""
        Me.ButtonA_Ks.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonA_Ks.UseVisualStyleBackColor = True
        '
        'GB_Param
        '
        Me.GB_Param.Controls.Add(Me.CheckBox3)
        Me.GB_Param.Controls.Add(Me.CheckBox4)
        Me.GB_Param.Controls.Add(Me.CheckBox7)
        Me.GB_Param.Controls.Add(Me.CheckBox5)
        Me.GB_Param.Controls.Add(Me.CheckBox6)
        Me.GB_Param.Controls.Add(Me.CheckBox8)
        Me.GB_Param.Location = New System.Drawing.Point(6, 21)
        Me.GB_Param.Name = "GB_Param"
        Me.GB_Param.Size = New System.Drawing.Size(164, 164)
    End Sub

#End Region

End Class
