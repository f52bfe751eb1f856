Partial Class FrmContabilizzazione
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmContabilizzazione))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        NUD_TM_Z2.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        NUD_TM_Z2.Location = New System.Drawing.Point(152, 48)
        NUD_TM_Z2.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        NUD_TM_Z2.Minimum = New Decimal(New Integer() {7, 0, 0, 0})
        NUD_TM_Z2.Name = "NUD_TM_Z2"
        NUD_TM_Z2.ReadOnly = True
        NUD_TM_Z2.Size = New System.Drawing.Size(137, 20)
        NUD_TM_Z2.TabIndex = 481
        NUD_TM_Z2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NUD_TM_Z2.Value = New Decimal(New Integer() {22, 0, 0, 0})
        NumericUpDown5.BackColor = System.Drawing.Color.White
        NumericUpDown5.DecimalPlaces = 1
        NumericUpDown5.Enabled = False
        NumericUpDown5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NumericUpDown5.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        NumericUpDown5.Location = New System.Drawing.Point(-401, 153)
        NumericUpDown5.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        NumericUpDown5.Minimum = New Decimal(New Integer() {15, 0, 0, 0})
        NumericUpDown5.Name = "NumericUpDown5"
        NumericUpDown5.ReadOnly = True
        NumericUpDown5.Size = New System.Drawing.Size(66, 20)
        NumericUpDown5.TabIndex = 490
        NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NumericUpDown5.Value = New Decimal(New Integer() {15, 0, 0, 0})
        NUD_OS_Z2.BackColor = System.Drawing.Color.White
        NUD_OS_Z2.DecimalPlaces = 1
        NUD_OS_Z2.Enabled = False
        NUD_OS_Z2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NUD_OS_Z2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NUD_OS_Z2.Location = New System.Drawing.Point(152, 131)
        NUD_OS_Z2.Maximum = New Decimal(New Integer() {99, 0, 0, 65536})
        NUD_OS_Z2.Minimum = New Decimal(New Integer() {99, 0, 0, -2147418112})
        NUD_OS_Z2.Name = "NUD_OS_Z2"
        NUD_OS_Z2.ReadOnly = True
        NUD_OS_Z2.Size = New System.Drawing.Size(66, 20)
        NUD_OS_Z2.TabIndex = 486
        NUD_OS_Z2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NumericUpDown4.BackColor = System.Drawing.Color.White
        NumericUpDown4.DecimalPlaces = 1
        NumericUpDown4.Enabled = False
        NumericUpDown4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NumericUpDown4.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        NumericUpDown4.Location = New System.Drawing.Point(-401, 109)
        NumericUpDown4.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown4.Minimum = New Decimal(New Integer() {15, 0, 0, 0})
        NumericUpDown4.Name = "NumericUpDown4"
        NumericUpDown4.ReadOnly = True
        NumericUpDown4.Size = New System.Drawing.Size(66, 20)
        NumericUpDown4.TabIndex = 489
        NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NumericUpDown4.Value = New Decimal(New Integer() {15, 0, 0, 0})
        NUD_TR_Inv_Z2.BackColor = System.Drawing.Color.White
        NUD_TR_Inv_Z2.DecimalPlaces = 1
        NUD_TR_Inv_Z2.Enabled = False
        NUD_TR_Inv_Z2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NUD_TR_Inv_Z2.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        NUD_TR_Inv_Z2.Location = New System.Drawing.Point(152, 109)
        NUD_TR_Inv_Z2.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        NUD_TR_Inv_Z2.Minimum = New Decimal(New Integer() {7, 0, 0, 0})
        NUD_TR_Inv_Z2.Name = "NUD_TR_Inv_Z2"
        NUD_TR_Inv_Z2.ReadOnly = True
        NUD_TR_Inv_Z2.Size = New System.Drawing.Size(66, 20)
        NUD_TR_Inv_Z2.TabIndex = 485
        NUD_TR_Inv_Z2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NUD_TR_Inv_Z2.Value = New Decimal(New Integer() {7, 0, 0, 0})
        NumericUpDown3.BackColor = System.Drawing.Color.White
        NumericUpDown3.DecimalPlaces = 1
        NumericUpDown3.Enabled = False
        NumericUpDown3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NumericUpDown3.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        NumericUpDown3.Location = New System.Drawing.Point(-472, 109)
        NumericUpDown3.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NumericUpDown3.Name = "NumericUpDown3"
        NumericUpDown3.ReadOnly = True
        NumericUpDown3.Size = New System.Drawing.Size(66, 20)
        NumericUpDown3.TabIndex = 483
        NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NumericUpDown3.Value = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDown1.BackColor = System.Drawing.Color.White
        NumericUpDown1.DecimalPlaces = 1
        NumericUpDown1.Enabled = False
        NumericUpDown1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NumericUpDown1.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        NumericUpDown1.Location = New System.Drawing.Point(-472, 153)
        NumericUpDown1.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NumericUpDown1.Name = "NumericUpDown1"
        NumericUpDown1.ReadOnly = True
        NumericUpDown1.Size = New System.Drawing.Size(66, 20)
        NumericUpDown1.TabIndex = 485
        NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NumericUpDown1.Value = New Decimal(New Integer() {40, 0, 0, 0})
        NumericUpDown2.BackColor = System.Drawing.Color.White
        NumericUpDown2.DecimalPlaces = 1
        NumericUpDown2.Enabled = False
        NumericUpDown2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NumericUpDown2.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        NumericUpDown2.Location = New System.Drawing.Point(-472, 175)
        NumericUpDown2.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        NumericUpDown2.Name = "NumericUpDown2"
        NumericUpDown2.ReadOnly = True
        NumericUpDown2.Size = New System.Drawing.Size(66, 20)
        NumericUpDown2.TabIndex = 486
        NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NumericUpDown2.Value = New Decimal(New Integer() {15, 0, 0, 0})
        ButtonKL.AutoEllipsis = True
        ButtonKL.Image = CType(resources.GetObject("ButtonKL.Image"), System.Drawing.Image)
        ButtonKL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        ButtonKL.Location = New System.Drawing.Point(601, 177)
        ButtonKL.Name = "ButtonKL"
        ButtonKL.Size = New System.Drawing.Size(100, 24)
        ButtonKL.TabIndex = 498
        ButtonKL.Tag = "29"
        ButtonKL.Text = "LEGGI"
        ButtonKL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ButtonKL.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        ButtonKL.UseVisualStyleBackColor = True
        GB_Zona1.Controls.Add(Me.Label74)
        GB_Zona1.Controls.Add(Me.DUDZ1)
        GB_Zona1.Controls.Add(Me.NUD_TC_Est_Z1)
        GB_Zona1.Controls.Add(Me.NUD_TC_Inv_Z1)
        GB_Zona1.Controls.Add(Me.Label156)
        GB_Zona1.Controls.Add(Me.Label129)
        GB_Zona1.Controls.Add(Me.Label155)
        GB_Zona1.Controls.Add(Me.Label158)
        GB_Zona1.Controls.Add(Me.Label160)
        GB_Zona1.Controls.Add(Me.Label161)
        GB_Zona1.Controls.Add(Me.NUD_TR_Est_Z1)
        GB_Zona1.Controls.Add(Me.NUD_TM_Z1)
        GB_Zona1.Controls.Add(Me.NUD_OS_Z1)
        GB_Zona1.Controls.Add(Me.NUD_TR_Inv_Z1)
        GB_Zona1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GB_Zona1.Location = New System.Drawing.Point(328, 10)
        GB_Zona1.Name = "GB_Zona1"
        GB_Zona1.Size = New System.Drawing.Size(300, 161)
        GB_Zona1.TabIndex = 495
        GB_Zona1.TabStop = False
        GB_Zona1.Tag = "63"
        GB_Zona1.Text = "Zona 1"
        Label74.AutoEllipsis = True
        Label74.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label74.Location = New System.Drawing.Point(14, 28)
        Label74.Name = "Label74"
        Label74.Size = New System.Drawing.Size(135, 13)
        Label74.TabIndex = 510
        Label74.Tag = "49"
        Label74.Text = "Funzionamento"
        DUDZ1.BackColor = System.Drawing.Color.White
        DUDZ1.Enabled = False
        DUDZ1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DUDZ1.Items.Add("Auto")
        DUDZ1.Items.Add("Man")
        DUDZ1.Items.Add("OFF")
        DUDZ1.Location = New System.Drawing.Point(152, 24)
        DUDZ1.Name = "DUDZ1"
        DUDZ1.ReadOnly = True
        DUDZ1.Size = New System.Drawing.Size(137, 20)
        DUDZ1.TabIndex = 509
        DUDZ1.Text = "OFF"
        DUDZ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NUD_TC_Est_Z1.BackColor = System.Drawing.Color.White
        NUD_TC_Est_Z1.DecimalPlaces = 1
        NUD_TC_Est_Z1.Enabled = False
        NUD_TC_Est_Z1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NUD_TC_Est_Z1.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        NUD_TC_Est_Z1.Location = New System.Drawing.Point(223, 87)
        NUD_TC_Est_Z1.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        NUD_TC_Est_Z1.Minimum = New Decimal(New Integer() {7, 0, 0, 0})
        NUD_TC_Est_Z1.Name = "NUD_TC_Est_Z1"
        NUD_TC_Est_Z1.ReadOnly = True
        NUD_TC_Est_Z1.Size = New System.Drawing.Size(66, 20)
        NUD_TC_Est_Z1.TabIndex = 508
        NUD_TC_Est_Z1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NUD_TC_Est_Z1.Value = New Decimal(New Integer() {40, 0, 0, 0})
        NUD_TC_Inv_Z1.BackColor = System.Drawing.Color.White
        NUD_TC_Inv_Z1.DecimalPlaces = 1
        NUD_TC_Inv_Z1.Enabled = False
        NUD_TC_Inv_Z1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NUD_TC_Inv_Z1.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        NUD_TC_Inv_Z1.Location = New System.Drawing.Point(152, 87)
        NUD_TC_Inv_Z1.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        NUD_TC_Inv_Z1.Minimum = New Decimal(New Integer() {7, 0, 0, 0})
        NUD_TC_Inv_Z1.Name = "NUD_TC_Inv_Z1"
        NUD_TC_Inv_Z1.ReadOnly = True
        NUD_TC_Inv_Z1.Size = New System.Drawing.Size(66, 20)
        NUD_TC_Inv_Z1.TabIndex = 507
        NUD_TC_Inv_Z1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NUD_TC_Inv_Z1.Value = New Decimal(New Integer() {7, 0, 0, 0})
        Label156.AutoEllipsis = True
        Label156.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label156.Location = New System.Drawing.Point(14, 91)
        Label156.Name = "Label156"
        Label156.Size = New System.Drawing.Size(136, 13)
        Label156.TabIndex = 502
        Label156.Tag = "101"
        Label156.Text = "Temp. Comfort (°C)"
        Label129.AutoEllipsis = True
        Label129.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label129.Location = New System.Drawing.Point(14, 135)
        Label129.Name = "Label129"
        Label129.Size = New System.Drawing.Size(136, 13)
        Label129.TabIndex = 501
        Label129.Tag = "103"
        Label129.Text = "Offset Sonda (K)"
        Label155.AutoEllipsis = True
        Label155.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label155.Location = New System.Drawing.Point(14, 113)
        Label155.Name = "Label155"
        Label155.Size = New System.Drawing.Size(136, 13)
        Label155.TabIndex = 499
        Label155.Tag = "102"
        Label155.Text = "Temp. Ridotto (°C)"
        Label158.AutoEllipsis = True
        Label158.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label158.Location = New System.Drawing.Point(14, 50)
        Label158.Name = "Label158"
        Label158.Size = New System.Drawing.Size(136, 13)
        Label158.TabIndex = 496
        Label158.Tag = "100"
        Label158.Text = "Temp. manuale (°C)"
        Label160.AutoEllipsis = True
        Label160.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label160.Location = New System.Drawing.Point(223, 73)
        Label160.Name = "Label160"
        Label160.Size = New System.Drawing.Size(66, 13)
        Label160.TabIndex = 493
        Label160.Tag = "19"
        Label160.Text = "Estate"
        Label160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label161.AutoEllipsis = True
        Label161.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label161.Location = New System.Drawing.Point(149, 73)
        Label161.Name = "Label161"
        Label161.Size = New System.Drawing.Size(69, 13)
        Label161.TabIndex = 492
        Label161.Tag = "20"
        Label161.Text = "Inverno"
        Label161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NUD_TR_Est_Z1.BackColor = System.Drawing.Color.White
        NUD_TR_Est_Z1.DecimalPlaces = 1
        NUD_TR_Est_Z1.Enabled = False
        NUD_TR_Est_Z1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NUD_TR_Est_Z1.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        NUD_TR_Est_Z1.Location = New System.Drawing.Point(223, 109)
        NUD_TR_Est_Z1.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        NUD_TR_Est_Z1.Minimum = New Decimal(New Integer() {7, 0, 0, 0})
        NUD_TR_Est_Z1.Name = "NUD_TR_Est_Z1"
        NUD_TR_Est_Z1.ReadOnly = True
        NUD_TR_Est_Z1.Size = New System.Drawing.Size(66, 20)
        NUD_TR_Est_Z1.TabIndex = 490
        NUD_TR_Est_Z1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NUD_TR_Est_Z1.Value = New Decimal(New Integer() {40, 0, 0, 0})
        NUD_TM_Z1.BackColor = System.Drawing.Color.White
        NUD_TM_Z1.DecimalPlaces = 1
        NUD_TM_Z1.Enabled = False
        NUD_TM_Z1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NUD_TM_Z1.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        NUD_TM_Z1.Location = New System.Drawing.Point(152, 46)
        NUD_TM_Z1.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        NUD_TM_Z1.Minimum = New Decimal(New Integer() {7, 0, 0, 0})
        NUD_TM_Z1.Name = "NUD_TM_Z1"
        NUD_TM_Z1.ReadOnly = True
        NUD_TM_Z1.Size = New System.Drawing.Size(137, 20)
        NUD_TM_Z1.TabIndex = 481
        NUD_TM_Z1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NUD_TM_Z1.Value = New Decimal(New Integer() {22, 0, 0, 0})
        NUD_OS_Z1.BackColor = System.Drawing.Color.White
        NUD_OS_Z1.DecimalPlaces = 1
        NUD_OS_Z1.Enabled = False
        NUD_OS_Z1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NUD_OS_Z1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NUD_OS_Z1.Location = New System.Drawing.Point(152, 131)
        NUD_OS_Z1.Maximum = New Decimal(New Integer() {99, 0, 0, 65536})
        NUD_OS_Z1.Minimum = New Decimal(New Integer() {99, 0, 0, -2147418112})
        NUD_OS_Z1.Name = "NUD_OS_Z1"
        NUD_OS_Z1.ReadOnly = True
        NUD_OS_Z1.Size = New System.Drawing.Size(66, 20)
        NUD_OS_Z1.TabIndex = 486
        NUD_OS_Z1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NUD_TR_Inv_Z1.BackColor = System.Drawing.Color.White
        NUD_TR_Inv_Z1.DecimalPlaces = 1
        NUD_TR_Inv_Z1.Enabled = False
        NUD_TR_Inv_Z1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NUD_TR_Inv_Z1.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        NUD_TR_Inv_Z1.Location = New System.Drawing.Point(152, 109)
        NUD_TR_Inv_Z1.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        NUD_TR_Inv_Z1.Minimum = New Decimal(New Integer() {7, 0, 0, 0})
        NUD_TR_Inv_Z1.Name = "NUD_TR_Inv_Z1"
        NUD_TR_Inv_Z1.ReadOnly = True
        NUD_TR_Inv_Z1.Size = New System.Drawing.Size(66, 20)
        NUD_TR_Inv_Z1.TabIndex = 485
        NUD_TR_Inv_Z1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NUD_TR_Inv_Z1.Value = New Decimal(New Integer() {7, 0, 0, 0})
        ButtonKI.AutoEllipsis = True
        ButtonKI.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ButtonKI.Image = CType(resources.GetObject("ButtonKI.Image"), System.Drawing.Image)
        ButtonKI.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        ButtonKI.Location = New System.Drawing.Point(786, 177)
        ButtonKI.Name = "ButtonKI"
        ButtonKI.Size = New System.Drawing.Size(100, 24)
        ButtonKI.TabIndex = 428
        ButtonKI.Tag = "30"
        ButtonKI.Text = "INVIA"
        ButtonKI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ButtonKI.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        ButtonKI.UseVisualStyleBackColor = True
        GB_Generale.Controls.Add(Me.DUD_TA)
        GB_Generale.Controls.Add(Me.NUD_LR_Est)
        GB_Generale.Controls.Add(Me.NUD_LR_Inv)
        GB_Generale.Controls.Add(Me.DUD_PO_Inv)
        GB_Generale.Controls.Add(Me.DUD_PO_Est)
        GB_Generale.Controls.Add(Me.Label98)
        GB_Generale.Controls.Add(Me.Label96)
        GB_Generale.Controls.Add(Me.Label95)
        GB_Generale.Controls.Add(Me.Label94)
        GB_Generale.Controls.Add(Me.Label91)
        GB_Generale.Controls.Add(Me.DUD_MV)
        GB_Generale.Controls.Add(Me.Label90)
        GB_Generale.Controls.Add(Me.Label89)
        GB_Generale.Controls.Add(Me.NUD_LC_Est)
        GB_Generale.Controls.Add(Me.NUD_LC_Inv)
        GB_Generale.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GB_Generale.Location = New System.Drawing.Point(9, 10)
        GB_Generale.Name = "GB_Generale"
        GB_Generale.Size = New System.Drawing.Size(307, 161)
        GB_Generale.TabIndex = 494
        GB_Generale.TabStop = False
        GB_Generale.Tag = "59"
        GB_Generale.Text = "Generale"
        DUD_TA.BackColor = System.Drawing.Color.White
        DUD_TA.Enabled = False
        DUD_TA.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DUD_TA.Items.Add("5,0")
        DUD_TA.Items.Add("4,5")
        DUD_TA.Items.Add("4,0")
        DUD_TA.Items.Add("3,5")
        DUD_TA.Items.Add("3,0")
        DUD_TA.Items.Add("2,5")
        DUD_TA.Items.Add("2,0")
        DUD_TA.Items.Add("1,5")
        DUD_TA.Items.Add("1,0")
        DUD_TA.Items.Add("0,5")
        DUD_TA.Items.Add("0,0")
        DUD_TA.Items.Add("OFF")
        DUD_TA.Location = New System.Drawing.Point(159, 46)
        DUD_TA.Name = "DUD_TA"
        DUD_TA.ReadOnly = True
        DUD_TA.Size = New System.Drawing.Size(137, 20)
        DUD_TA.TabIndex = 506
        DUD_TA.Text = "0,0"
        DUD_TA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NUD_LR_Est.BackColor = System.Drawing.Color.White
        NUD_LR_Est.DecimalPlaces = 1
        NUD_LR_Est.Enabled = False
        NUD_LR_Est.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NUD_LR_Est.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        NUD_LR_Est.Location = New System.Drawing.Point(230, 131)
        NUD_LR_Est.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        NUD_LR_Est.Minimum = New Decimal(New Integer() {7, 0, 0, 0})
        NUD_LR_Est.Name = "NUD_LR_Est"
        NUD_LR_Est.ReadOnly = True
        NUD_LR_Est.Size = New System.Drawing.Size(66, 20)
        NUD_LR_Est.TabIndex = 505
        NUD_LR_Est.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NUD_LR_Est.Value = New Decimal(New Integer() {7, 0, 0, 0})
        NUD_LR_Inv.BackColor = System.Drawing.Color.White
        NUD_LR_Inv.DecimalPlaces = 1
        NUD_LR_Inv.Enabled = False
        NUD_LR_Inv.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NUD_LR_Inv.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        NUD_LR_Inv.Location = New System.Drawing.Point(159, 131)
        NUD_LR_Inv.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        NUD_LR_Inv.Minimum = New Decimal(New Integer() {7, 0, 0, 0})
        NUD_LR_Inv.Name = "NUD_LR_Inv"
        NUD_LR_Inv.ReadOnly = True
        NUD_LR_Inv.Size = New System.Drawing.Size(66, 20)
        NUD_LR_Inv.TabIndex = 504
        NUD_LR_Inv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NUD_LR_Inv.Value = New Decimal(New Integer() {40, 0, 0, 0})
        DUD_PO_Inv.BackColor = System.Drawing.Color.White
        DUD_PO_Inv.Enabled = False
        DUD_PO_Inv.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DUD_PO_Inv.Items.Add("OFF")
        DUD_PO_Inv.Items.Add("ON")
        DUD_PO_Inv.Location = New System.Drawing.Point(159, 87)
        DUD_PO_Inv.Name = "DUD_PO_Inv"
        DUD_PO_Inv.ReadOnly = True
        DUD_PO_Inv.Size = New System.Drawing.Size(66, 20)
        DUD_PO_Inv.TabIndex = 503
        DUD_PO_Inv.Text = "OFF"
        DUD_PO_Inv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        DUD_PO_Est.BackColor = System.Drawing.Color.White
        DUD_PO_Est.Enabled = False
        DUD_PO_Est.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DUD_PO_Est.Items.Add("OFF")
        DUD_PO_Est.Items.Add("ON")
        DUD_PO_Est.Location = New System.Drawing.Point(230, 87)
        DUD_PO_Est.Name = "DUD_PO_Est"
        DUD_PO_Est.ReadOnly = True
        DUD_PO_Est.Size = New System.Drawing.Size(66, 20)
        DUD_PO_Est.TabIndex = 502
        DUD_PO_Est.Text = "OFF"
        DUD_PO_Est.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Label98.AutoEllipsis = True
        Label98.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label98.Location = New System.Drawing.Point(10, 135)
        Label98.Name = "Label98"
        Label98.Size = New System.Drawing.Size(147, 13)
        Label98.TabIndex = 499
        Label98.Tag = "97"
        Label98.Text = "Limite Ridotto (°C)"
        Label96.AutoEllipsis = True
        Label96.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label96.Location = New System.Drawing.Point(10, 113)
        Label96.Name = "Label96"
        Label96.Size = New System.Drawing.Size(147, 13)
        Label96.TabIndex = 498
        Label96.Tag = "96"
        Label96.Text = "Limite Comfort (°C)"
        Label95.AutoEllipsis = True
        Label95.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label95.Location = New System.Drawing.Point(10, 91)
        Label95.Name = "Label95"
        Label95.Size = New System.Drawing.Size(147, 13)
        Label95.TabIndex = 497
        Label95.Tag = "95"
        Label95.Text = "Prog. oraria da Kronos"
        Label94.AutoEllipsis = True
        Label94.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label94.Location = New System.Drawing.Point(10, 50)
        Label94.Name = "Label94"
        Label94.Size = New System.Drawing.Size(147, 13)
        Label94.TabIndex = 496
        Label94.Tag = "66"
        Label94.Text = "Temp. Antigelo (°C)"
        Label91.AutoEllipsis = True
        Label91.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label91.Location = New System.Drawing.Point(10, 28)
        Label91.Name = "Label91"
        Label91.Size = New System.Drawing.Size(147, 13)
        Label91.TabIndex = 495
        Label91.Tag = "65"
        Label91.Text = "Modalità Visual"
        DUD_MV.BackColor = System.Drawing.Color.White
        DUD_MV.Enabled = False
        DUD_MV.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DUD_MV.Items.Add("OFF")
        DUD_MV.Items.Add("ON")
        DUD_MV.Location = New System.Drawing.Point(159, 24)
        DUD_MV.Name = "DUD_MV"
        DUD_MV.ReadOnly = True
        DUD_MV.Size = New System.Drawing.Size(137, 20)
        DUD_MV.TabIndex = 494
        DUD_MV.Text = "OFF"
        DUD_MV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Label90.AutoEllipsis = True
        Label90.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label90.Location = New System.Drawing.Point(228, 73)
        Label90.Name = "Label90"
        Label90.Size = New System.Drawing.Size(68, 13)
        Label90.TabIndex = 493
        Label90.Tag = "19"
        Label90.Text = "Estate"
        Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label89.AutoEllipsis = True
        Label89.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label89.Location = New System.Drawing.Point(156, 73)
        Label89.Name = "Label89"
        Label89.Size = New System.Drawing.Size(69, 13)
        Label89.TabIndex = 492
        Label89.Tag = "20"
        Label89.Text = "Inverno"
        Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        NUD_LC_Est.BackColor = System.Drawing.Color.White
        NUD_LC_Est.DecimalPlaces = 1
        NUD_LC_Est.Enabled = False
        NUD_LC_Est.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NUD_LC_Est.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        NUD_LC_Est.Location = New System.Drawing.Point(230, 109)
        NUD_LC_Est.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        NUD_LC_Est.Minimum = New Decimal(New Integer() {7, 0, 0, 0})
        NUD_LC_Est.Name = "NUD_LC_Est"
        NUD_LC_Est.ReadOnly = True
        NUD_LC_Est.Size = New System.Drawing.Size(66, 20)
        NUD_LC_Est.TabIndex = 489
        NUD_LC_Est.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NUD_LC_Est.Value = New Decimal(New Integer() {7, 0, 0, 0})
        NUD_LC_Inv.BackColor = System.Drawing.Color.White
        NUD_LC_Inv.DecimalPlaces = 1
        NUD_LC_Inv.Enabled = False
        NUD_LC_Inv.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NUD_LC_Inv.ImeMode = System.Windows.Forms.ImeMode.NoControl
        NUD_LC_Inv.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        NUD_LC_Inv.Location = New System.Drawing.Point(159, 109)
        NUD_LC_Inv.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        NUD_LC_Inv.Minimum = New Decimal(New Integer() {7, 0, 0, 0})
        NUD_LC_Inv.Name = "NUD_LC_Inv"
        NUD_LC_Inv.ReadOnly = True
        NUD_LC_Inv.Size = New System.Drawing.Size(66, 20)
        NUD_LC_Inv.TabIndex = 483
        NUD_LC_Inv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NUD_LC_Inv.Value = New Decimal(New Integer() {40, 0, 0, 0})
        StatusStrip2.AutoSize = False
        StatusStrip2.BackColor = System.Drawing.Color.Transparent
        StatusStrip2.Dock = System.Windows.Forms.DockStyle.None
        StatusStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel23})
        StatusStrip2.Location = New System.Drawing.Point(47, 394)
        StatusStrip2.Name = "StatusStrip2"
        StatusStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        StatusStrip2.Size = New System.Drawing.Size(17, 152)
        StatusStrip2.SizingGrip = False
        StatusStrip2.TabIndex = 480
        StatusStrip2.Text = "StatusStrip2"
        StatusStrip2.TextDirection = System.Windows.Forms.ToolStripTextDirection.Vertical270
        ToolStripStatusLabel23.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ToolStripStatusLabel23.ForeColor = System.Drawing.Color.Red
        ToolStripStatusLabel23.Name = "ToolStripStatusLabel23"
        ToolStripStatusLabel23.Size = New System.Drawing.Size(16, 147)
        ToolStripStatusLabel23.Tag = "87"
        ToolStripStatusLabel23.Text = "PROGRAMMA 2"
        Label181.AutoEllipsis = True
        Label181.BackColor = System.Drawing.Color.Lavender
        Label181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label181.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label181.ForeColor = System.Drawing.Color.Red
        Label181.Location = New System.Drawing.Point(46, 393)
        Label181.Name = "Label181"
        Label181.Size = New System.Drawing.Size(19, 154)
        Label181.TabIndex = 479
        Label181.Text = "PROGRAMMA  1"
        Label181.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        StatusStrip1.AutoSize = False
        StatusStrip1.BackColor = System.Drawing.Color.Transparent
        StatusStrip1.Dock = System.Windows.Forms.DockStyle.None
        StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel22})
        StatusStrip1.Location = New System.Drawing.Point(47, 227)
        StatusStrip1.Name = "StatusStrip1"
        StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        StatusStrip1.Size = New System.Drawing.Size(17, 152)
        StatusStrip1.SizingGrip = False
        StatusStrip1.TabIndex = 478
        StatusStrip1.Text = "StatusStrip1"
        StatusStrip1.TextDirection = System.Windows.Forms.ToolStripTextDirection.Vertical270
        ToolStripStatusLabel22.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ToolStripStatusLabel22.ForeColor = System.Drawing.Color.Red
        ToolStripStatusLabel22.Name = "ToolStripStatusLabel22"
        ToolStripStatusLabel22.Size = New System.Drawing.Size(16, 147)
        ToolStripStatusLabel22.Tag = "86"
        ToolStripStatusLabel22.Text = "PROGRAMMA 1"
        LabelP1.AutoEllipsis = True
        LabelP1.BackColor = System.Drawing.Color.Lavender
        LabelP1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        LabelP1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelP1.ForeColor = System.Drawing.Color.Red
        LabelP1.Location = New System.Drawing.Point(46, 226)
        LabelP1.Name = "LabelP1"
        LabelP1.Size = New System.Drawing.Size(19, 154)
        LabelP1.TabIndex = 476
        LabelP1.Text = "PROGRAMMA  1"
        LabelP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        LabelCP14.AutoEllipsis = True
        LabelCP14.BackColor = System.Drawing.Color.LightGray
        LabelCP14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelCP14.Location = New System.Drawing.Point(68, 524)
        LabelCP14.Name = "LabelCP14"
        LabelCP14.Size = New System.Drawing.Size(95, 22)
        LabelCP14.TabIndex = 475
        LabelCP14.Tag = "94"
        LabelCP14.Text = "Domenica"
        LabelCP14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LabelCP14.Visible = False
        LabelCP7.AutoEllipsis = True
        LabelCP7.BackColor = System.Drawing.Color.LightGray
        LabelCP7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelCP7.Location = New System.Drawing.Point(68, 357)
        LabelCP7.Name = "LabelCP7"
        LabelCP7.Size = New System.Drawing.Size(95, 22)
        LabelCP7.TabIndex = 473
        LabelCP7.Tag = "94"
        LabelCP7.Text = "Domenica"
        LabelCP7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LabelCP13.AutoEllipsis = True
        LabelCP13.BackColor = System.Drawing.Color.LightGray
        LabelCP13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelCP13.Location = New System.Drawing.Point(68, 502)
        LabelCP13.Name = "LabelCP13"
        LabelCP13.Size = New System.Drawing.Size(95, 22)
        LabelCP13.TabIndex = 472
        LabelCP13.Tag = "93"
        LabelCP13.Text = "Sabato"
        LabelCP13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LabelCP13.Visible = False
        LabelCP12.AutoEllipsis = True
        LabelCP12.BackColor = System.Drawing.Color.LightGray
        LabelCP12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelCP12.Location = New System.Drawing.Point(68, 480)
        LabelCP12.Name = "LabelCP12"
        LabelCP12.Size = New System.Drawing.Size(95, 22)
        LabelCP12.TabIndex = 471
        LabelCP12.Tag = "92"
        LabelCP12.Text = "Venerdì"
        LabelCP12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        LabelCP12.Visible = False
        P_SK.BackColor = System.Drawing.Color.Gold
        P_SK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        P_SK.Controls.Add(Me.Panel3)
        P_SK.Location = New System.Drawing.Point(333, 250)
        P_SK.Name = "P_SK"
        P_SK.Size = New System.Drawing.Size(300, 233)
        P_SK.TabIndex = 429
        P_SK.Visible = False
        Panel3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Panel3.BackColor = System.Drawing.Color.Lavender
        Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel3.Controls.Add(Me.CheckBox2)
        Panel3.Controls.Add(Me.DGV_SK)
        Panel3.Controls.Add(Me.ButtonA_Ks)
        Panel3.Controls.Add(Me.GB_Param)
        Panel3.Controls.Add(Me.ButtonI_Ks)
        Panel3.Location = New System.Drawing.Point(6, 5)
        Panel3.Name = "Panel3"
        Panel3.Size = New System.Drawing.Size(285, 221)
        Panel3.TabIndex = 427
        CheckBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        CheckBox2.AutoSize = True
        CheckBox2.Location = New System.Drawing.Point(191, 11)
        CheckBox2.Name = "CheckBox2"
        CheckBox2.Size = New System.Drawing.Size(15, 14)
        CheckBox2.TabIndex = 22
        CheckBox2.UseVisualStyleBackColor = True
        DGV_SK.AllowUserToAddRows = False
        DGV_SK.AllowUserToDeleteRows = False
        DGV_SK.AllowUserToResizeColumns = False
        DGV_SK.AllowUserToResizeRows = False
        DGV_SK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DGV_SK.AutoGenerateColumns = False
        DGV_SK.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DGV_SK.BackgroundColor = System.Drawing.Color.Lavender
        DGV_SK.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DGV_SK.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        DGV_SK.ColumnHeadersHeight = 24
        DGV_SK.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DGV_SK.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn1})
        DGV_SK.DataSource = Me.TabSlaveBririzoBindingSource
    End Sub

End Class
