Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart50()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmVaporeL1))
        Me.LabelT104.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT104.myFloatingPoint = False
        Me.LabelT104.myFormat = "0"
        Me.LabelT104.myItemsCP = Nothing
        Me.LabelT104.myOffset = 0
        Me.LabelT104.myP = 0
        Me.LabelT104.myValue = ""
        Me.LabelT104.Name = "LabelT104"
        Me.LabelT104.Size = New System.Drawing.Size(100, 21)
        Me.LabelT104.TabIndex = 1102
        Me.LabelT104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT104, "12.14")
        '
        'LabelT105
        '
        Me.LabelT105.BackColor = System.Drawing.Color.White
        Me.LabelT105.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT105.Livello = 2
        Me.LabelT105.Location = New System.Drawing.Point(327, 333)
        Me.LabelT105.myB = 0
        Me.LabelT105.myComplemento2 = False
        Me.LabelT105.myDimValue = 1
        Me.LabelT105.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT105.myFloatingPoint = False
        Me.LabelT105.myFormat = "0"
        Me.LabelT105.myItemsCP = Nothing
        Me.LabelT105.myOffset = 0
        Me.LabelT105.myP = 0
        Me.LabelT105.myValue = ""
        Me.LabelT105.Name = "LabelT105"
        Me.LabelT105.Size = New System.Drawing.Size(100, 21)
        Me.LabelT105.TabIndex = 1101
        Me.LabelT105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT105, "12.13")
        '
        'LabelT106
        '
        Me.LabelT106.BackColor = System.Drawing.Color.White
        Me.LabelT106.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT106.Livello = 2
        Me.LabelT106.Location = New System.Drawing.Point(327, 309)
        Me.LabelT106.myB = 0
        Me.LabelT106.myComplemento2 = False
        Me.LabelT106.myDimValue = 1
        Me.LabelT106.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT106.myFloatingPoint = False
        Me.LabelT106.myFormat = "0"
        Me.LabelT106.myItemsCP = Nothing
        Me.LabelT106.myOffset = 0
        Me.LabelT106.myP = 0
        Me.LabelT106.myValue = ""
        Me.LabelT106.Name = "LabelT106"
        Me.LabelT106.Size = New System.Drawing.Size(100, 21)
        Me.LabelT106.TabIndex = 1100
        Me.LabelT106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT106, "12.12")
        '
        'LabelT107
        '
        Me.LabelT107.BackColor = System.Drawing.Color.White
        Me.LabelT107.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT107.Livello = 2
        Me.LabelT107.Location = New System.Drawing.Point(327, 285)
        Me.LabelT107.myB = 0
        Me.LabelT107.myComplemento2 = False
        Me.LabelT107.myDimValue = 1
        Me.LabelT107.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT107.myFloatingPoint = False
        Me.LabelT107.myFormat = "0"
        Me.LabelT107.myItemsCP = Nothing
        Me.LabelT107.myOffset = 0
        Me.LabelT107.myP = 0
        Me.LabelT107.myValue = ""
        Me.LabelT107.Name = "LabelT107"
        Me.LabelT107.Size = New System.Drawing.Size(100, 21)
        Me.LabelT107.TabIndex = 1099
        Me.LabelT107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT107, "12.11")
        '
        'LabelT108
        '
        Me.LabelT108.BackColor = System.Drawing.Color.White
        Me.LabelT108.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT108.Livello = 2
        Me.LabelT108.Location = New System.Drawing.Point(327, 261)
        Me.LabelT108.myB = 0
        Me.LabelT108.myComplemento2 = False
        Me.LabelT108.myDimValue = 1
        Me.LabelT108.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT108.myFloatingPoint = False
        Me.LabelT108.myFormat = "0"
        Me.LabelT108.myItemsCP = Nothing
        Me.LabelT108.myOffset = 0
        Me.LabelT108.myP = 0
        Me.LabelT108.myValue = ""
        Me.LabelT108.Name = "LabelT108"
        Me.LabelT108.Size = New System.Drawing.Size(100, 21)
        Me.LabelT108.TabIndex = 1098
        Me.LabelT108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT108, "12.10")
        '
        'LabelT109
        '
        Me.LabelT109.BackColor = System.Drawing.Color.White
        Me.LabelT109.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT109.Livello = 2
        Me.LabelT109.Location = New System.Drawing.Point(327, 237)
        Me.LabelT109.myB = 0
        Me.LabelT109.myComplemento2 = False
        Me.LabelT109.myDimValue = 1
        Me.LabelT109.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT109.myFloatingPoint = False
        Me.LabelT109.myFormat = "0"
        Me.LabelT109.myItemsCP = Nothing
        Me.LabelT109.myOffset = 0
        Me.LabelT109.myP = 0
        Me.LabelT109.myValue = ""
        Me.LabelT109.Name = "LabelT109"
        Me.LabelT109.Size = New System.Drawing.Size(100, 21)
        Me.LabelT109.TabIndex = 1097
        Me.LabelT109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT109, "12.09")
        '
        'LabelT110
        '
        Me.LabelT110.BackColor = System.Drawing.Color.White
        Me.LabelT110.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT110.Livello = 2
        Me.LabelT110.Location = New System.Drawing.Point(327, 213)
        Me.LabelT110.myB = 0
        Me.LabelT110.myComplemento2 = False
        Me.LabelT110.myDimValue = 1
        Me.LabelT110.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT110.myFloatingPoint = False
        Me.LabelT110.myFormat = "0"
        Me.LabelT110.myItemsCP = Nothing
        Me.LabelT110.myOffset = 0
        Me.LabelT110.myP = 0
        Me.LabelT110.myValue = ""
        Me.LabelT110.Name = "LabelT110"
        Me.LabelT110.Size = New System.Drawing.Size(100, 21)
        Me.LabelT110.TabIndex = 1096
        Me.LabelT110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT110, "12.08")
        '
        'LabelT111
        '
        Me.LabelT111.BackColor = System.Drawing.Color.White
        Me.LabelT111.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT111.Livello = 2
        Me.LabelT111.Location = New System.Drawing.Point(327, 189)
        Me.LabelT111.myB = 0
        Me.LabelT111.myComplemento2 = False
        Me.LabelT111.myDimValue = 1
        Me.LabelT111.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT111.myFloatingPoint = False
        Me.LabelT111.myFormat = "0"
        Me.LabelT111.myItemsCP = Nothing
        Me.LabelT111.myOffset = 0
        Me.LabelT111.myP = 0
        Me.LabelT111.myValue = ""
        Me.LabelT111.Name = "LabelT111"
        Me.LabelT111.Size = New System.Drawing.Size(100, 21)
        Me.LabelT111.TabIndex = 1095
        Me.LabelT111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT111, "12.07")
        '
        'LabelT112
        '
        Me.LabelT112.BackColor = System.Drawing.Color.White
        Me.LabelT112.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT112.Livello = 2
        Me.LabelT112.Location = New System.Drawing.Point(327, 165)
        Me.LabelT112.myB = 0
        Me.LabelT112.myComplemento2 = False
        Me.LabelT112.myDimValue = 1
        Me.LabelT112.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT112.myFloatingPoint = False
        Me.LabelT112.myFormat = "0"
        Me.LabelT112.myItemsCP = Nothing
        Me.LabelT112.myOffset = 0
        Me.LabelT112.myP = 0
        Me.LabelT112.myValue = ""
        Me.LabelT112.Name = "LabelT112"
        Me.LabelT112.Size = New System.Drawing.Size(100, 21)
        Me.LabelT112.TabIndex = 1094
        Me.LabelT112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT112, "12.06")
        '
        'LabelT113
        '
        Me.LabelT113.BackColor = System.Drawing.Color.White
        Me.LabelT113.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT113.Livello = 2
        Me.LabelT113.Location = New System.Drawing.Point(327, 141)
        Me.LabelT113.myB = 0
        Me.LabelT113.myComplemento2 = False
        Me.LabelT113.myDimValue = 1
        Me.LabelT113.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT113.myFloatingPoint = False
        Me.LabelT113.myFormat = "0"
        Me.LabelT113.myItemsCP = Nothing
        Me.LabelT113.myOffset = 0
        Me.LabelT113.myP = 0
        Me.LabelT113.myValue = ""
        Me.LabelT113.Name = "LabelT113"
        Me.LabelT113.Size = New System.Drawing.Size(100, 21)
        Me.LabelT113.TabIndex = 1093
        Me.LabelT113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT113, "12.05")
        '
        'LabelT114
        '
        Me.LabelT114.BackColor = System.Drawing.Color.White
        Me.LabelT114.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT114.Livello = 2
        Me.LabelT114.Location = New System.Drawing.Point(327, 117)
        Me.LabelT114.myB = 0
        Me.LabelT114.myComplemento2 = False
        Me.LabelT114.myDimValue = 1
        Me.LabelT114.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT114.myFloatingPoint = False
        Me.LabelT114.myFormat = "0"
        Me.LabelT114.myItemsCP = Nothing
        Me.LabelT114.myOffset = 0
        Me.LabelT114.myP = 0
        Me.LabelT114.myValue = ""
        Me.LabelT114.Name = "LabelT114"
        Me.LabelT114.Size = New System.Drawing.Size(100, 21)
        Me.LabelT114.TabIndex = 1092
        Me.LabelT114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT114, "12.04")
        '
        'LabelT115
        '
        Me.LabelT115.BackColor = System.Drawing.Color.White
        Me.LabelT115.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT115.Livello = 2
        Me.LabelT115.Location = New System.Drawing.Point(327, 93)
        Me.LabelT115.myB = 0
        Me.LabelT115.myComplemento2 = False
        Me.LabelT115.myDimValue = 1
        Me.LabelT115.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT115.myFloatingPoint = False
        Me.LabelT115.myFormat = "0"
        Me.LabelT115.myItemsCP = Nothing
        Me.LabelT115.myOffset = 0
        Me.LabelT115.myP = 0
        Me.LabelT115.myValue = ""
        Me.LabelT115.Name = "LabelT115"
        Me.LabelT115.Size = New System.Drawing.Size(100, 21)
        Me.LabelT115.TabIndex = 1091
        Me.LabelT115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT115, "12.03")
        '
        'LabelT116
        '
        Me.LabelT116.BackColor = System.Drawing.Color.White
        Me.LabelT116.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT116.Livello = 2
        Me.LabelT116.Location = New System.Drawing.Point(327, 69)
        Me.LabelT116.myB = 0
        Me.LabelT116.myComplemento2 = False
        Me.LabelT116.myDimValue = 1
        Me.LabelT116.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT116.myFloatingPoint = False
        Me.LabelT116.myFormat = "0"
        Me.LabelT116.myItemsCP = Nothing
        Me.LabelT116.myOffset = 0
        Me.LabelT116.myP = 0
        Me.LabelT116.myValue = ""
        Me.LabelT116.Name = "LabelT116"
        Me.LabelT116.Size = New System.Drawing.Size(100, 21)
        Me.LabelT116.TabIndex = 1090
        Me.LabelT116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT116, "12.02")
        '
        'LabelT117
        '
        Me.LabelT117.BackColor = System.Drawing.Color.White
        Me.LabelT117.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT117.Livello = 2
        Me.LabelT117.Location = New System.Drawing.Point(327, 45)
        Me.LabelT117.myB = 0
        Me.LabelT117.myComplemento2 = False
        Me.LabelT117.myDimValue = 1
        Me.LabelT117.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT117.myFloatingPoint = False
        Me.LabelT117.myFormat = "0"
        Me.LabelT117.myItemsCP = Nothing
        Me.LabelT117.myOffset = 0
        Me.LabelT117.myP = 0
        Me.LabelT117.myValue = ""
        Me.LabelT117.Name = "LabelT117"
        Me.LabelT117.Size = New System.Drawing.Size(100, 21)
        Me.LabelT117.TabIndex = 1089
        Me.LabelT117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT117, "12.01")
        '
        'TimerMN
        '
        Me.TimerMN.Interval = 3000
        '
        'Label43
        '
        Me.Label43.AutoEllipsis = True
        Me.Label43.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(25, 25)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(400, 13)
        Me.Label43.TabIndex = 696
        Me.Label43.Text = "Temperatura ambiente (Ingresso PT4)"
        '
        'Label100
        '
        Me.Label100.AutoEllipsis = True
        Me.Label100.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(25, 337)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(400, 13)
        Me.Label100.TabIndex = 722
        Me.Label100.Text = "Pressione mandata vapore %  (Ingresso IC1E2)"
        '
        'Label101
        '
        Me.Label101.AutoEllipsis = True
        Me.Label101.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(25, 313)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(400, 13)
        Me.Label101.TabIndex = 720
        Me.Label101.Text = "Temperatura fumi  (Ingresso PT9E1)"
        '
        'Label104
        '
        Me.Label104.AutoEllipsis = True
        Me.Label104.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(25, 49)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(400, 13)
        Me.Label104.TabIndex = 698
        Me.Label104.Text = "Valore pressione caldaia %  (Ingresso IC1)"
        '
        'Label301
        '
        Me.Label301.AutoEllipsis = True
        Me.Label301.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label301.Location = New System.Drawing.Point(591, 150)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(400, 13)
        Me.Label301.TabIndex = 744
        Me.Label301.Text = "Temperatura uscita fumi economizzatore 2 (Ingresso PT8E2)"
        '
        'Label304
        '
        Me.Label304.AutoEllipsis = True
        Me.Label304.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label304.Location = New System.Drawing.Point(25, 361)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(400, 13)
        Me.Label304.TabIndex = 724
        Me.Label304.Text = "Pressione mandata vapore Bar  (Ingresso IC1E2)"
        '
        'Label306
        '
        Me.Label306.AutoEllipsis = True
        Me.Label306.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label306.Location = New System.Drawing.Point(25, 289)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(400, 13)
        Me.Label306.TabIndex = 718
        Me.Label306.Text = "Pulsante reset allarmi  (Ingresso PT8E1)"
        '
        'Label307
        '
        Me.Label307.AutoEllipsis = True
        Me.Label307.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label307.Location = New System.Drawing.Point(25, 73)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(400, 13)
        Me.Label307.TabIndex = 700
        Me.Label307.Text = "Valore pressione caldaia Bar  (Ingresso IC1)"
        '
        'Label309
        '
        Me.Label309.AutoEllipsis = True
        Me.Label309.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label309.Location = New System.Drawing.Point(591, 125)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(400, 13)
        Me.Label309.TabIndex = 742
        Me.Label309.Text = "Temperatura entrata fumi economizzatore 1 (Ingresso PT7E2)"
        '
        'Label312
        '
        Me.Label312.AutoEllipsis = True
        Me.Label312.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label312.Location = New System.Drawing.Point(25, 385)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(400, 13)
        Me.Label312.TabIndex = 726
        Me.Label312.Text = "Pressione cascata %   (Ingresso IC2E2)"
        '
        'Label313
        '
        Me.Label313.AutoEllipsis = True
        Me.Label313.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label313.Location = New System.Drawing.Point(25, 265)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(400, 13)
        Me.Label313.TabIndex = 716
        Me.Label313.Text = "Abilitazione produzione vapore (Ingresso PT2E1)"
        '
        'Label314
        '
        Me.Label314.AutoEllipsis = True
        Me.Label314.AutoSize = True
        Me.Label314.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label314.ForeColor = System.Drawing.Color.Blue
        Me.Label314.Location = New System.Drawing.Point(591, 219)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(71, 16)
        Me.Label314.TabIndex = 748
        Me.Label314.Text = "ALLARMI"
        Me.Label314.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Red
        Me.TextBox1.Location = New System.Drawing.Point(594, 237)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(500, 237)
        Me.TextBox1.TabIndex = 617
        Me.TextBox1.Text = vbCrLf & vbCrLf
        '
        'Label315
        '
        Me.Label315.AutoEllipsis = True
        Me.Label315.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label315.Location = New System.Drawing.Point(591, 175)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(400, 13)
        Me.Label315.TabIndex = 746
        Me.Label315.Text = "Valore % ingresso analogico 0-10 Volt (Ingresso IT1)"
        '
        'Label318
        '
        Me.Label318.AutoEllipsis = True
        Me.Label318.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label318.Location = New System.Drawing.Point(25, 97)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(400, 13)
        Me.Label318.TabIndex = 702
        Me.Label318.Text = "Presenza tensione ausiliari bruciatore  (Ingresso F1)"
        '
        'Label320
        '
        Me.Label320.AutoEllipsis = True
        Me.Label320.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label320.Location = New System.Drawing.Point(591, 100)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(400, 13)
        Me.Label320.TabIndex = 740
        Me.Label320.Text = "Temperatura uscita acqua economizzatore 2 (Ingresso PT5E2)"
        '
        'Label323
        '
        Me.Label323.AutoEllipsis = True
        Me.Label323.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label323.Location = New System.Drawing.Point(25, 409)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(400, 13)
        Me.Label323.TabIndex = 728
        Me.Label323.Text = "Pressione cascata Bar (Ingresso IC2E2)"
        '
        'Label325
        '
        Me.Label325.AutoEllipsis = True
        Me.Label325.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label325.Location = New System.Drawing.Point(25, 241)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(400, 13)
        Me.Label325.TabIndex = 714
        Me.Label325.Text = "Consenso pompe  (Ingresso PT1E1)"
        '
        'Label326
        '
        Me.Label326.AutoEllipsis = True
        Me.Label326.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label326.Location = New System.Drawing.Point(25, 121)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(400, 13)
        Me.Label326.TabIndex = 704
        Me.Label326.Text = "Presenza fiamma bruciatore  (Ingresso F2)"
        '
        'Label328
        '
        Me.Label328.AutoEllipsis = True
        Me.Label328.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label328.Location = New System.Drawing.Point(591, 75)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(400, 13)
        Me.Label328.TabIndex = 738
        Me.Label328.Text = "Temperatura ingresso acqua economizzatore 2 (Ingresso PT4E2)"
        '
        'Label331
        '
        Me.Label331.AutoEllipsis = True
        Me.Label331.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label331.Location = New System.Drawing.Point(25, 433)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(400, 13)
        Me.Label331.TabIndex = 730
        Me.Label331.Text = "Pressione mandata pompe %  (Ingresso IC3E2)"
        '
        'Label333
        '
        Me.Label333.AutoEllipsis = True
        Me.Label333.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label333.Location = New System.Drawing.Point(25, 217)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(400, 13)
        Me.Label333.TabIndex = 712
        Me.Label333.Text = "Valore TDS  µS  (Ingresso IC3E1)"
        '
        'Label334
        '
        Me.Label334.AutoEllipsis = True
        Me.Label334.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label334.Location = New System.Drawing.Point(25, 145)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(400, 13)
        Me.Label334.TabIndex = 706
        Me.Label334.Text = "Valore feedback modulazione bruciatore  %  (Ingresso IC1E1)"
        '
        'Label336
        '
        Me.Label336.AutoEllipsis = True
        Me.Label336.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label336.Location = New System.Drawing.Point(591, 50)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(400, 13)
        Me.Label336.TabIndex = 736
        Me.Label336.Text = "Temperatura uscita acqua economizzatore 1 (Ingresso PT2E2)"
        '
        'Label339
        '
        Me.Label339.AutoEllipsis = True
        Me.Label339.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label339.Location = New System.Drawing.Point(25, 457)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(400, 13)
        Me.Label339.TabIndex = 732
        Me.Label339.Text = "Pressione mandata pompe Bar  (Ingresso IC3E2)"
        '
        'Label341
        '
        Me.Label341.AutoEllipsis = True
        Me.Label341.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label341.Location = New System.Drawing.Point(25, 193)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(400, 13)
        Me.Label341.TabIndex = 710
        Me.Label341.Text = "Valore TDS  %  (Ingresso IC3E1)"
        '
        'Label342
        '
        Me.Label342.AutoEllipsis = True
        Me.Label342.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label342.Location = New System.Drawing.Point(25, 169)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(400, 13)
        Me.Label342.TabIndex = 708
        Me.Label342.Text = "Valore livello  %  (Ingresso IC2E1)"
        '
        'Label344
        '
        Me.Label344.AutoEllipsis = True
        Me.Label344.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label344.Location = New System.Drawing.Point(591, 25)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(400, 13)
        Me.Label344.TabIndex = 734
        Me.Label344.Text = "Temperatura ingresso acqua economizzatore 1 (Ingresso PT1E2)"
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox26.ForeColor = System.Drawing.Color.Black
        Me.CheckBox26.Location = New System.Drawing.Point(981, 145)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox26.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox26.TabIndex = 927
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox27.ForeColor = System.Drawing.Color.Black
        Me.CheckBox27.Location = New System.Drawing.Point(981, 121)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox27.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox27.TabIndex = 925
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox28.ForeColor = System.Drawing.Color.Black
        Me.CheckBox28.Location = New System.Drawing.Point(981, 97)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox28.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox28.TabIndex = 923
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'CheckBox29
        '
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox29.ForeColor = System.Drawing.Color.Black
        Me.CheckBox29.Location = New System.Drawing.Point(981, 73)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox29.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox29.TabIndex = 921
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox30.ForeColor = System.Drawing.Color.Black
        Me.CheckBox30.Location = New System.Drawing.Point(981, 49)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox30.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox30.TabIndex = 919
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox31.ForeColor = System.Drawing.Color.Black
        Me.CheckBox31.Location = New System.Drawing.Point(421, 457)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox31.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox31.TabIndex = 917
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'CheckBox32
        '
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox32.ForeColor = System.Drawing.Color.Black
        Me.CheckBox32.Location = New System.Drawing.Point(421, 433)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox32.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox32.TabIndex = 915
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'CheckBox33
        '
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox33.ForeColor = System.Drawing.Color.Black
        Me.CheckBox33.Location = New System.Drawing.Point(421, 409)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox33.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox33.TabIndex = 913
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'CheckBox34
        '
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox34.ForeColor = System.Drawing.Color.Black
        Me.CheckBox34.Location = New System.Drawing.Point(420, 385)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox34.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox34.TabIndex = 911
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'CheckBox35
        '
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox35.ForeColor = System.Drawing.Color.Black
        Me.CheckBox35.Location = New System.Drawing.Point(420, 361)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox35.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox35.TabIndex = 909
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'CheckBox36
        '
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox36.ForeColor = System.Drawing.Color.Black
        Me.CheckBox36.Location = New System.Drawing.Point(420, 337)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox36.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox36.TabIndex = 907
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'CheckBox37
        '
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox37.ForeColor = System.Drawing.Color.Black
        Me.CheckBox37.Location = New System.Drawing.Point(420, 313)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox37.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox37.TabIndex = 905
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'CheckBox38
        '
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox38.ForeColor = System.Drawing.Color.Black
        Me.CheckBox38.Location = New System.Drawing.Point(420, 289)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox38.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox38.TabIndex = 903
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'CheckBox39
        '
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox39.ForeColor = System.Drawing.Color.Black
        Me.CheckBox39.Location = New System.Drawing.Point(420, 265)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox39.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox39.TabIndex = 901
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'CheckBox40
        '
        Me.CheckBox40.AutoSize = True
        Me.CheckBox40.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox40.ForeColor = System.Drawing.Color.Black
        Me.CheckBox40.Location = New System.Drawing.Point(420, 241)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox40.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox40.TabIndex = 899
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'CheckBox41
        '
        Me.CheckBox41.AutoSize = True
        Me.CheckBox41.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox41.ForeColor = System.Drawing.Color.Black
        Me.CheckBox41.Location = New System.Drawing.Point(420, 193)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox41.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox41.TabIndex = 897
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'CheckBox42
        '
        Me.CheckBox42.AutoSize = True
        Me.CheckBox42.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox42.ForeColor = System.Drawing.Color.Black
        Me.CheckBox42.Location = New System.Drawing.Point(420, 217)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox42.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox42.TabIndex = 895
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'CheckBox43
        '
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox43.ForeColor = System.Drawing.Color.Black
        Me.CheckBox43.Location = New System.Drawing.Point(420, 169)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox43.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox43.TabIndex = 893
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'CheckBox44
        '
        Me.CheckBox44.AutoSize = True
        Me.CheckBox44.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox44.ForeColor = System.Drawing.Color.Black
        Me.CheckBox44.Location = New System.Drawing.Point(420, 145)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox44.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox44.TabIndex = 891
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'CheckBox45
        '
        Me.CheckBox45.AutoSize = True
        Me.CheckBox45.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox45.ForeColor = System.Drawing.Color.Black
        Me.CheckBox45.Location = New System.Drawing.Point(420, 121)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox45.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox45.TabIndex = 889
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'CheckBox46
        '
        Me.CheckBox46.AutoSize = True
        Me.CheckBox46.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox46.ForeColor = System.Drawing.Color.Black
        Me.CheckBox46.Location = New System.Drawing.Point(420, 97)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox46.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox46.TabIndex = 887
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'CheckBox47
        '
        Me.CheckBox47.AutoSize = True
        Me.CheckBox47.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox47.ForeColor = System.Drawing.Color.Black
        Me.CheckBox47.Location = New System.Drawing.Point(420, 73)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox47.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox47.TabIndex = 885
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'CheckBox48
        '
        Me.CheckBox48.AutoSize = True
        Me.CheckBox48.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox48.ForeColor = System.Drawing.Color.Black
        Me.CheckBox48.Location = New System.Drawing.Point(420, 49)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox48.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox48.TabIndex = 883
        Me.CheckBox48.UseVisualStyleBackColor = True
        '
        'CheckBox49
        '
        Me.CheckBox49.AutoSize = True
        Me.CheckBox49.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox49.ForeColor = System.Drawing.Color.Black
        Me.CheckBox49.Location = New System.Drawing.Point(981, 25)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox49.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox49.TabIndex = 881
        Me.CheckBox49.UseVisualStyleBackColor = True
        '
        'CheckBox50
        '
        Me.CheckBox50.AutoSize = True
        Me.CheckBox50.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox50.ForeColor = System.Drawing.Color.Black
        Me.CheckBox50.Location = New System.Drawing.Point(420, 25)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox50.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox50.TabIndex = 880
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'Label613
        '
        Me.Label613.AutoEllipsis = True
        Me.Label613.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label613.ForeColor = System.Drawing.Color.Blue
        Me.Label613.Location = New System.Drawing.Point(977, 215)
        Me.Label613.Name = "Label613"
        Me.Label613.Size = New System.Drawing.Size(130, 19)
        Me.Label613.TabIndex = 826
        Me.Label613.Text = "Timeout forzature"
        Me.Label613.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CalendarFont = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.CustomFormat = "HH:mm:ss"
        Me.DateTimePicker2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2.Location = New System.Drawing.Point(997, 235)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.ShowUpDown = True
        Me.DateTimePicker2.Size = New System.Drawing.Size(90, 21)
        Me.DateTimePicker2.TabIndex = 823
        Me.DateTimePicker2.Value = New Date(2010, 4, 20, 0, 0, 0, 0)
        '
        'SaveFileDialogCFG
        '
        Me.SaveFileDialogCFG.Filter = "Configuration files (*.cfg)|*.cfg"
        Me.SaveFileDialogCFG.RestoreDirectory = True
        '
        'OpenFileDialogCFG
        '
        Me.OpenFileDialogCFG.Filter = "Configuration files (*.cfg)|*.cfg"
        Me.OpenFileDialogCFG.RestoreDirectory = True
        '
        'TimerF2
        '
        Me.TimerF2.Interval = 10
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "File DataLogger|*.csv"
        Me.SaveFileDialog1.RestoreDirectory = True
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 1500
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 1500
        Me.ToolTip1.ReshowDelay = 1000
        '
        'TimerL
        '
        Me.TimerL.Interval = 10
        '
        'ToolTipParExtra
        '
        Me.ToolTipParExtra.Active = False
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.FillWeight = 70.0!
        Me.DataGridViewImageColumn2.HeaderText = "ALLARMI"
        Me.DataGridViewImageColumn2.Image = CType(resources.GetObject("DataGridViewImageColumn2.Image"), System.Drawing.Image)
        Me.DataGridViewImageColumn2.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.ReadOnly = True
        Me.DataGridViewImageColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewImageColumn2.Width = 68
        '
        'DataGridViewImageColumn3
        '
        Me.DataGridViewImageColumn3.HeaderText = "Download"
        Me.DataGridViewImageColumn3.Image = CType(resources.GetObject("DataGridViewImageColumn3.Image"), System.Drawing.Image)
        Me.DataGridViewImageColumn3.Name = "DataGridViewImageColumn3"
        Me.DataGridViewImageColumn3.ReadOnly = True
        Me.DataGridViewImageColumn3.Width = 180
        '
        'LabelUser
        '
        Me.LabelUser.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LabelUser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelUser.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUser.ForeColor = System.Drawing.Color.Blue
        Me.LabelUser.Image = CType(resources.GetObject("LabelUser.Image"), System.Drawing.Image)
        Me.LabelUser.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelUser.Location = New System.Drawing.Point(946, 0)
        Me.LabelUser.Name = "LabelUser"
        Me.LabelUser.Size = New System.Drawing.Size(90, 21)
        Me.LabelUser.TabIndex = 690
        Me.LabelUser.Text = "SERVICE"
        Me.LabelUser.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TimerRepeat
        '
        Me.TimerRepeat.Interval = 10
        '
        'FileSystemWatcher1
        '
        Me.FileSystemWatcher1.EnableRaisingEvents = True
        Me.FileSystemWatcher1.SynchronizingObject = Me
        '
        'PanelButton
        '
        Me.PanelButton.Controls.Add(Me.CheckBoxMonitor)
        Me.PanelButton.Controls.Add(Me.ButtonL)
        Me.PanelButton.Controls.Add(Me.ButtonOF)
        Me.PanelButton.Controls.Add(Me.ButtonM)
        Me.PanelButton.Controls.Add(Me.ButtonSF)
        Me.PanelButton.Controls.Add(Me.ButtonA)
        Me.PanelButton.Controls.Add(Me.ButtonIsel)
        Me.PanelButton.Controls.Add(Me.ButtonS)
        Me.PanelButton.Controls.Add(Me.ButtonIall)
        Me.PanelButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelButton.Location = New System.Drawing.Point(0, 629)
        Me.PanelButton.Name = "PanelButton"
        Me.PanelButton.Size = New System.Drawing.Size(1172, 39)
        Me.PanelButton.TabIndex = 0
        '
        'FrmVaporeL1
        '
        Me.AccessibleDescription = ""
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(1172, 668)
        Me.Controls.Add(Me.PanelButton)
        Me.Controls.Add(Me.LabelUser)
        Me.Controls.Add(Me.LabelStatusID)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmVaporeL1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = ""
        Me.Text = "0"
        Me.TabControl1.ResumeLayout(False)
        Me.TP_Ind.ResumeLayout(False)
        Me.Panel_MI.ResumeLayout(False)
        Me.Panel_MI.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.DGV_Ind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabSlaveBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP_Configurazione.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TP_Conf_Gen.ResumeLayout(False)
        Me.TP_Conf_Gen.PerformLayout()
        CType(Me.NumericUpDownT469, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.NumericUpDownT205, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownT206, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownT207, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownT208, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownT209, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownT210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownT212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownT213, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownT214, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownT216, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownT217, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownT218, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownT219, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownT220, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownT232, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownT230, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownT229, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownT228, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownT121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownT227, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownT120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownT24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownT46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownT12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownT21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownT22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownT11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownT428, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownT421, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownT420, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownT346, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownT319, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownT307, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
