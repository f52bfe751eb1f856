Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart24()
        '
        'Label456
        '
        Me.Label456.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label456.Visible = False
        '
        'Label458
        '
        Me.Label458.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label458.Location = New System.Drawing.Point(203, 16)
        Me.Label458.Name = "Label458"
        Me.Label458.Size = New System.Drawing.Size(61, 15)
        Me.Label458.TabIndex = 1115
        Me.Label458.Tag = "588"
        Me.Label458.Text = "SEGNALE"
        Me.Label458.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(10, 414)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(194, 29)
        Me.Label1.TabIndex = 1114
        Me.Label1.Tag = ""
        Me.Label1.Text = "PT10"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label1, "21.45")
        '
        'Label138
        '
        Me.Label138.AutoEllipsis = True
        Me.Label138.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.ForeColor = System.Drawing.Color.Black
        Me.Label138.Location = New System.Drawing.Point(10, 382)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(194, 29)
        Me.Label138.TabIndex = 1113
        Me.Label138.Tag = ""
        Me.Label138.Text = "PT9"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label138, "21.44")
        '
        'Label139
        '
        Me.Label139.AutoEllipsis = True
        Me.Label139.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.Black
        Me.Label139.Location = New System.Drawing.Point(10, 350)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(194, 29)
        Me.Label139.TabIndex = 1112
        Me.Label139.Tag = ""
        Me.Label139.Text = "PT8"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label139, "21.43")
        '
        'Label146
        '
        Me.Label146.AutoEllipsis = True
        Me.Label146.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.Black
        Me.Label146.Location = New System.Drawing.Point(10, 318)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(194, 29)
        Me.Label146.TabIndex = 1111
        Me.Label146.Tag = ""
        Me.Label146.Text = "PT7"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label146, "21.42")
        '
        'LabelT328
        '
        Me.LabelT328.BackColor = System.Drawing.Color.White
        Me.LabelT328.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT328.Livello = 2
        Me.LabelT328.Location = New System.Drawing.Point(205, 418)
        Me.LabelT328.myB = 0
        Me.LabelT328.myComplemento2 = True
        Me.LabelT328.myDimValue = 2
        Me.LabelT328.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT328.myFloatingPoint = False
        Me.LabelT328.myFormat = "0.0"
        Me.LabelT328.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT328.myOffset = 0
        Me.LabelT328.myP = 0
        Me.LabelT328.myValue = ""
        Me.LabelT328.Name = "LabelT328"
        Me.LabelT328.Size = New System.Drawing.Size(59, 21)
        Me.LabelT328.TabIndex = 1028
        Me.LabelT328.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT328, "21.45")
        '
        'Label147
        '
        Me.Label147.AutoEllipsis = True
        Me.Label147.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.Black
        Me.Label147.Location = New System.Drawing.Point(10, 286)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(194, 29)
        Me.Label147.TabIndex = 1110
        Me.Label147.Tag = ""
        Me.Label147.Text = "PT6"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label147, "21.41")
        '
        'LabelT329
        '
        Me.LabelT329.BackColor = System.Drawing.Color.White
        Me.LabelT329.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT329.Livello = 2
        Me.LabelT329.Location = New System.Drawing.Point(205, 386)
        Me.LabelT329.myB = 0
        Me.LabelT329.myComplemento2 = True
        Me.LabelT329.myDimValue = 2
        Me.LabelT329.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT329.myFloatingPoint = False
        Me.LabelT329.myFormat = "0.0"
        Me.LabelT329.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT329.myOffset = 0
        Me.LabelT329.myP = 0
        Me.LabelT329.myValue = ""
        Me.LabelT329.Name = "LabelT329"
        Me.LabelT329.Size = New System.Drawing.Size(59, 21)
        Me.LabelT329.TabIndex = 1027
        Me.LabelT329.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT329, "21.44")
        '
        'Label152
        '
        Me.Label152.AutoEllipsis = True
        Me.Label152.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.ForeColor = System.Drawing.Color.Black
        Me.Label152.Location = New System.Drawing.Point(10, 254)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(194, 29)
        Me.Label152.TabIndex = 1109
        Me.Label152.Tag = ""
        Me.Label152.Text = "PT5"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label152, "21.40")
        '
        'LabelT330
        '
        Me.LabelT330.BackColor = System.Drawing.Color.White
        Me.LabelT330.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT330.Livello = 2
        Me.LabelT330.Location = New System.Drawing.Point(205, 354)
        Me.LabelT330.myB = 0
        Me.LabelT330.myComplemento2 = True
        Me.LabelT330.myDimValue = 2
        Me.LabelT330.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT330.myFloatingPoint = False
        Me.LabelT330.myFormat = "0.0"
        Me.LabelT330.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT330.myOffset = 0
        Me.LabelT330.myP = 0
        Me.LabelT330.myValue = ""
        Me.LabelT330.Name = "LabelT330"
        Me.LabelT330.Size = New System.Drawing.Size(59, 21)
        Me.LabelT330.TabIndex = 1026
        Me.LabelT330.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT330, "21.43")
        '
        'Label156
        '
        Me.Label156.AutoEllipsis = True
        Me.Label156.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.Black
        Me.Label156.Location = New System.Drawing.Point(10, 222)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(194, 29)
        Me.Label156.TabIndex = 1108
        Me.Label156.Tag = ""
        Me.Label156.Text = "PT4"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label156, "21.39")
        '
        'LabelT331
        '
        Me.LabelT331.BackColor = System.Drawing.Color.White
        Me.LabelT331.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT331.Livello = 2
        Me.LabelT331.Location = New System.Drawing.Point(205, 322)
        Me.LabelT331.myB = 0
        Me.LabelT331.myComplemento2 = True
        Me.LabelT331.myDimValue = 2
        Me.LabelT331.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT331.myFloatingPoint = False
        Me.LabelT331.myFormat = "0.0"
        Me.LabelT331.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT331.myOffset = 0
        Me.LabelT331.myP = 0
        Me.LabelT331.myValue = ""
        Me.LabelT331.Name = "LabelT331"
        Me.LabelT331.Size = New System.Drawing.Size(59, 21)
        Me.LabelT331.TabIndex = 1025
        Me.LabelT331.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT331, "21.42")
        '
        'Label157
        '
        Me.Label157.AutoEllipsis = True
        Me.Label157.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.ForeColor = System.Drawing.Color.Black
        Me.Label157.Location = New System.Drawing.Point(10, 30)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(194, 29)
        Me.Label157.TabIndex = 1102
        Me.Label157.Tag = ""
        Me.Label157.Text = "IC1"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label157, "21.33")
        '
        'LabelT332
        '
        Me.LabelT332.BackColor = System.Drawing.Color.White
        Me.LabelT332.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT332.Livello = 2
        Me.LabelT332.Location = New System.Drawing.Point(205, 290)
        Me.LabelT332.myB = 0
        Me.LabelT332.myComplemento2 = True
        Me.LabelT332.myDimValue = 2
        Me.LabelT332.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT332.myFloatingPoint = False
        Me.LabelT332.myFormat = "0.0"
        Me.LabelT332.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT332.myOffset = 0
        Me.LabelT332.myP = 0
        Me.LabelT332.myValue = ""
        Me.LabelT332.Name = "LabelT332"
        Me.LabelT332.Size = New System.Drawing.Size(59, 21)
        Me.LabelT332.TabIndex = 1024
        Me.LabelT332.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT332, "21.41")
        '
        'Label164
        '
        Me.Label164.AutoEllipsis = True
        Me.Label164.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.ForeColor = System.Drawing.Color.Black
        Me.Label164.Location = New System.Drawing.Point(10, 190)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(194, 29)
        Me.Label164.TabIndex = 1107
        Me.Label164.Tag = ""
        Me.Label164.Text = "PT3"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label164, "21.38")
        '
        'LabelT333
        '
        Me.LabelT333.BackColor = System.Drawing.Color.White
        Me.LabelT333.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT333.Livello = 2
        Me.LabelT333.Location = New System.Drawing.Point(205, 258)
        Me.LabelT333.myB = 0
        Me.LabelT333.myComplemento2 = True
        Me.LabelT333.myDimValue = 2
        Me.LabelT333.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT333.myFloatingPoint = False
        Me.LabelT333.myFormat = "0.0"
        Me.LabelT333.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT333.myOffset = 0
        Me.LabelT333.myP = 0
        Me.LabelT333.myValue = ""
        Me.LabelT333.Name = "LabelT333"
        Me.LabelT333.Size = New System.Drawing.Size(59, 21)
        Me.LabelT333.TabIndex = 1023
        Me.LabelT333.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT333, "21.40")
        '
        'Label166
        '
        Me.Label166.AutoEllipsis = True
        Me.Label166.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.Black
        Me.Label166.Location = New System.Drawing.Point(10, 62)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(194, 29)
        Me.Label166.TabIndex = 1103
        Me.Label166.Tag = ""
        Me.Label166.Text = "IC2"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label166, "21.34")
        '
        'LabelT334
        '
        Me.LabelT334.BackColor = System.Drawing.Color.White
        Me.LabelT334.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT334.Livello = 2
        Me.LabelT334.Location = New System.Drawing.Point(205, 226)
        Me.LabelT334.myB = 0
        Me.LabelT334.myComplemento2 = True
        Me.LabelT334.myDimValue = 2
        Me.LabelT334.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT334.myFloatingPoint = False
        Me.LabelT334.myFormat = "0.0"
        Me.LabelT334.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT334.myOffset = 0
        Me.LabelT334.myP = 0
        Me.LabelT334.myValue = ""
        Me.LabelT334.Name = "LabelT334"
        Me.LabelT334.Size = New System.Drawing.Size(59, 21)
        Me.LabelT334.TabIndex = 1022
        Me.LabelT334.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT334, "21.39")
        '
        'Label168
        '
        Me.Label168.AutoEllipsis = True
        Me.Label168.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.ForeColor = System.Drawing.Color.Black
        Me.Label168.Location = New System.Drawing.Point(10, 158)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(194, 29)
        Me.Label168.TabIndex = 1106
        Me.Label168.Tag = ""
        Me.Label168.Text = "PT2"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label168, "21.37")
        '
        'LabelT335
        '
        Me.LabelT335.BackColor = System.Drawing.Color.White
        Me.LabelT335.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT335.Livello = 2
        Me.LabelT335.Location = New System.Drawing.Point(205, 194)
        Me.LabelT335.myB = 0
        Me.LabelT335.myComplemento2 = True
        Me.LabelT335.myDimValue = 2
        Me.LabelT335.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT335.myFloatingPoint = False
        Me.LabelT335.myFormat = "0.0"
        Me.LabelT335.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT335.myOffset = 0
        Me.LabelT335.myP = 0
        Me.LabelT335.myValue = ""
        Me.LabelT335.Name = "LabelT335"
        Me.LabelT335.Size = New System.Drawing.Size(59, 21)
        Me.LabelT335.TabIndex = 1021
        Me.LabelT335.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT335, "21.38")
        '
        'Label196
        '
        Me.Label196.AutoEllipsis = True
        Me.Label196.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.ForeColor = System.Drawing.Color.Black
        Me.Label196.Location = New System.Drawing.Point(10, 94)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(194, 29)
        Me.Label196.TabIndex = 1104
        Me.Label196.Tag = ""
        Me.Label196.Text = "IC3"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label196, "21.35")
        '
        'LabelT336
        '
        Me.LabelT336.BackColor = System.Drawing.Color.White
        Me.LabelT336.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT336.Livello = 2
        Me.LabelT336.Location = New System.Drawing.Point(205, 162)
        Me.LabelT336.myB = 0
        Me.LabelT336.myComplemento2 = True
        Me.LabelT336.myDimValue = 2
        Me.LabelT336.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT336.myFloatingPoint = False
        Me.LabelT336.myFormat = "0.0"
        Me.LabelT336.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT336.myOffset = 0
        Me.LabelT336.myP = 0
        Me.LabelT336.myValue = ""
        Me.LabelT336.Name = "LabelT336"
        Me.LabelT336.Size = New System.Drawing.Size(59, 21)
        Me.LabelT336.TabIndex = 1012
        Me.LabelT336.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT336, "21.37")
        '
        'Label198
        '
        Me.Label198.AutoEllipsis = True
        Me.Label198.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.ForeColor = System.Drawing.Color.Black
        Me.Label198.Location = New System.Drawing.Point(10, 126)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(194, 29)
        Me.Label198.TabIndex = 1105
        Me.Label198.Tag = ""
        Me.Label198.Text = "PT1"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label198, "21.36")
        '
        'LabelT337
        '
        Me.LabelT337.BackColor = System.Drawing.Color.White
        Me.LabelT337.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT337.Livello = 2
        Me.LabelT337.Location = New System.Drawing.Point(205, 130)
        Me.LabelT337.myB = 0
        Me.LabelT337.myComplemento2 = True
        Me.LabelT337.myDimValue = 2
        Me.LabelT337.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT337.myFloatingPoint = False
        Me.LabelT337.myFormat = "0.0"
        Me.LabelT337.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT337.myOffset = 0
        Me.LabelT337.myP = 0
        Me.LabelT337.myValue = ""
        Me.LabelT337.Name = "LabelT337"
        Me.LabelT337.Size = New System.Drawing.Size(59, 21)
        Me.LabelT337.TabIndex = 1011
        Me.LabelT337.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT337, "21.36")
        '
        'LabelT340
        '
        Me.LabelT340.BackColor = System.Drawing.Color.White
        Me.LabelT340.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT340.Livello = 2
        Me.LabelT340.Location = New System.Drawing.Point(205, 34)
        Me.LabelT340.myB = 0
        Me.LabelT340.myComplemento2 = True
        Me.LabelT340.myDimValue = 1
        Me.LabelT340.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT340.myFloatingPoint = False
        Me.LabelT340.myFormat = "0"
        Me.LabelT340.myItemsCP = New String(-1) {}
        Me.LabelT340.myOffset = 0
        Me.LabelT340.myP = 0
        Me.LabelT340.myValue = ""
        Me.LabelT340.Name = "LabelT340"
        Me.LabelT340.Size = New System.Drawing.Size(59, 21)
        Me.LabelT340.TabIndex = 1008
        Me.LabelT340.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT340, "21.33")
        '
        'LabelT338
        '
        Me.LabelT338.BackColor = System.Drawing.Color.White
        Me.LabelT338.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT338.Livello = 2
        Me.LabelT338.Location = New System.Drawing.Point(205, 98)
        Me.LabelT338.myB = 0
        Me.LabelT338.myComplemento2 = True
        Me.LabelT338.myDimValue = 1
        Me.LabelT338.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT338.myFloatingPoint = False
        Me.LabelT338.myFormat = "0"
        Me.LabelT338.myItemsCP = New String(-1) {}
        Me.LabelT338.myOffset = 0
        Me.LabelT338.myP = 0
        Me.LabelT338.myValue = ""
        Me.LabelT338.Name = "LabelT338"
        Me.LabelT338.Size = New System.Drawing.Size(59, 21)
        Me.LabelT338.TabIndex = 1010
        Me.LabelT338.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT338, "21.35")
        '
        'LabelT339
        '
        Me.LabelT339.BackColor = System.Drawing.Color.White
        Me.LabelT339.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT339.Livello = 2
        Me.LabelT339.Location = New System.Drawing.Point(205, 66)
        Me.LabelT339.myB = 0
        Me.LabelT339.myComplemento2 = True
        Me.LabelT339.myDimValue = 1
        Me.LabelT339.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT339.myFloatingPoint = False
        Me.LabelT339.myFormat = "0"
        Me.LabelT339.myItemsCP = New String(-1) {}
        Me.LabelT339.myOffset = 0
        Me.LabelT339.myP = 0
        Me.LabelT339.myValue = ""
        Me.LabelT339.Name = "LabelT339"
        Me.LabelT339.Size = New System.Drawing.Size(59, 21)
        Me.LabelT339.TabIndex = 1009
        Me.LabelT339.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT339, "21.34")
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.LabelT612)
        Me.GroupBox19.Controls.Add(Me.LabelT613)
        Me.GroupBox19.Controls.Add(Me.LabelT602)
        Me.GroupBox19.Controls.Add(Me.LabelT601)
        Me.GroupBox19.Controls.Add(Me.LabelT600)
        Me.GroupBox19.Controls.Add(Me.LabelT599)
        Me.GroupBox19.Controls.Add(Me.LabelT598)
        Me.GroupBox19.Controls.Add(Me.LabelT597)
        Me.GroupBox19.Controls.Add(Me.LabelT496)
        Me.GroupBox19.Controls.Add(Me.Label451)
        Me.GroupBox19.Controls.Add(Me.Label454)
        Me.GroupBox19.Controls.Add(Me.LabelT390)
        Me.GroupBox19.Controls.Add(Me.LabelT391)
        Me.GroupBox19.Controls.Add(Me.LabelT392)
        Me.GroupBox19.Controls.Add(Me.Label200)
        Me.GroupBox19.Controls.Add(Me.Label201)
        Me.GroupBox19.Controls.Add(Me.Label202)
        Me.GroupBox19.Controls.Add(Me.Label204)
        Me.GroupBox19.Controls.Add(Me.Label207)
        Me.GroupBox19.Controls.Add(Me.Label208)
        Me.GroupBox19.Controls.Add(Me.Label209)
        Me.GroupBox19.Controls.Add(Me.Label210)
        Me.GroupBox19.Controls.Add(Me.Label211)
        Me.GroupBox19.Controls.Add(Me.Label437)
        Me.GroupBox19.Controls.Add(Me.Label439)
        Me.GroupBox19.Controls.Add(Me.Label757)
        Me.GroupBox19.Controls.Add(Me.Label758)
        Me.GroupBox19.Controls.Add(Me.LabelT222)
        Me.GroupBox19.Controls.Add(Me.LabelT221)
        Me.GroupBox19.Controls.Add(Me.LabelT220)
        Me.GroupBox19.Controls.Add(Me.LabelT219)
        Me.GroupBox19.Controls.Add(Me.LabelT320)
        Me.GroupBox19.Controls.Add(Me.LabelT218)
        Me.GroupBox19.Controls.Add(Me.LabelT321)
        Me.GroupBox19.Controls.Add(Me.LabelT327)
        Me.GroupBox19.Controls.Add(Me.LabelT322)
        Me.GroupBox19.Controls.Add(Me.LabelT326)
        Me.GroupBox19.Controls.Add(Me.LabelT323)
        Me.GroupBox19.Controls.Add(Me.LabelT325)
        Me.GroupBox19.Controls.Add(Me.LabelT324)
        Me.GroupBox19.Location = New System.Drawing.Point(568, 15)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(274, 460)
        Me.GroupBox19.TabIndex = 1081
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Tag = "34"
        Me.GroupBox19.Text = "ESPANSIONE 2"
        '
        'LabelT612
        '
        Me.LabelT612.BackColor = System.Drawing.Color.White
        Me.LabelT612.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelT612.Livello = 2
        Me.LabelT612.Location = New System.Drawing.Point(85, 34)
        Me.LabelT612.myB = 0
        Me.LabelT612.myComplemento2 = False
        Me.LabelT612.myDimValue = 2
        Me.LabelT612.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT612.myFloatingPoint = False
        Me.LabelT612.myFormat = "0.0"
        Me.LabelT612.myItemsCP = Nothing
        Me.LabelT612.myOffset = 0
        Me.LabelT612.myP = 0
        Me.LabelT612.myValue = ""
        Me.LabelT612.Name = "LabelT612"
        Me.LabelT612.Size = New System.Drawing.Size(59, 21)
        Me.LabelT612.TabIndex = 1128
        Me.LabelT612.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT612, "02.54")
        '
        'LabelT613
        '
        Me.LabelT613.BackColor = System.Drawing.Color.White
        Me.LabelT613.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelT613.Livello = 2
        Me.LabelT613.Location = New System.Drawing.Point(85, 66)
        Me.LabelT613.myB = 0
        Me.LabelT613.myComplemento2 = False
        Me.LabelT613.myDimValue = 2
        Me.LabelT613.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT613.myFloatingPoint = False
        Me.LabelT613.myFormat = "0.0"
        Me.LabelT613.myItemsCP = Nothing
        Me.LabelT613.myOffset = 0
        Me.LabelT613.myP = 0
        Me.LabelT613.myValue = ""
        Me.LabelT613.Name = "LabelT613"
        Me.LabelT613.Size = New System.Drawing.Size(59, 21)
        Me.LabelT613.TabIndex = 1132
        Me.LabelT613.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT613, "02.54")
        '
        'LabelT602
        '
        Me.LabelT602.BackColor = System.Drawing.Color.White
        Me.LabelT602.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelT602.Livello = 2
        Me.LabelT602.Location = New System.Drawing.Point(85, 98)
        Me.LabelT602.myB = 0
        Me.LabelT602.myComplemento2 = False
        Me.LabelT602.myDimValue = 2
        Me.LabelT602.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT602.myFloatingPoint = False
        Me.LabelT602.myFormat = "0"
        Me.LabelT602.myItemsCP = Nothing
        Me.LabelT602.myOffset = 0
        Me.LabelT602.myP = 0
        Me.LabelT602.myValue = ""
        Me.LabelT602.Name = "LabelT602"
        Me.LabelT602.Size = New System.Drawing.Size(59, 21)
        Me.LabelT602.TabIndex = 1131
        Me.LabelT602.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT602, "11.40")
        '
        'LabelT601
        '
        Me.LabelT601.BackColor = System.Drawing.Color.White
        Me.LabelT601.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelT601.Livello = 2
        Me.LabelT601.Location = New System.Drawing.Point(104, 98)
        Me.LabelT601.myB = 0
        Me.LabelT601.myComplemento2 = False
        Me.LabelT601.myDimValue = 2
        Me.LabelT601.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT601.myFloatingPoint = False
        Me.LabelT601.myFormat = "0"
        Me.LabelT601.myItemsCP = Nothing
        Me.LabelT601.myOffset = 0
        Me.LabelT601.myP = 0
        Me.LabelT601.myValue = ""
        Me.LabelT601.Name = "LabelT601"
        Me.LabelT601.Size = New System.Drawing.Size(59, 21)
        Me.LabelT601.TabIndex = 1130
        Me.LabelT601.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT601, "11.38")
        '
        'LabelT600
        '
        Me.LabelT600.BackColor = System.Drawing.Color.White
        Me.LabelT600.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelT600.Livello = 2
        Me.LabelT600.Location = New System.Drawing.Point(104, 66)
        Me.LabelT600.myB = 0
        Me.LabelT600.myComplemento2 = False
        Me.LabelT600.myDimValue = 2
        Me.LabelT600.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT600.myFloatingPoint = False
        Me.LabelT600.myFormat = "0"
        Me.LabelT600.myItemsCP = Nothing
        Me.LabelT600.myOffset = 0
        Me.LabelT600.myP = 0
        Me.LabelT600.myValue = ""
        Me.LabelT600.Name = "LabelT600"
        Me.LabelT600.Size = New System.Drawing.Size(59, 21)
        Me.LabelT600.TabIndex = 1129
        Me.LabelT600.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT600, "11.40")
        '
        'LabelT599
        '
        Me.LabelT599.BackColor = System.Drawing.Color.White
        Me.LabelT599.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelT599.Livello = 2
        Me.LabelT599.Location = New System.Drawing.Point(122, 66)
        Me.LabelT599.myB = 0
        Me.LabelT599.myComplemento2 = False
        Me.LabelT599.myDimValue = 2
        Me.LabelT599.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT599.myFloatingPoint = False
        Me.LabelT599.myFormat = "0"
        Me.LabelT599.myItemsCP = Nothing
        Me.LabelT599.myOffset = 0
        Me.LabelT599.myP = 0
        Me.LabelT599.myValue = ""
        Me.LabelT599.Name = "LabelT599"
        Me.LabelT599.Size = New System.Drawing.Size(59, 21)
        Me.LabelT599.TabIndex = 1128
        Me.LabelT599.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT599, "11.38")
        '
        'LabelT598
        '
        Me.LabelT598.BackColor = System.Drawing.Color.White
        Me.LabelT598.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelT598.Livello = 2
        Me.LabelT598.Location = New System.Drawing.Point(104, 34)
        Me.LabelT598.myB = 0
        Me.LabelT598.myComplemento2 = False
        Me.LabelT598.myDimValue = 2
        Me.LabelT598.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT598.myFloatingPoint = False
        Me.LabelT598.myFormat = "0"
        Me.LabelT598.myItemsCP = Nothing
        Me.LabelT598.myOffset = 0
        Me.LabelT598.myP = 0
        Me.LabelT598.myValue = ""
        Me.LabelT598.Name = "LabelT598"
        Me.LabelT598.Size = New System.Drawing.Size(59, 21)
        Me.LabelT598.TabIndex = 1127
        Me.LabelT598.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT598, "11.40")
        '
        'LabelT597
        '
        Me.LabelT597.BackColor = System.Drawing.Color.White
        Me.LabelT597.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelT597.Livello = 2
        Me.LabelT597.Location = New System.Drawing.Point(122, 34)
        Me.LabelT597.myB = 0
        Me.LabelT597.myComplemento2 = False
        Me.LabelT597.myDimValue = 2
        Me.LabelT597.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT597.myFloatingPoint = False
        Me.LabelT597.myFormat = "0"
        Me.LabelT597.myItemsCP = Nothing
        Me.LabelT597.myOffset = 0
        Me.LabelT597.myP = 0
        Me.LabelT597.myValue = ""
        Me.LabelT597.Name = "LabelT597"
        Me.LabelT597.Size = New System.Drawing.Size(59, 21)
        Me.LabelT597.TabIndex = 1126
        Me.LabelT597.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT597, "11.38")
        '
        'LabelT496
        '
        Me.LabelT496.BackColor = System.Drawing.Color.White
        Me.LabelT496.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelT496.Livello = 2
        Me.LabelT496.Location = New System.Drawing.Point(122, 98)
        Me.LabelT496.myB = 0
        Me.LabelT496.myComplemento2 = False
        Me.LabelT496.myDimValue = 1
        Me.LabelT496.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT496.myFloatingPoint = False
        Me.LabelT496.myFormat = "0.0"
        Me.LabelT496.myItemsCP = Nothing
        Me.LabelT496.myOffset = 0
        Me.LabelT496.myP = 0
        Me.LabelT496.myValue = ""
        Me.LabelT496.Name = "LabelT496"
        Me.LabelT496.Size = New System.Drawing.Size(59, 21)
        Me.LabelT496.TabIndex = 1120
        Me.LabelT496.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT496, "11.27")
        '
        'Label451
        '
        Me.Label451.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label451.Location = New System.Drawing.Point(143, 16)
        Me.Label451.Name = "Label451"
        Me.Label451.Size = New System.Drawing.Size(61, 15)
        Me.Label451.TabIndex = 1119
        Me.Label451.Tag = "587"
        Me.Label451.Text = "VALORE"
        Me.Label451.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label454
        '
        Me.Label454.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label454.Location = New System.Drawing.Point(203, 16)
        Me.Label454.Name = "Label454"
        Me.Label454.Size = New System.Drawing.Size(61, 15)
        Me.Label454.TabIndex = 1118
        Me.Label454.Tag = "588"
        Me.Label454.Text = "SEGNALE"
        Me.Label454.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelT390
        '
        Me.LabelT390.BackColor = System.Drawing.Color.White
        Me.LabelT390.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT390.Livello = 2
        Me.LabelT390.Location = New System.Drawing.Point(145, 98)
        Me.LabelT390.myB = 0
        Me.LabelT390.myComplemento2 = False
        Me.LabelT390.myDimValue = 1
        Me.LabelT390.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT390.myFloatingPoint = False
        Me.LabelT390.myFormat = "0.0"
        Me.LabelT390.myItemsCP = Nothing
        Me.LabelT390.myOffset = 0
        Me.LabelT390.myP = 0
        Me.LabelT390.myValue = ""
        Me.LabelT390.Name = "LabelT390"
        Me.LabelT390.Size = New System.Drawing.Size(59, 21)
        Me.LabelT390.TabIndex = 1117
        Me.LabelT390.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT390, "11.19")
        '
        'LabelT391
        '
        Me.LabelT391.BackColor = System.Drawing.Color.White
        Me.LabelT391.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT391.Livello = 2
        Me.LabelT391.Location = New System.Drawing.Point(145, 66)
        Me.LabelT391.myB = 0
        Me.LabelT391.myComplemento2 = False
        Me.LabelT391.myDimValue = 1
        Me.LabelT391.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT391.myFloatingPoint = False
        Me.LabelT391.myFormat = "0.0"
        Me.LabelT391.myItemsCP = Nothing
        Me.LabelT391.myOffset = 0
        Me.LabelT391.myP = 0
        Me.LabelT391.myValue = ""
        Me.LabelT391.Name = "LabelT391"
        Me.LabelT391.Size = New System.Drawing.Size(59, 21)
        Me.LabelT391.TabIndex = 1116
        Me.LabelT391.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT391, "11.17")
        '
        'LabelT392
        '
        Me.LabelT392.BackColor = System.Drawing.Color.White
        Me.LabelT392.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT392.Livello = 2
        Me.LabelT392.Location = New System.Drawing.Point(145, 34)
        Me.LabelT392.myB = 0
        Me.LabelT392.myComplemento2 = False
        Me.LabelT392.myDimValue = 1
        Me.LabelT392.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT392.myFloatingPoint = False
        Me.LabelT392.myFormat = "0.0"
        Me.LabelT392.myItemsCP = Nothing
        Me.LabelT392.myOffset = 0
        Me.LabelT392.myP = 0
        Me.LabelT392.myValue = ""
        Me.LabelT392.Name = "LabelT392"
        Me.LabelT392.Size = New System.Drawing.Size(59, 21)
        Me.LabelT392.TabIndex = 1115
        Me.LabelT392.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT392, "11.15")
        '
        'Label200
        '
        Me.Label200.AutoEllipsis = True
        Me.Label200.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.ForeColor = System.Drawing.Color.Black
        Me.Label200.Location = New System.Drawing.Point(10, 414)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(194, 29)
        Me.Label200.TabIndex = 1114
        Me.Label200.Tag = ""
        Me.Label200.Text = "PT10"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label200, "21.32")
        '
        'Label201
        '
        Me.Label201.AutoEllipsis = True
        Me.Label201.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.ForeColor = System.Drawing.Color.Black
        Me.Label201.Location = New System.Drawing.Point(10, 382)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(194, 29)
        Me.Label201.TabIndex = 1113
        Me.Label201.Tag = ""
        Me.Label201.Text = "PT9"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label201, "21.31")
        '
        'Label202
        '
        Me.Label202.AutoEllipsis = True
        Me.Label202.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.ForeColor = System.Drawing.Color.Black
        Me.Label202.Location = New System.Drawing.Point(10, 350)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(194, 29)
        Me.Label202.TabIndex = 1112
        Me.Label202.Tag = ""
        Me.Label202.Text = "PT8"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label202, "21.30")
        '
        'Label204
        '
        Me.Label204.AutoEllipsis = True
        Me.Label204.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.ForeColor = System.Drawing.Color.Black
        Me.Label204.Location = New System.Drawing.Point(10, 318)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(194, 29)
        Me.Label204.TabIndex = 1111
        Me.Label204.Tag = ""
        Me.Label204.Text = "PT7"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label204, "21.29")
        '
        'Label207
        '
        Me.Label207.AutoEllipsis = True
        Me.Label207.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.ForeColor = System.Drawing.Color.Black
        Me.Label207.Location = New System.Drawing.Point(10, 286)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(194, 29)
        Me.Label207.TabIndex = 1110
        Me.Label207.Tag = ""
        Me.Label207.Text = "PT6"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label207, "21.28")
        '
        'Label208
        '
        Me.Label208.AutoEllipsis = True
        Me.Label208.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.ForeColor = System.Drawing.Color.Black
        Me.Label208.Location = New System.Drawing.Point(10, 254)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(194, 29)
        Me.Label208.TabIndex = 1109
        Me.Label208.Tag = ""
        Me.Label208.Text = "PT5"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label208, "21.27")
        '
        'Label209
        '
        Me.Label209.AutoEllipsis = True
        Me.Label209.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.ForeColor = System.Drawing.Color.Black
        Me.Label209.Location = New System.Drawing.Point(10, 222)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(194, 29)
        Me.Label209.TabIndex = 1108
        Me.Label209.Tag = ""
        Me.Label209.Text = "PT4"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label209, "21.26")
        '
        'Label210
        '
        Me.Label210.AutoEllipsis = True
        Me.Label210.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.ForeColor = System.Drawing.Color.Black
        Me.Label210.Location = New System.Drawing.Point(10, 30)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(134, 29)
        Me.Label210.TabIndex = 1102
        Me.Label210.Tag = ""
        Me.Label210.Text = "IC1"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label210, "21.20")
        '
        'Label211
        '
        Me.Label211.AutoEllipsis = True
        Me.Label211.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.ForeColor = System.Drawing.Color.Black
        Me.Label211.Location = New System.Drawing.Point(10, 190)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(194, 29)
        Me.Label211.TabIndex = 1107
        Me.Label211.Tag = ""
        Me.Label211.Text = "PT3"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label211, "21.25")
        '
        'Label437
        '
        Me.Label437.AutoEllipsis = True
        Me.Label437.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label437.ForeColor = System.Drawing.Color.Black
        Me.Label437.Location = New System.Drawing.Point(10, 62)
        Me.Label437.Name = "Label437"
        Me.Label437.Size = New System.Drawing.Size(134, 29)
        Me.Label437.TabIndex = 1103
        Me.Label437.Tag = ""
        Me.Label437.Text = "IC2"
        Me.Label437.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label437, "21.21")
        '
        'Label439
        '
        Me.Label439.AutoEllipsis = True
        Me.Label439.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label439.ForeColor = System.Drawing.Color.Black
        Me.Label439.Location = New System.Drawing.Point(10, 158)
        Me.Label439.Name = "Label439"
        Me.Label439.Size = New System.Drawing.Size(194, 29)
        Me.Label439.TabIndex = 1106
        Me.Label439.Tag = ""
        Me.Label439.Text = "PT2"
        Me.Label439.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label439, "21.24")
        '
        'Label757
        '
        Me.Label757.AutoEllipsis = True
        Me.Label757.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label757.ForeColor = System.Drawing.Color.Black
        Me.Label757.Location = New System.Drawing.Point(10, 94)
        Me.Label757.Name = "Label757"
        Me.Label757.Size = New System.Drawing.Size(134, 29)
        Me.Label757.TabIndex = 1104
        Me.Label757.Tag = ""
        Me.Label757.Text = "IC3"
        Me.Label757.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label757, "21.22")
        '
        'Label758
        '
        Me.Label758.AutoEllipsis = True
        Me.Label758.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label758.ForeColor = System.Drawing.Color.Black
        Me.Label758.Location = New System.Drawing.Point(10, 126)
        Me.Label758.Name = "Label758"
        Me.Label758.Size = New System.Drawing.Size(194, 29)
        Me.Label758.TabIndex = 1105
        Me.Label758.Tag = ""
        Me.Label758.Text = "PT1"
        Me.Label758.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label758, "21.23")
        '
        'LabelT222
        '
        Me.LabelT222.BackColor = System.Drawing.Color.White
        Me.LabelT222.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT222.Livello = 2
        Me.LabelT222.Location = New System.Drawing.Point(205, 34)
        Me.LabelT222.myB = 0
        Me.LabelT222.myComplemento2 = True
        Me.LabelT222.myDimValue = 1
        Me.LabelT222.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT222.myFloatingPoint = False
        Me.LabelT222.myFormat = "0"
        Me.LabelT222.myItemsCP = New String(-1) {}
        Me.LabelT222.myOffset = 0
        Me.LabelT222.myP = 0
        Me.LabelT222.myValue = ""
        Me.LabelT222.Name = "LabelT222"
        Me.LabelT222.Size = New System.Drawing.Size(59, 21)
        Me.LabelT222.TabIndex = 982
        Me.LabelT222.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT222, "21.20")
        '
        'LabelT221
        '
        Me.LabelT221.BackColor = System.Drawing.Color.White
        Me.LabelT221.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT221.Livello = 2
        Me.LabelT221.Location = New System.Drawing.Point(205, 66)
        Me.LabelT221.myB = 0
        Me.LabelT221.myComplemento2 = True
        Me.LabelT221.myDimValue = 1
        Me.LabelT221.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT221.myFloatingPoint = False
        Me.LabelT221.myFormat = "0"
        Me.LabelT221.myItemsCP = New String(-1) {}
        Me.LabelT221.myOffset = 0
        Me.LabelT221.myP = 0
        Me.LabelT221.myValue = ""
        Me.LabelT221.Name = "LabelT221"
        Me.LabelT221.Size = New System.Drawing.Size(59, 21)
        Me.LabelT221.TabIndex = 983
        Me.LabelT221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT221, "21.21")
        '
        'LabelT220
        '
        Me.LabelT220.BackColor = System.Drawing.Color.White
        Me.LabelT220.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT220.Livello = 2
        Me.LabelT220.Location = New System.Drawing.Point(205, 98)
        Me.LabelT220.myB = 0
        Me.LabelT220.myComplemento2 = True
        Me.LabelT220.myDimValue = 1
        Me.LabelT220.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT220.myFloatingPoint = False
        Me.LabelT220.myFormat = "0"
        Me.LabelT220.myItemsCP = New String(-1) {}
        Me.LabelT220.myOffset = 0
        Me.LabelT220.myP = 0
        Me.LabelT220.myValue = ""
        Me.LabelT220.Name = "LabelT220"
    End Sub

End Class
