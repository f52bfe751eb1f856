Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'E' possibile modificarla in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.Label720.Location = New System.Drawing.Point(15, 161)
        Me.Label720.Name = "Label720"
        Me.Label720.Size = New System.Drawing.Size(40, 15)
        Me.Label720.TabIndex = 1130
        Me.Label720.Tag = ""
        Me.Label720.Text = "V1B"
        Me.Label720.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label720, "24.30")
        '
        'Label721
        '
        Me.Label721.AutoEllipsis = True
        Me.Label721.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label721.ForeColor = System.Drawing.Color.Black
        Me.Label721.Location = New System.Drawing.Point(15, 99)
        Me.Label721.Name = "Label721"
        Me.Label721.Size = New System.Drawing.Size(40, 15)
        Me.Label721.TabIndex = 1128
        Me.Label721.Tag = ""
        Me.Label721.Text = "OT1"
        Me.Label721.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label721, "24.28")
        '
        'Label722
        '
        Me.Label722.AutoEllipsis = True
        Me.Label722.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label722.ForeColor = System.Drawing.Color.Black
        Me.Label722.Location = New System.Drawing.Point(15, 130)
        Me.Label722.Name = "Label722"
        Me.Label722.Size = New System.Drawing.Size(40, 15)
        Me.Label722.TabIndex = 1129
        Me.Label722.Tag = ""
        Me.Label722.Text = "V1A"
        Me.Label722.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label722, "24.29")
        '
        'NumericUpDownT122
        '
        Me.NumericUpDownT122.AccessibleDescription = ""
        Me.NumericUpDownT122.AccessibleName = ""
        Me.NumericUpDownT122.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT122.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT122.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT122.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT122.ItemsCP = New String() {"0=OFF", "1=Reset HMI", "2=Deareator feed valve"}
        Me.NumericUpDownT122.Livello = 1
        Me.NumericUpDownT122.Location = New System.Drawing.Point(55, 282)
        Me.NumericUpDownT122.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT122.myB = 0
        Me.NumericUpDownT122.myDimValue = 1
        Me.NumericUpDownT122.myEnabled = True
        Me.NumericUpDownT122.myOffset = 0
        Me.NumericUpDownT122.myP = 0
        Me.NumericUpDownT122.Name = "NumericUpDownT122"
        Me.NumericUpDownT122.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT122.TabIndex = 1125
        Me.NumericUpDownT122.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT122, "24.34")
        '
        'NumericUpDownT123
        '
        Me.NumericUpDownT123.AccessibleDescription = ""
        Me.NumericUpDownT123.AccessibleName = ""
        Me.NumericUpDownT123.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT123.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT123.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT123.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT123.ItemsCP = New String() {"0=OFF", "1=Deareator feed valve"}
        Me.NumericUpDownT123.Livello = 1
        Me.NumericUpDownT123.Location = New System.Drawing.Point(55, 251)
        Me.NumericUpDownT123.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT123.myB = 0
        Me.NumericUpDownT123.myDimValue = 1
        Me.NumericUpDownT123.myEnabled = True
        Me.NumericUpDownT123.myOffset = 0
        Me.NumericUpDownT123.myP = 0
        Me.NumericUpDownT123.Name = "NumericUpDownT123"
        Me.NumericUpDownT123.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT123.TabIndex = 1124
        Me.NumericUpDownT123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT123, "24.33")
        '
        'NumericUpDownT125
        '
        Me.NumericUpDownT125.AccessibleDescription = ""
        Me.NumericUpDownT125.AccessibleName = ""
        Me.NumericUpDownT125.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT125.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT125.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT125.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT125.ItemsCP = New String() {"0=OFF", "1=OFF"}
        Me.NumericUpDownT125.Livello = 1
        Me.NumericUpDownT125.Location = New System.Drawing.Point(55, 189)
        Me.NumericUpDownT125.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT125.myB = 0
        Me.NumericUpDownT125.myDimValue = 1
        Me.NumericUpDownT125.myEnabled = True
        Me.NumericUpDownT125.myOffset = 0
        Me.NumericUpDownT125.myP = 0
        Me.NumericUpDownT125.Name = "NumericUpDownT125"
        Me.NumericUpDownT125.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT125.TabIndex = 1122
        Me.NumericUpDownT125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT125, "24.31")
        '
        'NumericUpDownT126
        '
        Me.NumericUpDownT126.AccessibleDescription = ""
        Me.NumericUpDownT126.AccessibleName = ""
        Me.NumericUpDownT126.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT126.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT126.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT126.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT126.ItemsCP = New String() {"0=OFF", "1=OFF"}
        Me.NumericUpDownT126.Livello = 1
        Me.NumericUpDownT126.Location = New System.Drawing.Point(55, 158)
        Me.NumericUpDownT126.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT126.myB = 0
        Me.NumericUpDownT126.myDimValue = 1
        Me.NumericUpDownT126.myEnabled = True
        Me.NumericUpDownT126.myOffset = 0
        Me.NumericUpDownT126.myP = 0
        Me.NumericUpDownT126.Name = "NumericUpDownT126"
        Me.NumericUpDownT126.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT126.TabIndex = 1121
        Me.NumericUpDownT126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT126, "24.30")
        '
        'NumericUpDownT127
        '
        Me.NumericUpDownT127.AccessibleDescription = ""
        Me.NumericUpDownT127.AccessibleName = ""
        Me.NumericUpDownT127.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT127.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT127.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT127.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT127.ItemsCP = New String() {"0=OFF", "1=OFF"}
        Me.NumericUpDownT127.Livello = 1
        Me.NumericUpDownT127.Location = New System.Drawing.Point(55, 127)
        Me.NumericUpDownT127.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT127.myB = 0
        Me.NumericUpDownT127.myDimValue = 1
        Me.NumericUpDownT127.myEnabled = True
        Me.NumericUpDownT127.myOffset = 0
        Me.NumericUpDownT127.myP = 0
        Me.NumericUpDownT127.Name = "NumericUpDownT127"
        Me.NumericUpDownT127.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT127.TabIndex = 1120
        Me.NumericUpDownT127.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT127, "24.29")
        '
        'NumericUpDownT128
        '
        Me.NumericUpDownT128.AccessibleDescription = ""
        Me.NumericUpDownT128.AccessibleName = ""
        Me.NumericUpDownT128.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT128.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT128.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT128.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT128.ItemsCP = New String() {"0=OFF", "1=OFF"}
        Me.NumericUpDownT128.Livello = 1
        Me.NumericUpDownT128.Location = New System.Drawing.Point(55, 96)
        Me.NumericUpDownT128.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT128.myB = 0
        Me.NumericUpDownT128.myDimValue = 1
        Me.NumericUpDownT128.myEnabled = True
        Me.NumericUpDownT128.myOffset = 0
        Me.NumericUpDownT128.myP = 0
        Me.NumericUpDownT128.Name = "NumericUpDownT128"
        Me.NumericUpDownT128.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT128.TabIndex = 1119
        Me.NumericUpDownT128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT128, "24.28")
        '
        'NumericUpDownT129
        '
        Me.NumericUpDownT129.AccessibleDescription = ""
        Me.NumericUpDownT129.AccessibleName = ""
        Me.NumericUpDownT129.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT129.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT129.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT129.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT129.ItemsCP = New String() {"0=OFF", "1=OFF"}
        Me.NumericUpDownT129.Livello = 1
        Me.NumericUpDownT129.Location = New System.Drawing.Point(55, 220)
        Me.NumericUpDownT129.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT129.myB = 0
        Me.NumericUpDownT129.myDimValue = 1
        Me.NumericUpDownT129.myEnabled = True
        Me.NumericUpDownT129.myOffset = 0
        Me.NumericUpDownT129.myP = 0
        Me.NumericUpDownT129.Name = "NumericUpDownT129"
        Me.NumericUpDownT129.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT129.TabIndex = 1118
        Me.NumericUpDownT129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT129, "24.32")
        '
        'NumericUpDownT130
        '
        Me.NumericUpDownT130.AccessibleDescription = ""
        Me.NumericUpDownT130.AccessibleName = ""
        Me.NumericUpDownT130.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT130.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT130.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT130.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT130.ItemsCP = New String() {"0=OFF", "1=Steam valve modulation", "2=Boiler pressure", "3=Water level"}
        Me.NumericUpDownT130.Livello = 1
        Me.NumericUpDownT130.Location = New System.Drawing.Point(55, 65)
        Me.NumericUpDownT130.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDownT130.myB = 0
        Me.NumericUpDownT130.myDimValue = 1
        Me.NumericUpDownT130.myEnabled = True
        Me.NumericUpDownT130.myOffset = 0
        Me.NumericUpDownT130.myP = 0
        Me.NumericUpDownT130.Name = "NumericUpDownT130"
        Me.NumericUpDownT130.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT130.TabIndex = 1117
        Me.NumericUpDownT130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT130, "24.27")
        '
        'NumericUpDownT131
        '
        Me.NumericUpDownT131.AccessibleDescription = ""
        Me.NumericUpDownT131.AccessibleName = ""
        Me.NumericUpDownT131.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT131.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT131.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT131.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT131.ItemsCP = New String() {"0=OFF", "1=Dosaggi deossigenante", "2=Boiler pressure", "3=Water level"}
        Me.NumericUpDownT131.Livello = 1
        Me.NumericUpDownT131.Location = New System.Drawing.Point(55, 34)
        Me.NumericUpDownT131.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDownT131.myB = 0
        Me.NumericUpDownT131.myDimValue = 1
        Me.NumericUpDownT131.myEnabled = True
        Me.NumericUpDownT131.myOffset = 0
        Me.NumericUpDownT131.myP = 0
        Me.NumericUpDownT131.Name = "NumericUpDownT131"
        Me.NumericUpDownT131.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT131.TabIndex = 1116
        Me.NumericUpDownT131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT131, "24.26")
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label705)
        Me.GroupBox13.Controls.Add(Me.Label706)
        Me.GroupBox13.Controls.Add(Me.Label707)
        Me.GroupBox13.Controls.Add(Me.Label708)
        Me.GroupBox13.Controls.Add(Me.Label709)
        Me.GroupBox13.Controls.Add(Me.Label710)
        Me.GroupBox13.Controls.Add(Me.Label711)
        Me.GroupBox13.Controls.Add(Me.Label712)
        Me.GroupBox13.Controls.Add(Me.Label713)
        Me.GroupBox13.Controls.Add(Me.NumericUpDownT135)
        Me.GroupBox13.Controls.Add(Me.NumericUpDownT136)
        Me.GroupBox13.Controls.Add(Me.NumericUpDownT138)
        Me.GroupBox13.Controls.Add(Me.NumericUpDownT139)
        Me.GroupBox13.Controls.Add(Me.NumericUpDownT140)
        Me.GroupBox13.Controls.Add(Me.NumericUpDownT141)
        Me.GroupBox13.Controls.Add(Me.NumericUpDownT142)
        Me.GroupBox13.Controls.Add(Me.NumericUpDownT143)
        Me.GroupBox13.Controls.Add(Me.NumericUpDownT144)
        Me.GroupBox13.Location = New System.Drawing.Point(565, 20)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(265, 455)
        Me.GroupBox13.TabIndex = 1081
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Tag = "563"
        Me.GroupBox13.Text = "ESPANSIONE 2"
        '
        'Label705
        '
        Me.Label705.AutoEllipsis = True
        Me.Label705.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label705.ForeColor = System.Drawing.Color.Black
        Me.Label705.Location = New System.Drawing.Point(15, 285)
        Me.Label705.Name = "Label705"
        Me.Label705.Size = New System.Drawing.Size(40, 15)
        Me.Label705.TabIndex = 1134
        Me.Label705.Tag = ""
        Me.Label705.Text = "V3B"
        Me.Label705.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label705, "24.25")
        '
        'Label706
        '
        Me.Label706.AutoEllipsis = True
        Me.Label706.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label706.ForeColor = System.Drawing.Color.Black
        Me.Label706.Location = New System.Drawing.Point(15, 254)
        Me.Label706.Name = "Label706"
        Me.Label706.Size = New System.Drawing.Size(40, 15)
        Me.Label706.TabIndex = 1133
        Me.Label706.Tag = ""
        Me.Label706.Text = "V3A"
        Me.Label706.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label706, "24.24")
        '
        'Label707
        '
        Me.Label707.AutoEllipsis = True
        Me.Label707.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label707.ForeColor = System.Drawing.Color.Black
        Me.Label707.Location = New System.Drawing.Point(15, 223)
        Me.Label707.Name = "Label707"
        Me.Label707.Size = New System.Drawing.Size(40, 15)
        Me.Label707.TabIndex = 1132
        Me.Label707.Tag = ""
        Me.Label707.Text = "V2B"
        Me.Label707.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label707, "24.23")
        '
        'Label708
        '
        Me.Label708.AutoEllipsis = True
        Me.Label708.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label708.ForeColor = System.Drawing.Color.Black
        Me.Label708.Location = New System.Drawing.Point(15, 37)
        Me.Label708.Name = "Label708"
        Me.Label708.Size = New System.Drawing.Size(40, 15)
        Me.Label708.TabIndex = 1126
        Me.Label708.Tag = ""
        Me.Label708.Text = "OC1"
        Me.Label708.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label708, "24.17")
        '
        'Label709
        '
        Me.Label709.AutoEllipsis = True
        Me.Label709.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label709.ForeColor = System.Drawing.Color.Black
        Me.Label709.Location = New System.Drawing.Point(15, 192)
        Me.Label709.Name = "Label709"
        Me.Label709.Size = New System.Drawing.Size(40, 15)
        Me.Label709.TabIndex = 1131
        Me.Label709.Tag = ""
        Me.Label709.Text = "V2A"
        Me.Label709.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label709, "24.22")
        '
        'Label710
        '
        Me.Label710.AutoEllipsis = True
        Me.Label710.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label710.ForeColor = System.Drawing.Color.Black
        Me.Label710.Location = New System.Drawing.Point(15, 68)
        Me.Label710.Name = "Label710"
        Me.Label710.Size = New System.Drawing.Size(40, 15)
        Me.Label710.TabIndex = 1127
        Me.Label710.Tag = ""
        Me.Label710.Text = "OC2"
        Me.Label710.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label710, "24.18")
        '
        'Label711
        '
        Me.Label711.AutoEllipsis = True
        Me.Label711.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label711.ForeColor = System.Drawing.Color.Black
        Me.Label711.Location = New System.Drawing.Point(15, 161)
        Me.Label711.Name = "Label711"
        Me.Label711.Size = New System.Drawing.Size(40, 15)
        Me.Label711.TabIndex = 1130
        Me.Label711.Tag = ""
        Me.Label711.Text = "V1B"
        Me.Label711.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label711, "24.21")
        '
        'Label712
        '
        Me.Label712.AutoEllipsis = True
        Me.Label712.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label712.ForeColor = System.Drawing.Color.Black
        Me.Label712.Location = New System.Drawing.Point(15, 99)
        Me.Label712.Name = "Label712"
        Me.Label712.Size = New System.Drawing.Size(40, 15)
        Me.Label712.TabIndex = 1128
        Me.Label712.Tag = ""
        Me.Label712.Text = "OT1"
        Me.Label712.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label712, "24.19")
        '
        'Label713
        '
        Me.Label713.AutoEllipsis = True
        Me.Label713.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label713.ForeColor = System.Drawing.Color.Black
        Me.Label713.Location = New System.Drawing.Point(15, 130)
        Me.Label713.Name = "Label713"
        Me.Label713.Size = New System.Drawing.Size(40, 15)
        Me.Label713.TabIndex = 1129
        Me.Label713.Tag = ""
        Me.Label713.Text = "V1A"
        Me.Label713.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label713, "24.20")
        '
        'NumericUpDownT135
        '
        Me.NumericUpDownT135.AccessibleDescription = ""
        Me.NumericUpDownT135.AccessibleName = ""
        Me.NumericUpDownT135.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT135.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT135.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT135.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT135.ItemsCP = New String() {"0=OFF", "1=Reset HMI", "2=Deareator feed valve"}
        Me.NumericUpDownT135.Livello = 1
        Me.NumericUpDownT135.Location = New System.Drawing.Point(55, 282)
        Me.NumericUpDownT135.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT135.myB = 0
        Me.NumericUpDownT135.myDimValue = 1
        Me.NumericUpDownT135.myEnabled = True
        Me.NumericUpDownT135.myOffset = 0
        Me.NumericUpDownT135.myP = 0
        Me.NumericUpDownT135.Name = "NumericUpDownT135"
        Me.NumericUpDownT135.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT135.TabIndex = 1125
        Me.NumericUpDownT135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT135, "24.25")
        '
        'NumericUpDownT136
        '
        Me.NumericUpDownT136.AccessibleDescription = ""
        Me.NumericUpDownT136.AccessibleName = ""
        Me.NumericUpDownT136.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT136.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT136.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT136.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT136.ItemsCP = New String() {"0=OFF", "1=Anti flooding valve ", "2=Deareator feed valve"}
        Me.NumericUpDownT136.Livello = 1
        Me.NumericUpDownT136.Location = New System.Drawing.Point(55, 251)
        Me.NumericUpDownT136.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT136.myB = 0
        Me.NumericUpDownT136.myDimValue = 1
        Me.NumericUpDownT136.myEnabled = True
        Me.NumericUpDownT136.myOffset = 0
        Me.NumericUpDownT136.myP = 0
        Me.NumericUpDownT136.Name = "NumericUpDownT136"
        Me.NumericUpDownT136.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT136.TabIndex = 1124
        Me.NumericUpDownT136.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT136, "24.24")
        '
        'NumericUpDownT138
        '
        Me.NumericUpDownT138.AccessibleDescription = ""
        Me.NumericUpDownT138.AccessibleName = ""
        Me.NumericUpDownT138.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT138.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT138.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT138.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT138.ItemsCP = New String() {"0=OFF", "1=Steam valve close control"}
        Me.NumericUpDownT138.Livello = 1
        Me.NumericUpDownT138.Location = New System.Drawing.Point(55, 189)
        Me.NumericUpDownT138.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT138.myB = 0
        Me.NumericUpDownT138.myDimValue = 1
        Me.NumericUpDownT138.myEnabled = True
        Me.NumericUpDownT138.myOffset = 0
        Me.NumericUpDownT138.myP = 0
        Me.NumericUpDownT138.Name = "NumericUpDownT138"
        Me.NumericUpDownT138.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT138.TabIndex = 1122
        Me.NumericUpDownT138.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT138, "24.22")
        '
        'NumericUpDownT139
        '
        Me.NumericUpDownT139.AccessibleDescription = ""
        Me.NumericUpDownT139.AccessibleName = ""
        Me.NumericUpDownT139.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT139.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT139.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT139.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT139.ItemsCP = New String() {"0=OFF", "1=Steam valve open control"}
        Me.NumericUpDownT139.Livello = 1
        Me.NumericUpDownT139.Location = New System.Drawing.Point(55, 158)
        Me.NumericUpDownT139.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT139.myB = 0
        Me.NumericUpDownT139.myDimValue = 1
        Me.NumericUpDownT139.myEnabled = True
        Me.NumericUpDownT139.myOffset = 0
        Me.NumericUpDownT139.myP = 0
        Me.NumericUpDownT139.Name = "NumericUpDownT139"
        Me.NumericUpDownT139.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT139.TabIndex = 1121
        Me.NumericUpDownT139.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT139, "24.21")
        '
        'NumericUpDownT140
        '
        Me.NumericUpDownT140.AccessibleDescription = ""
        Me.NumericUpDownT140.AccessibleName = ""
        Me.NumericUpDownT140.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT140.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT140.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT140.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT140.ItemsCP = New String() {"0=OFF", "1=O2 Sensor flushing", "2=Steam valve close control"}
        Me.NumericUpDownT140.Livello = 1
        Me.NumericUpDownT140.Location = New System.Drawing.Point(55, 127)
        Me.NumericUpDownT140.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT140.myB = 0
        Me.NumericUpDownT140.myDimValue = 1
        Me.NumericUpDownT140.myEnabled = True
        Me.NumericUpDownT140.myOffset = 0
        Me.NumericUpDownT140.myP = 0
        Me.NumericUpDownT140.Name = "NumericUpDownT140"
        Me.NumericUpDownT140.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT140.TabIndex = 1120
        Me.NumericUpDownT140.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT140, "24.20")
        '
        'NumericUpDownT141
        '
        Me.NumericUpDownT141.AccessibleDescription = ""
        Me.NumericUpDownT141.AccessibleName = ""
        Me.NumericUpDownT141.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT141.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT141.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT141.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT141.ItemsCP = New String() {"0=OFF", "1=Steam valve control", "2=Steam valve modulation", "3=Deoxygenating dosage "}
        Me.NumericUpDownT141.Livello = 1
        Me.NumericUpDownT141.Location = New System.Drawing.Point(55, 96)
        Me.NumericUpDownT141.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDownT141.myB = 0
        Me.NumericUpDownT141.myDimValue = 1
        Me.NumericUpDownT141.myEnabled = True
        Me.NumericUpDownT141.myOffset = 0
        Me.NumericUpDownT141.myP = 0
        Me.NumericUpDownT141.Name = "NumericUpDownT141"
        Me.NumericUpDownT141.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT141.TabIndex = 1119
        Me.NumericUpDownT141.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT141, "24.19")
        '
        'NumericUpDownT142
        '
        Me.NumericUpDownT142.AccessibleDescription = ""
        Me.NumericUpDownT142.AccessibleName = ""
        Me.NumericUpDownT142.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT142.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT142.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT142.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT142.ItemsCP = New String() {"0=OFF", "1=Steam valve open control"}
        Me.NumericUpDownT142.Livello = 1
        Me.NumericUpDownT142.Location = New System.Drawing.Point(55, 220)
        Me.NumericUpDownT142.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT142.myB = 0
        Me.NumericUpDownT142.myDimValue = 1
        Me.NumericUpDownT142.myEnabled = True
        Me.NumericUpDownT142.myOffset = 0
        Me.NumericUpDownT142.myP = 0
        Me.NumericUpDownT142.Name = "NumericUpDownT142"
        Me.NumericUpDownT142.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT142.TabIndex = 1118
        Me.NumericUpDownT142.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT142, "24.23")
        '
        'NumericUpDownT143
        '
        Me.NumericUpDownT143.AccessibleDescription = ""
        Me.NumericUpDownT143.AccessibleName = ""
        Me.NumericUpDownT143.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT143.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT143.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT143.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT143.ItemsCP = New String() {"0=OFF", "1=O2 Feedback Valve ", "2=O2 Feedback Fan", "3=Boiler pressure", "4=Water level ", "5=Steam valve modulation ", "6=Steam valve control ", "7=Deoxygenating dosage "}
        Me.NumericUpDownT143.Livello = 1
        Me.NumericUpDownT143.Location = New System.Drawing.Point(55, 65)
        Me.NumericUpDownT143.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDownT143.myB = 0
        Me.NumericUpDownT143.myDimValue = 1
        Me.NumericUpDownT143.myEnabled = True
        Me.NumericUpDownT143.myOffset = 0
        Me.NumericUpDownT143.myP = 0
        Me.NumericUpDownT143.Name = "NumericUpDownT143"
        Me.NumericUpDownT143.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT143.TabIndex = 1117
        Me.NumericUpDownT143.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT143, "24.18")
        '
        'NumericUpDownT144
        '
        Me.NumericUpDownT144.AccessibleDescription = ""
        Me.NumericUpDownT144.AccessibleName = ""
        Me.NumericUpDownT144.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT144.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT144.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT144.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT144.ItemsCP = New String() {"0=OFF", "1=Deoxygenating dosage", "2=Steam valve control", "3=Steam valve modulation", "4=Boiler pressure", "5=Water level"}
        Me.NumericUpDownT144.Livello = 1
        Me.NumericUpDownT144.Location = New System.Drawing.Point(55, 34)
        Me.NumericUpDownT144.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownT144.myB = 0
        Me.NumericUpDownT144.myDimValue = 1
        Me.NumericUpDownT144.myEnabled = True
        Me.NumericUpDownT144.myOffset = 0
        Me.NumericUpDownT144.myP = 0
        Me.NumericUpDownT144.Name = "NumericUpDownT144"
        Me.NumericUpDownT144.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT144.TabIndex = 1116
        Me.NumericUpDownT144.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT144, "24.17")
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.NumericUpDownT148)
        Me.GroupBox14.Controls.Add(Me.NumericUpDownT149)
        Me.GroupBox14.Controls.Add(Me.NumericUpDownT151)
        Me.GroupBox14.Controls.Add(Me.NumericUpDownT152)
        Me.GroupBox14.Controls.Add(Me.NumericUpDownT153)
        Me.GroupBox14.Controls.Add(Me.NumericUpDownT154)
        Me.GroupBox14.Controls.Add(Me.NumericUpDownT155)
        Me.GroupBox14.Controls.Add(Me.NumericUpDownT156)
        Me.GroupBox14.Controls.Add(Me.NumericUpDownT157)
        Me.GroupBox14.Controls.Add(Me.Label735)
        Me.GroupBox14.Controls.Add(Me.Label736)
        Me.GroupBox14.Controls.Add(Me.Label737)
        Me.GroupBox14.Controls.Add(Me.Label738)
        Me.GroupBox14.Controls.Add(Me.Label739)
        Me.GroupBox14.Controls.Add(Me.Label740)
        Me.GroupBox14.Controls.Add(Me.Label741)
        Me.GroupBox14.Controls.Add(Me.Label742)
        Me.GroupBox14.Controls.Add(Me.Label743)
        Me.GroupBox14.Location = New System.Drawing.Point(290, 20)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(265, 455)
        Me.GroupBox14.TabIndex = 1080
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Tag = "562"
        Me.GroupBox14.Text = "ESPANSIONE 1"
        '
        'NumericUpDownT148
        '
        Me.NumericUpDownT148.AccessibleDescription = ""
        Me.NumericUpDownT148.AccessibleName = ""
        Me.NumericUpDownT148.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT148.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT148.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT148.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT148.ItemsCP = New String() {"0=OFF", "1=ECX Pump start", "2=Reset HMI", "3=Deareator feed valve"}
        Me.NumericUpDownT148.Livello = 1
        Me.NumericUpDownT148.Location = New System.Drawing.Point(55, 282)
        Me.NumericUpDownT148.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDownT148.myB = 0
        Me.NumericUpDownT148.myDimValue = 1
        Me.NumericUpDownT148.myEnabled = True
        Me.NumericUpDownT148.myOffset = 0
        Me.NumericUpDownT148.myP = 0
        Me.NumericUpDownT148.Name = "NumericUpDownT148"
        Me.NumericUpDownT148.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT148.TabIndex = 1099
        Me.NumericUpDownT148.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT148, "24.16")
        '
        'NumericUpDownT149
        '
        Me.NumericUpDownT149.AccessibleDescription = ""
        Me.NumericUpDownT149.AccessibleName = ""
        Me.NumericUpDownT149.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT149.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT149.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT149.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT149.ItemsCP = New String() {"0=OFF", "1=Anti flooding valve ", "2=Exemption Time Expired", "3=Reset HMI", "4=Deareator feed valve"}
        Me.NumericUpDownT149.Livello = 1
        Me.NumericUpDownT149.Location = New System.Drawing.Point(55, 251)
        Me.NumericUpDownT149.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDownT149.myB = 0
        Me.NumericUpDownT149.myDimValue = 1
        Me.NumericUpDownT149.myEnabled = True
        Me.NumericUpDownT149.myOffset = 0
        Me.NumericUpDownT149.myP = 0
        Me.NumericUpDownT149.Name = "NumericUpDownT149"
        Me.NumericUpDownT149.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT149.TabIndex = 1098
        Me.NumericUpDownT149.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT149, "24.15")
        Me.NumericUpDownT149.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownT151
        '
        Me.NumericUpDownT151.AccessibleDescription = ""
        Me.NumericUpDownT151.AccessibleName = ""
        Me.NumericUpDownT151.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT151.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT151.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT151.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT151.ItemsCP = New String() {"0=OFF", "1=TDS Valve"}
        Me.NumericUpDownT151.Livello = 1
        Me.NumericUpDownT151.Location = New System.Drawing.Point(55, 189)
        Me.NumericUpDownT151.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT151.myB = 0
        Me.NumericUpDownT151.myDimValue = 1
        Me.NumericUpDownT151.myEnabled = True
        Me.NumericUpDownT151.myOffset = 0
        Me.NumericUpDownT151.myP = 0
        Me.NumericUpDownT151.Name = "NumericUpDownT151"
        Me.NumericUpDownT151.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT151.TabIndex = 1096
        Me.NumericUpDownT151.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT151, "24.13")
        '
        'NumericUpDownT152
        '
        Me.NumericUpDownT152.AccessibleDescription = ""
        Me.NumericUpDownT152.AccessibleName = ""
        Me.NumericUpDownT152.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT152.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT152.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT152.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT152.ItemsCP = New String() {"0=OFF", "1=Pump 2 start"}
        Me.NumericUpDownT152.Livello = 1
        Me.NumericUpDownT152.Location = New System.Drawing.Point(55, 158)
        Me.NumericUpDownT152.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT152.myB = 0
        Me.NumericUpDownT152.myDimValue = 1
        Me.NumericUpDownT152.myEnabled = True
        Me.NumericUpDownT152.myOffset = 0
        Me.NumericUpDownT152.myP = 0
        Me.NumericUpDownT152.Name = "NumericUpDownT152"
        Me.NumericUpDownT152.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT152.TabIndex = 1095
        Me.NumericUpDownT152.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT152, "24.12")
        Me.NumericUpDownT152.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownT153
        '
        Me.NumericUpDownT153.AccessibleDescription = ""
        Me.NumericUpDownT153.AccessibleName = ""
        Me.NumericUpDownT153.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT153.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT153.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT153.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT153.ItemsCP = New String() {"0=OFF", "1=Pump 1 start"}
        Me.NumericUpDownT153.Livello = 1
        Me.NumericUpDownT153.Location = New System.Drawing.Point(55, 127)
        Me.NumericUpDownT153.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT153.myB = 0
        Me.NumericUpDownT153.myDimValue = 1
        Me.NumericUpDownT153.myEnabled = True
        Me.NumericUpDownT153.myOffset = 0
        Me.NumericUpDownT153.myP = 0
        Me.NumericUpDownT153.Name = "NumericUpDownT153"
        Me.NumericUpDownT153.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT153.TabIndex = 1094
        Me.NumericUpDownT153.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT153, "24.11")
        Me.NumericUpDownT153.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownT154
        '
        Me.NumericUpDownT154.AccessibleDescription = ""
        Me.NumericUpDownT154.AccessibleName = ""
        Me.NumericUpDownT154.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT154.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT154.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT154.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT154.ItemsCP = New String() {"0=OFF", "1=Feed valve modulation", "2=Steam valve control", "3=Steam valve modulation"}
        Me.NumericUpDownT154.Livello = 1
        Me.NumericUpDownT154.Location = New System.Drawing.Point(55, 96)
        Me.NumericUpDownT154.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDownT154.myB = 0
        Me.NumericUpDownT154.myDimValue = 1
        Me.NumericUpDownT154.myEnabled = True
        Me.NumericUpDownT154.myOffset = 0
        Me.NumericUpDownT154.myP = 0
        Me.NumericUpDownT154.Name = "NumericUpDownT154"
        Me.NumericUpDownT154.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT154.TabIndex = 1093
        Me.NumericUpDownT154.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT154, "24.10")
        '
        'NumericUpDownT155
        '
        Me.NumericUpDownT155.AccessibleDescription = ""
        Me.NumericUpDownT155.AccessibleName = ""
        Me.NumericUpDownT155.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT155.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT155.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT155.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT155.ItemsCP = New String() {"0=OFF", "1=Acoustic alarm"}
        Me.NumericUpDownT155.Livello = 1
        Me.NumericUpDownT155.Location = New System.Drawing.Point(55, 220)
        Me.NumericUpDownT155.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT155.myB = 0
        Me.NumericUpDownT155.myDimValue = 1
        Me.NumericUpDownT155.myEnabled = True
        Me.NumericUpDownT155.myOffset = 0
        Me.NumericUpDownT155.myP = 0
        Me.NumericUpDownT155.Name = "NumericUpDownT155"
        Me.NumericUpDownT155.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT155.TabIndex = 1092
        Me.NumericUpDownT155.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT155, "24.14")
        Me.NumericUpDownT155.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownT156
        '
        Me.NumericUpDownT156.AccessibleDescription = ""
        Me.NumericUpDownT156.AccessibleName = ""
        Me.NumericUpDownT156.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT156.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT156.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT156.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT156.ItemsCP = New String() {"0=OFF", "1=Pump 2 modulation ", "2=Feed valve modulation"}
        Me.NumericUpDownT156.Livello = 1
        Me.NumericUpDownT156.Location = New System.Drawing.Point(55, 65)
        Me.NumericUpDownT156.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT156.myB = 0
        Me.NumericUpDownT156.myDimValue = 1
        Me.NumericUpDownT156.myEnabled = True
        Me.NumericUpDownT156.myOffset = 0
        Me.NumericUpDownT156.myP = 0
        Me.NumericUpDownT156.Name = "NumericUpDownT156"
        Me.NumericUpDownT156.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT156.TabIndex = 1091
        Me.NumericUpDownT156.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT156, "24.09")
        Me.NumericUpDownT156.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownT157
        '
        Me.NumericUpDownT157.AccessibleDescription = ""
        Me.NumericUpDownT157.AccessibleName = ""
        Me.NumericUpDownT157.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT157.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT157.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT157.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT157.ItemsCP = New String() {"0=OFF", "1=Pump 1 modulation ", "2=Feed valve modulation", "3=Steam valve", "4=Steam valve modulation"}
        Me.NumericUpDownT157.Livello = 1
        Me.NumericUpDownT157.Location = New System.Drawing.Point(55, 34)
        Me.NumericUpDownT157.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDownT157.myB = 0
        Me.NumericUpDownT157.myDimValue = 1
        Me.NumericUpDownT157.myEnabled = True
        Me.NumericUpDownT157.myOffset = 0
        Me.NumericUpDownT157.myP = 0
        Me.NumericUpDownT157.Name = "NumericUpDownT157"
        Me.NumericUpDownT157.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT157.TabIndex = 1090
        Me.NumericUpDownT157.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    End Sub

End Class
