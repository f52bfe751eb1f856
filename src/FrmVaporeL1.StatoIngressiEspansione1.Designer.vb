Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form.
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart25()
        '
        'LabelT220
        '
        Me.LabelT220.Size = New System.Drawing.Size(59, 21)
        Me.LabelT220.TabIndex = 984
        Me.LabelT220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT220, "21.22")
        '
        'LabelT219
        '
        Me.LabelT219.BackColor = System.Drawing.Color.White
        Me.LabelT219.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT219.Livello = 2
        Me.LabelT219.Location = New System.Drawing.Point(205, 130)
        Me.LabelT219.myB = 0
        Me.LabelT219.myComplemento2 = True
        Me.LabelT219.myDimValue = 2
        Me.LabelT219.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT219.myFloatingPoint = False
        Me.LabelT219.myFormat = "0.0"
        Me.LabelT219.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT219.myOffset = 0
        Me.LabelT219.myP = 0
        Me.LabelT219.myValue = ""
        Me.LabelT219.Name = "LabelT219"
        Me.LabelT219.Size = New System.Drawing.Size(59, 21)
        Me.LabelT219.TabIndex = 985
        Me.LabelT219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT219, "21.23")
        '
        'LabelT320
        '
        Me.LabelT320.BackColor = System.Drawing.Color.White
        Me.LabelT320.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT320.Livello = 2
        Me.LabelT320.Location = New System.Drawing.Point(205, 418)
        Me.LabelT320.myB = 0
        Me.LabelT320.myComplemento2 = True
        Me.LabelT320.myDimValue = 2
        Me.LabelT320.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT320.myFloatingPoint = False
        Me.LabelT320.myFormat = "0.0"
        Me.LabelT320.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT320.myOffset = 0
        Me.LabelT320.myP = 0
        Me.LabelT320.myValue = ""
        Me.LabelT320.Name = "LabelT320"
        Me.LabelT320.Size = New System.Drawing.Size(59, 21)
        Me.LabelT320.TabIndex = 1002
        Me.LabelT320.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT320, "21.32")
        '
        'LabelT218
        '
        Me.LabelT218.BackColor = System.Drawing.Color.White
        Me.LabelT218.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT218.Livello = 2
        Me.LabelT218.Location = New System.Drawing.Point(205, 162)
        Me.LabelT218.myB = 0
        Me.LabelT218.myComplemento2 = True
        Me.LabelT218.myDimValue = 2
        Me.LabelT218.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT218.myFloatingPoint = False
        Me.LabelT218.myFormat = "0.0"
        Me.LabelT218.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT218.myOffset = 0
        Me.LabelT218.myP = 0
        Me.LabelT218.myValue = ""
        Me.LabelT218.Name = "LabelT218"
        Me.LabelT218.Size = New System.Drawing.Size(59, 21)
        Me.LabelT218.TabIndex = 986
        Me.LabelT218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT218, "21.24")
        '
        'LabelT321
        '
        Me.LabelT321.BackColor = System.Drawing.Color.White
        Me.LabelT321.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT321.Livello = 2
        Me.LabelT321.Location = New System.Drawing.Point(205, 386)
        Me.LabelT321.myB = 0
        Me.LabelT321.myComplemento2 = True
        Me.LabelT321.myDimValue = 2
        Me.LabelT321.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT321.myFloatingPoint = False
        Me.LabelT321.myFormat = "0.0"
        Me.LabelT321.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT321.myOffset = 0
        Me.LabelT321.myP = 0
        Me.LabelT321.myValue = ""
        Me.LabelT321.Name = "LabelT321"
        Me.LabelT321.Size = New System.Drawing.Size(59, 21)
        Me.LabelT321.TabIndex = 1001
        Me.LabelT321.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT321, "21.31")
        '
        'LabelT327
        '
        Me.LabelT327.BackColor = System.Drawing.Color.White
        Me.LabelT327.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT327.Livello = 2
        Me.LabelT327.Location = New System.Drawing.Point(205, 194)
        Me.LabelT327.myB = 0
        Me.LabelT327.myComplemento2 = True
        Me.LabelT327.myDimValue = 2
        Me.LabelT327.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT327.myFloatingPoint = False
        Me.LabelT327.myFormat = "0.0"
        Me.LabelT327.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT327.myOffset = 0
        Me.LabelT327.myP = 0
        Me.LabelT327.myValue = ""
        Me.LabelT327.Name = "LabelT327"
        Me.LabelT327.Size = New System.Drawing.Size(59, 21)
        Me.LabelT327.TabIndex = 995
        Me.LabelT327.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT327, "21.25")
        '
        'LabelT322
        '
        Me.LabelT322.BackColor = System.Drawing.Color.White
        Me.LabelT322.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT322.Livello = 2
        Me.LabelT322.Location = New System.Drawing.Point(205, 354)
        Me.LabelT322.myB = 0
        Me.LabelT322.myComplemento2 = True
        Me.LabelT322.myDimValue = 2
        Me.LabelT322.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT322.myFloatingPoint = False
        Me.LabelT322.myFormat = "0.0"
        Me.LabelT322.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT322.myOffset = 0
        Me.LabelT322.myP = 0
        Me.LabelT322.myValue = ""
        Me.LabelT322.Name = "LabelT322"
        Me.LabelT322.Size = New System.Drawing.Size(59, 21)
        Me.LabelT322.TabIndex = 1000
        Me.LabelT322.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT322, "21.30")
        '
        'LabelT326
        '
        Me.LabelT326.BackColor = System.Drawing.Color.White
        Me.LabelT326.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT326.Livello = 2
        Me.LabelT326.Location = New System.Drawing.Point(205, 226)
        Me.LabelT326.myB = 0
        Me.LabelT326.myComplemento2 = True
        Me.LabelT326.myDimValue = 2
        Me.LabelT326.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT326.myFloatingPoint = False
        Me.LabelT326.myFormat = "0.0"
        Me.LabelT326.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT326.myOffset = 0
        Me.LabelT326.myP = 0
        Me.LabelT326.myValue = ""
        Me.LabelT326.Name = "LabelT326"
        Me.LabelT326.Size = New System.Drawing.Size(59, 21)
        Me.LabelT326.TabIndex = 996
        Me.LabelT326.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT326, "21.26")
        '
        'LabelT323
        '
        Me.LabelT323.BackColor = System.Drawing.Color.White
        Me.LabelT323.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT323.Livello = 2
        Me.LabelT323.Location = New System.Drawing.Point(205, 322)
        Me.LabelT323.myB = 0
        Me.LabelT323.myComplemento2 = True
        Me.LabelT323.myDimValue = 2
        Me.LabelT323.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT323.myFloatingPoint = False
        Me.LabelT323.myFormat = "0.0"
        Me.LabelT323.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT323.myOffset = 0
        Me.LabelT323.myP = 0
        Me.LabelT323.myValue = ""
        Me.LabelT323.Name = "LabelT323"
        Me.LabelT323.Size = New System.Drawing.Size(59, 21)
        Me.LabelT323.TabIndex = 999
        Me.LabelT323.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT323, "21.29")
        '
        'LabelT325
        '
        Me.LabelT325.BackColor = System.Drawing.Color.White
        Me.LabelT325.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT325.Livello = 2
        Me.LabelT325.Location = New System.Drawing.Point(205, 258)
        Me.LabelT325.myB = 0
        Me.LabelT325.myComplemento2 = True
        Me.LabelT325.myDimValue = 2
        Me.LabelT325.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT325.myFloatingPoint = False
        Me.LabelT325.myFormat = "0.0"
        Me.LabelT325.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT325.myOffset = 0
        Me.LabelT325.myP = 0
        Me.LabelT325.myValue = ""
        Me.LabelT325.Name = "LabelT325"
        Me.LabelT325.Size = New System.Drawing.Size(59, 21)
        Me.LabelT325.TabIndex = 997
        Me.LabelT325.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT325, "21.27")
        '
        'LabelT324
        '
        Me.LabelT324.BackColor = System.Drawing.Color.White
        Me.LabelT324.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT324.Livello = 2
        Me.LabelT324.Location = New System.Drawing.Point(205, 290)
        Me.LabelT324.myB = 0
        Me.LabelT324.myComplemento2 = True
        Me.LabelT324.myDimValue = 2
        Me.LabelT324.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT324.myFloatingPoint = False
        Me.LabelT324.myFormat = "0.0"
        Me.LabelT324.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT324.myOffset = 0
        Me.LabelT324.myP = 0
        Me.LabelT324.myValue = ""
        Me.LabelT324.Name = "LabelT324"
        Me.LabelT324.Size = New System.Drawing.Size(59, 21)
        Me.LabelT324.TabIndex = 998
        Me.LabelT324.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT324, "21.28")
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.LabelT611)
        Me.GroupBox20.Controls.Add(Me.LabelT596)
        Me.GroupBox20.Controls.Add(Me.LabelT595)
        Me.GroupBox20.Controls.Add(Me.LabelT594)
        Me.GroupBox20.Controls.Add(Me.LabelT593)
        Me.GroupBox20.Controls.Add(Me.LabelT592)
        Me.GroupBox20.Controls.Add(Me.LabelT591)
        Me.GroupBox20.Controls.Add(Me.LabelT494)
        Me.GroupBox20.Controls.Add(Me.Label447)
        Me.GroupBox20.Controls.Add(Me.Label449)
        Me.GroupBox20.Controls.Add(Me.LabelT386)
        Me.GroupBox20.Controls.Add(Me.LabelT387)
        Me.GroupBox20.Controls.Add(Me.LabelT388)
        Me.GroupBox20.Controls.Add(Me.LabelT389)
        Me.GroupBox20.Controls.Add(Me.LabelT385)
        Me.GroupBox20.Controls.Add(Me.Label759)
        Me.GroupBox20.Controls.Add(Me.Label760)
        Me.GroupBox20.Controls.Add(Me.Label761)
        Me.GroupBox20.Controls.Add(Me.Label762)
        Me.GroupBox20.Controls.Add(Me.Label763)
        Me.GroupBox20.Controls.Add(Me.Label764)
        Me.GroupBox20.Controls.Add(Me.Label765)
        Me.GroupBox20.Controls.Add(Me.Label766)
        Me.GroupBox20.Controls.Add(Me.Label767)
        Me.GroupBox20.Controls.Add(Me.Label768)
        Me.GroupBox20.Controls.Add(Me.Label769)
        Me.GroupBox20.Controls.Add(Me.Label770)
        Me.GroupBox20.Controls.Add(Me.Label771)
        Me.GroupBox20.Controls.Add(Me.LabelT211)
        Me.GroupBox20.Controls.Add(Me.LabelT210)
        Me.GroupBox20.Controls.Add(Me.LabelT209)
        Me.GroupBox20.Controls.Add(Me.LabelT208)
        Me.GroupBox20.Controls.Add(Me.LabelT207)
        Me.GroupBox20.Controls.Add(Me.LabelT206)
        Me.GroupBox20.Controls.Add(Me.LabelT205)
        Me.GroupBox20.Controls.Add(Me.LabelT204)
        Me.GroupBox20.Controls.Add(Me.LabelT203)
        Me.GroupBox20.Controls.Add(Me.LabelT202)
        Me.GroupBox20.Controls.Add(Me.LabelT201)
        Me.GroupBox20.Controls.Add(Me.LabelT200)
        Me.GroupBox20.Controls.Add(Me.LabelT199)
        Me.GroupBox20.Location = New System.Drawing.Point(289, 15)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(274, 460)
        Me.GroupBox20.TabIndex = 1080
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Tag = "33"
        Me.GroupBox20.Text = "ESPANSIONE 1"
        '
        'LabelT611
        '
        Me.LabelT611.BackColor = System.Drawing.Color.White
        Me.LabelT611.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelT611.Livello = 2
        Me.LabelT611.Location = New System.Drawing.Point(69, 34)
        Me.LabelT611.myB = 0
        Me.LabelT611.myComplemento2 = False
        Me.LabelT611.myDimValue = 2
        Me.LabelT611.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT611.myFloatingPoint = False
        Me.LabelT611.myFormat = "0.0"
        Me.LabelT611.myItemsCP = Nothing
        Me.LabelT611.myOffset = 0
        Me.LabelT611.myP = 0
        Me.LabelT611.myValue = ""
        Me.LabelT611.Name = "LabelT611"
        Me.LabelT611.Size = New System.Drawing.Size(59, 21)
        Me.LabelT611.TabIndex = 1127
        Me.LabelT611.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT611, "02.54")
        '
        'LabelT596
        '
        Me.LabelT596.BackColor = System.Drawing.Color.White
        Me.LabelT596.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelT596.Livello = 2
        Me.LabelT596.Location = New System.Drawing.Point(111, 98)
        Me.LabelT596.myB = 0
        Me.LabelT596.myComplemento2 = False
        Me.LabelT596.myDimValue = 2
        Me.LabelT596.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT596.myFloatingPoint = False
        Me.LabelT596.myFormat = "0"
        Me.LabelT596.myItemsCP = Nothing
        Me.LabelT596.myOffset = 0
        Me.LabelT596.myP = 0
        Me.LabelT596.myValue = ""
        Me.LabelT596.Name = "LabelT596"
        Me.LabelT596.Size = New System.Drawing.Size(59, 21)
        Me.LabelT596.TabIndex = 1126
        Me.LabelT596.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT596, "11.40")
        '
        'LabelT595
        '
        Me.LabelT595.BackColor = System.Drawing.Color.White
        Me.LabelT595.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelT595.Livello = 2
        Me.LabelT595.Location = New System.Drawing.Point(121, 98)
        Me.LabelT595.myB = 0
        Me.LabelT595.myComplemento2 = False
        Me.LabelT595.myDimValue = 2
        Me.LabelT595.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT595.myFloatingPoint = False
        Me.LabelT595.myFormat = "0"
        Me.LabelT595.myItemsCP = Nothing
        Me.LabelT595.myOffset = 0
        Me.LabelT595.myP = 0
        Me.LabelT595.myValue = ""
        Me.LabelT595.Name = "LabelT595"
        Me.LabelT595.Size = New System.Drawing.Size(59, 21)
        Me.LabelT595.TabIndex = 1125
        Me.LabelT595.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT595, "11.38")
        '
        'LabelT594
        '
        Me.LabelT594.BackColor = System.Drawing.Color.White
        Me.LabelT594.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelT594.Livello = 2
        Me.LabelT594.Location = New System.Drawing.Point(111, 66)
        Me.LabelT594.myB = 0
        Me.LabelT594.myComplemento2 = False
        Me.LabelT594.myDimValue = 2
        Me.LabelT594.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT594.myFloatingPoint = False
        Me.LabelT594.myFormat = "0"
        Me.LabelT594.myItemsCP = Nothing
        Me.LabelT594.myOffset = 0
        Me.LabelT594.myP = 0
        Me.LabelT594.myValue = ""
        Me.LabelT594.Name = "LabelT594"
        Me.LabelT594.Size = New System.Drawing.Size(59, 21)
        Me.LabelT594.TabIndex = 1124
        Me.LabelT594.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT594, "11.40")
        '
        'LabelT593
        '
        Me.LabelT593.BackColor = System.Drawing.Color.White
        Me.LabelT593.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelT593.Livello = 2
        Me.LabelT593.Location = New System.Drawing.Point(121, 66)
        Me.LabelT593.myB = 0
        Me.LabelT593.myComplemento2 = False
        Me.LabelT593.myDimValue = 2
        Me.LabelT593.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT593.myFloatingPoint = False
        Me.LabelT593.myFormat = "0"
        Me.LabelT593.myItemsCP = Nothing
        Me.LabelT593.myOffset = 0
        Me.LabelT593.myP = 0
        Me.LabelT593.myValue = ""
        Me.LabelT593.Name = "LabelT593"
        Me.LabelT593.Size = New System.Drawing.Size(59, 21)
        Me.LabelT593.TabIndex = 1123
        Me.LabelT593.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT593, "11.38")
        '
        'LabelT592
        '
        Me.LabelT592.BackColor = System.Drawing.Color.White
        Me.LabelT592.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelT592.Livello = 2
        Me.LabelT592.Location = New System.Drawing.Point(79, 34)
        Me.LabelT592.myB = 0
        Me.LabelT592.myComplemento2 = False
        Me.LabelT592.myDimValue = 2
        Me.LabelT592.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT592.myFloatingPoint = False
        Me.LabelT592.myFormat = "0"
        Me.LabelT592.myItemsCP = Nothing
        Me.LabelT592.myOffset = 0
        Me.LabelT592.myP = 0
        Me.LabelT592.myValue = ""
        Me.LabelT592.Name = "LabelT592"
        Me.LabelT592.Size = New System.Drawing.Size(59, 21)
        Me.LabelT592.TabIndex = 1122
        Me.LabelT592.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT592, "11.40")
        '
        'LabelT591
        '
        Me.LabelT591.BackColor = System.Drawing.Color.White
        Me.LabelT591.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelT591.Livello = 2
        Me.LabelT591.Location = New System.Drawing.Point(90, 34)
        Me.LabelT591.myB = 0
        Me.LabelT591.myComplemento2 = False
        Me.LabelT591.myDimValue = 2
        Me.LabelT591.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT591.myFloatingPoint = False
        Me.LabelT591.myFormat = "0"
        Me.LabelT591.myItemsCP = Nothing
        Me.LabelT591.myOffset = 0
        Me.LabelT591.myP = 0
        Me.LabelT591.myValue = ""
        Me.LabelT591.Name = "LabelT591"
        Me.LabelT591.Size = New System.Drawing.Size(59, 21)
        Me.LabelT591.TabIndex = 1121
        Me.LabelT591.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT591, "11.38")
        '
        'LabelT494
        '
        Me.LabelT494.BackColor = System.Drawing.Color.White
        Me.LabelT494.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelT494.Livello = 2
        Me.LabelT494.Location = New System.Drawing.Point(100, 34)
        Me.LabelT494.myB = 0
        Me.LabelT494.myComplemento2 = False
        Me.LabelT494.myDimValue = 1
        Me.LabelT494.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT494.myFloatingPoint = False
        Me.LabelT494.myFormat = "0.0"
        Me.LabelT494.myItemsCP = Nothing
        Me.LabelT494.myOffset = 0
        Me.LabelT494.myP = 0
        Me.LabelT494.myValue = ""
        Me.LabelT494.Name = "LabelT494"
        Me.LabelT494.Size = New System.Drawing.Size(59, 21)
        Me.LabelT494.TabIndex = 1097
        Me.LabelT494.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT494, "11.19")
        '
        'Label447
        '
        Me.Label447.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label447.Location = New System.Drawing.Point(143, 16)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(61, 15)
        Me.Label447.TabIndex = 1096
        Me.Label447.Tag = "587"
        Me.Label447.Text = "VALORE"
        Me.Label447.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label449
        '
        Me.Label449.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label449.Location = New System.Drawing.Point(203, 16)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(61, 15)
        Me.Label449.TabIndex = 1095
        Me.Label449.Tag = "588"
        Me.Label449.Text = "SEGNALE"
        Me.Label449.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelT386
        '
        Me.LabelT386.BackColor = System.Drawing.Color.White
        Me.LabelT386.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelT386.Livello = 2
        Me.LabelT386.Location = New System.Drawing.Point(111, 34)
        Me.LabelT386.myB = 0
        Me.LabelT386.myComplemento2 = False
        Me.LabelT386.myDimValue = 1
        Me.LabelT386.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT386.myFloatingPoint = False
        Me.LabelT386.myFormat = "0.0"
        Me.LabelT386.myItemsCP = Nothing
        Me.LabelT386.myOffset = 0
        Me.LabelT386.myP = 0
        Me.LabelT386.myValue = ""
        Me.LabelT386.Name = "LabelT386"
        Me.LabelT386.Size = New System.Drawing.Size(59, 21)
        Me.LabelT386.TabIndex = 1094
        Me.LabelT386.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT386, "11.17")
        '
        'LabelT387
        '
        Me.LabelT387.BackColor = System.Drawing.Color.White
        Me.LabelT387.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelT387.Livello = 2
        Me.LabelT387.Location = New System.Drawing.Point(121, 34)
        Me.LabelT387.myB = 0
        Me.LabelT387.myComplemento2 = False
        Me.LabelT387.myDimValue = 1
        Me.LabelT387.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT387.myFloatingPoint = False
        Me.LabelT387.myFormat = "0"
        Me.LabelT387.myItemsCP = Nothing
        Me.LabelT387.myOffset = 0
        Me.LabelT387.myP = 0
        Me.LabelT387.myValue = ""
        Me.LabelT387.Name = "LabelT387"
        Me.LabelT387.Size = New System.Drawing.Size(59, 21)
        Me.LabelT387.TabIndex = 1093
        Me.LabelT387.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT387, "11.06")
        '
        'LabelT388
        '
        Me.LabelT388.BackColor = System.Drawing.Color.White
        Me.LabelT388.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT388.Livello = 2
        Me.LabelT388.Location = New System.Drawing.Point(145, 98)
        Me.LabelT388.myB = 0
        Me.LabelT388.myComplemento2 = True
        Me.LabelT388.myDimValue = 2
        Me.LabelT388.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT388.myFloatingPoint = False
        Me.LabelT388.myFormat = "0"
        Me.LabelT388.myItemsCP = Nothing
        Me.LabelT388.myOffset = 0
        Me.LabelT388.myP = 0
        Me.LabelT388.myValue = ""
        Me.LabelT388.Name = "LabelT388"
        Me.LabelT388.Size = New System.Drawing.Size(59, 21)
        Me.LabelT388.TabIndex = 1092
        Me.LabelT388.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT388, "11.09")
        '
        'LabelT389
        '
        Me.LabelT389.BackColor = System.Drawing.Color.White
        Me.LabelT389.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT389.Livello = 2
        Me.LabelT389.Location = New System.Drawing.Point(145, 66)
        Me.LabelT389.myB = 0
        Me.LabelT389.myComplemento2 = False
        Me.LabelT389.myDimValue = 1
        Me.LabelT389.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT389.myFloatingPoint = False
        Me.LabelT389.myFormat = "0"
        Me.LabelT389.myItemsCP = Nothing
        Me.LabelT389.myOffset = 0
        Me.LabelT389.myP = 0
        Me.LabelT389.myValue = ""
        Me.LabelT389.Name = "LabelT389"
        Me.LabelT389.Size = New System.Drawing.Size(59, 21)
        Me.LabelT389.TabIndex = 1091
        Me.LabelT389.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT389, "11.07")
        '
        'LabelT385
        '
        Me.LabelT385.BackColor = System.Drawing.Color.White
        Me.LabelT385.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT385.Livello = 2
        Me.LabelT385.Location = New System.Drawing.Point(145, 34)
        Me.LabelT385.myB = 0
        Me.LabelT385.myComplemento2 = False
        Me.LabelT385.myDimValue = 1
        Me.LabelT385.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT385.myFloatingPoint = False
        Me.LabelT385.myFormat = "0.0"
        Me.LabelT385.myItemsCP = Nothing
        Me.LabelT385.myOffset = 0
        Me.LabelT385.myP = 0
        Me.LabelT385.myValue = ""
        Me.LabelT385.Name = "LabelT385"
        Me.LabelT385.Size = New System.Drawing.Size(59, 21)
        Me.LabelT385.TabIndex = 1090
        Me.LabelT385.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT385, "11.27")
        '
        'Label759
        '
        Me.Label759.AutoEllipsis = True
        Me.Label759.BackColor = System.Drawing.Color.Lavender
        Me.Label759.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label759.ForeColor = System.Drawing.Color.Black
        Me.Label759.Location = New System.Drawing.Point(10, 414)
        Me.Label759.Name = "Label759"
        Me.Label759.Size = New System.Drawing.Size(194, 29)
        Me.Label759.TabIndex = 1087
        Me.Label759.Tag = ""
        Me.Label759.Text = "PT10"
        Me.Label759.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label759, "21.19")
        '
        'Label760
        '
        Me.Label760.AutoEllipsis = True
        Me.Label760.BackColor = System.Drawing.Color.Lavender
        Me.Label760.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label760.ForeColor = System.Drawing.Color.Black
        Me.Label760.Location = New System.Drawing.Point(10, 382)
        Me.Label760.Name = "Label760"
        Me.Label760.Size = New System.Drawing.Size(194, 29)
        Me.Label760.TabIndex = 1085
        Me.Label760.Tag = ""
        Me.Label760.Text = "PT9"
        Me.Label760.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label760, "21.18")
        '
        'Label761
        '
        Me.Label761.AutoEllipsis = True
        Me.Label761.BackColor = System.Drawing.Color.Lavender
        Me.Label761.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label761.ForeColor = System.Drawing.Color.Black
        Me.Label761.Location = New System.Drawing.Point(10, 350)
        Me.Label761.Name = "Label761"
        Me.Label761.Size = New System.Drawing.Size(194, 29)
        Me.Label761.TabIndex = 1083
        Me.Label761.Tag = ""
        Me.Label761.Text = "PT8"
        Me.Label761.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label761, "21.17")
        '
        'Label762
        '
        Me.Label762.AutoEllipsis = True
        Me.Label762.BackColor = System.Drawing.Color.Lavender
        Me.Label762.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label762.ForeColor = System.Drawing.Color.Black
        Me.Label762.Location = New System.Drawing.Point(10, 318)
        Me.Label762.Name = "Label762"
        Me.Label762.Size = New System.Drawing.Size(194, 29)
        Me.Label762.TabIndex = 1081
        Me.Label762.Tag = ""
        Me.Label762.Text = "PT7"
        Me.Label762.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label762, "21.16")
        '
        'Label763
        '
        Me.Label763.AutoEllipsis = True
        Me.Label763.BackColor = System.Drawing.Color.Lavender
        Me.Label763.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label763.ForeColor = System.Drawing.Color.Black
        Me.Label763.Location = New System.Drawing.Point(10, 286)
        Me.Label763.Name = "Label763"
        Me.Label763.Size = New System.Drawing.Size(194, 29)
        Me.Label763.TabIndex = 1079
        Me.Label763.Tag = ""
        Me.Label763.Text = "PT6"
        Me.Label763.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label763, "21.15")
        '
        'Label764
        '
        Me.Label764.AutoEllipsis = True
        Me.Label764.BackColor = System.Drawing.Color.Lavender
        Me.Label764.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label764.ForeColor = System.Drawing.Color.Black
        Me.Label764.Location = New System.Drawing.Point(10, 254)
        Me.Label764.Name = "Label764"
        Me.Label764.Size = New System.Drawing.Size(194, 29)
        Me.Label764.TabIndex = 1077
        Me.Label764.Tag = ""
        Me.Label764.Text = "PT5"
        Me.Label764.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label764, "21.14")
        '
        'Label765
        '
        Me.Label765.AutoEllipsis = True
        Me.Label765.BackColor = System.Drawing.Color.Lavender
        Me.Label765.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label765.ForeColor = System.Drawing.Color.Black
        Me.Label765.Location = New System.Drawing.Point(10, 222)
        Me.Label765.Name = "Label765"
        Me.Label765.Size = New System.Drawing.Size(194, 29)
        Me.Label765.TabIndex = 1075
        Me.Label765.Tag = ""
        Me.Label765.Text = "PT4"
        Me.Label765.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label765, "21.13")
        '
        'Label766
        '
        Me.Label766.AutoEllipsis = True
        Me.Label766.BackColor = System.Drawing.Color.Lavender
        Me.Label766.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label766.ForeColor = System.Drawing.Color.Black
        Me.Label766.Location = New System.Drawing.Point(10, 30)
        Me.Label766.Name = "Label766"
        Me.Label766.Size = New System.Drawing.Size(134, 29)
        Me.Label766.TabIndex = 916
        Me.Label766.Tag = ""
        Me.Label766.Text = "IC1"
        Me.Label766.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label766, "21.07")
        '
        'Label767
        '
        Me.Label767.AutoEllipsis = True
        Me.Label767.BackColor = System.Drawing.Color.Lavender
        Me.Label767.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label767.ForeColor = System.Drawing.Color.Black
        Me.Label767.Location = New System.Drawing.Point(10, 190)
        Me.Label767.Name = "Label767"
        Me.Label767.Size = New System.Drawing.Size(194, 29)
        Me.Label767.TabIndex = 1073
        Me.Label767.Tag = ""
        Me.Label767.Text = "PT3"
        Me.Label767.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label767, "21.12")
        '
        'Label768
        '
        Me.Label768.AutoEllipsis = True
        Me.Label768.BackColor = System.Drawing.Color.Lavender
        Me.Label768.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label768.ForeColor = System.Drawing.Color.Black
        Me.Label768.Location = New System.Drawing.Point(10, 62)
        Me.Label768.Name = "Label768"
        Me.Label768.Size = New System.Drawing.Size(134, 29)
        Me.Label768.TabIndex = 1065
        Me.Label768.Tag = ""
        Me.Label768.Text = "IC2"
        Me.Label768.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label768, "21.08")
        '
        'Label769
        '
        Me.Label769.AutoEllipsis = True
        Me.Label769.BackColor = System.Drawing.Color.Lavender
        Me.Label769.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label769.ForeColor = System.Drawing.Color.Black
        Me.Label769.Location = New System.Drawing.Point(10, 158)
        Me.Label769.Name = "Label769"
        Me.Label769.Size = New System.Drawing.Size(194, 29)
        Me.Label769.TabIndex = 1071
        Me.Label769.Tag = ""
        Me.Label769.Text = "PT2"
        Me.Label769.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label769, "21.11")
        '
        'Label770
        '
        Me.Label770.AutoEllipsis = True
        Me.Label770.BackColor = System.Drawing.Color.Lavender
        Me.Label770.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label770.ForeColor = System.Drawing.Color.Black
        Me.Label770.Location = New System.Drawing.Point(10, 94)
        Me.Label770.Name = "Label770"
        Me.Label770.Size = New System.Drawing.Size(134, 29)
        Me.Label770.TabIndex = 1067
        Me.Label770.Tag = ""
        Me.Label770.Text = "IC3"
        Me.Label770.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label770, "21.09")
        '
        'Label771
        '
        Me.Label771.AutoEllipsis = True
        Me.Label771.BackColor = System.Drawing.Color.Lavender
        Me.Label771.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label771.ForeColor = System.Drawing.Color.Black
        Me.Label771.Location = New System.Drawing.Point(10, 126)
        Me.Label771.Name = "Label771"
        Me.Label771.Size = New System.Drawing.Size(194, 29)
        Me.Label771.TabIndex = 1069
        Me.Label771.Tag = ""
        Me.Label771.Text = "PT1"
        Me.Label771.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label771, "21.10")
        '
        'LabelT211
        '
        Me.LabelT211.BackColor = System.Drawing.Color.White
        Me.LabelT211.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT211.Livello = 2
        Me.LabelT211.Location = New System.Drawing.Point(205, 34)
        Me.LabelT211.myB = 0
        Me.LabelT211.myComplemento2 = True
        Me.LabelT211.myDimValue = 1
        Me.LabelT211.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT211.myFloatingPoint = False
        Me.LabelT211.myFormat = "0"
        Me.LabelT211.myItemsCP = New String(-1) {}
        Me.LabelT211.myOffset = 0
        Me.LabelT211.myP = 0
        Me.LabelT211.myValue = ""
        Me.LabelT211.Name = "LabelT211"
        Me.LabelT211.Size = New System.Drawing.Size(59, 21)
        Me.LabelT211.TabIndex = 969
        Me.LabelT211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT211, "21.07")
        '
        'LabelT210
        '
        Me.LabelT210.BackColor = System.Drawing.Color.White
        Me.LabelT210.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT210.Livello = 2
        Me.LabelT210.Location = New System.Drawing.Point(205, 66)
        Me.LabelT210.myB = 0
        Me.LabelT210.myComplemento2 = True
        Me.LabelT210.myDimValue = 1
        Me.LabelT210.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT210.myFloatingPoint = False
        Me.LabelT210.myFormat = "0"
        Me.LabelT210.myItemsCP = New String(-1) {}
        Me.LabelT210.myOffset = 0
        Me.LabelT210.myP = 0
        Me.LabelT210.myValue = ""
        Me.LabelT210.Name = "LabelT210"
        Me.LabelT210.Size = New System.Drawing.Size(59, 21)
        Me.LabelT210.TabIndex = 970
        Me.LabelT210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT210, "21.08")
        '
        'LabelT209
        '
        Me.LabelT209.BackColor = System.Drawing.Color.White
        Me.LabelT209.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT209.Livello = 2
        Me.LabelT209.Location = New System.Drawing.Point(205, 98)
        Me.LabelT209.myB = 0
        Me.LabelT209.myComplemento2 = True
        Me.LabelT209.myDimValue = 1
        Me.LabelT209.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT209.myFloatingPoint = False
        Me.LabelT209.myFormat = "0"
        Me.LabelT209.myItemsCP = New String(-1) {}
        Me.LabelT209.myOffset = 0
        Me.LabelT209.myP = 0
        Me.LabelT209.myValue = ""
        Me.LabelT209.Name = "LabelT209"
        Me.LabelT209.Size = New System.Drawing.Size(59, 21)
        Me.LabelT209.TabIndex = 971
        Me.LabelT209.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT209, "21.09")
        '
        'LabelT208
        '
        Me.LabelT208.BackColor = System.Drawing.Color.White
        Me.LabelT208.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT208.Livello = 2
        Me.LabelT208.Location = New System.Drawing.Point(205, 130)
        Me.LabelT208.myB = 0
        Me.LabelT208.myComplemento2 = True
        Me.LabelT208.myDimValue = 2
        Me.LabelT208.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT208.myFloatingPoint = False
        Me.LabelT208.myFormat = "0.0"
        Me.LabelT208.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT208.myOffset = 0
        Me.LabelT208.myP = 0
        Me.LabelT208.myValue = ""
        Me.LabelT208.Name = "LabelT208"
        Me.LabelT208.Size = New System.Drawing.Size(59, 21)
        Me.LabelT208.TabIndex = 972
        Me.LabelT208.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT208, "21.10")
        '
        'LabelT207
        '
        Me.LabelT207.BackColor = System.Drawing.Color.White
        Me.LabelT207.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT207.Livello = 2
        Me.LabelT207.Location = New System.Drawing.Point(205, 162)
        Me.LabelT207.myB = 0
        Me.LabelT207.myComplemento2 = True
        Me.LabelT207.myDimValue = 2
        Me.LabelT207.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT207.myFloatingPoint = False
        Me.LabelT207.myFormat = "0.0"
        Me.LabelT207.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT207.myOffset = 0
        Me.LabelT207.myP = 0
        Me.LabelT207.myValue = ""
        Me.LabelT207.Name = "LabelT207"
        Me.LabelT207.Size = New System.Drawing.Size(59, 21)
        Me.LabelT207.TabIndex = 973
        Me.LabelT207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT207, "21.11")
        '
        'LabelT206
        '
        Me.LabelT206.BackColor = System.Drawing.Color.White
        Me.LabelT206.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT206.Livello = 2
        Me.LabelT206.Location = New System.Drawing.Point(205, 194)
        Me.LabelT206.myB = 0
        Me.LabelT206.myComplemento2 = True
        Me.LabelT206.myDimValue = 2
        Me.LabelT206.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT206.myFloatingPoint = False
        Me.LabelT206.myFormat = "0.0"
        Me.LabelT206.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT206.myOffset = 0
        Me.LabelT206.myP = 0
        Me.LabelT206.myValue = ""
        Me.LabelT206.Name = "LabelT206"
        Me.LabelT206.Size = New System.Drawing.Size(59, 21)
        Me.LabelT206.TabIndex = 974
        Me.LabelT206.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT206, "21.12")
        '
        'LabelT205
        '
        Me.LabelT205.BackColor = System.Drawing.Color.White
        Me.LabelT205.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT205.Livello = 2
        Me.LabelT205.Location = New System.Drawing.Point(205, 226)
        Me.LabelT205.myB = 0
        Me.LabelT205.myComplemento2 = True
        Me.LabelT205.myDimValue = 2
        Me.LabelT205.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT205.myFloatingPoint = False
        Me.LabelT205.myFormat = "0.0"
        Me.LabelT205.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT205.myOffset = 0
        Me.LabelT205.myP = 0
        Me.LabelT205.myValue = ""
        Me.LabelT205.Name = "LabelT205"
        Me.LabelT205.Size = New System.Drawing.Size(59, 21)
        Me.LabelT205.TabIndex = 975
        Me.LabelT205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT205, "21.13")
        '
        'LabelT204
        '
        Me.LabelT204.BackColor = System.Drawing.Color.White
        Me.LabelT204.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT204.Livello = 2
        Me.LabelT204.Location = New System.Drawing.Point(205, 258)
        Me.LabelT204.myB = 0
        Me.LabelT204.myComplemento2 = True
        Me.LabelT204.myDimValue = 2
        Me.LabelT204.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT204.myFloatingPoint = False
        Me.LabelT204.myFormat = "0.0"
        Me.LabelT204.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT204.myOffset = 0
        Me.LabelT204.myP = 0
        Me.LabelT204.myValue = ""
        Me.LabelT204.Name = "LabelT204"
        Me.LabelT204.Size = New System.Drawing.Size(59, 21)
        Me.LabelT204.TabIndex = 976
        Me.LabelT204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT204, "21.14")
        '
        'LabelT203
        '
        Me.LabelT203.BackColor = System.Drawing.Color.White
        Me.LabelT203.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT203.Livello = 2
        Me.LabelT203.Location = New System.Drawing.Point(205, 290)
        Me.LabelT203.myB = 0
        Me.LabelT203.myComplemento2 = True
        Me.LabelT203.myDimValue = 2
        Me.LabelT203.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT203.myFloatingPoint = False
        Me.LabelT203.myFormat = "0.0"
        Me.LabelT203.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT203.myOffset = 0
        Me.LabelT203.myP = 0
        Me.LabelT203.myValue = ""
        Me.LabelT203.Name = "LabelT203"
        Me.LabelT203.Size = New System.Drawing.Size(59, 21)
        Me.LabelT203.TabIndex = 977
        Me.LabelT203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT203, "21.15")
        '
        'LabelT202
        '
        Me.LabelT202.BackColor = System.Drawing.Color.White
        Me.LabelT202.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT202.Livello = 2
        Me.LabelT202.Location = New System.Drawing.Point(205, 322)
        Me.LabelT202.myB = 0
        Me.LabelT202.myComplemento2 = True
        Me.LabelT202.myDimValue = 2
        Me.LabelT202.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT202.myFloatingPoint = False
        Me.LabelT202.myFormat = "0.0"
        Me.LabelT202.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT202.myOffset = 0
        Me.LabelT202.myP = 0
        Me.LabelT202.myValue = ""
        Me.LabelT202.Name = "LabelT202"
        Me.LabelT202.Size = New System.Drawing.Size(59, 21)
        Me.LabelT202.TabIndex = 978
        Me.LabelT202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT202, "21.16")
        '
        'LabelT201
        '
        Me.LabelT201.BackColor = System.Drawing.Color.White
        Me.LabelT201.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT201.Livello = 2
        Me.LabelT201.Location = New System.Drawing.Point(205, 354)
        Me.LabelT201.myB = 0
        Me.LabelT201.myComplemento2 = True
        Me.LabelT201.myDimValue = 2
        Me.LabelT201.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT201.myFloatingPoint = False
        Me.LabelT201.myFormat = "0.0"
        Me.LabelT201.myItemsCP = New String() {"65486=OPEN", "3000=CLOSED", "32765=OPEN", "32766=CLOSED", "32767=ERROR"}
        Me.LabelT201.myOffset = 0
        Me.LabelT201.myP = 0
        Me.LabelT201.myValue = ""
        Me.LabelT201.Name = "LabelT201"
        Me.LabelT201.Size = New System.Drawing.Size(59, 21)
        Me.LabelT201.TabIndex = 979
        Me.LabelT201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT201, "21.17")
        '
        'LabelT200
        '
        Me.LabelT200.BackColor = System.Drawing.Color.White
        Me.LabelT200.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT200.Livello = 2
        Me.LabelT200.Location = New System.Drawing.Point(205, 386)
        Me.LabelT200.myB = 0
        Me.LabelT200.myComplemento2 = True
        Me.LabelT200.myDimValue = 2
        Me.LabelT200.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT200.myFloatingPoint = False
        Me.LabelT200.myFormat = "0.0"
    End Sub
End Class
