Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart41()
        Me.Label346.Size = New System.Drawing.Size(300, 13)
        Me.Label346.TabIndex = 1078
        Me.Label346.Tag = "265"
        Me.Label346.Text = "Burner Modulation Rate (%)"
        Me.ToolTipPar.SetToolTip(Me.Label346, "13.01")
        '
        'Label350
        '
        Me.Label350.AutoEllipsis = True
        Me.Label350.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label350.ForeColor = System.Drawing.Color.Black
        Me.Label350.Location = New System.Drawing.Point(26, 346)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(300, 13)
        Me.Label350.TabIndex = 1091
        Me.Label350.Tag = "278"
        Me.Label350.Text = "V3AE1 Dosing Pump"
        Me.ToolTipPar.SetToolTip(Me.Label350, "13.14")
        '
        'Label351
        '
        Me.Label351.AutoEllipsis = True
        Me.Label351.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label351.ForeColor = System.Drawing.Color.Black
        Me.Label351.Location = New System.Drawing.Point(26, 322)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(300, 13)
        Me.Label351.TabIndex = 1090
        Me.Label351.Tag = "277"
        Me.Label351.Text = "V2BE1 Acoustic Alarm"
        Me.ToolTipPar.SetToolTip(Me.Label351, "13.13")
        '
        'Label352
        '
        Me.Label352.AutoEllipsis = True
        Me.Label352.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label352.ForeColor = System.Drawing.Color.Black
        Me.Label352.Location = New System.Drawing.Point(26, 58)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(300, 13)
        Me.Label352.TabIndex = 1079
        Me.Label352.Tag = "266"
        Me.Label352.Text = "Pump 1 Modulation Rate (%) "
        Me.ToolTipPar.SetToolTip(Me.Label352, "13.02")
        '
        'Label357
        '
        Me.Label357.AutoEllipsis = True
        Me.Label357.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label357.ForeColor = System.Drawing.Color.Black
        Me.Label357.Location = New System.Drawing.Point(26, 370)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(300, 13)
        Me.Label357.TabIndex = 1092
        Me.Label357.Tag = "279"
        Me.Label357.Text = "V3BE1 Economizer Pump"
        Me.ToolTipPar.SetToolTip(Me.Label357, "13.15")
        '
        'Label359
        '
        Me.Label359.AutoEllipsis = True
        Me.Label359.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label359.ForeColor = System.Drawing.Color.Black
        Me.Label359.Location = New System.Drawing.Point(26, 298)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(300, 13)
        Me.Label359.TabIndex = 1089
        Me.Label359.Tag = "276"
        Me.Label359.Text = "V2AE1 TDS Valve"
        Me.ToolTipPar.SetToolTip(Me.Label359, "13.12")
        '
        'Label522
        '
        Me.Label522.AutoEllipsis = True
        Me.Label522.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label522.ForeColor = System.Drawing.Color.Black
        Me.Label522.Location = New System.Drawing.Point(26, 82)
        Me.Label522.Name = "Label522"
        Me.Label522.Size = New System.Drawing.Size(300, 13)
        Me.Label522.TabIndex = 1080
        Me.Label522.Tag = "267"
        Me.Label522.Text = "Pump 2 Modulation Rate (%) "
        Me.ToolTipPar.SetToolTip(Me.Label522, "13.03")
        '
        'Label529
        '
        Me.Label529.AutoEllipsis = True
        Me.Label529.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label529.ForeColor = System.Drawing.Color.Black
        Me.Label529.Location = New System.Drawing.Point(26, 274)
        Me.Label529.Name = "Label529"
        Me.Label529.Size = New System.Drawing.Size(300, 13)
        Me.Label529.TabIndex = 1088
        Me.Label529.Tag = "275"
        Me.Label529.Text = "V1BE1 Pump 2"
        Me.ToolTipPar.SetToolTip(Me.Label529, "13.11")
        '
        'Label530
        '
        Me.Label530.AutoEllipsis = True
        Me.Label530.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label530.ForeColor = System.Drawing.Color.Black
        Me.Label530.Location = New System.Drawing.Point(26, 106)
        Me.Label530.Name = "Label530"
        Me.Label530.Size = New System.Drawing.Size(300, 13)
        Me.Label530.TabIndex = 1081
        Me.Label530.Tag = "268"
        Me.Label530.Text = "Feed Valve Modulation Rate (%)"
        Me.ToolTipPar.SetToolTip(Me.Label530, "13.04")
        '
        'Label537
        '
        Me.Label537.AutoEllipsis = True
        Me.Label537.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label537.ForeColor = System.Drawing.Color.Black
        Me.Label537.Location = New System.Drawing.Point(26, 250)
        Me.Label537.Name = "Label537"
        Me.Label537.Size = New System.Drawing.Size(300, 13)
        Me.Label537.TabIndex = 1087
        Me.Label537.Tag = "274"
        Me.Label537.Text = "V1AE1 Pump 1"
        Me.ToolTipPar.SetToolTip(Me.Label537, "13.10")
        '
        'Label538
        '
        Me.Label538.AutoEllipsis = True
        Me.Label538.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label538.ForeColor = System.Drawing.Color.Black
        Me.Label538.Location = New System.Drawing.Point(26, 130)
        Me.Label538.Name = "Label538"
        Me.Label538.Size = New System.Drawing.Size(300, 13)
        Me.Label538.TabIndex = 1082
        Me.Label538.Tag = "269"
        Me.Label538.Text = "T1-T2 Burner Consent Status"
        Me.ToolTipPar.SetToolTip(Me.Label538, "13.05")
        '
        'Label545
        '
        Me.Label545.AutoEllipsis = True
        Me.Label545.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label545.ForeColor = System.Drawing.Color.Black
        Me.Label545.Location = New System.Drawing.Point(26, 226)
        Me.Label545.Name = "Label545"
        Me.Label545.Size = New System.Drawing.Size(300, 13)
        Me.Label545.TabIndex = 1086
        Me.Label545.Tag = "273"
        Me.Label545.Text = "R2 Purge Valve"
        Me.ToolTipPar.SetToolTip(Me.Label545, "13.09")
        '
        'Label546
        '
        Me.Label546.AutoEllipsis = True
        Me.Label546.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label546.ForeColor = System.Drawing.Color.Black
        Me.Label546.Location = New System.Drawing.Point(26, 154)
        Me.Label546.Name = "Label546"
        Me.Label546.Size = New System.Drawing.Size(300, 13)
        Me.Label546.TabIndex = 1083
        Me.Label546.Tag = "270"
        Me.Label546.Text = "T6-T7 Status"
        Me.ToolTipPar.SetToolTip(Me.Label546, "13.06")
        '
        'Label553
        '
        Me.Label553.AutoEllipsis = True
        Me.Label553.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label553.ForeColor = System.Drawing.Color.Black
        Me.Label553.Location = New System.Drawing.Point(26, 202)
        Me.Label553.Name = "Label553"
        Me.Label553.Size = New System.Drawing.Size(300, 13)
        Me.Label553.TabIndex = 1085
        Me.Label553.Tag = "272"
        Me.Label553.Text = "R1 Generic Alarm"
        Me.ToolTipPar.SetToolTip(Me.Label553, "13.08")
        '
        'Label554
        '
        Me.Label554.AutoEllipsis = True
        Me.Label554.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label554.ForeColor = System.Drawing.Color.Black
        Me.Label554.Location = New System.Drawing.Point(26, 178)
        Me.Label554.Name = "Label554"
        Me.Label554.Size = New System.Drawing.Size(300, 13)
        Me.Label554.TabIndex = 1084
        Me.Label554.Tag = "271"
        Me.Label554.Text = "T6-T8 Status"
        Me.ToolTipPar.SetToolTip(Me.Label554, "13.07")
        '
        'LabelT400
        '
        Me.LabelT400.BackColor = System.Drawing.Color.White
        Me.LabelT400.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT400.Livello = 2
        Me.LabelT400.Location = New System.Drawing.Point(802, 438)
        Me.LabelT400.myB = 0
        Me.LabelT400.myComplemento2 = False
        Me.LabelT400.myDimValue = 1
        Me.LabelT400.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT400.myFloatingPoint = False
        Me.LabelT400.myFormat = "0"
        Me.LabelT400.myItemsCP = New String() {"0=OFF", "1=EcoStart", "2=EcoSave"}
        Me.LabelT400.myOffset = 0
        Me.LabelT400.myP = 0
        Me.LabelT400.myValue = ""
        Me.LabelT400.Name = "LabelT400"
        Me.LabelT400.Size = New System.Drawing.Size(100, 21)
        Me.LabelT400.TabIndex = 1151
        Me.LabelT400.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT400, "13.37")
        '
        'LabelT308
        '
        Me.LabelT308.BackColor = System.Drawing.Color.White
        Me.LabelT308.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT308.Livello = 2
        Me.LabelT308.Location = New System.Drawing.Point(802, 414)
        Me.LabelT308.myB = 0
        Me.LabelT308.myComplemento2 = False
        Me.LabelT308.myDimValue = 1
        Me.LabelT308.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT308.myFloatingPoint = False
        Me.LabelT308.myFormat = "0"
        Me.LabelT308.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT308.myOffset = 0
        Me.LabelT308.myP = 0
        Me.LabelT308.myValue = ""
        Me.LabelT308.Name = "LabelT308"
        Me.LabelT308.Size = New System.Drawing.Size(100, 21)
        Me.LabelT308.TabIndex = 1149
        Me.LabelT308.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT308, "13.36")
        '
        'LabelT309
        '
        Me.LabelT309.BackColor = System.Drawing.Color.White
        Me.LabelT309.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT309.Livello = 2
        Me.LabelT309.Location = New System.Drawing.Point(802, 390)
        Me.LabelT309.myB = 0
        Me.LabelT309.myComplemento2 = False
        Me.LabelT309.myDimValue = 1
        Me.LabelT309.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT309.myFloatingPoint = False
        Me.LabelT309.myFormat = "0"
        Me.LabelT309.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT309.myOffset = 0
        Me.LabelT309.myP = 0
        Me.LabelT309.myValue = ""
        Me.LabelT309.Name = "LabelT309"
        Me.LabelT309.Size = New System.Drawing.Size(100, 21)
        Me.LabelT309.TabIndex = 1148
        Me.LabelT309.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT309, "13.35")
        '
        'LabelT310
        '
        Me.LabelT310.BackColor = System.Drawing.Color.White
        Me.LabelT310.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT310.Livello = 2
        Me.LabelT310.Location = New System.Drawing.Point(802, 366)
        Me.LabelT310.myB = 0
        Me.LabelT310.myComplemento2 = False
        Me.LabelT310.myDimValue = 2
        Me.LabelT310.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT310.myFloatingPoint = False
        Me.LabelT310.myFormat = "0.0"
        Me.LabelT310.myItemsCP = New String(-1) {}
        Me.LabelT310.myOffset = 0
        Me.LabelT310.myP = 0
        Me.LabelT310.myValue = ""
        Me.LabelT310.Name = "LabelT310"
        Me.LabelT310.Size = New System.Drawing.Size(100, 21)
        Me.LabelT310.TabIndex = 1147
        Me.LabelT310.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT310, "13.34")
        '
        'LabelT311
        '
        Me.LabelT311.BackColor = System.Drawing.Color.White
        Me.LabelT311.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT311.Livello = 2
        Me.LabelT311.Location = New System.Drawing.Point(802, 342)
        Me.LabelT311.myB = 0
        Me.LabelT311.myComplemento2 = False
        Me.LabelT311.myDimValue = 1
        Me.LabelT311.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT311.myFloatingPoint = False
        Me.LabelT311.myFormat = "0"
        Me.LabelT311.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT311.myOffset = 0
        Me.LabelT311.myP = 0
        Me.LabelT311.myValue = ""
        Me.LabelT311.Name = "LabelT311"
        Me.LabelT311.Size = New System.Drawing.Size(100, 21)
        Me.LabelT311.TabIndex = 1143
        Me.LabelT311.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT311, "13.33")
        '
        'LabelT312
        '
        Me.LabelT312.BackColor = System.Drawing.Color.White
        Me.LabelT312.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT312.Livello = 2
        Me.LabelT312.Location = New System.Drawing.Point(802, 318)
        Me.LabelT312.myB = 0
        Me.LabelT312.myComplemento2 = False
        Me.LabelT312.myDimValue = 1
        Me.LabelT312.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT312.myFloatingPoint = False
        Me.LabelT312.myFormat = "0"
        Me.LabelT312.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT312.myOffset = 0
        Me.LabelT312.myP = 0
        Me.LabelT312.myValue = ""
        Me.LabelT312.Name = "LabelT312"
        Me.LabelT312.Size = New System.Drawing.Size(100, 21)
        Me.LabelT312.TabIndex = 1142
        Me.LabelT312.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT312, "13.32")
        '
        'LabelT313
        '
        Me.LabelT313.BackColor = System.Drawing.Color.White
        Me.LabelT313.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT313.Livello = 2
        Me.LabelT313.Location = New System.Drawing.Point(802, 294)
        Me.LabelT313.myB = 0
        Me.LabelT313.myComplemento2 = False
        Me.LabelT313.myDimValue = 1
        Me.LabelT313.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT313.myFloatingPoint = False
        Me.LabelT313.myFormat = "0"
        Me.LabelT313.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT313.myOffset = 0
        Me.LabelT313.myP = 0
        Me.LabelT313.myValue = ""
        Me.LabelT313.Name = "LabelT313"
        Me.LabelT313.Size = New System.Drawing.Size(100, 21)
        Me.LabelT313.TabIndex = 1141
        Me.LabelT313.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT313, "13.31")
        '
        'LabelT314
        '
        Me.LabelT314.BackColor = System.Drawing.Color.White
        Me.LabelT314.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT314.Livello = 2
        Me.LabelT314.Location = New System.Drawing.Point(802, 270)
        Me.LabelT314.myB = 0
        Me.LabelT314.myComplemento2 = False
        Me.LabelT314.myDimValue = 2
        Me.LabelT314.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT314.myFloatingPoint = False
        Me.LabelT314.myFormat = "0.0"
        Me.LabelT314.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT314.myOffset = 0
        Me.LabelT314.myP = 0
        Me.LabelT314.myValue = ""
        Me.LabelT314.Name = "LabelT314"
        Me.LabelT314.Size = New System.Drawing.Size(100, 21)
        Me.LabelT314.TabIndex = 1140
        Me.LabelT314.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT314, "13.30")
        '
        'LabelT315
        '
        Me.LabelT315.BackColor = System.Drawing.Color.White
        Me.LabelT315.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT315.Livello = 2
        Me.LabelT315.Location = New System.Drawing.Point(802, 246)
        Me.LabelT315.myB = 0
        Me.LabelT315.myComplemento2 = False
        Me.LabelT315.myDimValue = 2
        Me.LabelT315.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT315.myFloatingPoint = False
        Me.LabelT315.myFormat = "0.0"
        Me.LabelT315.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT315.myOffset = 0
        Me.LabelT315.myP = 0
        Me.LabelT315.myValue = ""
        Me.LabelT315.Name = "LabelT315"
        Me.LabelT315.Size = New System.Drawing.Size(100, 21)
        Me.LabelT315.TabIndex = 1139
        Me.LabelT315.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT315, "13.29")
        '
        'LabelT316
        '
        Me.LabelT316.BackColor = System.Drawing.Color.White
        Me.LabelT316.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT316.Livello = 2
        Me.LabelT316.Location = New System.Drawing.Point(802, 222)
        Me.LabelT316.myB = 0
        Me.LabelT316.myComplemento2 = False
        Me.LabelT316.myDimValue = 2
        Me.LabelT316.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT316.myFloatingPoint = False
        Me.LabelT316.myFormat = "0.0"
        Me.LabelT316.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT316.myOffset = 0
        Me.LabelT316.myP = 0
        Me.LabelT316.myValue = ""
        Me.LabelT316.Name = "LabelT316"
        Me.LabelT316.Size = New System.Drawing.Size(100, 21)
        Me.LabelT316.TabIndex = 1138
        Me.LabelT316.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT316, "13.28")
        '
        'LabelT317
        '
        Me.LabelT317.BackColor = System.Drawing.Color.White
        Me.LabelT317.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT317.Livello = 2
        Me.LabelT317.Location = New System.Drawing.Point(802, 198)
        Me.LabelT317.myB = 0
        Me.LabelT317.myComplemento2 = False
        Me.LabelT317.myDimValue = 2
        Me.LabelT317.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT317.myFloatingPoint = False
        Me.LabelT317.myFormat = "0.0"
        Me.LabelT317.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT317.myOffset = 0
        Me.LabelT317.myP = 0
        Me.LabelT317.myValue = ""
        Me.LabelT317.Name = "LabelT317"
        Me.LabelT317.Size = New System.Drawing.Size(100, 21)
        Me.LabelT317.TabIndex = 1137
        Me.LabelT317.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT317, "13.27")
        '
        'LabelT51
        '
        Me.LabelT51.BackColor = System.Drawing.Color.White
        Me.LabelT51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT51.Livello = 2
        Me.LabelT51.Location = New System.Drawing.Point(802, 174)
        Me.LabelT51.myB = 0
        Me.LabelT51.myComplemento2 = False
        Me.LabelT51.myDimValue = 1
        Me.LabelT51.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT51.myFloatingPoint = False
        Me.LabelT51.myFormat = "0"
        Me.LabelT51.myItemsCP = New String() {"0=OFF", "1=ON", "2=TEST"}
        Me.LabelT51.myOffset = 0
        Me.LabelT51.myP = 0
        Me.LabelT51.myValue = ""
        Me.LabelT51.Name = "LabelT51"
        Me.LabelT51.Size = New System.Drawing.Size(100, 21)
        Me.LabelT51.TabIndex = 1128
        Me.LabelT51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT51, "13.26")
        Me.LabelT51.Visible = False
        '
        'LabelT52
        '
        Me.LabelT52.BackColor = System.Drawing.Color.White
        Me.LabelT52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT52.Livello = 2
        Me.LabelT52.Location = New System.Drawing.Point(802, 150)
        Me.LabelT52.myB = 0
        Me.LabelT52.myComplemento2 = False
        Me.LabelT52.myDimValue = 1
        Me.LabelT52.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT52.myFloatingPoint = False
        Me.LabelT52.myFormat = "0"
        Me.LabelT52.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT52.myOffset = 0
        Me.LabelT52.myP = 0
        Me.LabelT52.myValue = ""
        Me.LabelT52.Name = "LabelT52"
        Me.LabelT52.Size = New System.Drawing.Size(100, 21)
        Me.LabelT52.TabIndex = 1127
        Me.LabelT52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT52, "13.25")
        '
        'LabelT53
        '
        Me.LabelT53.BackColor = System.Drawing.Color.White
        Me.LabelT53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT53.Livello = 2
        Me.LabelT53.Location = New System.Drawing.Point(802, 126)
        Me.LabelT53.myB = 0
        Me.LabelT53.myComplemento2 = False
        Me.LabelT53.myDimValue = 1
        Me.LabelT53.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT53.myFloatingPoint = False
        Me.LabelT53.myFormat = "0"
        Me.LabelT53.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT53.myOffset = 0
        Me.LabelT53.myP = 0
        Me.LabelT53.myValue = ""
        Me.LabelT53.Name = "LabelT53"
        Me.LabelT53.Size = New System.Drawing.Size(100, 21)
        Me.LabelT53.TabIndex = 1126
        Me.LabelT53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT53, "13.24")
        '
        'LabelT54
        '
        Me.LabelT54.BackColor = System.Drawing.Color.White
        Me.LabelT54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT54.Livello = 2
        Me.LabelT54.Location = New System.Drawing.Point(802, 102)
        Me.LabelT54.myB = 0
        Me.LabelT54.myComplemento2 = False
        Me.LabelT54.myDimValue = 2
        Me.LabelT54.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT54.myFloatingPoint = False
        Me.LabelT54.myFormat = "0.0"
        Me.LabelT54.myItemsCP = New String(-1) {}
        Me.LabelT54.myOffset = 0
        Me.LabelT54.myP = 0
        Me.LabelT54.myValue = ""
        Me.LabelT54.Name = "LabelT54"
        Me.LabelT54.Size = New System.Drawing.Size(100, 21)
        Me.LabelT54.TabIndex = 1125
        Me.LabelT54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT54, "13.23")
        '
        'LabelT55
        '
        Me.LabelT55.BackColor = System.Drawing.Color.White
        Me.LabelT55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT55.Livello = 2
        Me.LabelT55.Location = New System.Drawing.Point(802, 78)
        Me.LabelT55.myB = 0
        Me.LabelT55.myComplemento2 = False
        Me.LabelT55.myDimValue = 1
        Me.LabelT55.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT55.myFloatingPoint = False
        Me.LabelT55.myFormat = "0"
        Me.LabelT55.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT55.myOffset = 0
        Me.LabelT55.myP = 0
        Me.LabelT55.myValue = ""
        Me.LabelT55.Name = "LabelT55"
        Me.LabelT55.Size = New System.Drawing.Size(100, 21)
        Me.LabelT55.TabIndex = 1124
        Me.LabelT55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT55, "13.22")
        '
        'LabelT56
        '
        Me.LabelT56.BackColor = System.Drawing.Color.White
        Me.LabelT56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT56.Livello = 2
        Me.LabelT56.Location = New System.Drawing.Point(802, 54)
        Me.LabelT56.myB = 0
        Me.LabelT56.myComplemento2 = False
        Me.LabelT56.myDimValue = 1
        Me.LabelT56.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT56.myFloatingPoint = False
        Me.LabelT56.myFormat = "0"
        Me.LabelT56.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT56.myOffset = 0
        Me.LabelT56.myP = 0
        Me.LabelT56.myValue = ""
        Me.LabelT56.Name = "LabelT56"
        Me.LabelT56.Size = New System.Drawing.Size(100, 21)
        Me.LabelT56.TabIndex = 1123
        Me.LabelT56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT56, "13.21")
        '
        'LabelT57
        '
        Me.LabelT57.BackColor = System.Drawing.Color.White
        Me.LabelT57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT57.Livello = 2
        Me.LabelT57.Location = New System.Drawing.Point(802, 30)
        Me.LabelT57.myB = 0
        Me.LabelT57.myComplemento2 = False
        Me.LabelT57.myDimValue = 1
        Me.LabelT57.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT57.myFloatingPoint = False
        Me.LabelT57.myFormat = "0"
        Me.LabelT57.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT57.myOffset = 0
        Me.LabelT57.myP = 0
        Me.LabelT57.myValue = ""
        Me.LabelT57.Name = "LabelT57"
        Me.LabelT57.Size = New System.Drawing.Size(100, 21)
        Me.LabelT57.TabIndex = 1122
        Me.LabelT57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT57, "13.20")
        '
        'LabelT33
        '
        Me.LabelT33.BackColor = System.Drawing.Color.White
        Me.LabelT33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT33.Livello = 2
        Me.LabelT33.Location = New System.Drawing.Point(332, 462)
        Me.LabelT33.myB = 0
        Me.LabelT33.myComplemento2 = False
        Me.LabelT33.myDimValue = 1
        Me.LabelT33.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT33.myFloatingPoint = False
        Me.LabelT33.myFormat = "0"
        Me.LabelT33.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT33.myOffset = 0
        Me.LabelT33.myP = 0
        Me.LabelT33.myValue = ""
        Me.LabelT33.Name = "LabelT33"
        Me.LabelT33.Size = New System.Drawing.Size(100, 21)
        Me.LabelT33.TabIndex = 1121
        Me.LabelT33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT33, "13.19")
        '
        'LabelT34
        '
        Me.LabelT34.BackColor = System.Drawing.Color.White
        Me.LabelT34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT34.Livello = 2
        Me.LabelT34.Location = New System.Drawing.Point(332, 438)
        Me.LabelT34.myB = 0
        Me.LabelT34.myComplemento2 = False
        Me.LabelT34.myDimValue = 1
        Me.LabelT34.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT34.myFloatingPoint = False
        Me.LabelT34.myFormat = "0"
        Me.LabelT34.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT34.myOffset = 0
        Me.LabelT34.myP = 0
        Me.LabelT34.myValue = ""
        Me.LabelT34.Name = "LabelT34"
        Me.LabelT34.Size = New System.Drawing.Size(100, 21)
        Me.LabelT34.TabIndex = 1120
        Me.LabelT34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT34, "13.18")
        '
        'LabelT35
        '
        Me.LabelT35.BackColor = System.Drawing.Color.White
        Me.LabelT35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT35.Livello = 2
        Me.LabelT35.Location = New System.Drawing.Point(332, 414)
        Me.LabelT35.myB = 0
        Me.LabelT35.myComplemento2 = False
        Me.LabelT35.myDimValue = 1
        Me.LabelT35.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT35.myFloatingPoint = False
        Me.LabelT35.myFormat = "0"
        Me.LabelT35.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT35.myOffset = 0
        Me.LabelT35.myP = 0
        Me.LabelT35.myValue = ""
        Me.LabelT35.Name = "LabelT35"
        Me.LabelT35.Size = New System.Drawing.Size(100, 21)
        Me.LabelT35.TabIndex = 1119
        Me.LabelT35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT35, "13.17")
        '
        'LabelT36
        '
        Me.LabelT36.BackColor = System.Drawing.Color.White
        Me.LabelT36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT36.Livello = 2
        Me.LabelT36.Location = New System.Drawing.Point(332, 390)
        Me.LabelT36.myB = 0
        Me.LabelT36.myComplemento2 = False
        Me.LabelT36.myDimValue = 2
        Me.LabelT36.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT36.myFloatingPoint = False
        Me.LabelT36.myFormat = "0.0"
        Me.LabelT36.myItemsCP = New String(-1) {}
        Me.LabelT36.myOffset = 0
        Me.LabelT36.myP = 0
        Me.LabelT36.myValue = ""
        Me.LabelT36.Name = "LabelT36"
        Me.LabelT36.Size = New System.Drawing.Size(100, 21)
        Me.LabelT36.TabIndex = 1118
        Me.LabelT36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT36, "13.16")
        '
        'LabelT37
        '
        Me.LabelT37.BackColor = System.Drawing.Color.White
        Me.LabelT37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT37.Livello = 2
        Me.LabelT37.Location = New System.Drawing.Point(332, 366)
        Me.LabelT37.myB = 0
        Me.LabelT37.myComplemento2 = False
        Me.LabelT37.myDimValue = 1
        Me.LabelT37.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT37.myFloatingPoint = False
        Me.LabelT37.myFormat = "0"
        Me.LabelT37.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT37.myOffset = 0
        Me.LabelT37.myP = 0
        Me.LabelT37.myValue = ""
        Me.LabelT37.Name = "LabelT37"
        Me.LabelT37.Size = New System.Drawing.Size(100, 21)
        Me.LabelT37.TabIndex = 1107
        Me.LabelT37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT37, "13.15")
        '
        'LabelT38
        '
        Me.LabelT38.BackColor = System.Drawing.Color.White
        Me.LabelT38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT38.Livello = 2
        Me.LabelT38.Location = New System.Drawing.Point(332, 342)
        Me.LabelT38.myB = 0
        Me.LabelT38.myComplemento2 = False
        Me.LabelT38.myDimValue = 1
        Me.LabelT38.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT38.myFloatingPoint = False
        Me.LabelT38.myFormat = "0"
        Me.LabelT38.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT38.myOffset = 0
        Me.LabelT38.myP = 0
        Me.LabelT38.myValue = ""
        Me.LabelT38.Name = "LabelT38"
        Me.LabelT38.Size = New System.Drawing.Size(100, 21)
        Me.LabelT38.TabIndex = 1106
        Me.LabelT38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT38, "13.14")
        '
        'LabelT39
        '
        Me.LabelT39.BackColor = System.Drawing.Color.White
        Me.LabelT39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT39.Livello = 2
        Me.LabelT39.Location = New System.Drawing.Point(332, 318)
        Me.LabelT39.myB = 0
        Me.LabelT39.myComplemento2 = False
        Me.LabelT39.myDimValue = 1
        Me.LabelT39.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT39.myFloatingPoint = False
        Me.LabelT39.myFormat = "0"
        Me.LabelT39.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT39.myOffset = 0
        Me.LabelT39.myP = 0
        Me.LabelT39.myValue = ""
        Me.LabelT39.Name = "LabelT39"
        Me.LabelT39.Size = New System.Drawing.Size(100, 21)
        Me.LabelT39.TabIndex = 1105
        Me.LabelT39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT39, "13.13")
        '
        'LabelT40
        '
        Me.LabelT40.BackColor = System.Drawing.Color.White
        Me.LabelT40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT40.Livello = 2
        Me.LabelT40.Location = New System.Drawing.Point(332, 294)
        Me.LabelT40.myB = 0
        Me.LabelT40.myComplemento2 = False
        Me.LabelT40.myDimValue = 1
        Me.LabelT40.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT40.myFloatingPoint = False
        Me.LabelT40.myFormat = "0"
        Me.LabelT40.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT40.myOffset = 0
        Me.LabelT40.myP = 0
        Me.LabelT40.myValue = ""
        Me.LabelT40.Name = "LabelT40"
        Me.LabelT40.Size = New System.Drawing.Size(100, 21)
        Me.LabelT40.TabIndex = 1104
        Me.LabelT40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT40, "13.12")
        '
        'LabelT41
        '
        Me.LabelT41.BackColor = System.Drawing.Color.White
        Me.LabelT41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT41.Livello = 2
        Me.LabelT41.Location = New System.Drawing.Point(332, 270)
        Me.LabelT41.myB = 0
        Me.LabelT41.myComplemento2 = False
        Me.LabelT41.myDimValue = 1
        Me.LabelT41.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT41.myFloatingPoint = False
        Me.LabelT41.myFormat = "0"
        Me.LabelT41.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT41.myOffset = 0
        Me.LabelT41.myP = 0
        Me.LabelT41.myValue = ""
        Me.LabelT41.Name = "LabelT41"
        Me.LabelT41.Size = New System.Drawing.Size(100, 21)
        Me.LabelT41.TabIndex = 1103
        Me.LabelT41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT41, "13.11")
        '
        'LabelT42
        '
        Me.LabelT42.BackColor = System.Drawing.Color.White
        Me.LabelT42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT42.Livello = 2
        Me.LabelT42.Location = New System.Drawing.Point(332, 246)
        Me.LabelT42.myB = 0
        Me.LabelT42.myComplemento2 = False
        Me.LabelT42.myDimValue = 1
        Me.LabelT42.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT42.myFloatingPoint = False
        Me.LabelT42.myFormat = "0"
        Me.LabelT42.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT42.myOffset = 0
        Me.LabelT42.myP = 0
        Me.LabelT42.myValue = ""
        Me.LabelT42.Name = "LabelT42"
        Me.LabelT42.Size = New System.Drawing.Size(100, 21)
        Me.LabelT42.TabIndex = 1102
        Me.LabelT42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT42, "13.10")
        '
        'LabelT43
        '
        Me.LabelT43.BackColor = System.Drawing.Color.White
        Me.LabelT43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT43.Livello = 2
        Me.LabelT43.Location = New System.Drawing.Point(332, 222)
        Me.LabelT43.myB = 0
        Me.LabelT43.myComplemento2 = False
        Me.LabelT43.myDimValue = 1
        Me.LabelT43.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT43.myFloatingPoint = False
        Me.LabelT43.myFormat = "0"
        Me.LabelT43.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT43.myOffset = 0
        Me.LabelT43.myP = 0
        Me.LabelT43.myValue = ""
        Me.LabelT43.Name = "LabelT43"
        Me.LabelT43.Size = New System.Drawing.Size(100, 21)
        Me.LabelT43.TabIndex = 1101
        Me.LabelT43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT43, "13.09")
        '
        'LabelT44
        '
        Me.LabelT44.BackColor = System.Drawing.Color.White
        Me.LabelT44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT44.Livello = 2
        Me.LabelT44.Location = New System.Drawing.Point(332, 198)
        Me.LabelT44.myB = 0
        Me.LabelT44.myComplemento2 = False
        Me.LabelT44.myDimValue = 1
        Me.LabelT44.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT44.myFloatingPoint = False
        Me.LabelT44.myFormat = "0"
        Me.LabelT44.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT44.myOffset = 0
        Me.LabelT44.myP = 0
        Me.LabelT44.myValue = ""
        Me.LabelT44.Name = "LabelT44"
        Me.LabelT44.Size = New System.Drawing.Size(100, 21)
        Me.LabelT44.TabIndex = 1100
        Me.LabelT44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT44, "13.08")
        '
        'LabelT45
        '
        Me.LabelT45.BackColor = System.Drawing.Color.White
        Me.LabelT45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT45.Livello = 2
        Me.LabelT45.Location = New System.Drawing.Point(332, 174)
        Me.LabelT45.myB = 0
        Me.LabelT45.myComplemento2 = False
        Me.LabelT45.myDimValue = 1
        Me.LabelT45.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT45.myFloatingPoint = False
        Me.LabelT45.myFormat = "0"
        Me.LabelT45.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT45.myOffset = 0
        Me.LabelT45.myP = 0
        Me.LabelT45.myValue = ""
        Me.LabelT45.Name = "LabelT45"
        Me.LabelT45.Size = New System.Drawing.Size(100, 21)
        Me.LabelT45.TabIndex = 1099
        Me.LabelT45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT45, "13.07")
        '
        'LabelT46
        '
        Me.LabelT46.BackColor = System.Drawing.Color.White
        Me.LabelT46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT46.Livello = 2
        Me.LabelT46.Location = New System.Drawing.Point(332, 150)
        Me.LabelT46.myB = 0
        Me.LabelT46.myComplemento2 = False
        Me.LabelT46.myDimValue = 1
        Me.LabelT46.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT46.myFloatingPoint = False
        Me.LabelT46.myFormat = "0"
        Me.LabelT46.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT46.myOffset = 0
        Me.LabelT46.myP = 0
        Me.LabelT46.myValue = ""
        Me.LabelT46.Name = "LabelT46"
        Me.LabelT46.Size = New System.Drawing.Size(100, 21)
        Me.LabelT46.TabIndex = 1098
        Me.LabelT46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT46, "13.06")
        '
        'LabelT47
        '
        Me.LabelT47.BackColor = System.Drawing.Color.White
        Me.LabelT47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT47.Livello = 2
        Me.LabelT47.Location = New System.Drawing.Point(332, 126)
        Me.LabelT47.myB = 0
        Me.LabelT47.myComplemento2 = False
        Me.LabelT47.myDimValue = 1
        Me.LabelT47.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT47.myFloatingPoint = False
        Me.LabelT47.myFormat = "0"
        Me.LabelT47.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT47.myOffset = 0
        Me.LabelT47.myP = 0
        Me.LabelT47.myValue = ""
        Me.LabelT47.Name = "LabelT47"
        Me.LabelT47.Size = New System.Drawing.Size(100, 21)
        Me.LabelT47.TabIndex = 1097
        Me.LabelT47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT47, "13.05")
        '
        'LabelT48
        '
        Me.LabelT48.BackColor = System.Drawing.Color.White
        Me.LabelT48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT48.Livello = 2
        Me.LabelT48.Location = New System.Drawing.Point(332, 102)
        Me.LabelT48.myB = 0
        Me.LabelT48.myComplemento2 = False
        Me.LabelT48.myDimValue = 2
        Me.LabelT48.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT48.myFloatingPoint = False
        Me.LabelT48.myFormat = "0.0"
        Me.LabelT48.myItemsCP = New String(-1) {}
        Me.LabelT48.myOffset = 0
        Me.LabelT48.myP = 0
        Me.LabelT48.myValue = ""
        Me.LabelT48.Name = "LabelT48"
        Me.LabelT48.Size = New System.Drawing.Size(100, 21)
        Me.LabelT48.TabIndex = 1096
        Me.LabelT48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT48, "13.04")
        '
        'LabelT49
        '
        Me.LabelT49.BackColor = System.Drawing.Color.White
        Me.LabelT49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT49.Livello = 2
        Me.LabelT49.Location = New System.Drawing.Point(332, 78)
        Me.LabelT49.myB = 0
        Me.LabelT49.myComplemento2 = False
        Me.LabelT49.myDimValue = 2
        Me.LabelT49.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT49.myFloatingPoint = False
        Me.LabelT49.myFormat = "0.0"
        Me.LabelT49.myItemsCP = New String(-1) {}
        Me.LabelT49.myOffset = 0
        Me.LabelT49.myP = 0
        Me.LabelT49.myValue = ""
        Me.LabelT49.Name = "LabelT49"
        Me.LabelT49.Size = New System.Drawing.Size(100, 21)
        Me.LabelT49.TabIndex = 1095
        Me.LabelT49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT49, "13.03")
        '
        'LabelT50
        '
        Me.LabelT50.BackColor = System.Drawing.Color.White
        Me.LabelT50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT50.Livello = 2
        Me.LabelT50.Location = New System.Drawing.Point(332, 54)
        Me.LabelT50.myB = 0
        Me.LabelT50.myComplemento2 = False
        Me.LabelT50.myDimValue = 2
        Me.LabelT50.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT50.myFloatingPoint = False
        Me.LabelT50.myFormat = "0.0"
        Me.LabelT50.myItemsCP = New String(-1) {}
        Me.LabelT50.myOffset = 0
        Me.LabelT50.myP = 0
        Me.LabelT50.myValue = ""
        Me.LabelT50.Name = "LabelT50"
        Me.LabelT50.Size = New System.Drawing.Size(100, 21)
        Me.LabelT50.TabIndex = 1094
        Me.LabelT50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT50, "13.02")
        '
        'LabelT32
        '
        Me.LabelT32.BackColor = System.Drawing.Color.White
        Me.LabelT32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT32.Livello = 2
        Me.LabelT32.Location = New System.Drawing.Point(332, 30)
        Me.LabelT32.myB = 0
        Me.LabelT32.myComplemento2 = False
        Me.LabelT32.myDimValue = 2
        Me.LabelT32.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT32.myFloatingPoint = False
        Me.LabelT32.myFormat = "0.0"
        Me.LabelT32.myItemsCP = New String(-1) {}
        Me.LabelT32.myOffset = 0
        Me.LabelT32.myP = 0
        Me.LabelT32.myValue = ""
        Me.LabelT32.Name = "LabelT32"
        Me.LabelT32.Size = New System.Drawing.Size(100, 21)
        Me.LabelT32.TabIndex = 1093
        Me.LabelT32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT32, "13.01")
        '
        'TP_DatiContatori
        '
        Me.TP_DatiContatori.BackColor = System.Drawing.Color.Lavender
        Me.TP_DatiContatori.Controls.Add(Me.TabControl7)
        Me.TP_DatiContatori.Location = New System.Drawing.Point(4, 22)
        Me.TP_DatiContatori.Name = "TP_DatiContatori"
        Me.TP_DatiContatori.Size = New System.Drawing.Size(1166, 619)
        Me.TP_DatiContatori.TabIndex = 26
        Me.TP_DatiContatori.Tag = "339"
        Me.TP_DatiContatori.Text = "DATI - CONTATORI"
        Me.TP_DatiContatori.UseVisualStyleBackColor = True
        '
        'TabControl7
        '
        Me.TabControl7.Controls.Add(Me.TP_DatCont_Cal)
        Me.TabControl7.Controls.Add(Me.TP_DatCont_Misu)
        Me.TabControl7.Location = New System.Drawing.Point(4, 4)
        Me.TabControl7.Name = "TabControl7"
        Me.TabControl7.SelectedIndex = 0
        Me.TabControl7.Size = New System.Drawing.Size(1156, 574)
        Me.TabControl7.TabIndex = 0
        '
        'TP_DatCont_Cal
        '
        Me.TP_DatCont_Cal.BackColor = System.Drawing.Color.Lavender
        Me.TP_DatCont_Cal.Controls.Add(Me.Panel2)
        Me.TP_DatCont_Cal.Controls.Add(Me.Label937)
        Me.TP_DatCont_Cal.Controls.Add(Me.Label936)
        Me.TP_DatCont_Cal.Controls.Add(Me.LabelT512)
        Me.TP_DatCont_Cal.Controls.Add(Me.LabelT511)
        Me.TP_DatCont_Cal.Controls.Add(Me.GroupBox4)
        Me.TP_DatCont_Cal.Controls.Add(Me.Label626)
        Me.TP_DatCont_Cal.Controls.Add(Me.Label508)
        Me.TP_DatCont_Cal.Controls.Add(Me.Label510)
        Me.TP_DatCont_Cal.Controls.Add(Me.Label195)
        Me.TP_DatCont_Cal.Controls.Add(Me.Label197)
        Me.TP_DatCont_Cal.Controls.Add(Me.Label199)
        Me.TP_DatCont_Cal.Controls.Add(Me.Label130)
        Me.TP_DatCont_Cal.Controls.Add(Me.Label134)
        Me.TP_DatCont_Cal.Controls.Add(Me.NumericUpDownT397)
        Me.TP_DatCont_Cal.Controls.Add(Me.NumericUpDownT398)
        Me.TP_DatCont_Cal.Controls.Add(Me.NumericUpDownT388)
        Me.TP_DatCont_Cal.Controls.Add(Me.NumericUpDownT389)
        Me.TP_DatCont_Cal.Controls.Add(Me.NumericUpDownT390)
        Me.TP_DatCont_Cal.Controls.Add(Me.NumericUpDownT391)
        Me.TP_DatCont_Cal.Controls.Add(Me.LabelT131)
        Me.TP_DatCont_Cal.Controls.Add(Me.LabelT133)
        Me.TP_DatCont_Cal.Controls.Add(Me.Label120)
        Me.TP_DatCont_Cal.Controls.Add(Me.Label118)
        Me.TP_DatCont_Cal.Controls.Add(Me.Label116)
        Me.TP_DatCont_Cal.Controls.Add(Me.Label114)
        Me.TP_DatCont_Cal.Controls.Add(Me.Label112)
        Me.TP_DatCont_Cal.Controls.Add(Me.Label110)
        Me.TP_DatCont_Cal.Controls.Add(Me.Label108)
        Me.TP_DatCont_Cal.Controls.Add(Me.Label106)
        Me.TP_DatCont_Cal.Controls.Add(Me.Label102)
        Me.TP_DatCont_Cal.Controls.Add(Me.Label22)
    End Sub

End Class
