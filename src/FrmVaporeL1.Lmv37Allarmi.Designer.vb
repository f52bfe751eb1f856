Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart37()
        LabelT468.Size = New System.Drawing.Size(100, 17)
        LabelT468.TabIndex = 1304
        LabelT468.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT468, "29.36")
        '
        'LabelT469
        '
        Me.LabelT469.BackColor = System.Drawing.Color.White
        Me.LabelT469.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT469.Livello = 2
        Me.LabelT469.Location = New System.Drawing.Point(365, 234)
        Me.LabelT469.myB = 0
        Me.LabelT469.myComplemento2 = False
        Me.LabelT469.myDimValue = 2
        Me.LabelT469.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT469.myFloatingPoint = False
        Me.LabelT469.myFormat = "0"
        Me.LabelT469.myItemsCP = New String(-1) {}
        Me.LabelT469.myOffset = 0
        Me.LabelT469.myP = 0
        Me.LabelT469.myValue = ""
        Me.LabelT469.Name = "LabelT469"
        Me.LabelT469.Size = New System.Drawing.Size(100, 17)
        Me.LabelT469.TabIndex = 1303
        Me.LabelT469.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT469, "29.33")
        '
        'LabelT470
        '
        Me.LabelT470.BackColor = System.Drawing.Color.White
        Me.LabelT470.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT470.Livello = 2
        Me.LabelT470.Location = New System.Drawing.Point(365, 216)
        Me.LabelT470.myB = 0
        Me.LabelT470.myComplemento2 = False
        Me.LabelT470.myDimValue = 2
        Me.LabelT470.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT470.myFloatingPoint = False
        Me.LabelT470.myFormat = "0"
        Me.LabelT470.myItemsCP = New String(-1) {}
        Me.LabelT470.myOffset = 0
        Me.LabelT470.myP = 0
        Me.LabelT470.myValue = ""
        Me.LabelT470.Name = "LabelT470"
        Me.LabelT470.Size = New System.Drawing.Size(100, 17)
        Me.LabelT470.TabIndex = 1302
        Me.LabelT470.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT470, "29.30")
        '
        'LabelT471
        '
        Me.LabelT471.BackColor = System.Drawing.Color.White
        Me.LabelT471.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT471.Livello = 2
        Me.LabelT471.Location = New System.Drawing.Point(365, 198)
        Me.LabelT471.myB = 0
        Me.LabelT471.myComplemento2 = False
        Me.LabelT471.myDimValue = 2
        Me.LabelT471.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT471.myFloatingPoint = False
        Me.LabelT471.myFormat = "0"
        Me.LabelT471.myItemsCP = New String(-1) {}
        Me.LabelT471.myOffset = 0
        Me.LabelT471.myP = 0
        Me.LabelT471.myValue = ""
        Me.LabelT471.Name = "LabelT471"
        Me.LabelT471.Size = New System.Drawing.Size(100, 17)
        Me.LabelT471.TabIndex = 1301
        Me.LabelT471.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT471, "29.27")
        '
        'LabelT472
        '
        Me.LabelT472.BackColor = System.Drawing.Color.White
        Me.LabelT472.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT472.Livello = 2
        Me.LabelT472.Location = New System.Drawing.Point(365, 180)
        Me.LabelT472.myB = 0
        Me.LabelT472.myComplemento2 = False
        Me.LabelT472.myDimValue = 2
        Me.LabelT472.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT472.myFloatingPoint = False
        Me.LabelT472.myFormat = "0"
        Me.LabelT472.myItemsCP = New String(-1) {}
        Me.LabelT472.myOffset = 0
        Me.LabelT472.myP = 0
        Me.LabelT472.myValue = ""
        Me.LabelT472.Name = "LabelT472"
        Me.LabelT472.Size = New System.Drawing.Size(100, 17)
        Me.LabelT472.TabIndex = 1300
        Me.LabelT472.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT472, "29.24")
        '
        'LabelT473
        '
        Me.LabelT473.BackColor = System.Drawing.Color.White
        Me.LabelT473.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT473.Livello = 2
        Me.LabelT473.Location = New System.Drawing.Point(365, 162)
        Me.LabelT473.myB = 0
        Me.LabelT473.myComplemento2 = False
        Me.LabelT473.myDimValue = 2
        Me.LabelT473.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT473.myFloatingPoint = False
        Me.LabelT473.myFormat = "0"
        Me.LabelT473.myItemsCP = New String(-1) {}
        Me.LabelT473.myOffset = 0
        Me.LabelT473.myP = 0
        Me.LabelT473.myValue = ""
        Me.LabelT473.Name = "LabelT473"
        Me.LabelT473.Size = New System.Drawing.Size(100, 17)
        Me.LabelT473.TabIndex = 1299
        Me.LabelT473.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT473, "29.21")
        '
        'LabelT474
        '
        Me.LabelT474.BackColor = System.Drawing.Color.White
        Me.LabelT474.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT474.Livello = 2
        Me.LabelT474.Location = New System.Drawing.Point(365, 144)
        Me.LabelT474.myB = 0
        Me.LabelT474.myComplemento2 = False
        Me.LabelT474.myDimValue = 2
        Me.LabelT474.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT474.myFloatingPoint = False
        Me.LabelT474.myFormat = "0"
        Me.LabelT474.myItemsCP = New String(-1) {}
        Me.LabelT474.myOffset = 0
        Me.LabelT474.myP = 0
        Me.LabelT474.myValue = ""
        Me.LabelT474.Name = "LabelT474"
        Me.LabelT474.Size = New System.Drawing.Size(100, 17)
        Me.LabelT474.TabIndex = 1298
        Me.LabelT474.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT474, "29.18")
        '
        'LabelT475
        '
        Me.LabelT475.BackColor = System.Drawing.Color.White
        Me.LabelT475.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT475.Livello = 2
        Me.LabelT475.Location = New System.Drawing.Point(365, 126)
        Me.LabelT475.myB = 0
        Me.LabelT475.myComplemento2 = False
        Me.LabelT475.myDimValue = 2
        Me.LabelT475.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT475.myFloatingPoint = False
        Me.LabelT475.myFormat = "0"
        Me.LabelT475.myItemsCP = New String(-1) {}
        Me.LabelT475.myOffset = 0
        Me.LabelT475.myP = 0
        Me.LabelT475.myValue = ""
        Me.LabelT475.Name = "LabelT475"
        Me.LabelT475.Size = New System.Drawing.Size(100, 17)
        Me.LabelT475.TabIndex = 1297
        Me.LabelT475.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT475, "29.15")
        '
        'LabelT476
        '
        Me.LabelT476.BackColor = System.Drawing.Color.White
        Me.LabelT476.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT476.Livello = 2
        Me.LabelT476.Location = New System.Drawing.Point(365, 108)
        Me.LabelT476.myB = 0
        Me.LabelT476.myComplemento2 = False
        Me.LabelT476.myDimValue = 2
        Me.LabelT476.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT476.myFloatingPoint = False
        Me.LabelT476.myFormat = "0"
        Me.LabelT476.myItemsCP = New String(-1) {}
        Me.LabelT476.myOffset = 0
        Me.LabelT476.myP = 0
        Me.LabelT476.myValue = ""
        Me.LabelT476.Name = "LabelT476"
        Me.LabelT476.Size = New System.Drawing.Size(100, 17)
        Me.LabelT476.TabIndex = 1296
        Me.LabelT476.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT476, "29.12")
        '
        'LabelT477
        '
        Me.LabelT477.BackColor = System.Drawing.Color.White
        Me.LabelT477.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT477.Livello = 2
        Me.LabelT477.Location = New System.Drawing.Point(365, 90)
        Me.LabelT477.myB = 0
        Me.LabelT477.myComplemento2 = False
        Me.LabelT477.myDimValue = 2
        Me.LabelT477.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT477.myFloatingPoint = False
        Me.LabelT477.myFormat = "0"
        Me.LabelT477.myItemsCP = New String(-1) {}
        Me.LabelT477.myOffset = 0
        Me.LabelT477.myP = 0
        Me.LabelT477.myValue = ""
        Me.LabelT477.Name = "LabelT477"
        Me.LabelT477.Size = New System.Drawing.Size(100, 17)
        Me.LabelT477.TabIndex = 1295
        Me.LabelT477.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT477, "29.09")
        '
        'LabelT478
        '
        Me.LabelT478.BackColor = System.Drawing.Color.White
        Me.LabelT478.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT478.Livello = 2
        Me.LabelT478.Location = New System.Drawing.Point(365, 72)
        Me.LabelT478.myB = 0
        Me.LabelT478.myComplemento2 = False
        Me.LabelT478.myDimValue = 2
        Me.LabelT478.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT478.myFloatingPoint = False
        Me.LabelT478.myFormat = "0"
        Me.LabelT478.myItemsCP = New String(-1) {}
        Me.LabelT478.myOffset = 0
        Me.LabelT478.myP = 0
        Me.LabelT478.myValue = ""
        Me.LabelT478.Name = "LabelT478"
        Me.LabelT478.Size = New System.Drawing.Size(100, 17)
        Me.LabelT478.TabIndex = 1294
        Me.LabelT478.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT478, "29.06")
        '
        'LabelT479
        '
        Me.LabelT479.BackColor = System.Drawing.Color.White
        Me.LabelT479.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT479.Livello = 2
        Me.LabelT479.Location = New System.Drawing.Point(365, 54)
        Me.LabelT479.myB = 0
        Me.LabelT479.myComplemento2 = False
        Me.LabelT479.myDimValue = 2
        Me.LabelT479.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT479.myFloatingPoint = False
        Me.LabelT479.myFormat = "0"
        Me.LabelT479.myItemsCP = New String(-1) {}
        Me.LabelT479.myOffset = 0
        Me.LabelT479.myP = 0
        Me.LabelT479.myValue = ""
        Me.LabelT479.Name = "LabelT479"
        Me.LabelT479.Size = New System.Drawing.Size(100, 17)
        Me.LabelT479.TabIndex = 1293
        Me.LabelT479.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT479, "29.03")
        '
        'LabelT430
        '
        Me.LabelT430.BackColor = System.Drawing.Color.White
        Me.LabelT430.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT430.Livello = 2
        Me.LabelT430.Location = New System.Drawing.Point(255, 486)
        Me.LabelT430.myB = 0
        Me.LabelT430.myComplemento2 = False
        Me.LabelT430.myDimValue = 2
        Me.LabelT430.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT430.myFloatingPoint = False
        Me.LabelT430.myFormat = "0"
        Me.LabelT430.myItemsCP = New String(-1) {}
        Me.LabelT430.myOffset = 0
        Me.LabelT430.myP = 0
        Me.LabelT430.myValue = ""
        Me.LabelT430.Name = "LabelT430"
        Me.LabelT430.Size = New System.Drawing.Size(100, 17)
        Me.LabelT430.TabIndex = 1291
        Me.LabelT430.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT430, "29.74")
        '
        'LabelT431
        '
        Me.LabelT431.BackColor = System.Drawing.Color.White
        Me.LabelT431.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT431.Livello = 2
        Me.LabelT431.Location = New System.Drawing.Point(255, 468)
        Me.LabelT431.myB = 0
        Me.LabelT431.myComplemento2 = False
        Me.LabelT431.myDimValue = 2
        Me.LabelT431.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT431.myFloatingPoint = False
        Me.LabelT431.myFormat = "0"
        Me.LabelT431.myItemsCP = New String(-1) {}
        Me.LabelT431.myOffset = 0
        Me.LabelT431.myP = 0
        Me.LabelT431.myValue = ""
        Me.LabelT431.Name = "LabelT431"
        Me.LabelT431.Size = New System.Drawing.Size(100, 17)
        Me.LabelT431.TabIndex = 1290
        Me.LabelT431.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT431, "29.71")
        '
        'LabelT432
        '
        Me.LabelT432.BackColor = System.Drawing.Color.White
        Me.LabelT432.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT432.Livello = 2
        Me.LabelT432.Location = New System.Drawing.Point(255, 450)
        Me.LabelT432.myB = 0
        Me.LabelT432.myComplemento2 = False
        Me.LabelT432.myDimValue = 2
        Me.LabelT432.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT432.myFloatingPoint = False
        Me.LabelT432.myFormat = "0"
        Me.LabelT432.myItemsCP = New String(-1) {}
        Me.LabelT432.myOffset = 0
        Me.LabelT432.myP = 0
        Me.LabelT432.myValue = ""
        Me.LabelT432.Name = "LabelT432"
        Me.LabelT432.Size = New System.Drawing.Size(100, 17)
        Me.LabelT432.TabIndex = 1289
        Me.LabelT432.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT432, "29.68")
        '
        'LabelT433
        '
        Me.LabelT433.BackColor = System.Drawing.Color.White
        Me.LabelT433.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT433.Livello = 2
        Me.LabelT433.Location = New System.Drawing.Point(255, 432)
        Me.LabelT433.myB = 0
        Me.LabelT433.myComplemento2 = False
        Me.LabelT433.myDimValue = 2
        Me.LabelT433.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT433.myFloatingPoint = False
        Me.LabelT433.myFormat = "0"
        Me.LabelT433.myItemsCP = New String(-1) {}
        Me.LabelT433.myOffset = 0
        Me.LabelT433.myP = 0
        Me.LabelT433.myValue = ""
        Me.LabelT433.Name = "LabelT433"
        Me.LabelT433.Size = New System.Drawing.Size(100, 17)
        Me.LabelT433.TabIndex = 1288
        Me.LabelT433.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT433, "29.65")
        '
        'LabelT434
        '
        Me.LabelT434.BackColor = System.Drawing.Color.White
        Me.LabelT434.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT434.Livello = 2
        Me.LabelT434.Location = New System.Drawing.Point(255, 414)
        Me.LabelT434.myB = 0
        Me.LabelT434.myComplemento2 = False
        Me.LabelT434.myDimValue = 2
        Me.LabelT434.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT434.myFloatingPoint = False
        Me.LabelT434.myFormat = "0"
        Me.LabelT434.myItemsCP = New String(-1) {}
        Me.LabelT434.myOffset = 0
        Me.LabelT434.myP = 0
        Me.LabelT434.myValue = ""
        Me.LabelT434.Name = "LabelT434"
        Me.LabelT434.Size = New System.Drawing.Size(100, 17)
        Me.LabelT434.TabIndex = 1287
        Me.LabelT434.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT434, "29.62")
        '
        'LabelT435
        '
        Me.LabelT435.BackColor = System.Drawing.Color.White
        Me.LabelT435.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT435.Livello = 2
        Me.LabelT435.Location = New System.Drawing.Point(255, 396)
        Me.LabelT435.myB = 0
        Me.LabelT435.myComplemento2 = False
        Me.LabelT435.myDimValue = 2
        Me.LabelT435.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT435.myFloatingPoint = False
        Me.LabelT435.myFormat = "0"
        Me.LabelT435.myItemsCP = New String(-1) {}
        Me.LabelT435.myOffset = 0
        Me.LabelT435.myP = 0
        Me.LabelT435.myValue = ""
        Me.LabelT435.Name = "LabelT435"
        Me.LabelT435.Size = New System.Drawing.Size(100, 17)
        Me.LabelT435.TabIndex = 1286
        Me.LabelT435.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT435, "29.59")
        '
        'LabelT436
        '
        Me.LabelT436.BackColor = System.Drawing.Color.White
        Me.LabelT436.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT436.Livello = 2
        Me.LabelT436.Location = New System.Drawing.Point(255, 378)
        Me.LabelT436.myB = 0
        Me.LabelT436.myComplemento2 = False
        Me.LabelT436.myDimValue = 2
        Me.LabelT436.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT436.myFloatingPoint = False
        Me.LabelT436.myFormat = "0"
        Me.LabelT436.myItemsCP = New String(-1) {}
        Me.LabelT436.myOffset = 0
        Me.LabelT436.myP = 0
        Me.LabelT436.myValue = ""
        Me.LabelT436.Name = "LabelT436"
        Me.LabelT436.Size = New System.Drawing.Size(100, 17)
        Me.LabelT436.TabIndex = 1285
        Me.LabelT436.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT436, "29.56")
        '
        'LabelT437
        '
        Me.LabelT437.BackColor = System.Drawing.Color.White
        Me.LabelT437.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT437.Livello = 2
        Me.LabelT437.Location = New System.Drawing.Point(255, 360)
        Me.LabelT437.myB = 0
        Me.LabelT437.myComplemento2 = False
        Me.LabelT437.myDimValue = 2
        Me.LabelT437.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT437.myFloatingPoint = False
        Me.LabelT437.myFormat = "0"
        Me.LabelT437.myItemsCP = New String(-1) {}
        Me.LabelT437.myOffset = 0
        Me.LabelT437.myP = 0
        Me.LabelT437.myValue = ""
        Me.LabelT437.Name = "LabelT437"
        Me.LabelT437.Size = New System.Drawing.Size(100, 17)
        Me.LabelT437.TabIndex = 1284
        Me.LabelT437.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT437, "29.53")
        '
        'LabelT438
        '
        Me.LabelT438.BackColor = System.Drawing.Color.White
        Me.LabelT438.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT438.Livello = 2
        Me.LabelT438.Location = New System.Drawing.Point(255, 342)
        Me.LabelT438.myB = 0
        Me.LabelT438.myComplemento2 = False
        Me.LabelT438.myDimValue = 2
        Me.LabelT438.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT438.myFloatingPoint = False
        Me.LabelT438.myFormat = "0"
        Me.LabelT438.myItemsCP = New String(-1) {}
        Me.LabelT438.myOffset = 0
        Me.LabelT438.myP = 0
        Me.LabelT438.myValue = ""
        Me.LabelT438.Name = "LabelT438"
        Me.LabelT438.Size = New System.Drawing.Size(100, 17)
        Me.LabelT438.TabIndex = 1283
        Me.LabelT438.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT438, "29.50")
        '
        'LabelT439
        '
        Me.LabelT439.BackColor = System.Drawing.Color.White
        Me.LabelT439.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT439.Livello = 2
        Me.LabelT439.Location = New System.Drawing.Point(255, 324)
        Me.LabelT439.myB = 0
        Me.LabelT439.myComplemento2 = False
        Me.LabelT439.myDimValue = 2
        Me.LabelT439.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT439.myFloatingPoint = False
        Me.LabelT439.myFormat = "0"
        Me.LabelT439.myItemsCP = New String(-1) {}
        Me.LabelT439.myOffset = 0
        Me.LabelT439.myP = 0
        Me.LabelT439.myValue = ""
        Me.LabelT439.Name = "LabelT439"
        Me.LabelT439.Size = New System.Drawing.Size(100, 17)
        Me.LabelT439.TabIndex = 1282
        Me.LabelT439.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT439, "29.47")
        '
        'LabelT440
        '
        Me.LabelT440.BackColor = System.Drawing.Color.White
        Me.LabelT440.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT440.Livello = 2
        Me.LabelT440.Location = New System.Drawing.Point(255, 306)
        Me.LabelT440.myB = 0
        Me.LabelT440.myComplemento2 = False
        Me.LabelT440.myDimValue = 2
        Me.LabelT440.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT440.myFloatingPoint = False
        Me.LabelT440.myFormat = "0"
        Me.LabelT440.myItemsCP = New String(-1) {}
        Me.LabelT440.myOffset = 0
        Me.LabelT440.myP = 0
        Me.LabelT440.myValue = ""
        Me.LabelT440.Name = "LabelT440"
        Me.LabelT440.Size = New System.Drawing.Size(100, 17)
        Me.LabelT440.TabIndex = 1281
        Me.LabelT440.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT440, "29.44")
        '
        'LabelT441
        '
        Me.LabelT441.BackColor = System.Drawing.Color.White
        Me.LabelT441.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT441.Livello = 2
        Me.LabelT441.Location = New System.Drawing.Point(255, 288)
        Me.LabelT441.myB = 0
        Me.LabelT441.myComplemento2 = False
        Me.LabelT441.myDimValue = 2
        Me.LabelT441.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT441.myFloatingPoint = False
        Me.LabelT441.myFormat = "0"
        Me.LabelT441.myItemsCP = New String(-1) {}
        Me.LabelT441.myOffset = 0
        Me.LabelT441.myP = 0
        Me.LabelT441.myValue = ""
        Me.LabelT441.Name = "LabelT441"
        Me.LabelT441.Size = New System.Drawing.Size(100, 17)
        Me.LabelT441.TabIndex = 1280
        Me.LabelT441.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT441, "29.41")
        '
        'LabelT442
        '
        Me.LabelT442.BackColor = System.Drawing.Color.White
        Me.LabelT442.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT442.Livello = 2
        Me.LabelT442.Location = New System.Drawing.Point(255, 270)
        Me.LabelT442.myB = 0
        Me.LabelT442.myComplemento2 = False
        Me.LabelT442.myDimValue = 2
        Me.LabelT442.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT442.myFloatingPoint = False
        Me.LabelT442.myFormat = "0"
        Me.LabelT442.myItemsCP = New String(-1) {}
        Me.LabelT442.myOffset = 0
        Me.LabelT442.myP = 0
        Me.LabelT442.myValue = ""
        Me.LabelT442.Name = "LabelT442"
        Me.LabelT442.Size = New System.Drawing.Size(100, 17)
        Me.LabelT442.TabIndex = 1279
        Me.LabelT442.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT442, "29.38")
        '
        'LabelT443
        '
        Me.LabelT443.BackColor = System.Drawing.Color.White
        Me.LabelT443.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT443.Livello = 2
        Me.LabelT443.Location = New System.Drawing.Point(255, 252)
        Me.LabelT443.myB = 0
        Me.LabelT443.myComplemento2 = False
        Me.LabelT443.myDimValue = 2
        Me.LabelT443.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT443.myFloatingPoint = False
        Me.LabelT443.myFormat = "0"
        Me.LabelT443.myItemsCP = New String(-1) {}
        Me.LabelT443.myOffset = 0
        Me.LabelT443.myP = 0
        Me.LabelT443.myValue = ""
        Me.LabelT443.Name = "LabelT443"
        Me.LabelT443.Size = New System.Drawing.Size(100, 17)
        Me.LabelT443.TabIndex = 1278
        Me.LabelT443.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT443, "29.35")
        '
        'LabelT444
        '
        Me.LabelT444.BackColor = System.Drawing.Color.White
        Me.LabelT444.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT444.Livello = 2
        Me.LabelT444.Location = New System.Drawing.Point(255, 234)
        Me.LabelT444.myB = 0
        Me.LabelT444.myComplemento2 = False
        Me.LabelT444.myDimValue = 2
        Me.LabelT444.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT444.myFloatingPoint = False
        Me.LabelT444.myFormat = "0"
        Me.LabelT444.myItemsCP = New String(-1) {}
        Me.LabelT444.myOffset = 0
        Me.LabelT444.myP = 0
        Me.LabelT444.myValue = ""
        Me.LabelT444.Name = "LabelT444"
        Me.LabelT444.Size = New System.Drawing.Size(100, 17)
        Me.LabelT444.TabIndex = 1277
        Me.LabelT444.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT444, "29.32")
        '
        'LabelT445
        '
        Me.LabelT445.BackColor = System.Drawing.Color.White
        Me.LabelT445.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT445.Livello = 2
        Me.LabelT445.Location = New System.Drawing.Point(255, 216)
        Me.LabelT445.myB = 0
        Me.LabelT445.myComplemento2 = False
        Me.LabelT445.myDimValue = 2
        Me.LabelT445.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT445.myFloatingPoint = False
        Me.LabelT445.myFormat = "0"
        Me.LabelT445.myItemsCP = New String(-1) {}
        Me.LabelT445.myOffset = 0
        Me.LabelT445.myP = 0
        Me.LabelT445.myValue = ""
        Me.LabelT445.Name = "LabelT445"
        Me.LabelT445.Size = New System.Drawing.Size(100, 17)
        Me.LabelT445.TabIndex = 1276
        Me.LabelT445.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT445, "29.29")
        '
        'LabelT446
        '
        Me.LabelT446.BackColor = System.Drawing.Color.White
        Me.LabelT446.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT446.Livello = 2
        Me.LabelT446.Location = New System.Drawing.Point(255, 198)
        Me.LabelT446.myB = 0
        Me.LabelT446.myComplemento2 = False
        Me.LabelT446.myDimValue = 2
        Me.LabelT446.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT446.myFloatingPoint = False
        Me.LabelT446.myFormat = "0"
        Me.LabelT446.myItemsCP = New String(-1) {}
        Me.LabelT446.myOffset = 0
        Me.LabelT446.myP = 0
        Me.LabelT446.myValue = ""
        Me.LabelT446.Name = "LabelT446"
        Me.LabelT446.Size = New System.Drawing.Size(100, 17)
        Me.LabelT446.TabIndex = 1275
        Me.LabelT446.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT446, "29.26")
        '
        'LabelT447
        '
        Me.LabelT447.BackColor = System.Drawing.Color.White
        Me.LabelT447.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT447.Livello = 2
        Me.LabelT447.Location = New System.Drawing.Point(255, 180)
        Me.LabelT447.myB = 0
        Me.LabelT447.myComplemento2 = False
        Me.LabelT447.myDimValue = 2
        Me.LabelT447.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT447.myFloatingPoint = False
        Me.LabelT447.myFormat = "0"
        Me.LabelT447.myItemsCP = New String(-1) {}
        Me.LabelT447.myOffset = 0
        Me.LabelT447.myP = 0
        Me.LabelT447.myValue = ""
        Me.LabelT447.Name = "LabelT447"
        Me.LabelT447.Size = New System.Drawing.Size(100, 17)
        Me.LabelT447.TabIndex = 1274
        Me.LabelT447.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT447, "29.23")
        '
        'LabelT448
        '
        Me.LabelT448.BackColor = System.Drawing.Color.White
        Me.LabelT448.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT448.Livello = 2
        Me.LabelT448.Location = New System.Drawing.Point(255, 162)
        Me.LabelT448.myB = 0
        Me.LabelT448.myComplemento2 = False
        Me.LabelT448.myDimValue = 2
        Me.LabelT448.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT448.myFloatingPoint = False
        Me.LabelT448.myFormat = "0"
        Me.LabelT448.myItemsCP = New String(-1) {}
        Me.LabelT448.myOffset = 0
        Me.LabelT448.myP = 0
        Me.LabelT448.myValue = ""
        Me.LabelT448.Name = "LabelT448"
        Me.LabelT448.Size = New System.Drawing.Size(100, 17)
        Me.LabelT448.TabIndex = 1273
        Me.LabelT448.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT448, "29.20")
        '
        'LabelT449
        '
        Me.LabelT449.BackColor = System.Drawing.Color.White
        Me.LabelT449.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT449.Livello = 2
        Me.LabelT449.Location = New System.Drawing.Point(255, 144)
        Me.LabelT449.myB = 0
        Me.LabelT449.myComplemento2 = False
        Me.LabelT449.myDimValue = 2
        Me.LabelT449.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT449.myFloatingPoint = False
        Me.LabelT449.myFormat = "0"
        Me.LabelT449.myItemsCP = New String(-1) {}
        Me.LabelT449.myOffset = 0
        Me.LabelT449.myP = 0
        Me.LabelT449.myValue = ""
        Me.LabelT449.Name = "LabelT449"
        Me.LabelT449.Size = New System.Drawing.Size(100, 17)
        Me.LabelT449.TabIndex = 1272
        Me.LabelT449.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT449, "29.17")
        '
        'LabelT450
        '
        Me.LabelT450.BackColor = System.Drawing.Color.White
        Me.LabelT450.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT450.Livello = 2
        Me.LabelT450.Location = New System.Drawing.Point(255, 126)
        Me.LabelT450.myB = 0
        Me.LabelT450.myComplemento2 = False
        Me.LabelT450.myDimValue = 2
        Me.LabelT450.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT450.myFloatingPoint = False
        Me.LabelT450.myFormat = "0"
        Me.LabelT450.myItemsCP = New String(-1) {}
        Me.LabelT450.myOffset = 0
        Me.LabelT450.myP = 0
        Me.LabelT450.myValue = ""
        Me.LabelT450.Name = "LabelT450"
        Me.LabelT450.Size = New System.Drawing.Size(100, 17)
        Me.LabelT450.TabIndex = 1271
        Me.LabelT450.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT450, "29.14")
        '
        'LabelT451
        '
        Me.LabelT451.BackColor = System.Drawing.Color.White
        Me.LabelT451.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT451.Livello = 2
        Me.LabelT451.Location = New System.Drawing.Point(255, 108)
        Me.LabelT451.myB = 0
        Me.LabelT451.myComplemento2 = False
        Me.LabelT451.myDimValue = 2
        Me.LabelT451.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT451.myFloatingPoint = False
        Me.LabelT451.myFormat = "0"
        Me.LabelT451.myItemsCP = New String(-1) {}
        Me.LabelT451.myOffset = 0
        Me.LabelT451.myP = 0
        Me.LabelT451.myValue = ""
        Me.LabelT451.Name = "LabelT451"
        Me.LabelT451.Size = New System.Drawing.Size(100, 17)
        Me.LabelT451.TabIndex = 1270
        Me.LabelT451.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT451, "29.11")
        '
        'LabelT452
        '
        Me.LabelT452.BackColor = System.Drawing.Color.White
        Me.LabelT452.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT452.Livello = 2
        Me.LabelT452.Location = New System.Drawing.Point(255, 90)
        Me.LabelT452.myB = 0
        Me.LabelT452.myComplemento2 = False
        Me.LabelT452.myDimValue = 2
        Me.LabelT452.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT452.myFloatingPoint = False
        Me.LabelT452.myFormat = "0"
        Me.LabelT452.myItemsCP = New String(-1) {}
        Me.LabelT452.myOffset = 0
        Me.LabelT452.myP = 0
        Me.LabelT452.myValue = ""
        Me.LabelT452.Name = "LabelT452"
        Me.LabelT452.Size = New System.Drawing.Size(100, 17)
        Me.LabelT452.TabIndex = 1269
        Me.LabelT452.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT452, "29.08")
        '
        'LabelT453
        '
        Me.LabelT453.BackColor = System.Drawing.Color.White
        Me.LabelT453.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT453.Livello = 2
        Me.LabelT453.Location = New System.Drawing.Point(255, 72)
        Me.LabelT453.myB = 0
        Me.LabelT453.myComplemento2 = False
        Me.LabelT453.myDimValue = 2
        Me.LabelT453.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT453.myFloatingPoint = False
        Me.LabelT453.myFormat = "0"
        Me.LabelT453.myItemsCP = New String(-1) {}
        Me.LabelT453.myOffset = 0
        Me.LabelT453.myP = 0
        Me.LabelT453.myValue = ""
        Me.LabelT453.Name = "LabelT453"
        Me.LabelT453.Size = New System.Drawing.Size(100, 17)
        Me.LabelT453.TabIndex = 1268
        Me.LabelT453.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT453, "29.05")
        '
        'LabelT454
        '
        Me.LabelT454.BackColor = System.Drawing.Color.White
        Me.LabelT454.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT454.Livello = 2
        Me.LabelT454.Location = New System.Drawing.Point(255, 54)
        Me.LabelT454.myB = 0
        Me.LabelT454.myComplemento2 = False
        Me.LabelT454.myDimValue = 2
        Me.LabelT454.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT454.myFloatingPoint = False
        Me.LabelT454.myFormat = "0"
        Me.LabelT454.myItemsCP = New String(-1) {}
        Me.LabelT454.myOffset = 0
        Me.LabelT454.myP = 0
        Me.LabelT454.myValue = ""
        Me.LabelT454.Name = "LabelT454"
        Me.LabelT454.Size = New System.Drawing.Size(100, 17)
        Me.LabelT454.TabIndex = 1267
        Me.LabelT454.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT454, "29.02")
        '
        'LabelT405
        '
        Me.LabelT405.BackColor = System.Drawing.Color.White
        Me.LabelT405.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT405.Livello = 2
        Me.LabelT405.Location = New System.Drawing.Point(145, 486)
        Me.LabelT405.myB = 0
        Me.LabelT405.myComplemento2 = False
        Me.LabelT405.myDimValue = 2
        Me.LabelT405.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT405.myFloatingPoint = False
        Me.LabelT405.myFormat = "0"
        Me.LabelT405.myItemsCP = New String(-1) {}
        Me.LabelT405.myOffset = 0
        Me.LabelT405.myP = 0
        Me.LabelT405.myValue = ""
        Me.LabelT405.Name = "LabelT405"
        Me.LabelT405.Size = New System.Drawing.Size(100, 17)
        Me.LabelT405.TabIndex = 1229
        Me.LabelT405.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT405, "29.73")
        '
        'LabelT406
        '
        Me.LabelT406.BackColor = System.Drawing.Color.White
        Me.LabelT406.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT406.Livello = 2
        Me.LabelT406.Location = New System.Drawing.Point(145, 468)
        Me.LabelT406.myB = 0
        Me.LabelT406.myComplemento2 = False
        Me.LabelT406.myDimValue = 2
        Me.LabelT406.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT406.myFloatingPoint = False
        Me.LabelT406.myFormat = "0"
        Me.LabelT406.myItemsCP = New String(-1) {}
        Me.LabelT406.myOffset = 0
        Me.LabelT406.myP = 0
        Me.LabelT406.myValue = ""
        Me.LabelT406.Name = "LabelT406"
        Me.LabelT406.Size = New System.Drawing.Size(100, 17)
        Me.LabelT406.TabIndex = 1228
        Me.LabelT406.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT406, "29.70")
        '
        'LabelT407
        '
        Me.LabelT407.BackColor = System.Drawing.Color.White
        Me.LabelT407.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT407.Livello = 2
        Me.LabelT407.Location = New System.Drawing.Point(145, 450)
        Me.LabelT407.myB = 0
        Me.LabelT407.myComplemento2 = False
        Me.LabelT407.myDimValue = 2
        Me.LabelT407.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT407.myFloatingPoint = False
        Me.LabelT407.myFormat = "0"
        Me.LabelT407.myItemsCP = New String(-1) {}
        Me.LabelT407.myOffset = 0
        Me.LabelT407.myP = 0
        Me.LabelT407.myValue = ""
        Me.LabelT407.Name = "LabelT407"
        Me.LabelT407.Size = New System.Drawing.Size(100, 17)
        Me.LabelT407.TabIndex = 1227
        Me.LabelT407.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT407, "29.67")
        '
        'LabelT408
        '
        Me.LabelT408.BackColor = System.Drawing.Color.White
        Me.LabelT408.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT408.Livello = 2
        Me.LabelT408.Location = New System.Drawing.Point(145, 432)
        Me.LabelT408.myB = 0
        Me.LabelT408.myComplemento2 = False
        Me.LabelT408.myDimValue = 2
        Me.LabelT408.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT408.myFloatingPoint = False
        Me.LabelT408.myFormat = "0"
        Me.LabelT408.myItemsCP = New String(-1) {}
        Me.LabelT408.myOffset = 0
        Me.LabelT408.myP = 0
        Me.LabelT408.myValue = ""
        Me.LabelT408.Name = "LabelT408"
        Me.LabelT408.Size = New System.Drawing.Size(100, 17)
        Me.LabelT408.TabIndex = 1226
        Me.LabelT408.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT408, "29.64")
        '
        'LabelT409
        '
        Me.LabelT409.BackColor = System.Drawing.Color.White
        Me.LabelT409.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT409.Livello = 2
        Me.LabelT409.Location = New System.Drawing.Point(145, 414)
        Me.LabelT409.myB = 0
        Me.LabelT409.myComplemento2 = False
        Me.LabelT409.myDimValue = 2
        Me.LabelT409.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT409.myFloatingPoint = False
        Me.LabelT409.myFormat = "0"
        Me.LabelT409.myItemsCP = New String(-1) {}
        Me.LabelT409.myOffset = 0
        Me.LabelT409.myP = 0
        Me.LabelT409.myValue = ""
        Me.LabelT409.Name = "LabelT409"
        Me.LabelT409.Size = New System.Drawing.Size(100, 17)
        Me.LabelT409.TabIndex = 1225
        Me.LabelT409.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT409, "29.61")
        '
        'LabelT410
        '
        Me.LabelT410.BackColor = System.Drawing.Color.White
        Me.LabelT410.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT410.Livello = 2
        Me.LabelT410.Location = New System.Drawing.Point(145, 396)
        Me.LabelT410.myB = 0
        Me.LabelT410.myComplemento2 = False
        Me.LabelT410.myDimValue = 2
        Me.LabelT410.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT410.myFloatingPoint = False
        Me.LabelT410.myFormat = "0"
        Me.LabelT410.myItemsCP = New String(-1) {}
        Me.LabelT410.myOffset = 0
        Me.LabelT410.myP = 0
        Me.LabelT410.myValue = ""
        Me.LabelT410.Name = "LabelT410"
        Me.LabelT410.Size = New System.Drawing.Size(100, 17)
        Me.LabelT410.TabIndex = 1224
        Me.LabelT410.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT410, "29.58")
        '
        'LabelT411
        '
        Me.LabelT411.BackColor = System.Drawing.Color.White
        Me.LabelT411.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT411.Livello = 2
        Me.LabelT411.Location = New System.Drawing.Point(145, 378)
        Me.LabelT411.myB = 0
        Me.LabelT411.myComplemento2 = False
        Me.LabelT411.myDimValue = 2
        Me.LabelT411.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT411.myFloatingPoint = False
        Me.LabelT411.myFormat = "0"
        Me.LabelT411.myItemsCP = New String(-1) {}
        Me.LabelT411.myOffset = 0
        Me.LabelT411.myP = 0
        Me.LabelT411.myValue = ""
        Me.LabelT411.Name = "LabelT411"
        Me.LabelT411.Size = New System.Drawing.Size(100, 17)
        Me.LabelT411.TabIndex = 1223
        Me.LabelT411.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT411, "29.55")
        '
        'LabelT412
        '
        Me.LabelT412.BackColor = System.Drawing.Color.White
        Me.LabelT412.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT412.Livello = 2
        Me.LabelT412.Location = New System.Drawing.Point(145, 360)
        Me.LabelT412.myB = 0
        Me.LabelT412.myComplemento2 = False
        Me.LabelT412.myDimValue = 2
        Me.LabelT412.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT412.myFloatingPoint = False
        Me.LabelT412.myFormat = "0"
        Me.LabelT412.myItemsCP = New String(-1) {}
        Me.LabelT412.myOffset = 0
        Me.LabelT412.myP = 0
        Me.LabelT412.myValue = ""
        Me.LabelT412.Name = "LabelT412"
        Me.LabelT412.Size = New System.Drawing.Size(100, 17)
        Me.LabelT412.TabIndex = 1222
        Me.LabelT412.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT412, "29.52")
        '
        'LabelT413
        '
        Me.LabelT413.BackColor = System.Drawing.Color.White
        Me.LabelT413.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT413.Livello = 2
        Me.LabelT413.Location = New System.Drawing.Point(145, 342)
        Me.LabelT413.myB = 0
        Me.LabelT413.myComplemento2 = False
        Me.LabelT413.myDimValue = 2
        Me.LabelT413.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT413.myFloatingPoint = False
        Me.LabelT413.myFormat = "0"
        Me.LabelT413.myItemsCP = New String(-1) {}
        Me.LabelT413.myOffset = 0
        Me.LabelT413.myP = 0
        Me.LabelT413.myValue = ""
        Me.LabelT413.Name = "LabelT413"
        Me.LabelT413.Size = New System.Drawing.Size(100, 17)
        Me.LabelT413.TabIndex = 1221
        Me.LabelT413.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT413, "29.49")
        '
        'LabelT414
        '
        Me.LabelT414.BackColor = System.Drawing.Color.White
        Me.LabelT414.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT414.Livello = 2
        Me.LabelT414.Location = New System.Drawing.Point(145, 324)
        Me.LabelT414.myB = 0
        Me.LabelT414.myComplemento2 = False
        Me.LabelT414.myDimValue = 2
        Me.LabelT414.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT414.myFloatingPoint = False
        Me.LabelT414.myFormat = "0"
        Me.LabelT414.myItemsCP = New String(-1) {}
        Me.LabelT414.myOffset = 0
        Me.LabelT414.myP = 0
        Me.LabelT414.myValue = ""
        Me.LabelT414.Name = "LabelT414"
        Me.LabelT414.Size = New System.Drawing.Size(100, 17)
        Me.LabelT414.TabIndex = 1220
        Me.LabelT414.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT414, "29.46")
        '
        'LabelT415
        '
        Me.LabelT415.BackColor = System.Drawing.Color.White
        Me.LabelT415.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT415.Livello = 2
        Me.LabelT415.Location = New System.Drawing.Point(145, 306)
        Me.LabelT415.myB = 0
        Me.LabelT415.myComplemento2 = False
        Me.LabelT415.myDimValue = 2
        Me.LabelT415.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT415.myFloatingPoint = False
        Me.LabelT415.myFormat = "0"
        Me.LabelT415.myItemsCP = New String(-1) {}
        Me.LabelT415.myOffset = 0
        Me.LabelT415.myP = 0
        Me.LabelT415.myValue = ""
        Me.LabelT415.Name = "LabelT415"
        Me.LabelT415.Size = New System.Drawing.Size(100, 17)
        Me.LabelT415.TabIndex = 1219
        Me.LabelT415.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT415, "29.43")
        '
        'LabelT416
        '
        Me.LabelT416.BackColor = System.Drawing.Color.White
        Me.LabelT416.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT416.Livello = 2
        Me.LabelT416.Location = New System.Drawing.Point(145, 288)
        Me.LabelT416.myB = 0
        Me.LabelT416.myComplemento2 = False
        Me.LabelT416.myDimValue = 2
        Me.LabelT416.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT416.myFloatingPoint = False
        Me.LabelT416.myFormat = "0"
        Me.LabelT416.myItemsCP = New String(-1) {}
        Me.LabelT416.myOffset = 0
        Me.LabelT416.myP = 0
        Me.LabelT416.myValue = ""
        Me.LabelT416.Name = "LabelT416"
        Me.LabelT416.Size = New System.Drawing.Size(100, 17)
        Me.LabelT416.TabIndex = 1218
        Me.LabelT416.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT416, "29.40")
        '
        'LabelT417
        '
        Me.LabelT417.BackColor = System.Drawing.Color.White
        Me.LabelT417.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT417.Livello = 2
        Me.LabelT417.Location = New System.Drawing.Point(145, 270)
        Me.LabelT417.myB = 0
        Me.LabelT417.myComplemento2 = False
        Me.LabelT417.myDimValue = 2
        Me.LabelT417.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT417.myFloatingPoint = False
        Me.LabelT417.myFormat = "0"
        Me.LabelT417.myItemsCP = New String(-1) {}
        Me.LabelT417.myOffset = 0
        Me.LabelT417.myP = 0
        Me.LabelT417.myValue = ""
        Me.LabelT417.Name = "LabelT417"
        Me.LabelT417.Size = New System.Drawing.Size(100, 17)
        Me.LabelT417.TabIndex = 1217
        Me.LabelT417.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT417, "29.37")
        '
        'LabelT418
        '
        Me.LabelT418.BackColor = System.Drawing.Color.White
        Me.LabelT418.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT418.Livello = 2
        Me.LabelT418.Location = New System.Drawing.Point(145, 252)
        Me.LabelT418.myB = 0
        Me.LabelT418.myComplemento2 = False
        Me.LabelT418.myDimValue = 2
        Me.LabelT418.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT418.myFloatingPoint = False
        Me.LabelT418.myFormat = "0"
        Me.LabelT418.myItemsCP = New String(-1) {}
        Me.LabelT418.myOffset = 0
        Me.LabelT418.myP = 0
        Me.LabelT418.myValue = ""
        Me.LabelT418.Name = "LabelT418"
        Me.LabelT418.Size = New System.Drawing.Size(100, 17)
        Me.LabelT418.TabIndex = 1216
        Me.LabelT418.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT418, "29.34")
        '
        'LabelT419
        '
        Me.LabelT419.BackColor = System.Drawing.Color.White
        Me.LabelT419.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT419.Livello = 2
        Me.LabelT419.Location = New System.Drawing.Point(145, 234)
        Me.LabelT419.myB = 0
        Me.LabelT419.myComplemento2 = False
        Me.LabelT419.myDimValue = 2
        Me.LabelT419.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT419.myFloatingPoint = False
        Me.LabelT419.myFormat = "0"
        Me.LabelT419.myItemsCP = New String(-1) {}
        Me.LabelT419.myOffset = 0
        Me.LabelT419.myP = 0
        Me.LabelT419.myValue = ""
        Me.LabelT419.Name = "LabelT419"
        Me.LabelT419.Size = New System.Drawing.Size(100, 17)
        Me.LabelT419.TabIndex = 1215
        Me.LabelT419.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT419, "29.31")
        '
        'LabelT420
        '
        Me.LabelT420.BackColor = System.Drawing.Color.White
        Me.LabelT420.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT420.Livello = 2
        Me.LabelT420.Location = New System.Drawing.Point(145, 216)
        Me.LabelT420.myB = 0
        Me.LabelT420.myComplemento2 = False
        Me.LabelT420.myDimValue = 2
        Me.LabelT420.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
    End Sub

End Class
