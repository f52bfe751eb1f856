Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart40()
        '
        'LabelT21
        '
        Me.LabelT21.BackColor = System.Drawing.Color.White
        Me.LabelT21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT21.Livello = 2
        Me.LabelT21.Location = New System.Drawing.Point(345, 84)
        Me.LabelT21.myB = 0
        Me.LabelT21.myComplemento2 = True
        Me.LabelT21.myDimValue = 2
        Me.LabelT21.myDivisor = New Decimal(New Integer() {100, 0, 0, 0})
        Me.LabelT21.myFloatingPoint = False
        Me.LabelT21.myFormat = "0.00"
        Me.LabelT21.myItemsCP = Nothing
        Me.LabelT21.myOffset = 0
        Me.LabelT21.myP = 0
        Me.LabelT21.myValue = ""
        Me.LabelT21.Name = "LabelT21"
        Me.LabelT21.Size = New System.Drawing.Size(100, 21)
        Me.LabelT21.TabIndex = 971
        Me.LabelT21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT21, "11.29")
        '
        'LabelT22
        '
        Me.LabelT22.BackColor = System.Drawing.Color.White
        Me.LabelT22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT22.Livello = 2
        Me.LabelT22.Location = New System.Drawing.Point(825, 204)
        Me.LabelT22.myB = 0
        Me.LabelT22.myComplemento2 = False
        Me.LabelT22.myDimValue = 1
        Me.LabelT22.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT22.myFloatingPoint = False
        Me.LabelT22.myFormat = "0.0"
        Me.LabelT22.myItemsCP = Nothing
        Me.LabelT22.myOffset = 0
        Me.LabelT22.myP = 0
        Me.LabelT22.myValue = ""
        Me.LabelT22.Name = "LabelT22"
        Me.LabelT22.Size = New System.Drawing.Size(100, 21)
        Me.LabelT22.TabIndex = 970
        Me.LabelT22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT22, "11.28")
        '
        'LabelT23
        '
        Me.LabelT23.BackColor = System.Drawing.Color.White
        Me.LabelT23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT23.Livello = 2
        Me.LabelT23.Location = New System.Drawing.Point(825, 180)
        Me.LabelT23.myB = 0
        Me.LabelT23.myComplemento2 = False
        Me.LabelT23.myDimValue = 1
        Me.LabelT23.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT23.myFloatingPoint = False
        Me.LabelT23.myFormat = "0.0"
        Me.LabelT23.myItemsCP = Nothing
        Me.LabelT23.myOffset = 0
        Me.LabelT23.myP = 0
        Me.LabelT23.myValue = ""
        Me.LabelT23.Name = "LabelT23"
        Me.LabelT23.Size = New System.Drawing.Size(100, 21)
        Me.LabelT23.TabIndex = 969
        Me.LabelT23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT23, "11.27")
        '
        'LabelT24
        '
        Me.LabelT24.BackColor = System.Drawing.Color.White
        Me.LabelT24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT24.Livello = 2
        Me.LabelT24.Location = New System.Drawing.Point(825, 156)
        Me.LabelT24.myB = 0
        Me.LabelT24.myComplemento2 = False
        Me.LabelT24.myDimValue = 1
        Me.LabelT24.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT24.myFloatingPoint = False
        Me.LabelT24.myFormat = "0"
        Me.LabelT24.myItemsCP = Nothing
        Me.LabelT24.myOffset = 0
        Me.LabelT24.myP = 0
        Me.LabelT24.myValue = ""
        Me.LabelT24.Name = "LabelT24"
        Me.LabelT24.Size = New System.Drawing.Size(100, 21)
        Me.LabelT24.TabIndex = 968
        Me.LabelT24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT24, "11.26")
        '
        'LabelT25
        '
        Me.LabelT25.BackColor = System.Drawing.Color.White
        Me.LabelT25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT25.Livello = 2
        Me.LabelT25.Location = New System.Drawing.Point(825, 132)
        Me.LabelT25.myB = 0
        Me.LabelT25.myComplemento2 = True
        Me.LabelT25.myDimValue = 2
        Me.LabelT25.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT25.myFloatingPoint = False
        Me.LabelT25.myFormat = "0.0"
        Me.LabelT25.myItemsCP = Nothing
        Me.LabelT25.myOffset = 0
        Me.LabelT25.myP = 0
        Me.LabelT25.myValue = ""
        Me.LabelT25.Name = "LabelT25"
        Me.LabelT25.Size = New System.Drawing.Size(100, 21)
        Me.LabelT25.TabIndex = 967
        Me.LabelT25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT25, "11.25")
        '
        'LabelT26
        '
        Me.LabelT26.BackColor = System.Drawing.Color.White
        Me.LabelT26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT26.Livello = 2
        Me.LabelT26.Location = New System.Drawing.Point(825, 108)
        Me.LabelT26.myB = 0
        Me.LabelT26.myComplemento2 = True
        Me.LabelT26.myDimValue = 2
        Me.LabelT26.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT26.myFloatingPoint = False
        Me.LabelT26.myFormat = "0.0"
        Me.LabelT26.myItemsCP = Nothing
        Me.LabelT26.myOffset = 0
        Me.LabelT26.myP = 0
        Me.LabelT26.myValue = ""
        Me.LabelT26.Name = "LabelT26"
        Me.LabelT26.Size = New System.Drawing.Size(100, 21)
        Me.LabelT26.TabIndex = 966
        Me.LabelT26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT26, "11.24")
        '
        'LabelT27
        '
        Me.LabelT27.BackColor = System.Drawing.Color.White
        Me.LabelT27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT27.Livello = 2
        Me.LabelT27.Location = New System.Drawing.Point(825, 84)
        Me.LabelT27.myB = 0
        Me.LabelT27.myComplemento2 = True
        Me.LabelT27.myDimValue = 2
        Me.LabelT27.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT27.myFloatingPoint = False
        Me.LabelT27.myFormat = "0.0"
        Me.LabelT27.myItemsCP = Nothing
        Me.LabelT27.myOffset = 0
        Me.LabelT27.myP = 0
        Me.LabelT27.myValue = ""
        Me.LabelT27.Name = "LabelT27"
        Me.LabelT27.Size = New System.Drawing.Size(100, 21)
        Me.LabelT27.TabIndex = 965
        Me.LabelT27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT27, "11.23")
        '
        'LabelT28
        '
        Me.LabelT28.BackColor = System.Drawing.Color.White
        Me.LabelT28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT28.Livello = 2
        Me.LabelT28.Location = New System.Drawing.Point(825, 60)
        Me.LabelT28.myB = 0
        Me.LabelT28.myComplemento2 = True
        Me.LabelT28.myDimValue = 2
        Me.LabelT28.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT28.myFloatingPoint = False
        Me.LabelT28.myFormat = "0.0"
        Me.LabelT28.myItemsCP = Nothing
        Me.LabelT28.myOffset = 0
        Me.LabelT28.myP = 0
        Me.LabelT28.myValue = ""
        Me.LabelT28.Name = "LabelT28"
        Me.LabelT28.Size = New System.Drawing.Size(100, 21)
        Me.LabelT28.TabIndex = 964
        Me.LabelT28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT28, "11.22")
        '
        'LabelT29
        '
        Me.LabelT29.BackColor = System.Drawing.Color.White
        Me.LabelT29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT29.Livello = 2
        Me.LabelT29.Location = New System.Drawing.Point(825, 36)
        Me.LabelT29.myB = 0
        Me.LabelT29.myComplemento2 = True
        Me.LabelT29.myDimValue = 2
        Me.LabelT29.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT29.myFloatingPoint = False
        Me.LabelT29.myFormat = "0.0"
        Me.LabelT29.myItemsCP = Nothing
        Me.LabelT29.myOffset = 0
        Me.LabelT29.myP = 0
        Me.LabelT29.myValue = ""
        Me.LabelT29.Name = "LabelT29"
        Me.LabelT29.Size = New System.Drawing.Size(100, 21)
        Me.LabelT29.TabIndex = 963
        Me.LabelT29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT29, "11.21")
        '
        'LabelT30
        '
        Me.LabelT30.BackColor = System.Drawing.Color.White
        Me.LabelT30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT30.Livello = 2
        Me.LabelT30.Location = New System.Drawing.Point(825, 12)
        Me.LabelT30.myB = 0
        Me.LabelT30.myComplemento2 = True
        Me.LabelT30.myDimValue = 2
        Me.LabelT30.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT30.myFloatingPoint = False
        Me.LabelT30.myFormat = "0.0"
        Me.LabelT30.myItemsCP = Nothing
        Me.LabelT30.myOffset = 0
        Me.LabelT30.myP = 0
        Me.LabelT30.myValue = ""
        Me.LabelT30.Name = "LabelT30"
        Me.LabelT30.Size = New System.Drawing.Size(100, 21)
        Me.LabelT30.TabIndex = 962
        Me.LabelT30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT30, "11.20")
        '
        'LabelT20
        '
        Me.LabelT20.BackColor = System.Drawing.Color.White
        Me.LabelT20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT20.Livello = 2
        Me.LabelT20.Location = New System.Drawing.Point(345, 443)
        Me.LabelT20.myB = 0
        Me.LabelT20.myComplemento2 = False
        Me.LabelT20.myDimValue = 1
        Me.LabelT20.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT20.myFloatingPoint = False
        Me.LabelT20.myFormat = "0"
        Me.LabelT20.myItemsCP = Nothing
        Me.LabelT20.myOffset = 0
        Me.LabelT20.myP = 0
        Me.LabelT20.myValue = ""
        Me.LabelT20.Name = "LabelT20"
        Me.LabelT20.Size = New System.Drawing.Size(100, 21)
        Me.LabelT20.TabIndex = 961
        Me.LabelT20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT20, "11.18")
        '
        'LabelT19
        '
        Me.LabelT19.BackColor = System.Drawing.Color.White
        Me.LabelT19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT19.Livello = 2
        Me.LabelT19.Location = New System.Drawing.Point(345, 420)
        Me.LabelT19.myB = 0
        Me.LabelT19.myComplemento2 = False
        Me.LabelT19.myDimValue = 1
        Me.LabelT19.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT19.myFloatingPoint = False
        Me.LabelT19.myFormat = "0.0"
        Me.LabelT19.myItemsCP = Nothing
        Me.LabelT19.myOffset = 0
        Me.LabelT19.myP = 0
        Me.LabelT19.myValue = ""
        Me.LabelT19.Name = "LabelT19"
        Me.LabelT19.Size = New System.Drawing.Size(100, 21)
        Me.LabelT19.TabIndex = 960
        Me.LabelT19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT19, "11.17")
        '
        'LabelT18
        '
        Me.LabelT18.BackColor = System.Drawing.Color.White
        Me.LabelT18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT18.Livello = 2
        Me.LabelT18.Location = New System.Drawing.Point(345, 396)
        Me.LabelT18.myB = 0
        Me.LabelT18.myComplemento2 = False
        Me.LabelT18.myDimValue = 1
        Me.LabelT18.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT18.myFloatingPoint = False
        Me.LabelT18.myFormat = "0"
        Me.LabelT18.myItemsCP = Nothing
        Me.LabelT18.myOffset = 0
        Me.LabelT18.myP = 0
        Me.LabelT18.myValue = ""
        Me.LabelT18.Name = "LabelT18"
        Me.LabelT18.Size = New System.Drawing.Size(100, 21)
        Me.LabelT18.TabIndex = 959
        Me.LabelT18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT18, "11.16")
        '
        'LabelT17
        '
        Me.LabelT17.BackColor = System.Drawing.Color.White
        Me.LabelT17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT17.Livello = 2
        Me.LabelT17.Location = New System.Drawing.Point(345, 372)
        Me.LabelT17.myB = 0
        Me.LabelT17.myComplemento2 = False
        Me.LabelT17.myDimValue = 1
        Me.LabelT17.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT17.myFloatingPoint = False
        Me.LabelT17.myFormat = "0.0"
        Me.LabelT17.myItemsCP = Nothing
        Me.LabelT17.myOffset = 0
        Me.LabelT17.myP = 0
        Me.LabelT17.myValue = ""
        Me.LabelT17.Name = "LabelT17"
        Me.LabelT17.Size = New System.Drawing.Size(100, 21)
        Me.LabelT17.TabIndex = 958
        Me.LabelT17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT17, "11.15")
        '
        'LabelT16
        '
        Me.LabelT16.BackColor = System.Drawing.Color.White
        Me.LabelT16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT16.Livello = 2
        Me.LabelT16.Location = New System.Drawing.Point(345, 348)
        Me.LabelT16.myB = 0
        Me.LabelT16.myComplemento2 = False
        Me.LabelT16.myDimValue = 1
        Me.LabelT16.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT16.myFloatingPoint = False
        Me.LabelT16.myFormat = "0"
        Me.LabelT16.myItemsCP = Nothing
        Me.LabelT16.myOffset = 0
        Me.LabelT16.myP = 0
        Me.LabelT16.myValue = ""
        Me.LabelT16.Name = "LabelT16"
        Me.LabelT16.Size = New System.Drawing.Size(100, 21)
        Me.LabelT16.TabIndex = 957
        Me.LabelT16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT16, "11.14")
        '
        'LabelT15
        '
        Me.LabelT15.BackColor = System.Drawing.Color.White
        Me.LabelT15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT15.Livello = 2
        Me.LabelT15.Location = New System.Drawing.Point(345, 324)
        Me.LabelT15.myB = 0
        Me.LabelT15.myComplemento2 = True
        Me.LabelT15.myDimValue = 2
        Me.LabelT15.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT15.myFloatingPoint = False
        Me.LabelT15.myFormat = "0.0"
        Me.LabelT15.myItemsCP = Nothing
        Me.LabelT15.myOffset = 0
        Me.LabelT15.myP = 0
        Me.LabelT15.myValue = ""
        Me.LabelT15.Name = "LabelT15"
        Me.LabelT15.Size = New System.Drawing.Size(100, 21)
        Me.LabelT15.TabIndex = 956
        Me.LabelT15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT15, "11.13")
        '
        'LabelT14
        '
        Me.LabelT14.BackColor = System.Drawing.Color.White
        Me.LabelT14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT14.Livello = 2
        Me.LabelT14.Location = New System.Drawing.Point(345, 300)
        Me.LabelT14.myB = 0
        Me.LabelT14.myComplemento2 = False
        Me.LabelT14.myDimValue = 1
        Me.LabelT14.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT14.myFloatingPoint = False
        Me.LabelT14.myFormat = "0"
        Me.LabelT14.myItemsCP = New String() {"0=OPEN", "255=CLOSED"}
        Me.LabelT14.myOffset = 0
        Me.LabelT14.myP = 0
        Me.LabelT14.myValue = ""
        Me.LabelT14.Name = "LabelT14"
        Me.LabelT14.Size = New System.Drawing.Size(100, 21)
        Me.LabelT14.TabIndex = 955
        Me.LabelT14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT14, "11.12")
        '
        'LabelT13
        '
        Me.LabelT13.BackColor = System.Drawing.Color.White
        Me.LabelT13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT13.Livello = 2
        Me.LabelT13.Location = New System.Drawing.Point(345, 276)
        Me.LabelT13.myB = 0
        Me.LabelT13.myComplemento2 = False
        Me.LabelT13.myDimValue = 1
        Me.LabelT13.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT13.myFloatingPoint = False
        Me.LabelT13.myFormat = "0"
        Me.LabelT13.myItemsCP = New String() {"0=OPEN", "255=CLOSED"}
        Me.LabelT13.myOffset = 0
        Me.LabelT13.myP = 0
        Me.LabelT13.myValue = ""
        Me.LabelT13.Name = "LabelT13"
        Me.LabelT13.Size = New System.Drawing.Size(100, 21)
        Me.LabelT13.TabIndex = 954
        Me.LabelT13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT13, "11.11")
        '
        'LabelT12
        '
        Me.LabelT12.BackColor = System.Drawing.Color.White
        Me.LabelT12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT12.Livello = 2
        Me.LabelT12.Location = New System.Drawing.Point(345, 252)
        Me.LabelT12.myB = 0
        Me.LabelT12.myComplemento2 = False
        Me.LabelT12.myDimValue = 1
        Me.LabelT12.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT12.myFloatingPoint = False
        Me.LabelT12.myFormat = "0"
        Me.LabelT12.myItemsCP = New String() {"0=OPEN", "255=CLOSED"}
        Me.LabelT12.myOffset = 0
        Me.LabelT12.myP = 0
        Me.LabelT12.myValue = ""
        Me.LabelT12.Name = "LabelT12"
        Me.LabelT12.Size = New System.Drawing.Size(100, 21)
        Me.LabelT12.TabIndex = 953
        Me.LabelT12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT12, "11.10")
        '
        'LabelT11
        '
        Me.LabelT11.BackColor = System.Drawing.Color.White
        Me.LabelT11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT11.Livello = 2
        Me.LabelT11.Location = New System.Drawing.Point(345, 228)
        Me.LabelT11.myB = 0
        Me.LabelT11.myComplemento2 = True
        Me.LabelT11.myDimValue = 2
        Me.LabelT11.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT11.myFloatingPoint = False
        Me.LabelT11.myFormat = "0"
        Me.LabelT11.myItemsCP = Nothing
        Me.LabelT11.myOffset = 0
        Me.LabelT11.myP = 0
        Me.LabelT11.myValue = ""
        Me.LabelT11.Name = "LabelT11"
        Me.LabelT11.Size = New System.Drawing.Size(100, 21)
        Me.LabelT11.TabIndex = 952
        Me.LabelT11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT11, "11.09")
        '
        'LabelT10
        '
        Me.LabelT10.BackColor = System.Drawing.Color.White
        Me.LabelT10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT10.Livello = 2
        Me.LabelT10.Location = New System.Drawing.Point(345, 204)
        Me.LabelT10.myB = 0
        Me.LabelT10.myComplemento2 = False
        Me.LabelT10.myDimValue = 1
        Me.LabelT10.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT10.myFloatingPoint = False
        Me.LabelT10.myFormat = "0"
        Me.LabelT10.myItemsCP = Nothing
        Me.LabelT10.myOffset = 0
        Me.LabelT10.myP = 0
        Me.LabelT10.myValue = ""
        Me.LabelT10.Name = "LabelT10"
        Me.LabelT10.Size = New System.Drawing.Size(100, 21)
        Me.LabelT10.TabIndex = 951
        Me.LabelT10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT10, "11.08")
        '
        'LabelT9
        '
        Me.LabelT9.BackColor = System.Drawing.Color.White
        Me.LabelT9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT9.Livello = 2
        Me.LabelT9.Location = New System.Drawing.Point(345, 180)
        Me.LabelT9.myB = 0
        Me.LabelT9.myComplemento2 = False
        Me.LabelT9.myDimValue = 1
        Me.LabelT9.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT9.myFloatingPoint = False
        Me.LabelT9.myFormat = "0"
        Me.LabelT9.myItemsCP = Nothing
        Me.LabelT9.myOffset = 0
        Me.LabelT9.myP = 0
        Me.LabelT9.myValue = ""
        Me.LabelT9.Name = "LabelT9"
        Me.LabelT9.Size = New System.Drawing.Size(100, 21)
        Me.LabelT9.TabIndex = 950
        Me.LabelT9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT9, "11.07")
        '
        'LabelT8
        '
        Me.LabelT8.BackColor = System.Drawing.Color.White
        Me.LabelT8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT8.Livello = 2
        Me.LabelT8.Location = New System.Drawing.Point(345, 156)
        Me.LabelT8.myB = 0
        Me.LabelT8.myComplemento2 = False
        Me.LabelT8.myDimValue = 1
        Me.LabelT8.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT8.myFloatingPoint = False
        Me.LabelT8.myFormat = "0"
        Me.LabelT8.myItemsCP = Nothing
        Me.LabelT8.myOffset = 0
        Me.LabelT8.myP = 0
        Me.LabelT8.myValue = ""
        Me.LabelT8.Name = "LabelT8"
        Me.LabelT8.Size = New System.Drawing.Size(100, 21)
        Me.LabelT8.TabIndex = 949
        Me.LabelT8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT8, "11.06")
        '
        'LabelT7
        '
        Me.LabelT7.BackColor = System.Drawing.Color.White
        Me.LabelT7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT7.Livello = 2
        Me.LabelT7.Location = New System.Drawing.Point(345, 132)
        Me.LabelT7.myB = 0
        Me.LabelT7.myComplemento2 = False
        Me.LabelT7.myDimValue = 1
        Me.LabelT7.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT7.myFloatingPoint = False
        Me.LabelT7.myFormat = "0"
        Me.LabelT7.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT7.myOffset = 0
        Me.LabelT7.myP = 0
        Me.LabelT7.myValue = ""
        Me.LabelT7.Name = "LabelT7"
        Me.LabelT7.Size = New System.Drawing.Size(100, 21)
        Me.LabelT7.TabIndex = 948
        Me.LabelT7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT7, "11.05")
        '
        'LabelT6
        '
        Me.LabelT6.BackColor = System.Drawing.Color.White
        Me.LabelT6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT6.Livello = 2
        Me.LabelT6.Location = New System.Drawing.Point(345, 108)
        Me.LabelT6.myB = 0
        Me.LabelT6.myComplemento2 = False
        Me.LabelT6.myDimValue = 1
        Me.LabelT6.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT6.myFloatingPoint = False
        Me.LabelT6.myFormat = "0"
        Me.LabelT6.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT6.myOffset = 0
        Me.LabelT6.myP = 0
        Me.LabelT6.myValue = ""
        Me.LabelT6.Name = "LabelT6"
        Me.LabelT6.Size = New System.Drawing.Size(100, 21)
        Me.LabelT6.TabIndex = 947
        Me.LabelT6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT6, "11.04")
        '
        'LabelT5
        '
        Me.LabelT5.BackColor = System.Drawing.Color.White
        Me.LabelT5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT5.Livello = 2
        Me.LabelT5.Location = New System.Drawing.Point(345, 60)
        Me.LabelT5.myB = 0
        Me.LabelT5.myComplemento2 = True
        Me.LabelT5.myDimValue = 2
        Me.LabelT5.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT5.myFloatingPoint = False
        Me.LabelT5.myFormat = "0.0"
        Me.LabelT5.myItemsCP = Nothing
        Me.LabelT5.myOffset = 0
        Me.LabelT5.myP = 0
        Me.LabelT5.myValue = ""
        Me.LabelT5.Name = "LabelT5"
        Me.LabelT5.Size = New System.Drawing.Size(100, 21)
        Me.LabelT5.TabIndex = 946
        Me.LabelT5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT5, "11.03")
        '
        'LabelT4
        '
        Me.LabelT4.BackColor = System.Drawing.Color.White
        Me.LabelT4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT4.Livello = 2
        Me.LabelT4.Location = New System.Drawing.Point(345, 36)
        Me.LabelT4.myB = 0
        Me.LabelT4.myComplemento2 = False
        Me.LabelT4.myDimValue = 1
        Me.LabelT4.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT4.myFloatingPoint = False
        Me.LabelT4.myFormat = "0"
        Me.LabelT4.myItemsCP = Nothing
        Me.LabelT4.myOffset = 0
        Me.LabelT4.myP = 0
        Me.LabelT4.myValue = ""
        Me.LabelT4.Name = "LabelT4"
        Me.LabelT4.Size = New System.Drawing.Size(100, 21)
        Me.LabelT4.TabIndex = 945
        Me.LabelT4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT4, "11.02")
        '
        'LabelT3
        '
        Me.LabelT3.BackColor = System.Drawing.Color.White
        Me.LabelT3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT3.Livello = 2
        Me.LabelT3.Location = New System.Drawing.Point(345, 12)
        Me.LabelT3.myB = 0
        Me.LabelT3.myComplemento2 = True
        Me.LabelT3.myDimValue = 2
        Me.LabelT3.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT3.myFloatingPoint = False
        Me.LabelT3.myFormat = "0.0"
        Me.LabelT3.myItemsCP = Nothing
        Me.LabelT3.myOffset = 0
        Me.LabelT3.myP = 0
        Me.LabelT3.myValue = ""
        Me.LabelT3.Name = "LabelT3"
        Me.LabelT3.Size = New System.Drawing.Size(100, 21)
        Me.LabelT3.TabIndex = 944
        Me.LabelT3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT3, "11.01")
        '
        'TP_Stato_Out_Old
        '
        Me.TP_Stato_Out_Old.BackColor = System.Drawing.Color.Lavender
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label1078)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label1077)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT617)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT616)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label1037)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label825)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label729)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label730)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label731)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label732)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label733)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label734)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label751)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label752)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label753)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label754)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label136)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label560)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label354)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label524)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label527)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label532)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label535)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label540)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label543)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label548)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label556)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label346)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label350)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label351)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label352)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label357)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label359)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label522)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label529)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label530)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label537)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label538)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label545)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label546)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label553)
        Me.TP_Stato_Out_Old.Controls.Add(Me.Label554)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT400)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT308)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT309)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT310)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT311)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT312)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT313)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT314)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT315)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT316)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT317)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT51)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT52)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT53)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT54)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT55)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT56)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT57)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT33)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT34)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT35)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT36)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT37)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT38)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT39)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT40)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT41)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT42)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT43)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT44)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT45)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT46)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT47)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT48)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT49)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT50)
        Me.TP_Stato_Out_Old.Controls.Add(Me.LabelT32)
        Me.TP_Stato_Out_Old.Location = New System.Drawing.Point(4, 22)
        Me.TP_Stato_Out_Old.Name = "TP_Stato_Out_Old"
        Me.TP_Stato_Out_Old.Padding = New System.Windows.Forms.Padding(3)
        Me.TP_Stato_Out_Old.Size = New System.Drawing.Size(1148, 548)
        Me.TP_Stato_Out_Old.TabIndex = 1
        Me.TP_Stato_Out_Old.Tag = "566"
        Me.TP_Stato_Out_Old.Text = "USCITE"
        '
        'Label1078
        '
        Me.Label1078.AutoEllipsis = True
        Me.Label1078.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1078.ForeColor = System.Drawing.Color.Black
        Me.Label1078.Location = New System.Drawing.Point(496, 490)
        Me.Label1078.Name = "Label1078"
        Me.Label1078.Size = New System.Drawing.Size(300, 13)
        Me.Label1078.TabIndex = 1156
        Me.Label1078.Tag = "606"
        Me.Label1078.Text = "Pump status"
        Me.ToolTipPar.SetToolTip(Me.Label1078, "13.39")
        '
        'Label1077
        '
        Me.Label1077.AutoEllipsis = True
        Me.Label1077.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1077.ForeColor = System.Drawing.Color.Black
        Me.Label1077.Location = New System.Drawing.Point(496, 466)
        Me.Label1077.Name = "Label1077"
        Me.Label1077.Size = New System.Drawing.Size(300, 13)
        Me.Label1077.TabIndex = 1155
        Me.Label1077.Tag = "606"
        Me.Label1077.Text = "Deareator feed valve out"
        Me.ToolTipPar.SetToolTip(Me.Label1077, "13.38")
        '
        'LabelT617
        '
        Me.LabelT617.BackColor = System.Drawing.Color.White
        Me.LabelT617.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT617.Livello = 2
        Me.LabelT617.Location = New System.Drawing.Point(802, 486)
        Me.LabelT617.myB = 0
        Me.LabelT617.myComplemento2 = False
        Me.LabelT617.myDimValue = 1
        Me.LabelT617.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT617.myFloatingPoint = False
        Me.LabelT617.myFormat = "0"
        Me.LabelT617.myItemsCP = New String() {"0=OFF", "1=ON"}
        Me.LabelT617.myOffset = 0
        Me.LabelT617.myP = 0
        Me.LabelT617.myValue = ""
        Me.LabelT617.Name = "LabelT617"
        Me.LabelT617.Size = New System.Drawing.Size(100, 21)
        Me.LabelT617.TabIndex = 1154
        Me.LabelT617.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT617, "13.39")
        '
        'LabelT616
        '
        Me.LabelT616.BackColor = System.Drawing.Color.White
        Me.LabelT616.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT616.Livello = 2
        Me.LabelT616.Location = New System.Drawing.Point(802, 462)
        Me.LabelT616.myB = 0
        Me.LabelT616.myComplemento2 = False
        Me.LabelT616.myDimValue = 1
        Me.LabelT616.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT616.myFloatingPoint = False
        Me.LabelT616.myFormat = "0"
        Me.LabelT616.myItemsCP = New String() {"0=OFF", "1=ON"}
        Me.LabelT616.myOffset = 0
        Me.LabelT616.myP = 0
        Me.LabelT616.myValue = ""
        Me.LabelT616.Name = "LabelT616"
        Me.LabelT616.Size = New System.Drawing.Size(100, 21)
        Me.LabelT616.TabIndex = 1153
        Me.LabelT616.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT616, "13.38")
        '
        'Label1037
        '
        Me.Label1037.AutoSize = True
        Me.Label1037.ForeColor = System.Drawing.Color.Red
        Me.Label1037.Location = New System.Drawing.Point(1015, 12)
        Me.Label1037.Name = "Label1037"
        Me.Label1037.Size = New System.Drawing.Size(124, 13)
        Me.Label1037.TabIndex = 1152
        Me.Label1037.Text = "PAGINA NON USATA"
        '
        'Label825
        '
        Me.Label825.AutoEllipsis = True
        Me.Label825.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label825.ForeColor = System.Drawing.Color.Black
        Me.Label825.Location = New System.Drawing.Point(496, 442)
        Me.Label825.Name = "Label825"
        Me.Label825.Size = New System.Drawing.Size(300, 13)
        Me.Label825.TabIndex = 1150
        Me.Label825.Tag = "606"
        Me.Label825.Text = "Limitazioni potenza"
        Me.ToolTipPar.SetToolTip(Me.Label825, "13.37")
        '
        'Label729
        '
        Me.Label729.AutoEllipsis = True
        Me.Label729.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label729.ForeColor = System.Drawing.Color.Black
        Me.Label729.Location = New System.Drawing.Point(496, 370)
        Me.Label729.Name = "Label729"
        Me.Label729.Size = New System.Drawing.Size(300, 13)
        Me.Label729.TabIndex = 1144
        Me.Label729.Tag = "580"
        Me.Label729.Text = "V2BE3 Out"
        Me.ToolTipPar.SetToolTip(Me.Label729, "13.34")
        '
        'Label730
        '
        Me.Label730.AutoEllipsis = True
        Me.Label730.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label730.ForeColor = System.Drawing.Color.Black
        Me.Label730.Location = New System.Drawing.Point(496, 394)
        Me.Label730.Name = "Label730"
        Me.Label730.Size = New System.Drawing.Size(300, 13)
        Me.Label730.TabIndex = 1145
        Me.Label730.Tag = "581"
        Me.Label730.Text = "V3AE3 Out"
        Me.ToolTipPar.SetToolTip(Me.Label730, "13.35")
        '
        'Label731
        '
        Me.Label731.AutoEllipsis = True
        Me.Label731.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label731.ForeColor = System.Drawing.Color.Black
        Me.Label731.Location = New System.Drawing.Point(496, 418)
        Me.Label731.Name = "Label731"
        Me.Label731.Size = New System.Drawing.Size(300, 13)
        Me.Label731.TabIndex = 1146
        Me.Label731.Tag = "582"
        Me.Label731.Text = "V3BE3 Out"
        Me.ToolTipPar.SetToolTip(Me.Label731, "13.36")
        '
        'Label732
        '
        Me.Label732.AutoEllipsis = True
        Me.Label732.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label732.ForeColor = System.Drawing.Color.Black
        Me.Label732.Location = New System.Drawing.Point(496, 322)
        Me.Label732.Name = "Label732"
        Me.Label732.Size = New System.Drawing.Size(300, 13)
        Me.Label732.TabIndex = 1135
        Me.Label732.Tag = "578"
        Me.Label732.Text = "V1BE3 Out"
        Me.ToolTipPar.SetToolTip(Me.Label732, "13.32")
        '
        'Label733
        '
        Me.Label733.AutoEllipsis = True
        Me.Label733.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label733.ForeColor = System.Drawing.Color.Black
        Me.Label733.Location = New System.Drawing.Point(496, 298)
        Me.Label733.Name = "Label733"
        Me.Label733.Size = New System.Drawing.Size(300, 13)
        Me.Label733.TabIndex = 1134
        Me.Label733.Tag = "577"
        Me.Label733.Text = "V1AE3 Out"
        Me.ToolTipPar.SetToolTip(Me.Label733, "13.31")
        '
        'Label734
        '
        Me.Label734.AutoEllipsis = True
        Me.Label734.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label734.ForeColor = System.Drawing.Color.Black
        Me.Label734.Location = New System.Drawing.Point(496, 346)
        Me.Label734.Name = "Label734"
        Me.Label734.Size = New System.Drawing.Size(300, 13)
        Me.Label734.TabIndex = 1136
        Me.Label734.Tag = "579"
        Me.Label734.Text = "V2AE3 Out"
        Me.ToolTipPar.SetToolTip(Me.Label734, "13.33")
        '
        'Label751
        '
        Me.Label751.AutoEllipsis = True
        Me.Label751.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label751.ForeColor = System.Drawing.Color.Black
        Me.Label751.Location = New System.Drawing.Point(496, 274)
        Me.Label751.Name = "Label751"
        Me.Label751.Size = New System.Drawing.Size(300, 13)
        Me.Label751.TabIndex = 1133
        Me.Label751.Tag = "576"
        Me.Label751.Text = "OT1E3 Out (%)"
        Me.ToolTipPar.SetToolTip(Me.Label751, "13.30")
        '
        'Label752
        '
        Me.Label752.AutoEllipsis = True
        Me.Label752.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label752.ForeColor = System.Drawing.Color.Black
        Me.Label752.Location = New System.Drawing.Point(496, 250)
        Me.Label752.Name = "Label752"
        Me.Label752.Size = New System.Drawing.Size(300, 13)
        Me.Label752.TabIndex = 1132
        Me.Label752.Tag = "575"
        Me.Label752.Text = "OC2E3 Out (%)"
        Me.ToolTipPar.SetToolTip(Me.Label752, "13.29")
        '
        'Label753
        '
        Me.Label753.AutoEllipsis = True
        Me.Label753.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label753.ForeColor = System.Drawing.Color.Black
        Me.Label753.Location = New System.Drawing.Point(496, 226)
        Me.Label753.Name = "Label753"
        Me.Label753.Size = New System.Drawing.Size(300, 13)
        Me.Label753.TabIndex = 1131
        Me.Label753.Tag = "574"
        Me.Label753.Text = "OC1E3 Out (%)"
        Me.ToolTipPar.SetToolTip(Me.Label753, "13.28")
        '
        'Label754
        '
        Me.Label754.AutoEllipsis = True
        Me.Label754.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label754.ForeColor = System.Drawing.Color.Black
        Me.Label754.Location = New System.Drawing.Point(496, 202)
        Me.Label754.Name = "Label754"
        Me.Label754.Size = New System.Drawing.Size(300, 13)
        Me.Label754.TabIndex = 1130
        Me.Label754.Tag = "573"
        Me.Label754.Text = "OC2E2 Out (%)"
        Me.ToolTipPar.SetToolTip(Me.Label754, "13.27")
        '
        'Label136
        '
        Me.Label136.AutoEllipsis = True
        Me.Label136.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.Black
        Me.Label136.Location = New System.Drawing.Point(26, 466)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(300, 13)
        Me.Label136.TabIndex = 1129
        Me.Label136.Tag = "283"
        Me.Label136.Text = "V2AE2 Out"
        Me.ToolTipPar.SetToolTip(Me.Label136, "13.19")
        '
        'Label560
        '
        Me.Label560.AutoEllipsis = True
        Me.Label560.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label560.ForeColor = System.Drawing.Color.Black
        Me.Label560.Location = New System.Drawing.Point(496, 178)
        Me.Label560.Name = "Label560"
        Me.Label560.Size = New System.Drawing.Size(300, 13)
        Me.Label560.TabIndex = 1117
        Me.Label560.Tag = "290"
        Me.Label560.Text = "Reset Timer verifiche"
        Me.ToolTipPar.SetToolTip(Me.Label560, "13.26")
        Me.Label560.Visible = False
        '
        'Label354
        '
        Me.Label354.AutoEllipsis = True
        Me.Label354.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label354.ForeColor = System.Drawing.Color.Black
        Me.Label354.Location = New System.Drawing.Point(496, 154)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(300, 13)
        Me.Label354.TabIndex = 1116
        Me.Label354.Tag = "289"
        Me.Label354.Text = "Soft Start active"
        Me.ToolTipPar.SetToolTip(Me.Label354, "13.25")
        '
        'Label524
        '
        Me.Label524.AutoEllipsis = True
        Me.Label524.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label524.ForeColor = System.Drawing.Color.Black
        Me.Label524.Location = New System.Drawing.Point(496, 130)
        Me.Label524.Name = "Label524"
        Me.Label524.Size = New System.Drawing.Size(300, 13)
        Me.Label524.TabIndex = 1115
        Me.Label524.Tag = "288"
        Me.Label524.Text = "Steam production enabling"
        Me.ToolTipPar.SetToolTip(Me.Label524, "13.24")
        '
        'Label527
        '
        Me.Label527.AutoEllipsis = True
        Me.Label527.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label527.ForeColor = System.Drawing.Color.Black
        Me.Label527.Location = New System.Drawing.Point(26, 394)
        Me.Label527.Name = "Label527"
        Me.Label527.Size = New System.Drawing.Size(300, 13)
        Me.Label527.TabIndex = 1108
        Me.Label527.Tag = "280"
        Me.Label527.Text = "OT1E2 Output (%)"
        Me.ToolTipPar.SetToolTip(Me.Label527, "13.16")
        '
        'Label532
        '
        Me.Label532.AutoEllipsis = True
        Me.Label532.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label532.ForeColor = System.Drawing.Color.Black
        Me.Label532.Location = New System.Drawing.Point(496, 106)
        Me.Label532.Name = "Label532"
        Me.Label532.Size = New System.Drawing.Size(300, 13)
        Me.Label532.TabIndex = 1114
        Me.Label532.Tag = "287"
        Me.Label532.Text = "Steam Valve Modulation Rate (%)"
        Me.ToolTipPar.SetToolTip(Me.Label532, "13.23")
        '
        'Label535
        '
        Me.Label535.AutoEllipsis = True
        Me.Label535.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label535.ForeColor = System.Drawing.Color.Black
        Me.Label535.Location = New System.Drawing.Point(26, 418)
        Me.Label535.Name = "Label535"
        Me.Label535.Size = New System.Drawing.Size(300, 13)
        Me.Label535.TabIndex = 1109
        Me.Label535.Tag = "281"
        Me.Label535.Text = "V1AE2 Dosing Pump"
        Me.ToolTipPar.SetToolTip(Me.Label535, "13.17")
        '
        'Label540
        '
        Me.Label540.AutoEllipsis = True
        Me.Label540.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label540.ForeColor = System.Drawing.Color.Black
        Me.Label540.Location = New System.Drawing.Point(496, 82)
        Me.Label540.Name = "Label540"
        Me.Label540.Size = New System.Drawing.Size(300, 13)
        Me.Label540.TabIndex = 1113
        Me.Label540.Tag = "286"
        Me.Label540.Text = "V3BE2 Out"
        Me.ToolTipPar.SetToolTip(Me.Label540, "13.22")
        '
        'Label543
        '
        Me.Label543.AutoEllipsis = True
        Me.Label543.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label543.ForeColor = System.Drawing.Color.Black
        Me.Label543.Location = New System.Drawing.Point(26, 442)
        Me.Label543.Name = "Label543"
        Me.Label543.Size = New System.Drawing.Size(300, 13)
        Me.Label543.TabIndex = 1110
        Me.Label543.Tag = "282"
        Me.Label543.Text = "V1BE2 Out"
        Me.ToolTipPar.SetToolTip(Me.Label543, "13.18")
        '
        'Label548
        '
        Me.Label548.AutoEllipsis = True
        Me.Label548.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label548.ForeColor = System.Drawing.Color.Black
        Me.Label548.Location = New System.Drawing.Point(496, 58)
        Me.Label548.Name = "Label548"
        Me.Label548.Size = New System.Drawing.Size(300, 13)
        Me.Label548.TabIndex = 1112
        Me.Label548.Tag = "285"
        Me.Label548.Text = "V3AE2 Out"
        Me.ToolTipPar.SetToolTip(Me.Label548, "13.21")
        '
        'Label556
        '
        Me.Label556.AutoEllipsis = True
        Me.Label556.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label556.ForeColor = System.Drawing.Color.Black
        Me.Label556.Location = New System.Drawing.Point(496, 34)
        Me.Label556.Name = "Label556"
        Me.Label556.Size = New System.Drawing.Size(300, 13)
        Me.Label556.TabIndex = 1111
        Me.Label556.Tag = "284"
        Me.Label556.Text = "V2BE2 Out"
        Me.ToolTipPar.SetToolTip(Me.Label556, "13.20")
        '
        'Label346
        '
        Me.Label346.AutoEllipsis = True
        Me.Label346.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label346.ForeColor = System.Drawing.Color.Black
        Me.Label346.Location = New System.Drawing.Point(26, 34)
        Me.Label346.Name = "Label346"
    End Sub
End Class
