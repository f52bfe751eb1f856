Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Me.GroupBox16.Controls.Add(Me.NumericUpDownT431)
        Me.GroupBox16.Controls.Add(Me.NumericUpDownT427)
        Me.GroupBox16.Controls.Add(Me.Label942)
        Me.GroupBox16.Controls.Add(Me.NumericUpDownT318)
        Me.GroupBox16.Controls.Add(Me.Label941)
        Me.GroupBox16.Controls.Add(Me.NumericUpDownT309)
        Me.GroupBox16.Controls.Add(Me.Label940)
        Me.GroupBox16.Controls.Add(Me.NumericUpDownT308)
        Me.GroupBox16.Controls.Add(Me.Label816)
        Me.GroupBox16.Controls.Add(Me.NumericUpDownT173)
        Me.GroupBox16.Controls.Add(Me.Label817)
        Me.GroupBox16.Controls.Add(Me.NumericUpDownT174)
        Me.GroupBox16.Controls.Add(Me.Label486)
        Me.GroupBox16.Controls.Add(Me.Label390)
        Me.GroupBox16.Controls.Add(Me.NumericUpDownT150)
        Me.GroupBox16.Controls.Add(Me.NumericUpDownT226)
        Me.GroupBox16.Controls.Add(Me.Label384)
        Me.GroupBox16.Controls.Add(Me.NumericUpDownT225)
        Me.GroupBox16.Controls.Add(Me.Label385)
        Me.GroupBox16.Controls.Add(Me.NumericUpDownT224)
        Me.GroupBox16.Controls.Add(Me.Label386)
        Me.GroupBox16.Controls.Add(Me.NumericUpDownT223)
        Me.GroupBox16.Controls.Add(Me.Label387)
        Me.GroupBox16.Controls.Add(Me.NumericUpDownT222)
        Me.GroupBox16.Controls.Add(Me.Label388)
        Me.GroupBox16.Controls.Add(Me.NumericUpDownT221)
        Me.GroupBox16.Controls.Add(Me.Label389)
        Me.GroupBox16.Controls.Add(Me.NumericUpDownT231)
        Me.GroupBox16.Location = New System.Drawing.Point(27, 33)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(442, 384)
        Me.GroupBox16.TabIndex = 717
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Tag = "107"
        Me.GroupBox16.Text = "GESTIONE MODBUS"
        '
        'Label1016
        '
        Me.Label1016.AutoEllipsis = True
        Me.Label1016.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1016.ForeColor = System.Drawing.Color.Black
        Me.Label1016.Location = New System.Drawing.Point(15, 168)
        Me.Label1016.Name = "Label1016"
        Me.Label1016.Size = New System.Drawing.Size(331, 15)
        Me.Label1016.TabIndex = 934
        Me.Label1016.Tag = "768"
        Me.Label1016.Text = "Abilitazione contatore acqua degasatore"
        Me.ToolTipPar.SetToolTip(Me.Label1016, "15.58")
        '
        'Label1006
        '
        Me.Label1006.AutoEllipsis = True
        Me.Label1006.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1006.ForeColor = System.Drawing.Color.Black
        Me.Label1006.Location = New System.Drawing.Point(15, 145)
        Me.Label1006.Name = "Label1006"
        Me.Label1006.Size = New System.Drawing.Size(331, 15)
        Me.Label1006.TabIndex = 932
        Me.Label1006.Tag = "746"
        Me.Label1006.Text = "Abilitazione contatore vapore degasatore"
        Me.ToolTipPar.SetToolTip(Me.Label1006, "15.57")
        '
        'NumericUpDownT431
        '
        Me.NumericUpDownT431.AccessibleDescription = ""
        Me.NumericUpDownT431.AccessibleName = ""
        Me.NumericUpDownT431.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT431.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT431, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT431.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT431.ItemsCP = New String() {"0=OFF", "1=ON"}
        Me.NumericUpDownT431.Livello = 2
        Me.NumericUpDownT431.Location = New System.Drawing.Point(352, 166)
        Me.NumericUpDownT431.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT431.myB = 0
        Me.NumericUpDownT431.myDimValue = 1
        Me.NumericUpDownT431.myEnabled = True
        Me.NumericUpDownT431.myOffset = 0
        Me.NumericUpDownT431.myP = 0
        Me.NumericUpDownT431.Name = "NumericUpDownT431"
        Me.NumericUpDownT431.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDownT431.TabIndex = 935
        Me.NumericUpDownT431.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT431, "15.58")
        '
        'NumericUpDownT427
        '
        Me.NumericUpDownT427.AccessibleDescription = ""
        Me.NumericUpDownT427.AccessibleName = ""
        Me.NumericUpDownT427.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT427.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT427, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT427.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT427.ItemsCP = New String() {"0=OFF", "1=ON"}
        Me.NumericUpDownT427.Livello = 2
        Me.NumericUpDownT427.Location = New System.Drawing.Point(352, 143)
        Me.NumericUpDownT427.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT427.myB = 0
        Me.NumericUpDownT427.myDimValue = 1
        Me.NumericUpDownT427.myEnabled = True
        Me.NumericUpDownT427.myOffset = 0
        Me.NumericUpDownT427.myP = 0
        Me.NumericUpDownT427.Name = "NumericUpDownT427"
        Me.NumericUpDownT427.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDownT427.TabIndex = 933
        Me.NumericUpDownT427.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT427, "15.57")
        '
        'Label942
        '
        Me.Label942.AutoEllipsis = True
        Me.Label942.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label942.ForeColor = System.Drawing.Color.Black
        Me.Label942.Location = New System.Drawing.Point(15, 352)
        Me.Label942.Name = "Label942"
        Me.Label942.Size = New System.Drawing.Size(331, 15)
        Me.Label942.TabIndex = 930
        Me.Label942.Tag = "688"
        Me.Label942.Text = "Abilitazione durezza acqua"
        Me.Label942.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label942, "15.38")
        '
        'NumericUpDownT318
        '
        Me.NumericUpDownT318.AccessibleDescription = ""
        Me.NumericUpDownT318.AccessibleName = ""
        Me.NumericUpDownT318.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT318.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT318, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT318.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT318.ItemsCP = New String() {"0=OFF", "1=RSG2"}
        Me.NumericUpDownT318.Livello = 1
        Me.NumericUpDownT318.Location = New System.Drawing.Point(352, 350)
        Me.NumericUpDownT318.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT318.myB = 0
        Me.NumericUpDownT318.myDimValue = 1
        Me.NumericUpDownT318.myEnabled = True
        Me.NumericUpDownT318.myOffset = 0
        Me.NumericUpDownT318.myP = 0
        Me.NumericUpDownT318.Name = "NumericUpDownT318"
        Me.NumericUpDownT318.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDownT318.TabIndex = 931
        Me.NumericUpDownT318.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT318, "15.38")
        '
        'Label941
        '
        Me.Label941.AutoEllipsis = True
        Me.Label941.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label941.ForeColor = System.Drawing.Color.Black
        Me.Label941.Location = New System.Drawing.Point(15, 329)
        Me.Label941.Name = "Label941"
        Me.Label941.Size = New System.Drawing.Size(331, 15)
        Me.Label941.TabIndex = 928
        Me.Label941.Tag = "687"
        Me.Label941.Text = "Abilitazione portata condense"
        Me.Label941.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label941, "15.37")
        '
        'NumericUpDownT309
        '
        Me.NumericUpDownT309.AccessibleDescription = ""
        Me.NumericUpDownT309.AccessibleName = ""
        Me.NumericUpDownT309.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT309.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT309, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT309.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT309.ItemsCP = New String() {"0=OFF", "1=RSG2"}
        Me.NumericUpDownT309.Livello = 1
        Me.NumericUpDownT309.Location = New System.Drawing.Point(352, 327)
        Me.NumericUpDownT309.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT309.myB = 0
        Me.NumericUpDownT309.myDimValue = 1
        Me.NumericUpDownT309.myEnabled = True
        Me.NumericUpDownT309.myOffset = 0
        Me.NumericUpDownT309.myP = 0
        Me.NumericUpDownT309.Name = "NumericUpDownT309"
        Me.NumericUpDownT309.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDownT309.TabIndex = 929
        Me.NumericUpDownT309.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT309, "15.37")
        '
        'Label940
        '
        Me.Label940.AutoEllipsis = True
        Me.Label940.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label940.ForeColor = System.Drawing.Color.Black
        Me.Label940.Location = New System.Drawing.Point(15, 306)
        Me.Label940.Name = "Label940"
        Me.Label940.Size = New System.Drawing.Size(331, 15)
        Me.Label940.TabIndex = 926
        Me.Label940.Tag = "686"
        Me.Label940.Text = "Abilitazione ossigeno disciolto in acqua"
        Me.Label940.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label940, "15.36")
        '
        'NumericUpDownT308
        '
        Me.NumericUpDownT308.AccessibleDescription = ""
        Me.NumericUpDownT308.AccessibleName = ""
        Me.NumericUpDownT308.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT308.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT308, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT308.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT308.ItemsCP = New String() {"0=OFF", "1=ON"}
        Me.NumericUpDownT308.Livello = 1
        Me.NumericUpDownT308.Location = New System.Drawing.Point(352, 304)
        Me.NumericUpDownT308.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT308.myB = 0
        Me.NumericUpDownT308.myDimValue = 1
        Me.NumericUpDownT308.myEnabled = True
        Me.NumericUpDownT308.myOffset = 0
        Me.NumericUpDownT308.myP = 0
        Me.NumericUpDownT308.Name = "NumericUpDownT308"
        Me.NumericUpDownT308.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDownT308.TabIndex = 927
        Me.NumericUpDownT308.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT308, "15.36")
        '
        'Label816
        '
        Me.Label816.AutoEllipsis = True
        Me.Label816.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label816.ForeColor = System.Drawing.Color.Black
        Me.Label816.Location = New System.Drawing.Point(15, 260)
        Me.Label816.Name = "Label816"
        Me.Label816.Size = New System.Drawing.Size(331, 15)
        Me.Label816.TabIndex = 924
        Me.Label816.Tag = "598"
        Me.Label816.Text = "Abilitazione contatore acqua"
        Me.Label816.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label816, "15.51")
        '
        'NumericUpDownT173
        '
        Me.NumericUpDownT173.AccessibleDescription = ""
        Me.NumericUpDownT173.AccessibleName = ""
        Me.NumericUpDownT173.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT173.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT173, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT173.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT173.ItemsCP = New String() {"0=OFF", "1=RSG1", "2=RSG2"}
        Me.NumericUpDownT173.Livello = 2
        Me.NumericUpDownT173.Location = New System.Drawing.Point(352, 258)
        Me.NumericUpDownT173.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT173.myB = 0
        Me.NumericUpDownT173.myDimValue = 1
        Me.NumericUpDownT173.myEnabled = True
        Me.NumericUpDownT173.myOffset = 0
        Me.NumericUpDownT173.myP = 0
        Me.NumericUpDownT173.Name = "NumericUpDownT173"
        Me.NumericUpDownT173.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDownT173.TabIndex = 925
        Me.NumericUpDownT173.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT173, "15.51")
        '
        'Label817
        '
        Me.Label817.AutoEllipsis = True
        Me.Label817.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label817.ForeColor = System.Drawing.Color.Black
        Me.Label817.Location = New System.Drawing.Point(15, 237)
        Me.Label817.Name = "Label817"
        Me.Label817.Size = New System.Drawing.Size(331, 15)
        Me.Label817.TabIndex = 922
        Me.Label817.Tag = "597"
        Me.Label817.Text = "Abilitazione contatore gas"
        Me.ToolTipPar.SetToolTip(Me.Label817, "15.50")
        '
        'NumericUpDownT174
        '
        Me.NumericUpDownT174.AccessibleDescription = ""
        Me.NumericUpDownT174.AccessibleName = ""
        Me.NumericUpDownT174.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT174.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT174, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT174.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT174.ItemsCP = New String() {"0=OFF", "1=RSG1", "2=Tmass1", "3=RSG2", "4=Tmass2"}
        Me.NumericUpDownT174.Livello = 2
        Me.NumericUpDownT174.Location = New System.Drawing.Point(352, 235)
        Me.NumericUpDownT174.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDownT174.myB = 0
        Me.NumericUpDownT174.myDimValue = 1
        Me.NumericUpDownT174.myEnabled = True
        Me.NumericUpDownT174.myOffset = 0
        Me.NumericUpDownT174.myP = 0
        Me.NumericUpDownT174.Name = "NumericUpDownT174"
        Me.NumericUpDownT174.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDownT174.TabIndex = 923
        Me.NumericUpDownT174.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT174, "15.50")
        '
        'Label486
        '
        Me.Label486.AutoEllipsis = True
        Me.Label486.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label486.ForeColor = System.Drawing.Color.Black
        Me.Label486.Location = New System.Drawing.Point(15, 283)
        Me.Label486.Name = "Label486"
        Me.Label486.Size = New System.Drawing.Size(331, 15)
        Me.Label486.TabIndex = 920
        Me.Label486.Tag = "589"
        Me.Label486.Text = "Modbus master packets delay"
        Me.Label486.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label486, "15.49")
        '
        'Label390
        '
        Me.Label390.AutoEllipsis = True
        Me.Label390.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label390.ForeColor = System.Drawing.Color.Black
        Me.Label390.Location = New System.Drawing.Point(15, 30)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(331, 15)
        Me.Label390.TabIndex = 701
        Me.Label390.Tag = "108"
        Me.Label390.Text = "Abilitazione inverter ventilatore"
        Me.ToolTipPar.SetToolTip(Me.Label390, "15.24")
        '
        'NumericUpDownT150
        '
        Me.NumericUpDownT150.AccessibleDescription = ""
        Me.NumericUpDownT150.AccessibleName = ""
        Me.NumericUpDownT150.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT150.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT150, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT150.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT150.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT150.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT150.Livello = 1
        Me.NumericUpDownT150.Location = New System.Drawing.Point(352, 281)
        Me.NumericUpDownT150.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT150.myB = 0
        Me.NumericUpDownT150.myDimValue = 1
        Me.NumericUpDownT150.myEnabled = True
        Me.NumericUpDownT150.myOffset = 0
        Me.NumericUpDownT150.myP = 0
        Me.NumericUpDownT150.Name = "NumericUpDownT150"
        Me.NumericUpDownT150.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDownT150.TabIndex = 921
        Me.NumericUpDownT150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT150, "15.49")
        '
        'NumericUpDownT226
        '
        Me.NumericUpDownT226.AccessibleDescription = ""
        Me.NumericUpDownT226.AccessibleName = ""
        Me.NumericUpDownT226.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT226.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT226, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT226.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT226.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT226.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT226.Livello = 2
        Me.NumericUpDownT226.Location = New System.Drawing.Point(352, 28)
        Me.NumericUpDownT226.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT226.myB = 0
        Me.NumericUpDownT226.myDimValue = 1
        Me.NumericUpDownT226.myEnabled = True
        Me.NumericUpDownT226.myOffset = 0
        Me.NumericUpDownT226.myP = 0
        Me.NumericUpDownT226.Name = "NumericUpDownT226"
        Me.NumericUpDownT226.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDownT226.TabIndex = 709
        Me.NumericUpDownT226.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT226, "15.24")
        '
        'Label384
        '
        Me.Label384.AutoEllipsis = True
        Me.Label384.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label384.ForeColor = System.Drawing.Color.Black
        Me.Label384.Location = New System.Drawing.Point(15, 214)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(331, 15)
        Me.Label384.TabIndex = 707
        Me.Label384.Tag = "114"
        Me.Label384.Text = "Abilitazione contatore energia economizzatore 2"
        Me.ToolTipPar.SetToolTip(Me.Label384, "15.30")
        '
        'NumericUpDownT225
        '
        Me.NumericUpDownT225.AccessibleDescription = ""
        Me.NumericUpDownT225.AccessibleName = ""
        Me.NumericUpDownT225.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT225.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT225, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT225.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT225.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT225.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT225.Livello = 2
        Me.NumericUpDownT225.Location = New System.Drawing.Point(352, 51)
        Me.NumericUpDownT225.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT225.myB = 0
        Me.NumericUpDownT225.myDimValue = 1
        Me.NumericUpDownT225.myEnabled = True
        Me.NumericUpDownT225.myOffset = 0
        Me.NumericUpDownT225.myP = 0
        Me.NumericUpDownT225.Name = "NumericUpDownT225"
        Me.NumericUpDownT225.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDownT225.TabIndex = 710
        Me.NumericUpDownT225.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT225, "15.25")
        '
        'Label385
        '
        Me.Label385.AutoEllipsis = True
        Me.Label385.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label385.ForeColor = System.Drawing.Color.Black
        Me.Label385.Location = New System.Drawing.Point(15, 191)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(331, 15)
        Me.Label385.TabIndex = 706
        Me.Label385.Tag = "113"
        Me.Label385.Text = "Abilitazione contatore energia economizzatore 1"
        Me.ToolTipPar.SetToolTip(Me.Label385, "15.29")
        '
        'NumericUpDownT224
        '
        Me.NumericUpDownT224.AccessibleDescription = ""
        Me.NumericUpDownT224.AccessibleName = ""
        Me.NumericUpDownT224.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT224.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT224, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT224.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT224.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT224.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT224.Livello = 2
        Me.NumericUpDownT224.Location = New System.Drawing.Point(352, 74)
        Me.NumericUpDownT224.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT224.myB = 0
        Me.NumericUpDownT224.myDimValue = 1
        Me.NumericUpDownT224.myEnabled = True
        Me.NumericUpDownT224.myOffset = 0
        Me.NumericUpDownT224.myP = 0
        Me.NumericUpDownT224.Name = "NumericUpDownT224"
        Me.NumericUpDownT224.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDownT224.TabIndex = 711
        Me.NumericUpDownT224.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT224, "15.26")
        '
        'Label386
        '
        Me.Label386.AutoEllipsis = True
        Me.Label386.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label386.ForeColor = System.Drawing.Color.Black
        Me.Label386.Location = New System.Drawing.Point(15, 122)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(331, 15)
        Me.Label386.TabIndex = 705
        Me.Label386.Tag = "112"
        Me.Label386.Text = "Abilitazione contatore vapore caldaia"
        Me.ToolTipPar.SetToolTip(Me.Label386, "15.28")
        '
        'NumericUpDownT223
        '
        Me.NumericUpDownT223.AccessibleDescription = ""
        Me.NumericUpDownT223.AccessibleName = ""
        Me.NumericUpDownT223.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT223.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT223, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT223.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT223.ItemsCP = New String() {"0=OFF", "1=TVA", "2=RS33", "3=RSG1", "4=RSG2"}
        Me.NumericUpDownT223.Livello = 2
        Me.NumericUpDownT223.Location = New System.Drawing.Point(352, 120)
        Me.NumericUpDownT223.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDownT223.myB = 0
        Me.NumericUpDownT223.myDimValue = 1
        Me.NumericUpDownT223.myEnabled = True
        Me.NumericUpDownT223.myOffset = 0
        Me.NumericUpDownT223.myP = 0
        Me.NumericUpDownT223.Name = "NumericUpDownT223"
        Me.NumericUpDownT223.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDownT223.TabIndex = 712
        Me.NumericUpDownT223.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT223, "15.28")
        '
        'Label387
        '
        Me.Label387.AutoEllipsis = True
        Me.Label387.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label387.ForeColor = System.Drawing.Color.Black
        Me.Label387.Location = New System.Drawing.Point(15, 99)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(331, 15)
        Me.Label387.TabIndex = 704
        Me.Label387.Tag = "111"
        Me.Label387.Text = "Abilitazione inverter pompa 2"
        Me.ToolTipPar.SetToolTip(Me.Label387, "15.27")
        '
        'NumericUpDownT222
        '
        Me.NumericUpDownT222.AccessibleDescription = ""
        Me.NumericUpDownT222.AccessibleName = ""
        Me.NumericUpDownT222.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT222.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT222, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT222.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT222.ItemsCP = New String() {"0=OFF", "1=Isoflux", "2=RSG2"}
        Me.NumericUpDownT222.Livello = 2
        Me.NumericUpDownT222.Location = New System.Drawing.Point(352, 189)
        Me.NumericUpDownT222.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT222.myB = 0
        Me.NumericUpDownT222.myDimValue = 1
        Me.NumericUpDownT222.myEnabled = True
        Me.NumericUpDownT222.myOffset = 0
        Me.NumericUpDownT222.myP = 0
        Me.NumericUpDownT222.Name = "NumericUpDownT222"
        Me.NumericUpDownT222.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDownT222.TabIndex = 713
        Me.NumericUpDownT222.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT222, "15.29")
        '
        'Label388
        '
        Me.Label388.AutoEllipsis = True
        Me.Label388.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label388.ForeColor = System.Drawing.Color.Black
        Me.Label388.Location = New System.Drawing.Point(15, 76)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(331, 15)
        Me.Label388.TabIndex = 703
        Me.Label388.Tag = "110"
        Me.Label388.Text = "Abilitazione inverter pompa 1"
        Me.ToolTipPar.SetToolTip(Me.Label388, "15.26")
        '
        'NumericUpDownT221
        '
        Me.NumericUpDownT221.AccessibleDescription = ""
        Me.NumericUpDownT221.AccessibleName = ""
        Me.NumericUpDownT221.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT221.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT221, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT221.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT221.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT221.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT221.Livello = 2
        Me.NumericUpDownT221.Location = New System.Drawing.Point(352, 97)
        Me.NumericUpDownT221.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT221.myB = 0
        Me.NumericUpDownT221.myDimValue = 1
        Me.NumericUpDownT221.myEnabled = True
        Me.NumericUpDownT221.myOffset = 0
        Me.NumericUpDownT221.myP = 0
        Me.NumericUpDownT221.Name = "NumericUpDownT221"
        Me.NumericUpDownT221.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDownT221.TabIndex = 714
        Me.NumericUpDownT221.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT221, "15.27")
        '
        'Label389
        '
        Me.Label389.AutoEllipsis = True
        Me.Label389.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label389.ForeColor = System.Drawing.Color.Black
        Me.Label389.Location = New System.Drawing.Point(15, 53)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(331, 15)
        Me.Label389.TabIndex = 702
        Me.Label389.Tag = "109"
        Me.Label389.Text = "Abilitazione contatore energia elettrica"
        Me.ToolTipPar.SetToolTip(Me.Label389, "15.25")
        '
        'NumericUpDownT231
        '
        Me.NumericUpDownT231.AccessibleDescription = ""
        Me.NumericUpDownT231.AccessibleName = ""
        Me.NumericUpDownT231.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT231.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT231, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT231.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT231.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT231.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT231.Livello = 2
        Me.NumericUpDownT231.Location = New System.Drawing.Point(352, 212)
        Me.NumericUpDownT231.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT231.myB = 0
        Me.NumericUpDownT231.myDimValue = 1
        Me.NumericUpDownT231.myEnabled = True
        Me.NumericUpDownT231.myOffset = 0
        Me.NumericUpDownT231.myP = 0
        Me.NumericUpDownT231.Name = "NumericUpDownT231"
        Me.NumericUpDownT231.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDownT231.TabIndex = 715
        Me.NumericUpDownT231.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT231, "15.30")
        '
        'TP_Conf_RetroazioneO2
        '
        Me.TP_Conf_RetroazioneO2.BackColor = System.Drawing.Color.Lavender
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.Label961)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.Label962)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.Label917)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.Label918)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.Label912)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.Label913)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.Label914)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.Label915)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.Label916)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.Label907)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.Label908)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.Label909)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.Label910)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.Label911)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.Label906)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.Label905)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.Label904)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.Label903)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.Label902)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.NumericUpDownT409)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.NumericUpDownT410)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.NumericUpDownT290)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.NumericUpDownT291)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.NumericUpDownT285)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.NumericUpDownT286)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.NumericUpDownT287)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.NumericUpDownT288)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.NumericUpDownT289)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.NumericUpDownT278)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.NumericUpDownT281)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.NumericUpDownT282)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.NumericUpDownT283)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.NumericUpDownT284)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.NumericUpDownT277)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.NumericUpDownT276)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.NumericUpDownT275)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.NumericUpDownT274)
        Me.TP_Conf_RetroazioneO2.Controls.Add(Me.NumericUpDownT273)
        Me.TP_Conf_RetroazioneO2.Location = New System.Drawing.Point(4, 22)
        Me.TP_Conf_RetroazioneO2.Name = "TP_Conf_RetroazioneO2"
        Me.TP_Conf_RetroazioneO2.Size = New System.Drawing.Size(1148, 548)
        Me.TP_Conf_RetroazioneO2.TabIndex = 14
        Me.TP_Conf_RetroazioneO2.Tag = "650"
        Me.TP_Conf_RetroazioneO2.Text = "Retroazione O2"
        Me.TP_Conf_RetroazioneO2.UseVisualStyleBackColor = True
        '
        'Label961
        '
        Me.Label961.AutoEllipsis = True
        Me.Label961.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label961.ForeColor = System.Drawing.Color.Black
        Me.Label961.Location = New System.Drawing.Point(60, 447)
        Me.Label961.Name = "Label961"
        Me.Label961.Size = New System.Drawing.Size(480, 15)
        Me.Label961.TabIndex = 666
        Me.Label961.Tag = "708"
        Me.Label961.Text = "Valore di apertura valvola retroazione O2 allo START (%)"
        Me.Label961.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label961, "32.19")
        '
        'Label962
        '
        Me.Label962.AutoEllipsis = True
        Me.Label962.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label962.ForeColor = System.Drawing.Color.Black
        Me.Label962.Location = New System.Drawing.Point(60, 424)
        Me.Label962.Name = "Label962"
        Me.Label962.Size = New System.Drawing.Size(480, 15)
        Me.Label962.TabIndex = 664
        Me.Label962.Tag = "707"
        Me.Label962.Text = "Ritardo di apertura della valvola di retroazione O2 allo START del bruciatore (sec" & _
            ")"
        Me.Label962.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label962, "32.18")
        '
        'Label917
        '
        Me.Label917.AutoEllipsis = True
        Me.Label917.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label917.ForeColor = System.Drawing.Color.Black
        Me.Label917.Location = New System.Drawing.Point(60, 401)
        Me.Label917.Name = "Label917"
        Me.Label917.Size = New System.Drawing.Size(480, 15)
        Me.Label917.TabIndex = 662
        Me.Label917.Tag = "667"
        Me.Label917.Text = "P9 Posizione valvola (%)"
        Me.Label917.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label917, "32.17")
        '
        'Label918
        '
        Me.Label918.AutoEllipsis = True
        Me.Label918.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label918.ForeColor = System.Drawing.Color.Black
        Me.Label918.Location = New System.Drawing.Point(60, 378)
        Me.Label918.Name = "Label918"
        Me.Label918.Size = New System.Drawing.Size(480, 15)
        Me.Label918.TabIndex = 660
        Me.Label918.Tag = "666"
        Me.Label918.Text = "P8 Posizione valvola (%)"
        Me.Label918.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label918, "32.16")
        '
        'Label912
        '
        Me.Label912.AutoEllipsis = True
        Me.Label912.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label912.ForeColor = System.Drawing.Color.Black
        Me.Label912.Location = New System.Drawing.Point(60, 355)
        Me.Label912.Name = "Label912"
        Me.Label912.Size = New System.Drawing.Size(480, 15)
        Me.Label912.TabIndex = 658
        Me.Label912.Tag = "665"
        Me.Label912.Text = "P7 Posizione valvola (%)"
        Me.Label912.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label912, "32.15")
        '
        'Label913
        '
        Me.Label913.AutoEllipsis = True
        Me.Label913.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label913.ForeColor = System.Drawing.Color.Black
        Me.Label913.Location = New System.Drawing.Point(60, 332)
        Me.Label913.Name = "Label913"
        Me.Label913.Size = New System.Drawing.Size(480, 15)
        Me.Label913.TabIndex = 656
        Me.Label913.Tag = "664"
        Me.Label913.Text = "P6 Posizione valvola (%)"
        Me.Label913.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label913, "32.14")
        '
        'Label914
        '
        Me.Label914.AutoEllipsis = True
        Me.Label914.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label914.ForeColor = System.Drawing.Color.Black
        Me.Label914.Location = New System.Drawing.Point(60, 309)
        Me.Label914.Name = "Label914"
        Me.Label914.Size = New System.Drawing.Size(480, 15)
        Me.Label914.TabIndex = 654
        Me.Label914.Tag = "663"
        Me.Label914.Text = "P5 Posizione valvola (%)"
        Me.Label914.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label914, "32.13")
        '
        'Label915
        '
        Me.Label915.AutoEllipsis = True
        Me.Label915.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label915.ForeColor = System.Drawing.Color.Black
        Me.Label915.Location = New System.Drawing.Point(60, 286)
        Me.Label915.Name = "Label915"
        Me.Label915.Size = New System.Drawing.Size(480, 15)
        Me.Label915.TabIndex = 652
        Me.Label915.Tag = "662"
        Me.Label915.Text = "P4 Posizione valvola (%)"
        Me.Label915.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label915, "32.12")
        '
        'Label916
        '
        Me.Label916.AutoEllipsis = True
        Me.Label916.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label916.ForeColor = System.Drawing.Color.Black
        Me.Label916.Location = New System.Drawing.Point(60, 263)
        Me.Label916.Name = "Label916"
        Me.Label916.Size = New System.Drawing.Size(480, 15)
        Me.Label916.TabIndex = 650
        Me.Label916.Tag = "661"
        Me.Label916.Text = "P3 Posizione valvola (%)"
        Me.Label916.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label916, "32.11")
        '
        'Label907
        '
        Me.Label907.AutoEllipsis = True
        Me.Label907.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label907.ForeColor = System.Drawing.Color.Black
        Me.Label907.Location = New System.Drawing.Point(60, 240)
        Me.Label907.Name = "Label907"
        Me.Label907.Size = New System.Drawing.Size(480, 15)
        Me.Label907.TabIndex = 648
        Me.Label907.Tag = "660"
        Me.Label907.Text = "P2 Posizione valvola (%)"
        Me.Label907.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label907, "32.10")
        '
        'Label908
        '
        Me.Label908.AutoEllipsis = True
        Me.Label908.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label908.ForeColor = System.Drawing.Color.Black
        Me.Label908.Location = New System.Drawing.Point(60, 217)
        Me.Label908.Name = "Label908"
        Me.Label908.Size = New System.Drawing.Size(480, 15)
        Me.Label908.TabIndex = 646
        Me.Label908.Tag = "659"
        Me.Label908.Text = "P1 Posizione valvola (%)"
        Me.Label908.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label908, "32.09")
        '
        'Label909
        '
        Me.Label909.AutoEllipsis = True
        Me.Label909.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label909.ForeColor = System.Drawing.Color.Black
        Me.Label909.Location = New System.Drawing.Point(60, 194)
        Me.Label909.Name = "Label909"
        Me.Label909.Size = New System.Drawing.Size(480, 15)
        Me.Label909.TabIndex = 644
        Me.Label909.Tag = "658"
        Me.Label909.Text = "Valore corrente retroazione (%)"
        Me.Label909.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label909, "32.08")
        '
        'Label910
        '
        Me.Label910.AutoEllipsis = True
        Me.Label910.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label910.ForeColor = System.Drawing.Color.Black
        Me.Label910.Location = New System.Drawing.Point(60, 171)
        Me.Label910.Name = "Label910"
        Me.Label910.Size = New System.Drawing.Size(480, 15)
        Me.Label910.TabIndex = 642
        Me.Label910.Tag = "657"
        Me.Label910.Text = "Tolleranza valore ossigeno (%)"
        Me.Label910.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label910, "32.07")
        '
        'Label911
        '
        Me.Label911.AutoEllipsis = True
        Me.Label911.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label911.ForeColor = System.Drawing.Color.Black
        Me.Label911.Location = New System.Drawing.Point(60, 148)
        Me.Label911.Name = "Label911"
        Me.Label911.Size = New System.Drawing.Size(480, 15)
        Me.Label911.TabIndex = 640
        Me.Label911.Tag = "656"
        Me.Label911.Text = "Valore step di retroazione (%)"
        Me.Label911.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label911, "32.06")
        '
        'Label906
        '
        Me.Label906.AutoEllipsis = True
        Me.Label906.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label906.ForeColor = System.Drawing.Color.Black
        Me.Label906.Location = New System.Drawing.Point(60, 125)
        Me.Label906.Name = "Label906"
        Me.Label906.Size = New System.Drawing.Size(480, 15)
        Me.Label906.TabIndex = 638
        Me.Label906.Tag = "655"
        Me.Label906.Text = "Limite inferiore retroazione (%)"
        Me.Label906.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label906, "32.05")
        '
        'Label905
        '
        Me.Label905.AutoEllipsis = True
        Me.Label905.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label905.ForeColor = System.Drawing.Color.Black
        Me.Label905.Location = New System.Drawing.Point(60, 102)
        Me.Label905.Name = "Label905"
        Me.Label905.Size = New System.Drawing.Size(480, 15)
        Me.Label905.TabIndex = 636
        Me.Label905.Tag = "654"
        Me.Label905.Text = "Limite superiore retroazione (%)"
        Me.Label905.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label905, "32.04")
        '
        'Label904
        '
        Me.Label904.AutoEllipsis = True
        Me.Label904.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label904.ForeColor = System.Drawing.Color.Black
        Me.Label904.Location = New System.Drawing.Point(60, 79)
        Me.Label904.Name = "Label904"
        Me.Label904.Size = New System.Drawing.Size(480, 15)
        Me.Label904.TabIndex = 634
        Me.Label904.Tag = "653"
        Me.Label904.Text = "Tempo controllo scostamento ammesso (sec)"
        Me.Label904.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label904, "32.03")
        '
        'Label903
        '
        Me.Label903.AutoEllipsis = True
        Me.Label903.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label903.ForeColor = System.Drawing.Color.Black
        Me.Label903.Location = New System.Drawing.Point(60, 56)
        Me.Label903.Name = "Label903"
        Me.Label903.Size = New System.Drawing.Size(480, 15)
        Me.Label903.TabIndex = 632
        Me.Label903.Tag = "652"
        Me.Label903.Text = "Percentuale di errore ammessa (%)"
        Me.Label903.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label903, "32.02")
        '
        'Label902
        '
        Me.Label902.AutoEllipsis = True
        Me.Label902.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label902.ForeColor = System.Drawing.Color.Black
        Me.Label902.Location = New System.Drawing.Point(60, 33)
        Me.Label902.Name = "Label902"
        Me.Label902.Size = New System.Drawing.Size(480, 15)
        Me.Label902.TabIndex = 630
        Me.Label902.Tag = "651"
        Me.Label902.Text = "Tempo apertura valvola retroazione O2 (sec)"
        Me.Label902.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label902, "32.01")
    End Sub
End Class
