Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart26()
        Me.LabelT200.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT200.myOffset = 0
        Me.LabelT200.myP = 0
        Me.LabelT200.myValue = ""
        Me.LabelT200.Name = "LabelT200"
        Me.LabelT200.Size = New System.Drawing.Size(59, 21)
        Me.LabelT200.TabIndex = 980
        Me.LabelT200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT200, "21.18")
        '
        'LabelT199
        '
        Me.LabelT199.BackColor = System.Drawing.Color.White
        Me.LabelT199.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT199.Livello = 2
        Me.LabelT199.Location = New System.Drawing.Point(205, 418)
        Me.LabelT199.myB = 0
        Me.LabelT199.myComplemento2 = True
        Me.LabelT199.myDimValue = 2
        Me.LabelT199.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT199.myFloatingPoint = False
        Me.LabelT199.myFormat = "0.0"
        Me.LabelT199.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT199.myOffset = 0
        Me.LabelT199.myP = 0
        Me.LabelT199.myValue = ""
        Me.LabelT199.Name = "LabelT199"
        Me.LabelT199.Size = New System.Drawing.Size(59, 21)
        Me.LabelT199.TabIndex = 981
        Me.LabelT199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT199, "21.19")
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Label993)
        Me.GroupBox21.Controls.Add(Me.Label994)
        Me.GroupBox21.Controls.Add(Me.Label477)
        Me.GroupBox21.Controls.Add(Me.Label476)
        Me.GroupBox21.Controls.Add(Me.Label475)
        Me.GroupBox21.Controls.Add(Me.LabelT125)
        Me.GroupBox21.Controls.Add(Me.LabelT124)
        Me.GroupBox21.Controls.Add(Me.LabelT123)
        Me.GroupBox21.Controls.Add(Me.Label473)
        Me.GroupBox21.Controls.Add(Me.Label474)
        Me.GroupBox21.Controls.Add(Me.Label461)
        Me.GroupBox21.Controls.Add(Me.Label469)
        Me.GroupBox21.Controls.Add(Me.Label471)
        Me.GroupBox21.Controls.Add(Me.LabelT393)
        Me.GroupBox21.Controls.Add(Me.Label460)
        Me.GroupBox21.Controls.Add(Me.Label445)
        Me.GroupBox21.Controls.Add(Me.Label441)
        Me.GroupBox21.Controls.Add(Me.LabelT384)
        Me.GroupBox21.Controls.Add(Me.Label772)
        Me.GroupBox21.Controls.Add(Me.Label773)
        Me.GroupBox21.Controls.Add(Me.Label774)
        Me.GroupBox21.Controls.Add(Me.Label775)
        Me.GroupBox21.Controls.Add(Me.Label776)
        Me.GroupBox21.Controls.Add(Me.Label777)
        Me.GroupBox21.Controls.Add(Me.LabelT217)
        Me.GroupBox21.Controls.Add(Me.LabelT216)
        Me.GroupBox21.Controls.Add(Me.LabelT215)
        Me.GroupBox21.Controls.Add(Me.LabelT214)
        Me.GroupBox21.Controls.Add(Me.LabelT213)
        Me.GroupBox21.Controls.Add(Me.LabelT212)
        Me.GroupBox21.Location = New System.Drawing.Point(10, 15)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(274, 460)
        Me.GroupBox21.TabIndex = 1079
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Tag = "31"
        Me.GroupBox21.Text = "BASE"
        '
        'Label993
        '
        Me.Label993.AutoEllipsis = True
        Me.Label993.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label993.Location = New System.Drawing.Point(10, 383)
        Me.Label993.Name = "Label993"
        Me.Label993.Size = New System.Drawing.Size(134, 29)
        Me.Label993.TabIndex = 1094
        Me.Label993.Tag = "537"
        Me.Label993.Text = "Modalità connessione"
        Me.Label993.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label993.Visible = False
        '
        'Label994
        '
        Me.Label994.AutoEllipsis = True
        Me.Label994.BackColor = System.Drawing.Color.White
        Me.Label994.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label994.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label994.ForeColor = System.Drawing.Color.Black
        Me.Label994.Location = New System.Drawing.Point(145, 387)
        Me.Label994.Name = "Label994"
        Me.Label994.Size = New System.Drawing.Size(59, 21)
        Me.Label994.TabIndex = 1093
        Me.Label994.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label994.Visible = False
        '
        'Label477
        '
        Me.Label477.AutoEllipsis = True
        Me.Label477.BackColor = System.Drawing.Color.White
        Me.Label477.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label477.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label477.ForeColor = System.Drawing.Color.Black
        Me.Label477.Location = New System.Drawing.Point(266, 290)
        Me.Label477.Name = "Label477"
        Me.Label477.Size = New System.Drawing.Size(59, 21)
        Me.Label477.TabIndex = 1092
        Me.Label477.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label477.Visible = False
        '
        'Label476
        '
        Me.Label476.AutoEllipsis = True
        Me.Label476.BackColor = System.Drawing.Color.White
        Me.Label476.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label476.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label476.ForeColor = System.Drawing.Color.Black
        Me.Label476.Location = New System.Drawing.Point(266, 258)
        Me.Label476.Name = "Label476"
        Me.Label476.Size = New System.Drawing.Size(59, 21)
        Me.Label476.TabIndex = 1091
        Me.Label476.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label476.Visible = False
        '
        'Label475
        '
        Me.Label475.AutoEllipsis = True
        Me.Label475.BackColor = System.Drawing.Color.White
        Me.Label475.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label475.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label475.ForeColor = System.Drawing.Color.Black
        Me.Label475.Location = New System.Drawing.Point(266, 226)
        Me.Label475.Name = "Label475"
        Me.Label475.Size = New System.Drawing.Size(59, 21)
        Me.Label475.TabIndex = 1090
        Me.Label475.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label475.Visible = False
        '
        'LabelT125
        '
        Me.LabelT125.BackColor = System.Drawing.Color.White
        Me.LabelT125.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT125.Livello = 2
        Me.LabelT125.Location = New System.Drawing.Point(205, 290)
        Me.LabelT125.myB = 0
        Me.LabelT125.myComplemento2 = False
        Me.LabelT125.myDimValue = 1
        Me.LabelT125.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT125.myFloatingPoint = False
        Me.LabelT125.myFormat = "0"
        Me.LabelT125.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT125.myOffset = 0
        Me.LabelT125.myP = 0
        Me.LabelT125.myValue = ""
        Me.LabelT125.Name = "LabelT125"
        Me.LabelT125.Size = New System.Drawing.Size(59, 21)
        Me.LabelT125.TabIndex = 1089
        Me.LabelT125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT125, "21.48")
        '
        'LabelT124
        '
        Me.LabelT124.BackColor = System.Drawing.Color.White
        Me.LabelT124.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT124.Livello = 2
        Me.LabelT124.Location = New System.Drawing.Point(205, 258)
        Me.LabelT124.myB = 0
        Me.LabelT124.myComplemento2 = False
        Me.LabelT124.myDimValue = 1
        Me.LabelT124.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT124.myFloatingPoint = False
        Me.LabelT124.myFormat = "0"
        Me.LabelT124.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT124.myOffset = 0
        Me.LabelT124.myP = 0
        Me.LabelT124.myValue = ""
        Me.LabelT124.Name = "LabelT124"
        Me.LabelT124.Size = New System.Drawing.Size(59, 21)
        Me.LabelT124.TabIndex = 1088
        Me.LabelT124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT124, "21.47")
        '
        'LabelT123
        '
        Me.LabelT123.BackColor = System.Drawing.Color.White
        Me.LabelT123.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT123.Livello = 2
        Me.LabelT123.Location = New System.Drawing.Point(205, 226)
        Me.LabelT123.myB = 0
        Me.LabelT123.myComplemento2 = False
        Me.LabelT123.myDimValue = 1
        Me.LabelT123.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT123.myFloatingPoint = False
        Me.LabelT123.myFormat = "0"
        Me.LabelT123.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT123.myOffset = 0
        Me.LabelT123.myP = 0
        Me.LabelT123.myValue = ""
        Me.LabelT123.Name = "LabelT123"
        Me.LabelT123.Size = New System.Drawing.Size(59, 21)
        Me.LabelT123.TabIndex = 1087
        Me.LabelT123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT123, "21.46")
        '
        'Label473
        '
        Me.Label473.AutoEllipsis = True
        Me.Label473.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label473.Location = New System.Drawing.Point(10, 350)
        Me.Label473.Name = "Label473"
        Me.Label473.Size = New System.Drawing.Size(134, 29)
        Me.Label473.TabIndex = 1086
        Me.Label473.Tag = "537"
        Me.Label473.Text = "Potenza segnale GSM"
        Me.Label473.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label473.Visible = False
        '
        'Label474
        '
        Me.Label474.AutoEllipsis = True
        Me.Label474.BackColor = System.Drawing.Color.White
        Me.Label474.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label474.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label474.ForeColor = System.Drawing.Color.Black
        Me.Label474.Location = New System.Drawing.Point(145, 354)
        Me.Label474.Name = "Label474"
        Me.Label474.Size = New System.Drawing.Size(59, 21)
        Me.Label474.TabIndex = 1085
        Me.Label474.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label474.Visible = False
        '
        'Label461
        '
        Me.Label461.AutoEllipsis = True
        Me.Label461.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label461.Location = New System.Drawing.Point(10, 286)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(194, 29)
        Me.Label461.TabIndex = 1084
        Me.Label461.Tag = "489"
        Me.Label461.Text = "F3 (Blocco bruciatore)"
        Me.Label461.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label461, "21.48")
        '
        'Label469
        '
        Me.Label469.AutoEllipsis = True
        Me.Label469.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label469.Location = New System.Drawing.Point(10, 222)
        Me.Label469.Name = "Label469"
        Me.Label469.Size = New System.Drawing.Size(194, 29)
        Me.Label469.TabIndex = 1082
        Me.Label469.Tag = "487"
        Me.Label469.Text = "F1 (Alimentazione bruciatore)"
        Me.Label469.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label469, "21.46")
        '
        'Label471
        '
        Me.Label471.AutoEllipsis = True
        Me.Label471.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label471.Location = New System.Drawing.Point(10, 254)
        Me.Label471.Name = "Label471"
        Me.Label471.Size = New System.Drawing.Size(194, 29)
        Me.Label471.TabIndex = 1083
        Me.Label471.Tag = "488"
        Me.Label471.Text = "F2 (Presenza fiamma)"
        Me.Label471.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label471, "21.47")
        '
        'LabelT393
        '
        Me.LabelT393.BackColor = System.Drawing.Color.White
        Me.LabelT393.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT393.Livello = 2
        Me.LabelT393.Location = New System.Drawing.Point(145, 322)
        Me.LabelT393.myB = 0
        Me.LabelT393.myComplemento2 = True
        Me.LabelT393.myDimValue = 2
        Me.LabelT393.myDivisor = New Decimal(New Integer() {100, 0, 0, 0})
        Me.LabelT393.myFloatingPoint = False
        Me.LabelT393.myFormat = "0.00"
        Me.LabelT393.myItemsCP = Nothing
        Me.LabelT393.myOffset = 0
        Me.LabelT393.myP = 0
        Me.LabelT393.myValue = ""
        Me.LabelT393.Name = "LabelT393"
        Me.LabelT393.Size = New System.Drawing.Size(59, 21)
        Me.LabelT393.TabIndex = 1078
        Me.LabelT393.Text = "11.29"
        Me.LabelT393.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelT393.Visible = False
        '
        'Label460
        '
        Me.Label460.AutoEllipsis = True
        Me.Label460.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label460.ForeColor = System.Drawing.Color.Black
        Me.Label460.Location = New System.Drawing.Point(10, 318)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(134, 29)
        Me.Label460.TabIndex = 1077
        Me.Label460.Tag = "238"
        Me.Label460.Text = "Pressione istantanea caldaia (bar)"
        Me.Label460.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label460.Visible = False
        '
        'Label445
        '
        Me.Label445.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label445.Location = New System.Drawing.Point(143, 16)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(61, 15)
        Me.Label445.TabIndex = 1076
        Me.Label445.Tag = "587"
        Me.Label445.Text = "VALORE"
        Me.Label445.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label441
        '
        Me.Label441.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label441.Location = New System.Drawing.Point(203, 16)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(61, 15)
        Me.Label441.TabIndex = 1075
        Me.Label441.Tag = "588"
        Me.Label441.Text = "SEGNALE"
        Me.Label441.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelT384
        '
        Me.LabelT384.BackColor = System.Drawing.Color.White
        Me.LabelT384.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT384.Livello = 2
        Me.LabelT384.Location = New System.Drawing.Point(145, 194)
        Me.LabelT384.myB = 0
        Me.LabelT384.myComplemento2 = True
        Me.LabelT384.myDimValue = 2
        Me.LabelT384.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT384.myFloatingPoint = False
        Me.LabelT384.myFormat = "0.0"
        Me.LabelT384.myItemsCP = Nothing
        Me.LabelT384.myOffset = 0
        Me.LabelT384.myP = 0
        Me.LabelT384.myValue = ""
        Me.LabelT384.Name = "LabelT384"
        Me.LabelT384.Size = New System.Drawing.Size(59, 21)
        Me.LabelT384.TabIndex = 1074
        Me.LabelT384.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT384, "11.03")
        '
        'Label772
        '
        Me.Label772.AutoEllipsis = True
        Me.Label772.BackColor = System.Drawing.Color.Lavender
        Me.Label772.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label772.ForeColor = System.Drawing.Color.Black
        Me.Label772.Location = New System.Drawing.Point(10, 30)
        Me.Label772.Name = "Label772"
        Me.Label772.Size = New System.Drawing.Size(194, 29)
        Me.Label772.TabIndex = 916
        Me.Label772.Tag = ""
        Me.Label772.Text = "PT1"
        Me.Label772.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label772, "21.01")
        '
        'Label773
        '
        Me.Label773.AutoEllipsis = True
        Me.Label773.BackColor = System.Drawing.Color.Lavender
        Me.Label773.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label773.ForeColor = System.Drawing.Color.Black
        Me.Label773.Location = New System.Drawing.Point(10, 190)
        Me.Label773.Name = "Label773"
        Me.Label773.Size = New System.Drawing.Size(134, 29)
        Me.Label773.TabIndex = 1073
        Me.Label773.Tag = ""
        Me.Label773.Text = "IC1"
        Me.Label773.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label773, "21.06")
        '
        'Label774
        '
        Me.Label774.AutoEllipsis = True
        Me.Label774.BackColor = System.Drawing.Color.Lavender
        Me.Label774.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label774.ForeColor = System.Drawing.Color.Black
        Me.Label774.Location = New System.Drawing.Point(10, 62)
        Me.Label774.Name = "Label774"
        Me.Label774.Size = New System.Drawing.Size(194, 29)
        Me.Label774.TabIndex = 1065
        Me.Label774.Tag = ""
        Me.Label774.Text = "PT2"
        Me.Label774.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label774, "21.02")
        '
        'Label775
        '
        Me.Label775.AutoEllipsis = True
        Me.Label775.BackColor = System.Drawing.Color.Lavender
        Me.Label775.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label775.ForeColor = System.Drawing.Color.Black
        Me.Label775.Location = New System.Drawing.Point(10, 158)
        Me.Label775.Name = "Label775"
        Me.Label775.Size = New System.Drawing.Size(194, 29)
        Me.Label775.TabIndex = 1071
        Me.Label775.Tag = ""
        Me.Label775.Text = "IT1"
        Me.Label775.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label775, "21.05")
        '
        'Label776
        '
        Me.Label776.AutoEllipsis = True
        Me.Label776.BackColor = System.Drawing.Color.Lavender
        Me.Label776.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label776.ForeColor = System.Drawing.Color.Black
        Me.Label776.Location = New System.Drawing.Point(10, 94)
        Me.Label776.Name = "Label776"
        Me.Label776.Size = New System.Drawing.Size(194, 29)
        Me.Label776.TabIndex = 1067
        Me.Label776.Tag = ""
        Me.Label776.Text = "PT3"
        Me.Label776.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label776, "21.03")
        '
        'Label777
        '
        Me.Label777.AutoEllipsis = True
        Me.Label777.BackColor = System.Drawing.Color.Lavender
        Me.Label777.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label777.ForeColor = System.Drawing.Color.Black
        Me.Label777.Location = New System.Drawing.Point(10, 126)
        Me.Label777.Name = "Label777"
        Me.Label777.Size = New System.Drawing.Size(194, 29)
        Me.Label777.TabIndex = 1069
        Me.Label777.Tag = ""
        Me.Label777.Text = "PT4"
        Me.Label777.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label777, "21.04")
        '
        'LabelT217
        '
        Me.LabelT217.BackColor = System.Drawing.Color.White
        Me.LabelT217.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT217.Livello = 2
        Me.LabelT217.Location = New System.Drawing.Point(205, 34)
        Me.LabelT217.myB = 0
        Me.LabelT217.myComplemento2 = True
        Me.LabelT217.myDimValue = 2
        Me.LabelT217.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT217.myFloatingPoint = False
        Me.LabelT217.myFormat = "0.0"
        Me.LabelT217.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT217.myOffset = 0
        Me.LabelT217.myP = 0
        Me.LabelT217.myValue = ""
        Me.LabelT217.Name = "LabelT217"
        Me.LabelT217.Size = New System.Drawing.Size(59, 21)
        Me.LabelT217.TabIndex = 963
        Me.LabelT217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT217, "21.01")
        '
        'LabelT216
        '
        Me.LabelT216.BackColor = System.Drawing.Color.White
        Me.LabelT216.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT216.Livello = 2
        Me.LabelT216.Location = New System.Drawing.Point(205, 66)
        Me.LabelT216.myB = 0
        Me.LabelT216.myComplemento2 = True
        Me.LabelT216.myDimValue = 2
        Me.LabelT216.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT216.myFloatingPoint = False
        Me.LabelT216.myFormat = "0.0"
        Me.LabelT216.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT216.myOffset = 0
        Me.LabelT216.myP = 0
        Me.LabelT216.myValue = ""
        Me.LabelT216.Name = "LabelT216"
        Me.LabelT216.Size = New System.Drawing.Size(59, 21)
        Me.LabelT216.TabIndex = 964
        Me.LabelT216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT216, "21.02")
        '
        'LabelT215
        '
        Me.LabelT215.BackColor = System.Drawing.Color.White
        Me.LabelT215.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT215.Livello = 2
        Me.LabelT215.Location = New System.Drawing.Point(205, 98)
        Me.LabelT215.myB = 0
        Me.LabelT215.myComplemento2 = True
        Me.LabelT215.myDimValue = 2
        Me.LabelT215.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT215.myFloatingPoint = False
        Me.LabelT215.myFormat = "0.0"
        Me.LabelT215.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT215.myOffset = 0
        Me.LabelT215.myP = 0
        Me.LabelT215.myValue = ""
        Me.LabelT215.Name = "LabelT215"
        Me.LabelT215.Size = New System.Drawing.Size(59, 21)
        Me.LabelT215.TabIndex = 965
        Me.LabelT215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT215, "21.03")
        '
        'LabelT214
        '
        Me.LabelT214.BackColor = System.Drawing.Color.White
        Me.LabelT214.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT214.Livello = 2
        Me.LabelT214.Location = New System.Drawing.Point(205, 130)
        Me.LabelT214.myB = 0
        Me.LabelT214.myComplemento2 = True
        Me.LabelT214.myDimValue = 2
        Me.LabelT214.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT214.myFloatingPoint = False
        Me.LabelT214.myFormat = "0.0"
        Me.LabelT214.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT214.myOffset = 0
        Me.LabelT214.myP = 0
        Me.LabelT214.myValue = ""
        Me.LabelT214.Name = "LabelT214"
        Me.LabelT214.Size = New System.Drawing.Size(59, 21)
        Me.LabelT214.TabIndex = 966
        Me.LabelT214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT214, "21.04")
        '
        'LabelT213
        '
        Me.LabelT213.BackColor = System.Drawing.Color.White
        Me.LabelT213.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT213.Livello = 2
        Me.LabelT213.Location = New System.Drawing.Point(205, 162)
        Me.LabelT213.myB = 0
        Me.LabelT213.myComplemento2 = True
        Me.LabelT213.myDimValue = 1
        Me.LabelT213.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT213.myFloatingPoint = False
        Me.LabelT213.myFormat = "0"
        Me.LabelT213.myItemsCP = New String() {"125=OPEN", "126=CLOSED"}
        Me.LabelT213.myOffset = 0
        Me.LabelT213.myP = 0
        Me.LabelT213.myValue = ""
        Me.LabelT213.Name = "LabelT213"
        Me.LabelT213.Size = New System.Drawing.Size(59, 21)
        Me.LabelT213.TabIndex = 967
        Me.LabelT213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT213, "21.05")
        '
        'LabelT212
        '
        Me.LabelT212.BackColor = System.Drawing.Color.White
        Me.LabelT212.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT212.Livello = 2
        Me.LabelT212.Location = New System.Drawing.Point(205, 194)
        Me.LabelT212.myB = 0
        Me.LabelT212.myComplemento2 = True
        Me.LabelT212.myDimValue = 1
        Me.LabelT212.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT212.myFloatingPoint = False
        Me.LabelT212.myFormat = "0"
        Me.LabelT212.myItemsCP = New String(-1) {}
        Me.LabelT212.myOffset = 0
        Me.LabelT212.myP = 0
        Me.LabelT212.myValue = ""
        Me.LabelT212.Name = "LabelT212"
        Me.LabelT212.Size = New System.Drawing.Size(59, 21)
        Me.LabelT212.TabIndex = 968
        Me.LabelT212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT212, "21.06")
        '
        'TP_Stato_Out
        '
        Me.TP_Stato_Out.BackColor = System.Drawing.Color.Lavender
        Me.TP_Stato_Out.Controls.Add(Me.Label494)
        Me.TP_Stato_Out.Controls.Add(Me.DTPF)
        Me.TP_Stato_Out.Controls.Add(Me.GroupBox22)
        Me.TP_Stato_Out.Controls.Add(Me.GroupBox23)
        Me.TP_Stato_Out.Controls.Add(Me.GroupBox24)
        Me.TP_Stato_Out.Controls.Add(Me.GroupBox25)
        Me.TP_Stato_Out.Controls.Add(Me.BFstop)
        Me.TP_Stato_Out.Controls.Add(Me.BFstart)
        Me.TP_Stato_Out.Location = New System.Drawing.Point(4, 22)
        Me.TP_Stato_Out.Name = "TP_Stato_Out"
        Me.TP_Stato_Out.Padding = New System.Windows.Forms.Padding(3)
        Me.TP_Stato_Out.Size = New System.Drawing.Size(1148, 548)
        Me.TP_Stato_Out.TabIndex = 5
        Me.TP_Stato_Out.Tag = "264"
        Me.TP_Stato_Out.Text = "USCITE - FORZATURE"
        Me.TP_Stato_Out.UseVisualStyleBackColor = True
        '
        'Label494
        '
        Me.Label494.AutoEllipsis = True
        Me.Label494.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label494.ForeColor = System.Drawing.Color.Blue
        Me.Label494.Location = New System.Drawing.Point(12, 403)
        Me.Label494.Name = "Label494"
        Me.Label494.Size = New System.Drawing.Size(178, 19)
        Me.Label494.TabIndex = 1090
        Me.Label494.Tag = "425"
        Me.Label494.Text = "Timeout forzature"
        Me.Label494.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DTPF
        '
        Me.DTPF.CalendarFont = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPF.CalendarForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.DTPF.CustomFormat = "HH:mm:ss"
        Me.DTPF.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPF.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPF.Location = New System.Drawing.Point(15, 423)
        Me.DTPF.Name = "DTPF"
        Me.DTPF.ShowUpDown = True
        Me.DTPF.Size = New System.Drawing.Size(183, 23)
        Me.DTPF.TabIndex = 1087
        Me.DTPF.Value = New Date(2010, 4, 20, 0, 0, 0, 0)
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.LabelT381)
        Me.GroupBox22.Controls.Add(Me.LabelT382)
        Me.GroupBox22.Controls.Add(Me.LabelT383)
        Me.GroupBox22.Controls.Add(Me.LabelT375)
        Me.GroupBox22.Controls.Add(Me.LabelT376)
        Me.GroupBox22.Controls.Add(Me.LabelT377)
        Me.GroupBox22.Controls.Add(Me.LabelT378)
        Me.GroupBox22.Controls.Add(Me.LabelT379)
        Me.GroupBox22.Controls.Add(Me.LabelT380)
        Me.GroupBox22.Controls.Add(Me.DomainUpDown18)
        Me.GroupBox22.Controls.Add(Me.DomainUpDown19)
        Me.GroupBox22.Controls.Add(Me.DomainUpDown20)
        Me.GroupBox22.Controls.Add(Me.DomainUpDown21)
        Me.GroupBox22.Controls.Add(Me.DomainUpDown22)
        Me.GroupBox22.Controls.Add(Me.DomainUpDown23)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown27)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown37)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown85)
        Me.GroupBox22.Controls.Add(Me.CheckBox2)
        Me.GroupBox22.Controls.Add(Me.CheckBox52)
        Me.GroupBox22.Controls.Add(Me.CheckBox53)
        Me.GroupBox22.Controls.Add(Me.CheckBox54)
        Me.GroupBox22.Controls.Add(Me.CheckBox55)
        Me.GroupBox22.Controls.Add(Me.CheckBox56)
        Me.GroupBox22.Controls.Add(Me.CheckBox57)
        Me.GroupBox22.Controls.Add(Me.CheckBox58)
        Me.GroupBox22.Controls.Add(Me.CheckBox59)
        Me.GroupBox22.Controls.Add(Me.LabelT341)
        Me.GroupBox22.Controls.Add(Me.LabelT342)
        Me.GroupBox22.Controls.Add(Me.LabelT343)
        Me.GroupBox22.Controls.Add(Me.LabelT344)
        Me.GroupBox22.Controls.Add(Me.LabelT345)
        Me.GroupBox22.Controls.Add(Me.LabelT346)
        Me.GroupBox22.Controls.Add(Me.LabelT347)
        Me.GroupBox22.Controls.Add(Me.LabelT348)
        Me.GroupBox22.Controls.Add(Me.LabelT349)
        Me.GroupBox22.Controls.Add(Me.Label778)
        Me.GroupBox22.Controls.Add(Me.Label779)
        Me.GroupBox22.Controls.Add(Me.Label780)
        Me.GroupBox22.Controls.Add(Me.Label781)
        Me.GroupBox22.Controls.Add(Me.Label782)
        Me.GroupBox22.Controls.Add(Me.Label783)
        Me.GroupBox22.Controls.Add(Me.Label784)
        Me.GroupBox22.Controls.Add(Me.Label785)
        Me.GroupBox22.Controls.Add(Me.Label786)
        Me.GroupBox22.Location = New System.Drawing.Point(847, 15)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(274, 454)
        Me.GroupBox22.TabIndex = 1086
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Tag = "583"
        Me.GroupBox22.Text = "ESPANSIONE 3"
        '
        'LabelT381
        '
        Me.LabelT381.BackColor = System.Drawing.Color.White
        Me.LabelT381.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT381.Livello = 2
        Me.LabelT381.Location = New System.Drawing.Point(103, 130)
        Me.LabelT381.myB = 0
        Me.LabelT381.myComplemento2 = False
        Me.LabelT381.myDimValue = 2
        Me.LabelT381.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT381.myFloatingPoint = False
        Me.LabelT381.myFormat = "0.0"
        Me.LabelT381.myItemsCP = New String(-1) {}
        Me.LabelT381.myOffset = 0
        Me.LabelT381.myP = 0
        Me.LabelT381.myValue = ""
        Me.LabelT381.Name = "LabelT381"
        Me.LabelT381.Size = New System.Drawing.Size(43, 21)
        Me.LabelT381.TabIndex = 1176
        Me.LabelT381.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT381, "27.28")
        '
        'LabelT382
        '
        Me.LabelT382.BackColor = System.Drawing.Color.White
        Me.LabelT382.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT382.Livello = 2
        Me.LabelT382.Location = New System.Drawing.Point(103, 83)
        Me.LabelT382.myB = 0
        Me.LabelT382.myComplemento2 = False
        Me.LabelT382.myDimValue = 2
        Me.LabelT382.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT382.myFloatingPoint = False
        Me.LabelT382.myFormat = "0.0"
        Me.LabelT382.myItemsCP = New String(-1) {}
        Me.LabelT382.myOffset = 0
        Me.LabelT382.myP = 0
        Me.LabelT382.myValue = ""
        Me.LabelT382.Name = "LabelT382"
        Me.LabelT382.Size = New System.Drawing.Size(43, 21)
        Me.LabelT382.TabIndex = 1175
        Me.LabelT382.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT382, "27.27")
        '
        'LabelT383
        '
        Me.LabelT383.BackColor = System.Drawing.Color.White
        Me.LabelT383.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT383.Livello = 2
        Me.LabelT383.Location = New System.Drawing.Point(103, 36)
        Me.LabelT383.myB = 0
        Me.LabelT383.myComplemento2 = False
        Me.LabelT383.myDimValue = 2
        Me.LabelT383.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT383.myFloatingPoint = False
        Me.LabelT383.myFormat = "0.0"
        Me.LabelT383.myItemsCP = New String(-1) {}
        Me.LabelT383.myOffset = 0
        Me.LabelT383.myP = 0
        Me.LabelT383.myValue = ""
        Me.LabelT383.Name = "LabelT383"
        Me.LabelT383.Size = New System.Drawing.Size(43, 21)
        Me.LabelT383.TabIndex = 1174
        Me.LabelT383.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT383, "27.26")
        '
        'LabelT375
        '
        Me.LabelT375.BackColor = System.Drawing.Color.White
        Me.LabelT375.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT375.Livello = 2
        Me.LabelT375.Location = New System.Drawing.Point(103, 412)
        Me.LabelT375.myB = 0
        Me.LabelT375.myComplemento2 = False
        Me.LabelT375.myDimValue = 1
        Me.LabelT375.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT375.myFloatingPoint = False
        Me.LabelT375.myFormat = "0"
        Me.LabelT375.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT375.myOffset = 0
        Me.LabelT375.myP = 0
        Me.LabelT375.myValue = ""
        Me.LabelT375.Name = "LabelT375"
        Me.LabelT375.Size = New System.Drawing.Size(43, 21)
        Me.LabelT375.TabIndex = 1170
        Me.LabelT375.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT375, "27.34")
        '
        'LabelT376
        '
        Me.LabelT376.BackColor = System.Drawing.Color.White
        Me.LabelT376.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT376.Livello = 2
        Me.LabelT376.Location = New System.Drawing.Point(103, 365)
        Me.LabelT376.myB = 0
        Me.LabelT376.myComplemento2 = False
        Me.LabelT376.myDimValue = 1
        Me.LabelT376.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT376.myFloatingPoint = False
        Me.LabelT376.myFormat = "0"
        Me.LabelT376.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT376.myOffset = 0
        Me.LabelT376.myP = 0
        Me.LabelT376.myValue = ""
        Me.LabelT376.Name = "LabelT376"
        Me.LabelT376.Size = New System.Drawing.Size(43, 21)
        Me.LabelT376.TabIndex = 1169
        Me.LabelT376.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT376, "27.33")
        '
        'LabelT377
        '
        Me.LabelT377.BackColor = System.Drawing.Color.White
        Me.LabelT377.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT377.Livello = 2
        Me.LabelT377.Location = New System.Drawing.Point(103, 318)
        Me.LabelT377.myB = 0
        Me.LabelT377.myComplemento2 = False
        Me.LabelT377.myDimValue = 1
        Me.LabelT377.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT377.myFloatingPoint = False
        Me.LabelT377.myFormat = "0"
        Me.LabelT377.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT377.myOffset = 0
        Me.LabelT377.myP = 0
        Me.LabelT377.myValue = ""
        Me.LabelT377.Name = "LabelT377"
        Me.LabelT377.Size = New System.Drawing.Size(43, 21)
        Me.LabelT377.TabIndex = 1168
        Me.LabelT377.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT377, "27.32")
        '
        'LabelT378
        '
        Me.LabelT378.BackColor = System.Drawing.Color.White
        Me.LabelT378.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT378.Livello = 2
        Me.LabelT378.Location = New System.Drawing.Point(103, 271)
        Me.LabelT378.myB = 0
        Me.LabelT378.myComplemento2 = False
        Me.LabelT378.myDimValue = 1
        Me.LabelT378.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT378.myFloatingPoint = False
        Me.LabelT378.myFormat = "0"
        Me.LabelT378.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT378.myOffset = 0
        Me.LabelT378.myP = 0
        Me.LabelT378.myValue = ""
        Me.LabelT378.Name = "LabelT378"
        Me.LabelT378.Size = New System.Drawing.Size(43, 21)
        Me.LabelT378.TabIndex = 1167
        Me.LabelT378.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT378, "27.31")
        '
        'LabelT379
        '
        Me.LabelT379.BackColor = System.Drawing.Color.White
        Me.LabelT379.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT379.Livello = 2
        Me.LabelT379.Location = New System.Drawing.Point(103, 224)
        Me.LabelT379.myB = 0
        Me.LabelT379.myComplemento2 = False
        Me.LabelT379.myDimValue = 1
        Me.LabelT379.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT379.myFloatingPoint = False
        Me.LabelT379.myFormat = "0"
        Me.LabelT379.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT379.myOffset = 0
        Me.LabelT379.myP = 0
        Me.LabelT379.myValue = ""
        Me.LabelT379.Name = "LabelT379"
        Me.LabelT379.Size = New System.Drawing.Size(43, 21)
        Me.LabelT379.TabIndex = 1166
        Me.LabelT379.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT379, "27.30")
        '
        'LabelT380
        '
        Me.LabelT380.BackColor = System.Drawing.Color.White
        Me.LabelT380.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT380.Livello = 2
        Me.LabelT380.Location = New System.Drawing.Point(103, 177)
        Me.LabelT380.myB = 0
        Me.LabelT380.myComplemento2 = False
        Me.LabelT380.myDimValue = 1
        Me.LabelT380.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT380.myFloatingPoint = False
        Me.LabelT380.myFormat = "0"
        Me.LabelT380.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT380.myOffset = 0
        Me.LabelT380.myP = 0
        Me.LabelT380.myValue = ""
        Me.LabelT380.Name = "LabelT380"
        Me.LabelT380.Size = New System.Drawing.Size(43, 21)
        Me.LabelT380.TabIndex = 1165
        Me.LabelT380.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT380, "27.29")
        '
        'DomainUpDown18
        '
        Me.DomainUpDown18.BackColor = System.Drawing.Color.White
        Me.DomainUpDown18.ForeColor = System.Drawing.Color.Blue
        Me.DomainUpDown18.Items.Add("ON")
        Me.DomainUpDown18.Items.Add("OFF")
        Me.DomainUpDown18.Location = New System.Drawing.Point(214, 412)
        Me.DomainUpDown18.Name = "DomainUpDown18"
        Me.DomainUpDown18.ReadOnly = True
        Me.DomainUpDown18.Size = New System.Drawing.Size(54, 21)
        Me.DomainUpDown18.TabIndex = 1161
        Me.DomainUpDown18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.DomainUpDown18, "10.34")
        '
        'DomainUpDown19
        '
        Me.DomainUpDown19.BackColor = System.Drawing.Color.White
        Me.DomainUpDown19.ForeColor = System.Drawing.Color.Blue
        Me.DomainUpDown19.Items.Add("ON")
        Me.DomainUpDown19.Items.Add("OFF")
        Me.DomainUpDown19.Location = New System.Drawing.Point(214, 365)
        Me.DomainUpDown19.Name = "DomainUpDown19"
        Me.DomainUpDown19.ReadOnly = True
        Me.DomainUpDown19.Size = New System.Drawing.Size(54, 21)
        Me.DomainUpDown19.TabIndex = 1160
        Me.DomainUpDown19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.DomainUpDown19, "10.33")
        '
        'DomainUpDown20
        '
        Me.DomainUpDown20.BackColor = System.Drawing.Color.White
        Me.DomainUpDown20.ForeColor = System.Drawing.Color.Blue
        Me.DomainUpDown20.Items.Add("ON")
        Me.DomainUpDown20.Items.Add("OFF")
        Me.DomainUpDown20.Location = New System.Drawing.Point(214, 318)
        Me.DomainUpDown20.Name = "DomainUpDown20"
        Me.DomainUpDown20.ReadOnly = True
        Me.DomainUpDown20.Size = New System.Drawing.Size(54, 21)
        Me.DomainUpDown20.TabIndex = 1159
        Me.DomainUpDown20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.DomainUpDown20, "10.32")
        '
        'DomainUpDown21
        '
        Me.DomainUpDown21.BackColor = System.Drawing.Color.White
        Me.DomainUpDown21.ForeColor = System.Drawing.Color.Blue
        Me.DomainUpDown21.Items.Add("ON")
        Me.DomainUpDown21.Items.Add("OFF")
        Me.DomainUpDown21.Location = New System.Drawing.Point(214, 271)
        Me.DomainUpDown21.Name = "DomainUpDown21"
        Me.DomainUpDown21.ReadOnly = True
        Me.DomainUpDown21.Size = New System.Drawing.Size(54, 21)
        Me.DomainUpDown21.TabIndex = 1158
        Me.DomainUpDown21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.DomainUpDown21, "10.31")
        '
        'DomainUpDown22
        '
        Me.DomainUpDown22.BackColor = System.Drawing.Color.White
        Me.DomainUpDown22.ForeColor = System.Drawing.Color.Blue
        Me.DomainUpDown22.Items.Add("ON")
        Me.DomainUpDown22.Items.Add("OFF")
        Me.DomainUpDown22.Location = New System.Drawing.Point(214, 224)
        Me.DomainUpDown22.Name = "DomainUpDown22"
        Me.DomainUpDown22.ReadOnly = True
        Me.DomainUpDown22.Size = New System.Drawing.Size(54, 21)
        Me.DomainUpDown22.TabIndex = 1157
        Me.DomainUpDown22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.DomainUpDown22, "10.30")
        '
        'DomainUpDown23
        '
        Me.DomainUpDown23.BackColor = System.Drawing.Color.White
        Me.DomainUpDown23.ForeColor = System.Drawing.Color.Blue
        Me.DomainUpDown23.Items.Add("ON")
        Me.DomainUpDown23.Items.Add("OFF")
        Me.DomainUpDown23.Location = New System.Drawing.Point(214, 177)
        Me.DomainUpDown23.Name = "DomainUpDown23"
        Me.DomainUpDown23.ReadOnly = True
        Me.DomainUpDown23.Size = New System.Drawing.Size(54, 21)
        Me.DomainUpDown23.TabIndex = 1156
        Me.DomainUpDown23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.DomainUpDown23, "10.29")
        '
        'NumericUpDown27
        '
        Me.NumericUpDown27.ForeColor = System.Drawing.Color.Blue
        Me.NumericUpDown27.Location = New System.Drawing.Point(214, 130)
        Me.NumericUpDown27.Name = "NumericUpDown27"
        Me.NumericUpDown27.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown27.TabIndex = 1155
        Me.NumericUpDown27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDown27, "10.28")
        '
        'NumericUpDown37
        '
        Me.NumericUpDown37.ForeColor = System.Drawing.Color.Blue
        Me.NumericUpDown37.Location = New System.Drawing.Point(214, 83)
        Me.NumericUpDown37.Name = "NumericUpDown37"
        Me.NumericUpDown37.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown37.TabIndex = 1154
        Me.NumericUpDown37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDown37, "10.27")
        '
        'NumericUpDown85
        '
        Me.NumericUpDown85.ForeColor = System.Drawing.Color.Blue
        Me.NumericUpDown85.Location = New System.Drawing.Point(214, 36)
        Me.NumericUpDown85.Name = "NumericUpDown85"
        Me.NumericUpDown85.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown85.TabIndex = 1153
        Me.NumericUpDown85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDown85, "10.26")
        '
        'CheckBox2
        '
        Me.CheckBox2.AccessibleName = "19"
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox2.Location = New System.Drawing.Point(199, 133)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 1152
        Me.ToolTipPar.SetToolTip(Me.CheckBox2, "10.28")
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox52
        '
        Me.CheckBox52.AccessibleName = "25"
        Me.CheckBox52.AutoSize = True
        Me.CheckBox52.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox52.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox52.Location = New System.Drawing.Point(198, 415)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox52.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox52.TabIndex = 1142
        Me.ToolTipPar.SetToolTip(Me.CheckBox52, "10.34")
        Me.CheckBox52.UseVisualStyleBackColor = True
        '
        'CheckBox53
        '
        Me.CheckBox53.AccessibleName = "24"
        Me.CheckBox53.AutoSize = True
        Me.CheckBox53.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox53.ForeColor = System.Drawing.Color.Blue
    End Sub
End Class
