Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart27()
        Me.CheckBox53.Location = New System.Drawing.Point(198, 368)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox53.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox53.TabIndex = 1141
        Me.ToolTipPar.SetToolTip(Me.CheckBox53, "10.33")
        Me.CheckBox53.UseVisualStyleBackColor = True
        '
        'CheckBox54
        '
        Me.CheckBox54.AccessibleName = "23"
        Me.CheckBox54.AutoSize = True
        Me.CheckBox54.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox54.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox54.Location = New System.Drawing.Point(198, 321)
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox54.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox54.TabIndex = 1140
        Me.ToolTipPar.SetToolTip(Me.CheckBox54, "10.32")
        Me.CheckBox54.UseVisualStyleBackColor = True
        '
        'CheckBox55
        '
        Me.CheckBox55.AccessibleName = "22"
        Me.CheckBox55.AutoSize = True
        Me.CheckBox55.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox55.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox55.Location = New System.Drawing.Point(198, 274)
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox55.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox55.TabIndex = 1139
        Me.ToolTipPar.SetToolTip(Me.CheckBox55, "10.31")
        Me.CheckBox55.UseVisualStyleBackColor = True
        '
        'CheckBox56
        '
        Me.CheckBox56.AccessibleName = "21"
        Me.CheckBox56.AutoSize = True
        Me.CheckBox56.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox56.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox56.Location = New System.Drawing.Point(198, 227)
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox56.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox56.TabIndex = 1138
        Me.ToolTipPar.SetToolTip(Me.CheckBox56, "10.30")
        Me.CheckBox56.UseVisualStyleBackColor = True
        '
        'CheckBox57
        '
        Me.CheckBox57.AccessibleName = "18"
        Me.CheckBox57.AutoSize = True
        Me.CheckBox57.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox57.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox57.Location = New System.Drawing.Point(199, 86)
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox57.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox57.TabIndex = 1137
        Me.ToolTipPar.SetToolTip(Me.CheckBox57, "10.27")
        Me.CheckBox57.UseVisualStyleBackColor = True
        '
        'CheckBox58
        '
        Me.CheckBox58.AccessibleName = "17"
        Me.CheckBox58.AutoSize = True
        Me.CheckBox58.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox58.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox58.Location = New System.Drawing.Point(199, 39)
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox58.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox58.TabIndex = 1136
        Me.ToolTipPar.SetToolTip(Me.CheckBox58, "10.26")
        Me.CheckBox58.UseVisualStyleBackColor = True
        '
        'CheckBox59
        '
        Me.CheckBox59.AccessibleName = "20"
        Me.CheckBox59.AutoSize = True
        Me.CheckBox59.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox59.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox59.Location = New System.Drawing.Point(198, 180)
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox59.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox59.TabIndex = 1135
        Me.ToolTipPar.SetToolTip(Me.CheckBox59, "10.29")
        Me.CheckBox59.UseVisualStyleBackColor = True
        '
        'LabelT341
        '
        Me.LabelT341.BackColor = System.Drawing.Color.White
        Me.LabelT341.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT341.ForeColor = System.Drawing.Color.Blue
        Me.LabelT341.Livello = 2
        Me.LabelT341.Location = New System.Drawing.Point(150, 412)
        Me.LabelT341.myB = 0
        Me.LabelT341.myComplemento2 = False
        Me.LabelT341.myDimValue = 1
        Me.LabelT341.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT341.myFloatingPoint = False
        Me.LabelT341.myFormat = "0"
        Me.LabelT341.myItemsCP = New String() {"0=OFF", "1=ON", "2=AUTO"}
        Me.LabelT341.myOffset = 0
        Me.LabelT341.myP = 0
        Me.LabelT341.myValue = ""
        Me.LabelT341.Name = "LabelT341"
        Me.LabelT341.Size = New System.Drawing.Size(43, 21)
        Me.LabelT341.TabIndex = 1151
        Me.LabelT341.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT341, "10.34")
        '
        'LabelT342
        '
        Me.LabelT342.BackColor = System.Drawing.Color.White
        Me.LabelT342.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT342.ForeColor = System.Drawing.Color.Blue
        Me.LabelT342.Livello = 2
        Me.LabelT342.Location = New System.Drawing.Point(150, 365)
        Me.LabelT342.myB = 0
        Me.LabelT342.myComplemento2 = False
        Me.LabelT342.myDimValue = 1
        Me.LabelT342.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT342.myFloatingPoint = False
        Me.LabelT342.myFormat = "0"
        Me.LabelT342.myItemsCP = New String() {"0=OFF", "1=ON", "2=AUTO"}
        Me.LabelT342.myOffset = 0
        Me.LabelT342.myP = 0
        Me.LabelT342.myValue = ""
        Me.LabelT342.Name = "LabelT342"
        Me.LabelT342.Size = New System.Drawing.Size(43, 21)
        Me.LabelT342.TabIndex = 1150
        Me.LabelT342.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT342, "10.33")
        '
        'LabelT343
        '
        Me.LabelT343.BackColor = System.Drawing.Color.White
        Me.LabelT343.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT343.ForeColor = System.Drawing.Color.Blue
        Me.LabelT343.Livello = 2
        Me.LabelT343.Location = New System.Drawing.Point(150, 318)
        Me.LabelT343.myB = 0
        Me.LabelT343.myComplemento2 = False
        Me.LabelT343.myDimValue = 1
        Me.LabelT343.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT343.myFloatingPoint = False
        Me.LabelT343.myFormat = "0"
        Me.LabelT343.myItemsCP = New String() {"0=OFF", "1=ON", "2=AUTO"}
        Me.LabelT343.myOffset = 0
        Me.LabelT343.myP = 0
        Me.LabelT343.myValue = ""
        Me.LabelT343.Name = "LabelT343"
        Me.LabelT343.Size = New System.Drawing.Size(43, 21)
        Me.LabelT343.TabIndex = 1149
        Me.LabelT343.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT343, "10.32")
        '
        'LabelT344
        '
        Me.LabelT344.BackColor = System.Drawing.Color.White
        Me.LabelT344.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT344.ForeColor = System.Drawing.Color.Blue
        Me.LabelT344.Livello = 2
        Me.LabelT344.Location = New System.Drawing.Point(150, 271)
        Me.LabelT344.myB = 0
        Me.LabelT344.myComplemento2 = False
        Me.LabelT344.myDimValue = 1
        Me.LabelT344.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT344.myFloatingPoint = False
        Me.LabelT344.myFormat = "0"
        Me.LabelT344.myItemsCP = New String() {"0=OFF", "1=ON", "2=AUTO"}
        Me.LabelT344.myOffset = 0
        Me.LabelT344.myP = 0
        Me.LabelT344.myValue = ""
        Me.LabelT344.Name = "LabelT344"
        Me.LabelT344.Size = New System.Drawing.Size(43, 21)
        Me.LabelT344.TabIndex = 1148
        Me.LabelT344.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT344, "10.31")
        '
        'LabelT345
        '
        Me.LabelT345.BackColor = System.Drawing.Color.White
        Me.LabelT345.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT345.ForeColor = System.Drawing.Color.Blue
        Me.LabelT345.Livello = 2
        Me.LabelT345.Location = New System.Drawing.Point(150, 224)
        Me.LabelT345.myB = 0
        Me.LabelT345.myComplemento2 = False
        Me.LabelT345.myDimValue = 1
        Me.LabelT345.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT345.myFloatingPoint = False
        Me.LabelT345.myFormat = "0"
        Me.LabelT345.myItemsCP = New String() {"0=OFF", "1=ON", "2=AUTO"}
        Me.LabelT345.myOffset = 0
        Me.LabelT345.myP = 0
        Me.LabelT345.myValue = ""
        Me.LabelT345.Name = "LabelT345"
        Me.LabelT345.Size = New System.Drawing.Size(43, 21)
        Me.LabelT345.TabIndex = 1147
        Me.LabelT345.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT345, "10.30")
        '
        'LabelT346
        '
        Me.LabelT346.BackColor = System.Drawing.Color.White
        Me.LabelT346.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT346.ForeColor = System.Drawing.Color.Blue
        Me.LabelT346.Livello = 2
        Me.LabelT346.Location = New System.Drawing.Point(150, 177)
        Me.LabelT346.myB = 0
        Me.LabelT346.myComplemento2 = False
        Me.LabelT346.myDimValue = 1
        Me.LabelT346.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT346.myFloatingPoint = False
        Me.LabelT346.myFormat = "0"
        Me.LabelT346.myItemsCP = New String() {"0=OFF", "1=ON", "2=AUTO"}
        Me.LabelT346.myOffset = 0
        Me.LabelT346.myP = 0
        Me.LabelT346.myValue = ""
        Me.LabelT346.Name = "LabelT346"
        Me.LabelT346.Size = New System.Drawing.Size(43, 21)
        Me.LabelT346.TabIndex = 1146
        Me.LabelT346.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT346, "10.29")
        '
        'LabelT347
        '
        Me.LabelT347.BackColor = System.Drawing.Color.White
        Me.LabelT347.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT347.ForeColor = System.Drawing.Color.Blue
        Me.LabelT347.Livello = 2
        Me.LabelT347.Location = New System.Drawing.Point(150, 130)
        Me.LabelT347.myB = 0
        Me.LabelT347.myComplemento2 = False
        Me.LabelT347.myDimValue = 1
        Me.LabelT347.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT347.myFloatingPoint = False
        Me.LabelT347.myFormat = "0"
        Me.LabelT347.myItemsCP = New String() {"127=AUTO"}
        Me.LabelT347.myOffset = 0
        Me.LabelT347.myP = 0
        Me.LabelT347.myValue = ""
        Me.LabelT347.Name = "LabelT347"
        Me.LabelT347.Size = New System.Drawing.Size(43, 21)
        Me.LabelT347.TabIndex = 1145
        Me.LabelT347.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT347, "10.28")
        '
        'LabelT348
        '
        Me.LabelT348.BackColor = System.Drawing.Color.White
        Me.LabelT348.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT348.ForeColor = System.Drawing.Color.Blue
        Me.LabelT348.Livello = 2
        Me.LabelT348.Location = New System.Drawing.Point(150, 83)
        Me.LabelT348.myB = 0
        Me.LabelT348.myComplemento2 = False
        Me.LabelT348.myDimValue = 1
        Me.LabelT348.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT348.myFloatingPoint = False
        Me.LabelT348.myFormat = "0"
        Me.LabelT348.myItemsCP = New String() {"127=AUTO"}
        Me.LabelT348.myOffset = 0
        Me.LabelT348.myP = 0
        Me.LabelT348.myValue = ""
        Me.LabelT348.Name = "LabelT348"
        Me.LabelT348.Size = New System.Drawing.Size(43, 21)
        Me.LabelT348.TabIndex = 1144
        Me.LabelT348.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT348, "10.27")
        '
        'LabelT349
        '
        Me.LabelT349.BackColor = System.Drawing.Color.White
        Me.LabelT349.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT349.ForeColor = System.Drawing.Color.Blue
        Me.LabelT349.Livello = 2
        Me.LabelT349.Location = New System.Drawing.Point(150, 36)
        Me.LabelT349.myB = 0
        Me.LabelT349.myComplemento2 = False
        Me.LabelT349.myDimValue = 1
        Me.LabelT349.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT349.myFloatingPoint = False
        Me.LabelT349.myFormat = "0"
        Me.LabelT349.myItemsCP = New String() {"127=AUTO"}
        Me.LabelT349.myOffset = 0
        Me.LabelT349.myP = 0
        Me.LabelT349.myValue = ""
        Me.LabelT349.Name = "LabelT349"
        Me.LabelT349.Size = New System.Drawing.Size(43, 21)
        Me.LabelT349.TabIndex = 1143
        Me.LabelT349.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT349, "10.26")
        '
        'Label778
        '
        Me.Label778.AutoEllipsis = True
        Me.Label778.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label778.ForeColor = System.Drawing.Color.Black
        Me.Label778.Location = New System.Drawing.Point(10, 401)
        Me.Label778.Name = "Label778"
        Me.Label778.Size = New System.Drawing.Size(91, 43)
        Me.Label778.TabIndex = 1134
        Me.Label778.Tag = ""
        Me.Label778.Text = "V3B"
        Me.Label778.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label778, "27.34")
        '
        'Label779
        '
        Me.Label779.AutoEllipsis = True
        Me.Label779.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label779.ForeColor = System.Drawing.Color.Black
        Me.Label779.Location = New System.Drawing.Point(10, 354)
        Me.Label779.Name = "Label779"
        Me.Label779.Size = New System.Drawing.Size(91, 43)
        Me.Label779.TabIndex = 1133
        Me.Label779.Tag = ""
        Me.Label779.Text = "V3A"
        Me.Label779.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label779, "27.33")
        '
        'Label780
        '
        Me.Label780.AutoEllipsis = True
        Me.Label780.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label780.ForeColor = System.Drawing.Color.Black
        Me.Label780.Location = New System.Drawing.Point(10, 307)
        Me.Label780.Name = "Label780"
        Me.Label780.Size = New System.Drawing.Size(91, 43)
        Me.Label780.TabIndex = 1132
        Me.Label780.Tag = ""
        Me.Label780.Text = "V2B"
        Me.Label780.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label780, "27.32")
        '
        'Label781
        '
        Me.Label781.AutoEllipsis = True
        Me.Label781.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label781.ForeColor = System.Drawing.Color.Black
        Me.Label781.Location = New System.Drawing.Point(10, 25)
        Me.Label781.Name = "Label781"
        Me.Label781.Size = New System.Drawing.Size(91, 43)
        Me.Label781.TabIndex = 1126
        Me.Label781.Tag = ""
        Me.Label781.Text = "OC1"
        Me.Label781.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label781, "27.26")
        '
        'Label782
        '
        Me.Label782.AutoEllipsis = True
        Me.Label782.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label782.ForeColor = System.Drawing.Color.Black
        Me.Label782.Location = New System.Drawing.Point(10, 260)
        Me.Label782.Name = "Label782"
        Me.Label782.Size = New System.Drawing.Size(91, 43)
        Me.Label782.TabIndex = 1131
        Me.Label782.Tag = ""
        Me.Label782.Text = "V2A"
        Me.Label782.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label782, "27.31")
        '
        'Label783
        '
        Me.Label783.AutoEllipsis = True
        Me.Label783.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label783.ForeColor = System.Drawing.Color.Black
        Me.Label783.Location = New System.Drawing.Point(10, 72)
        Me.Label783.Name = "Label783"
        Me.Label783.Size = New System.Drawing.Size(91, 43)
        Me.Label783.TabIndex = 1127
        Me.Label783.Tag = ""
        Me.Label783.Text = "OC2"
        Me.Label783.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label783, "27.27")
        '
        'Label784
        '
        Me.Label784.AutoEllipsis = True
        Me.Label784.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label784.ForeColor = System.Drawing.Color.Black
        Me.Label784.Location = New System.Drawing.Point(10, 213)
        Me.Label784.Name = "Label784"
        Me.Label784.Size = New System.Drawing.Size(91, 43)
        Me.Label784.TabIndex = 1130
        Me.Label784.Tag = ""
        Me.Label784.Text = "V1B"
        Me.Label784.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label784, "27.30")
        '
        'Label785
        '
        Me.Label785.AutoEllipsis = True
        Me.Label785.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label785.ForeColor = System.Drawing.Color.Black
        Me.Label785.Location = New System.Drawing.Point(10, 119)
        Me.Label785.Name = "Label785"
        Me.Label785.Size = New System.Drawing.Size(91, 43)
        Me.Label785.TabIndex = 1128
        Me.Label785.Tag = ""
        Me.Label785.Text = "OT1"
        Me.Label785.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label785, "27.28")
        '
        'Label786
        '
        Me.Label786.AutoEllipsis = True
        Me.Label786.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label786.ForeColor = System.Drawing.Color.Black
        Me.Label786.Location = New System.Drawing.Point(10, 166)
        Me.Label786.Name = "Label786"
        Me.Label786.Size = New System.Drawing.Size(91, 43)
        Me.Label786.TabIndex = 1129
        Me.Label786.Tag = ""
        Me.Label786.Text = "V1A"
        Me.Label786.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label786, "27.29")
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.LabelT372)
        Me.GroupBox23.Controls.Add(Me.LabelT373)
        Me.GroupBox23.Controls.Add(Me.LabelT374)
        Me.GroupBox23.Controls.Add(Me.LabelT366)
        Me.GroupBox23.Controls.Add(Me.LabelT367)
        Me.GroupBox23.Controls.Add(Me.LabelT368)
        Me.GroupBox23.Controls.Add(Me.LabelT369)
        Me.GroupBox23.Controls.Add(Me.LabelT370)
        Me.GroupBox23.Controls.Add(Me.LabelT371)
        Me.GroupBox23.Controls.Add(Me.DomainUpDown12)
        Me.GroupBox23.Controls.Add(Me.DomainUpDown13)
        Me.GroupBox23.Controls.Add(Me.DomainUpDown14)
        Me.GroupBox23.Controls.Add(Me.DomainUpDown15)
        Me.GroupBox23.Controls.Add(Me.DomainUpDown16)
        Me.GroupBox23.Controls.Add(Me.DomainUpDown17)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown82)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown83)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown84)
        Me.GroupBox23.Controls.Add(Me.CheckBox1)
        Me.GroupBox23.Controls.Add(Me.CheckBox3)
        Me.GroupBox23.Controls.Add(Me.CheckBox4)
        Me.GroupBox23.Controls.Add(Me.CheckBox5)
        Me.GroupBox23.Controls.Add(Me.CheckBox6)
        Me.GroupBox23.Controls.Add(Me.CheckBox7)
        Me.GroupBox23.Controls.Add(Me.CheckBox8)
        Me.GroupBox23.Controls.Add(Me.CheckBox9)
        Me.GroupBox23.Controls.Add(Me.CheckBox25)
        Me.GroupBox23.Controls.Add(Me.LabelT224)
        Me.GroupBox23.Controls.Add(Me.LabelT225)
        Me.GroupBox23.Controls.Add(Me.LabelT226)
        Me.GroupBox23.Controls.Add(Me.LabelT227)
        Me.GroupBox23.Controls.Add(Me.LabelT228)
        Me.GroupBox23.Controls.Add(Me.LabelT229)
        Me.GroupBox23.Controls.Add(Me.LabelT230)
        Me.GroupBox23.Controls.Add(Me.LabelT231)
        Me.GroupBox23.Controls.Add(Me.LabelT232)
        Me.GroupBox23.Controls.Add(Me.Label787)
        Me.GroupBox23.Controls.Add(Me.Label788)
        Me.GroupBox23.Controls.Add(Me.Label789)
        Me.GroupBox23.Controls.Add(Me.Label790)
        Me.GroupBox23.Controls.Add(Me.Label791)
        Me.GroupBox23.Controls.Add(Me.Label792)
        Me.GroupBox23.Controls.Add(Me.Label793)
        Me.GroupBox23.Controls.Add(Me.Label794)
        Me.GroupBox23.Controls.Add(Me.Label795)
        Me.GroupBox23.Location = New System.Drawing.Point(568, 15)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(274, 455)
        Me.GroupBox23.TabIndex = 1085
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Tag = "34"
        Me.GroupBox23.Text = "ESPANSIONE 2"
        '
        'LabelT372
        '
        Me.LabelT372.BackColor = System.Drawing.Color.White
        Me.LabelT372.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT372.Livello = 2
        Me.LabelT372.Location = New System.Drawing.Point(103, 130)
        Me.LabelT372.myB = 0
        Me.LabelT372.myComplemento2 = False
        Me.LabelT372.myDimValue = 2
        Me.LabelT372.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT372.myFloatingPoint = False
        Me.LabelT372.myFormat = "0.0"
        Me.LabelT372.myItemsCP = New String(-1) {}
        Me.LabelT372.myOffset = 0
        Me.LabelT372.myP = 0
        Me.LabelT372.myValue = ""
        Me.LabelT372.Name = "LabelT372"
        Me.LabelT372.Size = New System.Drawing.Size(43, 21)
        Me.LabelT372.TabIndex = 1173
        Me.LabelT372.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT372, "27.19")
        '
        'LabelT373
        '
        Me.LabelT373.BackColor = System.Drawing.Color.White
        Me.LabelT373.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT373.Livello = 2
        Me.LabelT373.Location = New System.Drawing.Point(103, 83)
        Me.LabelT373.myB = 0
        Me.LabelT373.myComplemento2 = False
        Me.LabelT373.myDimValue = 2
        Me.LabelT373.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT373.myFloatingPoint = False
        Me.LabelT373.myFormat = "0.0"
        Me.LabelT373.myItemsCP = New String(-1) {}
        Me.LabelT373.myOffset = 0
        Me.LabelT373.myP = 0
        Me.LabelT373.myValue = ""
        Me.LabelT373.Name = "LabelT373"
        Me.LabelT373.Size = New System.Drawing.Size(43, 21)
        Me.LabelT373.TabIndex = 1172
        Me.LabelT373.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT373, "27.18")
        '
        'LabelT374
        '
        Me.LabelT374.BackColor = System.Drawing.Color.White
        Me.LabelT374.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT374.Livello = 2
        Me.LabelT374.Location = New System.Drawing.Point(103, 36)
        Me.LabelT374.myB = 0
        Me.LabelT374.myComplemento2 = False
        Me.LabelT374.myDimValue = 2
        Me.LabelT374.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT374.myFloatingPoint = False
        Me.LabelT374.myFormat = "0.0"
        Me.LabelT374.myItemsCP = New String(-1) {}
        Me.LabelT374.myOffset = 0
        Me.LabelT374.myP = 0
        Me.LabelT374.myValue = ""
        Me.LabelT374.Name = "LabelT374"
        Me.LabelT374.Size = New System.Drawing.Size(43, 21)
        Me.LabelT374.TabIndex = 1171
        Me.LabelT374.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT374, "27.17")
        '
        'LabelT366
        '
        Me.LabelT366.BackColor = System.Drawing.Color.White
        Me.LabelT366.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT366.Livello = 2
        Me.LabelT366.Location = New System.Drawing.Point(103, 412)
        Me.LabelT366.myB = 0
        Me.LabelT366.myComplemento2 = False
        Me.LabelT366.myDimValue = 1
        Me.LabelT366.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT366.myFloatingPoint = False
        Me.LabelT366.myFormat = "0"
        Me.LabelT366.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT366.myOffset = 0
        Me.LabelT366.myP = 0
        Me.LabelT366.myValue = ""
        Me.LabelT366.Name = "LabelT366"
        Me.LabelT366.Size = New System.Drawing.Size(43, 21)
        Me.LabelT366.TabIndex = 1170
        Me.LabelT366.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT366, "27.25")
        '
        'LabelT367
        '
        Me.LabelT367.BackColor = System.Drawing.Color.White
        Me.LabelT367.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT367.Livello = 2
        Me.LabelT367.Location = New System.Drawing.Point(103, 365)
        Me.LabelT367.myB = 0
        Me.LabelT367.myComplemento2 = False
        Me.LabelT367.myDimValue = 1
        Me.LabelT367.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT367.myFloatingPoint = False
        Me.LabelT367.myFormat = "0"
        Me.LabelT367.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT367.myOffset = 0
        Me.LabelT367.myP = 0
        Me.LabelT367.myValue = ""
        Me.LabelT367.Name = "LabelT367"
        Me.LabelT367.Size = New System.Drawing.Size(43, 21)
        Me.LabelT367.TabIndex = 1169
        Me.LabelT367.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT367, "27.24")
        '
        'LabelT368
        '
        Me.LabelT368.BackColor = System.Drawing.Color.White
        Me.LabelT368.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT368.Livello = 2
        Me.LabelT368.Location = New System.Drawing.Point(103, 318)
        Me.LabelT368.myB = 0
        Me.LabelT368.myComplemento2 = False
        Me.LabelT368.myDimValue = 1
        Me.LabelT368.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT368.myFloatingPoint = False
        Me.LabelT368.myFormat = "0"
        Me.LabelT368.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT368.myOffset = 0
        Me.LabelT368.myP = 0
        Me.LabelT368.myValue = ""
        Me.LabelT368.Name = "LabelT368"
        Me.LabelT368.Size = New System.Drawing.Size(43, 21)
        Me.LabelT368.TabIndex = 1168
        Me.LabelT368.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT368, "27.23")
        '
        'LabelT369
        '
        Me.LabelT369.BackColor = System.Drawing.Color.White
        Me.LabelT369.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT369.Livello = 2
        Me.LabelT369.Location = New System.Drawing.Point(103, 271)
        Me.LabelT369.myB = 0
        Me.LabelT369.myComplemento2 = False
        Me.LabelT369.myDimValue = 1
        Me.LabelT369.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT369.myFloatingPoint = False
        Me.LabelT369.myFormat = "0"
        Me.LabelT369.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT369.myOffset = 0
        Me.LabelT369.myP = 0
        Me.LabelT369.myValue = ""
        Me.LabelT369.Name = "LabelT369"
        Me.LabelT369.Size = New System.Drawing.Size(43, 21)
        Me.LabelT369.TabIndex = 1167
        Me.LabelT369.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT369, "27.22")
        '
        'LabelT370
        '
        Me.LabelT370.BackColor = System.Drawing.Color.White
        Me.LabelT370.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT370.Livello = 2
        Me.LabelT370.Location = New System.Drawing.Point(103, 224)
        Me.LabelT370.myB = 0
        Me.LabelT370.myComplemento2 = False
        Me.LabelT370.myDimValue = 1
        Me.LabelT370.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT370.myFloatingPoint = False
        Me.LabelT370.myFormat = "0"
        Me.LabelT370.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT370.myOffset = 0
        Me.LabelT370.myP = 0
        Me.LabelT370.myValue = ""
        Me.LabelT370.Name = "LabelT370"
        Me.LabelT370.Size = New System.Drawing.Size(43, 21)
        Me.LabelT370.TabIndex = 1166
        Me.LabelT370.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT370, "27.21")
        '
        'LabelT371
        '
        Me.LabelT371.BackColor = System.Drawing.Color.White
        Me.LabelT371.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT371.Livello = 2
        Me.LabelT371.Location = New System.Drawing.Point(103, 177)
        Me.LabelT371.myB = 0
        Me.LabelT371.myComplemento2 = False
        Me.LabelT371.myDimValue = 1
        Me.LabelT371.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT371.myFloatingPoint = False
        Me.LabelT371.myFormat = "0"
        Me.LabelT371.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT371.myOffset = 0
        Me.LabelT371.myP = 0
        Me.LabelT371.myValue = ""
        Me.LabelT371.Name = "LabelT371"
        Me.LabelT371.Size = New System.Drawing.Size(43, 21)
        Me.LabelT371.TabIndex = 1165
        Me.LabelT371.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT371, "27.20")
        '
        'DomainUpDown12
        '
        Me.DomainUpDown12.BackColor = System.Drawing.Color.White
        Me.DomainUpDown12.ForeColor = System.Drawing.Color.Blue
        Me.DomainUpDown12.Items.Add("ON")
        Me.DomainUpDown12.Items.Add("OFF")
        Me.DomainUpDown12.Location = New System.Drawing.Point(214, 412)
        Me.DomainUpDown12.Name = "DomainUpDown12"
        Me.DomainUpDown12.ReadOnly = True
        Me.DomainUpDown12.Size = New System.Drawing.Size(54, 21)
        Me.DomainUpDown12.TabIndex = 1161
        Me.DomainUpDown12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.DomainUpDown12, "10.25")
        '
        'DomainUpDown13
        '
        Me.DomainUpDown13.BackColor = System.Drawing.Color.White
        Me.DomainUpDown13.ForeColor = System.Drawing.Color.Blue
        Me.DomainUpDown13.Items.Add("ON")
        Me.DomainUpDown13.Items.Add("OFF")
        Me.DomainUpDown13.Location = New System.Drawing.Point(214, 365)
        Me.DomainUpDown13.Name = "DomainUpDown13"
        Me.DomainUpDown13.ReadOnly = True
        Me.DomainUpDown13.Size = New System.Drawing.Size(54, 21)
        Me.DomainUpDown13.TabIndex = 1160
        Me.DomainUpDown13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.DomainUpDown13, "10.24")
        '
        'DomainUpDown14
        '
        Me.DomainUpDown14.BackColor = System.Drawing.Color.White
        Me.DomainUpDown14.ForeColor = System.Drawing.Color.Blue
        Me.DomainUpDown14.Items.Add("ON")
        Me.DomainUpDown14.Items.Add("OFF")
        Me.DomainUpDown14.Location = New System.Drawing.Point(214, 318)
        Me.DomainUpDown14.Name = "DomainUpDown14"
        Me.DomainUpDown14.ReadOnly = True
        Me.DomainUpDown14.Size = New System.Drawing.Size(54, 21)
        Me.DomainUpDown14.TabIndex = 1159
        Me.DomainUpDown14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.DomainUpDown14, "10.23")
        '
        'DomainUpDown15
        '
        Me.DomainUpDown15.BackColor = System.Drawing.Color.White
        Me.DomainUpDown15.ForeColor = System.Drawing.Color.Blue
        Me.DomainUpDown15.Items.Add("ON")
        Me.DomainUpDown15.Items.Add("OFF")
        Me.DomainUpDown15.Location = New System.Drawing.Point(214, 271)
        Me.DomainUpDown15.Name = "DomainUpDown15"
        Me.DomainUpDown15.ReadOnly = True
        Me.DomainUpDown15.Size = New System.Drawing.Size(54, 21)
        Me.DomainUpDown15.TabIndex = 1158
        Me.DomainUpDown15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.DomainUpDown15, "10.22")
        '
        'DomainUpDown16
        '
        Me.DomainUpDown16.BackColor = System.Drawing.Color.White
        Me.DomainUpDown16.ForeColor = System.Drawing.Color.Blue
        Me.DomainUpDown16.Items.Add("ON")
        Me.DomainUpDown16.Items.Add("OFF")
        Me.DomainUpDown16.Location = New System.Drawing.Point(214, 224)
        Me.DomainUpDown16.Name = "DomainUpDown16"
        Me.DomainUpDown16.ReadOnly = True
        Me.DomainUpDown16.Size = New System.Drawing.Size(54, 21)
        Me.DomainUpDown16.TabIndex = 1157
        Me.DomainUpDown16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.DomainUpDown16, "10.21")
        '
        'DomainUpDown17
        '
        Me.DomainUpDown17.BackColor = System.Drawing.Color.White
        Me.DomainUpDown17.ForeColor = System.Drawing.Color.Blue
        Me.DomainUpDown17.Items.Add("ON")
        Me.DomainUpDown17.Items.Add("OFF")
        Me.DomainUpDown17.Location = New System.Drawing.Point(214, 177)
        Me.DomainUpDown17.Name = "DomainUpDown17"
        Me.DomainUpDown17.ReadOnly = True
        Me.DomainUpDown17.Size = New System.Drawing.Size(54, 21)
        Me.DomainUpDown17.TabIndex = 1156
        Me.DomainUpDown17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.DomainUpDown17, "10.20")
        '
        'NumericUpDown82
        '
        Me.NumericUpDown82.ForeColor = System.Drawing.Color.Blue
        Me.NumericUpDown82.Location = New System.Drawing.Point(214, 130)
        Me.NumericUpDown82.Name = "NumericUpDown82"
        Me.NumericUpDown82.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown82.TabIndex = 1155
        Me.NumericUpDown82.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDown82, "10.19")
        '
        'NumericUpDown83
        '
        Me.NumericUpDown83.ForeColor = System.Drawing.Color.Blue
        Me.NumericUpDown83.Location = New System.Drawing.Point(214, 83)
        Me.NumericUpDown83.Name = "NumericUpDown83"
        Me.NumericUpDown83.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown83.TabIndex = 1154
        Me.NumericUpDown83.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDown83, "10.18")
        '
        'NumericUpDown84
        '
        Me.NumericUpDown84.ForeColor = System.Drawing.Color.Blue
        Me.NumericUpDown84.Location = New System.Drawing.Point(214, 36)
        Me.NumericUpDown84.Name = "NumericUpDown84"
        Me.NumericUpDown84.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown84.TabIndex = 1153
        Me.NumericUpDown84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDown84, "10.17")
        '
        'CheckBox1
        '
        Me.CheckBox1.AccessibleName = "19"
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox1.Location = New System.Drawing.Point(199, 133)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 1152
        Me.ToolTipPar.SetToolTip(Me.CheckBox1, "10.19")
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AccessibleName = "25"
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox3.Location = New System.Drawing.Point(198, 415)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 1142
        Me.ToolTipPar.SetToolTip(Me.CheckBox3, "10.25")
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AccessibleName = "24"
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox4.Location = New System.Drawing.Point(198, 368)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 1141
        Me.ToolTipPar.SetToolTip(Me.CheckBox4, "10.24")
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AccessibleName = "23"
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox5.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox5.Location = New System.Drawing.Point(198, 321)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5.TabIndex = 1140
        Me.ToolTipPar.SetToolTip(Me.CheckBox5, "10.23")
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AccessibleName = "22"
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox6.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox6.Location = New System.Drawing.Point(198, 274)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox6.TabIndex = 1139
        Me.ToolTipPar.SetToolTip(Me.CheckBox6, "10.22")
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AccessibleName = "21"
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox7.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox7.Location = New System.Drawing.Point(198, 227)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox7.TabIndex = 1138
        Me.ToolTipPar.SetToolTip(Me.CheckBox7, "10.21")
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AccessibleName = "18"
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox8.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox8.Location = New System.Drawing.Point(199, 86)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox8.TabIndex = 1137
        Me.ToolTipPar.SetToolTip(Me.CheckBox8, "10.18")
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AccessibleName = "17"
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox9.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox9.Location = New System.Drawing.Point(199, 39)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox9.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox9.TabIndex = 1136
        Me.ToolTipPar.SetToolTip(Me.CheckBox9, "10.17")
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        Me.CheckBox25.AccessibleName = "20"
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox25.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox25.Location = New System.Drawing.Point(198, 180)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox25.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox25.TabIndex = 1135
        Me.ToolTipPar.SetToolTip(Me.CheckBox25, "10.20")
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'LabelT224
        '
        Me.LabelT224.BackColor = System.Drawing.Color.White
        Me.LabelT224.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT224.ForeColor = System.Drawing.Color.Blue
        Me.LabelT224.Livello = 2
        Me.LabelT224.Location = New System.Drawing.Point(150, 412)
        Me.LabelT224.myB = 0
        Me.LabelT224.myComplemento2 = False
        Me.LabelT224.myDimValue = 1
        Me.LabelT224.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT224.myFloatingPoint = False
        Me.LabelT224.myFormat = "0"
        Me.LabelT224.myItemsCP = New String() {"0=OFF", "1=ON", "2=AUTO"}
        Me.LabelT224.myOffset = 0
        Me.LabelT224.myP = 0
        Me.LabelT224.myValue = ""
        Me.LabelT224.Name = "LabelT224"
        Me.LabelT224.Size = New System.Drawing.Size(43, 21)
        Me.LabelT224.TabIndex = 1151
        Me.LabelT224.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT224, "10.25")
        '
        'LabelT225
        '
        Me.LabelT225.BackColor = System.Drawing.Color.White
        Me.LabelT225.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT225.ForeColor = System.Drawing.Color.Blue
        Me.LabelT225.Livello = 2
        Me.LabelT225.Location = New System.Drawing.Point(150, 365)
        Me.LabelT225.myB = 0
        Me.LabelT225.myComplemento2 = False
        Me.LabelT225.myDimValue = 1
        Me.LabelT225.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT225.myFloatingPoint = False
        Me.LabelT225.myFormat = "0"
        Me.LabelT225.myItemsCP = New String() {"0=OFF", "1=ON", "2=AUTO"}
        Me.LabelT225.myOffset = 0
        Me.LabelT225.myP = 0
        Me.LabelT225.myValue = ""
        Me.LabelT225.Name = "LabelT225"
        Me.LabelT225.Size = New System.Drawing.Size(43, 21)
        Me.LabelT225.TabIndex = 1150
        Me.LabelT225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT225, "10.24")
        '
        'LabelT226
        '
        Me.LabelT226.BackColor = System.Drawing.Color.White
        Me.LabelT226.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT226.ForeColor = System.Drawing.Color.Blue
        Me.LabelT226.Livello = 2
        Me.LabelT226.Location = New System.Drawing.Point(150, 318)
        Me.LabelT226.myB = 0
        Me.LabelT226.myComplemento2 = False
        Me.LabelT226.myDimValue = 1
        Me.LabelT226.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT226.myFloatingPoint = False
        Me.LabelT226.myFormat = "0"
        Me.LabelT226.myItemsCP = New String() {"0=OFF", "1=ON", "2=AUTO"}
        Me.LabelT226.myOffset = 0
        Me.LabelT226.myP = 0
        Me.LabelT226.myValue = ""
        Me.LabelT226.Name = "LabelT226"
        Me.LabelT226.Size = New System.Drawing.Size(43, 21)
        Me.LabelT226.TabIndex = 1149
        Me.LabelT226.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT226, "10.23")
        '
        'LabelT227
        '
        Me.LabelT227.BackColor = System.Drawing.Color.White
        Me.LabelT227.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT227.ForeColor = System.Drawing.Color.Blue
        Me.LabelT227.Livello = 2
        Me.LabelT227.Location = New System.Drawing.Point(150, 271)
        Me.LabelT227.myB = 0
        Me.LabelT227.myComplemento2 = False
        Me.LabelT227.myDimValue = 1
        Me.LabelT227.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT227.myFloatingPoint = False
        Me.LabelT227.myFormat = "0"
        Me.LabelT227.myItemsCP = New String() {"0=OFF", "1=ON", "2=AUTO"}
        Me.LabelT227.myOffset = 0
        Me.LabelT227.myP = 0
        Me.LabelT227.myValue = ""
        Me.LabelT227.Name = "LabelT227"
        Me.LabelT227.Size = New System.Drawing.Size(43, 21)
        Me.LabelT227.TabIndex = 1148
        Me.LabelT227.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT227, "10.22")
        '
        'LabelT228
        '
        Me.LabelT228.BackColor = System.Drawing.Color.White
        Me.LabelT228.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT228.ForeColor = System.Drawing.Color.Blue
        Me.LabelT228.Livello = 2
        Me.LabelT228.Location = New System.Drawing.Point(150, 224)
        Me.LabelT228.myB = 0
        Me.LabelT228.myComplemento2 = False
        Me.LabelT228.myDimValue = 1
        Me.LabelT228.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT228.myFloatingPoint = False
        Me.LabelT228.myFormat = "0"
        Me.LabelT228.myItemsCP = New String() {"0=OFF", "1=ON", "2=AUTO"}
        Me.LabelT228.myOffset = 0
        Me.LabelT228.myP = 0
        Me.LabelT228.myValue = ""
        Me.LabelT228.Name = "LabelT228"
        Me.LabelT228.Size = New System.Drawing.Size(43, 21)
        Me.LabelT228.TabIndex = 1147
    End Sub

End Class
