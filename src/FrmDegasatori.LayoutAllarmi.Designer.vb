Partial Class FrmDegasatori
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata tramite Progettazione Windows Form.  
    'Non modificarla attraverso l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.LabelT37.Size = New System.Drawing.Size(46, 20)
        Me.LabelT37.TabIndex = 1304
        Me.LabelT37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT37, "11.14")
        '
        'LabelT38
        '
        Me.LabelT38.BackColor = System.Drawing.Color.White
        Me.LabelT38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT38.Livello = 2
        Me.LabelT38.Location = New System.Drawing.Point(336, 376)
        Me.LabelT38.Margin = New System.Windows.Forms.Padding(3)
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
        Me.LabelT38.Size = New System.Drawing.Size(46, 20)
        Me.LabelT38.TabIndex = 1303
        Me.LabelT38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT38, "10.14")
        '
        'LabelT35
        '
        Me.LabelT35.BackColor = System.Drawing.Color.White
        Me.LabelT35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT35.ForeColor = System.Drawing.Color.Blue
        Me.LabelT35.Livello = 2
        Me.LabelT35.Location = New System.Drawing.Point(388, 350)
        Me.LabelT35.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT35.myB = 0
        Me.LabelT35.myComplemento2 = False
        Me.LabelT35.myDimValue = 2
        Me.LabelT35.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT35.myFloatingPoint = False
        Me.LabelT35.myFormat = "0"
        Me.LabelT35.myItemsCP = New String(-1) {}
        Me.LabelT35.myOffset = 0
        Me.LabelT35.myP = 0
        Me.LabelT35.myValue = ""
        Me.LabelT35.Name = "LabelT35"
        Me.LabelT35.Size = New System.Drawing.Size(46, 20)
        Me.LabelT35.TabIndex = 1301
        Me.LabelT35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT35, "11.13")
        '
        'LabelT36
        '
        Me.LabelT36.BackColor = System.Drawing.Color.White
        Me.LabelT36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT36.Livello = 2
        Me.LabelT36.Location = New System.Drawing.Point(336, 350)
        Me.LabelT36.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT36.myB = 0
        Me.LabelT36.myComplemento2 = False
        Me.LabelT36.myDimValue = 1
        Me.LabelT36.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT36.myFloatingPoint = False
        Me.LabelT36.myFormat = "0"
        Me.LabelT36.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT36.myOffset = 0
        Me.LabelT36.myP = 0
        Me.LabelT36.myValue = ""
        Me.LabelT36.Name = "LabelT36"
        Me.LabelT36.Size = New System.Drawing.Size(46, 20)
        Me.LabelT36.TabIndex = 1300
        Me.LabelT36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT36, "10.13")
        '
        'LabelT33
        '
        Me.LabelT33.BackColor = System.Drawing.Color.White
        Me.LabelT33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT33.ForeColor = System.Drawing.Color.Blue
        Me.LabelT33.Livello = 2
        Me.LabelT33.Location = New System.Drawing.Point(388, 324)
        Me.LabelT33.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT33.myB = 0
        Me.LabelT33.myComplemento2 = False
        Me.LabelT33.myDimValue = 2
        Me.LabelT33.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT33.myFloatingPoint = False
        Me.LabelT33.myFormat = "0"
        Me.LabelT33.myItemsCP = New String(-1) {}
        Me.LabelT33.myOffset = 0
        Me.LabelT33.myP = 0
        Me.LabelT33.myValue = ""
        Me.LabelT33.Name = "LabelT33"
        Me.LabelT33.Size = New System.Drawing.Size(46, 20)
        Me.LabelT33.TabIndex = 1298
        Me.LabelT33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT33, "11.12")
        '
        'LabelT34
        '
        Me.LabelT34.BackColor = System.Drawing.Color.White
        Me.LabelT34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT34.Livello = 2
        Me.LabelT34.Location = New System.Drawing.Point(336, 324)
        Me.LabelT34.Margin = New System.Windows.Forms.Padding(3)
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
        Me.LabelT34.Size = New System.Drawing.Size(46, 20)
        Me.LabelT34.TabIndex = 1297
        Me.LabelT34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT34, "10.12")
        '
        'LabelT30
        '
        Me.LabelT30.BackColor = System.Drawing.Color.White
        Me.LabelT30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT30.ForeColor = System.Drawing.Color.Blue
        Me.LabelT30.Livello = 2
        Me.LabelT30.Location = New System.Drawing.Point(388, 298)
        Me.LabelT30.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT30.myB = 0
        Me.LabelT30.myComplemento2 = False
        Me.LabelT30.myDimValue = 2
        Me.LabelT30.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT30.myFloatingPoint = False
        Me.LabelT30.myFormat = "0"
        Me.LabelT30.myItemsCP = New String(-1) {}
        Me.LabelT30.myOffset = 0
        Me.LabelT30.myP = 0
        Me.LabelT30.myValue = ""
        Me.LabelT30.Name = "LabelT30"
        Me.LabelT30.Size = New System.Drawing.Size(46, 20)
        Me.LabelT30.TabIndex = 1295
        Me.LabelT30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT30, "11.11")
        '
        'LabelT31
        '
        Me.LabelT31.BackColor = System.Drawing.Color.White
        Me.LabelT31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT31.Livello = 2
        Me.LabelT31.Location = New System.Drawing.Point(336, 298)
        Me.LabelT31.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT31.myB = 0
        Me.LabelT31.myComplemento2 = False
        Me.LabelT31.myDimValue = 1
        Me.LabelT31.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT31.myFloatingPoint = False
        Me.LabelT31.myFormat = "0"
        Me.LabelT31.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT31.myOffset = 0
        Me.LabelT31.myP = 0
        Me.LabelT31.myValue = ""
        Me.LabelT31.Name = "LabelT31"
        Me.LabelT31.Size = New System.Drawing.Size(46, 20)
        Me.LabelT31.TabIndex = 1294
        Me.LabelT31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT31, "10.11")
        '
        'LabelT28
        '
        Me.LabelT28.BackColor = System.Drawing.Color.White
        Me.LabelT28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT28.ForeColor = System.Drawing.Color.Blue
        Me.LabelT28.Livello = 2
        Me.LabelT28.Location = New System.Drawing.Point(388, 272)
        Me.LabelT28.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT28.myB = 0
        Me.LabelT28.myComplemento2 = False
        Me.LabelT28.myDimValue = 2
        Me.LabelT28.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT28.myFloatingPoint = False
        Me.LabelT28.myFormat = "0"
        Me.LabelT28.myItemsCP = New String(-1) {}
        Me.LabelT28.myOffset = 0
        Me.LabelT28.myP = 0
        Me.LabelT28.myValue = ""
        Me.LabelT28.Name = "LabelT28"
        Me.LabelT28.Size = New System.Drawing.Size(46, 20)
        Me.LabelT28.TabIndex = 1292
        Me.LabelT28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT28, "11.10")
        '
        'LabelT29
        '
        Me.LabelT29.BackColor = System.Drawing.Color.White
        Me.LabelT29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT29.Livello = 2
        Me.LabelT29.Location = New System.Drawing.Point(336, 272)
        Me.LabelT29.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT29.myB = 0
        Me.LabelT29.myComplemento2 = False
        Me.LabelT29.myDimValue = 1
        Me.LabelT29.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT29.myFloatingPoint = False
        Me.LabelT29.myFormat = "0"
        Me.LabelT29.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT29.myOffset = 0
        Me.LabelT29.myP = 0
        Me.LabelT29.myValue = ""
        Me.LabelT29.Name = "LabelT29"
        Me.LabelT29.Size = New System.Drawing.Size(46, 20)
        Me.LabelT29.TabIndex = 1291
        Me.LabelT29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT29, "10.10")
        '
        'LabelT26
        '
        Me.LabelT26.BackColor = System.Drawing.Color.White
        Me.LabelT26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT26.ForeColor = System.Drawing.Color.Blue
        Me.LabelT26.Livello = 2
        Me.LabelT26.Location = New System.Drawing.Point(388, 246)
        Me.LabelT26.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT26.myB = 0
        Me.LabelT26.myComplemento2 = False
        Me.LabelT26.myDimValue = 2
        Me.LabelT26.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT26.myFloatingPoint = False
        Me.LabelT26.myFormat = "0"
        Me.LabelT26.myItemsCP = New String(-1) {}
        Me.LabelT26.myOffset = 0
        Me.LabelT26.myP = 0
        Me.LabelT26.myValue = ""
        Me.LabelT26.Name = "LabelT26"
        Me.LabelT26.Size = New System.Drawing.Size(46, 20)
        Me.LabelT26.TabIndex = 1289
        Me.LabelT26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT26, "11.09")
        '
        'LabelT27
        '
        Me.LabelT27.BackColor = System.Drawing.Color.White
        Me.LabelT27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT27.Livello = 2
        Me.LabelT27.Location = New System.Drawing.Point(336, 246)
        Me.LabelT27.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT27.myB = 0
        Me.LabelT27.myComplemento2 = False
        Me.LabelT27.myDimValue = 1
        Me.LabelT27.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT27.myFloatingPoint = False
        Me.LabelT27.myFormat = "0"
        Me.LabelT27.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT27.myOffset = 0
        Me.LabelT27.myP = 0
        Me.LabelT27.myValue = ""
        Me.LabelT27.Name = "LabelT27"
        Me.LabelT27.Size = New System.Drawing.Size(46, 20)
        Me.LabelT27.TabIndex = 1288
        Me.LabelT27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT27, "10.09")
        '
        'LabelT24
        '
        Me.LabelT24.BackColor = System.Drawing.Color.White
        Me.LabelT24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT24.ForeColor = System.Drawing.Color.Blue
        Me.LabelT24.Livello = 2
        Me.LabelT24.Location = New System.Drawing.Point(388, 220)
        Me.LabelT24.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT24.myB = 0
        Me.LabelT24.myComplemento2 = False
        Me.LabelT24.myDimValue = 2
        Me.LabelT24.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT24.myFloatingPoint = False
        Me.LabelT24.myFormat = "0"
        Me.LabelT24.myItemsCP = New String(-1) {}
        Me.LabelT24.myOffset = 0
        Me.LabelT24.myP = 0
        Me.LabelT24.myValue = ""
        Me.LabelT24.Name = "LabelT24"
        Me.LabelT24.Size = New System.Drawing.Size(46, 20)
        Me.LabelT24.TabIndex = 1286
        Me.LabelT24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT24, "11.08")
        '
        'LabelT25
        '
        Me.LabelT25.BackColor = System.Drawing.Color.White
        Me.LabelT25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT25.Livello = 2
        Me.LabelT25.Location = New System.Drawing.Point(336, 220)
        Me.LabelT25.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT25.myB = 0
        Me.LabelT25.myComplemento2 = False
        Me.LabelT25.myDimValue = 1
        Me.LabelT25.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT25.myFloatingPoint = False
        Me.LabelT25.myFormat = "0"
        Me.LabelT25.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT25.myOffset = 0
        Me.LabelT25.myP = 0
        Me.LabelT25.myValue = ""
        Me.LabelT25.Name = "LabelT25"
        Me.LabelT25.Size = New System.Drawing.Size(46, 20)
        Me.LabelT25.TabIndex = 1285
        Me.LabelT25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT25, "10.08")
        '
        'LabelT22
        '
        Me.LabelT22.BackColor = System.Drawing.Color.White
        Me.LabelT22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT22.ForeColor = System.Drawing.Color.Blue
        Me.LabelT22.Livello = 2
        Me.LabelT22.Location = New System.Drawing.Point(388, 194)
        Me.LabelT22.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT22.myB = 0
        Me.LabelT22.myComplemento2 = False
        Me.LabelT22.myDimValue = 2
        Me.LabelT22.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT22.myFloatingPoint = False
        Me.LabelT22.myFormat = "0"
        Me.LabelT22.myItemsCP = New String(-1) {}
        Me.LabelT22.myOffset = 0
        Me.LabelT22.myP = 0
        Me.LabelT22.myValue = ""
        Me.LabelT22.Name = "LabelT22"
        Me.LabelT22.Size = New System.Drawing.Size(46, 20)
        Me.LabelT22.TabIndex = 1283
        Me.LabelT22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT22, "11.07")
        '
        'LabelT23
        '
        Me.LabelT23.BackColor = System.Drawing.Color.White
        Me.LabelT23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT23.Livello = 2
        Me.LabelT23.Location = New System.Drawing.Point(336, 194)
        Me.LabelT23.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT23.myB = 0
        Me.LabelT23.myComplemento2 = False
        Me.LabelT23.myDimValue = 1
        Me.LabelT23.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT23.myFloatingPoint = False
        Me.LabelT23.myFormat = "0"
        Me.LabelT23.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT23.myOffset = 0
        Me.LabelT23.myP = 0
        Me.LabelT23.myValue = ""
        Me.LabelT23.Name = "LabelT23"
        Me.LabelT23.Size = New System.Drawing.Size(46, 20)
        Me.LabelT23.TabIndex = 1282
        Me.LabelT23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT23, "10.07")
        '
        'LabelT19
        '
        Me.LabelT19.BackColor = System.Drawing.Color.White
        Me.LabelT19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT19.ForeColor = System.Drawing.Color.Blue
        Me.LabelT19.Livello = 2
        Me.LabelT19.Location = New System.Drawing.Point(388, 168)
        Me.LabelT19.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT19.myB = 0
        Me.LabelT19.myComplemento2 = False
        Me.LabelT19.myDimValue = 2
        Me.LabelT19.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT19.myFloatingPoint = False
        Me.LabelT19.myFormat = "0"
        Me.LabelT19.myItemsCP = New String(-1) {}
        Me.LabelT19.myOffset = 0
        Me.LabelT19.myP = 0
        Me.LabelT19.myValue = ""
        Me.LabelT19.Name = "LabelT19"
        Me.LabelT19.Size = New System.Drawing.Size(46, 20)
        Me.LabelT19.TabIndex = 1280
        Me.LabelT19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT19, "11.06")
        '
        'LabelT20
        '
        Me.LabelT20.BackColor = System.Drawing.Color.White
        Me.LabelT20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT20.Livello = 2
        Me.LabelT20.Location = New System.Drawing.Point(336, 168)
        Me.LabelT20.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT20.myB = 0
        Me.LabelT20.myComplemento2 = False
        Me.LabelT20.myDimValue = 1
        Me.LabelT20.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT20.myFloatingPoint = False
        Me.LabelT20.myFormat = "0"
        Me.LabelT20.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT20.myOffset = 0
        Me.LabelT20.myP = 0
        Me.LabelT20.myValue = ""
        Me.LabelT20.Name = "LabelT20"
        Me.LabelT20.Size = New System.Drawing.Size(46, 20)
        Me.LabelT20.TabIndex = 1279
        Me.LabelT20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT20, "10.06")
        '
        'LabelT17
        '
        Me.LabelT17.BackColor = System.Drawing.Color.White
        Me.LabelT17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT17.ForeColor = System.Drawing.Color.Blue
        Me.LabelT17.Livello = 2
        Me.LabelT17.Location = New System.Drawing.Point(388, 142)
        Me.LabelT17.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT17.myB = 0
        Me.LabelT17.myComplemento2 = False
        Me.LabelT17.myDimValue = 2
        Me.LabelT17.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT17.myFloatingPoint = False
        Me.LabelT17.myFormat = "0"
        Me.LabelT17.myItemsCP = New String(-1) {}
        Me.LabelT17.myOffset = 0
        Me.LabelT17.myP = 0
        Me.LabelT17.myValue = ""
        Me.LabelT17.Name = "LabelT17"
        Me.LabelT17.Size = New System.Drawing.Size(46, 20)
        Me.LabelT17.TabIndex = 1277
        Me.LabelT17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT17, "11.05")
        '
        'LabelT18
        '
        Me.LabelT18.BackColor = System.Drawing.Color.White
        Me.LabelT18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT18.Livello = 2
        Me.LabelT18.Location = New System.Drawing.Point(336, 142)
        Me.LabelT18.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT18.myB = 0
        Me.LabelT18.myComplemento2 = False
        Me.LabelT18.myDimValue = 1
        Me.LabelT18.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT18.myFloatingPoint = False
        Me.LabelT18.myFormat = "0"
        Me.LabelT18.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT18.myOffset = 0
        Me.LabelT18.myP = 0
        Me.LabelT18.myValue = ""
        Me.LabelT18.Name = "LabelT18"
        Me.LabelT18.Size = New System.Drawing.Size(46, 20)
        Me.LabelT18.TabIndex = 1276
        Me.LabelT18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT18, "10.05")
        '
        'LabelT15
        '
        Me.LabelT15.BackColor = System.Drawing.Color.White
        Me.LabelT15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT15.ForeColor = System.Drawing.Color.Blue
        Me.LabelT15.Livello = 2
        Me.LabelT15.Location = New System.Drawing.Point(388, 116)
        Me.LabelT15.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT15.myB = 0
        Me.LabelT15.myComplemento2 = False
        Me.LabelT15.myDimValue = 2
        Me.LabelT15.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT15.myFloatingPoint = False
        Me.LabelT15.myFormat = "0"
        Me.LabelT15.myItemsCP = New String(-1) {}
        Me.LabelT15.myOffset = 0
        Me.LabelT15.myP = 0
        Me.LabelT15.myValue = ""
        Me.LabelT15.Name = "LabelT15"
        Me.LabelT15.Size = New System.Drawing.Size(46, 20)
        Me.LabelT15.TabIndex = 1274
        Me.LabelT15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT15, "11.04")
        '
        'LabelT16
        '
        Me.LabelT16.BackColor = System.Drawing.Color.White
        Me.LabelT16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT16.Livello = 2
        Me.LabelT16.Location = New System.Drawing.Point(336, 116)
        Me.LabelT16.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT16.myB = 0
        Me.LabelT16.myComplemento2 = False
        Me.LabelT16.myDimValue = 1
        Me.LabelT16.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT16.myFloatingPoint = False
        Me.LabelT16.myFormat = "0"
        Me.LabelT16.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT16.myOffset = 0
        Me.LabelT16.myP = 0
        Me.LabelT16.myValue = ""
        Me.LabelT16.Name = "LabelT16"
        Me.LabelT16.Size = New System.Drawing.Size(46, 20)
        Me.LabelT16.TabIndex = 1273
        Me.LabelT16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT16, "10.04")
        '
        'LabelT13
        '
        Me.LabelT13.BackColor = System.Drawing.Color.White
        Me.LabelT13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT13.ForeColor = System.Drawing.Color.Blue
        Me.LabelT13.Livello = 2
        Me.LabelT13.Location = New System.Drawing.Point(388, 90)
        Me.LabelT13.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT13.myB = 0
        Me.LabelT13.myComplemento2 = False
        Me.LabelT13.myDimValue = 2
        Me.LabelT13.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT13.myFloatingPoint = False
        Me.LabelT13.myFormat = "0"
        Me.LabelT13.myItemsCP = New String(-1) {}
        Me.LabelT13.myOffset = 0
        Me.LabelT13.myP = 0
        Me.LabelT13.myValue = ""
        Me.LabelT13.Name = "LabelT13"
        Me.LabelT13.Size = New System.Drawing.Size(46, 20)
        Me.LabelT13.TabIndex = 1271
        Me.LabelT13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT13, "11.03")
        '
        'LabelT14
        '
        Me.LabelT14.BackColor = System.Drawing.Color.White
        Me.LabelT14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT14.Livello = 2
        Me.LabelT14.Location = New System.Drawing.Point(336, 90)
        Me.LabelT14.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT14.myB = 0
        Me.LabelT14.myComplemento2 = False
        Me.LabelT14.myDimValue = 1
        Me.LabelT14.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT14.myFloatingPoint = False
        Me.LabelT14.myFormat = "0"
        Me.LabelT14.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT14.myOffset = 0
        Me.LabelT14.myP = 0
        Me.LabelT14.myValue = ""
        Me.LabelT14.Name = "LabelT14"
        Me.LabelT14.Size = New System.Drawing.Size(46, 20)
        Me.LabelT14.TabIndex = 1270
        Me.LabelT14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT14, "10.03")
        '
        'LabelT11
        '
        Me.LabelT11.BackColor = System.Drawing.Color.White
        Me.LabelT11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT11.ForeColor = System.Drawing.Color.Blue
        Me.LabelT11.Livello = 2
        Me.LabelT11.Location = New System.Drawing.Point(388, 64)
        Me.LabelT11.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT11.myB = 0
        Me.LabelT11.myComplemento2 = False
        Me.LabelT11.myDimValue = 2
        Me.LabelT11.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT11.myFloatingPoint = False
        Me.LabelT11.myFormat = "0"
        Me.LabelT11.myItemsCP = New String(-1) {}
        Me.LabelT11.myOffset = 0
        Me.LabelT11.myP = 0
        Me.LabelT11.myValue = ""
        Me.LabelT11.Name = "LabelT11"
        Me.LabelT11.Size = New System.Drawing.Size(46, 20)
        Me.LabelT11.TabIndex = 1268
        Me.LabelT11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT11, "11.02")
        '
        'LabelT12
        '
        Me.LabelT12.BackColor = System.Drawing.Color.White
        Me.LabelT12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT12.Livello = 2
        Me.LabelT12.Location = New System.Drawing.Point(336, 64)
        Me.LabelT12.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT12.myB = 0
        Me.LabelT12.myComplemento2 = False
        Me.LabelT12.myDimValue = 1
        Me.LabelT12.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT12.myFloatingPoint = False
        Me.LabelT12.myFormat = "0"
        Me.LabelT12.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT12.myOffset = 0
        Me.LabelT12.myP = 0
        Me.LabelT12.myValue = ""
        Me.LabelT12.Name = "LabelT12"
        Me.LabelT12.Size = New System.Drawing.Size(46, 20)
        Me.LabelT12.TabIndex = 1267
        Me.LabelT12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT12, "10.02")
        '
        'LabelT295
        '
        Me.LabelT295.BackColor = System.Drawing.Color.White
        Me.LabelT295.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT295.ForeColor = System.Drawing.Color.Blue
        Me.LabelT295.Livello = 2
        Me.LabelT295.Location = New System.Drawing.Point(388, 38)
        Me.LabelT295.Margin = New System.Windows.Forms.Padding(3)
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
        Me.LabelT295.Size = New System.Drawing.Size(46, 20)
        Me.LabelT295.TabIndex = 1264
        Me.LabelT295.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT295, "11.01")
        '
        'LabelT83
        '
        Me.LabelT83.BackColor = System.Drawing.Color.White
        Me.LabelT83.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT83.Livello = 2
        Me.LabelT83.Location = New System.Drawing.Point(336, 38)
        Me.LabelT83.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT83.myB = 0
        Me.LabelT83.myComplemento2 = False
        Me.LabelT83.myDimValue = 1
        Me.LabelT83.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT83.myFloatingPoint = False
        Me.LabelT83.myFormat = "0"
        Me.LabelT83.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT83.myOffset = 0
        Me.LabelT83.myP = 0
        Me.LabelT83.myValue = ""
        Me.LabelT83.Name = "LabelT83"
        Me.LabelT83.Size = New System.Drawing.Size(46, 20)
        Me.LabelT83.TabIndex = 1150
        Me.LabelT83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT83, "10.01")
        '
        'LabelT53
        '
        Me.LabelT53.BackColor = System.Drawing.Color.White
        Me.LabelT53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT53.ForeColor = System.Drawing.Color.Blue
        Me.LabelT53.Livello = 2
        Me.LabelT53.Location = New System.Drawing.Point(336, 220)
        Me.LabelT53.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT53.myB = 0
        Me.LabelT53.myComplemento2 = False
        Me.LabelT53.myDimValue = 3
        Me.LabelT53.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT53.myFloatingPoint = False
        Me.LabelT53.myFormat = "0"
        Me.LabelT53.myItemsCP = New String(-1) {}
        Me.LabelT53.myOffset = 0
        Me.LabelT53.myP = 0
        Me.LabelT53.myValue = ""
        Me.LabelT53.Name = "LabelT53"
        Me.LabelT53.Size = New System.Drawing.Size(60, 20)
        Me.LabelT53.TabIndex = 1279
        Me.LabelT53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT53, "12.08")
        '
        'LabelT52
        '
        Me.LabelT52.BackColor = System.Drawing.Color.White
        Me.LabelT52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT52.ForeColor = System.Drawing.Color.Blue
        Me.LabelT52.Livello = 2
        Me.LabelT52.Location = New System.Drawing.Point(336, 194)
        Me.LabelT52.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT52.myB = 0
        Me.LabelT52.myComplemento2 = False
        Me.LabelT52.myDimValue = 3
        Me.LabelT52.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT52.myFloatingPoint = False
        Me.LabelT52.myFormat = "0"
        Me.LabelT52.myItemsCP = New String(-1) {}
        Me.LabelT52.myOffset = 0
        Me.LabelT52.myP = 0
        Me.LabelT52.myValue = ""
        Me.LabelT52.Name = "LabelT52"
        Me.LabelT52.Size = New System.Drawing.Size(60, 20)
        Me.LabelT52.TabIndex = 1277
        Me.LabelT52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT52, "12.07")
        '
        'LabelT51
        '
        Me.LabelT51.BackColor = System.Drawing.Color.White
        Me.LabelT51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT51.ForeColor = System.Drawing.Color.Blue
        Me.LabelT51.Livello = 2
        Me.LabelT51.Location = New System.Drawing.Point(336, 168)
        Me.LabelT51.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT51.myB = 0
        Me.LabelT51.myComplemento2 = False
        Me.LabelT51.myDimValue = 3
        Me.LabelT51.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT51.myFloatingPoint = False
        Me.LabelT51.myFormat = "0"
        Me.LabelT51.myItemsCP = New String(-1) {}
        Me.LabelT51.myOffset = 0
        Me.LabelT51.myP = 0
        Me.LabelT51.myValue = ""
        Me.LabelT51.Name = "LabelT51"
        Me.LabelT51.Size = New System.Drawing.Size(60, 20)
        Me.LabelT51.TabIndex = 1275
        Me.LabelT51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT51, "12.06")
        '
        'LabelT50
        '
        Me.LabelT50.BackColor = System.Drawing.Color.White
        Me.LabelT50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT50.ForeColor = System.Drawing.Color.Blue
        Me.LabelT50.Livello = 2
        Me.LabelT50.Location = New System.Drawing.Point(336, 142)
        Me.LabelT50.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT50.myB = 0
        Me.LabelT50.myComplemento2 = False
        Me.LabelT50.myDimValue = 3
        Me.LabelT50.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT50.myFloatingPoint = False
        Me.LabelT50.myFormat = "0"
        Me.LabelT50.myItemsCP = New String(-1) {}
        Me.LabelT50.myOffset = 0
        Me.LabelT50.myP = 0
        Me.LabelT50.myValue = ""
        Me.LabelT50.Name = "LabelT50"
        Me.LabelT50.Size = New System.Drawing.Size(60, 20)
        Me.LabelT50.TabIndex = 1273
        Me.LabelT50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT50, "12.05")
        '
        'LabelT49
        '
        Me.LabelT49.BackColor = System.Drawing.Color.White
        Me.LabelT49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT49.ForeColor = System.Drawing.Color.Blue
        Me.LabelT49.Livello = 2
        Me.LabelT49.Location = New System.Drawing.Point(336, 116)
        Me.LabelT49.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT49.myB = 0
        Me.LabelT49.myComplemento2 = False
        Me.LabelT49.myDimValue = 3
        Me.LabelT49.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT49.myFloatingPoint = False
        Me.LabelT49.myFormat = "0"
        Me.LabelT49.myItemsCP = New String(-1) {}
        Me.LabelT49.myOffset = 0
        Me.LabelT49.myP = 0
        Me.LabelT49.myValue = ""
        Me.LabelT49.Name = "LabelT49"
        Me.LabelT49.Size = New System.Drawing.Size(60, 20)
        Me.LabelT49.TabIndex = 1271
        Me.LabelT49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT49, "12.04")
        '
        'LabelT48
        '
        Me.LabelT48.BackColor = System.Drawing.Color.White
        Me.LabelT48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT48.ForeColor = System.Drawing.Color.Blue
        Me.LabelT48.Livello = 2
        Me.LabelT48.Location = New System.Drawing.Point(336, 90)
        Me.LabelT48.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT48.myB = 0
        Me.LabelT48.myComplemento2 = False
        Me.LabelT48.myDimValue = 3
        Me.LabelT48.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT48.myFloatingPoint = False
        Me.LabelT48.myFormat = "0"
        Me.LabelT48.myItemsCP = New String(-1) {}
        Me.LabelT48.myOffset = 0
        Me.LabelT48.myP = 0
        Me.LabelT48.myValue = ""
        Me.LabelT48.Name = "LabelT48"
        Me.LabelT48.Size = New System.Drawing.Size(60, 20)
        Me.LabelT48.TabIndex = 1269
        Me.LabelT48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT48, "12.03")
        '
        'LabelT46
        '
        Me.LabelT46.BackColor = System.Drawing.Color.White
        Me.LabelT46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT46.ForeColor = System.Drawing.Color.Blue
        Me.LabelT46.Livello = 2
        Me.LabelT46.Location = New System.Drawing.Point(336, 64)
        Me.LabelT46.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT46.myB = 0
        Me.LabelT46.myComplemento2 = False
        Me.LabelT46.myDimValue = 3
        Me.LabelT46.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT46.myFloatingPoint = False
        Me.LabelT46.myFormat = "0"
        Me.LabelT46.myItemsCP = New String(-1) {}
        Me.LabelT46.myOffset = 0
        Me.LabelT46.myP = 0
        Me.LabelT46.myValue = ""
        Me.LabelT46.Name = "LabelT46"
        Me.LabelT46.Size = New System.Drawing.Size(60, 20)
        Me.LabelT46.TabIndex = 1267
        Me.LabelT46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT46, "12.02")
        '
        'LabelT45
        '
        Me.LabelT45.BackColor = System.Drawing.Color.White
        Me.LabelT45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT45.ForeColor = System.Drawing.Color.Blue
        Me.LabelT45.Livello = 2
        Me.LabelT45.Location = New System.Drawing.Point(336, 38)
        Me.LabelT45.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT45.myB = 0
        Me.LabelT45.myComplemento2 = False
        Me.LabelT45.myDimValue = 3
        Me.LabelT45.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT45.myFloatingPoint = False
        Me.LabelT45.myFormat = "0"
        Me.LabelT45.myItemsCP = New String(-1) {}
        Me.LabelT45.myOffset = 0
        Me.LabelT45.myP = 0
        Me.LabelT45.myValue = ""
        Me.LabelT45.Name = "LabelT45"
        Me.LabelT45.Size = New System.Drawing.Size(60, 20)
        Me.LabelT45.TabIndex = 1265
        Me.LabelT45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT45, "12.01")
        '
        'CheckBox1
        '
        Me.CheckBox1.AccessibleName = "8"
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox1.Location = New System.Drawing.Point(3, 100)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 1142
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AccessibleName = "8"
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox2.Location = New System.Drawing.Point(3, 130)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 1143
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AccessibleName = "8"
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox3.Location = New System.Drawing.Point(3, 160)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 1144
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AccessibleName = "8"
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox4.Location = New System.Drawing.Point(3, 190)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 1145
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AccessibleName = "8"
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox5.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox5.Location = New System.Drawing.Point(3, 220)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5.TabIndex = 1146
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AccessibleName = "8"
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox6.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox6.Location = New System.Drawing.Point(3, 250)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox6.TabIndex = 1147
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AccessibleName = "8"
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox7.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox7.Location = New System.Drawing.Point(3, 10)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox7.TabIndex = 1148
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AccessibleName = "8"
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox8.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox8.Location = New System.Drawing.Point(3, 40)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox8.TabIndex = 1149
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AccessibleName = "8"
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox9.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox9.Location = New System.Drawing.Point(3, 70)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox9.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox9.TabIndex = 1150
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'Label735
        '
        Me.Label735.AutoEllipsis = True
        Me.Label735.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label735.ForeColor = System.Drawing.Color.Black
        Me.Label735.Location = New System.Drawing.Point(20, 248)
        Me.Label735.Name = "Label735"
        Me.Label735.Size = New System.Drawing.Size(40, 16)
        Me.Label735.TabIndex = 1088
        Me.Label735.Tag = ""
        Me.Label735.Text = "V3B"
        Me.Label735.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label736
        '
        Me.Label736.AutoEllipsis = True
        Me.Label736.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label736.ForeColor = System.Drawing.Color.Black
        Me.Label736.Location = New System.Drawing.Point(20, 222)
        Me.Label736.Name = "Label736"
        Me.Label736.Size = New System.Drawing.Size(40, 16)
        Me.Label736.TabIndex = 1087
        Me.Label736.Tag = ""
        Me.Label736.Text = "V3A"
        Me.Label736.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label737
        '
        Me.Label737.AutoEllipsis = True
        Me.Label737.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label737.ForeColor = System.Drawing.Color.Black
        Me.Label737.Location = New System.Drawing.Point(20, 196)
        Me.Label737.Name = "Label737"
        Me.Label737.Size = New System.Drawing.Size(40, 16)
        Me.Label737.TabIndex = 1086
        Me.Label737.Tag = ""
        Me.Label737.Text = "V2B"
        Me.Label737.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label738
        '
        Me.Label738.AutoEllipsis = True
        Me.Label738.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label738.ForeColor = System.Drawing.Color.Black
        Me.Label738.Location = New System.Drawing.Point(20, 40)
        Me.Label738.Name = "Label738"
        Me.Label738.Size = New System.Drawing.Size(40, 16)
        Me.Label738.TabIndex = 1080
        Me.Label738.Tag = ""
        Me.Label738.Text = "OC1"
        Me.Label738.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label739
        '
        Me.Label739.AutoEllipsis = True
        Me.Label739.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label739.ForeColor = System.Drawing.Color.Black
        Me.Label739.Location = New System.Drawing.Point(20, 170)
        Me.Label739.Name = "Label739"
        Me.Label739.Size = New System.Drawing.Size(40, 16)
        Me.Label739.TabIndex = 1085
        Me.Label739.Tag = ""
        Me.Label739.Text = "V2A"
        Me.Label739.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label740
        '
        Me.Label740.AutoEllipsis = True
        Me.Label740.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label740.ForeColor = System.Drawing.Color.Black
        Me.Label740.Location = New System.Drawing.Point(20, 66)
        Me.Label740.Name = "Label740"
        Me.Label740.Size = New System.Drawing.Size(40, 16)
        Me.Label740.TabIndex = 1081
        Me.Label740.Tag = ""
        Me.Label740.Text = "OC2"
        Me.Label740.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label741
        '
        Me.Label741.AutoEllipsis = True
        Me.Label741.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label741.ForeColor = System.Drawing.Color.Black
        Me.Label741.Location = New System.Drawing.Point(20, 144)
        Me.Label741.Name = "Label741"
        Me.Label741.Size = New System.Drawing.Size(40, 16)
        Me.Label741.TabIndex = 1084
        Me.Label741.Tag = ""
        Me.Label741.Text = "V1B"
        Me.Label741.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label742
        '
        Me.Label742.AutoEllipsis = True
        Me.Label742.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label742.ForeColor = System.Drawing.Color.Black
        Me.Label742.Location = New System.Drawing.Point(20, 92)
        Me.Label742.Name = "Label742"
        Me.Label742.Size = New System.Drawing.Size(40, 16)
        Me.Label742.TabIndex = 1082
        Me.Label742.Tag = ""
        Me.Label742.Text = "OT1"
        Me.Label742.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label743
        '
        Me.Label743.AutoEllipsis = True
        Me.Label743.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label743.ForeColor = System.Drawing.Color.Black
        Me.Label743.Location = New System.Drawing.Point(20, 118)
        Me.Label743.Name = "Label743"
        Me.Label743.Size = New System.Drawing.Size(40, 16)
        Me.Label743.TabIndex = 1083
        Me.Label743.Tag = ""
        Me.Label743.Text = "V1A"
        Me.Label743.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Tab_Service)
        Me.TabControl1.Controls.Add(Me.Tab_Generali)
    End Sub

End Class
