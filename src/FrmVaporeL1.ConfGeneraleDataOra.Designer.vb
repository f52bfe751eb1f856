Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.L_IB1.ForeColor = System.Drawing.Color.Black
        Me.L_IB1.Location = New System.Drawing.Point(186, 23)
        Me.L_IB1.Name = "L_IB1"
        Me.L_IB1.Size = New System.Drawing.Size(105, 21)
        Me.L_IB1.TabIndex = 457
        Me.L_IB1.Text = "0"
        Me.L_IB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDownT235
        '
        Me.NumericUpDownT235.AccessibleDescription = ""
        Me.NumericUpDownT235.AccessibleName = ""
        Me.NumericUpDownT235.BackColor = System.Drawing.Color.Beige
        Me.NumericUpDownT235.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT235.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT235.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT235.ItemsCP = Nothing
        Me.NumericUpDownT235.Livello = 2
        Me.NumericUpDownT235.Location = New System.Drawing.Point(683, 23)
        Me.NumericUpDownT235.Maximum = New Decimal(New Integer() {2100, 0, 0, 0})
        Me.NumericUpDownT235.Minimum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumericUpDownT235.myB = 0
        Me.NumericUpDownT235.myDimValue = 1
        Me.NumericUpDownT235.myEnabled = True
        Me.NumericUpDownT235.myOffset = -2000
        Me.NumericUpDownT235.myP = 0
        Me.NumericUpDownT235.Name = "NumericUpDownT235"
        Me.NumericUpDownT235.Size = New System.Drawing.Size(82, 21)
        Me.NumericUpDownT235.TabIndex = 543
        Me.NumericUpDownT235.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT235, "01.02")
        Me.NumericUpDownT235.Value = New Decimal(New Integer() {2000, 0, 0, 0})
        '
        'NumericUpDownT236
        '
        Me.NumericUpDownT236.AccessibleDescription = ""
        Me.NumericUpDownT236.AccessibleName = ""
        Me.NumericUpDownT236.BackColor = System.Drawing.Color.Beige
        Me.NumericUpDownT236.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT236.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT236.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT236.ItemsCP = Nothing
        Me.NumericUpDownT236.Livello = 2
        Me.NumericUpDownT236.Location = New System.Drawing.Point(597, 23)
        Me.NumericUpDownT236.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.NumericUpDownT236.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT236.myB = 0
        Me.NumericUpDownT236.myDimValue = 1
        Me.NumericUpDownT236.myEnabled = True
        Me.NumericUpDownT236.myOffset = 0
        Me.NumericUpDownT236.myP = 0
        Me.NumericUpDownT236.Name = "NumericUpDownT236"
        Me.NumericUpDownT236.Size = New System.Drawing.Size(82, 21)
        Me.NumericUpDownT236.TabIndex = 548
        Me.NumericUpDownT236.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT236, "01.03")
        Me.NumericUpDownT236.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownT237
        '
        Me.NumericUpDownT237.AccessibleDescription = ""
        Me.NumericUpDownT237.AccessibleName = ""
        Me.NumericUpDownT237.BackColor = System.Drawing.Color.Beige
        Me.NumericUpDownT237.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT237.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT237.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT237.ItemsCP = Nothing
        Me.NumericUpDownT237.Livello = 2
        Me.NumericUpDownT237.Location = New System.Drawing.Point(511, 23)
        Me.NumericUpDownT237.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.NumericUpDownT237.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT237.myB = 0
        Me.NumericUpDownT237.myDimValue = 1
        Me.NumericUpDownT237.myEnabled = True
        Me.NumericUpDownT237.myOffset = 0
        Me.NumericUpDownT237.myP = 0
        Me.NumericUpDownT237.Name = "NumericUpDownT237"
        Me.NumericUpDownT237.Size = New System.Drawing.Size(82, 21)
        Me.NumericUpDownT237.TabIndex = 549
        Me.NumericUpDownT237.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT237, "01.04")
        Me.NumericUpDownT237.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownT238
        '
        Me.NumericUpDownT238.AccessibleDescription = ""
        Me.NumericUpDownT238.AccessibleName = ""
        Me.NumericUpDownT238.BackColor = System.Drawing.Color.Beige
        Me.NumericUpDownT238.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT238.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT238.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT238.ItemsCP = Nothing
        Me.NumericUpDownT238.Livello = 2
        Me.NumericUpDownT238.Location = New System.Drawing.Point(769, 23)
        Me.NumericUpDownT238.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDownT238.myB = 0
        Me.NumericUpDownT238.myDimValue = 1
        Me.NumericUpDownT238.myEnabled = True
        Me.NumericUpDownT238.myOffset = 0
        Me.NumericUpDownT238.myP = 0
        Me.NumericUpDownT238.Name = "NumericUpDownT238"
        Me.NumericUpDownT238.Size = New System.Drawing.Size(82, 21)
        Me.NumericUpDownT238.TabIndex = 550
        Me.NumericUpDownT238.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT238, "01.05")
        '
        'NumericUpDownT239
        '
        Me.NumericUpDownT239.AccessibleDescription = ""
        Me.NumericUpDownT239.AccessibleName = ""
        Me.NumericUpDownT239.BackColor = System.Drawing.Color.Beige
        Me.NumericUpDownT239.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT239.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT239.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT239.ItemsCP = Nothing
        Me.NumericUpDownT239.Livello = 2
        Me.NumericUpDownT239.Location = New System.Drawing.Point(855, 23)
        Me.NumericUpDownT239.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDownT239.myB = 0
        Me.NumericUpDownT239.myDimValue = 1
        Me.NumericUpDownT239.myEnabled = True
        Me.NumericUpDownT239.myOffset = 0
        Me.NumericUpDownT239.myP = 0
        Me.NumericUpDownT239.Name = "NumericUpDownT239"
        Me.NumericUpDownT239.Size = New System.Drawing.Size(82, 21)
        Me.NumericUpDownT239.TabIndex = 551
        Me.NumericUpDownT239.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT239, "01.06")
        '
        'NumericUpDownT240
        '
        Me.NumericUpDownT240.AccessibleDescription = ""
        Me.NumericUpDownT240.AccessibleName = ""
        Me.NumericUpDownT240.BackColor = System.Drawing.Color.Beige
        Me.NumericUpDownT240.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT240.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT240.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT240.ItemsCP = Nothing
        Me.NumericUpDownT240.Livello = 2
        Me.NumericUpDownT240.Location = New System.Drawing.Point(941, 23)
        Me.NumericUpDownT240.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDownT240.myB = 0
        Me.NumericUpDownT240.myDimValue = 1
        Me.NumericUpDownT240.myEnabled = True
        Me.NumericUpDownT240.myOffset = 0
        Me.NumericUpDownT240.myP = 0
        Me.NumericUpDownT240.Name = "NumericUpDownT240"
        Me.NumericUpDownT240.Size = New System.Drawing.Size(82, 21)
        Me.NumericUpDownT240.TabIndex = 552
        Me.NumericUpDownT240.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT240, "01.07")
        '
        'Label27
        '
        Me.Label27.AutoEllipsis = True
        Me.Label27.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(683, 8)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(82, 14)
        Me.Label27.TabIndex = 541
        Me.Label27.Tag = "37"
        Me.Label27.Text = "ANNO"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.Label27, "01.02")
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(597, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 14)
        Me.Label3.TabIndex = 542
        Me.Label3.Tag = "36"
        Me.Label3.Text = "MESE"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.Label3, "01.03")
        '
        'Label513
        '
        Me.Label513.AutoEllipsis = True
        Me.Label513.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label513.ForeColor = System.Drawing.Color.Black
        Me.Label513.Location = New System.Drawing.Point(511, 8)
        Me.Label513.Name = "Label513"
        Me.Label513.Size = New System.Drawing.Size(82, 14)
        Me.Label513.TabIndex = 544
        Me.Label513.Tag = "35"
        Me.Label513.Text = "GIORNO"
        Me.Label513.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.Label513, "01.04")
        '
        'Label378
        '
        Me.Label378.AutoEllipsis = True
        Me.Label378.BackColor = System.Drawing.Color.Lavender
        Me.Label378.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label378.ForeColor = System.Drawing.Color.Black
        Me.Label378.Location = New System.Drawing.Point(10, 328)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(287, 15)
        Me.Label378.TabIndex = 627
        Me.Label378.Tag = "55"
        Me.Label378.Text = "Abilitazione come dispositivo di master cascata"
        Me.Label378.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label378, "15.13")
        '
        'Label512
        '
        Me.Label512.AutoEllipsis = True
        Me.Label512.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label512.ForeColor = System.Drawing.Color.Black
        Me.Label512.Location = New System.Drawing.Point(769, 8)
        Me.Label512.Name = "Label512"
        Me.Label512.Size = New System.Drawing.Size(82, 14)
        Me.Label512.TabIndex = 545
        Me.Label512.Tag = "38"
        Me.Label512.Text = "ORE"
        Me.Label512.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.Label512, "01.05")
        '
        'Label515
        '
        Me.Label515.AutoEllipsis = True
        Me.Label515.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label515.ForeColor = System.Drawing.Color.Black
        Me.Label515.Location = New System.Drawing.Point(855, 8)
        Me.Label515.Name = "Label515"
        Me.Label515.Size = New System.Drawing.Size(82, 14)
        Me.Label515.TabIndex = 546
        Me.Label515.Tag = "39"
        Me.Label515.Text = "MINUTI"
        Me.Label515.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.Label515, "01.06")
        '
        'Label380
        '
        Me.Label380.AutoEllipsis = True
        Me.Label380.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label380.ForeColor = System.Drawing.Color.Black
        Me.Label380.Location = New System.Drawing.Point(10, 306)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(287, 15)
        Me.Label380.TabIndex = 625
        Me.Label380.Tag = "53"
        Me.Label380.Text = "Durata esenzione (ore)"
        Me.Label380.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label380, "15.11")
        '
        'Label514
        '
        Me.Label514.AutoEllipsis = True
        Me.Label514.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label514.ForeColor = System.Drawing.Color.Black
        Me.Label514.Location = New System.Drawing.Point(941, 8)
        Me.Label514.Name = "Label514"
        Me.Label514.Size = New System.Drawing.Size(82, 14)
        Me.Label514.TabIndex = 547
        Me.Label514.Tag = "40"
        Me.Label514.Text = "SECONDI"
        Me.Label514.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.Label514, "01.07")
        '
        'Label516
        '
        Me.Label516.AutoEllipsis = True
        Me.Label516.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label516.ForeColor = System.Drawing.Color.Black
        Me.Label516.Location = New System.Drawing.Point(1027, 8)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(90, 14)
        Me.Label516.TabIndex = 553
        Me.Label516.Tag = "41"
        Me.Label516.Text = "ORA LEGALE"
        Me.Label516.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.Label516, "01.08")
        '
        'Label369
        '
        Me.Label369.AutoEllipsis = True
        Me.Label369.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label369.ForeColor = System.Drawing.Color.Black
        Me.Label369.Location = New System.Drawing.Point(10, 262)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(287, 15)
        Me.Label369.TabIndex = 623
        Me.Label369.Tag = "51"
        Me.Label369.Text = "Stop bruciatore per massimo livello"
        Me.Label369.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label369, "15.09")
        '
        'NumericUpDownT241
        '
        Me.NumericUpDownT241.AccessibleDescription = ""
        Me.NumericUpDownT241.AccessibleName = ""
        Me.NumericUpDownT241.BackColor = System.Drawing.Color.Beige
        Me.NumericUpDownT241.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT241.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT241.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT241.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT241.ItemsCP = New String() {"0=DLST OFF", "255=DLST ON"}
        Me.NumericUpDownT241.Livello = 2
        Me.NumericUpDownT241.Location = New System.Drawing.Point(1027, 23)
        Me.NumericUpDownT241.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT241.myB = 0
        Me.NumericUpDownT241.myDimValue = 1
        Me.NumericUpDownT241.myEnabled = True
        Me.NumericUpDownT241.myOffset = 0
        Me.NumericUpDownT241.myP = 0
        Me.NumericUpDownT241.Name = "NumericUpDownT241"
        Me.NumericUpDownT241.Size = New System.Drawing.Size(82, 21)
        Me.NumericUpDownT241.TabIndex = 554
        Me.NumericUpDownT241.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT241, "01.08")
        '
        'Label361
        '
        Me.Label361.AutoEllipsis = True
        Me.Label361.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label361.ForeColor = System.Drawing.Color.Black
        Me.Label361.Location = New System.Drawing.Point(10, 218)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(287, 15)
        Me.Label361.TabIndex = 615
        Me.Label361.Tag = "43"
        Me.Label361.Text = "Abilitazione espansione 2"
        Me.Label361.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label361, "15.01")
        '
        'NumericUpDownT215
        '
        Me.NumericUpDownT215.AccessibleDescription = ""
        Me.NumericUpDownT215.AccessibleName = ""
        Me.NumericUpDownT215.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT215.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT215.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT215.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT215.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT215.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT215.Livello = 2
        Me.NumericUpDownT215.Location = New System.Drawing.Point(300, 325)
        Me.NumericUpDownT215.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT215.myB = 0
        Me.NumericUpDownT215.myDimValue = 1
        Me.NumericUpDownT215.myEnabled = True
        Me.NumericUpDownT215.myOffset = 0
        Me.NumericUpDownT215.myP = 0
        Me.NumericUpDownT215.Name = "NumericUpDownT215"
        Me.NumericUpDownT215.Size = New System.Drawing.Size(99, 21)
        Me.NumericUpDownT215.TabIndex = 646
        Me.NumericUpDownT215.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT215, "15.13")
        '
        'NumericUpDownT211
        '
        Me.NumericUpDownT211.AccessibleDescription = ""
        Me.NumericUpDownT211.AccessibleName = ""
        Me.NumericUpDownT211.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT211.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT211.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT211.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT211.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT211.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT211.Livello = 2
        Me.NumericUpDownT211.Location = New System.Drawing.Point(300, 259)
        Me.NumericUpDownT211.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT211.myB = 0
        Me.NumericUpDownT211.myDimValue = 1
        Me.NumericUpDownT211.myEnabled = True
        Me.NumericUpDownT211.myOffset = 0
        Me.NumericUpDownT211.myP = 0
        Me.NumericUpDownT211.Name = "NumericUpDownT211"
        Me.NumericUpDownT211.Size = New System.Drawing.Size(99, 21)
        Me.NumericUpDownT211.TabIndex = 642
        Me.NumericUpDownT211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT211, "15.09")
        '
        'NumericUpDownT204
        '
        Me.NumericUpDownT204.AccessibleDescription = ""
        Me.NumericUpDownT204.AccessibleName = ""
        Me.NumericUpDownT204.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT204.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT204.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT204.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT204.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT204.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT204.Livello = 1
        Me.NumericUpDownT204.Location = New System.Drawing.Point(300, 215)
        Me.NumericUpDownT204.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT204.myB = 0
        Me.NumericUpDownT204.myDimValue = 1
        Me.NumericUpDownT204.myEnabled = True
        Me.NumericUpDownT204.myOffset = 0
        Me.NumericUpDownT204.myP = 0
        Me.NumericUpDownT204.Name = "NumericUpDownT204"
        Me.NumericUpDownT204.Size = New System.Drawing.Size(99, 21)
        Me.NumericUpDownT204.TabIndex = 635
        Me.NumericUpDownT204.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT204, "15.01")
        '
        'NumericUpDownT189
        '
        Me.NumericUpDownT189.AccessibleDescription = ""
        Me.NumericUpDownT189.AccessibleName = ""
        Me.NumericUpDownT189.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT189.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT189.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT189.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT189.ItemsCP = Nothing
        Me.NumericUpDownT189.Livello = 1
        Me.NumericUpDownT189.Location = New System.Drawing.Point(300, 303)
        Me.NumericUpDownT189.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDownT189.myB = 0
        Me.NumericUpDownT189.myDimValue = 1
        Me.NumericUpDownT189.myEnabled = True
        Me.NumericUpDownT189.myOffset = 0
        Me.NumericUpDownT189.myP = 0
        Me.NumericUpDownT189.Name = "NumericUpDownT189"
        Me.NumericUpDownT189.Size = New System.Drawing.Size(99, 21)
        Me.NumericUpDownT189.TabIndex = 629
        Me.NumericUpDownT189.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT189, "15.11")
        '
        'TP_Conf_In
        '
        Me.TP_Conf_In.BackColor = System.Drawing.Color.Lavender
        Me.TP_Conf_In.Controls.Add(Me.GroupBox8)
        Me.TP_Conf_In.Controls.Add(Me.GroupBox9)
        Me.TP_Conf_In.Controls.Add(Me.GroupBox7)
        Me.TP_Conf_In.Controls.Add(Me.GroupBox6)
        Me.TP_Conf_In.Location = New System.Drawing.Point(4, 22)
        Me.TP_Conf_In.Name = "TP_Conf_In"
        Me.TP_Conf_In.Padding = New System.Windows.Forms.Padding(3)
        Me.TP_Conf_In.Size = New System.Drawing.Size(1148, 548)
        Me.TP_Conf_In.TabIndex = 12
        Me.TP_Conf_In.Tag = "565"
        Me.TP_Conf_In.Text = "INGRESSI"
        Me.TP_Conf_In.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.NumericUpDownT107)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownT108)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownT109)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownT110)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownT111)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownT112)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownT113)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownT114)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownT115)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownT116)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownT117)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownT118)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownT119)
        Me.GroupBox8.Controls.Add(Me.Label692)
        Me.GroupBox8.Controls.Add(Me.Label693)
        Me.GroupBox8.Controls.Add(Me.Label694)
        Me.GroupBox8.Controls.Add(Me.Label695)
        Me.GroupBox8.Controls.Add(Me.Label696)
        Me.GroupBox8.Controls.Add(Me.Label697)
        Me.GroupBox8.Controls.Add(Me.Label698)
        Me.GroupBox8.Controls.Add(Me.Label699)
        Me.GroupBox8.Controls.Add(Me.Label700)
        Me.GroupBox8.Controls.Add(Me.Label701)
        Me.GroupBox8.Controls.Add(Me.Label702)
        Me.GroupBox8.Controls.Add(Me.Label703)
        Me.GroupBox8.Controls.Add(Me.Label704)
        Me.GroupBox8.Location = New System.Drawing.Point(840, 20)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(265, 455)
        Me.GroupBox8.TabIndex = 1078
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Tag = "564"
        Me.GroupBox8.Text = "ESPANSIONE 3"
        '
        'NumericUpDownT107
        '
        Me.NumericUpDownT107.AccessibleDescription = ""
        Me.NumericUpDownT107.AccessibleName = ""
        Me.NumericUpDownT107.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT107.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT107.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT107.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT107.ItemsCP = New String() {"0=OFF", "1=ECX1 Flue gas outlet temp.", "2=O2 alarm ", "3=CO alarm "}
        Me.NumericUpDownT107.Livello = 1
        Me.NumericUpDownT107.Location = New System.Drawing.Point(60, 344)
        Me.NumericUpDownT107.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDownT107.myB = 0
        Me.NumericUpDownT107.myDimValue = 1
        Me.NumericUpDownT107.myEnabled = True
        Me.NumericUpDownT107.myOffset = 0
        Me.NumericUpDownT107.myP = 0
        Me.NumericUpDownT107.Name = "NumericUpDownT107"
        Me.NumericUpDownT107.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT107.TabIndex = 1127
        Me.NumericUpDownT107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT107, "23.43")
        '
        'NumericUpDownT108
        '
        Me.NumericUpDownT108.AccessibleDescription = ""
        Me.NumericUpDownT108.AccessibleName = ""
        Me.NumericUpDownT108.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT108.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT108.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT108.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT108.ItemsCP = New String() {"0=OFF", "1=ECX1 Flue gas inlet temp.", "2=O2 alarm ", "3=CO alarm "}
        Me.NumericUpDownT108.Livello = 1
        Me.NumericUpDownT108.Location = New System.Drawing.Point(60, 313)
        Me.NumericUpDownT108.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDownT108.myB = 0
        Me.NumericUpDownT108.myDimValue = 1
        Me.NumericUpDownT108.myEnabled = True
        Me.NumericUpDownT108.myOffset = 0
        Me.NumericUpDownT108.myP = 0
        Me.NumericUpDownT108.Name = "NumericUpDownT108"
        Me.NumericUpDownT108.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT108.TabIndex = 1126
        Me.NumericUpDownT108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT108, "23.42")
        '
        'NumericUpDownT109
        '
        Me.NumericUpDownT109.AccessibleDescription = ""
        Me.NumericUpDownT109.AccessibleName = ""
        Me.NumericUpDownT109.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT109.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT109.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT109.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT109.ItemsCP = New String() {"0=OFF", "1=ECX2 Water meter", "2= Feed water meter", "3=O2 alarm ", "4=CO alarm "}
        Me.NumericUpDownT109.Livello = 1
        Me.NumericUpDownT109.Location = New System.Drawing.Point(60, 282)
        Me.NumericUpDownT109.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDownT109.myB = 0
        Me.NumericUpDownT109.myDimValue = 1
        Me.NumericUpDownT109.myEnabled = True
        Me.NumericUpDownT109.myOffset = 0
        Me.NumericUpDownT109.myP = 0
        Me.NumericUpDownT109.Name = "NumericUpDownT109"
        Me.NumericUpDownT109.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT109.TabIndex = 1125
        Me.NumericUpDownT109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT109, "23.41")
        '
        'NumericUpDownT110
        '
        Me.NumericUpDownT110.AccessibleDescription = ""
        Me.NumericUpDownT110.AccessibleName = ""
        Me.NumericUpDownT110.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT110.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT110.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT110.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT110.ItemsCP = New String() {"0=OFF", "1=ECX2 Water outlet temp.", "2=O2 alarm ", "3=CO alarm "}
        Me.NumericUpDownT110.Livello = 1
        Me.NumericUpDownT110.Location = New System.Drawing.Point(60, 251)
        Me.NumericUpDownT110.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDownT110.myB = 0
        Me.NumericUpDownT110.myDimValue = 1
        Me.NumericUpDownT110.myEnabled = True
        Me.NumericUpDownT110.myOffset = 0
        Me.NumericUpDownT110.myP = 0
        Me.NumericUpDownT110.Name = "NumericUpDownT110"
        Me.NumericUpDownT110.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT110.TabIndex = 1124
        Me.NumericUpDownT110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT110, "23.40")
        '
        'NumericUpDownT111
        '
        Me.NumericUpDownT111.AccessibleDescription = ""
        Me.NumericUpDownT111.AccessibleName = ""
        Me.NumericUpDownT111.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT111.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT111.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT111.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT111.ItemsCP = New String() {"0=OFF", "1= Steam meter", "2=WHB flue gas inlet temp.", "3=O2 alarm ", "4=CO alarm "}
        Me.NumericUpDownT111.Livello = 1
        Me.NumericUpDownT111.Location = New System.Drawing.Point(60, 375)
        Me.NumericUpDownT111.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDownT111.myB = 0
        Me.NumericUpDownT111.myDimValue = 1
        Me.NumericUpDownT111.myEnabled = True
        Me.NumericUpDownT111.myOffset = 0
        Me.NumericUpDownT111.myP = 0
        Me.NumericUpDownT111.Name = "NumericUpDownT111"
        Me.NumericUpDownT111.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT111.TabIndex = 1123
        Me.NumericUpDownT111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT111, "23.44")
        '
        'NumericUpDownT112
        '
        Me.NumericUpDownT112.AccessibleDescription = ""
        Me.NumericUpDownT112.AccessibleName = ""
        Me.NumericUpDownT112.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT112.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT112.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT112.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT112.ItemsCP = New String() {"0=OFF", "1= Feed water meter", "2=O2 alarm ", "3=CO alarm "}
        Me.NumericUpDownT112.Livello = 1
        Me.NumericUpDownT112.Location = New System.Drawing.Point(60, 189)
        Me.NumericUpDownT112.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDownT112.myB = 0
        Me.NumericUpDownT112.myDimValue = 1
        Me.NumericUpDownT112.myEnabled = True
        Me.NumericUpDownT112.myOffset = 0
        Me.NumericUpDownT112.myP = 0
        Me.NumericUpDownT112.Name = "NumericUpDownT112"
        Me.NumericUpDownT112.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT112.TabIndex = 1122
        Me.NumericUpDownT112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT112, "23.38")
        '
        'NumericUpDownT113
        '
        Me.NumericUpDownT113.AccessibleDescription = ""
        Me.NumericUpDownT113.AccessibleName = ""
        Me.NumericUpDownT113.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT113.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT113.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT113.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT113.ItemsCP = New String() {"0=OFF", "1=ECX1 Water outlet temp.", "2=O2 alarm ", "3=CO alarm "}
        Me.NumericUpDownT113.Livello = 1
        Me.NumericUpDownT113.Location = New System.Drawing.Point(60, 158)
        Me.NumericUpDownT113.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDownT113.myB = 0
        Me.NumericUpDownT113.myDimValue = 1
        Me.NumericUpDownT113.myEnabled = True
        Me.NumericUpDownT113.myOffset = 0
        Me.NumericUpDownT113.myP = 0
        Me.NumericUpDownT113.Name = "NumericUpDownT113"
        Me.NumericUpDownT113.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT113.TabIndex = 1121
        Me.NumericUpDownT113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT113, "23.37")
        '
        'NumericUpDownT114
        '
        Me.NumericUpDownT114.AccessibleDescription = ""
        Me.NumericUpDownT114.AccessibleName = ""
        Me.NumericUpDownT114.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT114.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT114.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT114.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT114.ItemsCP = New String() {"0=OFF", "1=ECX1 Water inlet temp.", "2=O2 alarm ", "3=CO alarm "}
        Me.NumericUpDownT114.Livello = 1
        Me.NumericUpDownT114.Location = New System.Drawing.Point(60, 127)
        Me.NumericUpDownT114.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDownT114.myB = 0
        Me.NumericUpDownT114.myDimValue = 1
        Me.NumericUpDownT114.myEnabled = True
        Me.NumericUpDownT114.myOffset = 0
        Me.NumericUpDownT114.myP = 0
        Me.NumericUpDownT114.Name = "NumericUpDownT114"
        Me.NumericUpDownT114.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT114.TabIndex = 1120
        Me.NumericUpDownT114.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT114, "23.36")
        '
        'NumericUpDownT115
        '
        Me.NumericUpDownT115.AccessibleDescription = ""
        Me.NumericUpDownT115.AccessibleName = ""
        Me.NumericUpDownT115.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT115.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT115.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT115.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT115.ItemsCP = New String() {"0=OFF", "1=O2 sensor", "2=Feed water meter", "3=CO sensor", "4=gas pressure", "5=deg level"}
        Me.NumericUpDownT115.Livello = 1
        Me.NumericUpDownT115.Location = New System.Drawing.Point(60, 96)
        Me.NumericUpDownT115.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownT115.myB = 0
        Me.NumericUpDownT115.myDimValue = 1
        Me.NumericUpDownT115.myEnabled = True
        Me.NumericUpDownT115.myOffset = 0
        Me.NumericUpDownT115.myP = 0
        Me.NumericUpDownT115.Name = "NumericUpDownT115"
        Me.NumericUpDownT115.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT115.TabIndex = 1119
        Me.NumericUpDownT115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT115, "23.35")
        '
        'NumericUpDownT116
        '
        Me.NumericUpDownT116.AccessibleDescription = ""
        Me.NumericUpDownT116.AccessibleName = ""
        Me.NumericUpDownT116.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT116.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT116.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT116.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT116.ItemsCP = New String() {"0=OFF", "1=ECX2 Water inlet temp.", "2=O2 alarm ", "3=CO alarm "}
        Me.NumericUpDownT116.Livello = 1
        Me.NumericUpDownT116.Location = New System.Drawing.Point(60, 220)
        Me.NumericUpDownT116.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDownT116.myB = 0
        Me.NumericUpDownT116.myDimValue = 1
        Me.NumericUpDownT116.myEnabled = True
        Me.NumericUpDownT116.myOffset = 0
        Me.NumericUpDownT116.myP = 0
        Me.NumericUpDownT116.Name = "NumericUpDownT116"
        Me.NumericUpDownT116.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT116.TabIndex = 1118
        Me.NumericUpDownT116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT116, "23.39")
        '
        'NumericUpDownT117
        '
        Me.NumericUpDownT117.AccessibleDescription = ""
        Me.NumericUpDownT117.AccessibleName = ""
        Me.NumericUpDownT117.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT117.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT117.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT117.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT117.ItemsCP = New String() {"0=OFF", "1=O2 sensor", "2=Gas meter", "3=CO sensor", "4=gas pressure", "5=deg level"}
        Me.NumericUpDownT117.Livello = 1
        Me.NumericUpDownT117.Location = New System.Drawing.Point(60, 65)
        Me.NumericUpDownT117.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownT117.myB = 0
        Me.NumericUpDownT117.myDimValue = 1
        Me.NumericUpDownT117.myEnabled = True
        Me.NumericUpDownT117.myOffset = 0
        Me.NumericUpDownT117.myP = 0
        Me.NumericUpDownT117.Name = "NumericUpDownT117"
        Me.NumericUpDownT117.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT117.TabIndex = 1117
        Me.NumericUpDownT117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT117, "23.34")
        '
        'NumericUpDownT118
        '
        Me.NumericUpDownT118.AccessibleDescription = ""
        Me.NumericUpDownT118.AccessibleName = ""
        Me.NumericUpDownT118.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT118.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT118.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT118.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT118.ItemsCP = New String() {"0=OFF", "1=O2 sensor", "2=feedback valvola controllo combustione", "3=Steam meter", "4=Sonda durezza", "5=CO sensor", "6=gas pressure", "7=deg level"}
        Me.NumericUpDownT118.Livello = 1
        Me.NumericUpDownT118.Location = New System.Drawing.Point(60, 34)
        Me.NumericUpDownT118.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDownT118.myB = 0
        Me.NumericUpDownT118.myDimValue = 1
        Me.NumericUpDownT118.myEnabled = True
        Me.NumericUpDownT118.myOffset = 0
        Me.NumericUpDownT118.myP = 0
        Me.NumericUpDownT118.Name = "NumericUpDownT118"
        Me.NumericUpDownT118.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT118.TabIndex = 1116
        Me.NumericUpDownT118.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT118, "23.33")
        '
        'NumericUpDownT119
        '
        Me.NumericUpDownT119.AccessibleDescription = ""
        Me.NumericUpDownT119.AccessibleName = ""
        Me.NumericUpDownT119.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT119.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT119.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT119.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT119.ItemsCP = New String() {"0=OFF", "1= Gas meter", "2=ECX2 flue gas outlet temp.", "3=O2 alarm ", "4=CO alarm "}
        Me.NumericUpDownT119.Livello = 1
        Me.NumericUpDownT119.Location = New System.Drawing.Point(60, 406)
        Me.NumericUpDownT119.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDownT119.myB = 0
        Me.NumericUpDownT119.myDimValue = 1
        Me.NumericUpDownT119.myEnabled = True
        Me.NumericUpDownT119.myOffset = 0
        Me.NumericUpDownT119.myP = 0
        Me.NumericUpDownT119.Name = "NumericUpDownT119"
        Me.NumericUpDownT119.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT119.TabIndex = 1115
        Me.NumericUpDownT119.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT119, "23.45")
        '
        'Label692
        '
        Me.Label692.AutoEllipsis = True
        Me.Label692.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label692.ForeColor = System.Drawing.Color.Black
        Me.Label692.Location = New System.Drawing.Point(10, 409)
        Me.Label692.Name = "Label692"
        Me.Label692.Size = New System.Drawing.Size(40, 15)
        Me.Label692.TabIndex = 1114
        Me.Label692.Tag = ""
        Me.Label692.Text = "PT10"
        Me.Label692.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label692, "23.45")
        '
        'Label693
        '
        Me.Label693.AutoEllipsis = True
        Me.Label693.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label693.ForeColor = System.Drawing.Color.Black
        Me.Label693.Location = New System.Drawing.Point(10, 378)
        Me.Label693.Name = "Label693"
        Me.Label693.Size = New System.Drawing.Size(40, 15)
        Me.Label693.TabIndex = 1113
        Me.Label693.Tag = ""
        Me.Label693.Text = "PT9"
        Me.Label693.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label693, "23.44")
        '
        'Label694
        '
        Me.Label694.AutoEllipsis = True
        Me.Label694.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label694.ForeColor = System.Drawing.Color.Black
        Me.Label694.Location = New System.Drawing.Point(10, 347)
        Me.Label694.Name = "Label694"
        Me.Label694.Size = New System.Drawing.Size(40, 15)
        Me.Label694.TabIndex = 1112
        Me.Label694.Tag = ""
        Me.Label694.Text = "PT8"
        Me.Label694.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label694, "23.43")
        '
        'Label695
        '
        Me.Label695.AutoEllipsis = True
        Me.Label695.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label695.ForeColor = System.Drawing.Color.Black
        Me.Label695.Location = New System.Drawing.Point(10, 316)
        Me.Label695.Name = "Label695"
        Me.Label695.Size = New System.Drawing.Size(40, 15)
        Me.Label695.TabIndex = 1111
        Me.Label695.Tag = ""
        Me.Label695.Text = "PT7"
        Me.Label695.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label695, "23.42")
        '
        'Label696
        '
        Me.Label696.AutoEllipsis = True
        Me.Label696.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label696.ForeColor = System.Drawing.Color.Black
        Me.Label696.Location = New System.Drawing.Point(10, 285)
        Me.Label696.Name = "Label696"
        Me.Label696.Size = New System.Drawing.Size(40, 15)
        Me.Label696.TabIndex = 1110
        Me.Label696.Tag = ""
        Me.Label696.Text = "PT6"
        Me.Label696.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label696, "23.41")
        '
        'Label697
        '
        Me.Label697.AutoEllipsis = True
        Me.Label697.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label697.ForeColor = System.Drawing.Color.Black
        Me.Label697.Location = New System.Drawing.Point(10, 254)
        Me.Label697.Name = "Label697"
        Me.Label697.Size = New System.Drawing.Size(40, 15)
        Me.Label697.TabIndex = 1109
        Me.Label697.Tag = ""
        Me.Label697.Text = "PT5"
        Me.Label697.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label697, "23.40")
        '
        'Label698
        '
        Me.Label698.AutoEllipsis = True
        Me.Label698.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label698.ForeColor = System.Drawing.Color.Black
        Me.Label698.Location = New System.Drawing.Point(10, 223)
        Me.Label698.Name = "Label698"
    End Sub
End Class
