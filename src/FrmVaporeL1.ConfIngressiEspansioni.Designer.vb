Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'Label698
        '
        Me.Label698.Size = New System.Drawing.Size(40, 15)
        Me.Label698.TabIndex = 1108
        Me.Label698.Tag = ""
        Me.Label698.Text = "PT4"
        Me.Label698.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label698, "23.39")
        '
        'Label699
        '
        Me.Label699.AutoEllipsis = True
        Me.Label699.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label699.ForeColor = System.Drawing.Color.Black
        Me.Label699.Location = New System.Drawing.Point(10, 37)
        Me.Label699.Name = "Label699"
        Me.Label699.Size = New System.Drawing.Size(40, 15)
        Me.Label699.TabIndex = 1102
        Me.Label699.Tag = ""
        Me.Label699.Text = "IC1"
        Me.Label699.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label699, "23.33")
        '
        'Label700
        '
        Me.Label700.AutoEllipsis = True
        Me.Label700.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label700.ForeColor = System.Drawing.Color.Black
        Me.Label700.Location = New System.Drawing.Point(10, 192)
        Me.Label700.Name = "Label700"
        Me.Label700.Size = New System.Drawing.Size(40, 15)
        Me.Label700.TabIndex = 1107
        Me.Label700.Tag = ""
        Me.Label700.Text = "PT3"
        Me.Label700.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label700, "23.38")
        '
        'Label701
        '
        Me.Label701.AutoEllipsis = True
        Me.Label701.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label701.ForeColor = System.Drawing.Color.Black
        Me.Label701.Location = New System.Drawing.Point(10, 68)
        Me.Label701.Name = "Label701"
        Me.Label701.Size = New System.Drawing.Size(40, 15)
        Me.Label701.TabIndex = 1103
        Me.Label701.Tag = ""
        Me.Label701.Text = "IC2"
        Me.Label701.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label701, "23.34")
        '
        'Label702
        '
        Me.Label702.AutoEllipsis = True
        Me.Label702.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label702.ForeColor = System.Drawing.Color.Black
        Me.Label702.Location = New System.Drawing.Point(10, 161)
        Me.Label702.Name = "Label702"
        Me.Label702.Size = New System.Drawing.Size(40, 15)
        Me.Label702.TabIndex = 1106
        Me.Label702.Tag = ""
        Me.Label702.Text = "PT2"
        Me.Label702.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label702, "23.37")
        '
        'Label703
        '
        Me.Label703.AutoEllipsis = True
        Me.Label703.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label703.ForeColor = System.Drawing.Color.Black
        Me.Label703.Location = New System.Drawing.Point(10, 99)
        Me.Label703.Name = "Label703"
        Me.Label703.Size = New System.Drawing.Size(40, 15)
        Me.Label703.TabIndex = 1104
        Me.Label703.Tag = ""
        Me.Label703.Text = "IC3"
        Me.Label703.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label703, "23.35")
        '
        'Label704
        '
        Me.Label704.AutoEllipsis = True
        Me.Label704.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label704.ForeColor = System.Drawing.Color.Black
        Me.Label704.Location = New System.Drawing.Point(10, 130)
        Me.Label704.Name = "Label704"
        Me.Label704.Size = New System.Drawing.Size(40, 15)
        Me.Label704.TabIndex = 1105
        Me.Label704.Tag = ""
        Me.Label704.Text = "PT1"
        Me.Label704.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label704, "23.36")
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.NumericUpDownT94)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownT95)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownT96)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownT97)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownT98)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownT99)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownT100)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownT101)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownT102)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownT103)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownT104)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownT105)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownT106)
        Me.GroupBox9.Controls.Add(Me.Label672)
        Me.GroupBox9.Controls.Add(Me.Label673)
        Me.GroupBox9.Controls.Add(Me.Label674)
        Me.GroupBox9.Controls.Add(Me.Label675)
        Me.GroupBox9.Controls.Add(Me.Label676)
        Me.GroupBox9.Controls.Add(Me.Label677)
        Me.GroupBox9.Controls.Add(Me.Label678)
        Me.GroupBox9.Controls.Add(Me.Label679)
        Me.GroupBox9.Controls.Add(Me.Label680)
        Me.GroupBox9.Controls.Add(Me.Label681)
        Me.GroupBox9.Controls.Add(Me.Label682)
        Me.GroupBox9.Controls.Add(Me.Label683)
        Me.GroupBox9.Controls.Add(Me.Label691)
        Me.GroupBox9.Location = New System.Drawing.Point(565, 20)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(265, 455)
        Me.GroupBox9.TabIndex = 1077
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Tag = "563"
        Me.GroupBox9.Text = "ESPANSIONE 2"
        '
        'NumericUpDownT94
        '
        Me.NumericUpDownT94.AccessibleDescription = ""
        Me.NumericUpDownT94.AccessibleName = ""
        Me.NumericUpDownT94.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT94.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT94.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT94.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT94.ItemsCP = New String() {"0=OFF", "1=Consent from engine", "2=O2 alarm ", "3=CO alarm ", "4=ECX1 flue gas temp. "}
        Me.NumericUpDownT94.Livello = 1
        Me.NumericUpDownT94.Location = New System.Drawing.Point(60, 344)
        Me.NumericUpDownT94.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDownT94.myB = 0
        Me.NumericUpDownT94.myDimValue = 1
        Me.NumericUpDownT94.myEnabled = True
        Me.NumericUpDownT94.myOffset = 0
        Me.NumericUpDownT94.myP = 0
        Me.NumericUpDownT94.Name = "NumericUpDownT94"
        Me.NumericUpDownT94.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT94.TabIndex = 1127
        Me.NumericUpDownT94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT94, "23.30")
        '
        'NumericUpDownT95
        '
        Me.NumericUpDownT95.AccessibleDescription = ""
        Me.NumericUpDownT95.AccessibleName = ""
        Me.NumericUpDownT95.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT95.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT95.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT95.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT95.ItemsCP = New String() {"0=OFF", "1=No compressed air for WHB", "2=O2 alarm ", "3=CO alarm ", "4=Boiler flue gas temp. "}
        Me.NumericUpDownT95.Livello = 1
        Me.NumericUpDownT95.Location = New System.Drawing.Point(60, 313)
        Me.NumericUpDownT95.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDownT95.myB = 0
        Me.NumericUpDownT95.myDimValue = 1
        Me.NumericUpDownT95.myEnabled = True
        Me.NumericUpDownT95.myOffset = 0
        Me.NumericUpDownT95.myP = 0
        Me.NumericUpDownT95.Name = "NumericUpDownT95"
        Me.NumericUpDownT95.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT95.TabIndex = 1126
        Me.NumericUpDownT95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT95, "23.29")
        '
        'NumericUpDownT96
        '
        Me.NumericUpDownT96.AccessibleDescription = ""
        Me.NumericUpDownT96.AccessibleName = ""
        Me.NumericUpDownT96.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT96.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT96.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT96.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT96.ItemsCP = New String() {"0=OFF", "1=Steam valve enable", "2=ECX2 thermostat", "3=ECX2 water meter ", "4=Feed water meter ", "5=O2 alarm ", "6=CO alarm "}
        Me.NumericUpDownT96.Livello = 1
        Me.NumericUpDownT96.Location = New System.Drawing.Point(60, 282)
        Me.NumericUpDownT96.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDownT96.myB = 0
        Me.NumericUpDownT96.myDimValue = 1
        Me.NumericUpDownT96.myEnabled = True
        Me.NumericUpDownT96.myOffset = 0
        Me.NumericUpDownT96.myP = 0
        Me.NumericUpDownT96.Name = "NumericUpDownT96"
        Me.NumericUpDownT96.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT96.TabIndex = 1125
        Me.NumericUpDownT96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT96, "23.28")
        '
        'NumericUpDownT97
        '
        Me.NumericUpDownT97.AccessibleDescription = ""
        Me.NumericUpDownT97.AccessibleName = ""
        Me.NumericUpDownT97.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT97.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT97.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT97.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT97.ItemsCP = New String() {"0=OFF", "1=Reintegration water temperature", "2=ECX2 Low pressure alarm", "3=O2 alarm ", "4=CO alarm ", "5=ECX2 water outlet temp. "}
        Me.NumericUpDownT97.Livello = 1
        Me.NumericUpDownT97.Location = New System.Drawing.Point(60, 251)
        Me.NumericUpDownT97.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownT97.myB = 0
        Me.NumericUpDownT97.myDimValue = 1
        Me.NumericUpDownT97.myEnabled = True
        Me.NumericUpDownT97.myOffset = 0
        Me.NumericUpDownT97.myP = 0
        Me.NumericUpDownT97.Name = "NumericUpDownT97"
        Me.NumericUpDownT97.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT97.TabIndex = 1124
        Me.NumericUpDownT97.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT97, "23.27")
        '
        'NumericUpDownT98
        '
        Me.NumericUpDownT98.AccessibleDescription = ""
        Me.NumericUpDownT98.AccessibleName = ""
        Me.NumericUpDownT98.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT98.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT98.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT98.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT98.ItemsCP = New String() {"0=OFF", "1=Feed water meter", "2=ECX2 safety thermostat", "3=Explosion sensor", "4=Steam meter ", "5=O2 alarm ", "6=CO alarm ", "7=WHB flue gas inlet temp. "}
        Me.NumericUpDownT98.Livello = 1
        Me.NumericUpDownT98.Location = New System.Drawing.Point(60, 375)
        Me.NumericUpDownT98.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDownT98.myB = 0
        Me.NumericUpDownT98.myDimValue = 1
        Me.NumericUpDownT98.myEnabled = True
        Me.NumericUpDownT98.myOffset = 0
        Me.NumericUpDownT98.myP = 0
        Me.NumericUpDownT98.Name = "NumericUpDownT98"
        Me.NumericUpDownT98.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT98.TabIndex = 1123
        Me.NumericUpDownT98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT98, "23.31")
        '
        'NumericUpDownT99
        '
        Me.NumericUpDownT99.AccessibleDescription = ""
        Me.NumericUpDownT99.AccessibleName = ""
        Me.NumericUpDownT99.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT99.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT99.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT99.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT99.ItemsCP = New String() {"0=OFF", "1=ECX Safety valve alarm", "2=Limit switch off steam valve", "3=Feed water meter ", "4=O2 alarm ", "5=CO alarm "}
        Me.NumericUpDownT99.Livello = 1
        Me.NumericUpDownT99.Location = New System.Drawing.Point(60, 189)
        Me.NumericUpDownT99.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownT99.myB = 0
        Me.NumericUpDownT99.myDimValue = 1
        Me.NumericUpDownT99.myEnabled = True
        Me.NumericUpDownT99.myOffset = 0
        Me.NumericUpDownT99.myP = 0
        Me.NumericUpDownT99.Name = "NumericUpDownT99"
        Me.NumericUpDownT99.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT99.TabIndex = 1122
        Me.NumericUpDownT99.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT99, "23.25")
        '
        'NumericUpDownT100
        '
        Me.NumericUpDownT100.AccessibleDescription = ""
        Me.NumericUpDownT100.AccessibleName = ""
        Me.NumericUpDownT100.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT100.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT100.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT100.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT100.ItemsCP = New String() {"0=OFF", "1=Gas train alarm", "2=Flue gas bypass amper fault", "3=Limit switch on steam valve", "4=O2 alarm ", "5=CO alarm ", "6=ECX1 water outlet temp. "}
        Me.NumericUpDownT100.Livello = 1
        Me.NumericUpDownT100.Location = New System.Drawing.Point(60, 158)
        Me.NumericUpDownT100.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDownT100.myB = 0
        Me.NumericUpDownT100.myDimValue = 1
        Me.NumericUpDownT100.myEnabled = True
        Me.NumericUpDownT100.myOffset = 0
        Me.NumericUpDownT100.myP = 0
        Me.NumericUpDownT100.Name = "NumericUpDownT100"
        Me.NumericUpDownT100.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT100.TabIndex = 1121
        Me.NumericUpDownT100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT100, "23.24")
        '
        'NumericUpDownT101
        '
        Me.NumericUpDownT101.AccessibleDescription = ""
        Me.NumericUpDownT101.AccessibleName = ""
        Me.NumericUpDownT101.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT101.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT101.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT101.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT101.ItemsCP = New String() {"0=OFF", "1=Room temperature", "2=WHB flue gas damper fault", "3=L1-L2 setpoint switching", "4=Explosion sensor", "5=Anti flooding valve", "6=Feed water temp. ", "7=O2 alarm ", "8=CO alarm "}
        Me.NumericUpDownT101.Livello = 1
        Me.NumericUpDownT101.Location = New System.Drawing.Point(60, 127)
        Me.NumericUpDownT101.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDownT101.myB = 0
        Me.NumericUpDownT101.myDimValue = 1
        Me.NumericUpDownT101.myEnabled = True
        Me.NumericUpDownT101.myOffset = 0
        Me.NumericUpDownT101.myP = 0
        Me.NumericUpDownT101.Name = "NumericUpDownT101"
        Me.NumericUpDownT101.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT101.TabIndex = 1120
        Me.NumericUpDownT101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT101, "23.23")
        '
        'NumericUpDownT102
        '
        Me.NumericUpDownT102.AccessibleDescription = ""
        Me.NumericUpDownT102.AccessibleName = ""
        Me.NumericUpDownT102.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT102.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT102.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT102.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT102.ItemsCP = New String() {"0=OFF", "1=Pump pressure sensor", "2=O2 sensor", "3=Feed valve feedback", "4=CO sensor", "5=gas pressure", "6=deg level", "7=Feed water meter "}
        Me.NumericUpDownT102.Livello = 1
        Me.NumericUpDownT102.Location = New System.Drawing.Point(60, 96)
        Me.NumericUpDownT102.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDownT102.myB = 0
        Me.NumericUpDownT102.myDimValue = 1
        Me.NumericUpDownT102.myEnabled = True
        Me.NumericUpDownT102.myOffset = 0
        Me.NumericUpDownT102.myP = 0
        Me.NumericUpDownT102.Name = "NumericUpDownT102"
        Me.NumericUpDownT102.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT102.TabIndex = 1119
        Me.NumericUpDownT102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT102, "23.22")
        '
        'NumericUpDownT103
        '
        Me.NumericUpDownT103.AccessibleDescription = ""
        Me.NumericUpDownT103.AccessibleName = ""
        Me.NumericUpDownT103.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT103.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT103.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT103.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT103.ItemsCP = New String() {"0=OFF", "1=Bi-Fuel ", "2=ECV fan alarm", "3=Engine safety disabled", "4=O2 alarm ", "5=CO alarm ", "6=ECX2 water inlet temp. "}
        Me.NumericUpDownT103.Livello = 1
        Me.NumericUpDownT103.Location = New System.Drawing.Point(60, 220)
        Me.NumericUpDownT103.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDownT103.myB = 0
        Me.NumericUpDownT103.myDimValue = 1
        Me.NumericUpDownT103.myEnabled = True
        Me.NumericUpDownT103.myOffset = 0
        Me.NumericUpDownT103.myP = 0
        Me.NumericUpDownT103.Name = "NumericUpDownT103"
        Me.NumericUpDownT103.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT103.TabIndex = 1118
        Me.NumericUpDownT103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT103, "23.26")
        '
        'NumericUpDownT104
        '
        Me.NumericUpDownT104.AccessibleDescription = ""
        Me.NumericUpDownT104.AccessibleName = ""
        Me.NumericUpDownT104.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT104.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT104.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT104.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT104.ItemsCP = New String() {"0=OFF", "1=Cascade pressure sensor", "2=Combustion control valve feedback", "3=Steam valve feedback", "4=Feed valve feedback", "5=CO sensor", "6=gas pressure", "7=deg level", "8=Pressure setpoint", "9=O2 sensor ", "10=Gas meter "}
        Me.NumericUpDownT104.Livello = 1
        Me.NumericUpDownT104.Location = New System.Drawing.Point(60, 65)
        Me.NumericUpDownT104.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownT104.myB = 0
        Me.NumericUpDownT104.myDimValue = 1
        Me.NumericUpDownT104.myEnabled = True
        Me.NumericUpDownT104.myOffset = 0
        Me.NumericUpDownT104.myP = 0
        Me.NumericUpDownT104.Name = "NumericUpDownT104"
        Me.NumericUpDownT104.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT104.TabIndex = 1117
        Me.NumericUpDownT104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT104, "23.21")
        '
        'NumericUpDownT105
        '
        Me.NumericUpDownT105.AccessibleDescription = ""
        Me.NumericUpDownT105.AccessibleName = ""
        Me.NumericUpDownT105.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT105.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT105.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT105.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT105.ItemsCP = New String() {"0=OFF", "1=Steam pressure ", "2=Feedback valvola controllo combustione", "3=Sonda durezza", "4=Feed valve feedback", "5=CO sensor", "6=gas pressure", "7=deg level", "8=Pressure setpoint", "9=O2 sensor ", "10=Steam meter "}
        Me.NumericUpDownT105.Livello = 1
        Me.NumericUpDownT105.Location = New System.Drawing.Point(60, 34)
        Me.NumericUpDownT105.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownT105.myB = 0
        Me.NumericUpDownT105.myDimValue = 1
        Me.NumericUpDownT105.myEnabled = True
        Me.NumericUpDownT105.myOffset = 0
        Me.NumericUpDownT105.myP = 0
        Me.NumericUpDownT105.Name = "NumericUpDownT105"
        Me.NumericUpDownT105.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT105.TabIndex = 1116
        Me.NumericUpDownT105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT105, "23.20")
        '
        'NumericUpDownT106
        '
        Me.NumericUpDownT106.AccessibleDescription = ""
        Me.NumericUpDownT106.AccessibleName = ""
        Me.NumericUpDownT106.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT106.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT106.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT106.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT106.ItemsCP = New String() {"0=OFF", "1=Gas meter", "2=Other boiler purging", "3=O2 alarm ", "4=CO alarm ", "5=ECX2 flue gas outlet temp. "}
        Me.NumericUpDownT106.Livello = 1
        Me.NumericUpDownT106.Location = New System.Drawing.Point(60, 406)
        Me.NumericUpDownT106.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownT106.myB = 0
        Me.NumericUpDownT106.myDimValue = 1
        Me.NumericUpDownT106.myEnabled = True
        Me.NumericUpDownT106.myOffset = 0
        Me.NumericUpDownT106.myP = 0
        Me.NumericUpDownT106.Name = "NumericUpDownT106"
        Me.NumericUpDownT106.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT106.TabIndex = 1115
        Me.NumericUpDownT106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT106, "23.32")
        '
        'Label672
        '
        Me.Label672.AutoEllipsis = True
        Me.Label672.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label672.ForeColor = System.Drawing.Color.Black
        Me.Label672.Location = New System.Drawing.Point(10, 409)
        Me.Label672.Name = "Label672"
        Me.Label672.Size = New System.Drawing.Size(40, 15)
        Me.Label672.TabIndex = 1114
        Me.Label672.Tag = ""
        Me.Label672.Text = "PT10"
        Me.Label672.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label672, "23.32")
        '
        'Label673
        '
        Me.Label673.AutoEllipsis = True
        Me.Label673.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label673.ForeColor = System.Drawing.Color.Black
        Me.Label673.Location = New System.Drawing.Point(10, 378)
        Me.Label673.Name = "Label673"
        Me.Label673.Size = New System.Drawing.Size(40, 15)
        Me.Label673.TabIndex = 1113
        Me.Label673.Tag = ""
        Me.Label673.Text = "PT9"
        Me.Label673.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label673, "23.31")
        '
        'Label674
        '
        Me.Label674.AutoEllipsis = True
        Me.Label674.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label674.ForeColor = System.Drawing.Color.Black
        Me.Label674.Location = New System.Drawing.Point(10, 347)
        Me.Label674.Name = "Label674"
        Me.Label674.Size = New System.Drawing.Size(40, 15)
        Me.Label674.TabIndex = 1112
        Me.Label674.Tag = ""
        Me.Label674.Text = "PT8"
        Me.Label674.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label674, "23.30")
        '
        'Label675
        '
        Me.Label675.AutoEllipsis = True
        Me.Label675.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label675.ForeColor = System.Drawing.Color.Black
        Me.Label675.Location = New System.Drawing.Point(10, 316)
        Me.Label675.Name = "Label675"
        Me.Label675.Size = New System.Drawing.Size(40, 15)
        Me.Label675.TabIndex = 1111
        Me.Label675.Tag = ""
        Me.Label675.Text = "PT7"
        Me.Label675.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label675, "23.29")
        '
        'Label676
        '
        Me.Label676.AutoEllipsis = True
        Me.Label676.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label676.ForeColor = System.Drawing.Color.Black
        Me.Label676.Location = New System.Drawing.Point(10, 285)
        Me.Label676.Name = "Label676"
        Me.Label676.Size = New System.Drawing.Size(40, 15)
        Me.Label676.TabIndex = 1110
        Me.Label676.Tag = ""
        Me.Label676.Text = "PT6"
        Me.Label676.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label676, "23.28")
        '
        'Label677
        '
        Me.Label677.AutoEllipsis = True
        Me.Label677.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label677.ForeColor = System.Drawing.Color.Black
        Me.Label677.Location = New System.Drawing.Point(10, 254)
        Me.Label677.Name = "Label677"
        Me.Label677.Size = New System.Drawing.Size(40, 15)
        Me.Label677.TabIndex = 1109
        Me.Label677.Tag = ""
        Me.Label677.Text = "PT5"
        Me.Label677.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label677, "23.27")
        '
        'Label678
        '
        Me.Label678.AutoEllipsis = True
        Me.Label678.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label678.ForeColor = System.Drawing.Color.Black
        Me.Label678.Location = New System.Drawing.Point(10, 223)
        Me.Label678.Name = "Label678"
        Me.Label678.Size = New System.Drawing.Size(40, 15)
        Me.Label678.TabIndex = 1108
        Me.Label678.Tag = ""
        Me.Label678.Text = "PT4"
        Me.Label678.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label678, "23.26")
        '
        'Label679
        '
        Me.Label679.AutoEllipsis = True
        Me.Label679.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label679.ForeColor = System.Drawing.Color.Black
        Me.Label679.Location = New System.Drawing.Point(10, 37)
        Me.Label679.Name = "Label679"
        Me.Label679.Size = New System.Drawing.Size(40, 15)
        Me.Label679.TabIndex = 1102
        Me.Label679.Tag = ""
        Me.Label679.Text = "IC1"
        Me.Label679.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label679, "23.20")
        '
        'Label680
        '
        Me.Label680.AutoEllipsis = True
        Me.Label680.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label680.ForeColor = System.Drawing.Color.Black
        Me.Label680.Location = New System.Drawing.Point(10, 192)
        Me.Label680.Name = "Label680"
        Me.Label680.Size = New System.Drawing.Size(40, 15)
        Me.Label680.TabIndex = 1107
        Me.Label680.Tag = ""
        Me.Label680.Text = "PT3"
        Me.Label680.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label680, "23.25")
        '
        'Label681
        '
        Me.Label681.AutoEllipsis = True
        Me.Label681.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label681.ForeColor = System.Drawing.Color.Black
        Me.Label681.Location = New System.Drawing.Point(10, 68)
        Me.Label681.Name = "Label681"
        Me.Label681.Size = New System.Drawing.Size(40, 15)
        Me.Label681.TabIndex = 1103
        Me.Label681.Tag = ""
        Me.Label681.Text = "IC2"
        Me.Label681.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label681, "23.21")
        '
        'Label682
        '
        Me.Label682.AutoEllipsis = True
        Me.Label682.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label682.ForeColor = System.Drawing.Color.Black
        Me.Label682.Location = New System.Drawing.Point(10, 161)
        Me.Label682.Name = "Label682"
        Me.Label682.Size = New System.Drawing.Size(40, 15)
        Me.Label682.TabIndex = 1106
        Me.Label682.Tag = ""
        Me.Label682.Text = "PT2"
        Me.Label682.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label682, "23.24")
        '
        'Label683
        '
        Me.Label683.AutoEllipsis = True
        Me.Label683.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label683.ForeColor = System.Drawing.Color.Black
        Me.Label683.Location = New System.Drawing.Point(10, 99)
        Me.Label683.Name = "Label683"
        Me.Label683.Size = New System.Drawing.Size(40, 15)
        Me.Label683.TabIndex = 1104
        Me.Label683.Tag = ""
        Me.Label683.Text = "IC3"
        Me.Label683.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label683, "23.22")
        '
        'Label691
        '
        Me.Label691.AutoEllipsis = True
        Me.Label691.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label691.ForeColor = System.Drawing.Color.Black
        Me.Label691.Location = New System.Drawing.Point(10, 130)
        Me.Label691.Name = "Label691"
        Me.Label691.Size = New System.Drawing.Size(40, 15)
        Me.Label691.TabIndex = 1105
        Me.Label691.Tag = ""
        Me.Label691.Text = "PT1"
        Me.Label691.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label691, "23.23")
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.NumericUpDownT89)
        Me.GroupBox7.Controls.Add(Me.NumericUpDownT90)
        Me.GroupBox7.Controls.Add(Me.NumericUpDownT91)
        Me.GroupBox7.Controls.Add(Me.NumericUpDownT92)
        Me.GroupBox7.Controls.Add(Me.NumericUpDownT93)
        Me.GroupBox7.Controls.Add(Me.NumericUpDownT83)
        Me.GroupBox7.Controls.Add(Me.NumericUpDownT84)
        Me.GroupBox7.Controls.Add(Me.NumericUpDownT85)
        Me.GroupBox7.Controls.Add(Me.NumericUpDownT86)
        Me.GroupBox7.Controls.Add(Me.NumericUpDownT87)
        Me.GroupBox7.Controls.Add(Me.NumericUpDownT88)
        Me.GroupBox7.Controls.Add(Me.NumericUpDownT82)
        Me.GroupBox7.Controls.Add(Me.NumericUpDownT81)
        Me.GroupBox7.Controls.Add(Me.Label687)
        Me.GroupBox7.Controls.Add(Me.Label688)
        Me.GroupBox7.Controls.Add(Me.Label689)
        Me.GroupBox7.Controls.Add(Me.Label690)
        Me.GroupBox7.Controls.Add(Me.Label684)
        Me.GroupBox7.Controls.Add(Me.Label685)
        Me.GroupBox7.Controls.Add(Me.Label686)
        Me.GroupBox7.Controls.Add(Me.Label666)
        Me.GroupBox7.Controls.Add(Me.Label667)
        Me.GroupBox7.Controls.Add(Me.Label668)
        Me.GroupBox7.Controls.Add(Me.Label669)
        Me.GroupBox7.Controls.Add(Me.Label670)
        Me.GroupBox7.Controls.Add(Me.Label671)
        Me.GroupBox7.Location = New System.Drawing.Point(290, 20)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(265, 455)
        Me.GroupBox7.TabIndex = 1076
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Tag = "562"
        Me.GroupBox7.Text = "ESPANSIONE 1"
        '
        'NumericUpDownT89
        '
        Me.NumericUpDownT89.AccessibleDescription = ""
        Me.NumericUpDownT89.AccessibleName = ""
        Me.NumericUpDownT89.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT89.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT89.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT89.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT89.ItemsCP = New String() {"0=OFF", "1=Alarm reset"}
        Me.NumericUpDownT89.Livello = 1
        Me.NumericUpDownT89.Location = New System.Drawing.Point(60, 344)
        Me.NumericUpDownT89.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT89.myB = 0
        Me.NumericUpDownT89.myDimValue = 1
        Me.NumericUpDownT89.myEnabled = True
        Me.NumericUpDownT89.myOffset = 0
        Me.NumericUpDownT89.myP = 0
        Me.NumericUpDownT89.Name = "NumericUpDownT89"
        Me.NumericUpDownT89.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT89.TabIndex = 1101
        Me.NumericUpDownT89.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT89, "23.17")
        '
        'NumericUpDownT90
        '
        Me.NumericUpDownT90.AccessibleDescription = ""
        Me.NumericUpDownT90.AccessibleName = ""
        Me.NumericUpDownT90.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT90.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT90.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT90.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT90.ItemsCP = New String() {"0=OFF", "1=Deareator alarm ", "2=Water treatment alarm"}
        Me.NumericUpDownT90.Livello = 1
        Me.NumericUpDownT90.Location = New System.Drawing.Point(60, 313)
        Me.NumericUpDownT90.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT90.myB = 0
        Me.NumericUpDownT90.myDimValue = 1
        Me.NumericUpDownT90.myEnabled = True
        Me.NumericUpDownT90.myOffset = 0
        Me.NumericUpDownT90.myP = 0
        Me.NumericUpDownT90.Name = "NumericUpDownT90"
        Me.NumericUpDownT90.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT90.TabIndex = 1100
        Me.NumericUpDownT90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT90, "23.16")
        '
        'NumericUpDownT91
        '
        Me.NumericUpDownT91.AccessibleDescription = ""
        Me.NumericUpDownT91.AccessibleName = ""
        Me.NumericUpDownT91.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT91.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT91.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT91.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT91.ItemsCP = New String() {"0=OFF", "1=Pump 2 alarm"}
        Me.NumericUpDownT91.Livello = 1
        Me.NumericUpDownT91.Location = New System.Drawing.Point(60, 282)
        Me.NumericUpDownT91.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT91.myB = 0
        Me.NumericUpDownT91.myDimValue = 1
        Me.NumericUpDownT91.myEnabled = True
        Me.NumericUpDownT91.myOffset = 0
        Me.NumericUpDownT91.myP = 0
        Me.NumericUpDownT91.Name = "NumericUpDownT91"
        Me.NumericUpDownT91.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT91.TabIndex = 1099
        Me.NumericUpDownT91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT91, "23.15")
        '
        'NumericUpDownT92
        '
        Me.NumericUpDownT92.AccessibleDescription = ""
        Me.NumericUpDownT92.AccessibleName = ""
        Me.NumericUpDownT92.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT92.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT92.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT92.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT92.ItemsCP = New String() {"0=OFF", "1=Pump 1 alarm"}
        Me.NumericUpDownT92.Livello = 1
        Me.NumericUpDownT92.Location = New System.Drawing.Point(60, 251)
        Me.NumericUpDownT92.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT92.myB = 0
        Me.NumericUpDownT92.myDimValue = 1
        Me.NumericUpDownT92.myEnabled = True
        Me.NumericUpDownT92.myOffset = 0
        Me.NumericUpDownT92.myP = 0
        Me.NumericUpDownT92.Name = "NumericUpDownT92"
        Me.NumericUpDownT92.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT92.TabIndex = 1098
        Me.NumericUpDownT92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT92, "23.14")
        '
        'NumericUpDownT93
        '
        Me.NumericUpDownT93.AccessibleDescription = ""
        Me.NumericUpDownT93.AccessibleName = ""
        Me.NumericUpDownT93.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT93.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT93.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT93.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT93.ItemsCP = New String() {"0=OFF", "1=ECX1 Flue gas temperature", "2=Flue gas temp.", "3=Engine safety", "4=Explosion sensor", "5=No compressed air for WHB"}
        Me.NumericUpDownT93.Livello = 1
        Me.NumericUpDownT93.Location = New System.Drawing.Point(60, 375)
        Me.NumericUpDownT93.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownT93.myB = 0
        Me.NumericUpDownT93.myDimValue = 1
        Me.NumericUpDownT93.myEnabled = True
        Me.NumericUpDownT93.myOffset = 0
        Me.NumericUpDownT93.myP = 0
        Me.NumericUpDownT93.Name = "NumericUpDownT93"
        Me.NumericUpDownT93.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT93.TabIndex = 1097
        Me.NumericUpDownT93.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT93, "23.18")
        '
        'NumericUpDownT83
        '
        Me.NumericUpDownT83.AccessibleDescription = ""
        Me.NumericUpDownT83.AccessibleName = ""
        Me.NumericUpDownT83.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT83.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT83.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT83.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT83.ItemsCP = New String() {"0=OFF", "1=Power supply ready", "2=Room temperature"}
        Me.NumericUpDownT83.Livello = 1
        Me.NumericUpDownT83.Location = New System.Drawing.Point(60, 189)
        Me.NumericUpDownT83.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT83.myB = 0
        Me.NumericUpDownT83.myDimValue = 1
        Me.NumericUpDownT83.myEnabled = True
        Me.NumericUpDownT83.myOffset = 0
        Me.NumericUpDownT83.myP = 0
        Me.NumericUpDownT83.Name = "NumericUpDownT83"
        Me.NumericUpDownT83.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT83.TabIndex = 1096
        Me.NumericUpDownT83.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT83, "23.12")
        '
        'NumericUpDownT84
        '
        Me.NumericUpDownT84.AccessibleDescription = ""
        Me.NumericUpDownT84.AccessibleName = ""
        Me.NumericUpDownT84.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT84.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT84.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT84.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT84.ItemsCP = New String() {"0=OFF", "1=Boiler ready"}
        Me.NumericUpDownT84.Livello = 1
        Me.NumericUpDownT84.Location = New System.Drawing.Point(60, 158)
        Me.NumericUpDownT84.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT84.myB = 0
        Me.NumericUpDownT84.myDimValue = 1
        Me.NumericUpDownT84.myEnabled = True
        Me.NumericUpDownT84.myOffset = 0
        Me.NumericUpDownT84.myP = 0
        Me.NumericUpDownT84.Name = "NumericUpDownT84"
        Me.NumericUpDownT84.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT84.TabIndex = 1095
        Me.NumericUpDownT84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT84, "23.11")
        '
        'NumericUpDownT85
        '
        Me.NumericUpDownT85.AccessibleDescription = ""
        Me.NumericUpDownT85.AccessibleName = ""
        Me.NumericUpDownT85.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT85.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT85.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT85.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT85.ItemsCP = New String() {"0=OFF", "1=Pump start ", "2=Gas meter ", "3=Anti flooding valve ", "4=Gas train alarm ", "5=ECX Safety valve alarm ", "6=Water treatment alarm", "7=Reintegration water temperature", "8=Explosion sensor", "9=No compressed air for WHB", "10=ECX1 Flue gas temperature"}
        Me.NumericUpDownT85.Livello = 1
        Me.NumericUpDownT85.Location = New System.Drawing.Point(60, 127)
        Me.NumericUpDownT85.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownT85.myB = 0
        Me.NumericUpDownT85.myDimValue = 1
        Me.NumericUpDownT85.myEnabled = True
        Me.NumericUpDownT85.myOffset = 0
        Me.NumericUpDownT85.myP = 0
        Me.NumericUpDownT85.Name = "NumericUpDownT85"
        Me.NumericUpDownT85.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT85.TabIndex = 1094
        Me.NumericUpDownT85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT85, "23.10")
        '
        'NumericUpDownT86
        '
        Me.NumericUpDownT86.AccessibleDescription = ""
        Me.NumericUpDownT86.AccessibleName = ""
        Me.NumericUpDownT86.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT86.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT86.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT86.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT86.ItemsCP = New String() {"0=OFF", "1=TDS Sensor A", "2=TDS Sensor B", "3=Feed valve feedback", "4=CO sensor", "5=gas pressure", "6=deg level"}
        Me.NumericUpDownT86.Livello = 1
        Me.NumericUpDownT86.Location = New System.Drawing.Point(60, 96)
        Me.NumericUpDownT86.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDownT86.myB = 0
        Me.NumericUpDownT86.myDimValue = 1
        Me.NumericUpDownT86.myEnabled = True
        Me.NumericUpDownT86.myOffset = 0
        Me.NumericUpDownT86.myP = 0
        Me.NumericUpDownT86.Name = "NumericUpDownT86"
        Me.NumericUpDownT86.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT86.TabIndex = 1093
        Me.NumericUpDownT86.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT86, "23.09")
        '
        'NumericUpDownT87
        '
        Me.NumericUpDownT87.AccessibleDescription = ""
        Me.NumericUpDownT87.AccessibleName = ""
        Me.NumericUpDownT87.BackColor = System.Drawing.Color.White
    End Sub
End Class
