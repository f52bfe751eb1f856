Partial Public Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart31()
        Me.Label419.BackColor = System.Drawing.Color.Lavender
        Me.Label419.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label419.ForeColor = System.Drawing.Color.Black
        Me.Label419.Location = New System.Drawing.Point(5, 487)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(270, 13)
        Me.Label419.TabIndex = 1205
        Me.Label419.Tag = "319"
        Me.Label419.Text = "Exemption Time Expired"
        Me.ToolTipPar.SetToolTip(Me.Label419, "12.27")
        '
        'Label421
        '
        Me.Label421.AutoEllipsis = True
        Me.Label421.BackColor = System.Drawing.Color.Lavender
        Me.Label421.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label421.ForeColor = System.Drawing.Color.Black
        Me.Label421.Location = New System.Drawing.Point(5, 468)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(270, 13)
        Me.Label421.TabIndex = 1204
        Me.Label421.Tag = "318"
        Me.Label421.Text = "Fan Inverter High Current"
        Me.ToolTipPar.SetToolTip(Me.Label421, "12.26")
        '
        'Label423
        '
        Me.Label423.AutoEllipsis = True
        Me.Label423.BackColor = System.Drawing.Color.Lavender
        Me.Label423.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label423.ForeColor = System.Drawing.Color.Black
        Me.Label423.Location = New System.Drawing.Point(5, 450)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(270, 13)
        Me.Label423.TabIndex = 1203
        Me.Label423.Tag = "317"
        Me.Label423.Text = "Fan Inverter No Correct Power supply"
        Me.ToolTipPar.SetToolTip(Me.Label423, "12.25")
        '
        'Label425
        '
        Me.Label425.AutoEllipsis = True
        Me.Label425.BackColor = System.Drawing.Color.Lavender
        Me.Label425.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label425.ForeColor = System.Drawing.Color.Black
        Me.Label425.Location = New System.Drawing.Point(5, 432)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(270, 13)
        Me.Label425.TabIndex = 1202
        Me.Label425.Tag = "316"
        Me.Label425.Text = "Fan Inverter High Temperature"
        Me.ToolTipPar.SetToolTip(Me.Label425, "12.24")
        '
        'Label427
        '
        Me.Label427.AutoEllipsis = True
        Me.Label427.BackColor = System.Drawing.Color.Lavender
        Me.Label427.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label427.ForeColor = System.Drawing.Color.Black
        Me.Label427.Location = New System.Drawing.Point(5, 414)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(270, 13)
        Me.Label427.TabIndex = 1201
        Me.Label427.Tag = "315"
        Me.Label427.Text = "Fan Inverter Fault"
        Me.ToolTipPar.SetToolTip(Me.Label427, "12.23")
        '
        'Label429
        '
        Me.Label429.AutoEllipsis = True
        Me.Label429.BackColor = System.Drawing.Color.Lavender
        Me.Label429.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label429.ForeColor = System.Drawing.Color.Black
        Me.Label429.Location = New System.Drawing.Point(5, 396)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(270, 13)
        Me.Label429.TabIndex = 1200
        Me.Label429.Tag = "314"
        Me.Label429.Text = "Flow Gas Temp. Burner Switch Off Limit"
        Me.ToolTipPar.SetToolTip(Me.Label429, "12.22")
        '
        'Label431
        '
        Me.Label431.AutoEllipsis = True
        Me.Label431.BackColor = System.Drawing.Color.Lavender
        Me.Label431.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label431.ForeColor = System.Drawing.Color.Black
        Me.Label431.Location = New System.Drawing.Point(5, 378)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(270, 13)
        Me.Label431.TabIndex = 1199
        Me.Label431.Tag = "313"
        Me.Label431.Text = "Flow Gas Temp. Limit Alarm"
        Me.ToolTipPar.SetToolTip(Me.Label431, "12.21")
        '
        'Label433
        '
        Me.Label433.AutoEllipsis = True
        Me.Label433.BackColor = System.Drawing.Color.Lavender
        Me.Label433.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label433.ForeColor = System.Drawing.Color.Black
        Me.Label433.Location = New System.Drawing.Point(5, 360)
        Me.Label433.Name = "Label433"
        Me.Label433.Size = New System.Drawing.Size(270, 13)
        Me.Label433.TabIndex = 1198
        Me.Label433.Tag = "312"
        Me.Label433.Text = "Flow Gas Temp. Sensor Alarm"
        Me.ToolTipPar.SetToolTip(Me.Label433, "12.20")
        '
        'Label74
        '
        Me.Label74.AutoEllipsis = True
        Me.Label74.BackColor = System.Drawing.Color.Lavender
        Me.Label74.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(5, 18)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(270, 13)
        Me.Label74.TabIndex = 1179
        Me.Label74.Tag = "293"
        Me.Label74.Text = "Generic Alarm"
        Me.ToolTipPar.SetToolTip(Me.Label74, "12.01")
        '
        'Label75
        '
        Me.Label75.AutoEllipsis = True
        Me.Label75.BackColor = System.Drawing.Color.Lavender
        Me.Label75.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(5, 252)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(270, 13)
        Me.Label75.TabIndex = 1192
        Me.Label75.Tag = "306"
        Me.Label75.Text = "Pressure Sensor Alarm"
        Me.ToolTipPar.SetToolTip(Me.Label75, "12.14")
        '
        'Label78
        '
        Me.Label78.AutoEllipsis = True
        Me.Label78.BackColor = System.Drawing.Color.Lavender
        Me.Label78.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(5, 234)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(270, 13)
        Me.Label78.TabIndex = 1191
        Me.Label78.Tag = "305"
        Me.Label78.Text = "PT10E1 Emergency Push Button"
        Me.ToolTipPar.SetToolTip(Me.Label78, "12.13")
        '
        'Label79
        '
        Me.Label79.AutoEllipsis = True
        Me.Label79.BackColor = System.Drawing.Color.Lavender
        Me.Label79.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(5, 36)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(270, 13)
        Me.Label79.TabIndex = 1180
        Me.Label79.Tag = "294"
        Me.Label79.Text = "CanBus Communication Alarm"
        Me.ToolTipPar.SetToolTip(Me.Label79, "12.02")
        '
        'Label347
        '
        Me.Label347.AutoEllipsis = True
        Me.Label347.BackColor = System.Drawing.Color.Lavender
        Me.Label347.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label347.ForeColor = System.Drawing.Color.Black
        Me.Label347.Location = New System.Drawing.Point(5, 270)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(270, 13)
        Me.Label347.TabIndex = 1193
        Me.Label347.Tag = "307"
        Me.Label347.Text = "Room Temp. Sensor Alarm"
        Me.ToolTipPar.SetToolTip(Me.Label347, "12.15")
        '
        'Label348
        '
        Me.Label348.AutoEllipsis = True
        Me.Label348.BackColor = System.Drawing.Color.Lavender
        Me.Label348.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label348.ForeColor = System.Drawing.Color.Black
        Me.Label348.Location = New System.Drawing.Point(5, 216)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(270, 13)
        Me.Label348.TabIndex = 1190
        Me.Label348.Tag = "304"
        Me.Label348.Text = "PT7E1 Deareator Alarm"
        Me.ToolTipPar.SetToolTip(Me.Label348, "12.12")
        '
        'Label349
        '
        Me.Label349.AutoEllipsis = True
        Me.Label349.BackColor = System.Drawing.Color.Lavender
        Me.Label349.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label349.ForeColor = System.Drawing.Color.Black
        Me.Label349.Location = New System.Drawing.Point(5, 54)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(270, 13)
        Me.Label349.TabIndex = 1181
        Me.Label349.Tag = "295"
        Me.Label349.Text = "PT1 Minimun Level 1"
        Me.ToolTipPar.SetToolTip(Me.Label349, "12.03")
        '
        'Label353
        '
        Me.Label353.AutoEllipsis = True
        Me.Label353.BackColor = System.Drawing.Color.Lavender
        Me.Label353.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label353.ForeColor = System.Drawing.Color.Black
        Me.Label353.Location = New System.Drawing.Point(5, 288)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(270, 13)
        Me.Label353.TabIndex = 1194
        Me.Label353.Tag = "308"
        Me.Label353.Text = "Burner Mod. Feedback Alarm"
        Me.ToolTipPar.SetToolTip(Me.Label353, "12.16")
        '
        'Label355
        '
        Me.Label355.AutoEllipsis = True
        Me.Label355.BackColor = System.Drawing.Color.Lavender
        Me.Label355.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label355.ForeColor = System.Drawing.Color.Black
        Me.Label355.Location = New System.Drawing.Point(5, 198)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(270, 13)
        Me.Label355.TabIndex = 1189
        Me.Label355.Tag = "303"
        Me.Label355.Text = "PT6E1 Pump 2 Fault"
        Me.ToolTipPar.SetToolTip(Me.Label355, "12.11")
        '
        'Label356
        '
        Me.Label356.AutoEllipsis = True
        Me.Label356.BackColor = System.Drawing.Color.Lavender
        Me.Label356.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label356.ForeColor = System.Drawing.Color.Black
        Me.Label356.Location = New System.Drawing.Point(5, 72)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(270, 13)
        Me.Label356.TabIndex = 1182
        Me.Label356.Tag = "296"
        Me.Label356.Text = "PT2 Minimun Level 2"
        Me.ToolTipPar.SetToolTip(Me.Label356, "12.04")
        '
        'Label397
        '
        Me.Label397.AutoEllipsis = True
        Me.Label397.BackColor = System.Drawing.Color.Lavender
        Me.Label397.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label397.ForeColor = System.Drawing.Color.Black
        Me.Label397.Location = New System.Drawing.Point(5, 306)
        Me.Label397.Name = "Label397"
        Me.Label397.Size = New System.Drawing.Size(270, 13)
        Me.Label397.TabIndex = 1195
        Me.Label397.Tag = "309"
        Me.Label397.Text = "Level Sensor Alarm"
        Me.ToolTipPar.SetToolTip(Me.Label397, "12.17")
        '
        'Label399
        '
        Me.Label399.AutoEllipsis = True
        Me.Label399.BackColor = System.Drawing.Color.Lavender
        Me.Label399.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label399.ForeColor = System.Drawing.Color.Black
        Me.Label399.Location = New System.Drawing.Point(5, 180)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(270, 13)
        Me.Label399.TabIndex = 1188
        Me.Label399.Tag = "302"
        Me.Label399.Text = "PT5E1 Pump 1 Fault"
        Me.ToolTipPar.SetToolTip(Me.Label399, "12.10")
        '
        'Label401
        '
        Me.Label401.AutoEllipsis = True
        Me.Label401.BackColor = System.Drawing.Color.Lavender
        Me.Label401.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label401.ForeColor = System.Drawing.Color.Black
        Me.Label401.Location = New System.Drawing.Point(5, 90)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(270, 13)
        Me.Label401.TabIndex = 1183
        Me.Label401.Tag = "297"
        Me.Label401.Text = "PT3 Maximum Level"
        Me.ToolTipPar.SetToolTip(Me.Label401, "12.05")
        '
        'Label403
        '
        Me.Label403.AutoEllipsis = True
        Me.Label403.BackColor = System.Drawing.Color.Lavender
        Me.Label403.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label403.ForeColor = System.Drawing.Color.Black
        Me.Label403.Location = New System.Drawing.Point(5, 324)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(270, 13)
        Me.Label403.TabIndex = 1196
        Me.Label403.Tag = "310"
        Me.Label403.Text = "TDS Sensor Alarm"
        Me.ToolTipPar.SetToolTip(Me.Label403, "12.18")
        '
        'Label405
        '
        Me.Label405.AutoEllipsis = True
        Me.Label405.BackColor = System.Drawing.Color.Lavender
        Me.Label405.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label405.ForeColor = System.Drawing.Color.Black
        Me.Label405.Location = New System.Drawing.Point(5, 162)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(270, 13)
        Me.Label405.TabIndex = 1187
        Me.Label405.Tag = "301"
        Me.Label405.Text = "PT4E1 Safety Circuit Fault"
        Me.ToolTipPar.SetToolTip(Me.Label405, "12.09")
        '
        'Label407
        '
        Me.Label407.AutoEllipsis = True
        Me.Label407.BackColor = System.Drawing.Color.Lavender
        Me.Label407.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label407.ForeColor = System.Drawing.Color.Black
        Me.Label407.Location = New System.Drawing.Point(5, 108)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(270, 13)
        Me.Label407.TabIndex = 1184
        Me.Label407.Tag = "298"
        Me.Label407.Text = "IT1 Safety Pressure Switch"
        Me.ToolTipPar.SetToolTip(Me.Label407, "12.06")
        '
        'Label409
        '
        Me.Label409.AutoEllipsis = True
        Me.Label409.BackColor = System.Drawing.Color.Lavender
        Me.Label409.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label409.ForeColor = System.Drawing.Color.Black
        Me.Label409.Location = New System.Drawing.Point(5, 342)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(270, 13)
        Me.Label409.TabIndex = 1197
        Me.Label409.Tag = "311"
        Me.Label409.Text = "TDS Limit Alarm"
        Me.ToolTipPar.SetToolTip(Me.Label409, "12.19")
        '
        'Label411
        '
        Me.Label411.AutoEllipsis = True
        Me.Label411.BackColor = System.Drawing.Color.Lavender
        Me.Label411.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label411.ForeColor = System.Drawing.Color.Black
        Me.Label411.Location = New System.Drawing.Point(5, 144)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(270, 13)
        Me.Label411.TabIndex = 1186
        Me.Label411.Tag = "300"
        Me.Label411.Text = "PT3E1 Incorrect Power Supply"
        Me.ToolTipPar.SetToolTip(Me.Label411, "12.08")
        '
        'Label413
        '
        Me.Label413.AutoEllipsis = True
        Me.Label413.BackColor = System.Drawing.Color.Lavender
        Me.Label413.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label413.ForeColor = System.Drawing.Color.Black
        Me.Label413.Location = New System.Drawing.Point(5, 126)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(270, 13)
        Me.Label413.TabIndex = 1185
        Me.Label413.Tag = "299"
        Me.Label413.Text = "Burner Fault"
        Me.ToolTipPar.SetToolTip(Me.Label413, "12.07")
        '
        'LabelT610
        '
        Me.LabelT610.BackColor = System.Drawing.Color.White
        Me.LabelT610.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT610.ForeColor = System.Drawing.Color.Blue
        Me.LabelT610.Livello = 2
        Me.LabelT610.Location = New System.Drawing.Point(1077, 503)
        Me.LabelT610.myB = 0
        Me.LabelT610.myComplemento2 = False
        Me.LabelT610.myDimValue = CType(2, Short)
        Me.LabelT610.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT610.myFloatingPoint = False
        Me.LabelT610.myFormat = "0"
        Me.LabelT610.myItemsCP = New String(-1) {}
        Me.LabelT610.myOffset = 0
        Me.LabelT610.myP = CType(0, Short)
        Me.LabelT610.myValue = ""
        Me.LabelT610.Name = "LabelT610"
        Me.LabelT610.Size = New System.Drawing.Size(46, 17)
        Me.LabelT610.TabIndex = 1402
        Me.LabelT610.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT610, "22.83")
        '
        'LabelT609
        '
        Me.LabelT609.BackColor = System.Drawing.Color.White
        Me.LabelT609.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT609.Livello = 2
        Me.LabelT609.Location = New System.Drawing.Point(1029, 503)
        Me.LabelT609.myB = 0
        Me.LabelT609.myComplemento2 = False
        Me.LabelT609.myDimValue = CType(1, Short)
        Me.LabelT609.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT609.myFloatingPoint = False
        Me.LabelT609.myFormat = "0"
        Me.LabelT609.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT609.myOffset = 0
        Me.LabelT609.myP = CType(0, Short)
        Me.LabelT609.myValue = ""
        Me.LabelT609.Name = "LabelT609"
        Me.LabelT609.Size = New System.Drawing.Size(46, 17)
        Me.LabelT609.TabIndex = 1401
        Me.LabelT609.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT609, "12.84")
        '
        'LabelT584
        '
        Me.LabelT584.BackColor = System.Drawing.Color.White
        Me.LabelT584.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT584.ForeColor = System.Drawing.Color.Blue
        Me.LabelT584.Livello = 2
        Me.LabelT584.Location = New System.Drawing.Point(1077, 485)
        Me.LabelT584.myB = 0
        Me.LabelT584.myComplemento2 = False
        Me.LabelT584.myDimValue = CType(2, Short)
        Me.LabelT584.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT584.myFloatingPoint = False
        Me.LabelT584.myFormat = "0"
        Me.LabelT584.myItemsCP = New String(-1) {}
        Me.LabelT584.myOffset = 0
        Me.LabelT584.myP = CType(0, Short)
        Me.LabelT584.myValue = ""
        Me.LabelT584.Name = "LabelT584"
        Me.LabelT584.Size = New System.Drawing.Size(46, 17)
        Me.LabelT584.TabIndex = 1400
        Me.LabelT584.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT584, "22.82")
        '
        'LabelT585
        '
        Me.LabelT585.BackColor = System.Drawing.Color.White
        Me.LabelT585.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT585.Livello = 2
        Me.LabelT585.Location = New System.Drawing.Point(1029, 485)
        Me.LabelT585.myB = 0
        Me.LabelT585.myComplemento2 = False
        Me.LabelT585.myDimValue = CType(1, Short)
        Me.LabelT585.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT585.myFloatingPoint = False
        Me.LabelT585.myFormat = "0"
        Me.LabelT585.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT585.myOffset = 0
        Me.LabelT585.myP = CType(0, Short)
        Me.LabelT585.myValue = ""
        Me.LabelT585.Name = "LabelT585"
        Me.LabelT585.Size = New System.Drawing.Size(46, 17)
        Me.LabelT585.TabIndex = 1399
        Me.LabelT585.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT585, "12.83")
        '
        'LabelT582
        '
        Me.LabelT582.BackColor = System.Drawing.Color.White
        Me.LabelT582.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT582.ForeColor = System.Drawing.Color.Blue
        Me.LabelT582.Livello = 2
        Me.LabelT582.Location = New System.Drawing.Point(1077, 466)
        Me.LabelT582.myB = 0
        Me.LabelT582.myComplemento2 = False
        Me.LabelT582.myDimValue = CType(2, Short)
        Me.LabelT582.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT582.myFloatingPoint = False
        Me.LabelT582.myFormat = "0"
        Me.LabelT582.myItemsCP = New String(-1) {}
        Me.LabelT582.myOffset = 0
        Me.LabelT582.myP = CType(0, Short)
        Me.LabelT582.myValue = ""
        Me.LabelT582.Name = "LabelT582"
        Me.LabelT582.Size = New System.Drawing.Size(46, 17)
        Me.LabelT582.TabIndex = 1397
        Me.LabelT582.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT582, "22.81")
        '
        'LabelT583
        '
        Me.LabelT583.BackColor = System.Drawing.Color.White
        Me.LabelT583.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT583.Livello = 2
        Me.LabelT583.Location = New System.Drawing.Point(1029, 466)
        Me.LabelT583.myB = 0
        Me.LabelT583.myComplemento2 = False
        Me.LabelT583.myDimValue = CType(1, Short)
        Me.LabelT583.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT583.myFloatingPoint = False
        Me.LabelT583.myFormat = "0"
        Me.LabelT583.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT583.myOffset = 0
        Me.LabelT583.myP = CType(0, Short)
        Me.LabelT583.myValue = ""
        Me.LabelT583.Name = "LabelT583"
        Me.LabelT583.Size = New System.Drawing.Size(46, 17)
        Me.LabelT583.TabIndex = 1396
        Me.LabelT583.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT583, "12.82")
        '
        'LabelT580
        '
        Me.LabelT580.BackColor = System.Drawing.Color.White
        Me.LabelT580.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT580.ForeColor = System.Drawing.Color.Blue
        Me.LabelT580.Livello = 2
        Me.LabelT580.Location = New System.Drawing.Point(1077, 447)
        Me.LabelT580.myB = 0
        Me.LabelT580.myComplemento2 = False
        Me.LabelT580.myDimValue = CType(2, Short)
        Me.LabelT580.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT580.myFloatingPoint = False
        Me.LabelT580.myFormat = "0"
        Me.LabelT580.myItemsCP = New String(-1) {}
        Me.LabelT580.myOffset = 0
        Me.LabelT580.myP = CType(0, Short)
        Me.LabelT580.myValue = ""
        Me.LabelT580.Name = "LabelT580"
        Me.LabelT580.Size = New System.Drawing.Size(46, 17)
        Me.LabelT580.TabIndex = 1394
        Me.LabelT580.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT580, "22.80")
        '
        'LabelT581
        '
        Me.LabelT581.BackColor = System.Drawing.Color.White
        Me.LabelT581.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT581.Livello = 2
        Me.LabelT581.Location = New System.Drawing.Point(1029, 447)
        Me.LabelT581.myB = 0
        Me.LabelT581.myComplemento2 = False
        Me.LabelT581.myDimValue = CType(1, Short)
        Me.LabelT581.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT581.myFloatingPoint = False
        Me.LabelT581.myFormat = "0"
        Me.LabelT581.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT581.myOffset = 0
        Me.LabelT581.myP = CType(0, Short)
        Me.LabelT581.myValue = ""
        Me.LabelT581.Name = "LabelT581"
        Me.LabelT581.Size = New System.Drawing.Size(46, 17)
        Me.LabelT581.TabIndex = 1393
        Me.LabelT581.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT581, "12.81")
        '
        'LabelT578
        '
        Me.LabelT578.BackColor = System.Drawing.Color.White
        Me.LabelT578.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT578.ForeColor = System.Drawing.Color.Blue
        Me.LabelT578.Livello = 2
        Me.LabelT578.Location = New System.Drawing.Point(1077, 429)
        Me.LabelT578.myB = 0
        Me.LabelT578.myComplemento2 = False
        Me.LabelT578.myDimValue = CType(2, Short)
        Me.LabelT578.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT578.myFloatingPoint = False
        Me.LabelT578.myFormat = "0"
        Me.LabelT578.myItemsCP = New String(-1) {}
        Me.LabelT578.myOffset = 0
        Me.LabelT578.myP = CType(0, Short)
        Me.LabelT578.myValue = ""
        Me.LabelT578.Name = "LabelT578"
        Me.LabelT578.Size = New System.Drawing.Size(46, 17)
        Me.LabelT578.TabIndex = 1391
        Me.LabelT578.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT578, "22.79")
        '
        'LabelT579
        '
        Me.LabelT579.BackColor = System.Drawing.Color.White
        Me.LabelT579.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT579.Livello = 2
        Me.LabelT579.Location = New System.Drawing.Point(1029, 429)
        Me.LabelT579.myB = 0
        Me.LabelT579.myComplemento2 = False
        Me.LabelT579.myDimValue = CType(1, Short)
        Me.LabelT579.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT579.myFloatingPoint = False
        Me.LabelT579.myFormat = "0"
        Me.LabelT579.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT579.myOffset = 0
        Me.LabelT579.myP = CType(0, Short)
        Me.LabelT579.myValue = ""
        Me.LabelT579.Name = "LabelT579"
        Me.LabelT579.Size = New System.Drawing.Size(46, 17)
        Me.LabelT579.TabIndex = 1390
        Me.LabelT579.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT579, "12.80")
        '
        'LabelT576
        '
        Me.LabelT576.BackColor = System.Drawing.Color.White
        Me.LabelT576.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT576.ForeColor = System.Drawing.Color.Blue
        Me.LabelT576.Livello = 2
        Me.LabelT576.Location = New System.Drawing.Point(1077, 411)
        Me.LabelT576.myB = 0
        Me.LabelT576.myComplemento2 = False
        Me.LabelT576.myDimValue = CType(2, Short)
        Me.LabelT576.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT576.myFloatingPoint = False
        Me.LabelT576.myFormat = "0"
        Me.LabelT576.myItemsCP = New String(-1) {}
        Me.LabelT576.myOffset = 0
        Me.LabelT576.myP = CType(0, Short)
        Me.LabelT576.myValue = ""
        Me.LabelT576.Name = "LabelT576"
        Me.LabelT576.Size = New System.Drawing.Size(46, 17)
        Me.LabelT576.TabIndex = 1388
        Me.LabelT576.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT576, "22.78")
        '
        'LabelT577
        '
        Me.LabelT577.BackColor = System.Drawing.Color.White
        Me.LabelT577.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT577.Livello = 2
        Me.LabelT577.Location = New System.Drawing.Point(1029, 411)
        Me.LabelT577.myB = 0
        Me.LabelT577.myComplemento2 = False
        Me.LabelT577.myDimValue = CType(1, Short)
        Me.LabelT577.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT577.myFloatingPoint = False
        Me.LabelT577.myFormat = "0"
        Me.LabelT577.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT577.myOffset = 0
        Me.LabelT577.myP = CType(0, Short)
        Me.LabelT577.myValue = ""
        Me.LabelT577.Name = "LabelT577"
        Me.LabelT577.Size = New System.Drawing.Size(46, 17)
        Me.LabelT577.TabIndex = 1387
        Me.LabelT577.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT577, "12.79")
        '
        'LabelT574
        '
        Me.LabelT574.BackColor = System.Drawing.Color.White
        Me.LabelT574.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT574.ForeColor = System.Drawing.Color.Blue
        Me.LabelT574.Livello = 2
        Me.LabelT574.Location = New System.Drawing.Point(1077, 393)
        Me.LabelT574.myB = 0
        Me.LabelT574.myComplemento2 = False
        Me.LabelT574.myDimValue = CType(2, Short)
        Me.LabelT574.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT574.myFloatingPoint = False
        Me.LabelT574.myFormat = "0"
        Me.LabelT574.myItemsCP = New String(-1) {}
        Me.LabelT574.myOffset = 0
        Me.LabelT574.myP = CType(0, Short)
        Me.LabelT574.myValue = ""
        Me.LabelT574.Name = "LabelT574"
        Me.LabelT574.Size = New System.Drawing.Size(46, 17)
        Me.LabelT574.TabIndex = 1385
        Me.LabelT574.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT574, "22.77")
        '
        'LabelT575
        '
        Me.LabelT575.BackColor = System.Drawing.Color.White
        Me.LabelT575.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT575.Livello = 2
        Me.LabelT575.Location = New System.Drawing.Point(1029, 393)
        Me.LabelT575.myB = 0
        Me.LabelT575.myComplemento2 = False
        Me.LabelT575.myDimValue = CType(1, Short)
        Me.LabelT575.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT575.myFloatingPoint = False
        Me.LabelT575.myFormat = "0"
        Me.LabelT575.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT575.myOffset = 0
        Me.LabelT575.myP = CType(0, Short)
        Me.LabelT575.myValue = ""
        Me.LabelT575.Name = "LabelT575"
        Me.LabelT575.Size = New System.Drawing.Size(46, 17)
        Me.LabelT575.TabIndex = 1384
        Me.LabelT575.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT575, "12.78")
        '
        'LabelT572
        '
        Me.LabelT572.BackColor = System.Drawing.Color.White
        Me.LabelT572.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT572.ForeColor = System.Drawing.Color.Blue
        Me.LabelT572.Livello = 2
        Me.LabelT572.Location = New System.Drawing.Point(1077, 375)
        Me.LabelT572.myB = 0
        Me.LabelT572.myComplemento2 = False
        Me.LabelT572.myDimValue = CType(2, Short)
        Me.LabelT572.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT572.myFloatingPoint = False
        Me.LabelT572.myFormat = "0"
        Me.LabelT572.myItemsCP = New String(-1) {}
        Me.LabelT572.myOffset = 0
        Me.LabelT572.myP = CType(0, Short)
        Me.LabelT572.myValue = ""
        Me.LabelT572.Name = "LabelT572"
        Me.LabelT572.Size = New System.Drawing.Size(46, 17)
        Me.LabelT572.TabIndex = 1382
        Me.LabelT572.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT572, "22.76")
        '
        'LabelT573
        '
        Me.LabelT573.BackColor = System.Drawing.Color.White
        Me.LabelT573.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT573.Livello = 2
        Me.LabelT573.Location = New System.Drawing.Point(1029, 375)
        Me.LabelT573.myB = 0
        Me.LabelT573.myComplemento2 = False
        Me.LabelT573.myDimValue = CType(1, Short)
        Me.LabelT573.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT573.myFloatingPoint = False
        Me.LabelT573.myFormat = "0"
        Me.LabelT573.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT573.myOffset = 0
        Me.LabelT573.myP = CType(0, Short)
        Me.LabelT573.myValue = ""
        Me.LabelT573.Name = "LabelT573"
        Me.LabelT573.Size = New System.Drawing.Size(46, 17)
        Me.LabelT573.TabIndex = 1381
        Me.LabelT573.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT573, "12.77")
        '
        'LabelT570
        '
        Me.LabelT570.BackColor = System.Drawing.Color.White
        Me.LabelT570.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT570.ForeColor = System.Drawing.Color.Blue
        Me.LabelT570.Livello = 2
        Me.LabelT570.Location = New System.Drawing.Point(1077, 357)
        Me.LabelT570.myB = 0
        Me.LabelT570.myComplemento2 = False
        Me.LabelT570.myDimValue = CType(2, Short)
        Me.LabelT570.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT570.myFloatingPoint = False
        Me.LabelT570.myFormat = "0"
        Me.LabelT570.myItemsCP = New String(-1) {}
        Me.LabelT570.myOffset = 0
        Me.LabelT570.myP = CType(0, Short)
        Me.LabelT570.myValue = ""
        Me.LabelT570.Name = "LabelT570"
        Me.LabelT570.Size = New System.Drawing.Size(46, 17)
        Me.LabelT570.TabIndex = 1379
        Me.LabelT570.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT570, "22.75")
        '
        'LabelT571
        '
        Me.LabelT571.BackColor = System.Drawing.Color.White
        Me.LabelT571.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT571.Livello = 2
        Me.LabelT571.Location = New System.Drawing.Point(1029, 357)
        Me.LabelT571.myB = 0
        Me.LabelT571.myComplemento2 = False
        Me.LabelT571.myDimValue = CType(1, Short)
        Me.LabelT571.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT571.myFloatingPoint = False
        Me.LabelT571.myFormat = "0"
        Me.LabelT571.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT571.myOffset = 0
        Me.LabelT571.myP = CType(0, Short)
        Me.LabelT571.myValue = ""
        Me.LabelT571.Name = "LabelT571"
        Me.LabelT571.Size = New System.Drawing.Size(46, 17)
        Me.LabelT571.TabIndex = 1378
        Me.LabelT571.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT571, "12.76")
        '
        'LabelT568
        '
        Me.LabelT568.BackColor = System.Drawing.Color.White
        Me.LabelT568.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT568.ForeColor = System.Drawing.Color.Blue
        Me.LabelT568.Livello = 2
        Me.LabelT568.Location = New System.Drawing.Point(1077, 339)
        Me.LabelT568.myB = 0
        Me.LabelT568.myComplemento2 = False
        Me.LabelT568.myDimValue = CType(2, Short)
        Me.LabelT568.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT568.myFloatingPoint = False
        Me.LabelT568.myFormat = "0"
        Me.LabelT568.myItemsCP = New String(-1) {}
        Me.LabelT568.myOffset = 0
        Me.LabelT568.myP = CType(0, Short)
        Me.LabelT568.myValue = ""
        Me.LabelT568.Name = "LabelT568"
        Me.LabelT568.Size = New System.Drawing.Size(46, 17)
        Me.LabelT568.TabIndex = 1376
        Me.LabelT568.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT568, "22.74")
        '
        'LabelT569
        '
        Me.LabelT569.BackColor = System.Drawing.Color.White
        Me.LabelT569.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT569.Livello = 2
        Me.LabelT569.Location = New System.Drawing.Point(1029, 339)
        Me.LabelT569.myB = 0
        Me.LabelT569.myComplemento2 = False
        Me.LabelT569.myDimValue = CType(1, Short)
        Me.LabelT569.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT569.myFloatingPoint = False
        Me.LabelT569.myFormat = "0"
        Me.LabelT569.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT569.myOffset = 0
        Me.LabelT569.myP = CType(0, Short)
        Me.LabelT569.myValue = ""
        Me.LabelT569.Name = "LabelT569"
        Me.LabelT569.Size = New System.Drawing.Size(46, 17)
        Me.LabelT569.TabIndex = 1375
        Me.LabelT569.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT569, "12.75")
        '
        'LabelT566
        '
        Me.LabelT566.BackColor = System.Drawing.Color.White
        Me.LabelT566.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT566.ForeColor = System.Drawing.Color.Blue
        Me.LabelT566.Livello = 2
        Me.LabelT566.Location = New System.Drawing.Point(1077, 321)
        Me.LabelT566.myB = 0
        Me.LabelT566.myComplemento2 = False
        Me.LabelT566.myDimValue = CType(2, Short)
        Me.LabelT566.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT566.myFloatingPoint = False
        Me.LabelT566.myFormat = "0"
        Me.LabelT566.myItemsCP = New String(-1) {}
        Me.LabelT566.myOffset = 0
        Me.LabelT566.myP = CType(0, Short)
        Me.LabelT566.myValue = ""
        Me.LabelT566.Name = "LabelT566"
        Me.LabelT566.Size = New System.Drawing.Size(46, 17)
        Me.LabelT566.TabIndex = 1373
        Me.LabelT566.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT566, "22.73")
        '
        'LabelT567
        '
        Me.LabelT567.BackColor = System.Drawing.Color.White
        Me.LabelT567.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT567.Livello = 2
        Me.LabelT567.Location = New System.Drawing.Point(1029, 321)
        Me.LabelT567.myB = 0
        Me.LabelT567.myComplemento2 = False
        Me.LabelT567.myDimValue = CType(1, Short)
        Me.LabelT567.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT567.myFloatingPoint = False
        Me.LabelT567.myFormat = "0"
        Me.LabelT567.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT567.myOffset = 0
        Me.LabelT567.myP = CType(0, Short)
        Me.LabelT567.myValue = ""
        Me.LabelT567.Name = "LabelT567"
        Me.LabelT567.Size = New System.Drawing.Size(46, 17)
        Me.LabelT567.TabIndex = 1371
        Me.LabelT567.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT567, "12.74")
        '
        'LabelT564
        '
        Me.LabelT564.BackColor = System.Drawing.Color.White
        Me.LabelT564.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT564.ForeColor = System.Drawing.Color.Blue
        Me.LabelT564.Livello = 2
        Me.LabelT564.Location = New System.Drawing.Point(1077, 303)
        Me.LabelT564.myB = 0
        Me.LabelT564.myComplemento2 = False
        Me.LabelT564.myDimValue = CType(2, Short)
        Me.LabelT564.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT564.myFloatingPoint = False
        Me.LabelT564.myFormat = "0"
        Me.LabelT564.myItemsCP = New String(-1) {}
        Me.LabelT564.myOffset = 0
        Me.LabelT564.myP = CType(0, Short)
        Me.LabelT564.myValue = ""
        Me.LabelT564.Name = "LabelT564"
        Me.LabelT564.Size = New System.Drawing.Size(46, 17)
        Me.LabelT564.TabIndex = 1370
        Me.LabelT564.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT564, "22.72")
        '
        'LabelT565
        '
        Me.LabelT565.BackColor = System.Drawing.Color.White
        Me.LabelT565.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT565.Livello = 2
        Me.LabelT565.Location = New System.Drawing.Point(1029, 303)
        Me.LabelT565.myB = 0
        Me.LabelT565.myComplemento2 = False
        Me.LabelT565.myDimValue = CType(1, Short)
        Me.LabelT565.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT565.myFloatingPoint = False
        Me.LabelT565.myFormat = "0"
        Me.LabelT565.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT565.myOffset = 0
        Me.LabelT565.myP = CType(0, Short)
        Me.LabelT565.myValue = ""
        Me.LabelT565.Name = "LabelT565"
        Me.LabelT565.Size = New System.Drawing.Size(46, 17)
        Me.LabelT565.TabIndex = 1368
        Me.LabelT565.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT565, "12.73")
        '
        'LabelT562
        '
        Me.LabelT562.BackColor = System.Drawing.Color.White
        Me.LabelT562.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT562.ForeColor = System.Drawing.Color.Blue
        Me.LabelT562.Livello = 2
        Me.LabelT562.Location = New System.Drawing.Point(1077, 285)
        Me.LabelT562.myB = 0
        Me.LabelT562.myComplemento2 = False
        Me.LabelT562.myDimValue = CType(2, Short)
        Me.LabelT562.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT562.myFloatingPoint = False
        Me.LabelT562.myFormat = "0"
        Me.LabelT562.myItemsCP = New String(-1) {}
        Me.LabelT562.myOffset = 0
        Me.LabelT562.myP = CType(0, Short)
        Me.LabelT562.myValue = ""
        Me.LabelT562.Name = "LabelT562"
        Me.LabelT562.Size = New System.Drawing.Size(46, 17)
        Me.LabelT562.TabIndex = 1367
        Me.LabelT562.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT562, "22.71")
        '
        'LabelT563
        '
        Me.LabelT563.BackColor = System.Drawing.Color.White
        Me.LabelT563.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT563.Livello = 2
        Me.LabelT563.Location = New System.Drawing.Point(1029, 285)
        Me.LabelT563.myB = 0
        Me.LabelT563.myComplemento2 = False
        Me.LabelT563.myDimValue = CType(1, Short)
        Me.LabelT563.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT563.myFloatingPoint = False
        Me.LabelT563.myFormat = "0"
        Me.LabelT563.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT563.myOffset = 0
        Me.LabelT563.myP = CType(0, Short)
        Me.LabelT563.myValue = ""
        Me.LabelT563.Name = "LabelT563"
        Me.LabelT563.Size = New System.Drawing.Size(46, 17)
        Me.LabelT563.TabIndex = 1365
        Me.LabelT563.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT563, "12.72")
        '
        'LabelT558
        '
        Me.LabelT558.BackColor = System.Drawing.Color.White
        Me.LabelT558.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT558.ForeColor = System.Drawing.Color.Blue
        Me.LabelT558.Livello = 2
        Me.LabelT558.Location = New System.Drawing.Point(1077, 267)
        Me.LabelT558.myB = 0
        Me.LabelT558.myComplemento2 = False
        Me.LabelT558.myDimValue = CType(2, Short)
        Me.LabelT558.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT558.myFloatingPoint = False
        Me.LabelT558.myFormat = "0"
        Me.LabelT558.myItemsCP = New String(-1) {}
        Me.LabelT558.myOffset = 0
        Me.LabelT558.myP = CType(0, Short)
        Me.LabelT558.myValue = ""
        Me.LabelT558.Name = "LabelT558"
        Me.LabelT558.Size = New System.Drawing.Size(46, 17)
        Me.LabelT558.TabIndex = 1364
        Me.LabelT558.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT558, "22.70")
        '
        'LabelT559
        '
        Me.LabelT559.BackColor = System.Drawing.Color.White
        Me.LabelT559.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT559.Livello = 2
        Me.LabelT559.Location = New System.Drawing.Point(1029, 267)
        Me.LabelT559.myB = 0
        Me.LabelT559.myComplemento2 = False
        Me.LabelT559.myDimValue = CType(1, Short)
        Me.LabelT559.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT559.myFloatingPoint = False
        Me.LabelT559.myFormat = "0"
        Me.LabelT559.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT559.myOffset = 0
        Me.LabelT559.myP = CType(0, Short)
        Me.LabelT559.myValue = ""
        Me.LabelT559.Name = "LabelT559"
        Me.LabelT559.Size = New System.Drawing.Size(46, 17)
        Me.LabelT559.TabIndex = 1362
        Me.LabelT559.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT559, "12.71")
        '
        'LabelT500
        '
        Me.LabelT500.BackColor = System.Drawing.Color.White
        Me.LabelT500.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT500.Livello = 2
        Me.LabelT500.Location = New System.Drawing.Point(652, 429)
        Me.LabelT500.myB = 0
        Me.LabelT500.myComplemento2 = False
        Me.LabelT500.myDimValue = CType(1, Short)
        Me.LabelT500.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT500.myFloatingPoint = False
        Me.LabelT500.myFormat = "0"
        Me.LabelT500.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT500.myOffset = 0
        Me.LabelT500.myP = CType(0, Short)
        Me.LabelT500.myValue = ""
        Me.LabelT500.Name = "LabelT500"
        Me.LabelT500.Size = New System.Drawing.Size(46, 17)
        Me.LabelT500.TabIndex = 1303
        Me.LabelT500.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT500, "12.52")
        '
        'LabelT499
        '
        Me.LabelT499.BackColor = System.Drawing.Color.White
        Me.LabelT499.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT499.ForeColor = System.Drawing.Color.Blue
        Me.LabelT499.Livello = 2
        Me.LabelT499.Location = New System.Drawing.Point(700, 429)
        Me.LabelT499.myB = 0
        Me.LabelT499.myComplemento2 = False
        Me.LabelT499.myDimValue = CType(2, Short)
        Me.LabelT499.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT499.myFloatingPoint = False
        Me.LabelT499.myFormat = "0"
        Me.LabelT499.myItemsCP = New String(-1) {}
        Me.LabelT499.myOffset = 0
        Me.LabelT499.myP = CType(0, Short)
        Me.LabelT499.myValue = ""
        Me.LabelT499.Name = "LabelT499"
        Me.LabelT499.Size = New System.Drawing.Size(46, 17)
        Me.LabelT499.TabIndex = 1305
        Me.LabelT499.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT499, "22.51")
        '
        'LabelT556
        '
        Me.LabelT556.BackColor = System.Drawing.Color.White
        Me.LabelT556.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT556.ForeColor = System.Drawing.Color.Blue
        Me.LabelT556.Livello = 2
        Me.LabelT556.Location = New System.Drawing.Point(1077, 249)
        Me.LabelT556.myB = 0
        Me.LabelT556.myComplemento2 = False
        Me.LabelT556.myDimValue = CType(2, Short)
        Me.LabelT556.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT556.myFloatingPoint = False
        Me.LabelT556.myFormat = "0"
        Me.LabelT556.myItemsCP = New String(-1) {}
        Me.LabelT556.myOffset = 0
        Me.LabelT556.myP = CType(0, Short)
        Me.LabelT556.myValue = ""
        Me.LabelT556.Name = "LabelT556"
        Me.LabelT556.Size = New System.Drawing.Size(46, 17)
        Me.LabelT556.TabIndex = 1361
        Me.LabelT556.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT556, "22.69")
        '
        'LabelT557
        '
        Me.LabelT557.BackColor = System.Drawing.Color.White
        Me.LabelT557.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT557.Livello = 2
    End Sub

End Class
