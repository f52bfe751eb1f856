Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart34()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmVaporeL1))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        me.LabelT258.myP = 0
        me.LabelT258.myValue = ""
        me.LabelT258.Name = "LabelT258"
        me.LabelT258.Size = New System.Drawing.Size(46, 17)
        me.LabelT258.TabIndex = 1225
        me.LabelT258.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT258, "12.39")
        me.LabelT249.BackColor = System.Drawing.Color.White
        me.LabelT249.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT249.Livello = 2
        me.LabelT249.Location = New System.Drawing.Point(652, 177)
        me.LabelT249.myB = 0
        me.LabelT249.myComplemento2 = false
        me.LabelT249.myDimValue = 1
        me.LabelT249.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT249.myFloatingPoint = false
        me.LabelT249.myFormat = "0"
        me.LabelT249.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT249.myOffset = 0
        me.LabelT249.myP = 0
        me.LabelT249.myValue = ""
        me.LabelT249.Name = "LabelT249"
        me.LabelT249.Size = New System.Drawing.Size(46, 17)
        me.LabelT249.TabIndex = 1216
        me.LabelT249.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT249, "12.38")
        me.LabelT250.BackColor = System.Drawing.Color.White
        me.LabelT250.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT250.Livello = 2
        me.LabelT250.Location = New System.Drawing.Point(652, 159)
        me.LabelT250.myB = 0
        me.LabelT250.myComplemento2 = false
        me.LabelT250.myDimValue = 1
        me.LabelT250.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT250.myFloatingPoint = false
        me.LabelT250.myFormat = "0"
        me.LabelT250.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT250.myOffset = 0
        me.LabelT250.myP = 0
        me.LabelT250.myValue = ""
        me.LabelT250.Name = "LabelT250"
        me.LabelT250.Size = New System.Drawing.Size(46, 17)
        me.LabelT250.TabIndex = 1215
        me.LabelT250.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT250, "12.37")
        me.LabelT251.BackColor = System.Drawing.Color.White
        me.LabelT251.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT251.Livello = 2
        me.LabelT251.Location = New System.Drawing.Point(652, 141)
        me.LabelT251.myB = 0
        me.LabelT251.myComplemento2 = false
        me.LabelT251.myDimValue = 1
        me.LabelT251.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT251.myFloatingPoint = false
        me.LabelT251.myFormat = "0"
        me.LabelT251.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT251.myOffset = 0
        me.LabelT251.myP = 0
        me.LabelT251.myValue = ""
        me.LabelT251.Name = "LabelT251"
        me.LabelT251.Size = New System.Drawing.Size(46, 17)
        me.LabelT251.TabIndex = 1214
        me.LabelT251.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT251, "12.36")
        me.LabelT252.BackColor = System.Drawing.Color.White
        me.LabelT252.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT252.Livello = 2
        me.LabelT252.Location = New System.Drawing.Point(652, 123)
        me.LabelT252.myB = 0
        me.LabelT252.myComplemento2 = false
        me.LabelT252.myDimValue = 1
        me.LabelT252.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT252.myFloatingPoint = false
        me.LabelT252.myFormat = "0"
        me.LabelT252.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT252.myOffset = 0
        me.LabelT252.myP = 0
        me.LabelT252.myValue = ""
        me.LabelT252.Name = "LabelT252"
        me.LabelT252.Size = New System.Drawing.Size(46, 17)
        me.LabelT252.TabIndex = 1213
        me.LabelT252.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT252, "12.35")
        me.LabelT253.BackColor = System.Drawing.Color.White
        me.LabelT253.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT253.Livello = 2
        me.LabelT253.Location = New System.Drawing.Point(652, 105)
        me.LabelT253.myB = 0
        me.LabelT253.myComplemento2 = false
        me.LabelT253.myDimValue = 1
        me.LabelT253.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT253.myFloatingPoint = false
        me.LabelT253.myFormat = "0"
        me.LabelT253.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT253.myOffset = 0
        me.LabelT253.myP = 0
        me.LabelT253.myValue = ""
        me.LabelT253.Name = "LabelT253"
        me.LabelT253.Size = New System.Drawing.Size(46, 17)
        me.LabelT253.TabIndex = 1212
        me.LabelT253.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT253, "12.34")
        me.LabelT254.BackColor = System.Drawing.Color.White
        me.LabelT254.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT254.Livello = 2
        me.LabelT254.Location = New System.Drawing.Point(652, 87)
        me.LabelT254.myB = 0
        me.LabelT254.myComplemento2 = false
        me.LabelT254.myDimValue = 1
        me.LabelT254.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT254.myFloatingPoint = false
        me.LabelT254.myFormat = "0"
        me.LabelT254.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT254.myOffset = 0
        me.LabelT254.myP = 0
        me.LabelT254.myValue = ""
        me.LabelT254.Name = "LabelT254"
        me.LabelT254.Size = New System.Drawing.Size(46, 17)
        me.LabelT254.TabIndex = 1211
        me.LabelT254.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT254, "12.33")
        me.LabelT255.BackColor = System.Drawing.Color.White
        me.LabelT255.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT255.Livello = 2
        me.LabelT255.Location = New System.Drawing.Point(652, 69)
        me.LabelT255.myB = 0
        me.LabelT255.myComplemento2 = false
        me.LabelT255.myDimValue = 1
        me.LabelT255.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT255.myFloatingPoint = false
        me.LabelT255.myFormat = "0"
        me.LabelT255.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT255.myOffset = 0
        me.LabelT255.myP = 0
        me.LabelT255.myValue = ""
        me.LabelT255.Name = "LabelT255"
        me.LabelT255.Size = New System.Drawing.Size(46, 17)
        me.LabelT255.TabIndex = 1210
        me.LabelT255.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT255, "12.32")
        me.LabelT256.BackColor = System.Drawing.Color.White
        me.LabelT256.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT256.Livello = 2
        me.LabelT256.Location = New System.Drawing.Point(652, 51)
        me.LabelT256.myB = 0
        me.LabelT256.myComplemento2 = false
        me.LabelT256.myDimValue = 1
        me.LabelT256.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT256.myFloatingPoint = false
        me.LabelT256.myFormat = "0"
        me.LabelT256.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT256.myOffset = 0
        me.LabelT256.myP = 0
        me.LabelT256.myValue = ""
        me.LabelT256.Name = "LabelT256"
        me.LabelT256.Size = New System.Drawing.Size(46, 17)
        me.LabelT256.TabIndex = 1209
        me.LabelT256.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT256, "12.31")
        me.LabelT84.BackColor = System.Drawing.Color.White
        me.LabelT84.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT84.Livello = 2
        me.LabelT84.Location = New System.Drawing.Point(652, 33)
        me.LabelT84.myB = 0
        me.LabelT84.myComplemento2 = false
        me.LabelT84.myDimValue = 1
        me.LabelT84.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT84.myFloatingPoint = false
        me.LabelT84.myFormat = "0"
        me.LabelT84.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT84.myOffset = 0
        me.LabelT84.myP = 0
        me.LabelT84.myValue = ""
        me.LabelT84.Name = "LabelT84"
        me.LabelT84.Size = New System.Drawing.Size(46, 17)
        me.LabelT84.TabIndex = 1178
        me.LabelT84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT84, "12.30")
        me.LabelT85.BackColor = System.Drawing.Color.White
        me.LabelT85.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT85.Livello = 2
        me.LabelT85.Location = New System.Drawing.Point(652, 15)
        me.LabelT85.myB = 0
        me.LabelT85.myComplemento2 = false
        me.LabelT85.myDimValue = 1
        me.LabelT85.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT85.myFloatingPoint = false
        me.LabelT85.myFormat = "0"
        me.LabelT85.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT85.myOffset = 0
        me.LabelT85.myP = 0
        me.LabelT85.myValue = ""
        me.LabelT85.Name = "LabelT85"
        me.LabelT85.Size = New System.Drawing.Size(46, 17)
        me.LabelT85.TabIndex = 1177
        me.LabelT85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT85, "12.29")
        me.LabelT86.BackColor = System.Drawing.Color.White
        me.LabelT86.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT86.Livello = 2
        me.LabelT86.Location = New System.Drawing.Point(275, 502)
        me.LabelT86.myB = 0
        me.LabelT86.myComplemento2 = false
        me.LabelT86.myDimValue = 1
        me.LabelT86.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT86.myFloatingPoint = false
        me.LabelT86.myFormat = "0"
        me.LabelT86.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT86.myOffset = 0
        me.LabelT86.myP = 0
        me.LabelT86.myValue = ""
        me.LabelT86.Name = "LabelT86"
        me.LabelT86.Size = New System.Drawing.Size(46, 17)
        me.LabelT86.TabIndex = 1176
        me.LabelT86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT86, "12.28")
        me.LabelT87.BackColor = System.Drawing.Color.White
        me.LabelT87.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT87.Livello = 2
        me.LabelT87.Location = New System.Drawing.Point(275, 484)
        me.LabelT87.myB = 0
        me.LabelT87.myComplemento2 = false
        me.LabelT87.myDimValue = 1
        me.LabelT87.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT87.myFloatingPoint = false
        me.LabelT87.myFormat = "0"
        me.LabelT87.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT87.myOffset = 0
        me.LabelT87.myP = 0
        me.LabelT87.myValue = ""
        me.LabelT87.Name = "LabelT87"
        me.LabelT87.Size = New System.Drawing.Size(46, 17)
        me.LabelT87.TabIndex = 1175
        me.LabelT87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT87, "12.27")
        me.LabelT58.BackColor = System.Drawing.Color.White
        me.LabelT58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT58.Livello = 2
        me.LabelT58.Location = New System.Drawing.Point(275, 465)
        me.LabelT58.myB = 0
        me.LabelT58.myComplemento2 = false
        me.LabelT58.myDimValue = 1
        me.LabelT58.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT58.myFloatingPoint = false
        me.LabelT58.myFormat = "0"
        me.LabelT58.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT58.myOffset = 0
        me.LabelT58.myP = 0
        me.LabelT58.myValue = ""
        me.LabelT58.Name = "LabelT58"
        me.LabelT58.Size = New System.Drawing.Size(46, 17)
        me.LabelT58.TabIndex = 1174
        me.LabelT58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT58, "12.26")
        me.LabelT59.BackColor = System.Drawing.Color.White
        me.LabelT59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT59.Livello = 2
        me.LabelT59.Location = New System.Drawing.Point(275, 447)
        me.LabelT59.myB = 0
        me.LabelT59.myComplemento2 = false
        me.LabelT59.myDimValue = 1
        me.LabelT59.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT59.myFloatingPoint = false
        me.LabelT59.myFormat = "0"
        me.LabelT59.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT59.myOffset = 0
        me.LabelT59.myP = 0
        me.LabelT59.myValue = ""
        me.LabelT59.Name = "LabelT59"
        me.LabelT59.Size = New System.Drawing.Size(46, 17)
        me.LabelT59.TabIndex = 1173
        me.LabelT59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT59, "12.25")
        me.LabelT60.BackColor = System.Drawing.Color.White
        me.LabelT60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT60.Livello = 2
        me.LabelT60.Location = New System.Drawing.Point(275, 429)
        me.LabelT60.myB = 0
        me.LabelT60.myComplemento2 = false
        me.LabelT60.myDimValue = 1
        me.LabelT60.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT60.myFloatingPoint = false
        me.LabelT60.myFormat = "0"
        me.LabelT60.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT60.myOffset = 0
        me.LabelT60.myP = 0
        me.LabelT60.myValue = ""
        me.LabelT60.Name = "LabelT60"
        me.LabelT60.Size = New System.Drawing.Size(46, 17)
        me.LabelT60.TabIndex = 1172
        me.LabelT60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT60, "12.24")
        me.LabelT61.BackColor = System.Drawing.Color.White
        me.LabelT61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT61.Livello = 2
        me.LabelT61.Location = New System.Drawing.Point(275, 411)
        me.LabelT61.myB = 0
        me.LabelT61.myComplemento2 = false
        me.LabelT61.myDimValue = 1
        me.LabelT61.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT61.myFloatingPoint = false
        me.LabelT61.myFormat = "0"
        me.LabelT61.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT61.myOffset = 0
        me.LabelT61.myP = 0
        me.LabelT61.myValue = ""
        me.LabelT61.Name = "LabelT61"
        me.LabelT61.Size = New System.Drawing.Size(46, 17)
        me.LabelT61.TabIndex = 1171
        me.LabelT61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT61, "12.23")
        me.LabelT62.BackColor = System.Drawing.Color.White
        me.LabelT62.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT62.Livello = 2
        me.LabelT62.Location = New System.Drawing.Point(275, 393)
        me.LabelT62.myB = 0
        me.LabelT62.myComplemento2 = false
        me.LabelT62.myDimValue = 1
        me.LabelT62.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT62.myFloatingPoint = false
        me.LabelT62.myFormat = "0"
        me.LabelT62.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT62.myOffset = 0
        me.LabelT62.myP = 0
        me.LabelT62.myValue = ""
        me.LabelT62.Name = "LabelT62"
        me.LabelT62.Size = New System.Drawing.Size(46, 17)
        me.LabelT62.TabIndex = 1170
        me.LabelT62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT62, "12.22")
        me.LabelT63.BackColor = System.Drawing.Color.White
        me.LabelT63.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT63.Livello = 2
        me.LabelT63.Location = New System.Drawing.Point(275, 375)
        me.LabelT63.myB = 0
        me.LabelT63.myComplemento2 = false
        me.LabelT63.myDimValue = 1
        me.LabelT63.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT63.myFloatingPoint = false
        me.LabelT63.myFormat = "0"
        me.LabelT63.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT63.myOffset = 0
        me.LabelT63.myP = 0
        me.LabelT63.myValue = ""
        me.LabelT63.Name = "LabelT63"
        me.LabelT63.Size = New System.Drawing.Size(46, 17)
        me.LabelT63.TabIndex = 1169
        me.LabelT63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT63, "12.21")
        me.LabelT64.BackColor = System.Drawing.Color.White
        me.LabelT64.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT64.Livello = 2
        me.LabelT64.Location = New System.Drawing.Point(275, 357)
        me.LabelT64.myB = 0
        me.LabelT64.myComplemento2 = false
        me.LabelT64.myDimValue = 1
        me.LabelT64.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT64.myFloatingPoint = false
        me.LabelT64.myFormat = "0"
        me.LabelT64.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT64.myOffset = 0
        me.LabelT64.myP = 0
        me.LabelT64.myValue = ""
        me.LabelT64.Name = "LabelT64"
        me.LabelT64.Size = New System.Drawing.Size(46, 17)
        me.LabelT64.TabIndex = 1168
        me.LabelT64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT64, "12.20")
        me.LabelT65.BackColor = System.Drawing.Color.White
        me.LabelT65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT65.Livello = 2
        me.LabelT65.Location = New System.Drawing.Point(275, 339)
        me.LabelT65.myB = 0
        me.LabelT65.myComplemento2 = false
        me.LabelT65.myDimValue = 1
        me.LabelT65.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT65.myFloatingPoint = false
        me.LabelT65.myFormat = "0"
        me.LabelT65.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT65.myOffset = 0
        me.LabelT65.myP = 0
        me.LabelT65.myValue = ""
        me.LabelT65.Name = "LabelT65"
        me.LabelT65.Size = New System.Drawing.Size(46, 17)
        me.LabelT65.TabIndex = 1167
        me.LabelT65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT65, "12.19")
        me.LabelT66.BackColor = System.Drawing.Color.White
        me.LabelT66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT66.Livello = 2
        me.LabelT66.Location = New System.Drawing.Point(275, 321)
        me.LabelT66.myB = 0
        me.LabelT66.myComplemento2 = false
        me.LabelT66.myDimValue = 1
        me.LabelT66.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT66.myFloatingPoint = false
        me.LabelT66.myFormat = "0"
        me.LabelT66.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT66.myOffset = 0
        me.LabelT66.myP = 0
        me.LabelT66.myValue = ""
        me.LabelT66.Name = "LabelT66"
        me.LabelT66.Size = New System.Drawing.Size(46, 17)
        me.LabelT66.TabIndex = 1166
        me.LabelT66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT66, "12.18")
        me.LabelT67.BackColor = System.Drawing.Color.White
        me.LabelT67.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT67.Livello = 2
        me.LabelT67.Location = New System.Drawing.Point(275, 303)
        me.LabelT67.myB = 0
        me.LabelT67.myComplemento2 = false
        me.LabelT67.myDimValue = 1
        me.LabelT67.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT67.myFloatingPoint = false
        me.LabelT67.myFormat = "0"
        me.LabelT67.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT67.myOffset = 0
        me.LabelT67.myP = 0
        me.LabelT67.myValue = ""
        me.LabelT67.Name = "LabelT67"
        me.LabelT67.Size = New System.Drawing.Size(46, 17)
        me.LabelT67.TabIndex = 1165
        me.LabelT67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT67, "12.17")
        me.LabelT68.BackColor = System.Drawing.Color.White
        me.LabelT68.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT68.Livello = 2
        me.LabelT68.Location = New System.Drawing.Point(275, 285)
        me.LabelT68.myB = 0
        me.LabelT68.myComplemento2 = false
        me.LabelT68.myDimValue = 1
        me.LabelT68.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT68.myFloatingPoint = false
        me.LabelT68.myFormat = "0"
        me.LabelT68.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT68.myOffset = 0
        me.LabelT68.myP = 0
        me.LabelT68.myValue = ""
        me.LabelT68.Name = "LabelT68"
        me.LabelT68.Size = New System.Drawing.Size(46, 17)
        me.LabelT68.TabIndex = 1164
        me.LabelT68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT68, "12.16")
        me.LabelT69.BackColor = System.Drawing.Color.White
        me.LabelT69.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT69.Livello = 2
        me.LabelT69.Location = New System.Drawing.Point(275, 267)
        me.LabelT69.myB = 0
        me.LabelT69.myComplemento2 = false
        me.LabelT69.myDimValue = 1
        me.LabelT69.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT69.myFloatingPoint = false
        me.LabelT69.myFormat = "0"
        me.LabelT69.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT69.myOffset = 0
        me.LabelT69.myP = 0
        me.LabelT69.myValue = ""
        me.LabelT69.Name = "LabelT69"
        me.LabelT69.Size = New System.Drawing.Size(46, 17)
        me.LabelT69.TabIndex = 1163
        me.LabelT69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT69, "12.15")
        me.LabelT70.BackColor = System.Drawing.Color.White
        me.LabelT70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT70.Livello = 2
        me.LabelT70.Location = New System.Drawing.Point(275, 249)
        me.LabelT70.myB = 0
        me.LabelT70.myComplemento2 = false
        me.LabelT70.myDimValue = 1
        me.LabelT70.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT70.myFloatingPoint = false
        me.LabelT70.myFormat = "0"
        me.LabelT70.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT70.myOffset = 0
        me.LabelT70.myP = 0
        me.LabelT70.myValue = ""
        me.LabelT70.Name = "LabelT70"
        me.LabelT70.Size = New System.Drawing.Size(46, 17)
        me.LabelT70.TabIndex = 1162
        me.LabelT70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT70, "12.14")
        me.LabelT71.BackColor = System.Drawing.Color.White
        me.LabelT71.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT71.Livello = 2
        me.LabelT71.Location = New System.Drawing.Point(275, 231)
        me.LabelT71.myB = 0
        me.LabelT71.myComplemento2 = false
        me.LabelT71.myDimValue = 1
        me.LabelT71.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT71.myFloatingPoint = false
        me.LabelT71.myFormat = "0"
        me.LabelT71.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT71.myOffset = 0
        me.LabelT71.myP = 0
        me.LabelT71.myValue = ""
        me.LabelT71.Name = "LabelT71"
        me.LabelT71.Size = New System.Drawing.Size(46, 17)
        me.LabelT71.TabIndex = 1161
        me.LabelT71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT71, "12.13")
        me.LabelT72.BackColor = System.Drawing.Color.White
        me.LabelT72.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT72.Livello = 2
        me.LabelT72.Location = New System.Drawing.Point(275, 213)
        me.LabelT72.myB = 0
        me.LabelT72.myComplemento2 = false
        me.LabelT72.myDimValue = 1
        me.LabelT72.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT72.myFloatingPoint = false
        me.LabelT72.myFormat = "0"
        me.LabelT72.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT72.myOffset = 0
        me.LabelT72.myP = 0
        me.LabelT72.myValue = ""
        me.LabelT72.Name = "LabelT72"
        me.LabelT72.Size = New System.Drawing.Size(46, 17)
        me.LabelT72.TabIndex = 1160
        me.LabelT72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT72, "12.12")
        me.LabelT73.BackColor = System.Drawing.Color.White
        me.LabelT73.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT73.Livello = 2
        me.LabelT73.Location = New System.Drawing.Point(275, 195)
        me.LabelT73.myB = 0
        me.LabelT73.myComplemento2 = false
        me.LabelT73.myDimValue = 1
        me.LabelT73.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT73.myFloatingPoint = false
        me.LabelT73.myFormat = "0"
        me.LabelT73.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT73.myOffset = 0
        me.LabelT73.myP = 0
        me.LabelT73.myValue = ""
        me.LabelT73.Name = "LabelT73"
        me.LabelT73.Size = New System.Drawing.Size(46, 17)
        me.LabelT73.TabIndex = 1159
        me.LabelT73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT73, "12.11")
        me.LabelT74.BackColor = System.Drawing.Color.White
        me.LabelT74.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT74.Livello = 2
        me.LabelT74.Location = New System.Drawing.Point(275, 177)
        me.LabelT74.myB = 0
        me.LabelT74.myComplemento2 = false
        me.LabelT74.myDimValue = 1
        me.LabelT74.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT74.myFloatingPoint = false
        me.LabelT74.myFormat = "0"
        me.LabelT74.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT74.myOffset = 0
        me.LabelT74.myP = 0
        me.LabelT74.myValue = ""
        me.LabelT74.Name = "LabelT74"
        me.LabelT74.Size = New System.Drawing.Size(46, 17)
        me.LabelT74.TabIndex = 1158
        me.LabelT74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT74, "12.10")
        me.LabelT75.BackColor = System.Drawing.Color.White
        me.LabelT75.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT75.Livello = 2
        me.LabelT75.Location = New System.Drawing.Point(275, 159)
        me.LabelT75.myB = 0
        me.LabelT75.myComplemento2 = false
        me.LabelT75.myDimValue = 1
        me.LabelT75.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT75.myFloatingPoint = false
        me.LabelT75.myFormat = "0"
        me.LabelT75.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT75.myOffset = 0
        me.LabelT75.myP = 0
        me.LabelT75.myValue = ""
        me.LabelT75.Name = "LabelT75"
        me.LabelT75.Size = New System.Drawing.Size(46, 17)
        me.LabelT75.TabIndex = 1157
        me.LabelT75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT75, "12.09")
        me.LabelT76.BackColor = System.Drawing.Color.White
        me.LabelT76.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT76.Livello = 2
        me.LabelT76.Location = New System.Drawing.Point(275, 141)
        me.LabelT76.myB = 0
        me.LabelT76.myComplemento2 = false
        me.LabelT76.myDimValue = 1
        me.LabelT76.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT76.myFloatingPoint = false
        me.LabelT76.myFormat = "0"
        me.LabelT76.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT76.myOffset = 0
        me.LabelT76.myP = 0
        me.LabelT76.myValue = ""
        me.LabelT76.Name = "LabelT76"
        me.LabelT76.Size = New System.Drawing.Size(46, 17)
        me.LabelT76.TabIndex = 1156
        me.LabelT76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT76, "12.08")
        me.LabelT77.BackColor = System.Drawing.Color.White
        me.LabelT77.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT77.Livello = 2
        me.LabelT77.Location = New System.Drawing.Point(275, 123)
        me.LabelT77.myB = 0
        me.LabelT77.myComplemento2 = false
        me.LabelT77.myDimValue = 1
        me.LabelT77.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT77.myFloatingPoint = false
        me.LabelT77.myFormat = "0"
        me.LabelT77.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT77.myOffset = 0
        me.LabelT77.myP = 0
        me.LabelT77.myValue = ""
        me.LabelT77.Name = "LabelT77"
        me.LabelT77.Size = New System.Drawing.Size(46, 17)
        me.LabelT77.TabIndex = 1155
        me.LabelT77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT77, "12.07")
        me.LabelT78.BackColor = System.Drawing.Color.White
        me.LabelT78.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT78.Livello = 2
        me.LabelT78.Location = New System.Drawing.Point(275, 105)
        me.LabelT78.myB = 0
        me.LabelT78.myComplemento2 = false
        me.LabelT78.myDimValue = 1
        me.LabelT78.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT78.myFloatingPoint = false
        me.LabelT78.myFormat = "0"
        me.LabelT78.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT78.myOffset = 0
        me.LabelT78.myP = 0
        me.LabelT78.myValue = ""
        me.LabelT78.Name = "LabelT78"
        me.LabelT78.Size = New System.Drawing.Size(46, 17)
        me.LabelT78.TabIndex = 1154
        me.LabelT78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT78, "12.06")
        me.LabelT79.BackColor = System.Drawing.Color.White
        me.LabelT79.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT79.Livello = 2
        me.LabelT79.Location = New System.Drawing.Point(275, 87)
        me.LabelT79.myB = 0
        me.LabelT79.myComplemento2 = false
        me.LabelT79.myDimValue = 1
        me.LabelT79.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT79.myFloatingPoint = false
        me.LabelT79.myFormat = "0"
        me.LabelT79.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT79.myOffset = 0
        me.LabelT79.myP = 0
        me.LabelT79.myValue = ""
        me.LabelT79.Name = "LabelT79"
        me.LabelT79.Size = New System.Drawing.Size(46, 17)
        me.LabelT79.TabIndex = 1153
        me.LabelT79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT79, "12.05")
        me.LabelT80.BackColor = System.Drawing.Color.White
        me.LabelT80.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT80.Livello = 2
        me.LabelT80.Location = New System.Drawing.Point(275, 69)
        me.LabelT80.myB = 0
        me.LabelT80.myComplemento2 = false
        me.LabelT80.myDimValue = 1
        me.LabelT80.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT80.myFloatingPoint = false
        me.LabelT80.myFormat = "0"
        me.LabelT80.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT80.myOffset = 0
        me.LabelT80.myP = 0
        me.LabelT80.myValue = ""
        me.LabelT80.Name = "LabelT80"
        me.LabelT80.Size = New System.Drawing.Size(46, 17)
        me.LabelT80.TabIndex = 1152
        me.LabelT80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT80, "12.04")
        me.LabelT81.BackColor = System.Drawing.Color.White
        me.LabelT81.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT81.Livello = 2
        me.LabelT81.Location = New System.Drawing.Point(275, 51)
        me.LabelT81.myB = 0
        me.LabelT81.myComplemento2 = false
        me.LabelT81.myDimValue = 1
        me.LabelT81.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT81.myFloatingPoint = false
        me.LabelT81.myFormat = "0"
        me.LabelT81.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT81.myOffset = 0
        me.LabelT81.myP = 0
        me.LabelT81.myValue = ""
        me.LabelT81.Name = "LabelT81"
        me.LabelT81.Size = New System.Drawing.Size(46, 17)
        me.LabelT81.TabIndex = 1151
        me.LabelT81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT81, "12.03")
        me.LabelT82.BackColor = System.Drawing.Color.White
        me.LabelT82.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT82.Livello = 2
        me.LabelT82.Location = New System.Drawing.Point(275, 33)
        me.LabelT82.myB = 0
        me.LabelT82.myComplemento2 = false
        me.LabelT82.myDimValue = 1
        me.LabelT82.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT82.myFloatingPoint = false
        me.LabelT82.myFormat = "0"
        me.LabelT82.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT82.myOffset = 0
        me.LabelT82.myP = 0
        me.LabelT82.myValue = ""
        me.LabelT82.Name = "LabelT82"
        me.LabelT82.Size = New System.Drawing.Size(46, 17)
        me.LabelT82.TabIndex = 1150
        me.LabelT82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT82, "12.02")
        me.LabelT83.BackColor = System.Drawing.Color.White
        me.LabelT83.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.LabelT83.Livello = 2
        me.LabelT83.Location = New System.Drawing.Point(275, 15)
        me.LabelT83.myB = 0
        me.LabelT83.myComplemento2 = false
        me.LabelT83.myDimValue = 1
        me.LabelT83.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        me.LabelT83.myFloatingPoint = false
        me.LabelT83.myFormat = "0"
        me.LabelT83.myItemsCP = New String() {"0=OFF", "255=ON"}
        me.LabelT83.myOffset = 0
        me.LabelT83.myP = 0
        me.LabelT83.myValue = ""
        me.LabelT83.Name = "LabelT83"
        me.LabelT83.Size = New System.Drawing.Size(46, 17)
        me.LabelT83.TabIndex = 1149
        me.LabelT83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT83, "12.01")
        me.TP_Stato_Foto.BackColor = System.Drawing.Color.Lavender
        me.TP_Stato_Foto.Controls.Add(me.NFOTO)
        me.TP_Stato_Foto.Controls.Add(me.Label964)
        me.TP_Stato_Foto.Controls.Add(me.Label963)
        me.TP_Stato_Foto.Controls.Add(me.DGVFdb)
        me.TP_Stato_Foto.Controls.Add(me.ButtonLIF)
        me.TP_Stato_Foto.Controls.Add(me.DGVF)
        me.TP_Stato_Foto.Controls.Add(me.LabelNfoto)
        me.TP_Stato_Foto.Location = New System.Drawing.Point(4, 22)
        me.TP_Stato_Foto.Name = "TP_Stato_Foto"
        me.TP_Stato_Foto.Padding = New System.Windows.Forms.Padding(3)
        me.TP_Stato_Foto.Size = New System.Drawing.Size(1148, 548)
        me.TP_Stato_Foto.TabIndex = 6
        me.TP_Stato_Foto.Tag = "709"
        me.TP_Stato_Foto.Text = "Foto Allarmi"
        me.TP_Stato_Foto.UseVisualStyleBackColor = true
        me.NFOTO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me.NFOTO.ForeColor = System.Drawing.SystemColors.WindowText
        me.NFOTO.ForeColor_OOR = System.Drawing.Color.Red
        me.NFOTO.ItemsCP = New String() {"100=ALL"}
        me.NFOTO.Livello = 2
        me.NFOTO.Location = New System.Drawing.Point(505, 510)
        me.NFOTO.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        me.NFOTO.myB = 0
        me.NFOTO.myDimValue = 1
        me.NFOTO.myEnabled = true
        me.NFOTO.myOffset = 0
        me.NFOTO.myP = 0
        me.NFOTO.Name = "NFOTO"
        me.NFOTO.Size = New System.Drawing.Size(49, 22)
        me.NFOTO.TabIndex = 980
        me.NFOTO.Value = New Decimal(New Integer() {17, 0, 0, 0})
        me.Label964.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me.Label964.Location = New System.Drawing.Point(572, 15)
        me.Label964.Name = "Label964"
        me.Label964.Size = New System.Drawing.Size(542, 16)
        me.Label964.TabIndex = 979
        me.Label964.Text = "DATABASE"
        me.Label964.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        me.Label963.Font = New System.Drawing.Font("Verdana", 12!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me.Label963.Location = New System.Drawing.Point(12, 15)
        me.Label963.Name = "Label963"
        me.Label963.Size = New System.Drawing.Size(542, 16)
        me.Label963.TabIndex = 978
        me.Label963.Tag = "710"
        me.Label963.Text = "SCHEDA"
        me.Label963.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        me.DGVFdb.AllowUserToAddRows = false
        me.DGVFdb.AllowUserToDeleteRows = false
        me.DGVFdb.AllowUserToResizeRows = false
        me.DGVFdb.AutoGenerateColumns = false
        me.DGVFdb.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        me.DGVFdb.BackgroundColor = System.Drawing.Color.Lavender
        me.DGVFdb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        me.DGVFdb.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        me.DGVFdb.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        me.DGVFdb.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        me.DGVFdb.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_DataOra_db, Me.Column_AllarmeL_db, Me.Column_AllarmeM_db, Me.Column_AllarmeS_db, Me.Column_View, Me.Column_Delete})
        me.DGVFdb.DataSource = me.TabVaporeFotoBindingSource
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        me.DGVFdb.DefaultCellStyle = DataGridViewCellStyle7
        me.DGVFdb.Location = New System.Drawing.Point(575, 38)
        me.DGVFdb.MultiSelect = false
        me.DGVFdb.Name = "DGVFdb"
        me.DGVFdb.ReadOnly = true
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        me.DGVFdb.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        me.DGVFdb.RowHeadersVisible = false
        me.DGVFdb.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        me.DGVFdb.Size = New System.Drawing.Size(540, 453)
        me.DGVFdb.TabIndex = 977
        me.Column_DataOra_db.DataPropertyName = "DataOra"
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.Format = "dd/MM/yyyy HH:mm:ss"
        DataGridViewCellStyle5.NullValue = Nothing
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        me.Column_DataOra_db.DefaultCellStyle = DataGridViewCellStyle5
        me.Column_DataOra_db.FillWeight = 60!
        me.Column_DataOra_db.HeaderText = "DataOra"
        me.Column_DataOra_db.Name = "Column_DataOra_db"
        me.Column_DataOra_db.ReadOnly = true
        me.Column_DataOra_db.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        me.Column_AllarmeL_db.DataPropertyName = "AllarmiL"
        me.Column_AllarmeL_db.HeaderText = "AllarmiL"
        me.Column_AllarmeL_db.Name = "Column_AllarmeL_db"
        me.Column_AllarmeL_db.ReadOnly = true
        me.Column_AllarmeL_db.Visible = false
        me.Column_AllarmeM_db.DataPropertyName = "AllarmiM"
        me.Column_AllarmeM_db.HeaderText = "AllarmiM"
        me.Column_AllarmeM_db.Name = "Column_AllarmeM_db"
        me.Column_AllarmeM_db.ReadOnly = true
        me.Column_AllarmeM_db.Visible = false
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.White
        me.Column_AllarmeS_db.DefaultCellStyle = DataGridViewCellStyle3
        me.Column_AllarmeS_db.HeaderText = "Allarme"
        me.Column_AllarmeS_db.Name = "Column_AllarmeS_db"
        me.Column_AllarmeS_db.ReadOnly = true
        me.Column_AllarmeS_db.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.NullValue = Nothing
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        me.Column_View.DefaultCellStyle = DataGridViewCellStyle4
        me.Column_View.FillWeight = 25!
        me.Column_View.HeaderText = "View"
        me.Column_View.Image = CType(resources.GetObject("Column_View.Image"),System.Drawing.Image)
        me.Column_View.Name = "Column_View"
        me.Column_View.ReadOnly = true
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.NullValue = Nothing
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        me.Column_Delete.DefaultCellStyle = DataGridViewCellStyle6
        me.Column_Delete.FillWeight = 25!
        me.Column_Delete.HeaderText = "Delete"
        me.Column_Delete.Image = CType(resources.GetObject("Column_Delete.Image"),System.Drawing.Image)
        me.Column_Delete.Name = "Column_Delete"
        me.Column_Delete.ReadOnly = true
        me.TabVaporeFotoBindingSource.DataMember = "TabVaporeFoto"
        me.TabVaporeFotoBindingSource.DataSource = me.DatabaseDataSet
        me.ButtonLIF.AutoEllipsis = true
        me.ButtonLIF.BackColor = System.Drawing.Color.White
        me.ButtonLIF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        me.ButtonLIF.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        me.ButtonLIF.Image = CType(resources.GetObject("ButtonLIF.Image"),System.Drawing.Image)
        me.ButtonLIF.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        me.ButtonLIF.Location = New System.Drawing.Point(15, 506)
        me.ButtonLIF.Name = "ButtonLIF"
        me.ButtonLIF.Size = New System.Drawing.Size(384, 29)
        me.ButtonLIF.TabIndex = 976
        me.ButtonLIF.Tag = "716"
        me.ButtonLIF.Text = "LEGGI INTESTAZIONE FOTO PER ALLARMI"
        me.ButtonLIF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        me.ButtonLIF.UseVisualStyleBackColor = false
        me.DGVF.AllowUserToAddRows = false
        me.DGVF.AllowUserToDeleteRows = false
        me.DGVF.AllowUserToResizeRows = false
        me.DGVF.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        me.DGVF.BackgroundColor = System.Drawing.Color.Lavender
    End Sub

End Class
