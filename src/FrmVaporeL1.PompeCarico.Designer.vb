Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart20()
        Me.Label539.Size = New System.Drawing.Size(340, 15)
        Me.Label539.TabIndex = 538
        Me.Label539.Tag = "195"
        Me.Label539.Text = "ATTIVAZIONE MANUALE POMPE"
        Me.Label539.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label539, "04.13")
        '
        'Label269
        '
        Me.Label269.AutoEllipsis = True
        Me.Label269.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label269.ForeColor = System.Drawing.Color.Black
        Me.Label269.Location = New System.Drawing.Point(33, 328)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(340, 15)
        Me.Label269.TabIndex = 532
        Me.Label269.Tag = "194"
        Me.Label269.Text = "FILTRO SONDA LIVELLO CALDAIA"
        Me.Label269.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label269, "04.12")
        '
        'Label33
        '
        Me.Label33.AutoEllipsis = True
        Me.Label33.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(33, 303)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(340, 15)
        Me.Label33.TabIndex = 529
        Me.Label33.Tag = "193"
        Me.Label33.Text = "VELOCITA' MAX DELLA VARIAZIONE (%/sec)"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label33, "04.11")
        '
        'Label16
        '
        Me.Label16.AutoEllipsis = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(33, 278)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(340, 15)
        Me.Label16.TabIndex = 525
        Me.Label16.Tag = "192"
        Me.Label16.Text = "FATTORE DERIVATIVO PID"
        Me.ToolTipPar.SetToolTip(Me.Label16, "04.10")
        '
        'Label17
        '
        Me.Label17.AutoEllipsis = True
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(33, 253)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(340, 15)
        Me.Label17.TabIndex = 524
        Me.Label17.Tag = "191"
        Me.Label17.Text = "FATTORE INTEGRALE PID"
        Me.ToolTipPar.SetToolTip(Me.Label17, "04.09")
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(33, 53)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(340, 15)
        Me.Label5.TabIndex = 503
        Me.Label5.Tag = "183"
        Me.Label5.Text = "COMMUTAZIONE POMPE"
        Me.ToolTipPar.SetToolTip(Me.Label5, "04.01")
        '
        'Label19
        '
        Me.Label19.AutoEllipsis = True
        Me.Label19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(33, 228)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(340, 15)
        Me.Label19.TabIndex = 523
        Me.Label19.Tag = "190"
        Me.Label19.Text = "FATTORE PROPORZIONALE PID"
        Me.ToolTipPar.SetToolTip(Me.Label19, "04.08")
        '
        'Label7
        '
        Me.Label7.AutoEllipsis = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(33, 78)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(340, 15)
        Me.Label7.TabIndex = 505
        Me.Label7.Tag = "184"
        Me.Label7.Text = "TEMPO COMMUTAZIONE POMPE (ore)"
        Me.ToolTipPar.SetToolTip(Me.Label7, "04.02")
        '
        'Label15
        '
        Me.Label15.AutoEllipsis = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(33, 203)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(340, 15)
        Me.Label15.TabIndex = 521
        Me.Label15.Tag = "189"
        Me.Label15.Text = "ADATTAMENTO PERIODO DI CAMPIONAMENTO (%)"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label15, "04.07")
        Me.Label15.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(33, 103)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(340, 15)
        Me.Label8.TabIndex = 513
        Me.Label8.Tag = "185"
        Me.Label8.Text = "LIVELLO OFF (%)"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label8, "04.03")
        '
        'Label13
        '
        Me.Label13.AutoEllipsis = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(33, 178)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(340, 15)
        Me.Label13.TabIndex = 519
        Me.Label13.Tag = "188"
        Me.Label13.Text = "PERIODO DI CAMPIONAMENTO (sec)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label13, "04.06")
        '
        'Label11
        '
        Me.Label11.AutoEllipsis = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(33, 128)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(340, 15)
        Me.Label11.TabIndex = 515
        Me.Label11.Tag = "186"
        Me.Label11.Text = "LIVELLO ON (%)"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label11, "04.04")
        '
        'Label12
        '
        Me.Label12.AutoEllipsis = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(33, 153)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(340, 15)
        Me.Label12.TabIndex = 517
        Me.Label12.Tag = "187"
        Me.Label12.Text = "SETPOINT LIVELLO (%)"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label12, "04.05")
        '
        'NumericUpDownT465
        '
        Me.NumericUpDownT465.AccessibleDescription = ""
        Me.NumericUpDownT465.AccessibleName = ""
        Me.NumericUpDownT465.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT465.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.NumericUpDownT465, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT465.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT465.ItemsCP = New String(-1) {}
        Me.NumericUpDownT465.Livello = 2
        Me.NumericUpDownT465.Location = New System.Drawing.Point(952, 400)
        Me.NumericUpDownT465.myB = 0
        Me.NumericUpDownT465.myDimValue = 1
        Me.NumericUpDownT465.myEnabled = True
        Me.NumericUpDownT465.myOffset = 0
        Me.NumericUpDownT465.myP = 0
        Me.NumericUpDownT465.Name = "NumericUpDownT465"
        Me.NumericUpDownT465.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT465.TabIndex = 588
        Me.NumericUpDownT465.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT465, "04.33")
        '
        'NumericUpDownT464
        '
        Me.NumericUpDownT464.AccessibleDescription = ""
        Me.NumericUpDownT464.AccessibleName = ""
        Me.NumericUpDownT464.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT464.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.NumericUpDownT464, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT464.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT464.ItemsCP = New String(-1) {}
        Me.NumericUpDownT464.Livello = 2
        Me.NumericUpDownT464.Location = New System.Drawing.Point(952, 375)
        Me.NumericUpDownT464.myB = 0
        Me.NumericUpDownT464.myDimValue = 1
        Me.NumericUpDownT464.myEnabled = True
        Me.NumericUpDownT464.myOffset = 0
        Me.NumericUpDownT464.myP = 0
        Me.NumericUpDownT464.Name = "NumericUpDownT464"
        Me.NumericUpDownT464.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT464.TabIndex = 586
        Me.NumericUpDownT464.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT464, "04.32")
        '
        'NumericUpDownT463
        '
        Me.NumericUpDownT463.AccessibleDescription = ""
        Me.NumericUpDownT463.AccessibleName = ""
        Me.NumericUpDownT463.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT463.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.NumericUpDownT463, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT463.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT463.ItemsCP = New String(-1) {}
        Me.NumericUpDownT463.Livello = 2
        Me.NumericUpDownT463.Location = New System.Drawing.Point(952, 350)
        Me.NumericUpDownT463.myB = 0
        Me.NumericUpDownT463.myDimValue = 1
        Me.NumericUpDownT463.myEnabled = True
        Me.NumericUpDownT463.myOffset = 0
        Me.NumericUpDownT463.myP = 0
        Me.NumericUpDownT463.Name = "NumericUpDownT463"
        Me.NumericUpDownT463.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT463.TabIndex = 584
        Me.NumericUpDownT463.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT463, "04.31")
        '
        'NumericUpDownT246
        '
        Me.NumericUpDownT246.AccessibleDescription = ""
        Me.NumericUpDownT246.AccessibleName = ""
        Me.NumericUpDownT246.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT246.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.NumericUpDownT246, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT246.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT246.ItemsCP = New String(-1) {}
        Me.NumericUpDownT246.Livello = 2
        Me.NumericUpDownT246.Location = New System.Drawing.Point(952, 275)
        Me.NumericUpDownT246.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDownT246.myB = 0
        Me.NumericUpDownT246.myDimValue = 1
        Me.NumericUpDownT246.myEnabled = True
        Me.NumericUpDownT246.myOffset = 0
        Me.NumericUpDownT246.myP = 0
        Me.NumericUpDownT246.Name = "NumericUpDownT246"
        Me.NumericUpDownT246.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT246.TabIndex = 582
        Me.NumericUpDownT246.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT246, "04.28")
        '
        'NumericUpDownT258
        '
        Me.NumericUpDownT258.AccessibleDescription = ""
        Me.NumericUpDownT258.AccessibleName = ""
        Me.NumericUpDownT258.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT258.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.NumericUpDownT258, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT258.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT258.ItemsCP = Nothing
        Me.NumericUpDownT258.Livello = 2
        Me.NumericUpDownT258.Location = New System.Drawing.Point(952, 325)
        Me.NumericUpDownT258.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT258.myB = 0
        Me.NumericUpDownT258.myDimValue = 1
        Me.NumericUpDownT258.myEnabled = True
        Me.NumericUpDownT258.myOffset = 0
        Me.NumericUpDownT258.myP = 0
        Me.NumericUpDownT258.Name = "NumericUpDownT258"
        Me.NumericUpDownT258.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT258.TabIndex = 581
        Me.NumericUpDownT258.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT258, "04.30")
        '
        'NumericUpDownT248
        '
        Me.NumericUpDownT248.AccessibleDescription = ""
        Me.NumericUpDownT248.AccessibleName = ""
        Me.NumericUpDownT248.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT248.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.NumericUpDownT248, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT248.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT248.ItemsCP = Nothing
        Me.NumericUpDownT248.Livello = 2
        Me.NumericUpDownT248.Location = New System.Drawing.Point(952, 300)
        Me.NumericUpDownT248.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT248.myB = 0
        Me.NumericUpDownT248.myDimValue = 1
        Me.NumericUpDownT248.myEnabled = True
        Me.NumericUpDownT248.myOffset = 0
        Me.NumericUpDownT248.myP = 0
        Me.NumericUpDownT248.Name = "NumericUpDownT248"
        Me.NumericUpDownT248.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT248.TabIndex = 580
        Me.NumericUpDownT248.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT248, "04.29")
        '
        'NumericUpDownT247
        '
        Me.NumericUpDownT247.AccessibleDescription = ""
        Me.NumericUpDownT247.AccessibleName = ""
        Me.NumericUpDownT247.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT247.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.NumericUpDownT247, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT247.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT247.ItemsCP = Nothing
        Me.NumericUpDownT247.Livello = 2
        Me.NumericUpDownT247.Location = New System.Drawing.Point(952, 250)
        Me.NumericUpDownT247.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT247.myB = 0
        Me.NumericUpDownT247.myDimValue = 1
        Me.NumericUpDownT247.myEnabled = True
        Me.NumericUpDownT247.myOffset = 0
        Me.NumericUpDownT247.myP = 0
        Me.NumericUpDownT247.Name = "NumericUpDownT247"
        Me.NumericUpDownT247.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT247.TabIndex = 579
        Me.NumericUpDownT247.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT247, "04.27")
        '
        'NumericUpDownT245
        '
        Me.NumericUpDownT245.AccessibleDescription = ""
        Me.NumericUpDownT245.AccessibleName = ""
        Me.NumericUpDownT245.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT245.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.NumericUpDownT245, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT245.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT245.ItemsCP = Nothing
        Me.NumericUpDownT245.Livello = 2
        Me.NumericUpDownT245.Location = New System.Drawing.Point(952, 225)
        Me.NumericUpDownT245.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT245.myB = 0
        Me.NumericUpDownT245.myDimValue = 1
        Me.NumericUpDownT245.myEnabled = True
        Me.NumericUpDownT245.myOffset = 0
        Me.NumericUpDownT245.myP = 0
        Me.NumericUpDownT245.Name = "NumericUpDownT245"
        Me.NumericUpDownT245.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT245.TabIndex = 578
        Me.NumericUpDownT245.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT245, "04.26")
        '
        'NumericUpDownT265
        '
        Me.NumericUpDownT265.AccessibleDescription = ""
        Me.NumericUpDownT265.AccessibleName = ""
        Me.NumericUpDownT265.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT265.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.NumericUpDownT265, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT265.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT265.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT265.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT265.Livello = 2
        Me.NumericUpDownT265.Location = New System.Drawing.Point(952, 200)
        Me.NumericUpDownT265.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT265.myB = 0
        Me.NumericUpDownT265.myDimValue = 1
        Me.NumericUpDownT265.myEnabled = True
        Me.NumericUpDownT265.myOffset = 0
        Me.NumericUpDownT265.myP = 0
        Me.NumericUpDownT265.Name = "NumericUpDownT265"
        Me.NumericUpDownT265.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT265.TabIndex = 577
        Me.NumericUpDownT265.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT265, "04.25")
        '
        'NumericUpDownT175
        '
        Me.NumericUpDownT175.AccessibleDescription = ""
        Me.NumericUpDownT175.AccessibleName = ""
        Me.NumericUpDownT175.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT175.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.NumericUpDownT175, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT175.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT175.ItemsCP = New String(-1) {}
        Me.NumericUpDownT175.Livello = 1
        Me.NumericUpDownT175.Location = New System.Drawing.Point(952, 175)
        Me.NumericUpDownT175.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDownT175.myB = 0
        Me.NumericUpDownT175.myDimValue = 1
        Me.NumericUpDownT175.myEnabled = True
        Me.NumericUpDownT175.myOffset = 0
        Me.NumericUpDownT175.myP = 0
        Me.NumericUpDownT175.Name = "NumericUpDownT175"
        Me.NumericUpDownT175.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT175.TabIndex = 564
        Me.NumericUpDownT175.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT175, "04.24")
        '
        'NumericUpDownT177
        '
        Me.NumericUpDownT177.AccessibleDescription = ""
        Me.NumericUpDownT177.AccessibleName = ""
        Me.NumericUpDownT177.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT177.DecimalPlaces = 1
        Me.NumericUpDownT177.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.NumericUpDownT177, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT177.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT177.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT177.ItemsCP = Nothing
        Me.NumericUpDownT177.Livello = 1
        Me.NumericUpDownT177.Location = New System.Drawing.Point(952, 125)
        Me.NumericUpDownT177.Maximum = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.NumericUpDownT177.myB = 0
        Me.NumericUpDownT177.myDimValue = 2
        Me.NumericUpDownT177.myEnabled = True
        Me.NumericUpDownT177.myOffset = 0
        Me.NumericUpDownT177.myP = 0
        Me.NumericUpDownT177.Name = "NumericUpDownT177"
        Me.NumericUpDownT177.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT177.TabIndex = 563
        Me.NumericUpDownT177.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT177, "04.22")
        '
        'NumericUpDownT180
        '
        Me.NumericUpDownT180.AccessibleDescription = ""
        Me.NumericUpDownT180.AccessibleName = ""
        Me.NumericUpDownT180.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT180.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.NumericUpDownT180, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT180.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT180.ItemsCP = New String() {"0=OFF", "1=TIPO A", "2=TIPO B"}
        Me.NumericUpDownT180.Livello = 1
        Me.NumericUpDownT180.Location = New System.Drawing.Point(952, 75)
        Me.NumericUpDownT180.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT180.myB = 0
        Me.NumericUpDownT180.myDimValue = 1
        Me.NumericUpDownT180.myEnabled = True
        Me.NumericUpDownT180.myOffset = 0
        Me.NumericUpDownT180.myP = 0
        Me.NumericUpDownT180.Name = "NumericUpDownT180"
        Me.NumericUpDownT180.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT180.TabIndex = 562
        Me.NumericUpDownT180.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT180, "04.20")
        '
        'NumericUpDownT176
        '
        Me.NumericUpDownT176.AccessibleDescription = ""
        Me.NumericUpDownT176.AccessibleName = ""
        Me.NumericUpDownT176.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT176.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.NumericUpDownT176, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT176.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT176.ItemsCP = New String(-1) {}
        Me.NumericUpDownT176.Livello = 1
        Me.NumericUpDownT176.Location = New System.Drawing.Point(952, 150)
        Me.NumericUpDownT176.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT176.myB = 0
        Me.NumericUpDownT176.myDimValue = 1
        Me.NumericUpDownT176.myEnabled = True
        Me.NumericUpDownT176.myOffset = 0
        Me.NumericUpDownT176.myP = 0
        Me.NumericUpDownT176.Name = "NumericUpDownT176"
        Me.NumericUpDownT176.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT176.TabIndex = 559
        Me.NumericUpDownT176.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT176, "04.23")
        '
        'NumericUpDownT178
        '
        Me.NumericUpDownT178.AccessibleDescription = ""
        Me.NumericUpDownT178.AccessibleName = ""
        Me.NumericUpDownT178.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT178.DecimalPlaces = 1
        Me.NumericUpDownT178.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.NumericUpDownT178, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT178.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT178.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT178.ItemsCP = Nothing
        Me.NumericUpDownT178.Livello = 1
        Me.NumericUpDownT178.Location = New System.Drawing.Point(952, 100)
        Me.NumericUpDownT178.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDownT178.myB = 0
        Me.NumericUpDownT178.myDimValue = 2
        Me.NumericUpDownT178.myEnabled = True
        Me.NumericUpDownT178.myOffset = 0
        Me.NumericUpDownT178.myP = 0
        Me.NumericUpDownT178.Name = "NumericUpDownT178"
        Me.NumericUpDownT178.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT178.TabIndex = 555
        Me.NumericUpDownT178.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT178, "04.21")
        '
        'NumericUpDownT17
        '
        Me.NumericUpDownT17.AccessibleDescription = ""
        Me.NumericUpDownT17.AccessibleName = ""
        Me.NumericUpDownT17.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT17.DecimalPlaces = 1
        Me.NumericUpDownT17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.NumericUpDownT17, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT17.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT17.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT17.ItemsCP = New String(-1) {}
        Me.NumericUpDownT17.Livello = 2
        Me.NumericUpDownT17.Location = New System.Drawing.Point(952, 50)
        Me.NumericUpDownT17.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDownT17.myB = 0
        Me.NumericUpDownT17.myDimValue = 2
        Me.NumericUpDownT17.myEnabled = True
        Me.NumericUpDownT17.myOffset = 0
        Me.NumericUpDownT17.myP = 0
        Me.NumericUpDownT17.Name = "NumericUpDownT17"
        Me.NumericUpDownT17.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT17.TabIndex = 551
        Me.NumericUpDownT17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT17, "04.19")
        '
        'NumericUpDownT1
        '
        Me.NumericUpDownT1.AccessibleDescription = ""
        Me.NumericUpDownT1.AccessibleName = ""
        Me.NumericUpDownT1.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.NumericUpDownT1, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT1.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT1.ItemsCP = New String(-1) {}
        Me.NumericUpDownT1.Livello = 2
        Me.NumericUpDownT1.Location = New System.Drawing.Point(375, 475)
        Me.NumericUpDownT1.myB = 0
        Me.NumericUpDownT1.myDimValue = 1
        Me.NumericUpDownT1.myEnabled = True
        Me.NumericUpDownT1.myOffset = 0
        Me.NumericUpDownT1.myP = 0
        Me.NumericUpDownT1.Name = "NumericUpDownT1"
        Me.NumericUpDownT1.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT1.TabIndex = 549
        Me.NumericUpDownT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT1, "04.18")
        '
        'NumericUpDownT27
        '
        Me.NumericUpDownT27.AccessibleDescription = ""
        Me.NumericUpDownT27.AccessibleName = ""
        Me.NumericUpDownT27.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT27.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.NumericUpDownT27, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT27.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT27.ItemsCP = Nothing
        Me.NumericUpDownT27.Livello = 2
        Me.NumericUpDownT27.Location = New System.Drawing.Point(375, 450)
        Me.NumericUpDownT27.myB = 0
        Me.NumericUpDownT27.myDimValue = 1
        Me.NumericUpDownT27.myEnabled = True
        Me.NumericUpDownT27.myOffset = 0
        Me.NumericUpDownT27.myP = 0
        Me.NumericUpDownT27.Name = "NumericUpDownT27"
        Me.NumericUpDownT27.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT27.TabIndex = 547
        Me.NumericUpDownT27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT27, "04.17")
        '
        'NumericUpDownT28
        '
        Me.NumericUpDownT28.AccessibleDescription = ""
        Me.NumericUpDownT28.AccessibleName = ""
        Me.NumericUpDownT28.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT28.DecimalPlaces = 1
        Me.NumericUpDownT28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.NumericUpDownT28, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT28.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT28.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT28.ItemsCP = Nothing
        Me.NumericUpDownT28.Livello = 2
        Me.NumericUpDownT28.Location = New System.Drawing.Point(375, 425)
        Me.NumericUpDownT28.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDownT28.myB = 0
        Me.NumericUpDownT28.myDimValue = 2
        Me.NumericUpDownT28.myEnabled = True
        Me.NumericUpDownT28.myOffset = 0
        Me.NumericUpDownT28.myP = 0
        Me.NumericUpDownT28.Name = "NumericUpDownT28"
        Me.NumericUpDownT28.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT28.TabIndex = 545
        Me.NumericUpDownT28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT28, "04.16")
        '
        'NumericUpDownT29
        '
        Me.NumericUpDownT29.AccessibleDescription = ""
        Me.NumericUpDownT29.AccessibleName = ""
        Me.NumericUpDownT29.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT29.DecimalPlaces = 1
        Me.NumericUpDownT29.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.NumericUpDownT29, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT29.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT29.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT29.ItemsCP = Nothing
        Me.NumericUpDownT29.Livello = 2
        Me.NumericUpDownT29.Location = New System.Drawing.Point(375, 400)
        Me.NumericUpDownT29.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDownT29.myB = 0
        Me.NumericUpDownT29.myDimValue = 2
        Me.NumericUpDownT29.myEnabled = True
        Me.NumericUpDownT29.myOffset = 0
        Me.NumericUpDownT29.myP = 0
        Me.NumericUpDownT29.Name = "NumericUpDownT29"
        Me.NumericUpDownT29.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT29.TabIndex = 543
        Me.NumericUpDownT29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT29, "04.15")
        '
        'NumericUpDownT30
        '
        Me.NumericUpDownT30.AccessibleDescription = ""
        Me.NumericUpDownT30.AccessibleName = ""
        Me.NumericUpDownT30.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT30.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.NumericUpDownT30, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT30.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT30.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT30.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT30.Livello = 2
        Me.NumericUpDownT30.Location = New System.Drawing.Point(375, 375)
        Me.NumericUpDownT30.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT30.myB = 0
        Me.NumericUpDownT30.myDimValue = 1
        Me.NumericUpDownT30.myEnabled = True
        Me.NumericUpDownT30.myOffset = 0
        Me.NumericUpDownT30.myP = 0
        Me.NumericUpDownT30.Name = "NumericUpDownT30"
        Me.NumericUpDownT30.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT30.TabIndex = 542
        Me.NumericUpDownT30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT30, "04.14")
        '
        'NumericUpDownT42
        '
        Me.NumericUpDownT42.AccessibleDescription = ""
        Me.NumericUpDownT42.AccessibleName = ""
        Me.NumericUpDownT42.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT42.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.NumericUpDownT42, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT42.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT42.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT42.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT42.Livello = 2
        Me.NumericUpDownT42.Location = New System.Drawing.Point(375, 350)
        Me.NumericUpDownT42.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT42.myB = 0
        Me.NumericUpDownT42.myDimValue = 1
        Me.NumericUpDownT42.myEnabled = True
        Me.NumericUpDownT42.myOffset = 0
        Me.NumericUpDownT42.myP = 0
        Me.NumericUpDownT42.Name = "NumericUpDownT42"
        Me.NumericUpDownT42.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT42.TabIndex = 539
        Me.NumericUpDownT42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT42, "04.13")
        '
        'NumericUpDownT301
        '
        Me.NumericUpDownT301.AccessibleDescription = ""
        Me.NumericUpDownT301.AccessibleName = ""
        Me.NumericUpDownT301.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT301.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.NumericUpDownT301, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT301.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT301.ItemsCP = New String() {"0=OFF", "1=POMPA 1", "2=POMPA 2", "3=AUTO"}
        Me.NumericUpDownT301.Livello = 2
        Me.NumericUpDownT301.Location = New System.Drawing.Point(375, 50)
        Me.NumericUpDownT301.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDownT301.myB = 0
        Me.NumericUpDownT301.myDimValue = 1
        Me.NumericUpDownT301.myEnabled = True
        Me.NumericUpDownT301.myOffset = 0
        Me.NumericUpDownT301.myP = 0
        Me.NumericUpDownT301.Name = "NumericUpDownT301"
        Me.NumericUpDownT301.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT301.TabIndex = 537
        Me.NumericUpDownT301.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT301, "04.01")
        Me.NumericUpDownT301.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownT378
        '
        Me.NumericUpDownT378.AccessibleDescription = ""
        Me.NumericUpDownT378.AccessibleName = ""
        Me.NumericUpDownT378.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT378.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.NumericUpDownT378, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT378.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT378.ItemsCP = Nothing
        Me.NumericUpDownT378.Livello = 2
        Me.NumericUpDownT378.Location = New System.Drawing.Point(375, 325)
        Me.NumericUpDownT378.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT378.myB = 0
        Me.NumericUpDownT378.myDimValue = 1
        Me.NumericUpDownT378.myEnabled = True
        Me.NumericUpDownT378.myOffset = 0
        Me.NumericUpDownT378.myP = 0
        Me.NumericUpDownT378.Name = "NumericUpDownT378"
        Me.NumericUpDownT378.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT378.TabIndex = 533
        Me.NumericUpDownT378.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT378, "04.12")
        Me.NumericUpDownT378.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NumericUpDownT326
        '
        Me.NumericUpDownT326.AccessibleDescription = ""
        Me.NumericUpDownT326.AccessibleName = ""
        Me.NumericUpDownT326.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT326.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.NumericUpDownT326, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT326.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT326.ItemsCP = Nothing
        Me.NumericUpDownT326.Livello = 2
        Me.NumericUpDownT326.Location = New System.Drawing.Point(375, 300)
        Me.NumericUpDownT326.myB = 0
        Me.NumericUpDownT326.myDimValue = 2
        Me.NumericUpDownT326.myEnabled = True
        Me.NumericUpDownT326.myOffset = 0
        Me.NumericUpDownT326.myP = 0
        Me.NumericUpDownT326.Name = "NumericUpDownT326"
        Me.NumericUpDownT326.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT326.TabIndex = 530
        Me.NumericUpDownT326.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT326, "04.11")
        Me.NumericUpDownT326.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NumericUpDownT323
        '
        Me.NumericUpDownT323.AccessibleDescription = ""
        Me.NumericUpDownT323.AccessibleName = ""
        Me.NumericUpDownT323.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT323.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.NumericUpDownT323, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT323.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT323.ItemsCP = Nothing
        Me.NumericUpDownT323.Livello = 2
        Me.NumericUpDownT323.Location = New System.Drawing.Point(375, 275)
        Me.NumericUpDownT323.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDownT323.myB = 0
        Me.NumericUpDownT323.myDimValue = 1
        Me.NumericUpDownT323.myEnabled = True
        Me.NumericUpDownT323.myOffset = 0
        Me.NumericUpDownT323.myP = 0
        Me.NumericUpDownT323.Name = "NumericUpDownT323"
        Me.NumericUpDownT323.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT323.TabIndex = 528
        Me.NumericUpDownT323.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT323, "04.10")
        Me.NumericUpDownT323.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'NumericUpDownT324
        '
        Me.NumericUpDownT324.AccessibleDescription = ""
        Me.NumericUpDownT324.AccessibleName = ""
        Me.NumericUpDownT324.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT324.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.NumericUpDownT324, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT324.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT324.ItemsCP = Nothing
        Me.NumericUpDownT324.Livello = 2
        Me.NumericUpDownT324.Location = New System.Drawing.Point(375, 250)
        Me.NumericUpDownT324.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDownT324.myB = 0
        Me.NumericUpDownT324.myDimValue = 1
        Me.NumericUpDownT324.myEnabled = True
        Me.NumericUpDownT324.myOffset = 0
        Me.NumericUpDownT324.myP = 0
        Me.NumericUpDownT324.Name = "NumericUpDownT324"
        Me.NumericUpDownT324.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT324.TabIndex = 527
        Me.NumericUpDownT324.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT324, "04.09")
        Me.NumericUpDownT324.Value = New Decimal(New Integer() {25, 0, 0, 0})
        '
        'NumericUpDownT325
        '
        Me.NumericUpDownT325.AccessibleDescription = ""
        Me.NumericUpDownT325.AccessibleName = ""
        Me.NumericUpDownT325.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT325.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.NumericUpDownT325, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT325.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT325.ItemsCP = Nothing
        Me.NumericUpDownT325.Livello = 2
        Me.NumericUpDownT325.Location = New System.Drawing.Point(375, 225)
        Me.NumericUpDownT325.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDownT325.myB = 0
        Me.NumericUpDownT325.myDimValue = 1
        Me.NumericUpDownT325.myEnabled = True
        Me.NumericUpDownT325.myOffset = 0
        Me.NumericUpDownT325.myP = 0
        Me.NumericUpDownT325.Name = "NumericUpDownT325"
        Me.NumericUpDownT325.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT325.TabIndex = 526
        Me.NumericUpDownT325.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT325, "04.08")
        Me.NumericUpDownT325.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDownT322
        '
        Me.NumericUpDownT322.AccessibleDescription = ""
        Me.NumericUpDownT322.AccessibleName = ""
        Me.NumericUpDownT322.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT322.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.NumericUpDownT322, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT322.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT322.ItemsCP = Nothing
        Me.NumericUpDownT322.Livello = 2
        Me.NumericUpDownT322.Location = New System.Drawing.Point(375, 200)
        Me.NumericUpDownT322.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDownT322.myB = 0
        Me.NumericUpDownT322.myDimValue = 2
        Me.NumericUpDownT322.myEnabled = True
        Me.NumericUpDownT322.myOffset = 0
        Me.NumericUpDownT322.myP = 0
        Me.NumericUpDownT322.Name = "NumericUpDownT322"
        Me.NumericUpDownT322.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT322.TabIndex = 522
        Me.NumericUpDownT322.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT322, "04.07")
        Me.NumericUpDownT322.Visible = False
        '
        'NumericUpDownT313
        '
        Me.NumericUpDownT313.AccessibleDescription = ""
        Me.NumericUpDownT313.AccessibleName = ""
        Me.NumericUpDownT313.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT313.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.NumericUpDownT313, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT313.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT313.ItemsCP = Nothing
        Me.NumericUpDownT313.Livello = 2
        Me.NumericUpDownT313.Location = New System.Drawing.Point(375, 75)
        Me.NumericUpDownT313.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericUpDownT313.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT313.myB = 0
        Me.NumericUpDownT313.myDimValue = 2
        Me.NumericUpDownT313.myEnabled = True
        Me.NumericUpDownT313.myOffset = 0
        Me.NumericUpDownT313.myP = 0
        Me.NumericUpDownT313.Name = "NumericUpDownT313"
        Me.NumericUpDownT313.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT313.TabIndex = 506
        Me.NumericUpDownT313.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT313, "04.02")
        Me.NumericUpDownT313.Value = New Decimal(New Integer() {24, 0, 0, 0})
        '
        'NumericUpDownT317
        '
        Me.NumericUpDownT317.AccessibleDescription = ""
        Me.NumericUpDownT317.AccessibleName = ""
        Me.NumericUpDownT317.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT317.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.NumericUpDownT317, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT317.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT317.ItemsCP = Nothing
        Me.NumericUpDownT317.Livello = 2
        Me.NumericUpDownT317.Location = New System.Drawing.Point(375, 175)
        Me.NumericUpDownT317.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NumericUpDownT317.myB = 0
        Me.NumericUpDownT317.myDimValue = 1
        Me.NumericUpDownT317.myEnabled = True
        Me.NumericUpDownT317.myOffset = 0
        Me.NumericUpDownT317.myP = 0
        Me.NumericUpDownT317.Name = "NumericUpDownT317"
        Me.NumericUpDownT317.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT317.TabIndex = 520
        Me.NumericUpDownT317.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT317, "04.06")
        Me.NumericUpDownT317.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'NumericUpDownT314
        '
        Me.NumericUpDownT314.AccessibleDescription = ""
        Me.NumericUpDownT314.AccessibleName = ""
        Me.NumericUpDownT314.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT314.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DirectCast(Me.NumericUpDownT314, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT314.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT314.ItemsCP = Nothing
        Me.NumericUpDownT314.Livello = 2
        Me.NumericUpDownT314.Location = New System.Drawing.Point(375, 100)
        Me.NumericUpDownT314.myB = 0
        Me.NumericUpDownT314.myDimValue = 1
        Me.NumericUpDownT314.myEnabled = True
        Me.NumericUpDownT314.myOffset = 0
        Me.NumericUpDownT314.myP = 0
        Me.NumericUpDownT314.Name = "NumericUpDownT314"
        Me.NumericUpDownT314.Size = New System.Drawing.Size(161, 21)
    End Sub
End Class
