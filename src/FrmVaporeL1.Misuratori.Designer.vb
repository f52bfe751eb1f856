Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart44()
        '
        'Label1003
        '
        Me.Label1003.AutoEllipsis = True
        Me.Label1003.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1003.ForeColor = System.Drawing.Color.Black
        Me.Label1003.Location = New System.Drawing.Point(15, 94)
        Me.Label1003.Name = "Label1003"
        Me.Label1003.Size = New System.Drawing.Size(320, 15)
        Me.Label1003.TabIndex = 1248
        Me.Label1003.Tag = "758"
        Me.Label1003.Text = "Temperatura vapore (°C)"
        Me.ToolTipPar.SetToolTip(Me.Label1003, "20.11")
        '
        'Label1004
        '
        Me.Label1004.AutoEllipsis = True
        Me.Label1004.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1004.ForeColor = System.Drawing.Color.Black
        Me.Label1004.Location = New System.Drawing.Point(15, 71)
        Me.Label1004.Name = "Label1004"
        Me.Label1004.Size = New System.Drawing.Size(320, 15)
        Me.Label1004.TabIndex = 1247
        Me.Label1004.Tag = "757"
        Me.Label1004.Text = "Pressione vapore (Bar)"
        Me.ToolTipPar.SetToolTip(Me.Label1004, "20.10")
        '
        'Label1005
        '
        Me.Label1005.AutoEllipsis = True
        Me.Label1005.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1005.ForeColor = System.Drawing.Color.Black
        Me.Label1005.Location = New System.Drawing.Point(15, 117)
        Me.Label1005.Name = "Label1005"
        Me.Label1005.Size = New System.Drawing.Size(320, 15)
        Me.Label1005.TabIndex = 1250
        Me.Label1005.Tag = "759"
        Me.Label1005.Text = "Potenza (kW)"
        Me.ToolTipPar.SetToolTip(Me.Label1005, "20.12")
        '
        'LabelT531
        '
        Me.LabelT531.AutoEllipsis = True
        Me.LabelT531.BackColor = System.Drawing.Color.White
        Me.LabelT531.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT531.Livello = 2
        Me.LabelT531.Location = New System.Drawing.Point(338, 21)
        Me.LabelT531.myB = 0
        Me.LabelT531.myComplemento2 = False
        Me.LabelT531.myDimValue = 4
        Me.LabelT531.myDivisor = New Decimal(New Integer() {100, 0, 0, 0})
        Me.LabelT531.myFloatingPoint = False
        Me.LabelT531.myFormat = "0.00"
        Me.LabelT531.myItemsCP = Nothing
        Me.LabelT531.myOffset = 0
        Me.LabelT531.myP = 0
        Me.LabelT531.myValue = ""
        Me.LabelT531.Name = "LabelT531"
        Me.LabelT531.Size = New System.Drawing.Size(100, 21)
        Me.LabelT531.TabIndex = 1246
        Me.LabelT531.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT531, "20.08")
        '
        'Label965
        '
        Me.Label965.AutoEllipsis = True
        Me.Label965.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label965.ForeColor = System.Drawing.Color.Black
        Me.Label965.Location = New System.Drawing.Point(15, 25)
        Me.Label965.Name = "Label965"
        Me.Label965.Size = New System.Drawing.Size(320, 15)
        Me.Label965.TabIndex = 1242
        Me.Label965.Tag = "755"
        Me.Label965.Text = "Portata totale vapore (t)"
        Me.ToolTipPar.SetToolTip(Me.Label965, "20.08")
        '
        'Label966
        '
        Me.Label966.AutoEllipsis = True
        Me.Label966.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label966.ForeColor = System.Drawing.Color.Black
        Me.Label966.Location = New System.Drawing.Point(15, 48)
        Me.Label966.Name = "Label966"
        Me.Label966.Size = New System.Drawing.Size(320, 15)
        Me.Label966.TabIndex = 1243
        Me.Label966.Tag = "756"
        Me.Label966.Text = "Portata istantanea vapore (kg/h)"
        Me.ToolTipPar.SetToolTip(Me.Label966, "20.09")
        '
        'LabelT126
        '
        Me.LabelT126.AutoEllipsis = True
        Me.LabelT126.BackColor = System.Drawing.Color.White
        Me.LabelT126.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT126.Livello = 2
        Me.LabelT126.Location = New System.Drawing.Point(338, 44)
        Me.LabelT126.myB = 0
        Me.LabelT126.myComplemento2 = False
        Me.LabelT126.myDimValue = 2
        Me.LabelT126.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT126.myFloatingPoint = False
        Me.LabelT126.myFormat = "0"
        Me.LabelT126.myItemsCP = Nothing
        Me.LabelT126.myOffset = 0
        Me.LabelT126.myP = 0
        Me.LabelT126.myValue = ""
        Me.LabelT126.Name = "LabelT126"
        Me.LabelT126.Size = New System.Drawing.Size(100, 21)
        Me.LabelT126.TabIndex = 1244
        Me.LabelT126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT126, "20.09")
        '
        'Label983
        '
        Me.Label983.AutoEllipsis = True
        Me.Label983.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label983.ForeColor = System.Drawing.Color.Black
        Me.Label983.Location = New System.Drawing.Point(27, 507)
        Me.Label983.Name = "Label983"
        Me.Label983.Size = New System.Drawing.Size(355, 15)
        Me.Label983.TabIndex = 1253
        Me.Label983.Tag = "734"
        Me.Label983.Text = "Enerigia resa caldaia (MWh)"
        Me.ToolTipPar.SetToolTip(Me.Label983, "14.46")
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LabelT167)
        Me.GroupBox2.Controls.Add(Me.LabelT168)
        Me.GroupBox2.Controls.Add(Me.LabelT169)
        Me.GroupBox2.Controls.Add(Me.Label468)
        Me.GroupBox2.Controls.Add(Me.Label472)
        Me.GroupBox2.Controls.Add(Me.Label470)
        Me.GroupBox2.Location = New System.Drawing.Point(570, 416)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(518, 104)
        Me.GroupBox2.TabIndex = 742
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Tag = "442"
        Me.GroupBox2.Text = "Contatore energia elettrica"
        '
        'LabelT167
        '
        Me.LabelT167.AutoEllipsis = True
        Me.LabelT167.BackColor = System.Drawing.Color.White
        Me.LabelT167.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT167.Livello = 2
        Me.LabelT167.Location = New System.Drawing.Point(338, 67)
        Me.LabelT167.myB = 0
        Me.LabelT167.myComplemento2 = False
        Me.LabelT167.myDimValue = 4
        Me.LabelT167.myDivisor = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.LabelT167.myFloatingPoint = True
        Me.LabelT167.myFormat = "0"
        Me.LabelT167.myItemsCP = Nothing
        Me.LabelT167.myOffset = 0
        Me.LabelT167.myP = 0
        Me.LabelT167.myValue = ""
        Me.LabelT167.Name = "LabelT167"
        Me.LabelT167.Size = New System.Drawing.Size(100, 21)
        Me.LabelT167.TabIndex = 1134
        Me.LabelT167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT167, "17.03")
        '
        'LabelT168
        '
        Me.LabelT168.AutoEllipsis = True
        Me.LabelT168.BackColor = System.Drawing.Color.White
        Me.LabelT168.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT168.Livello = 2
        Me.LabelT168.Location = New System.Drawing.Point(338, 44)
        Me.LabelT168.myB = 0
        Me.LabelT168.myComplemento2 = False
        Me.LabelT168.myDimValue = 4
        Me.LabelT168.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT168.myFloatingPoint = True
        Me.LabelT168.myFormat = "0.0"
        Me.LabelT168.myItemsCP = Nothing
        Me.LabelT168.myOffset = 0
        Me.LabelT168.myP = 0
        Me.LabelT168.myValue = ""
        Me.LabelT168.Name = "LabelT168"
        Me.LabelT168.Size = New System.Drawing.Size(100, 21)
        Me.LabelT168.TabIndex = 1133
        Me.LabelT168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT168, "17.02")
        '
        'LabelT169
        '
        Me.LabelT169.AutoEllipsis = True
        Me.LabelT169.BackColor = System.Drawing.Color.White
        Me.LabelT169.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT169.Livello = 2
        Me.LabelT169.Location = New System.Drawing.Point(338, 21)
        Me.LabelT169.myB = 0
        Me.LabelT169.myComplemento2 = False
        Me.LabelT169.myDimValue = 4
        Me.LabelT169.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT169.myFloatingPoint = True
        Me.LabelT169.myFormat = "0.00"
        Me.LabelT169.myItemsCP = Nothing
        Me.LabelT169.myOffset = 0
        Me.LabelT169.myP = 0
        Me.LabelT169.myValue = ""
        Me.LabelT169.Name = "LabelT169"
        Me.LabelT169.Size = New System.Drawing.Size(100, 21)
        Me.LabelT169.TabIndex = 1132
        Me.LabelT169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT169, "17.01")
        '
        'Label468
        '
        Me.Label468.AutoEllipsis = True
        Me.Label468.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label468.ForeColor = System.Drawing.Color.Black
        Me.Label468.Location = New System.Drawing.Point(15, 71)
        Me.Label468.Name = "Label468"
        Me.Label468.Size = New System.Drawing.Size(320, 15)
        Me.Label468.TabIndex = 725
        Me.Label468.Tag = "445"
        Me.Label468.Text = "Potenza assorbita (W)"
        Me.ToolTipPar.SetToolTip(Me.Label468, "17.03")
        '
        'Label472
        '
        Me.Label472.AutoEllipsis = True
        Me.Label472.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label472.ForeColor = System.Drawing.Color.Black
        Me.Label472.Location = New System.Drawing.Point(15, 25)
        Me.Label472.Name = "Label472"
        Me.Label472.Size = New System.Drawing.Size(320, 15)
        Me.Label472.TabIndex = 721
        Me.Label472.Tag = "443"
        Me.Label472.Text = "Energia totale  assorbita  (kWh)"
        Me.ToolTipPar.SetToolTip(Me.Label472, "17.01")
        '
        'Label470
        '
        Me.Label470.AutoEllipsis = True
        Me.Label470.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label470.ForeColor = System.Drawing.Color.Black
        Me.Label470.Location = New System.Drawing.Point(15, 48)
        Me.Label470.Name = "Label470"
        Me.Label470.Size = New System.Drawing.Size(320, 15)
        Me.Label470.TabIndex = 723
        Me.Label470.Tag = "444"
        Me.Label470.Text = "Corrente assorbita (A)"
        Me.ToolTipPar.SetToolTip(Me.Label470, "17.02")
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.LabelT170)
        Me.GroupBox5.Controls.Add(Me.LabelT171)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownT330)
        Me.GroupBox5.Controls.Add(Me.LabelT172)
        Me.GroupBox5.Controls.Add(Me.LabelT173)
        Me.GroupBox5.Controls.Add(Me.LabelT174)
        Me.GroupBox5.Controls.Add(Me.LabelT175)
        Me.GroupBox5.Controls.Add(Me.LabelT176)
        Me.GroupBox5.Controls.Add(Me.Label501)
        Me.GroupBox5.Controls.Add(Me.Label493)
        Me.GroupBox5.Controls.Add(Me.Label499)
        Me.GroupBox5.Controls.Add(Me.Label489)
        Me.GroupBox5.Controls.Add(Me.Label495)
        Me.GroupBox5.Controls.Add(Me.Label497)
        Me.GroupBox5.Controls.Add(Me.Label491)
        Me.GroupBox5.Location = New System.Drawing.Point(570, 20)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(518, 192)
        Me.GroupBox5.TabIndex = 744
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Tag = "460"
        Me.GroupBox5.Text = "Contatore vapore caldaia"
        '
        'LabelT170
        '
        Me.LabelT170.AutoEllipsis = True
        Me.LabelT170.BackColor = System.Drawing.Color.White
        Me.LabelT170.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT170.Livello = 2
        Me.LabelT170.Location = New System.Drawing.Point(338, 159)
        Me.LabelT170.myB = 0
        Me.LabelT170.myComplemento2 = False
        Me.LabelT170.myDimValue = 4
        Me.LabelT170.myDivisor = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.LabelT170.myFloatingPoint = False
        Me.LabelT170.myFormat = "0.000"
        Me.LabelT170.myItemsCP = Nothing
        Me.LabelT170.myOffset = 0
        Me.LabelT170.myP = 0
        Me.LabelT170.myValue = ""
        Me.LabelT170.Name = "LabelT170"
        Me.LabelT170.Size = New System.Drawing.Size(100, 21)
        Me.LabelT170.TabIndex = 1142
        Me.LabelT170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT170, "20.07")
        '
        'LabelT171
        '
        Me.LabelT171.AutoEllipsis = True
        Me.LabelT171.BackColor = System.Drawing.Color.White
        Me.LabelT171.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT171.Livello = 2
        Me.LabelT171.Location = New System.Drawing.Point(338, 136)
        Me.LabelT171.myB = 0
        Me.LabelT171.myComplemento2 = False
        Me.LabelT171.myDimValue = 2
        Me.LabelT171.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT171.myFloatingPoint = False
        Me.LabelT171.myFormat = "0"
        Me.LabelT171.myItemsCP = Nothing
        Me.LabelT171.myOffset = 0
        Me.LabelT171.myP = 0
        Me.LabelT171.myValue = ""
        Me.LabelT171.Name = "LabelT171"
        Me.LabelT171.Size = New System.Drawing.Size(100, 21)
        Me.LabelT171.TabIndex = 1141
        Me.LabelT171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT171, "20.06")
        '
        'NumericUpDownT330
        '
        Me.NumericUpDownT330.AccessibleDescription = ""
        Me.NumericUpDownT330.AccessibleName = "EX 20.01"
        Me.NumericUpDownT330.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT330.DecimalPlaces = 2
        Me.NumericUpDownT330.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT330.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT330.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT330.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDownT330.ItemsCP = Nothing
        Me.NumericUpDownT330.Livello = 2
        Me.NumericUpDownT330.Location = New System.Drawing.Point(453, 21)
        Me.NumericUpDownT330.Maximum = New Decimal(New Integer() {99999999, 0, 0, 131072})
        Me.NumericUpDownT330.myB = 0
        Me.NumericUpDownT330.myDimValue = 4
        Me.NumericUpDownT330.myEnabled = True
        Me.NumericUpDownT330.myOffset = 0
        Me.NumericUpDownT330.myP = 0
        Me.NumericUpDownT330.Name = "NumericUpDownT330"
        Me.NumericUpDownT330.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT330.TabIndex = 1245
        Me.NumericUpDownT330.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownT330.Visible = False
        '
        'LabelT172
        '
        Me.LabelT172.AutoEllipsis = True
        Me.LabelT172.BackColor = System.Drawing.Color.White
        Me.LabelT172.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT172.Livello = 2
        Me.LabelT172.Location = New System.Drawing.Point(338, 113)
        Me.LabelT172.myB = 0
        Me.LabelT172.myComplemento2 = False
        Me.LabelT172.myDimValue = 3
        Me.LabelT172.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT172.myFloatingPoint = False
        Me.LabelT172.myFormat = "0"
        Me.LabelT172.myItemsCP = Nothing
        Me.LabelT172.myOffset = 0
        Me.LabelT172.myP = 0
        Me.LabelT172.myValue = ""
        Me.LabelT172.Name = "LabelT172"
        Me.LabelT172.Size = New System.Drawing.Size(100, 21)
        Me.LabelT172.TabIndex = 1140
        Me.LabelT172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT172, "20.05")
        '
        'LabelT173
        '
        Me.LabelT173.AutoEllipsis = True
        Me.LabelT173.BackColor = System.Drawing.Color.White
        Me.LabelT173.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT173.Livello = 2
        Me.LabelT173.Location = New System.Drawing.Point(338, 90)
        Me.LabelT173.myB = 0
        Me.LabelT173.myComplemento2 = True
        Me.LabelT173.myDimValue = 2
        Me.LabelT173.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT173.myFloatingPoint = False
        Me.LabelT173.myFormat = "0"
        Me.LabelT173.myItemsCP = Nothing
        Me.LabelT173.myOffset = 0
        Me.LabelT173.myP = 0
        Me.LabelT173.myValue = ""
        Me.LabelT173.Name = "LabelT173"
        Me.LabelT173.Size = New System.Drawing.Size(100, 21)
        Me.LabelT173.TabIndex = 1139
        Me.LabelT173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT173, "20.04")
        '
        'LabelT174
        '
        Me.LabelT174.AutoEllipsis = True
        Me.LabelT174.BackColor = System.Drawing.Color.White
        Me.LabelT174.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT174.Livello = 2
        Me.LabelT174.Location = New System.Drawing.Point(338, 67)
        Me.LabelT174.myB = 0
        Me.LabelT174.myComplemento2 = True
        Me.LabelT174.myDimValue = 2
        Me.LabelT174.myDivisor = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.LabelT174.myFloatingPoint = False
        Me.LabelT174.myFormat = "0.00"
        Me.LabelT174.myItemsCP = Nothing
        Me.LabelT174.myOffset = 0
        Me.LabelT174.myP = 0
        Me.LabelT174.myValue = ""
        Me.LabelT174.Name = "LabelT174"
        Me.LabelT174.Size = New System.Drawing.Size(100, 21)
        Me.LabelT174.TabIndex = 1138
        Me.LabelT174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT174, "20.03")
        '
        'LabelT175
        '
        Me.LabelT175.AutoEllipsis = True
        Me.LabelT175.BackColor = System.Drawing.Color.White
        Me.LabelT175.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT175.Livello = 2
        Me.LabelT175.Location = New System.Drawing.Point(338, 44)
        Me.LabelT175.myB = 0
        Me.LabelT175.myComplemento2 = False
        Me.LabelT175.myDimValue = 2
        Me.LabelT175.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT175.myFloatingPoint = False
        Me.LabelT175.myFormat = "0"
        Me.LabelT175.myItemsCP = Nothing
        Me.LabelT175.myOffset = 0
        Me.LabelT175.myP = 0
        Me.LabelT175.myValue = ""
        Me.LabelT175.Name = "LabelT175"
        Me.LabelT175.Size = New System.Drawing.Size(100, 21)
        Me.LabelT175.TabIndex = 1137
        Me.LabelT175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT175, "20.02")
        '
        'LabelT176
        '
        Me.LabelT176.AutoEllipsis = True
        Me.LabelT176.BackColor = System.Drawing.Color.White
        Me.LabelT176.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT176.Livello = 2
        Me.LabelT176.Location = New System.Drawing.Point(338, 21)
        Me.LabelT176.myB = 0
        Me.LabelT176.myComplemento2 = False
        Me.LabelT176.myDimValue = 4
        Me.LabelT176.myDivisor = New Decimal(New Integer() {100, 0, 0, 0})
        Me.LabelT176.myFloatingPoint = False
        Me.LabelT176.myFormat = "0.00"
        Me.LabelT176.myItemsCP = Nothing
        Me.LabelT176.myOffset = 0
        Me.LabelT176.myP = 0
        Me.LabelT176.myValue = ""
        Me.LabelT176.Name = "LabelT176"
        Me.LabelT176.Size = New System.Drawing.Size(100, 21)
        Me.LabelT176.TabIndex = 1136
        Me.LabelT176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT176, "20.01")
        '
        'Label501
        '
        Me.Label501.AutoEllipsis = True
        Me.Label501.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label501.ForeColor = System.Drawing.Color.Black
        Me.Label501.Location = New System.Drawing.Point(15, 163)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(320, 15)
        Me.Label501.TabIndex = 733
        Me.Label501.Tag = "467"
        Me.Label501.Text = "Energia (MWh)"
        Me.ToolTipPar.SetToolTip(Me.Label501, "20.07")
        '
        'Label493
        '
        Me.Label493.AutoEllipsis = True
        Me.Label493.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label493.ForeColor = System.Drawing.Color.Black
        Me.Label493.Location = New System.Drawing.Point(15, 25)
        Me.Label493.Name = "Label493"
        Me.Label493.Size = New System.Drawing.Size(320, 15)
        Me.Label493.TabIndex = 721
        Me.Label493.Tag = "461"
        Me.Label493.Text = "Portata totale vapore (t)"
        Me.ToolTipPar.SetToolTip(Me.Label493, "20.01")
        '
        'Label499
        '
        Me.Label499.AutoEllipsis = True
        Me.Label499.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label499.ForeColor = System.Drawing.Color.Black
        Me.Label499.Location = New System.Drawing.Point(15, 94)
        Me.Label499.Name = "Label499"
        Me.Label499.Size = New System.Drawing.Size(320, 15)
        Me.Label499.TabIndex = 727
        Me.Label499.Tag = "464"
        Me.Label499.Text = "Temperatura vapore (°C)"
        Me.ToolTipPar.SetToolTip(Me.Label499, "20.04")
        '
        'Label489
        '
        Me.Label489.AutoEllipsis = True
        Me.Label489.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label489.ForeColor = System.Drawing.Color.Black
        Me.Label489.Location = New System.Drawing.Point(15, 71)
        Me.Label489.Name = "Label489"
        Me.Label489.Size = New System.Drawing.Size(320, 15)
        Me.Label489.TabIndex = 725
        Me.Label489.Tag = "463"
        Me.Label489.Text = "Pressione vapore (Bar)"
        Me.ToolTipPar.SetToolTip(Me.Label489, "20.03")
        '
        'Label495
        '
        Me.Label495.AutoEllipsis = True
        Me.Label495.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label495.ForeColor = System.Drawing.Color.Black
        Me.Label495.Location = New System.Drawing.Point(15, 140)
        Me.Label495.Name = "Label495"
        Me.Label495.Size = New System.Drawing.Size(320, 15)
        Me.Label495.TabIndex = 731
        Me.Label495.Tag = "466"
        Me.Label495.Text = "Potenza (kW)"
        Me.ToolTipPar.SetToolTip(Me.Label495, "20.06")
        '
        'Label497
        '
        Me.Label497.AutoEllipsis = True
        Me.Label497.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label497.ForeColor = System.Drawing.Color.Black
        Me.Label497.Location = New System.Drawing.Point(15, 117)
        Me.Label497.Name = "Label497"
        Me.Label497.Size = New System.Drawing.Size(320, 15)
        Me.Label497.TabIndex = 729
        Me.Label497.Tag = "465"
        Me.Label497.Text = "Portata equivalente di acqua (l/h)"
        Me.ToolTipPar.SetToolTip(Me.Label497, "20.05")
        '
        'Label491
        '
        Me.Label491.AutoEllipsis = True
        Me.Label491.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label491.ForeColor = System.Drawing.Color.Black
        Me.Label491.Location = New System.Drawing.Point(15, 48)
        Me.Label491.Name = "Label491"
        Me.Label491.Size = New System.Drawing.Size(320, 15)
        Me.Label491.TabIndex = 723
        Me.Label491.Tag = "462"
        Me.Label491.Text = "Portata istantanea vapore (kg/h)"
        Me.ToolTipPar.SetToolTip(Me.Label491, "20.02")
        '
        'Label982
        '
        Me.Label982.AutoEllipsis = True
        Me.Label982.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label982.ForeColor = System.Drawing.Color.Black
        Me.Label982.Location = New System.Drawing.Point(27, 485)
        Me.Label982.Name = "Label982"
        Me.Label982.Size = New System.Drawing.Size(355, 15)
        Me.Label982.TabIndex = 1252
        Me.Label982.Tag = "733"
        Me.Label982.Text = "Potenza resa caldaia (kW)"
        Me.ToolTipPar.SetToolTip(Me.Label982, "14.45")
        '
        'Label981
        '
        Me.Label981.AutoEllipsis = True
        Me.Label981.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label981.ForeColor = System.Drawing.Color.Black
        Me.Label981.Location = New System.Drawing.Point(27, 461)
        Me.Label981.Name = "Label981"
        Me.Label981.Size = New System.Drawing.Size(355, 15)
        Me.Label981.TabIndex = 1251
        Me.Label981.Tag = "732"
        Me.Label981.Text = "Energia acqua alimentato (MWh)"
        Me.ToolTipPar.SetToolTip(Me.Label981, "14.44")
        '
        'Label980
        '
        Me.Label980.AutoEllipsis = True
        Me.Label980.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label980.ForeColor = System.Drawing.Color.Black
        Me.Label980.Location = New System.Drawing.Point(27, 439)
        Me.Label980.Name = "Label980"
        Me.Label980.Size = New System.Drawing.Size(355, 15)
        Me.Label980.TabIndex = 1250
        Me.Label980.Tag = "731"
        Me.Label980.Text = "Potenza acqua alimentato (kW)"
        Me.ToolTipPar.SetToolTip(Me.Label980, "14.43")
        '
        'Label952
        '
        Me.Label952.AutoEllipsis = True
        Me.Label952.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label952.ForeColor = System.Drawing.Color.Black
        Me.Label952.Location = New System.Drawing.Point(27, 392)
        Me.Label952.Name = "Label952"
        Me.Label952.Size = New System.Drawing.Size(355, 15)
        Me.Label952.TabIndex = 1240
        Me.Label952.Tag = "752"
        Me.Label952.Text = "Portata totale acqua alimento degasatore (m3)"
        Me.ToolTipPar.SetToolTip(Me.Label952, "14.48")
        '
        'Label935
        '
        Me.Label935.AutoEllipsis = True
        Me.Label935.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label935.ForeColor = System.Drawing.Color.Black
        Me.Label935.Location = New System.Drawing.Point(27, 323)
        Me.Label935.Name = "Label935"
        Me.Label935.Size = New System.Drawing.Size(355, 15)
        Me.Label935.TabIndex = 1231
        Me.Label935.Tag = "683"
        Me.Label935.Text = "Durezza acqua (mmol/l)"
        Me.ToolTipPar.SetToolTip(Me.Label935, "14.40")
        '
        'Label934
        '
        Me.Label934.AutoEllipsis = True
        Me.Label934.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label934.ForeColor = System.Drawing.Color.Black
        Me.Label934.Location = New System.Drawing.Point(27, 415)
        Me.Label934.Name = "Label934"
        Me.Label934.Size = New System.Drawing.Size(355, 15)
        Me.Label934.TabIndex = 1229
        Me.Label934.Tag = "753"
        Me.Label934.Text = "Portata acqua alimento degasatore (l/h)"
        Me.ToolTipPar.SetToolTip(Me.Label934, "14.49")
        '
        'Label933
        '
        Me.Label933.AutoEllipsis = True
        Me.Label933.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label933.ForeColor = System.Drawing.Color.Black
        Me.Label933.Location = New System.Drawing.Point(27, 300)
        Me.Label933.Name = "Label933"
        Me.Label933.Size = New System.Drawing.Size(355, 15)
        Me.Label933.TabIndex = 1227
        Me.Label933.Tag = "681"
        Me.Label933.Text = "Ossigeno disciolto in acqua (mg/l)"
        Me.ToolTipPar.SetToolTip(Me.Label933, "14.37")
        '
        'Label180
        '
        Me.Label180.AutoEllipsis = True
        Me.Label180.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.ForeColor = System.Drawing.Color.Black
        Me.Label180.Location = New System.Drawing.Point(27, 139)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(355, 15)
        Me.Label180.TabIndex = 1219
        Me.Label180.Tag = "367"
        Me.Label180.Text = "Portata acqua ECX1 (l/h)"
        Me.ToolTipPar.SetToolTip(Me.Label180, "14.29")
        '
        'Label140
        '
        Me.Label140.AutoEllipsis = True
        Me.Label140.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.ForeColor = System.Drawing.Color.Black
        Me.Label140.Location = New System.Drawing.Point(27, 277)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(355, 15)
        Me.Label140.TabIndex = 1218
        Me.Label140.Tag = "373"
        Me.Label140.Text = "Potenza ECX2 (kW)"
        Me.ToolTipPar.SetToolTip(Me.Label140, "14.35")
        '
        'Label142
        '
        Me.Label142.AutoEllipsis = True
        Me.Label142.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.ForeColor = System.Drawing.Color.Black
        Me.Label142.Location = New System.Drawing.Point(27, 254)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(355, 15)
        Me.Label142.TabIndex = 1217
        Me.Label142.Tag = "372"
        Me.Label142.Text = "Energia totale ECX2 (MWh)"
        Me.ToolTipPar.SetToolTip(Me.Label142, "14.34")
        '
        'Label148
        '
        Me.Label148.AutoEllipsis = True
        Me.Label148.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.ForeColor = System.Drawing.Color.Black
        Me.Label148.Location = New System.Drawing.Point(27, 231)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(355, 15)
        Me.Label148.TabIndex = 1216
        Me.Label148.Tag = "371"
        Me.Label148.Text = "Portata acqua ECX2 (l/h)"
        Me.ToolTipPar.SetToolTip(Me.Label148, "14.33")
        '
        'Label174
        '
        Me.Label174.AutoEllipsis = True
        Me.Label174.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.ForeColor = System.Drawing.Color.Black
        Me.Label174.Location = New System.Drawing.Point(27, 208)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(355, 15)
        Me.Label174.TabIndex = 1215
        Me.Label174.Tag = "370"
        Me.Label174.Text = "Portata totale acqua ECX2 (m3)"
        Me.ToolTipPar.SetToolTip(Me.Label174, "14.32")
        '
        'Label176
        '
        Me.Label176.AutoEllipsis = True
        Me.Label176.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.Black
        Me.Label176.Location = New System.Drawing.Point(27, 185)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(355, 15)
        Me.Label176.TabIndex = 1214
        Me.Label176.Tag = "369"
        Me.Label176.Text = "Potenza ECX1 (kW)"
        Me.ToolTipPar.SetToolTip(Me.Label176, "14.31")
        '
        'Label178
        '
        Me.Label178.AutoEllipsis = True
        Me.Label178.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.ForeColor = System.Drawing.Color.Black
        Me.Label178.Location = New System.Drawing.Point(27, 162)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(355, 15)
        Me.Label178.TabIndex = 1213
        Me.Label178.Tag = "368"
        Me.Label178.Text = "Energia totale ECX1 (MWh)"
        Me.ToolTipPar.SetToolTip(Me.Label178, "14.30")
        '
        'Label182
        '
        Me.Label182.AutoEllipsis = True
        Me.Label182.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.ForeColor = System.Drawing.Color.Black
        Me.Label182.Location = New System.Drawing.Point(27, 116)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(355, 15)
        Me.Label182.TabIndex = 1212
        Me.Label182.Tag = "366"
        Me.Label182.Text = "Portata totale acqua ECX1 (m3)"
        Me.ToolTipPar.SetToolTip(Me.Label182, "14.28")
        '
        'Label186
        '
        Me.Label186.AutoEllipsis = True
        Me.Label186.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.ForeColor = System.Drawing.Color.Black
        Me.Label186.Location = New System.Drawing.Point(27, 47)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(355, 15)
        Me.Label186.TabIndex = 1211
        Me.Label186.Tag = "365"
        Me.Label186.Text = "Portata istantanea gas (mc/ora)"
        Me.ToolTipPar.SetToolTip(Me.Label186, "14.27")
        '
        'Label189
        '
        Me.Label189.AutoEllipsis = True
        Me.Label189.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.ForeColor = System.Drawing.Color.Black
        Me.Label189.Location = New System.Drawing.Point(27, 24)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(355, 15)
        Me.Label189.TabIndex = 1210
        Me.Label189.Tag = "364"
        Me.Label189.Text = "Portata totale gas (mc)"
        Me.ToolTipPar.SetToolTip(Me.Label189, "14.26")
        '
        'Label191
        '
        Me.Label191.AutoEllipsis = True
        Me.Label191.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.ForeColor = System.Drawing.Color.Black
        Me.Label191.Location = New System.Drawing.Point(27, 94)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(355, 15)
        Me.Label191.TabIndex = 1209
        Me.Label191.Tag = "363"
        Me.Label191.Text = "Portata acqua alimento (l/h)"
        Me.ToolTipPar.SetToolTip(Me.Label191, "14.25")
        '
        'Label193
        '
        Me.Label193.AutoEllipsis = True
        Me.Label193.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.ForeColor = System.Drawing.Color.Black
        Me.Label193.Location = New System.Drawing.Point(27, 70)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(355, 15)
        Me.Label193.TabIndex = 1208
        Me.Label193.Tag = "362"
        Me.Label193.Text = "Portata totale acqua di alimento (mc)"
        Me.ToolTipPar.SetToolTip(Me.Label193, "14.24")
        '
        'Label360
        '
        Me.Label360.AutoEllipsis = True
        Me.Label360.BackColor = System.Drawing.Color.Yellow
        Me.Label360.Enabled = False
        Me.Label360.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label360.ForeColor = System.Drawing.Color.Black
        Me.Label360.Location = New System.Drawing.Point(27, 537)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(355, 13)
        Me.Label360.TabIndex = 1225
        Me.Label360.Tag = "374"
        Me.Label360.Text = "Exempition Timer Second"
        Me.ToolTipPar.SetToolTip(Me.Label360, "14.36")
        Me.Label360.Visible = False
        '
        'LabelT534
        '
        Me.LabelT534.AccessibleName = "EX 14.38"
        Me.LabelT534.BackColor = System.Drawing.Color.White
        Me.LabelT534.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT534.Livello = 2
        Me.LabelT534.Location = New System.Drawing.Point(388, 343)
        Me.LabelT534.myB = 0
        Me.LabelT534.myComplemento2 = False
        Me.LabelT534.myDimValue = 4
        Me.LabelT534.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT534.myFloatingPoint = False
        Me.LabelT534.myFormat = "0"
        Me.LabelT534.myItemsCP = Nothing
        Me.LabelT534.myOffset = 0
        Me.LabelT534.myP = 0
        Me.LabelT534.myValue = ""
        Me.LabelT534.Name = "LabelT534"
        Me.LabelT534.Size = New System.Drawing.Size(100, 21)
        Me.LabelT534.TabIndex = 1260
        Me.LabelT534.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT534, "14.38")
        '
        'LabelT539
        '
        Me.LabelT539.BackColor = System.Drawing.Color.White
        Me.LabelT539.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT539.Livello = 2
        Me.LabelT539.Location = New System.Drawing.Point(388, 366)
        Me.LabelT539.myB = 0
        Me.LabelT539.myComplemento2 = False
        Me.LabelT539.myDimValue = 4
        Me.LabelT539.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT539.myFloatingPoint = False
        Me.LabelT539.myFormat = "0"
        Me.LabelT539.myItemsCP = Nothing
        Me.LabelT539.myOffset = 0
        Me.LabelT539.myP = 0
        Me.LabelT539.myValue = ""
        Me.LabelT539.Name = "LabelT539"
        Me.LabelT539.Size = New System.Drawing.Size(100, 21)
        Me.LabelT539.TabIndex = 1258
        Me.LabelT539.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT539, "14.39")
        '
        'LabelT538
        '
        Me.LabelT538.BackColor = System.Drawing.Color.White
        Me.LabelT538.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT538.Livello = 2
        Me.LabelT538.Location = New System.Drawing.Point(388, 90)
        Me.LabelT538.myB = 0
        Me.LabelT538.myComplemento2 = False
        Me.LabelT538.myDimValue = 3
        Me.LabelT538.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT538.myFloatingPoint = False
        Me.LabelT538.myFormat = "0"
        Me.LabelT538.myItemsCP = Nothing
        Me.LabelT538.myOffset = 0
        Me.LabelT538.myP = 0
        Me.LabelT538.myValue = ""
        Me.LabelT538.Name = "LabelT538"
        Me.LabelT538.Size = New System.Drawing.Size(100, 21)
        Me.LabelT538.TabIndex = 1256
        Me.LabelT538.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT538, "14.25")
        '
        'LabelT537
        '
        Me.LabelT537.AccessibleName = "EX 14.24"
        Me.LabelT537.BackColor = System.Drawing.Color.White
        Me.LabelT537.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT537.Livello = 2
        Me.LabelT537.Location = New System.Drawing.Point(499, 69)
        Me.LabelT537.myB = 0
        Me.LabelT537.myComplemento2 = False
        Me.LabelT537.myDimValue = 3
        Me.LabelT537.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT537.myFloatingPoint = False
        Me.LabelT537.myFormat = "0"
        Me.LabelT537.myItemsCP = Nothing
        Me.LabelT537.myOffset = 0
        Me.LabelT537.myP = 0
        Me.LabelT537.myValue = ""
        Me.LabelT537.Name = "LabelT537"
        Me.LabelT537.Size = New System.Drawing.Size(100, 21)
        Me.LabelT537.TabIndex = 1255
        Me.LabelT537.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelT537.Visible = False
        '
        'LabelT149
        '
        Me.LabelT149.BackColor = System.Drawing.Color.White
        Me.LabelT149.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT149.Livello = 2
        Me.LabelT149.Location = New System.Drawing.Point(388, 504)
        Me.LabelT149.myB = 0
        Me.LabelT149.myComplemento2 = False
        Me.LabelT149.myDimValue = 4
        Me.LabelT149.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT149.myFloatingPoint = False
        Me.LabelT149.myFormat = "0"
        Me.LabelT149.myItemsCP = Nothing
        Me.LabelT149.myOffset = 0
        Me.LabelT149.myP = 0
        Me.LabelT149.myValue = ""
        Me.LabelT149.Name = "LabelT149"
        Me.LabelT149.Size = New System.Drawing.Size(100, 21)
        Me.LabelT149.TabIndex = 1249
        Me.LabelT149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT149, "14.46")
        '
        'LabelT147
        '
        Me.LabelT147.BackColor = System.Drawing.Color.White
        Me.LabelT147.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT147.Livello = 2
        Me.LabelT147.Location = New System.Drawing.Point(388, 481)
        Me.LabelT147.myB = 0
        Me.LabelT147.myComplemento2 = False
        Me.LabelT147.myDimValue = 4
        Me.LabelT147.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT147.myFloatingPoint = False
        Me.LabelT147.myFormat = "0"
        Me.LabelT147.myItemsCP = Nothing
        Me.LabelT147.myOffset = 0
        Me.LabelT147.myP = 0
        Me.LabelT147.myValue = ""
        Me.LabelT147.Name = "LabelT147"
        Me.LabelT147.Size = New System.Drawing.Size(100, 21)
        Me.LabelT147.TabIndex = 1248
        Me.LabelT147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT147, "14.45")
        '
        'LabelT146
        '
        Me.LabelT146.AccessibleName = "c"
        Me.LabelT146.BackColor = System.Drawing.Color.White
        Me.LabelT146.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT146.Livello = 2
        Me.LabelT146.Location = New System.Drawing.Point(388, 458)
        Me.LabelT146.myB = 0
        Me.LabelT146.myComplemento2 = False
        Me.LabelT146.myDimValue = 4
        Me.LabelT146.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT146.myFloatingPoint = False
        Me.LabelT146.myFormat = "0"
        Me.LabelT146.myItemsCP = Nothing
        Me.LabelT146.myOffset = 0
        Me.LabelT146.myP = 0
        Me.LabelT146.myValue = ""
        Me.LabelT146.Name = "LabelT146"
        Me.LabelT146.Size = New System.Drawing.Size(100, 21)
        Me.LabelT146.TabIndex = 1247
        Me.LabelT146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT146, "14.44")
        '
        'LabelT145
        '
        Me.LabelT145.BackColor = System.Drawing.Color.White
        Me.LabelT145.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT145.Livello = 2
        Me.LabelT145.Location = New System.Drawing.Point(388, 435)
        Me.LabelT145.myB = 0
        Me.LabelT145.myComplemento2 = False
        Me.LabelT145.myDimValue = 4
        Me.LabelT145.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT145.myFloatingPoint = False
        Me.LabelT145.myFormat = "0"
        Me.LabelT145.myItemsCP = Nothing
        Me.LabelT145.myOffset = 0
        Me.LabelT145.myP = 0
        Me.LabelT145.myValue = ""
        Me.LabelT145.Name = "LabelT145"
        Me.LabelT145.Size = New System.Drawing.Size(100, 21)
        Me.LabelT145.TabIndex = 1246
        Me.LabelT145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT145, "14.43")
        '
        'LabelT122
        '
        Me.LabelT122.AccessibleName = "EX 14.48"
        Me.LabelT122.BackColor = System.Drawing.Color.White
        Me.LabelT122.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT122.Livello = 2
        Me.LabelT122.Location = New System.Drawing.Point(388, 389)
        Me.LabelT122.myB = 0
        Me.LabelT122.myComplemento2 = False
        Me.LabelT122.myDimValue = 4
        Me.LabelT122.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT122.myFloatingPoint = False
        Me.LabelT122.myFormat = "0"
        Me.LabelT122.myItemsCP = Nothing
        Me.LabelT122.myOffset = 0
        Me.LabelT122.myP = 0
        Me.LabelT122.myValue = ""
        Me.LabelT122.Name = "LabelT122"
        Me.LabelT122.Size = New System.Drawing.Size(100, 21)
        Me.LabelT122.TabIndex = 1241
        Me.LabelT122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT122, "14.48")
        '
        'NumericUpDownT408
        '
        Me.NumericUpDownT408.AccessibleDescription = ""
        Me.NumericUpDownT408.AccessibleName = "EX 14.34"
        Me.NumericUpDownT408.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT408.DecimalPlaces = 3
        Me.NumericUpDownT408.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT408.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT408.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT408.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDownT408.ItemsCP = Nothing
        Me.NumericUpDownT408.Livello = 2
        Me.NumericUpDownT408.Location = New System.Drawing.Point(499, 252)
        Me.NumericUpDownT408.Maximum = New Decimal(New Integer() {-1, 0, 0, 196608})
        Me.NumericUpDownT408.myB = 0
        Me.NumericUpDownT408.myDimValue = 4
        Me.NumericUpDownT408.myEnabled = True
        Me.NumericUpDownT408.myOffset = 0
        Me.NumericUpDownT408.myP = 0
        Me.NumericUpDownT408.Name = "NumericUpDownT408"
        Me.NumericUpDownT408.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT408.TabIndex = 1239
        Me.NumericUpDownT408.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownT408.Visible = False
        '
        'NumericUpDownT407
        '
        Me.NumericUpDownT407.AccessibleDescription = ""
        Me.NumericUpDownT407.AccessibleName = ""
        Me.NumericUpDownT407.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT407.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT407.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT407.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT407.ItemsCP = Nothing
        Me.NumericUpDownT407.Livello = 2
        Me.NumericUpDownT407.Location = New System.Drawing.Point(388, 205)
        Me.NumericUpDownT407.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.NumericUpDownT407.myB = 0
        Me.NumericUpDownT407.myDimValue = 4
        Me.NumericUpDownT407.myEnabled = True
        Me.NumericUpDownT407.myOffset = 0
        Me.NumericUpDownT407.myP = 0
        Me.NumericUpDownT407.Name = "NumericUpDownT407"
        Me.NumericUpDownT407.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT407.TabIndex = 1238
        Me.NumericUpDownT407.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT407, "14.32")
        '
        'NumericUpDownT406
        '
        Me.NumericUpDownT406.AccessibleDescription = ""
        Me.NumericUpDownT406.AccessibleName = "EX 14.30"
        Me.NumericUpDownT406.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT406.DecimalPlaces = 3
        Me.NumericUpDownT406.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT406.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT406.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT406.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDownT406.ItemsCP = Nothing
        Me.NumericUpDownT406.Livello = 2
    End Sub

End Class
