Partial Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGestioneImpianto))
        'RB_SogliaT_EXT_Sup
        '
        Me.RB_SogliaT_EXT_Sup.TabIndex = 623
        Me.RB_SogliaT_EXT_Sup.Text = ">"
        Me.RB_SogliaT_EXT_Sup.UseVisualStyleBackColor = True
        '
        'RB_SogliaT_EXT_Inf
        '
        Me.RB_SogliaT_EXT_Inf.AutoSize = True
        Me.RB_SogliaT_EXT_Inf.Location = New System.Drawing.Point(3, 19)
        Me.RB_SogliaT_EXT_Inf.Name = "RB_SogliaT_EXT_Inf"
        Me.RB_SogliaT_EXT_Inf.Size = New System.Drawing.Size(34, 17)
        Me.RB_SogliaT_EXT_Inf.TabIndex = 624
        Me.RB_SogliaT_EXT_Inf.Text = "<"
        Me.RB_SogliaT_EXT_Inf.UseVisualStyleBackColor = True
        '
        'NUD_SogliaT_Temp_EXT
        '
        Me.NUD_SogliaT_Temp_EXT.BackColor = System.Drawing.Color.White
        Me.NUD_SogliaT_Temp_EXT.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_SogliaT_Temp_EXT.ForeColor = System.Drawing.Color.Black
        Me.NUD_SogliaT_Temp_EXT.Location = New System.Drawing.Point(37, 11)
        Me.NUD_SogliaT_Temp_EXT.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.NUD_SogliaT_Temp_EXT.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.NUD_SogliaT_Temp_EXT.Name = "NUD_SogliaT_Temp_EXT"
        Me.NUD_SogliaT_Temp_EXT.ReadOnly = True
        Me.NUD_SogliaT_Temp_EXT.Size = New System.Drawing.Size(44, 18)
        Me.NUD_SogliaT_Temp_EXT.TabIndex = 509
        Me.NUD_SogliaT_Temp_EXT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Panel_ST_PT1_E)
        Me.GroupBox3.Controls.Add(Me.CB_SogliaT_PT2_E)
        Me.GroupBox3.Controls.Add(Me.CB_SogliaT_PT3_E)
        Me.GroupBox3.Controls.Add(Me.Panel_ST_PT2_E)
        Me.GroupBox3.Controls.Add(Me.CB_SogliaT_NTC_E)
        Me.GroupBox3.Controls.Add(Me.Panel_ST_PT3_E)
        Me.GroupBox3.Controls.Add(Me.Panel_ST_NTC_E)
        Me.GroupBox3.Controls.Add(Me.CB_SogliaT_PT1_E)
        Me.GroupBox3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(159, 62)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(146, 185)
        Me.GroupBox3.TabIndex = 660
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Tag = "55"
        Me.GroupBox3.Text = "ALTRA SCHEDA"
        '
        'Panel_ST_PT1_E
        '
        Me.Panel_ST_PT1_E.Controls.Add(Me.RB_SogliaT_PT1_Sup_E)
        Me.Panel_ST_PT1_E.Controls.Add(Me.RB_SogliaT_PT1_Inf_E)
        Me.Panel_ST_PT1_E.Controls.Add(Me.NUD_SogliaT_Temp_PT1_E)
        Me.Panel_ST_PT1_E.Enabled = False
        Me.Panel_ST_PT1_E.Location = New System.Drawing.Point(55, 19)
        Me.Panel_ST_PT1_E.Name = "Panel_ST_PT1_E"
        Me.Panel_ST_PT1_E.Size = New System.Drawing.Size(89, 38)
        Me.Panel_ST_PT1_E.TabIndex = 625
        '
        'RB_SogliaT_PT1_Sup_E
        '
        Me.RB_SogliaT_PT1_Sup_E.AutoSize = True
        Me.RB_SogliaT_PT1_Sup_E.Location = New System.Drawing.Point(3, 3)
        Me.RB_SogliaT_PT1_Sup_E.Name = "RB_SogliaT_PT1_Sup_E"
        Me.RB_SogliaT_PT1_Sup_E.Size = New System.Drawing.Size(30, 16)
        Me.RB_SogliaT_PT1_Sup_E.TabIndex = 623
        Me.RB_SogliaT_PT1_Sup_E.Text = ">"
        Me.RB_SogliaT_PT1_Sup_E.UseVisualStyleBackColor = True
        '
        'RB_SogliaT_PT1_Inf_E
        '
        Me.RB_SogliaT_PT1_Inf_E.AutoSize = True
        Me.RB_SogliaT_PT1_Inf_E.Location = New System.Drawing.Point(3, 19)
        Me.RB_SogliaT_PT1_Inf_E.Name = "RB_SogliaT_PT1_Inf_E"
        Me.RB_SogliaT_PT1_Inf_E.Size = New System.Drawing.Size(30, 16)
        Me.RB_SogliaT_PT1_Inf_E.TabIndex = 624
        Me.RB_SogliaT_PT1_Inf_E.Text = "<"
        Me.RB_SogliaT_PT1_Inf_E.UseVisualStyleBackColor = True
        '
        'NUD_SogliaT_Temp_PT1_E
        '
        Me.NUD_SogliaT_Temp_PT1_E.BackColor = System.Drawing.Color.White
        Me.NUD_SogliaT_Temp_PT1_E.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_SogliaT_Temp_PT1_E.ForeColor = System.Drawing.Color.Black
        Me.NUD_SogliaT_Temp_PT1_E.Location = New System.Drawing.Point(37, 11)
        Me.NUD_SogliaT_Temp_PT1_E.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.NUD_SogliaT_Temp_PT1_E.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.NUD_SogliaT_Temp_PT1_E.Name = "NUD_SogliaT_Temp_PT1_E"
        Me.NUD_SogliaT_Temp_PT1_E.ReadOnly = True
        Me.NUD_SogliaT_Temp_PT1_E.Size = New System.Drawing.Size(44, 18)
        Me.NUD_SogliaT_Temp_PT1_E.TabIndex = 509
        Me.NUD_SogliaT_Temp_PT1_E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CB_SogliaT_PT2_E
        '
        Me.CB_SogliaT_PT2_E.AutoSize = True
        Me.CB_SogliaT_PT2_E.BackColor = System.Drawing.Color.Transparent
        Me.CB_SogliaT_PT2_E.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_SogliaT_PT2_E.ForeColor = System.Drawing.Color.Black
        Me.CB_SogliaT_PT2_E.Location = New System.Drawing.Point(8, 73)
        Me.CB_SogliaT_PT2_E.Name = "CB_SogliaT_PT2_E"
        Me.CB_SogliaT_PT2_E.Size = New System.Drawing.Size(45, 16)
        Me.CB_SogliaT_PT2_E.TabIndex = 630
        Me.CB_SogliaT_PT2_E.Text = "PT2"
        Me.CB_SogliaT_PT2_E.UseVisualStyleBackColor = False
        '
        'CB_SogliaT_PT3_E
        '
        Me.CB_SogliaT_PT3_E.AutoSize = True
        Me.CB_SogliaT_PT3_E.BackColor = System.Drawing.Color.Transparent
        Me.CB_SogliaT_PT3_E.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_SogliaT_PT3_E.ForeColor = System.Drawing.Color.Black
        Me.CB_SogliaT_PT3_E.Location = New System.Drawing.Point(8, 115)
        Me.CB_SogliaT_PT3_E.Name = "CB_SogliaT_PT3_E"
        Me.CB_SogliaT_PT3_E.Size = New System.Drawing.Size(45, 16)
        Me.CB_SogliaT_PT3_E.TabIndex = 631
        Me.CB_SogliaT_PT3_E.Text = "PT3"
        Me.CB_SogliaT_PT3_E.UseVisualStyleBackColor = False
        '
        'Panel_ST_PT2_E
        '
        Me.Panel_ST_PT2_E.Controls.Add(Me.RB_SogliaT_PT2_Sup_E)
        Me.Panel_ST_PT2_E.Controls.Add(Me.RB_SogliaT_PT2_Inf_E)
        Me.Panel_ST_PT2_E.Controls.Add(Me.NUD_SogliaT_Temp_PT2_E)
        Me.Panel_ST_PT2_E.Enabled = False
        Me.Panel_ST_PT2_E.Location = New System.Drawing.Point(55, 61)
        Me.Panel_ST_PT2_E.Name = "Panel_ST_PT2_E"
        Me.Panel_ST_PT2_E.Size = New System.Drawing.Size(89, 38)
        Me.Panel_ST_PT2_E.TabIndex = 634
        '
        'RB_SogliaT_PT2_Sup_E
        '
        Me.RB_SogliaT_PT2_Sup_E.AutoSize = True
        Me.RB_SogliaT_PT2_Sup_E.Location = New System.Drawing.Point(3, 3)
        Me.RB_SogliaT_PT2_Sup_E.Name = "RB_SogliaT_PT2_Sup_E"
        Me.RB_SogliaT_PT2_Sup_E.Size = New System.Drawing.Size(30, 16)
        Me.RB_SogliaT_PT2_Sup_E.TabIndex = 623
        Me.RB_SogliaT_PT2_Sup_E.Text = ">"
        Me.RB_SogliaT_PT2_Sup_E.UseVisualStyleBackColor = True
        '
        'RB_SogliaT_PT2_Inf_E
        '
        Me.RB_SogliaT_PT2_Inf_E.AutoSize = True
        Me.RB_SogliaT_PT2_Inf_E.Location = New System.Drawing.Point(3, 19)
        Me.RB_SogliaT_PT2_Inf_E.Name = "RB_SogliaT_PT2_Inf_E"
        Me.RB_SogliaT_PT2_Inf_E.Size = New System.Drawing.Size(30, 16)
        Me.RB_SogliaT_PT2_Inf_E.TabIndex = 624
        Me.RB_SogliaT_PT2_Inf_E.Text = "<"
        Me.RB_SogliaT_PT2_Inf_E.UseVisualStyleBackColor = True
        '
        'NUD_SogliaT_Temp_PT2_E
        '
        Me.NUD_SogliaT_Temp_PT2_E.BackColor = System.Drawing.Color.White
        Me.NUD_SogliaT_Temp_PT2_E.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_SogliaT_Temp_PT2_E.ForeColor = System.Drawing.Color.Black
        Me.NUD_SogliaT_Temp_PT2_E.Location = New System.Drawing.Point(37, 11)
        Me.NUD_SogliaT_Temp_PT2_E.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.NUD_SogliaT_Temp_PT2_E.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.NUD_SogliaT_Temp_PT2_E.Name = "NUD_SogliaT_Temp_PT2_E"
        Me.NUD_SogliaT_Temp_PT2_E.ReadOnly = True
        Me.NUD_SogliaT_Temp_PT2_E.Size = New System.Drawing.Size(44, 18)
        Me.NUD_SogliaT_Temp_PT2_E.TabIndex = 509
        Me.NUD_SogliaT_Temp_PT2_E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CB_SogliaT_NTC_E
        '
        Me.CB_SogliaT_NTC_E.AutoSize = True
        Me.CB_SogliaT_NTC_E.BackColor = System.Drawing.Color.Transparent
        Me.CB_SogliaT_NTC_E.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_SogliaT_NTC_E.ForeColor = System.Drawing.Color.Black
        Me.CB_SogliaT_NTC_E.Location = New System.Drawing.Point(8, 157)
        Me.CB_SogliaT_NTC_E.Name = "CB_SogliaT_NTC_E"
        Me.CB_SogliaT_NTC_E.Size = New System.Drawing.Size(47, 16)
        Me.CB_SogliaT_NTC_E.TabIndex = 632
        Me.CB_SogliaT_NTC_E.Text = "NTC"
        Me.CB_SogliaT_NTC_E.UseVisualStyleBackColor = False
        '
        'Panel_ST_PT3_E
        '
        Me.Panel_ST_PT3_E.Controls.Add(Me.RB_SogliaT_PT3_Sup_E)
        Me.Panel_ST_PT3_E.Controls.Add(Me.RB_SogliaT_PT3_Inf_E)
        Me.Panel_ST_PT3_E.Controls.Add(Me.NUD_SogliaT_Temp_PT3_E)
        Me.Panel_ST_PT3_E.Enabled = False
        Me.Panel_ST_PT3_E.Location = New System.Drawing.Point(55, 103)
        Me.Panel_ST_PT3_E.Name = "Panel_ST_PT3_E"
        Me.Panel_ST_PT3_E.Size = New System.Drawing.Size(89, 38)
        Me.Panel_ST_PT3_E.TabIndex = 635
        '
        'RB_SogliaT_PT3_Sup_E
        '
        Me.RB_SogliaT_PT3_Sup_E.AutoSize = True
        Me.RB_SogliaT_PT3_Sup_E.Location = New System.Drawing.Point(3, 3)
        Me.RB_SogliaT_PT3_Sup_E.Name = "RB_SogliaT_PT3_Sup_E"
        Me.RB_SogliaT_PT3_Sup_E.Size = New System.Drawing.Size(30, 16)
        Me.RB_SogliaT_PT3_Sup_E.TabIndex = 623
        Me.RB_SogliaT_PT3_Sup_E.Text = ">"
        Me.RB_SogliaT_PT3_Sup_E.UseVisualStyleBackColor = True
        '
        'RB_SogliaT_PT3_Inf_E
        '
        Me.RB_SogliaT_PT3_Inf_E.AutoSize = True
        Me.RB_SogliaT_PT3_Inf_E.Location = New System.Drawing.Point(3, 19)
        Me.RB_SogliaT_PT3_Inf_E.Name = "RB_SogliaT_PT3_Inf_E"
        Me.RB_SogliaT_PT3_Inf_E.Size = New System.Drawing.Size(30, 16)
        Me.RB_SogliaT_PT3_Inf_E.TabIndex = 624
        Me.RB_SogliaT_PT3_Inf_E.Text = "<"
        Me.RB_SogliaT_PT3_Inf_E.UseVisualStyleBackColor = True
        '
        'NUD_SogliaT_Temp_PT3_E
        '
        Me.NUD_SogliaT_Temp_PT3_E.BackColor = System.Drawing.Color.White
        Me.NUD_SogliaT_Temp_PT3_E.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_SogliaT_Temp_PT3_E.ForeColor = System.Drawing.Color.Black
        Me.NUD_SogliaT_Temp_PT3_E.Location = New System.Drawing.Point(37, 11)
        Me.NUD_SogliaT_Temp_PT3_E.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.NUD_SogliaT_Temp_PT3_E.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.NUD_SogliaT_Temp_PT3_E.Name = "NUD_SogliaT_Temp_PT3_E"
        Me.NUD_SogliaT_Temp_PT3_E.ReadOnly = True
        Me.NUD_SogliaT_Temp_PT3_E.Size = New System.Drawing.Size(44, 18)
        Me.NUD_SogliaT_Temp_PT3_E.TabIndex = 509
        Me.NUD_SogliaT_Temp_PT3_E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel_ST_NTC_E
        '
        Me.Panel_ST_NTC_E.Controls.Add(Me.RB_SogliaT_NTC_Sup_E)
        Me.Panel_ST_NTC_E.Controls.Add(Me.RB_SogliaT_NTC_Inf_E)
        Me.Panel_ST_NTC_E.Controls.Add(Me.NUD_SogliaT_Temp_NTC_E)
        Me.Panel_ST_NTC_E.Enabled = False
        Me.Panel_ST_NTC_E.Location = New System.Drawing.Point(55, 145)
        Me.Panel_ST_NTC_E.Name = "Panel_ST_NTC_E"
        Me.Panel_ST_NTC_E.Size = New System.Drawing.Size(89, 38)
        Me.Panel_ST_NTC_E.TabIndex = 636
        '
        'RB_SogliaT_NTC_Sup_E
        '
        Me.RB_SogliaT_NTC_Sup_E.AutoSize = True
        Me.RB_SogliaT_NTC_Sup_E.Location = New System.Drawing.Point(3, 3)
        Me.RB_SogliaT_NTC_Sup_E.Name = "RB_SogliaT_NTC_Sup_E"
        Me.RB_SogliaT_NTC_Sup_E.Size = New System.Drawing.Size(30, 16)
        Me.RB_SogliaT_NTC_Sup_E.TabIndex = 623
        Me.RB_SogliaT_NTC_Sup_E.Text = ">"
        Me.RB_SogliaT_NTC_Sup_E.UseVisualStyleBackColor = True
        '
        'RB_SogliaT_NTC_Inf_E
        '
        Me.RB_SogliaT_NTC_Inf_E.AutoSize = True
        Me.RB_SogliaT_NTC_Inf_E.Location = New System.Drawing.Point(3, 19)
        Me.RB_SogliaT_NTC_Inf_E.Name = "RB_SogliaT_NTC_Inf_E"
        Me.RB_SogliaT_NTC_Inf_E.Size = New System.Drawing.Size(30, 16)
        Me.RB_SogliaT_NTC_Inf_E.TabIndex = 624
        Me.RB_SogliaT_NTC_Inf_E.Text = "<"
        Me.RB_SogliaT_NTC_Inf_E.UseVisualStyleBackColor = True
        '
        'NUD_SogliaT_Temp_NTC_E
        '
        Me.NUD_SogliaT_Temp_NTC_E.BackColor = System.Drawing.Color.White
        Me.NUD_SogliaT_Temp_NTC_E.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_SogliaT_Temp_NTC_E.ForeColor = System.Drawing.Color.Black
        Me.NUD_SogliaT_Temp_NTC_E.Location = New System.Drawing.Point(37, 11)
        Me.NUD_SogliaT_Temp_NTC_E.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.NUD_SogliaT_Temp_NTC_E.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.NUD_SogliaT_Temp_NTC_E.Name = "NUD_SogliaT_Temp_NTC_E"
        Me.NUD_SogliaT_Temp_NTC_E.ReadOnly = True
        Me.NUD_SogliaT_Temp_NTC_E.Size = New System.Drawing.Size(44, 18)
        Me.NUD_SogliaT_Temp_NTC_E.TabIndex = 509
        Me.NUD_SogliaT_Temp_NTC_E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CB_SogliaT_PT1_E
        '
        Me.CB_SogliaT_PT1_E.AutoSize = True
        Me.CB_SogliaT_PT1_E.BackColor = System.Drawing.Color.Transparent
        Me.CB_SogliaT_PT1_E.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_SogliaT_PT1_E.ForeColor = System.Drawing.Color.Black
        Me.CB_SogliaT_PT1_E.Location = New System.Drawing.Point(8, 31)
        Me.CB_SogliaT_PT1_E.Name = "CB_SogliaT_PT1_E"
        Me.CB_SogliaT_PT1_E.Size = New System.Drawing.Size(45, 16)
        Me.CB_SogliaT_PT1_E.TabIndex = 603
        Me.CB_SogliaT_PT1_E.Text = "PT1"
        Me.CB_SogliaT_PT1_E.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Panel_ST_PT1)
        Me.GroupBox2.Controls.Add(Me.CB_SogliaT_PT2)
        Me.GroupBox2.Controls.Add(Me.CB_SogliaT_PT3)
        Me.GroupBox2.Controls.Add(Me.Panel_ST_PT2)
        Me.GroupBox2.Controls.Add(Me.CB_SogliaT_NTC)
        Me.GroupBox2.Controls.Add(Me.Panel_ST_PT3)
        Me.GroupBox2.Controls.Add(Me.Panel_ST_NTC)
        Me.GroupBox2.Controls.Add(Me.CB_SogliaT_PT1)
        Me.GroupBox2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(7, 63)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(146, 185)
        Me.GroupBox2.TabIndex = 658
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Tag = "54"
        Me.GroupBox2.Text = "STESSA SCHEDA"
        '
        'Panel_ST_PT1
        '
        Me.Panel_ST_PT1.Controls.Add(Me.RB_SogliaT_PT1_Sup)
        Me.Panel_ST_PT1.Controls.Add(Me.RB_SogliaT_PT1_Inf)
        Me.Panel_ST_PT1.Controls.Add(Me.NUD_SogliaT_Temp_PT1)
        Me.Panel_ST_PT1.Enabled = False
        Me.Panel_ST_PT1.Location = New System.Drawing.Point(55, 19)
        Me.Panel_ST_PT1.Name = "Panel_ST_PT1"
        Me.Panel_ST_PT1.Size = New System.Drawing.Size(89, 38)
        Me.Panel_ST_PT1.TabIndex = 625
        '
        'RB_SogliaT_PT1_Sup
        '
        Me.RB_SogliaT_PT1_Sup.AutoSize = True
        Me.RB_SogliaT_PT1_Sup.Location = New System.Drawing.Point(3, 3)
        Me.RB_SogliaT_PT1_Sup.Name = "RB_SogliaT_PT1_Sup"
        Me.RB_SogliaT_PT1_Sup.Size = New System.Drawing.Size(30, 16)
        Me.RB_SogliaT_PT1_Sup.TabIndex = 623
        Me.RB_SogliaT_PT1_Sup.Text = ">"
        Me.RB_SogliaT_PT1_Sup.UseVisualStyleBackColor = True
        '
        'RB_SogliaT_PT1_Inf
        '
        Me.RB_SogliaT_PT1_Inf.AutoSize = True
        Me.RB_SogliaT_PT1_Inf.Location = New System.Drawing.Point(3, 19)
        Me.RB_SogliaT_PT1_Inf.Name = "RB_SogliaT_PT1_Inf"
        Me.RB_SogliaT_PT1_Inf.Size = New System.Drawing.Size(30, 16)
        Me.RB_SogliaT_PT1_Inf.TabIndex = 624
        Me.RB_SogliaT_PT1_Inf.Text = "<"
        Me.RB_SogliaT_PT1_Inf.UseVisualStyleBackColor = True
        '
        'NUD_SogliaT_Temp_PT1
        '
        Me.NUD_SogliaT_Temp_PT1.BackColor = System.Drawing.Color.White
        Me.NUD_SogliaT_Temp_PT1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_SogliaT_Temp_PT1.ForeColor = System.Drawing.Color.Black
        Me.NUD_SogliaT_Temp_PT1.Location = New System.Drawing.Point(37, 11)
        Me.NUD_SogliaT_Temp_PT1.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.NUD_SogliaT_Temp_PT1.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.NUD_SogliaT_Temp_PT1.Name = "NUD_SogliaT_Temp_PT1"
        Me.NUD_SogliaT_Temp_PT1.ReadOnly = True
        Me.NUD_SogliaT_Temp_PT1.Size = New System.Drawing.Size(44, 18)
        Me.NUD_SogliaT_Temp_PT1.TabIndex = 509
        Me.NUD_SogliaT_Temp_PT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CB_SogliaT_PT2
        '
        Me.CB_SogliaT_PT2.AutoSize = True
        Me.CB_SogliaT_PT2.BackColor = System.Drawing.Color.Transparent
        Me.CB_SogliaT_PT2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_SogliaT_PT2.ForeColor = System.Drawing.Color.Black
        Me.CB_SogliaT_PT2.Location = New System.Drawing.Point(8, 73)
        Me.CB_SogliaT_PT2.Name = "CB_SogliaT_PT2"
        Me.CB_SogliaT_PT2.Size = New System.Drawing.Size(45, 16)
        Me.CB_SogliaT_PT2.TabIndex = 630
        Me.CB_SogliaT_PT2.Text = "PT2"
        Me.CB_SogliaT_PT2.UseVisualStyleBackColor = False
        '
        'CB_SogliaT_PT3
        '
        Me.CB_SogliaT_PT3.AutoSize = True
        Me.CB_SogliaT_PT3.BackColor = System.Drawing.Color.Transparent
        Me.CB_SogliaT_PT3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_SogliaT_PT3.ForeColor = System.Drawing.Color.Black
        Me.CB_SogliaT_PT3.Location = New System.Drawing.Point(8, 115)
        Me.CB_SogliaT_PT3.Name = "CB_SogliaT_PT3"
        Me.CB_SogliaT_PT3.Size = New System.Drawing.Size(45, 16)
        Me.CB_SogliaT_PT3.TabIndex = 631
        Me.CB_SogliaT_PT3.Text = "PT3"
        Me.CB_SogliaT_PT3.UseVisualStyleBackColor = False
        '
        'Panel_ST_PT2
        '
        Me.Panel_ST_PT2.Controls.Add(Me.RB_SogliaT_PT2_Sup)
        Me.Panel_ST_PT2.Controls.Add(Me.RB_SogliaT_PT2_Inf)
        Me.Panel_ST_PT2.Controls.Add(Me.NUD_SogliaT_Temp_PT2)
        Me.Panel_ST_PT2.Enabled = False
        Me.Panel_ST_PT2.Location = New System.Drawing.Point(55, 61)
        Me.Panel_ST_PT2.Name = "Panel_ST_PT2"
        Me.Panel_ST_PT2.Size = New System.Drawing.Size(89, 38)
        Me.Panel_ST_PT2.TabIndex = 634
        '
        'RB_SogliaT_PT2_Sup
        '
        Me.RB_SogliaT_PT2_Sup.AutoSize = True
        Me.RB_SogliaT_PT2_Sup.Location = New System.Drawing.Point(3, 3)
        Me.RB_SogliaT_PT2_Sup.Name = "RB_SogliaT_PT2_Sup"
        Me.RB_SogliaT_PT2_Sup.Size = New System.Drawing.Size(30, 16)
        Me.RB_SogliaT_PT2_Sup.TabIndex = 623
        Me.RB_SogliaT_PT2_Sup.Text = ">"
        Me.RB_SogliaT_PT2_Sup.UseVisualStyleBackColor = True
        '
        'RB_SogliaT_PT2_Inf
        '
        Me.RB_SogliaT_PT2_Inf.AutoSize = True
        Me.RB_SogliaT_PT2_Inf.Location = New System.Drawing.Point(3, 19)
        Me.RB_SogliaT_PT2_Inf.Name = "RB_SogliaT_PT2_Inf"
        Me.RB_SogliaT_PT2_Inf.Size = New System.Drawing.Size(30, 16)
        Me.RB_SogliaT_PT2_Inf.TabIndex = 624
        Me.RB_SogliaT_PT2_Inf.Text = "<"
        Me.RB_SogliaT_PT2_Inf.UseVisualStyleBackColor = True
        '
        'NUD_SogliaT_Temp_PT2
        '
        Me.NUD_SogliaT_Temp_PT2.BackColor = System.Drawing.Color.White
        Me.NUD_SogliaT_Temp_PT2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_SogliaT_Temp_PT2.ForeColor = System.Drawing.Color.Black
        Me.NUD_SogliaT_Temp_PT2.Location = New System.Drawing.Point(37, 11)
        Me.NUD_SogliaT_Temp_PT2.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.NUD_SogliaT_Temp_PT2.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.NUD_SogliaT_Temp_PT2.Name = "NUD_SogliaT_Temp_PT2"
        Me.NUD_SogliaT_Temp_PT2.ReadOnly = True
        Me.NUD_SogliaT_Temp_PT2.Size = New System.Drawing.Size(44, 18)
        Me.NUD_SogliaT_Temp_PT2.TabIndex = 509
        Me.NUD_SogliaT_Temp_PT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CB_SogliaT_NTC
        '
        Me.CB_SogliaT_NTC.AutoSize = True
        Me.CB_SogliaT_NTC.BackColor = System.Drawing.Color.Transparent
        Me.CB_SogliaT_NTC.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_SogliaT_NTC.ForeColor = System.Drawing.Color.Black
        Me.CB_SogliaT_NTC.Location = New System.Drawing.Point(8, 157)
        Me.CB_SogliaT_NTC.Name = "CB_SogliaT_NTC"
        Me.CB_SogliaT_NTC.Size = New System.Drawing.Size(47, 16)
        Me.CB_SogliaT_NTC.TabIndex = 632
        Me.CB_SogliaT_NTC.Text = "NTC"
        Me.CB_SogliaT_NTC.UseVisualStyleBackColor = False
        '
        'Panel_ST_PT3
        '
        Me.Panel_ST_PT3.Controls.Add(Me.RB_SogliaT_PT3_Sup)
        Me.Panel_ST_PT3.Controls.Add(Me.RB_SogliaT_PT3_Inf)
        Me.Panel_ST_PT3.Controls.Add(Me.NUD_SogliaT_Temp_PT3)
        Me.Panel_ST_PT3.Enabled = False
        Me.Panel_ST_PT3.Location = New System.Drawing.Point(55, 103)
        Me.Panel_ST_PT3.Name = "Panel_ST_PT3"
        Me.Panel_ST_PT3.Size = New System.Drawing.Size(89, 38)
        Me.Panel_ST_PT3.TabIndex = 635
        '
        'RB_SogliaT_PT3_Sup
        '
        Me.RB_SogliaT_PT3_Sup.AutoSize = True
        Me.RB_SogliaT_PT3_Sup.Location = New System.Drawing.Point(3, 3)
        Me.RB_SogliaT_PT3_Sup.Name = "RB_SogliaT_PT3_Sup"
        Me.RB_SogliaT_PT3_Sup.Size = New System.Drawing.Size(30, 16)
        Me.RB_SogliaT_PT3_Sup.TabIndex = 623
        Me.RB_SogliaT_PT3_Sup.Text = ">"
        Me.RB_SogliaT_PT3_Sup.UseVisualStyleBackColor = True
        '
        'RB_SogliaT_PT3_Inf
        '
        Me.RB_SogliaT_PT3_Inf.AutoSize = True
        Me.RB_SogliaT_PT3_Inf.Location = New System.Drawing.Point(3, 19)
        Me.RB_SogliaT_PT3_Inf.Name = "RB_SogliaT_PT3_Inf"
        Me.RB_SogliaT_PT3_Inf.Size = New System.Drawing.Size(30, 16)
        Me.RB_SogliaT_PT3_Inf.TabIndex = 624
        Me.RB_SogliaT_PT3_Inf.Text = "<"
        Me.RB_SogliaT_PT3_Inf.UseVisualStyleBackColor = True
        '
        'NUD_SogliaT_Temp_PT3
        '
        Me.NUD_SogliaT_Temp_PT3.BackColor = System.Drawing.Color.White
        Me.NUD_SogliaT_Temp_PT3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_SogliaT_Temp_PT3.ForeColor = System.Drawing.Color.Black
        Me.NUD_SogliaT_Temp_PT3.Location = New System.Drawing.Point(37, 11)
        Me.NUD_SogliaT_Temp_PT3.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.NUD_SogliaT_Temp_PT3.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.NUD_SogliaT_Temp_PT3.Name = "NUD_SogliaT_Temp_PT3"
        Me.NUD_SogliaT_Temp_PT3.ReadOnly = True
        Me.NUD_SogliaT_Temp_PT3.Size = New System.Drawing.Size(44, 18)
        Me.NUD_SogliaT_Temp_PT3.TabIndex = 509
        Me.NUD_SogliaT_Temp_PT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel_ST_NTC
        '
        Me.Panel_ST_NTC.Controls.Add(Me.RB_SogliaT_NTC_Sup)
        Me.Panel_ST_NTC.Controls.Add(Me.RB_SogliaT_NTC_Inf)
        Me.Panel_ST_NTC.Controls.Add(Me.NUD_SogliaT_Temp_NTC)
        Me.Panel_ST_NTC.Enabled = False
        Me.Panel_ST_NTC.Location = New System.Drawing.Point(55, 145)
        Me.Panel_ST_NTC.Name = "Panel_ST_NTC"
        Me.Panel_ST_NTC.Size = New System.Drawing.Size(89, 38)
        Me.Panel_ST_NTC.TabIndex = 636
        '
        'RB_SogliaT_NTC_Sup
        '
        Me.RB_SogliaT_NTC_Sup.AutoSize = True
        Me.RB_SogliaT_NTC_Sup.Location = New System.Drawing.Point(3, 3)
        Me.RB_SogliaT_NTC_Sup.Name = "RB_SogliaT_NTC_Sup"
        Me.RB_SogliaT_NTC_Sup.Size = New System.Drawing.Size(30, 16)
        Me.RB_SogliaT_NTC_Sup.TabIndex = 623
        Me.RB_SogliaT_NTC_Sup.Text = ">"
        Me.RB_SogliaT_NTC_Sup.UseVisualStyleBackColor = True
        '
        'RB_SogliaT_NTC_Inf
        '
        Me.RB_SogliaT_NTC_Inf.AutoSize = True
        Me.RB_SogliaT_NTC_Inf.Location = New System.Drawing.Point(3, 19)
        Me.RB_SogliaT_NTC_Inf.Name = "RB_SogliaT_NTC_Inf"
        Me.RB_SogliaT_NTC_Inf.Size = New System.Drawing.Size(30, 16)
        Me.RB_SogliaT_NTC_Inf.TabIndex = 624
        Me.RB_SogliaT_NTC_Inf.Text = "<"
        Me.RB_SogliaT_NTC_Inf.UseVisualStyleBackColor = True
        '
        'NUD_SogliaT_Temp_NTC
        '
        Me.NUD_SogliaT_Temp_NTC.BackColor = System.Drawing.Color.White
        Me.NUD_SogliaT_Temp_NTC.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_SogliaT_Temp_NTC.ForeColor = System.Drawing.Color.Black
        Me.NUD_SogliaT_Temp_NTC.Location = New System.Drawing.Point(37, 11)
        Me.NUD_SogliaT_Temp_NTC.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.NUD_SogliaT_Temp_NTC.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.NUD_SogliaT_Temp_NTC.Name = "NUD_SogliaT_Temp_NTC"
        Me.NUD_SogliaT_Temp_NTC.ReadOnly = True
        Me.NUD_SogliaT_Temp_NTC.Size = New System.Drawing.Size(44, 18)
        Me.NUD_SogliaT_Temp_NTC.TabIndex = 509
        Me.NUD_SogliaT_Temp_NTC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CB_SogliaT_PT1
        '
        Me.CB_SogliaT_PT1.AutoSize = True
        Me.CB_SogliaT_PT1.BackColor = System.Drawing.Color.Transparent
        Me.CB_SogliaT_PT1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_SogliaT_PT1.ForeColor = System.Drawing.Color.Black
        Me.CB_SogliaT_PT1.Location = New System.Drawing.Point(8, 31)
        Me.CB_SogliaT_PT1.Name = "CB_SogliaT_PT1"
        Me.CB_SogliaT_PT1.Size = New System.Drawing.Size(45, 16)
        Me.CB_SogliaT_PT1.TabIndex = 603
        Me.CB_SogliaT_PT1.Text = "PT1"
        Me.CB_SogliaT_PT1.UseVisualStyleBackColor = False
        '
        'NUD_SogliaT_IndRif
        '
        Me.NUD_SogliaT_IndRif.BackColor = System.Drawing.Color.White
        Me.NUD_SogliaT_IndRif.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_SogliaT_IndRif.ForeColor = System.Drawing.Color.Black
        Me.NUD_SogliaT_IndRif.Location = New System.Drawing.Point(251, 41)
        Me.NUD_SogliaT_IndRif.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NUD_SogliaT_IndRif.Name = "NUD_SogliaT_IndRif"
        Me.NUD_SogliaT_IndRif.ReadOnly = True
        Me.NUD_SogliaT_IndRif.Size = New System.Drawing.Size(44, 18)
        Me.NUD_SogliaT_IndRif.TabIndex = 657
        Me.NUD_SogliaT_IndRif.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.AutoEllipsis = True
        Me.Label24.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(250, 28)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(57, 12)
        Me.Label24.TabIndex = 655
        Me.Label24.Tag = "56"
        Me.Label24.Text = "Indirizzo"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NUD_SogliaT_Isteresi
        '
        Me.NUD_SogliaT_Isteresi.BackColor = System.Drawing.Color.White
        Me.NUD_SogliaT_Isteresi.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_SogliaT_Isteresi.ForeColor = System.Drawing.Color.Black
        Me.NUD_SogliaT_Isteresi.Location = New System.Drawing.Point(14, 19)
        Me.NUD_SogliaT_Isteresi.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NUD_SogliaT_Isteresi.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_SogliaT_Isteresi.Name = "NUD_SogliaT_Isteresi"
        Me.NUD_SogliaT_Isteresi.ReadOnly = True
        Me.NUD_SogliaT_Isteresi.Size = New System.Drawing.Size(72, 18)
        Me.NUD_SogliaT_Isteresi.TabIndex = 519
        Me.NUD_SogliaT_Isteresi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_SogliaT_Isteresi.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label193
        '
        Me.Label193.AutoEllipsis = True
        Me.Label193.AutoSize = True
        Me.Label193.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.Location = New System.Drawing.Point(12, 5)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(57, 12)
        Me.Label193.TabIndex = 530
        Me.Label193.Tag = "62"
        Me.Label193.Text = "ISTERESI"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_SogliaTemp
        '
        Me.Label_SogliaTemp.AutoEllipsis = True
        Me.Label_SogliaTemp.AutoSize = True
        Me.Label_SogliaTemp.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SogliaTemp.Location = New System.Drawing.Point(119, 9)
        Me.Label_SogliaTemp.Name = "Label_SogliaTemp"
        Me.Label_SogliaTemp.Size = New System.Drawing.Size(149, 12)
        Me.Label_SogliaTemp.TabIndex = 481
        Me.Label_SogliaTemp.Tag = "67"
        Me.Label_SogliaTemp.Text = "SOGLIA DI TEMPERATURA"
        '
        'DUD_C_SogliaT
        '
        Me.DUD_C_SogliaT.BackColor = System.Drawing.Color.White
        Me.DUD_C_SogliaT.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_C_SogliaT.ForeColor = System.Drawing.Color.Black
        Me.DUD_C_SogliaT.Items.Add("OFF")
        Me.DUD_C_SogliaT.Items.Add("ON Parallelo")
        Me.DUD_C_SogliaT.Items.Add("ON Serie")
        Me.DUD_C_SogliaT.Location = New System.Drawing.Point(6, 6)
        Me.DUD_C_SogliaT.Name = "DUD_C_SogliaT"
        Me.DUD_C_SogliaT.ReadOnly = True
        Me.DUD_C_SogliaT.Size = New System.Drawing.Size(107, 18)
        Me.DUD_C_SogliaT.TabIndex = 555
        Me.DUD_C_SogliaT.Text = "OFF"
        Me.DUD_C_SogliaT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel_Out
        '
        Me.Panel_Out.BackColor = System.Drawing.Color.Silver
        Me.Panel_Out.Controls.Add(Me.ButtonOut_M)
        Me.Panel_Out.Controls.Add(Me.Label40)
        Me.Panel_Out.Controls.Add(Me.ButtonOut_A)
        Me.Panel_Out.Controls.Add(Me.Out_P1)
        Me.Panel_Out.Controls.Add(Me.ButtonOut_L)
        Me.Panel_Out.Controls.Add(Me.Out_4_20mA)
        Me.Panel_Out.Controls.Add(Me.ButtonOut_S)
        Me.Panel_Out.Controls.Add(Me.Out_V1)
        Me.Panel_Out.Controls.Add(Me.ButtonOut_I)
        Me.Panel_Out.Controls.Add(Me.Out_PM)
        Me.Panel_Out.Controls.Add(Me.Out_0_10V)
        Me.Panel_Out.Controls.Add(Me.Out_V2)
        Me.Panel_Out.Controls.Add(Me.Out_P2)
        Me.Panel_Out.Location = New System.Drawing.Point(-1, -1)
        Me.Panel_Out.Name = "Panel_Out"
        Me.Panel_Out.Size = New System.Drawing.Size(97, 582)
        Me.Panel_Out.TabIndex = 700
        '
        'ButtonOut_M
        '
        Me.ButtonOut_M.AutoEllipsis = True
        Me.ButtonOut_M.BackColor = System.Drawing.Color.White
        Me.ButtonOut_M.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOut_M.ForeColor = System.Drawing.Color.Black
        Me.ButtonOut_M.Image = CType(resources.GetObject("ButtonOut_M.Image"), System.Drawing.Image)
        Me.ButtonOut_M.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonOut_M.Location = New System.Drawing.Point(3, 377)
        Me.ButtonOut_M.Name = "ButtonOut_M"
        Me.ButtonOut_M.Size = New System.Drawing.Size(91, 32)
        Me.ButtonOut_M.TabIndex = 671
        Me.ButtonOut_M.Tag = "6"
        Me.ButtonOut_M.Text = "MODIFICA"
        Me.ButtonOut_M.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonOut_M.UseVisualStyleBackColor = False
        '
        'Label40
        '
        Me.Label40.AutoEllipsis = True
        Me.Label40.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(3, 10)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(92, 13)
        Me.Label40.TabIndex = 701
        Me.Label40.Tag = "47"
        Me.Label40.Text = "USCITE"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonOut_A
        '
        Me.ButtonOut_A.AutoEllipsis = True
        Me.ButtonOut_A.BackColor = System.Drawing.Color.White
        Me.ButtonOut_A.Enabled = False
        Me.ButtonOut_A.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOut_A.Image = CType(resources.GetObject("ButtonOut_A.Image"), System.Drawing.Image)
        Me.ButtonOut_A.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonOut_A.Location = New System.Drawing.Point(3, 418)
        Me.ButtonOut_A.Name = "ButtonOut_A"
        Me.ButtonOut_A.Size = New System.Drawing.Size(91, 32)
        Me.ButtonOut_A.TabIndex = 672
        Me.ButtonOut_A.Tag = "7"
        Me.ButtonOut_A.Text = "ANNULLA"
        Me.ButtonOut_A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonOut_A.UseVisualStyleBackColor = False
        '
        'Out_P1
        '
        Me.Out_P1.BackColor = System.Drawing.Color.Gainsboro
        Me.Out_P1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Out_P1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Out_P1.Location = New System.Drawing.Point(13, 40)
        Me.Out_P1.Name = "Out_P1"
        Me.Out_P1.Size = New System.Drawing.Size(71, 21)
        Me.Out_P1.TabIndex = 692
        Me.Out_P1.Text = "P1"
        Me.Out_P1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonOut_L
        '
        Me.ButtonOut_L.AutoEllipsis = True
        Me.ButtonOut_L.BackColor = System.Drawing.Color.White
        Me.ButtonOut_L.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOut_L.Image = CType(resources.GetObject("ButtonOut_L.Image"), System.Drawing.Image)
        Me.ButtonOut_L.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonOut_L.Location = New System.Drawing.Point(3, 500)
        Me.ButtonOut_L.Name = "ButtonOut_L"
        Me.ButtonOut_L.Size = New System.Drawing.Size(91, 32)
        Me.ButtonOut_L.TabIndex = 669
        Me.ButtonOut_L.Tag = "9"
        Me.ButtonOut_L.Text = "LEGGI"
        Me.ButtonOut_L.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonOut_L.UseVisualStyleBackColor = False
        '
        'Out_4_20mA
        '
        Me.Out_4_20mA.BackColor = System.Drawing.Color.Gainsboro
        Me.Out_4_20mA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Out_4_20mA.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Out_4_20mA.ForeColor = System.Drawing.Color.Black
        Me.Out_4_20mA.Location = New System.Drawing.Point(13, 190)
        Me.Out_4_20mA.Name = "Out_4_20mA"
        Me.Out_4_20mA.Size = New System.Drawing.Size(71, 21)
        Me.Out_4_20mA.TabIndex = 698
        Me.Out_4_20mA.Text = "4-20 mA"
        Me.Out_4_20mA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonOut_S
        '
        Me.ButtonOut_S.AutoEllipsis = True
        Me.ButtonOut_S.BackColor = System.Drawing.Color.White
        Me.ButtonOut_S.Enabled = False
        Me.ButtonOut_S.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOut_S.Image = CType(resources.GetObject("ButtonOut_S.Image"), System.Drawing.Image)
        Me.ButtonOut_S.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonOut_S.Location = New System.Drawing.Point(3, 459)
        Me.ButtonOut_S.Name = "ButtonOut_S"
        Me.ButtonOut_S.Size = New System.Drawing.Size(91, 32)
        Me.ButtonOut_S.TabIndex = 673
        Me.ButtonOut_S.Tag = "8"
        Me.ButtonOut_S.Text = "SALVA"
        Me.ButtonOut_S.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonOut_S.UseVisualStyleBackColor = False
        '
        'Out_V1
        '
        Me.Out_V1.BackColor = System.Drawing.Color.Gainsboro
        Me.Out_V1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Out_V1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Out_V1.Location = New System.Drawing.Point(13, 115)
        Me.Out_V1.Name = "Out_V1"
        Me.Out_V1.Size = New System.Drawing.Size(71, 21)
        Me.Out_V1.TabIndex = 695
        Me.Out_V1.Text = "V1"
        Me.Out_V1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonOut_I
        '
        Me.ButtonOut_I.AutoEllipsis = True
        Me.ButtonOut_I.BackColor = System.Drawing.Color.White
        Me.ButtonOut_I.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOut_I.Image = CType(resources.GetObject("ButtonOut_I.Image"), System.Drawing.Image)
        Me.ButtonOut_I.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonOut_I.Location = New System.Drawing.Point(3, 541)
        Me.ButtonOut_I.Name = "ButtonOut_I"
        Me.ButtonOut_I.Size = New System.Drawing.Size(91, 32)
        Me.ButtonOut_I.TabIndex = 670
        Me.ButtonOut_I.Tag = "10"
        Me.ButtonOut_I.Text = "INVIA"
        Me.ButtonOut_I.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonOut_I.UseVisualStyleBackColor = False
        '
        'Out_PM
        '
        Me.Out_PM.BackColor = System.Drawing.Color.Gainsboro
        Me.Out_PM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Out_PM.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Out_PM.Location = New System.Drawing.Point(13, 90)
        Me.Out_PM.Name = "Out_PM"
        Me.Out_PM.Size = New System.Drawing.Size(71, 21)
        Me.Out_PM.TabIndex = 694
        Me.Out_PM.Text = "PM"
        Me.Out_PM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Out_0_10V
        '
        Me.Out_0_10V.BackColor = System.Drawing.Color.Gainsboro
        Me.Out_0_10V.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Out_0_10V.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Out_0_10V.Location = New System.Drawing.Point(13, 165)
        Me.Out_0_10V.Name = "Out_0_10V"
        Me.Out_0_10V.Size = New System.Drawing.Size(71, 21)
        Me.Out_0_10V.TabIndex = 697
        Me.Out_0_10V.Text = "0-10 V"
        Me.Out_0_10V.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Out_V2
        '
        Me.Out_V2.BackColor = System.Drawing.Color.Gainsboro
        Me.Out_V2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Out_V2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Out_V2.Location = New System.Drawing.Point(13, 140)
        Me.Out_V2.Name = "Out_V2"
        Me.Out_V2.Size = New System.Drawing.Size(71, 21)
        Me.Out_V2.TabIndex = 696
        Me.Out_V2.Text = "V2"
        Me.Out_V2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Out_P2
        '
        Me.Out_P2.BackColor = System.Drawing.Color.Gainsboro
        Me.Out_P2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Out_P2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Out_P2.Location = New System.Drawing.Point(13, 65)
        Me.Out_P2.Name = "Out_P2"
        Me.Out_P2.Size = New System.Drawing.Size(71, 21)
        Me.Out_P2.TabIndex = 693
        Me.Out_P2.Text = "P2"
        Me.Out_P2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TP3
        '
        Me.TP3.BackColor = System.Drawing.Color.Lavender
        Me.TP3.Controls.Add(Me.GB1)
        Me.TP3.Controls.Add(Me.ButtonInvia)
        Me.TP3.Controls.Add(Me.ButtonLeggi)
        Me.TP3.Controls.Add(Me.StatusStrip3)
        Me.TP3.Controls.Add(Me.Label545)
        Me.TP3.Controls.Add(Me.StatusStrip2)
        Me.TP3.Controls.Add(Me.Label546)
        Me.TP3.Controls.Add(Me.StatusStrip1)
        Me.TP3.Controls.Add(Me.LabelP1)
        Me.TP3.Controls.Add(Me.LabelCP14)
        Me.TP3.Controls.Add(Me.LabelCP21)
        Me.TP3.Controls.Add(Me.LabelCP7)
        Me.TP3.Controls.Add(Me.LabelCP13)
        Me.TP3.Controls.Add(Me.LabelCP12)
        Me.TP3.Controls.Add(Me.LabelCP6)
        Me.TP3.Controls.Add(Me.LabelCP5)
        Me.TP3.Controls.Add(Me.LabelCP15)
        Me.TP3.Controls.Add(Me.LabelCP19)
        Me.TP3.Controls.Add(Me.LabelCP18)
        Me.TP3.Controls.Add(Me.LabelCP17)
        Me.TP3.Controls.Add(Me.LabelCP16)
        Me.TP3.Controls.Add(Me.LabelCP11)
        Me.TP3.Controls.Add(Me.LabelCP10)
        Me.TP3.Controls.Add(Me.LabelCP9)
        Me.TP3.Controls.Add(Me.LabelCP8)
        Me.TP3.Controls.Add(Me.LabelCP4)
        Me.TP3.Controls.Add(Me.LabelCP3)
        Me.TP3.Controls.Add(Me.LabelCP2)
        Me.TP3.Controls.Add(Me.LabelCP20)
        Me.TP3.Controls.Add(Me.LabelCP1)
        Me.TP3.Controls.Add(Me.Panel1)
        Me.TP3.Location = New System.Drawing.Point(4, 22)
        Me.TP3.Name = "TP3"
        Me.TP3.Padding = New System.Windows.Forms.Padding(3)
        Me.TP3.Size = New System.Drawing.Size(1177, 581)
        Me.TP3.TabIndex = 8
        Me.TP3.Tag = "3"
        Me.TP3.Text = "PROGRAMMAZIONE ORARIA"
        '
        'GB1
        '
        Me.GB1.Controls.Add(Me.GroupBox_SetDataOra)
        Me.GB1.Controls.Add(Me.LabelDataOraScheda)
        Me.GB1.Controls.Add(Me.Label42)
        Me.GB1.Controls.Add(Me.ButtonClock_L)
        Me.GB1.Controls.Add(Me.ButtonClock_I)
    End Sub

End Class
