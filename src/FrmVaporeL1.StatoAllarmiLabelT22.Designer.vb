Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata mediante Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice. 
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart33()
        '
        'LabelT395
        '
        Me.LabelT395.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT395.myOffset = 0
        Me.LabelT395.myP = 0
        Me.LabelT395.myValue = ""
        Me.LabelT395.Name = "LabelT395"
        Me.LabelT395.Size = New System.Drawing.Size(46, 17)
        Me.LabelT395.TabIndex = 1282
        Me.LabelT395.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT395, "12.45")
        '
        'LabelT318
        '
        Me.LabelT318.BackColor = System.Drawing.Color.White
        Me.LabelT318.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT318.ForeColor = System.Drawing.Color.Blue
        Me.LabelT318.Livello = 2
        Me.LabelT318.Location = New System.Drawing.Point(700, 285)
        Me.LabelT318.myB = 0
        Me.LabelT318.myComplemento2 = False
        Me.LabelT318.myDimValue = 2
        Me.LabelT318.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT318.myFloatingPoint = False
        Me.LabelT318.myFormat = "0"
        Me.LabelT318.myItemsCP = New String(-1) {}
        Me.LabelT318.myOffset = 0
        Me.LabelT318.myP = 0
        Me.LabelT318.myValue = ""
        Me.LabelT318.Name = "LabelT318"
        Me.LabelT318.Size = New System.Drawing.Size(46, 17)
        Me.LabelT318.TabIndex = 1281
        Me.LabelT318.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT318, "22.43")
        '
        'LabelT319
        '
        Me.LabelT319.BackColor = System.Drawing.Color.White
        Me.LabelT319.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT319.Livello = 2
        Me.LabelT319.Location = New System.Drawing.Point(652, 285)
        Me.LabelT319.myB = 0
        Me.LabelT319.myComplemento2 = False
        Me.LabelT319.myDimValue = 1
        Me.LabelT319.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT319.myFloatingPoint = False
        Me.LabelT319.myFormat = "0"
        Me.LabelT319.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT319.myOffset = 0
        Me.LabelT319.myP = 0
        Me.LabelT319.myValue = ""
        Me.LabelT319.Name = "LabelT319"
        Me.LabelT319.Size = New System.Drawing.Size(46, 17)
        Me.LabelT319.TabIndex = 1279
        Me.LabelT319.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT319, "12.44")
        '
        'LabelT306
        '
        Me.LabelT306.BackColor = System.Drawing.Color.White
        Me.LabelT306.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT306.ForeColor = System.Drawing.Color.Blue
        Me.LabelT306.Livello = 2
        Me.LabelT306.Location = New System.Drawing.Point(700, 267)
        Me.LabelT306.myB = 0
        Me.LabelT306.myComplemento2 = False
        Me.LabelT306.myDimValue = 2
        Me.LabelT306.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT306.myFloatingPoint = False
        Me.LabelT306.myFormat = "0"
        Me.LabelT306.myItemsCP = New String(-1) {}
        Me.LabelT306.myOffset = 0
        Me.LabelT306.myP = 0
        Me.LabelT306.myValue = ""
        Me.LabelT306.Name = "LabelT306"
        Me.LabelT306.Size = New System.Drawing.Size(46, 17)
        Me.LabelT306.TabIndex = 1278
        Me.LabelT306.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT306, "22.42")
        '
        'LabelT307
        '
        Me.LabelT307.BackColor = System.Drawing.Color.White
        Me.LabelT307.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT307.Livello = 2
        Me.LabelT307.Location = New System.Drawing.Point(652, 267)
        Me.LabelT307.myB = 0
        Me.LabelT307.myComplemento2 = False
        Me.LabelT307.myDimValue = 1
        Me.LabelT307.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT307.myFloatingPoint = False
        Me.LabelT307.myFormat = "0"
        Me.LabelT307.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT307.myOffset = 0
        Me.LabelT307.myP = 0
        Me.LabelT307.myValue = ""
        Me.LabelT307.Name = "LabelT307"
        Me.LabelT307.Size = New System.Drawing.Size(46, 17)
        Me.LabelT307.TabIndex = 1276
        Me.LabelT307.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT307, "12.43")
        '
        'LabelT304
        '
        Me.LabelT304.BackColor = System.Drawing.Color.White
        Me.LabelT304.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT304.ForeColor = System.Drawing.Color.Blue
        Me.LabelT304.Livello = 2
        Me.LabelT304.Location = New System.Drawing.Point(700, 249)
        Me.LabelT304.myB = 0
        Me.LabelT304.myComplemento2 = False
        Me.LabelT304.myDimValue = 2
        Me.LabelT304.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT304.myFloatingPoint = False
        Me.LabelT304.myFormat = "0"
        Me.LabelT304.myItemsCP = New String(-1) {}
        Me.LabelT304.myOffset = 0
        Me.LabelT304.myP = 0
        Me.LabelT304.myValue = ""
        Me.LabelT304.Name = "LabelT304"
        Me.LabelT304.Size = New System.Drawing.Size(46, 17)
        Me.LabelT304.TabIndex = 1275
        Me.LabelT304.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT304, "22.41")
        '
        'LabelT305
        '
        Me.LabelT305.BackColor = System.Drawing.Color.White
        Me.LabelT305.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT305.Livello = 2
        Me.LabelT305.Location = New System.Drawing.Point(652, 249)
        Me.LabelT305.myB = 0
        Me.LabelT305.myComplemento2 = False
        Me.LabelT305.myDimValue = 1
        Me.LabelT305.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT305.myFloatingPoint = False
        Me.LabelT305.myFormat = "0"
        Me.LabelT305.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT305.myOffset = 0
        Me.LabelT305.myP = 0
        Me.LabelT305.myValue = ""
        Me.LabelT305.Name = "LabelT305"
        Me.LabelT305.Size = New System.Drawing.Size(46, 17)
        Me.LabelT305.TabIndex = 1273
        Me.LabelT305.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT305, "12.42")
        '
        'LabelT302
        '
        Me.LabelT302.BackColor = System.Drawing.Color.White
        Me.LabelT302.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT302.ForeColor = System.Drawing.Color.Blue
        Me.LabelT302.Livello = 2
        Me.LabelT302.Location = New System.Drawing.Point(700, 231)
        Me.LabelT302.myB = 0
        Me.LabelT302.myComplemento2 = False
        Me.LabelT302.myDimValue = 2
        Me.LabelT302.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT302.myFloatingPoint = False
        Me.LabelT302.myFormat = "0"
        Me.LabelT302.myItemsCP = New String(-1) {}
        Me.LabelT302.myOffset = 0
        Me.LabelT302.myP = 0
        Me.LabelT302.myValue = ""
        Me.LabelT302.Name = "LabelT302"
        Me.LabelT302.Size = New System.Drawing.Size(46, 17)
        Me.LabelT302.TabIndex = 1272
        Me.LabelT302.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT302, "22.40")
        '
        'LabelT303
        '
        Me.LabelT303.BackColor = System.Drawing.Color.White
        Me.LabelT303.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT303.Livello = 2
        Me.LabelT303.Location = New System.Drawing.Point(652, 231)
        Me.LabelT303.myB = 0
        Me.LabelT303.myComplemento2 = False
        Me.LabelT303.myDimValue = 1
        Me.LabelT303.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT303.myFloatingPoint = False
        Me.LabelT303.myFormat = "0"
        Me.LabelT303.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT303.myOffset = 0
        Me.LabelT303.myP = 0
        Me.LabelT303.myValue = ""
        Me.LabelT303.Name = "LabelT303"
        Me.LabelT303.Size = New System.Drawing.Size(46, 17)
        Me.LabelT303.TabIndex = 1270
        Me.LabelT303.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT303, "12.41")
        '
        'LabelT301
        '
        Me.LabelT301.BackColor = System.Drawing.Color.White
        Me.LabelT301.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT301.ForeColor = System.Drawing.Color.Blue
        Me.LabelT301.Livello = 2
        Me.LabelT301.Location = New System.Drawing.Point(700, 213)
        Me.LabelT301.myB = 0
        Me.LabelT301.myComplemento2 = False
        Me.LabelT301.myDimValue = 2
        Me.LabelT301.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT301.myFloatingPoint = False
        Me.LabelT301.myFormat = "0"
        Me.LabelT301.myItemsCP = New String(-1) {}
        Me.LabelT301.myOffset = 0
        Me.LabelT301.myP = 0
        Me.LabelT301.myValue = ""
        Me.LabelT301.Name = "LabelT301"
        Me.LabelT301.Size = New System.Drawing.Size(46, 17)
        Me.LabelT301.TabIndex = 1269
        Me.LabelT301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT301, "22.39")
        '
        'LabelT300
        '
        Me.LabelT300.BackColor = System.Drawing.Color.White
        Me.LabelT300.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT300.Livello = 2
        Me.LabelT300.Location = New System.Drawing.Point(652, 213)
        Me.LabelT300.myB = 0
        Me.LabelT300.myComplemento2 = False
        Me.LabelT300.myDimValue = 1
        Me.LabelT300.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT300.myFloatingPoint = False
        Me.LabelT300.myFormat = "0"
        Me.LabelT300.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT300.myOffset = 0
        Me.LabelT300.myP = 0
        Me.LabelT300.myValue = ""
        Me.LabelT300.Name = "LabelT300"
        Me.LabelT300.Size = New System.Drawing.Size(46, 17)
        Me.LabelT300.TabIndex = 1267
        Me.LabelT300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT300, "12.40")
        '
        'LabelT297
        '
        Me.LabelT297.BackColor = System.Drawing.Color.White
        Me.LabelT297.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT297.ForeColor = System.Drawing.Color.Blue
        Me.LabelT297.Livello = 2
        Me.LabelT297.Location = New System.Drawing.Point(700, 195)
        Me.LabelT297.myB = 0
        Me.LabelT297.myComplemento2 = False
        Me.LabelT297.myDimValue = 2
        Me.LabelT297.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT297.myFloatingPoint = False
        Me.LabelT297.myFormat = "0"
        Me.LabelT297.myItemsCP = New String(-1) {}
        Me.LabelT297.myOffset = 0
        Me.LabelT297.myP = 0
        Me.LabelT297.myValue = ""
        Me.LabelT297.Name = "LabelT297"
        Me.LabelT297.Size = New System.Drawing.Size(46, 17)
        Me.LabelT297.TabIndex = 1266
        Me.LabelT297.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT297, "22.38")
        '
        'LabelT295
        '
        Me.LabelT295.BackColor = System.Drawing.Color.White
        Me.LabelT295.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT295.ForeColor = System.Drawing.Color.Blue
        Me.LabelT295.Livello = 2
        Me.LabelT295.Location = New System.Drawing.Point(323, 33)
        Me.LabelT295.myB = 0
        Me.LabelT295.myComplemento2 = False
        Me.LabelT295.myDimValue = 2
        Me.LabelT295.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT295.myFloatingPoint = False
        Me.LabelT295.myFormat = "0"
        Me.LabelT295.myItemsCP = New String(-1) {}
        Me.LabelT295.myOffset = 0
        Me.LabelT295.myP = 0
        Me.LabelT295.myValue = ""
        Me.LabelT295.Name = "LabelT295"
        Me.LabelT295.Size = New System.Drawing.Size(46, 17)
        Me.LabelT295.TabIndex = 1263
        Me.LabelT295.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT295, "22.01")
        '
        'LabelT277
        '
        Me.LabelT277.BackColor = System.Drawing.Color.White
        Me.LabelT277.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT277.ForeColor = System.Drawing.Color.Blue
        Me.LabelT277.Livello = 2
        Me.LabelT277.Location = New System.Drawing.Point(323, 357)
        Me.LabelT277.myB = 0
        Me.LabelT277.myComplemento2 = False
        Me.LabelT277.myDimValue = 2
        Me.LabelT277.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT277.myFloatingPoint = False
        Me.LabelT277.myFormat = "0"
        Me.LabelT277.myItemsCP = New String(-1) {}
        Me.LabelT277.myOffset = 0
        Me.LabelT277.myP = 0
        Me.LabelT277.myValue = ""
        Me.LabelT277.Name = "LabelT277"
        Me.LabelT277.Size = New System.Drawing.Size(46, 17)
        Me.LabelT277.TabIndex = 1262
        Me.LabelT277.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT277, "22.19")
        '
        'LabelT278
        '
        Me.LabelT278.BackColor = System.Drawing.Color.White
        Me.LabelT278.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT278.ForeColor = System.Drawing.Color.Blue
        Me.LabelT278.Livello = 2
        Me.LabelT278.Location = New System.Drawing.Point(323, 339)
        Me.LabelT278.myB = 0
        Me.LabelT278.myComplemento2 = False
        Me.LabelT278.myDimValue = 2
        Me.LabelT278.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT278.myFloatingPoint = False
        Me.LabelT278.myFormat = "0"
        Me.LabelT278.myItemsCP = New String(-1) {}
        Me.LabelT278.myOffset = 0
        Me.LabelT278.myP = 0
        Me.LabelT278.myValue = ""
        Me.LabelT278.Name = "LabelT278"
        Me.LabelT278.Size = New System.Drawing.Size(46, 17)
        Me.LabelT278.TabIndex = 1261
        Me.LabelT278.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT278, "22.18")
        '
        'LabelT279
        '
        Me.LabelT279.BackColor = System.Drawing.Color.White
        Me.LabelT279.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT279.ForeColor = System.Drawing.Color.Blue
        Me.LabelT279.Livello = 2
        Me.LabelT279.Location = New System.Drawing.Point(323, 321)
        Me.LabelT279.myB = 0
        Me.LabelT279.myComplemento2 = False
        Me.LabelT279.myDimValue = 2
        Me.LabelT279.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT279.myFloatingPoint = False
        Me.LabelT279.myFormat = "0"
        Me.LabelT279.myItemsCP = New String(-1) {}
        Me.LabelT279.myOffset = 0
        Me.LabelT279.myP = 0
        Me.LabelT279.myValue = ""
        Me.LabelT279.Name = "LabelT279"
        Me.LabelT279.Size = New System.Drawing.Size(46, 17)
        Me.LabelT279.TabIndex = 1260
        Me.LabelT279.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT279, "22.17")
        '
        'LabelT280
        '
        Me.LabelT280.BackColor = System.Drawing.Color.White
        Me.LabelT280.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT280.ForeColor = System.Drawing.Color.Blue
        Me.LabelT280.Livello = 2
        Me.LabelT280.Location = New System.Drawing.Point(323, 303)
        Me.LabelT280.myB = 0
        Me.LabelT280.myComplemento2 = False
        Me.LabelT280.myDimValue = 2
        Me.LabelT280.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT280.myFloatingPoint = False
        Me.LabelT280.myFormat = "0"
        Me.LabelT280.myItemsCP = New String(-1) {}
        Me.LabelT280.myOffset = 0
        Me.LabelT280.myP = 0
        Me.LabelT280.myValue = ""
        Me.LabelT280.Name = "LabelT280"
        Me.LabelT280.Size = New System.Drawing.Size(46, 17)
        Me.LabelT280.TabIndex = 1259
        Me.LabelT280.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT280, "22.16")
        '
        'LabelT281
        '
        Me.LabelT281.BackColor = System.Drawing.Color.White
        Me.LabelT281.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT281.ForeColor = System.Drawing.Color.Blue
        Me.LabelT281.Livello = 2
        Me.LabelT281.Location = New System.Drawing.Point(323, 285)
        Me.LabelT281.myB = 0
        Me.LabelT281.myComplemento2 = False
        Me.LabelT281.myDimValue = 2
        Me.LabelT281.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT281.myFloatingPoint = False
        Me.LabelT281.myFormat = "0"
        Me.LabelT281.myItemsCP = New String(-1) {}
        Me.LabelT281.myOffset = 0
        Me.LabelT281.myP = 0
        Me.LabelT281.myValue = ""
        Me.LabelT281.Name = "LabelT281"
        Me.LabelT281.Size = New System.Drawing.Size(46, 17)
        Me.LabelT281.TabIndex = 1258
        Me.LabelT281.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT281, "22.15")
        '
        'LabelT282
        '
        Me.LabelT282.BackColor = System.Drawing.Color.White
        Me.LabelT282.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT282.ForeColor = System.Drawing.Color.Blue
        Me.LabelT282.Livello = 2
        Me.LabelT282.Location = New System.Drawing.Point(323, 267)
        Me.LabelT282.myB = 0
        Me.LabelT282.myComplemento2 = False
        Me.LabelT282.myDimValue = 2
        Me.LabelT282.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT282.myFloatingPoint = False
        Me.LabelT282.myFormat = "0"
        Me.LabelT282.myItemsCP = New String(-1) {}
        Me.LabelT282.myOffset = 0
        Me.LabelT282.myP = 0
        Me.LabelT282.myValue = ""
        Me.LabelT282.Name = "LabelT282"
        Me.LabelT282.Size = New System.Drawing.Size(46, 17)
        Me.LabelT282.TabIndex = 1257
        Me.LabelT282.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT282, "22.14")
        '
        'LabelT283
        '
        Me.LabelT283.BackColor = System.Drawing.Color.White
        Me.LabelT283.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT283.ForeColor = System.Drawing.Color.Blue
        Me.LabelT283.Livello = 2
        Me.LabelT283.Location = New System.Drawing.Point(323, 249)
        Me.LabelT283.myB = 0
        Me.LabelT283.myComplemento2 = False
        Me.LabelT283.myDimValue = 2
        Me.LabelT283.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT283.myFloatingPoint = False
        Me.LabelT283.myFormat = "0"
        Me.LabelT283.myItemsCP = New String(-1) {}
        Me.LabelT283.myOffset = 0
        Me.LabelT283.myP = 0
        Me.LabelT283.myValue = ""
        Me.LabelT283.Name = "LabelT283"
        Me.LabelT283.Size = New System.Drawing.Size(46, 17)
        Me.LabelT283.TabIndex = 1256
        Me.LabelT283.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT283, "22.13")
        '
        'LabelT284
        '
        Me.LabelT284.BackColor = System.Drawing.Color.White
        Me.LabelT284.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT284.ForeColor = System.Drawing.Color.Blue
        Me.LabelT284.Livello = 2
        Me.LabelT284.Location = New System.Drawing.Point(323, 231)
        Me.LabelT284.myB = 0
        Me.LabelT284.myComplemento2 = False
        Me.LabelT284.myDimValue = 2
        Me.LabelT284.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT284.myFloatingPoint = False
        Me.LabelT284.myFormat = "0"
        Me.LabelT284.myItemsCP = New String(-1) {}
        Me.LabelT284.myOffset = 0
        Me.LabelT284.myP = 0
        Me.LabelT284.myValue = ""
        Me.LabelT284.Name = "LabelT284"
        Me.LabelT284.Size = New System.Drawing.Size(46, 17)
        Me.LabelT284.TabIndex = 1255
        Me.LabelT284.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT284, "22.12")
        '
        'LabelT285
        '
        Me.LabelT285.BackColor = System.Drawing.Color.White
        Me.LabelT285.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT285.ForeColor = System.Drawing.Color.Blue
        Me.LabelT285.Livello = 2
        Me.LabelT285.Location = New System.Drawing.Point(323, 213)
        Me.LabelT285.myB = 0
        Me.LabelT285.myComplemento2 = False
        Me.LabelT285.myDimValue = 2
        Me.LabelT285.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT285.myFloatingPoint = False
        Me.LabelT285.myFormat = "0"
        Me.LabelT285.myItemsCP = New String(-1) {}
        Me.LabelT285.myOffset = 0
        Me.LabelT285.myP = 0
        Me.LabelT285.myValue = ""
        Me.LabelT285.Name = "LabelT285"
        Me.LabelT285.Size = New System.Drawing.Size(46, 17)
        Me.LabelT285.TabIndex = 1254
        Me.LabelT285.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT285, "22.11")
        '
        'LabelT286
        '
        Me.LabelT286.BackColor = System.Drawing.Color.White
        Me.LabelT286.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT286.ForeColor = System.Drawing.Color.Blue
        Me.LabelT286.Livello = 2
        Me.LabelT286.Location = New System.Drawing.Point(323, 195)
        Me.LabelT286.myB = 0
        Me.LabelT286.myComplemento2 = False
        Me.LabelT286.myDimValue = 2
        Me.LabelT286.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT286.myFloatingPoint = False
        Me.LabelT286.myFormat = "0"
        Me.LabelT286.myItemsCP = New String(-1) {}
        Me.LabelT286.myOffset = 0
        Me.LabelT286.myP = 0
        Me.LabelT286.myValue = ""
        Me.LabelT286.Name = "LabelT286"
        Me.LabelT286.Size = New System.Drawing.Size(46, 17)
        Me.LabelT286.TabIndex = 1253
        Me.LabelT286.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT286, "22.10")
        '
        'LabelT287
        '
        Me.LabelT287.BackColor = System.Drawing.Color.White
        Me.LabelT287.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT287.ForeColor = System.Drawing.Color.Blue
        Me.LabelT287.Livello = 2
        Me.LabelT287.Location = New System.Drawing.Point(323, 177)
        Me.LabelT287.myB = 0
        Me.LabelT287.myComplemento2 = False
        Me.LabelT287.myDimValue = 2
        Me.LabelT287.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT287.myFloatingPoint = False
        Me.LabelT287.myFormat = "0"
        Me.LabelT287.myItemsCP = New String(-1) {}
        Me.LabelT287.myOffset = 0
        Me.LabelT287.myP = 0
        Me.LabelT287.myValue = ""
        Me.LabelT287.Name = "LabelT287"
        Me.LabelT287.Size = New System.Drawing.Size(46, 17)
        Me.LabelT287.TabIndex = 1252
        Me.LabelT287.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT287, "22.09")
        '
        'LabelT288
        '
        Me.LabelT288.BackColor = System.Drawing.Color.White
        Me.LabelT288.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT288.ForeColor = System.Drawing.Color.Blue
        Me.LabelT288.Livello = 2
        Me.LabelT288.Location = New System.Drawing.Point(323, 159)
        Me.LabelT288.myB = 0
        Me.LabelT288.myComplemento2 = False
        Me.LabelT288.myDimValue = 2
        Me.LabelT288.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT288.myFloatingPoint = False
        Me.LabelT288.myFormat = "0"
        Me.LabelT288.myItemsCP = New String(-1) {}
        Me.LabelT288.myOffset = 0
        Me.LabelT288.myP = 0
        Me.LabelT288.myValue = ""
        Me.LabelT288.Name = "LabelT288"
        Me.LabelT288.Size = New System.Drawing.Size(46, 17)
        Me.LabelT288.TabIndex = 1251
        Me.LabelT288.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT288, "22.08")
        '
        'LabelT289
        '
        Me.LabelT289.BackColor = System.Drawing.Color.White
        Me.LabelT289.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT289.ForeColor = System.Drawing.Color.Blue
        Me.LabelT289.Livello = 2
        Me.LabelT289.Location = New System.Drawing.Point(323, 141)
        Me.LabelT289.myB = 0
        Me.LabelT289.myComplemento2 = False
        Me.LabelT289.myDimValue = 2
        Me.LabelT289.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT289.myFloatingPoint = False
        Me.LabelT289.myFormat = "0"
        Me.LabelT289.myItemsCP = New String(-1) {}
        Me.LabelT289.myOffset = 0
        Me.LabelT289.myP = 0
        Me.LabelT289.myValue = ""
        Me.LabelT289.Name = "LabelT289"
        Me.LabelT289.Size = New System.Drawing.Size(46, 17)
        Me.LabelT289.TabIndex = 1250
        Me.LabelT289.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT289, "22.07")
        '
        'LabelT290
        '
        Me.LabelT290.BackColor = System.Drawing.Color.White
        Me.LabelT290.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT290.ForeColor = System.Drawing.Color.Blue
        Me.LabelT290.Livello = 2
        Me.LabelT290.Location = New System.Drawing.Point(323, 123)
        Me.LabelT290.myB = 0
        Me.LabelT290.myComplemento2 = False
        Me.LabelT290.myDimValue = 2
        Me.LabelT290.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT290.myFloatingPoint = False
        Me.LabelT290.myFormat = "0"
        Me.LabelT290.myItemsCP = New String(-1) {}
        Me.LabelT290.myOffset = 0
        Me.LabelT290.myP = 0
        Me.LabelT290.myValue = ""
        Me.LabelT290.Name = "LabelT290"
        Me.LabelT290.Size = New System.Drawing.Size(46, 17)
        Me.LabelT290.TabIndex = 1249
        Me.LabelT290.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT290, "22.06")
        '
        'LabelT291
        '
        Me.LabelT291.BackColor = System.Drawing.Color.White
        Me.LabelT291.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT291.ForeColor = System.Drawing.Color.Blue
        Me.LabelT291.Livello = 2
        Me.LabelT291.Location = New System.Drawing.Point(323, 105)
        Me.LabelT291.myB = 0
        Me.LabelT291.myComplemento2 = False
        Me.LabelT291.myDimValue = 2
        Me.LabelT291.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT291.myFloatingPoint = False
        Me.LabelT291.myFormat = "0"
        Me.LabelT291.myItemsCP = New String(-1) {}
        Me.LabelT291.myOffset = 0
        Me.LabelT291.myP = 0
        Me.LabelT291.myValue = ""
        Me.LabelT291.Name = "LabelT291"
        Me.LabelT291.Size = New System.Drawing.Size(46, 17)
        Me.LabelT291.TabIndex = 1248
        Me.LabelT291.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT291, "22.05")
        '
        'LabelT292
        '
        Me.LabelT292.BackColor = System.Drawing.Color.White
        Me.LabelT292.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT292.ForeColor = System.Drawing.Color.Blue
        Me.LabelT292.Livello = 2
        Me.LabelT292.Location = New System.Drawing.Point(323, 87)
        Me.LabelT292.myB = 0
        Me.LabelT292.myComplemento2 = False
        Me.LabelT292.myDimValue = 2
        Me.LabelT292.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT292.myFloatingPoint = False
        Me.LabelT292.myFormat = "0"
        Me.LabelT292.myItemsCP = New String(-1) {}
        Me.LabelT292.myOffset = 0
        Me.LabelT292.myP = 0
        Me.LabelT292.myValue = ""
        Me.LabelT292.Name = "LabelT292"
        Me.LabelT292.Size = New System.Drawing.Size(46, 17)
        Me.LabelT292.TabIndex = 1247
        Me.LabelT292.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT292, "22.04")
        '
        'LabelT293
        '
        Me.LabelT293.BackColor = System.Drawing.Color.White
        Me.LabelT293.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT293.ForeColor = System.Drawing.Color.Blue
        Me.LabelT293.Livello = 2
        Me.LabelT293.Location = New System.Drawing.Point(323, 69)
        Me.LabelT293.myB = 0
        Me.LabelT293.myComplemento2 = False
        Me.LabelT293.myDimValue = 2
        Me.LabelT293.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT293.myFloatingPoint = False
        Me.LabelT293.myFormat = "0"
        Me.LabelT293.myItemsCP = New String(-1) {}
        Me.LabelT293.myOffset = 0
        Me.LabelT293.myP = 0
        Me.LabelT293.myValue = ""
        Me.LabelT293.Name = "LabelT293"
        Me.LabelT293.Size = New System.Drawing.Size(46, 17)
        Me.LabelT293.TabIndex = 1246
        Me.LabelT293.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT293, "22.03")
        '
        'LabelT294
        '
        Me.LabelT294.BackColor = System.Drawing.Color.White
        Me.LabelT294.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT294.ForeColor = System.Drawing.Color.Blue
        Me.LabelT294.Livello = 2
        Me.LabelT294.Location = New System.Drawing.Point(323, 51)
        Me.LabelT294.myB = 0
        Me.LabelT294.myComplemento2 = False
        Me.LabelT294.myDimValue = 2
        Me.LabelT294.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT294.myFloatingPoint = False
        Me.LabelT294.myFormat = "0"
        Me.LabelT294.myItemsCP = New String(-1) {}
        Me.LabelT294.myOffset = 0
        Me.LabelT294.myP = 0
        Me.LabelT294.myValue = ""
        Me.LabelT294.Name = "LabelT294"
        Me.LabelT294.Size = New System.Drawing.Size(46, 17)
        Me.LabelT294.TabIndex = 1245
        Me.LabelT294.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT294, "22.02")
        '
        'LabelT276
        '
        Me.LabelT276.BackColor = System.Drawing.Color.White
        Me.LabelT276.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT276.ForeColor = System.Drawing.Color.Blue
        Me.LabelT276.Livello = 2
        Me.LabelT276.Location = New System.Drawing.Point(323, 375)
        Me.LabelT276.myB = 0
        Me.LabelT276.myComplemento2 = False
        Me.LabelT276.myDimValue = 2
        Me.LabelT276.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT276.myFloatingPoint = False
        Me.LabelT276.myFormat = "0"
        Me.LabelT276.myItemsCP = New String(-1) {}
        Me.LabelT276.myOffset = 0
        Me.LabelT276.myP = 0
        Me.LabelT276.myValue = ""
        Me.LabelT276.Name = "LabelT276"
        Me.LabelT276.Size = New System.Drawing.Size(46, 17)
        Me.LabelT276.TabIndex = 1244
        Me.LabelT276.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT276, "22.20")
        '
        'LabelT259
        '
        Me.LabelT259.BackColor = System.Drawing.Color.White
        Me.LabelT259.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT259.ForeColor = System.Drawing.Color.Blue
        Me.LabelT259.Livello = 2
        Me.LabelT259.Location = New System.Drawing.Point(700, 177)
        Me.LabelT259.myB = 0
        Me.LabelT259.myComplemento2 = False
        Me.LabelT259.myDimValue = 2
        Me.LabelT259.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT259.myFloatingPoint = False
        Me.LabelT259.myFormat = "0"
        Me.LabelT259.myItemsCP = New String(-1) {}
        Me.LabelT259.myOffset = 0
        Me.LabelT259.myP = 0
        Me.LabelT259.myValue = ""
        Me.LabelT259.Name = "LabelT259"
        Me.LabelT259.Size = New System.Drawing.Size(46, 17)
        Me.LabelT259.TabIndex = 1243
        Me.LabelT259.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT259, "22.37")
        '
        'LabelT260
        '
        Me.LabelT260.BackColor = System.Drawing.Color.White
        Me.LabelT260.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT260.ForeColor = System.Drawing.Color.Blue
        Me.LabelT260.Livello = 2
        Me.LabelT260.Location = New System.Drawing.Point(700, 159)
        Me.LabelT260.myB = 0
        Me.LabelT260.myComplemento2 = False
        Me.LabelT260.myDimValue = 2
        Me.LabelT260.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT260.myFloatingPoint = False
        Me.LabelT260.myFormat = "0"
        Me.LabelT260.myItemsCP = New String(-1) {}
        Me.LabelT260.myOffset = 0
        Me.LabelT260.myP = 0
        Me.LabelT260.myValue = ""
        Me.LabelT260.Name = "LabelT260"
        Me.LabelT260.Size = New System.Drawing.Size(46, 17)
        Me.LabelT260.TabIndex = 1242
        Me.LabelT260.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT260, "22.36")
        '
        'LabelT261
        '
        Me.LabelT261.BackColor = System.Drawing.Color.White
        Me.LabelT261.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT261.ForeColor = System.Drawing.Color.Blue
        Me.LabelT261.Livello = 2
        Me.LabelT261.Location = New System.Drawing.Point(700, 141)
        Me.LabelT261.myB = 0
        Me.LabelT261.myComplemento2 = False
        Me.LabelT261.myDimValue = 2
        Me.LabelT261.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT261.myFloatingPoint = False
        Me.LabelT261.myFormat = "0"
        Me.LabelT261.myItemsCP = New String(-1) {}
        Me.LabelT261.myOffset = 0
        Me.LabelT261.myP = 0
        Me.LabelT261.myValue = ""
        Me.LabelT261.Name = "LabelT261"
        Me.LabelT261.Size = New System.Drawing.Size(46, 17)
        Me.LabelT261.TabIndex = 1241
        Me.LabelT261.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT261, "22.35")
        '
        'LabelT262
        '
        Me.LabelT262.BackColor = System.Drawing.Color.White
        Me.LabelT262.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT262.ForeColor = System.Drawing.Color.Blue
        Me.LabelT262.Livello = 2
        Me.LabelT262.Location = New System.Drawing.Point(700, 123)
        Me.LabelT262.myB = 0
        Me.LabelT262.myComplemento2 = False
        Me.LabelT262.myDimValue = 2
        Me.LabelT262.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT262.myFloatingPoint = False
        Me.LabelT262.myFormat = "0"
        Me.LabelT262.myItemsCP = New String(-1) {}
        Me.LabelT262.myOffset = 0
        Me.LabelT262.myP = 0
        Me.LabelT262.myValue = ""
        Me.LabelT262.Name = "LabelT262"
        Me.LabelT262.Size = New System.Drawing.Size(46, 17)
        Me.LabelT262.TabIndex = 1240
        Me.LabelT262.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT262, "22.34")
        '
        'LabelT263
        '
        Me.LabelT263.BackColor = System.Drawing.Color.White
        Me.LabelT263.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT263.ForeColor = System.Drawing.Color.Blue
        Me.LabelT263.Livello = 2
        Me.LabelT263.Location = New System.Drawing.Point(700, 105)
        Me.LabelT263.myB = 0
        Me.LabelT263.myComplemento2 = False
        Me.LabelT263.myDimValue = 2
        Me.LabelT263.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT263.myFloatingPoint = False
        Me.LabelT263.myFormat = "0"
        Me.LabelT263.myItemsCP = New String(-1) {}
        Me.LabelT263.myOffset = 0
        Me.LabelT263.myP = 0
        Me.LabelT263.myValue = ""
        Me.LabelT263.Name = "LabelT263"
        Me.LabelT263.Size = New System.Drawing.Size(46, 17)
        Me.LabelT263.TabIndex = 1239
        Me.LabelT263.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT263, "22.33")
        '
        'LabelT264
        '
        Me.LabelT264.BackColor = System.Drawing.Color.White
        Me.LabelT264.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT264.ForeColor = System.Drawing.Color.Blue
        Me.LabelT264.Livello = 2
        Me.LabelT264.Location = New System.Drawing.Point(700, 87)
        Me.LabelT264.myB = 0
        Me.LabelT264.myComplemento2 = False
        Me.LabelT264.myDimValue = 2
        Me.LabelT264.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT264.myFloatingPoint = False
        Me.LabelT264.myFormat = "0"
        Me.LabelT264.myItemsCP = New String(-1) {}
        Me.LabelT264.myOffset = 0
        Me.LabelT264.myP = 0
        Me.LabelT264.myValue = ""
        Me.LabelT264.Name = "LabelT264"
        Me.LabelT264.Size = New System.Drawing.Size(46, 17)
        Me.LabelT264.TabIndex = 1238
        Me.LabelT264.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT264, "22.32")
        '
        'LabelT265
        '
        Me.LabelT265.BackColor = System.Drawing.Color.White
        Me.LabelT265.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT265.ForeColor = System.Drawing.Color.Blue
        Me.LabelT265.Livello = 2
        Me.LabelT265.Location = New System.Drawing.Point(700, 69)
        Me.LabelT265.myB = 0
        Me.LabelT265.myComplemento2 = False
        Me.LabelT265.myDimValue = 2
        Me.LabelT265.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT265.myFloatingPoint = False
        Me.LabelT265.myFormat = "0"
        Me.LabelT265.myItemsCP = New String(-1) {}
        Me.LabelT265.myOffset = 0
        Me.LabelT265.myP = 0
        Me.LabelT265.myValue = ""
        Me.LabelT265.Name = "LabelT265"
        Me.LabelT265.Size = New System.Drawing.Size(46, 17)
        Me.LabelT265.TabIndex = 1237
        Me.LabelT265.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT265, "22.31")
        '
        'LabelT266
        '
        Me.LabelT266.BackColor = System.Drawing.Color.White
        Me.LabelT266.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT266.ForeColor = System.Drawing.Color.Blue
        Me.LabelT266.Livello = 2
        Me.LabelT266.Location = New System.Drawing.Point(700, 51)
        Me.LabelT266.myB = 0
        Me.LabelT266.myComplemento2 = False
        Me.LabelT266.myDimValue = 2
        Me.LabelT266.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT266.myFloatingPoint = False
        Me.LabelT266.myFormat = "0"
        Me.LabelT266.myItemsCP = New String(-1) {}
        Me.LabelT266.myOffset = 0
        Me.LabelT266.myP = 0
        Me.LabelT266.myValue = ""
        Me.LabelT266.Name = "LabelT266"
        Me.LabelT266.Size = New System.Drawing.Size(46, 17)
        Me.LabelT266.TabIndex = 1236
        Me.LabelT266.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT266, "22.30")
        '
        'LabelT267
        '
        Me.LabelT267.BackColor = System.Drawing.Color.White
        Me.LabelT267.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT267.ForeColor = System.Drawing.Color.Blue
        Me.LabelT267.Livello = 2
        Me.LabelT267.Location = New System.Drawing.Point(700, 33)
        Me.LabelT267.myB = 0
        Me.LabelT267.myComplemento2 = False
        Me.LabelT267.myDimValue = 2
        Me.LabelT267.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT267.myFloatingPoint = False
        Me.LabelT267.myFormat = "0"
        Me.LabelT267.myItemsCP = New String(-1) {}
        Me.LabelT267.myOffset = 0
        Me.LabelT267.myP = 0
        Me.LabelT267.myValue = ""
        Me.LabelT267.Name = "LabelT267"
        Me.LabelT267.Size = New System.Drawing.Size(46, 17)
        Me.LabelT267.TabIndex = 1235
        Me.LabelT267.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT267, "22.29")
        '
        'LabelT268
        '
        Me.LabelT268.BackColor = System.Drawing.Color.White
        Me.LabelT268.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT268.ForeColor = System.Drawing.Color.Blue
        Me.LabelT268.Livello = 2
        Me.LabelT268.Location = New System.Drawing.Point(700, 15)
        Me.LabelT268.myB = 0
        Me.LabelT268.myComplemento2 = False
        Me.LabelT268.myDimValue = 2
        Me.LabelT268.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT268.myFloatingPoint = False
        Me.LabelT268.myFormat = "0"
        Me.LabelT268.myItemsCP = New String(-1) {}
        Me.LabelT268.myOffset = 0
        Me.LabelT268.myP = 0
        Me.LabelT268.myValue = ""
        Me.LabelT268.Name = "LabelT268"
        Me.LabelT268.Size = New System.Drawing.Size(46, 17)
        Me.LabelT268.TabIndex = 1234
        Me.LabelT268.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT268, "22.28")
        '
        'LabelT269
        '
        Me.LabelT269.BackColor = System.Drawing.Color.White
        Me.LabelT269.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT269.ForeColor = System.Drawing.Color.Blue
        Me.LabelT269.Livello = 2
        Me.LabelT269.Location = New System.Drawing.Point(323, 502)
        Me.LabelT269.myB = 0
        Me.LabelT269.myComplemento2 = False
        Me.LabelT269.myDimValue = 2
        Me.LabelT269.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT269.myFloatingPoint = False
        Me.LabelT269.myFormat = "0"
        Me.LabelT269.myItemsCP = New String(-1) {}
        Me.LabelT269.myOffset = 0
        Me.LabelT269.myP = 0
        Me.LabelT269.myValue = ""
        Me.LabelT269.Name = "LabelT269"
        Me.LabelT269.Size = New System.Drawing.Size(46, 17)
        Me.LabelT269.TabIndex = 1233
        Me.LabelT269.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT269, "22.27")
        '
        'LabelT270
        '
        Me.LabelT270.BackColor = System.Drawing.Color.White
        Me.LabelT270.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT270.ForeColor = System.Drawing.Color.Blue
        Me.LabelT270.Livello = 2
        Me.LabelT270.Location = New System.Drawing.Point(323, 484)
        Me.LabelT270.myB = 0
        Me.LabelT270.myComplemento2 = False
        Me.LabelT270.myDimValue = 2
        Me.LabelT270.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT270.myFloatingPoint = False
        Me.LabelT270.myFormat = "0"
        Me.LabelT270.myItemsCP = New String(-1) {}
        Me.LabelT270.myOffset = 0
        Me.LabelT270.myP = 0
        Me.LabelT270.myValue = ""
        Me.LabelT270.Name = "LabelT270"
        Me.LabelT270.Size = New System.Drawing.Size(46, 17)
        Me.LabelT270.TabIndex = 1232
        Me.LabelT270.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT270, "22.26")
        '
        'LabelT271
        '
        Me.LabelT271.BackColor = System.Drawing.Color.White
        Me.LabelT271.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT271.ForeColor = System.Drawing.Color.Blue
        Me.LabelT271.Livello = 2
        Me.LabelT271.Location = New System.Drawing.Point(323, 465)
        Me.LabelT271.myB = 0
        Me.LabelT271.myComplemento2 = False
        Me.LabelT271.myDimValue = 2
        Me.LabelT271.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT271.myFloatingPoint = False
        Me.LabelT271.myFormat = "0"
        Me.LabelT271.myItemsCP = New String(-1) {}
        Me.LabelT271.myOffset = 0
        Me.LabelT271.myP = 0
        Me.LabelT271.myValue = ""
        Me.LabelT271.Name = "LabelT271"
        Me.LabelT271.Size = New System.Drawing.Size(46, 17)
        Me.LabelT271.TabIndex = 1231
        Me.LabelT271.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT271, "22.25")
        '
        'LabelT272
        '
        Me.LabelT272.BackColor = System.Drawing.Color.White
        Me.LabelT272.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT272.ForeColor = System.Drawing.Color.Blue
        Me.LabelT272.Livello = 2
        Me.LabelT272.Location = New System.Drawing.Point(323, 447)
        Me.LabelT272.myB = 0
        Me.LabelT272.myComplemento2 = False
        Me.LabelT272.myDimValue = 2
        Me.LabelT272.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT272.myFloatingPoint = False
        Me.LabelT272.myFormat = "0"
        Me.LabelT272.myItemsCP = New String(-1) {}
        Me.LabelT272.myOffset = 0
        Me.LabelT272.myP = 0
        Me.LabelT272.myValue = ""
        Me.LabelT272.Name = "LabelT272"
        Me.LabelT272.Size = New System.Drawing.Size(46, 17)
        Me.LabelT272.TabIndex = 1230
        Me.LabelT272.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT272, "22.24")
        '
        'LabelT273
        '
        Me.LabelT273.BackColor = System.Drawing.Color.White
        Me.LabelT273.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT273.ForeColor = System.Drawing.Color.Blue
        Me.LabelT273.Livello = 2
        Me.LabelT273.Location = New System.Drawing.Point(323, 429)
        Me.LabelT273.myB = 0
        Me.LabelT273.myComplemento2 = False
        Me.LabelT273.myDimValue = 2
        Me.LabelT273.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT273.myFloatingPoint = False
        Me.LabelT273.myFormat = "0"
        Me.LabelT273.myItemsCP = New String(-1) {}
        Me.LabelT273.myOffset = 0
        Me.LabelT273.myP = 0
        Me.LabelT273.myValue = ""
        Me.LabelT273.Name = "LabelT273"
        Me.LabelT273.Size = New System.Drawing.Size(46, 17)
        Me.LabelT273.TabIndex = 1229
        Me.LabelT273.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT273, "22.23")
        '
        'LabelT274
        '
        Me.LabelT274.BackColor = System.Drawing.Color.White
        Me.LabelT274.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT274.ForeColor = System.Drawing.Color.Blue
        Me.LabelT274.Livello = 2
        Me.LabelT274.Location = New System.Drawing.Point(323, 411)
        Me.LabelT274.myB = 0
        Me.LabelT274.myComplemento2 = False
        Me.LabelT274.myDimValue = 2
        Me.LabelT274.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT274.myFloatingPoint = False
        Me.LabelT274.myFormat = "0"
        Me.LabelT274.myItemsCP = New String(-1) {}
        Me.LabelT274.myOffset = 0
        Me.LabelT274.myP = 0
        Me.LabelT274.myValue = ""
        Me.LabelT274.Name = "LabelT274"
        Me.LabelT274.Size = New System.Drawing.Size(46, 17)
        Me.LabelT274.TabIndex = 1228
        Me.LabelT274.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT274, "22.22")
        '
        'LabelT275
        '
        Me.LabelT275.BackColor = System.Drawing.Color.White
        Me.LabelT275.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT275.ForeColor = System.Drawing.Color.Blue
        Me.LabelT275.Livello = 2
        Me.LabelT275.Location = New System.Drawing.Point(323, 393)
        Me.LabelT275.myB = 0
        Me.LabelT275.myComplemento2 = False
        Me.LabelT275.myDimValue = 2
        Me.LabelT275.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT275.myFloatingPoint = False
        Me.LabelT275.myFormat = "0"
        Me.LabelT275.myItemsCP = New String(-1) {}
        Me.LabelT275.myOffset = 0
        Me.LabelT275.myP = 0
        Me.LabelT275.myValue = ""
        Me.LabelT275.Name = "LabelT275"
        Me.LabelT275.Size = New System.Drawing.Size(46, 17)
        Me.LabelT275.TabIndex = 1227
        Me.LabelT275.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT275, "22.21")
        '
        'LabelT258
        '
        Me.LabelT258.BackColor = System.Drawing.Color.White
        Me.LabelT258.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT258.Livello = 2
        Me.LabelT258.Location = New System.Drawing.Point(652, 195)
        Me.LabelT258.myB = 0
        Me.LabelT258.myComplemento2 = False
        Me.LabelT258.myDimValue = 1
        Me.LabelT258.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT258.myFloatingPoint = False
        Me.LabelT258.myFormat = "0"
        Me.LabelT258.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT258.myOffset = 0
    End Sub
End Class
