Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart28()
        '
        'LabelT228
        '
        Me.LabelT228.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT228, "10.21")
        '
        'LabelT229
        '
        Me.LabelT229.BackColor = System.Drawing.Color.White
        Me.LabelT229.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT229.ForeColor = System.Drawing.Color.Blue
        Me.LabelT229.Livello = 2
        Me.LabelT229.Location = New System.Drawing.Point(150, 177)
        Me.LabelT229.myB = 0
        Me.LabelT229.myComplemento2 = False
        Me.LabelT229.myDimValue = 1
        Me.LabelT229.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT229.myFloatingPoint = False
        Me.LabelT229.myFormat = "0"
        Me.LabelT229.myItemsCP = New String() {"0=OFF", "1=ON", "2=AUTO"}
        Me.LabelT229.myOffset = 0
        Me.LabelT229.myP = 0
        Me.LabelT229.myValue = ""
        Me.LabelT229.Name = "LabelT229"
        Me.LabelT229.Size = New System.Drawing.Size(43, 21)
        Me.LabelT229.TabIndex = 1146
        Me.LabelT229.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT229, "10.20")
        '
        'LabelT230
        '
        Me.LabelT230.BackColor = System.Drawing.Color.White
        Me.LabelT230.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT230.ForeColor = System.Drawing.Color.Blue
        Me.LabelT230.Livello = 2
        Me.LabelT230.Location = New System.Drawing.Point(150, 130)
        Me.LabelT230.myB = 0
        Me.LabelT230.myComplemento2 = False
        Me.LabelT230.myDimValue = 1
        Me.LabelT230.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT230.myFloatingPoint = False
        Me.LabelT230.myFormat = "0"
        Me.LabelT230.myItemsCP = New String() {"127=AUTO"}
        Me.LabelT230.myOffset = 0
        Me.LabelT230.myP = 0
        Me.LabelT230.myValue = ""
        Me.LabelT230.Name = "LabelT230"
        Me.LabelT230.Size = New System.Drawing.Size(43, 21)
        Me.LabelT230.TabIndex = 1145
        Me.LabelT230.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT230, "10.19")
        '
        'LabelT231
        '
        Me.LabelT231.BackColor = System.Drawing.Color.White
        Me.LabelT231.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT231.ForeColor = System.Drawing.Color.Blue
        Me.LabelT231.Livello = 2
        Me.LabelT231.Location = New System.Drawing.Point(150, 83)
        Me.LabelT231.myB = 0
        Me.LabelT231.myComplemento2 = False
        Me.LabelT231.myDimValue = 1
        Me.LabelT231.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT231.myFloatingPoint = False
        Me.LabelT231.myFormat = "0"
        Me.LabelT231.myItemsCP = New String() {"127=AUTO"}
        Me.LabelT231.myOffset = 0
        Me.LabelT231.myP = 0
        Me.LabelT231.myValue = ""
        Me.LabelT231.Name = "LabelT231"
        Me.LabelT231.Size = New System.Drawing.Size(43, 21)
        Me.LabelT231.TabIndex = 1144
        Me.LabelT231.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT231, "10.18")
        '
        'LabelT232
        '
        Me.LabelT232.BackColor = System.Drawing.Color.White
        Me.LabelT232.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT232.ForeColor = System.Drawing.Color.Blue
        Me.LabelT232.Livello = 2
        Me.LabelT232.Location = New System.Drawing.Point(150, 36)
        Me.LabelT232.myB = 0
        Me.LabelT232.myComplemento2 = False
        Me.LabelT232.myDimValue = 1
        Me.LabelT232.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT232.myFloatingPoint = False
        Me.LabelT232.myFormat = "0"
        Me.LabelT232.myItemsCP = New String() {"127=AUTO"}
        Me.LabelT232.myOffset = 0
        Me.LabelT232.myP = 0
        Me.LabelT232.myValue = ""
        Me.LabelT232.Name = "LabelT232"
        Me.LabelT232.Size = New System.Drawing.Size(43, 21)
        Me.LabelT232.TabIndex = 1143
        Me.LabelT232.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT232, "10.17")
        '
        'Label787
        '
        Me.Label787.AutoEllipsis = True
        Me.Label787.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label787.ForeColor = System.Drawing.Color.Black
        Me.Label787.Location = New System.Drawing.Point(10, 401)
        Me.Label787.Name = "Label787"
        Me.Label787.Size = New System.Drawing.Size(91, 43)
        Me.Label787.TabIndex = 1134
        Me.Label787.Tag = ""
        Me.Label787.Text = "V3B"
        Me.Label787.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label787, "27.25")
        '
        'Label788
        '
        Me.Label788.AutoEllipsis = True
        Me.Label788.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label788.ForeColor = System.Drawing.Color.Black
        Me.Label788.Location = New System.Drawing.Point(10, 354)
        Me.Label788.Name = "Label788"
        Me.Label788.Size = New System.Drawing.Size(91, 43)
        Me.Label788.TabIndex = 1133
        Me.Label788.Tag = ""
        Me.Label788.Text = "V3A"
        Me.Label788.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label788, "27.24")
        '
        'Label789
        '
        Me.Label789.AutoEllipsis = True
        Me.Label789.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label789.ForeColor = System.Drawing.Color.Black
        Me.Label789.Location = New System.Drawing.Point(10, 307)
        Me.Label789.Name = "Label789"
        Me.Label789.Size = New System.Drawing.Size(91, 43)
        Me.Label789.TabIndex = 1132
        Me.Label789.Tag = ""
        Me.Label789.Text = "V2B"
        Me.Label789.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label789, "27.23")
        '
        'Label790
        '
        Me.Label790.AutoEllipsis = True
        Me.Label790.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label790.ForeColor = System.Drawing.Color.Black
        Me.Label790.Location = New System.Drawing.Point(10, 25)
        Me.Label790.Name = "Label790"
        Me.Label790.Size = New System.Drawing.Size(91, 43)
        Me.Label790.TabIndex = 1126
        Me.Label790.Tag = ""
        Me.Label790.Text = "OC1"
        Me.Label790.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label790, "27.17")
        '
        'Label791
        '
        Me.Label791.AutoEllipsis = True
        Me.Label791.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label791.ForeColor = System.Drawing.Color.Black
        Me.Label791.Location = New System.Drawing.Point(10, 260)
        Me.Label791.Name = "Label791"
        Me.Label791.Size = New System.Drawing.Size(91, 43)
        Me.Label791.TabIndex = 1131
        Me.Label791.Tag = ""
        Me.Label791.Text = "V2A"
        Me.Label791.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label791, "27.22")
        '
        'Label792
        '
        Me.Label792.AutoEllipsis = True
        Me.Label792.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label792.ForeColor = System.Drawing.Color.Black
        Me.Label792.Location = New System.Drawing.Point(10, 72)
        Me.Label792.Name = "Label792"
        Me.Label792.Size = New System.Drawing.Size(91, 43)
        Me.Label792.TabIndex = 1127
        Me.Label792.Tag = ""
        Me.Label792.Text = "OC2"
        Me.Label792.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label792, "27.18")
        '
        'Label793
        '
        Me.Label793.AutoEllipsis = True
        Me.Label793.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label793.ForeColor = System.Drawing.Color.Black
        Me.Label793.Location = New System.Drawing.Point(10, 213)
        Me.Label793.Name = "Label793"
        Me.Label793.Size = New System.Drawing.Size(91, 43)
        Me.Label793.TabIndex = 1130
        Me.Label793.Tag = ""
        Me.Label793.Text = "V1B"
        Me.Label793.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label793, "27.21")
        '
        'Label794
        '
        Me.Label794.AutoEllipsis = True
        Me.Label794.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label794.ForeColor = System.Drawing.Color.Black
        Me.Label794.Location = New System.Drawing.Point(10, 119)
        Me.Label794.Name = "Label794"
        Me.Label794.Size = New System.Drawing.Size(91, 43)
        Me.Label794.TabIndex = 1128
        Me.Label794.Tag = ""
        Me.Label794.Text = "OT1"
        Me.Label794.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label794, "27.19")
        '
        'Label795
        '
        Me.Label795.AutoEllipsis = True
        Me.Label795.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label795.ForeColor = System.Drawing.Color.Black
        Me.Label795.Location = New System.Drawing.Point(10, 166)
        Me.Label795.Name = "Label795"
        Me.Label795.Size = New System.Drawing.Size(91, 43)
        Me.Label795.TabIndex = 1129
        Me.Label795.Tag = ""
        Me.Label795.Text = "V1A"
        Me.Label795.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label795, "27.20")
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.LabelT365)
        Me.GroupBox24.Controls.Add(Me.LabelT364)
        Me.GroupBox24.Controls.Add(Me.LabelT363)
        Me.GroupBox24.Controls.Add(Me.LabelT357)
        Me.GroupBox24.Controls.Add(Me.LabelT358)
        Me.GroupBox24.Controls.Add(Me.LabelT359)
        Me.GroupBox24.Controls.Add(Me.LabelT360)
        Me.GroupBox24.Controls.Add(Me.LabelT361)
        Me.GroupBox24.Controls.Add(Me.LabelT362)
        Me.GroupBox24.Controls.Add(Me.DomainUpDown9)
        Me.GroupBox24.Controls.Add(Me.DomainUpDown10)
        Me.GroupBox24.Controls.Add(Me.DomainUpDown11)
        Me.GroupBox24.Controls.Add(Me.DomainUpDown6)
        Me.GroupBox24.Controls.Add(Me.DomainUpDown7)
        Me.GroupBox24.Controls.Add(Me.DomainUpDown8)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown81)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown40)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown20)
        Me.GroupBox24.Controls.Add(Me.CheckBox10)
        Me.GroupBox24.Controls.Add(Me.CheckBox11)
        Me.GroupBox24.Controls.Add(Me.CheckBox12)
        Me.GroupBox24.Controls.Add(Me.CheckBox13)
        Me.GroupBox24.Controls.Add(Me.CheckBox14)
        Me.GroupBox24.Controls.Add(Me.CheckBox15)
        Me.GroupBox24.Controls.Add(Me.CheckBox16)
        Me.GroupBox24.Controls.Add(Me.CheckBox17)
        Me.GroupBox24.Controls.Add(Me.CheckBox18)
        Me.GroupBox24.Controls.Add(Me.LabelT233)
        Me.GroupBox24.Controls.Add(Me.LabelT234)
        Me.GroupBox24.Controls.Add(Me.LabelT235)
        Me.GroupBox24.Controls.Add(Me.LabelT236)
        Me.GroupBox24.Controls.Add(Me.LabelT237)
        Me.GroupBox24.Controls.Add(Me.LabelT238)
        Me.GroupBox24.Controls.Add(Me.LabelT239)
        Me.GroupBox24.Controls.Add(Me.LabelT240)
        Me.GroupBox24.Controls.Add(Me.LabelT241)
        Me.GroupBox24.Controls.Add(Me.Label796)
        Me.GroupBox24.Controls.Add(Me.Label797)
        Me.GroupBox24.Controls.Add(Me.Label798)
        Me.GroupBox24.Controls.Add(Me.Label799)
        Me.GroupBox24.Controls.Add(Me.Label800)
        Me.GroupBox24.Controls.Add(Me.Label801)
        Me.GroupBox24.Controls.Add(Me.Label802)
        Me.GroupBox24.Controls.Add(Me.Label803)
        Me.GroupBox24.Controls.Add(Me.Label804)
        Me.GroupBox24.Location = New System.Drawing.Point(289, 15)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(274, 455)
        Me.GroupBox24.TabIndex = 1084
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Tag = "33"
        Me.GroupBox24.Text = "ESPANSIONE 1"
        '
        'LabelT365
        '
        Me.LabelT365.BackColor = System.Drawing.Color.White
        Me.LabelT365.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT365.Livello = 2
        Me.LabelT365.Location = New System.Drawing.Point(103, 130)
        Me.LabelT365.myB = 0
        Me.LabelT365.myComplemento2 = False
        Me.LabelT365.myDimValue = 2
        Me.LabelT365.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT365.myFloatingPoint = False
        Me.LabelT365.myFormat = "0.0"
        Me.LabelT365.myItemsCP = New String(-1) {}
        Me.LabelT365.myOffset = 0
        Me.LabelT365.myP = 0
        Me.LabelT365.myValue = ""
        Me.LabelT365.Name = "LabelT365"
        Me.LabelT365.Size = New System.Drawing.Size(43, 21)
        Me.LabelT365.TabIndex = 1148
        Me.LabelT365.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT365, "27.10")
        '
        'LabelT364
        '
        Me.LabelT364.BackColor = System.Drawing.Color.White
        Me.LabelT364.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT364.Livello = 2
        Me.LabelT364.Location = New System.Drawing.Point(103, 83)
        Me.LabelT364.myB = 0
        Me.LabelT364.myComplemento2 = False
        Me.LabelT364.myDimValue = 2
        Me.LabelT364.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT364.myFloatingPoint = False
        Me.LabelT364.myFormat = "0.0"
        Me.LabelT364.myItemsCP = New String(-1) {}
        Me.LabelT364.myOffset = 0
        Me.LabelT364.myP = 0
        Me.LabelT364.myValue = ""
        Me.LabelT364.Name = "LabelT364"
        Me.LabelT364.Size = New System.Drawing.Size(43, 21)
        Me.LabelT364.TabIndex = 1147
        Me.LabelT364.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT364, "27.09")
        '
        'LabelT363
        '
        Me.LabelT363.BackColor = System.Drawing.Color.White
        Me.LabelT363.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT363.Livello = 2
        Me.LabelT363.Location = New System.Drawing.Point(103, 36)
        Me.LabelT363.myB = 0
        Me.LabelT363.myComplemento2 = False
        Me.LabelT363.myDimValue = 2
        Me.LabelT363.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT363.myFloatingPoint = False
        Me.LabelT363.myFormat = "0.0"
        Me.LabelT363.myItemsCP = New String(-1) {}
        Me.LabelT363.myOffset = 0
        Me.LabelT363.myP = 0
        Me.LabelT363.myValue = ""
        Me.LabelT363.Name = "LabelT363"
        Me.LabelT363.Size = New System.Drawing.Size(43, 21)
        Me.LabelT363.TabIndex = 1146
        Me.LabelT363.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT363, "27.08")
        '
        'LabelT357
        '
        Me.LabelT357.BackColor = System.Drawing.Color.White
        Me.LabelT357.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT357.Livello = 2
        Me.LabelT357.Location = New System.Drawing.Point(103, 412)
        Me.LabelT357.myB = 0
        Me.LabelT357.myComplemento2 = False
        Me.LabelT357.myDimValue = 1
        Me.LabelT357.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT357.myFloatingPoint = False
        Me.LabelT357.myFormat = "0"
        Me.LabelT357.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT357.myOffset = 0
        Me.LabelT357.myP = 0
        Me.LabelT357.myValue = ""
        Me.LabelT357.Name = "LabelT357"
        Me.LabelT357.Size = New System.Drawing.Size(43, 21)
        Me.LabelT357.TabIndex = 1145
        Me.LabelT357.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT357, "27.16")
        '
        'LabelT358
        '
        Me.LabelT358.BackColor = System.Drawing.Color.White
        Me.LabelT358.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT358.Livello = 2
        Me.LabelT358.Location = New System.Drawing.Point(103, 365)
        Me.LabelT358.myB = 0
        Me.LabelT358.myComplemento2 = False
        Me.LabelT358.myDimValue = 1
        Me.LabelT358.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT358.myFloatingPoint = False
        Me.LabelT358.myFormat = "0"
        Me.LabelT358.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT358.myOffset = 0
        Me.LabelT358.myP = 0
        Me.LabelT358.myValue = ""
        Me.LabelT358.Name = "LabelT358"
        Me.LabelT358.Size = New System.Drawing.Size(43, 21)
        Me.LabelT358.TabIndex = 1144
        Me.LabelT358.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT358, "27.15")
        '
        'LabelT359
        '
        Me.LabelT359.BackColor = System.Drawing.Color.White
        Me.LabelT359.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT359.Livello = 2
        Me.LabelT359.Location = New System.Drawing.Point(103, 318)
        Me.LabelT359.myB = 0
        Me.LabelT359.myComplemento2 = False
        Me.LabelT359.myDimValue = 1
        Me.LabelT359.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT359.myFloatingPoint = False
        Me.LabelT359.myFormat = "0"
        Me.LabelT359.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT359.myOffset = 0
        Me.LabelT359.myP = 0
        Me.LabelT359.myValue = ""
        Me.LabelT359.Name = "LabelT359"
        Me.LabelT359.Size = New System.Drawing.Size(43, 21)
        Me.LabelT359.TabIndex = 1143
        Me.LabelT359.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT359, "27.14")
        '
        'LabelT360
        '
        Me.LabelT360.BackColor = System.Drawing.Color.White
        Me.LabelT360.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT360.Livello = 2
        Me.LabelT360.Location = New System.Drawing.Point(103, 271)
        Me.LabelT360.myB = 0
        Me.LabelT360.myComplemento2 = False
        Me.LabelT360.myDimValue = 1
        Me.LabelT360.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT360.myFloatingPoint = False
        Me.LabelT360.myFormat = "0"
        Me.LabelT360.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT360.myOffset = 0
        Me.LabelT360.myP = 0
        Me.LabelT360.myValue = ""
        Me.LabelT360.Name = "LabelT360"
        Me.LabelT360.Size = New System.Drawing.Size(43, 21)
        Me.LabelT360.TabIndex = 1142
        Me.LabelT360.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT360, "27.13")
        '
        'LabelT361
        '
        Me.LabelT361.BackColor = System.Drawing.Color.White
        Me.LabelT361.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT361.Livello = 2
        Me.LabelT361.Location = New System.Drawing.Point(103, 224)
        Me.LabelT361.myB = 0
        Me.LabelT361.myComplemento2 = False
        Me.LabelT361.myDimValue = 1
        Me.LabelT361.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT361.myFloatingPoint = False
        Me.LabelT361.myFormat = "0"
        Me.LabelT361.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT361.myOffset = 0
        Me.LabelT361.myP = 0
        Me.LabelT361.myValue = ""
        Me.LabelT361.Name = "LabelT361"
        Me.LabelT361.Size = New System.Drawing.Size(43, 21)
        Me.LabelT361.TabIndex = 1141
        Me.LabelT361.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT361, "27.12")
        '
        'LabelT362
        '
        Me.LabelT362.BackColor = System.Drawing.Color.White
        Me.LabelT362.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT362.Livello = 2
        Me.LabelT362.Location = New System.Drawing.Point(103, 177)
        Me.LabelT362.myB = 0
        Me.LabelT362.myComplemento2 = False
        Me.LabelT362.myDimValue = 1
        Me.LabelT362.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT362.myFloatingPoint = False
        Me.LabelT362.myFormat = "0"
        Me.LabelT362.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT362.myOffset = 0
        Me.LabelT362.myP = 0
        Me.LabelT362.myValue = ""
        Me.LabelT362.Name = "LabelT362"
        Me.LabelT362.Size = New System.Drawing.Size(43, 21)
        Me.LabelT362.TabIndex = 1140
        Me.LabelT362.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT362, "27.11")
        '
        'DomainUpDown9
        '
        Me.DomainUpDown9.BackColor = System.Drawing.Color.White
        Me.DomainUpDown9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DomainUpDown9.ForeColor = System.Drawing.Color.Blue
        Me.DomainUpDown9.Items.Add("ON")
        Me.DomainUpDown9.Items.Add("OFF")
        Me.DomainUpDown9.Location = New System.Drawing.Point(214, 412)
        Me.DomainUpDown9.Name = "DomainUpDown9"
        Me.DomainUpDown9.ReadOnly = True
        Me.DomainUpDown9.Size = New System.Drawing.Size(54, 21)
        Me.DomainUpDown9.TabIndex = 1136
        Me.DomainUpDown9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.DomainUpDown9, "10.16")
        '
        'DomainUpDown10
        '
        Me.DomainUpDown10.BackColor = System.Drawing.Color.White
        Me.DomainUpDown10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DomainUpDown10.ForeColor = System.Drawing.Color.Blue
        Me.DomainUpDown10.Items.Add("ON")
        Me.DomainUpDown10.Items.Add("OFF")
        Me.DomainUpDown10.Location = New System.Drawing.Point(214, 365)
        Me.DomainUpDown10.Name = "DomainUpDown10"
        Me.DomainUpDown10.ReadOnly = True
        Me.DomainUpDown10.Size = New System.Drawing.Size(54, 21)
        Me.DomainUpDown10.TabIndex = 1135
        Me.DomainUpDown10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.DomainUpDown10, "10.15")
        '
        'DomainUpDown11
        '
        Me.DomainUpDown11.BackColor = System.Drawing.Color.White
        Me.DomainUpDown11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DomainUpDown11.ForeColor = System.Drawing.Color.Blue
        Me.DomainUpDown11.Items.Add("ON")
        Me.DomainUpDown11.Items.Add("OFF")
        Me.DomainUpDown11.Location = New System.Drawing.Point(214, 318)
        Me.DomainUpDown11.Name = "DomainUpDown11"
        Me.DomainUpDown11.ReadOnly = True
        Me.DomainUpDown11.Size = New System.Drawing.Size(54, 21)
        Me.DomainUpDown11.TabIndex = 1134
        Me.DomainUpDown11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.DomainUpDown11, "10.14")
        '
        'DomainUpDown6
        '
        Me.DomainUpDown6.BackColor = System.Drawing.Color.White
        Me.DomainUpDown6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DomainUpDown6.ForeColor = System.Drawing.Color.Blue
        Me.DomainUpDown6.Items.Add("ON")
        Me.DomainUpDown6.Items.Add("OFF")
        Me.DomainUpDown6.Location = New System.Drawing.Point(214, 271)
        Me.DomainUpDown6.Name = "DomainUpDown6"
        Me.DomainUpDown6.ReadOnly = True
        Me.DomainUpDown6.Size = New System.Drawing.Size(54, 21)
        Me.DomainUpDown6.TabIndex = 1133
        Me.DomainUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.DomainUpDown6, "10.13")
        '
        'DomainUpDown7
        '
        Me.DomainUpDown7.BackColor = System.Drawing.Color.White
        Me.DomainUpDown7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DomainUpDown7.ForeColor = System.Drawing.Color.Blue
        Me.DomainUpDown7.Items.Add("ON")
        Me.DomainUpDown7.Items.Add("OFF")
        Me.DomainUpDown7.Location = New System.Drawing.Point(214, 224)
        Me.DomainUpDown7.Name = "DomainUpDown7"
        Me.DomainUpDown7.ReadOnly = True
        Me.DomainUpDown7.Size = New System.Drawing.Size(54, 21)
        Me.DomainUpDown7.TabIndex = 1132
        Me.DomainUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.DomainUpDown7, "10.12")
        '
        'DomainUpDown8
        '
        Me.DomainUpDown8.BackColor = System.Drawing.Color.White
        Me.DomainUpDown8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DomainUpDown8.ForeColor = System.Drawing.Color.Blue
        Me.DomainUpDown8.Items.Add("ON")
        Me.DomainUpDown8.Items.Add("OFF")
        Me.DomainUpDown8.Location = New System.Drawing.Point(214, 177)
        Me.DomainUpDown8.Name = "DomainUpDown8"
        Me.DomainUpDown8.ReadOnly = True
        Me.DomainUpDown8.Size = New System.Drawing.Size(54, 21)
        Me.DomainUpDown8.TabIndex = 1131
        Me.DomainUpDown8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.DomainUpDown8, "10.11")
        '
        'NumericUpDown81
        '
        Me.NumericUpDown81.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown81.ForeColor = System.Drawing.Color.Blue
        Me.NumericUpDown81.Location = New System.Drawing.Point(214, 130)
        Me.NumericUpDown81.Name = "NumericUpDown81"
        Me.NumericUpDown81.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown81.TabIndex = 1130
        Me.NumericUpDown81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDown81, "10.10")
        '
        'NumericUpDown40
        '
        Me.NumericUpDown40.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown40.ForeColor = System.Drawing.Color.Blue
        Me.NumericUpDown40.Location = New System.Drawing.Point(214, 83)
        Me.NumericUpDown40.Name = "NumericUpDown40"
        Me.NumericUpDown40.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown40.TabIndex = 1129
        Me.NumericUpDown40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDown40, "10.09")
        '
        'NumericUpDown20
        '
        Me.NumericUpDown20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown20.ForeColor = System.Drawing.Color.Blue
        Me.NumericUpDown20.Location = New System.Drawing.Point(214, 36)
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.NumericUpDown20.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown20.TabIndex = 1128
        Me.NumericUpDown20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDown20, "10.08")
        '
        'CheckBox10
        '
        Me.CheckBox10.AccessibleName = "16"
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox10.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox10.Location = New System.Drawing.Point(198, 415)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox10.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox10.TabIndex = 1118
        Me.ToolTipPar.SetToolTip(Me.CheckBox10, "10.16")
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AccessibleName = "15"
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox11.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox11.Location = New System.Drawing.Point(198, 368)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox11.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox11.TabIndex = 1117
        Me.ToolTipPar.SetToolTip(Me.CheckBox11, "10.15")
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AccessibleName = "14"
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox12.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox12.Location = New System.Drawing.Point(198, 321)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox12.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox12.TabIndex = 1116
        Me.ToolTipPar.SetToolTip(Me.CheckBox12, "10.14")
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AccessibleName = "13"
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox13.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox13.Location = New System.Drawing.Point(198, 274)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox13.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox13.TabIndex = 1115
        Me.ToolTipPar.SetToolTip(Me.CheckBox13, "10.13")
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AccessibleName = "12"
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox14.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox14.Location = New System.Drawing.Point(198, 227)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox14.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox14.TabIndex = 1114
        Me.ToolTipPar.SetToolTip(Me.CheckBox14, "10.12")
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AccessibleName = "11"
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox15.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox15.Location = New System.Drawing.Point(198, 180)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox15.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox15.TabIndex = 1113
        Me.ToolTipPar.SetToolTip(Me.CheckBox15, "10.11")
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AccessibleName = "10"
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox16.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox16.Location = New System.Drawing.Point(198, 133)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox16.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox16.TabIndex = 1112
        Me.ToolTipPar.SetToolTip(Me.CheckBox16, "10.10")
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.AccessibleName = "8"
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox17.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox17.Location = New System.Drawing.Point(198, 39)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox17.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox17.TabIndex = 1111
        Me.ToolTipPar.SetToolTip(Me.CheckBox17, "10.08")
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AccessibleName = "9"
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox18.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox18.Location = New System.Drawing.Point(198, 86)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox18.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox18.TabIndex = 1110
        Me.ToolTipPar.SetToolTip(Me.CheckBox18, "10.09")
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'LabelT233
        '
        Me.LabelT233.BackColor = System.Drawing.Color.White
        Me.LabelT233.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT233.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT233.ForeColor = System.Drawing.Color.Blue
        Me.LabelT233.Livello = 2
        Me.LabelT233.Location = New System.Drawing.Point(150, 412)
        Me.LabelT233.myB = 0
        Me.LabelT233.myComplemento2 = False
        Me.LabelT233.myDimValue = 1
        Me.LabelT233.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT233.myFloatingPoint = False
        Me.LabelT233.myFormat = "0"
        Me.LabelT233.myItemsCP = New String() {"0=OFF", "1=ON", "2=AUTO"}
        Me.LabelT233.myOffset = 0
        Me.LabelT233.myP = 0
        Me.LabelT233.myValue = ""
        Me.LabelT233.Name = "LabelT233"
        Me.LabelT233.Size = New System.Drawing.Size(43, 21)
        Me.LabelT233.TabIndex = 1127
        Me.LabelT233.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT233, "10.16")
        '
        'LabelT234
        '
        Me.LabelT234.BackColor = System.Drawing.Color.White
        Me.LabelT234.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT234.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT234.ForeColor = System.Drawing.Color.Blue
        Me.LabelT234.Livello = 2
        Me.LabelT234.Location = New System.Drawing.Point(150, 365)
        Me.LabelT234.myB = 0
        Me.LabelT234.myComplemento2 = False
        Me.LabelT234.myDimValue = 1
        Me.LabelT234.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT234.myFloatingPoint = False
        Me.LabelT234.myFormat = "0"
        Me.LabelT234.myItemsCP = New String() {"0=OFF", "1=ON", "2=AUTO"}
        Me.LabelT234.myOffset = 0
        Me.LabelT234.myP = 0
        Me.LabelT234.myValue = ""
        Me.LabelT234.Name = "LabelT234"
        Me.LabelT234.Size = New System.Drawing.Size(43, 21)
        Me.LabelT234.TabIndex = 1126
        Me.LabelT234.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT234, "10.15")
        '
        'LabelT235
        '
        Me.LabelT235.BackColor = System.Drawing.Color.White
        Me.LabelT235.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT235.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT235.ForeColor = System.Drawing.Color.Blue
        Me.LabelT235.Livello = 2
        Me.LabelT235.Location = New System.Drawing.Point(150, 318)
        Me.LabelT235.myB = 0
        Me.LabelT235.myComplemento2 = False
        Me.LabelT235.myDimValue = 1
        Me.LabelT235.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT235.myFloatingPoint = False
        Me.LabelT235.myFormat = "0"
        Me.LabelT235.myItemsCP = New String() {"0=OFF", "1=ON", "2=AUTO"}
        Me.LabelT235.myOffset = 0
        Me.LabelT235.myP = 0
        Me.LabelT235.myValue = ""
        Me.LabelT235.Name = "LabelT235"
        Me.LabelT235.Size = New System.Drawing.Size(43, 21)
        Me.LabelT235.TabIndex = 1125
        Me.LabelT235.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT235, "10.14")
        '
        'LabelT236
        '
        Me.LabelT236.BackColor = System.Drawing.Color.White
        Me.LabelT236.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT236.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT236.ForeColor = System.Drawing.Color.Blue
        Me.LabelT236.Livello = 2
        Me.LabelT236.Location = New System.Drawing.Point(150, 271)
        Me.LabelT236.myB = 0
        Me.LabelT236.myComplemento2 = False
        Me.LabelT236.myDimValue = 1
        Me.LabelT236.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT236.myFloatingPoint = False
        Me.LabelT236.myFormat = "0"
        Me.LabelT236.myItemsCP = New String() {"0=OFF", "1=ON", "2=AUTO"}
        Me.LabelT236.myOffset = 0
        Me.LabelT236.myP = 0
        Me.LabelT236.myValue = ""
        Me.LabelT236.Name = "LabelT236"
        Me.LabelT236.Size = New System.Drawing.Size(43, 21)
        Me.LabelT236.TabIndex = 1124
        Me.LabelT236.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT236, "10.13")
        '
        'LabelT237
        '
        Me.LabelT237.BackColor = System.Drawing.Color.White
        Me.LabelT237.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT237.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT237.ForeColor = System.Drawing.Color.Blue
        Me.LabelT237.Livello = 2
        Me.LabelT237.Location = New System.Drawing.Point(150, 224)
        Me.LabelT237.myB = 0
        Me.LabelT237.myComplemento2 = False
        Me.LabelT237.myDimValue = 1
        Me.LabelT237.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT237.myFloatingPoint = False
        Me.LabelT237.myFormat = "0"
        Me.LabelT237.myItemsCP = New String() {"0=OFF", "1=ON", "2=AUTO"}
        Me.LabelT237.myOffset = 0
        Me.LabelT237.myP = 0
        Me.LabelT237.myValue = ""
        Me.LabelT237.Name = "LabelT237"
        Me.LabelT237.Size = New System.Drawing.Size(43, 21)
        Me.LabelT237.TabIndex = 1123
        Me.LabelT237.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT237, "10.12")
        '
        'LabelT238
        '
        Me.LabelT238.BackColor = System.Drawing.Color.White
        Me.LabelT238.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT238.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT238.ForeColor = System.Drawing.Color.Blue
        Me.LabelT238.Livello = 2
        Me.LabelT238.Location = New System.Drawing.Point(150, 177)
        Me.LabelT238.myB = 0
        Me.LabelT238.myComplemento2 = False
        Me.LabelT238.myDimValue = 1
        Me.LabelT238.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT238.myFloatingPoint = False
        Me.LabelT238.myFormat = "0"
        Me.LabelT238.myItemsCP = New String() {"0=OFF", "1=ON", "2=AUTO"}
        Me.LabelT238.myOffset = 0
        Me.LabelT238.myP = 0
        Me.LabelT238.myValue = ""
        Me.LabelT238.Name = "LabelT238"
        Me.LabelT238.Size = New System.Drawing.Size(43, 21)
        Me.LabelT238.TabIndex = 1122
        Me.LabelT238.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT238, "10.11")
        '
        'LabelT239
        '
        Me.LabelT239.BackColor = System.Drawing.Color.White
        Me.LabelT239.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT239.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT239.ForeColor = System.Drawing.Color.Blue
        Me.LabelT239.Livello = 2
        Me.LabelT239.Location = New System.Drawing.Point(150, 130)
        Me.LabelT239.myB = 0
        Me.LabelT239.myComplemento2 = False
        Me.LabelT239.myDimValue = 1
        Me.LabelT239.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT239.myFloatingPoint = False
        Me.LabelT239.myFormat = "0"
        Me.LabelT239.myItemsCP = New String() {"127=AUTO"}
        Me.LabelT239.myOffset = 0
        Me.LabelT239.myP = 0
        Me.LabelT239.myValue = ""
        Me.LabelT239.Name = "LabelT239"
        Me.LabelT239.Size = New System.Drawing.Size(43, 21)
        Me.LabelT239.TabIndex = 1121
        Me.LabelT239.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT239, "10.10")
        '
        'LabelT240
        '
        Me.LabelT240.BackColor = System.Drawing.Color.White
        Me.LabelT240.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT240.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT240.ForeColor = System.Drawing.Color.Blue
        Me.LabelT240.Livello = 2
        Me.LabelT240.Location = New System.Drawing.Point(150, 83)
        Me.LabelT240.myB = 0
        Me.LabelT240.myComplemento2 = False
        Me.LabelT240.myDimValue = 1
        Me.LabelT240.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT240.myFloatingPoint = False
        Me.LabelT240.myFormat = "0"
        Me.LabelT240.myItemsCP = New String() {"127=AUTO"}
        Me.LabelT240.myOffset = 0
        Me.LabelT240.myP = 0
        Me.LabelT240.myValue = ""
        Me.LabelT240.Name = "LabelT240"
        Me.LabelT240.Size = New System.Drawing.Size(43, 21)
        Me.LabelT240.TabIndex = 1120
        Me.LabelT240.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT240, "10.09")
        '
        'LabelT241
        '
        Me.LabelT241.BackColor = System.Drawing.Color.White
        Me.LabelT241.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT241.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT241.ForeColor = System.Drawing.Color.Blue
        Me.LabelT241.Livello = 2
        Me.LabelT241.Location = New System.Drawing.Point(150, 36)
        Me.LabelT241.myB = 0
        Me.LabelT241.myComplemento2 = False
        Me.LabelT241.myDimValue = 1
        Me.LabelT241.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT241.myFloatingPoint = False
        Me.LabelT241.myFormat = "0"
        Me.LabelT241.myItemsCP = New String() {"127=AUTO"}
        Me.LabelT241.myOffset = 0
        Me.LabelT241.myP = 0
        Me.LabelT241.myValue = ""
        Me.LabelT241.Name = "LabelT241"
        Me.LabelT241.Size = New System.Drawing.Size(43, 21)
        Me.LabelT241.TabIndex = 1119
        Me.LabelT241.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT241, "10.08")
        '
        'Label796
        '
        Me.Label796.AutoEllipsis = True
        Me.Label796.BackColor = System.Drawing.Color.Lavender
        Me.Label796.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label796.ForeColor = System.Drawing.Color.Black
        Me.Label796.Location = New System.Drawing.Point(10, 401)
        Me.Label796.Name = "Label796"
        Me.Label796.Size = New System.Drawing.Size(91, 43)
        Me.Label796.TabIndex = 1079
        Me.Label796.Tag = ""
        Me.Label796.Text = "V3B"
        Me.Label796.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label796, "27.16")
        '
        'Label797
        '
        Me.Label797.AutoEllipsis = True
        Me.Label797.BackColor = System.Drawing.Color.Lavender
        Me.Label797.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label797.ForeColor = System.Drawing.Color.Black
        Me.Label797.Location = New System.Drawing.Point(10, 354)
        Me.Label797.Name = "Label797"
        Me.Label797.Size = New System.Drawing.Size(91, 43)
        Me.Label797.TabIndex = 1077
        Me.Label797.Tag = ""
        Me.Label797.Text = "V3A"
        Me.Label797.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label797, "27.15")
        '
        'Label798
        '
        Me.Label798.AutoEllipsis = True
        Me.Label798.BackColor = System.Drawing.Color.Lavender
        Me.Label798.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label798.ForeColor = System.Drawing.Color.Black
        Me.Label798.Location = New System.Drawing.Point(10, 307)
        Me.Label798.Name = "Label798"
        Me.Label798.Size = New System.Drawing.Size(91, 43)
        Me.Label798.TabIndex = 1075
        Me.Label798.Tag = ""
        Me.Label798.Text = "V2B"
        Me.Label798.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label798, "27.14")
        '
        'Label799
        '
        Me.Label799.AutoEllipsis = True
        Me.Label799.BackColor = System.Drawing.Color.Lavender
        Me.Label799.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label799.ForeColor = System.Drawing.Color.Black
        Me.Label799.Location = New System.Drawing.Point(10, 25)
        Me.Label799.Name = "Label799"
        Me.Label799.Size = New System.Drawing.Size(91, 43)
        Me.Label799.TabIndex = 916
        Me.Label799.Tag = ""
        Me.Label799.Text = "OC1"
        Me.Label799.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label799, "27.08")
        '
        'Label800
        '
        Me.Label800.AutoEllipsis = True
        Me.Label800.BackColor = System.Drawing.Color.Lavender
        Me.Label800.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label800.ForeColor = System.Drawing.Color.Black
        Me.Label800.Location = New System.Drawing.Point(10, 260)
        Me.Label800.Name = "Label800"
        Me.Label800.Size = New System.Drawing.Size(91, 43)
        Me.Label800.TabIndex = 1073
        Me.Label800.Tag = ""
        Me.Label800.Text = "V2A"
    End Sub
End Class
