Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        '
        'Label76
        '
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(10, 271)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(290, 15)
        Me.Label76.TabIndex = 515
        Me.Label76.Tag = "81"
        Me.Label76.Text = "Valore pressione mandata vapore a 4mA (bar)"
        Me.ToolTipPar.SetToolTip(Me.Label76, "08.12")
        '
        'Label84
        '
        Me.Label84.AutoEllipsis = True
        Me.Label84.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Location = New System.Drawing.Point(10, 317)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(290, 15)
        Me.Label84.TabIndex = 519
        Me.Label84.Tag = "83"
        Me.Label84.Text = "Offset pressione mandata vapore (bar)"
        Me.ToolTipPar.SetToolTip(Me.Label84, "08.14")
        '
        'Label6
        '
        Me.Label6.AutoEllipsis = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(385, 156)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(290, 15)
        Me.Label6.TabIndex = 581
        Me.Label6.Tag = "97"
        Me.Label6.Text = "Offset temperatura uscita fumi ECO2 (°C)"
        Me.ToolTipPar.SetToolTip(Me.Label6, "08.28")
        '
        'Label86
        '
        Me.Label86.AutoEllipsis = True
        Me.Label86.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.Location = New System.Drawing.Point(385, 133)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(290, 15)
        Me.Label86.TabIndex = 579
        Me.Label86.Tag = "94"
        Me.Label86.Text = "Offset temperatura uscita acqua ECO2 (°C)"
        Me.ToolTipPar.SetToolTip(Me.Label86, "08.25")
        '
        'Label88
        '
        Me.Label88.AutoEllipsis = True
        Me.Label88.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Black
        Me.Label88.Location = New System.Drawing.Point(385, 110)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(290, 15)
        Me.Label88.TabIndex = 578
        Me.Label88.Tag = "93"
        Me.Label88.Text = "Offset temperatura ingresso acqua ECO2 (°C)"
        Me.ToolTipPar.SetToolTip(Me.Label88, "08.24")
        '
        'Label103
        '
        Me.Label103.AutoEllipsis = True
        Me.Label103.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Black
        Me.Label103.Location = New System.Drawing.Point(385, 64)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(290, 15)
        Me.Label103.TabIndex = 553
        Me.Label103.Tag = "96"
        Me.Label103.Text = "Offset temperatura uscita fumi ECO1 (°C)"
        Me.ToolTipPar.SetToolTip(Me.Label103, "08.27")
        '
        'Label80
        '
        Me.Label80.AutoEllipsis = True
        Me.Label80.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(10, 294)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(290, 15)
        Me.Label80.TabIndex = 575
        Me.Label80.Tag = "82"
        Me.Label80.Text = "Valore pressione mandata vapore a 20mA (bar)"
        Me.ToolTipPar.SetToolTip(Me.Label80, "08.13")
        '
        'Label83
        '
        Me.Label83.AutoEllipsis = True
        Me.Label83.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.Location = New System.Drawing.Point(760, 317)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(290, 15)
        Me.Label83.TabIndex = 545
        Me.Label83.Tag = "92"
        Me.Label83.Text = "Valore impulso contatore acqua alimento (l)"
        Me.ToolTipPar.SetToolTip(Me.Label83, "08.23")
        '
        'Label66
        '
        Me.Label66.AutoEllipsis = True
        Me.Label66.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(385, 41)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(290, 15)
        Me.Label66.TabIndex = 543
        Me.Label66.Tag = "91"
        Me.Label66.Text = "Offset temperatura uscita acqua ECO1 (°C)"
        Me.ToolTipPar.SetToolTip(Me.Label66, "08.22")
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(385, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(290, 15)
        Me.Label10.TabIndex = 541
        Me.Label10.Tag = "90"
        Me.Label10.Text = "Offset temperatura ingresso acqua ECO1 (°C)"
        Me.ToolTipPar.SetToolTip(Me.Label10, "08.21")
        '
        'Label97
        '
        Me.Label97.AutoEllipsis = True
        Me.Label97.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Location = New System.Drawing.Point(385, 317)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(290, 15)
        Me.Label97.TabIndex = 539
        Me.Label97.Tag = "103"
        Me.Label97.Text = "CO2 stimata (%)"
        Me.ToolTipPar.SetToolTip(Me.Label97, "08.34")
        '
        'Label94
        '
        Me.Label94.AutoEllipsis = True
        Me.Label94.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.Black
        Me.Label94.Location = New System.Drawing.Point(10, 18)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(290, 15)
        Me.Label94.TabIndex = 9
        Me.Label94.Tag = "70"
        Me.Label94.Text = "Valore pressione caldaia a 4mA (bar)"
        Me.ToolTipPar.SetToolTip(Me.Label94, "08.01")
        '
        'Label90
        '
        Me.Label90.AutoEllipsis = True
        Me.Label90.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.Black
        Me.Label90.Location = New System.Drawing.Point(10, 87)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(290, 15)
        Me.Label90.TabIndex = 16
        Me.Label90.Tag = "73"
        Me.Label90.Text = "Valore TDS A 4mA (µS/cm)"
        Me.ToolTipPar.SetToolTip(Me.Label90, "08.04")
        '
        'Label96
        '
        Me.Label96.AutoEllipsis = True
        Me.Label96.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.Black
        Me.Label96.Location = New System.Drawing.Point(385, 294)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(290, 15)
        Me.Label96.TabIndex = 537
        Me.Label96.Tag = "102"
        Me.Label96.Text = "Potenza bruciatore secondo stadio (kW)"
        Me.ToolTipPar.SetToolTip(Me.Label96, "08.33")
        '
        'Label89
        '
        Me.Label89.AutoEllipsis = True
        Me.Label89.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Black
        Me.Label89.Location = New System.Drawing.Point(10, 110)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(290, 15)
        Me.Label89.TabIndex = 17
        Me.Label89.Tag = "74"
        Me.Label89.Text = "Valore TDS A 20mA (µS/cm)"
        Me.ToolTipPar.SetToolTip(Me.Label89, "08.05")
        '
        'Label95
        '
        Me.Label95.AutoEllipsis = True
        Me.Label95.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Black
        Me.Label95.Location = New System.Drawing.Point(385, 271)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(290, 15)
        Me.Label95.TabIndex = 535
        Me.Label95.Tag = "101"
        Me.Label95.Text = "Potenza bruciatore primo stadio (kW)"
        Me.ToolTipPar.SetToolTip(Me.Label95, "08.32")
        '
        'Label93
        '
        Me.Label93.AutoEllipsis = True
        Me.Label93.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Location = New System.Drawing.Point(385, 248)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(290, 15)
        Me.Label93.TabIndex = 533
        Me.Label93.Tag = "100"
        Me.Label93.Text = "Potenza massima bruciatore (kW)"
        Me.ToolTipPar.SetToolTip(Me.Label93, "08.31")
        '
        'Label87
        '
        Me.Label87.AutoEllipsis = True
        Me.Label87.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Location = New System.Drawing.Point(10, 41)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(290, 15)
        Me.Label87.TabIndex = 393
        Me.Label87.Tag = "71"
        Me.Label87.Text = "Valore pressione caldaia a 20mA (bar)"
        Me.ToolTipPar.SetToolTip(Me.Label87, "08.02")
        '
        'Label92
        '
        Me.Label92.AutoEllipsis = True
        Me.Label92.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.Location = New System.Drawing.Point(760, 202)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(290, 15)
        Me.Label92.TabIndex = 531
        Me.Label92.Tag = "99"
        Me.Label92.Text = "Valore impulso contatore gas (dm3)"
        Me.ToolTipPar.SetToolTip(Me.Label92, "08.30")
        '
        'Label51
        '
        Me.Label51.AutoEllipsis = True
        Me.Label51.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(10, 64)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(290, 15)
        Me.Label51.TabIndex = 501
        Me.Label51.Tag = "72"
        Me.Label51.Text = "Offset pressione caldaia (bar)"
        Me.ToolTipPar.SetToolTip(Me.Label51, "08.03")
        '
        'Label59
        '
        Me.Label59.AutoEllipsis = True
        Me.Label59.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(10, 133)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(290, 15)
        Me.Label59.TabIndex = 503
        Me.Label59.Tag = "75"
        Me.Label59.Text = "Offset TDS (µS/cm)"
        Me.ToolTipPar.SetToolTip(Me.Label59, "08.06")
        '
        'Label68
        '
        Me.Label68.AutoEllipsis = True
        Me.Label68.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(10, 156)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(290, 15)
        Me.Label68.TabIndex = 505
        Me.Label68.Tag = "76"
        Me.Label68.Text = "Offset livello (%)"
        Me.ToolTipPar.SetToolTip(Me.Label68, "08.07")
        '
        'Label69
        '
        Me.Label69.AutoEllipsis = True
        Me.Label69.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(10, 179)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(290, 15)
        Me.Label69.TabIndex = 507
        Me.Label69.Tag = "77"
        Me.Label69.Text = "Offset temperatura fumi (°C)"
        Me.ToolTipPar.SetToolTip(Me.Label69, "08.08")
        '
        'Label70
        '
        Me.Label70.AutoEllipsis = True
        Me.Label70.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(10, 202)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(290, 15)
        Me.Label70.TabIndex = 509
        Me.Label70.Tag = "78"
        Me.Label70.Text = "Offset temperatura ambiente (°C)"
        Me.ToolTipPar.SetToolTip(Me.Label70, "08.09")
        '
        'Label71
        '
        Me.Label71.AutoEllipsis = True
        Me.Label71.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(10, 225)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(290, 15)
        Me.Label71.TabIndex = 511
        Me.Label71.Tag = "79"
        Me.Label71.Text = "Potenza bruciatore a 4mA (%)"
        Me.ToolTipPar.SetToolTip(Me.Label71, "08.10")
        '
        'Label72
        '
        Me.Label72.AutoEllipsis = True
        Me.Label72.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(10, 248)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(290, 15)
        Me.Label72.TabIndex = 513
        Me.Label72.Tag = "80"
        Me.Label72.Text = "Potenza bruciatore a 20mA (%)"
        Me.ToolTipPar.SetToolTip(Me.Label72, "08.11")
        '
        'NumericUpDownT466
        '
        Me.NumericUpDownT466.AccessibleDescription = ""
        Me.NumericUpDownT466.AccessibleName = ""
        Me.NumericUpDownT466.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT466.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT466.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT466.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT466.ItemsCP = Nothing
        Me.NumericUpDownT466.Livello = 1
        Me.NumericUpDownT466.Location = New System.Drawing.Point(676, 497)
        Me.NumericUpDownT466.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDownT466.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.NumericUpDownT466.myB = 0
        Me.NumericUpDownT466.myDimValue = 2
        Me.NumericUpDownT466.myEnabled = True
        Me.NumericUpDownT466.myOffset = 0
        Me.NumericUpDownT466.myP = 0
        Me.NumericUpDownT466.Name = "NumericUpDownT466"
        Me.NumericUpDownT466.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT466.TabIndex = 633
        Me.NumericUpDownT466.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT466, "08.53")
        '
        'NumericUpDownT467
        '
        Me.NumericUpDownT467.AccessibleDescription = ""
        Me.NumericUpDownT467.AccessibleName = ""
        Me.NumericUpDownT467.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT467.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT467.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT467.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT467.ItemsCP = Nothing
        Me.NumericUpDownT467.Livello = 1
        Me.NumericUpDownT467.Location = New System.Drawing.Point(676, 474)
        Me.NumericUpDownT467.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDownT467.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.NumericUpDownT467.myB = 0
        Me.NumericUpDownT467.myDimValue = 2
        Me.NumericUpDownT467.myEnabled = True
        Me.NumericUpDownT467.myOffset = 0
        Me.NumericUpDownT467.myP = 0
        Me.NumericUpDownT467.Name = "NumericUpDownT467"
        Me.NumericUpDownT467.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT467.TabIndex = 631
        Me.NumericUpDownT467.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT467, "08.52")
        '
        'NumericUpDownT457
        '
        Me.NumericUpDownT457.AccessibleDescription = ""
        Me.NumericUpDownT457.AccessibleName = ""
        Me.NumericUpDownT457.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT457.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT457.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT457.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT457.ItemsCP = Nothing
        Me.NumericUpDownT457.Livello = 1
        Me.NumericUpDownT457.Location = New System.Drawing.Point(676, 451)
        Me.NumericUpDownT457.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDownT457.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.NumericUpDownT457.myB = 0
        Me.NumericUpDownT457.myDimValue = 2
        Me.NumericUpDownT457.myEnabled = True
        Me.NumericUpDownT457.myOffset = 0
        Me.NumericUpDownT457.myP = 0
        Me.NumericUpDownT457.Name = "NumericUpDownT457"
        Me.NumericUpDownT457.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT457.TabIndex = 629
        Me.NumericUpDownT457.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT457, "08.51")
        '
        'NumericUpDownT456
        '
        Me.NumericUpDownT456.AccessibleDescription = ""
        Me.NumericUpDownT456.AccessibleName = ""
        Me.NumericUpDownT456.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT456.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT456.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT456.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT456.ItemsCP = Nothing
        Me.NumericUpDownT456.Livello = 1
        Me.NumericUpDownT456.Location = New System.Drawing.Point(676, 428)
        Me.NumericUpDownT456.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDownT456.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.NumericUpDownT456.myB = 0
        Me.NumericUpDownT456.myDimValue = 2
        Me.NumericUpDownT456.myEnabled = True
        Me.NumericUpDownT456.myOffset = 0
        Me.NumericUpDownT456.myP = 0
        Me.NumericUpDownT456.Name = "NumericUpDownT456"
        Me.NumericUpDownT456.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT456.TabIndex = 627
        Me.NumericUpDownT456.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT456, "08.50")
        '
        'NumericUpDownT433
        '
        Me.NumericUpDownT433.AccessibleDescription = ""
        Me.NumericUpDownT433.AccessibleName = ""
        Me.NumericUpDownT433.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT433.DecimalPlaces = 1
        Me.NumericUpDownT433.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT433.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT433.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT433.ItemsCP = Nothing
        Me.NumericUpDownT433.Livello = 2
        Me.NumericUpDownT433.Location = New System.Drawing.Point(1051, 451)
        Me.NumericUpDownT433.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDownT433.Minimum = New Decimal(New Integer() {999, 0, 0, -2147418112})
        Me.NumericUpDownT433.myB = 0
        Me.NumericUpDownT433.myDimValue = 2
        Me.NumericUpDownT433.myEnabled = True
        Me.NumericUpDownT433.myOffset = 0
        Me.NumericUpDownT433.myP = 0
        Me.NumericUpDownT433.Name = "NumericUpDownT433"
        Me.NumericUpDownT433.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT433.TabIndex = 624
        Me.NumericUpDownT433.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT433, "08.36")
        '
        'NumericUpDownT432
        '
        Me.NumericUpDownT432.AccessibleDescription = ""
        Me.NumericUpDownT432.AccessibleName = ""
        Me.NumericUpDownT432.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT432.DecimalPlaces = 1
        Me.NumericUpDownT432.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT432.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT432.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT432.ItemsCP = Nothing
        Me.NumericUpDownT432.Livello = 2
        Me.NumericUpDownT432.Location = New System.Drawing.Point(1051, 428)
        Me.NumericUpDownT432.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDownT432.Minimum = New Decimal(New Integer() {999, 0, 0, -2147418112})
        Me.NumericUpDownT432.myB = 0
        Me.NumericUpDownT432.myDimValue = 2
        Me.NumericUpDownT432.myEnabled = True
        Me.NumericUpDownT432.myOffset = 0
        Me.NumericUpDownT432.myP = 0
        Me.NumericUpDownT432.Name = "NumericUpDownT432"
        Me.NumericUpDownT432.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT432.TabIndex = 623
        Me.NumericUpDownT432.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT432, "08.35")
        '
        'NumericUpDownT295
        '
        Me.NumericUpDownT295.AccessibleDescription = ""
        Me.NumericUpDownT295.AccessibleName = ""
        Me.NumericUpDownT295.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT295.DecimalPlaces = 1
        Me.NumericUpDownT295.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT295.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT295.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT295.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT295.ItemsCP = Nothing
        Me.NumericUpDownT295.Livello = 1
        Me.NumericUpDownT295.Location = New System.Drawing.Point(1051, 176)
        Me.NumericUpDownT295.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDownT295.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.NumericUpDownT295.myB = 0
        Me.NumericUpDownT295.myDimValue = 2
        Me.NumericUpDownT295.myEnabled = True
        Me.NumericUpDownT295.myOffset = 0
        Me.NumericUpDownT295.myP = 0
        Me.NumericUpDownT295.Name = "NumericUpDownT295"
        Me.NumericUpDownT295.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT295.TabIndex = 622
        Me.NumericUpDownT295.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT295, "08.49")
        '
        'NumericUpDownT296
        '
        Me.NumericUpDownT296.AccessibleDescription = ""
        Me.NumericUpDownT296.AccessibleName = ""
        Me.NumericUpDownT296.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT296.DecimalPlaces = 1
        Me.NumericUpDownT296.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT296.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT296.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT296.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT296.ItemsCP = Nothing
        Me.NumericUpDownT296.Livello = 1
        Me.NumericUpDownT296.Location = New System.Drawing.Point(1051, 153)
        Me.NumericUpDownT296.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.NumericUpDownT296.myB = 0
        Me.NumericUpDownT296.myDimValue = 2
        Me.NumericUpDownT296.myEnabled = True
        Me.NumericUpDownT296.myOffset = 0
        Me.NumericUpDownT296.myP = 0
        Me.NumericUpDownT296.Name = "NumericUpDownT296"
        Me.NumericUpDownT296.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT296.TabIndex = 620
        Me.NumericUpDownT296.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT296, "08.48")
        '
        'NumericUpDownT299
        '
        Me.NumericUpDownT299.AccessibleDescription = ""
        Me.NumericUpDownT299.AccessibleName = ""
        Me.NumericUpDownT299.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT299.DecimalPlaces = 1
        Me.NumericUpDownT299.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT299.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT299.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT299.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT299.ItemsCP = Nothing
        Me.NumericUpDownT299.Livello = 1
        Me.NumericUpDownT299.Location = New System.Drawing.Point(1051, 130)
        Me.NumericUpDownT299.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.NumericUpDownT299.myB = 0
        Me.NumericUpDownT299.myDimValue = 2
        Me.NumericUpDownT299.myEnabled = True
        Me.NumericUpDownT299.myOffset = 0
        Me.NumericUpDownT299.myP = 0
        Me.NumericUpDownT299.Name = "NumericUpDownT299"
        Me.NumericUpDownT299.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT299.TabIndex = 618
        Me.NumericUpDownT299.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT299, "08.47")
        '
        'NumericUpDownT300
        '
        Me.NumericUpDownT300.AccessibleDescription = ""
        Me.NumericUpDownT300.AccessibleName = ""
        Me.NumericUpDownT300.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT300.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT300.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT300.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT300.ItemsCP = Nothing
        Me.NumericUpDownT300.Livello = 1
        Me.NumericUpDownT300.Location = New System.Drawing.Point(1051, 291)
        Me.NumericUpDownT300.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDownT300.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.NumericUpDownT300.myB = 0
        Me.NumericUpDownT300.myDimValue = 2
        Me.NumericUpDownT300.myEnabled = True
        Me.NumericUpDownT300.myOffset = 0
        Me.NumericUpDownT300.myP = 0
        Me.NumericUpDownT300.Name = "NumericUpDownT300"
        Me.NumericUpDownT300.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT300.TabIndex = 616
        Me.NumericUpDownT300.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT300, "08.46")
        '
        'NumericUpDownT302
        '
        Me.NumericUpDownT302.AccessibleDescription = ""
        Me.NumericUpDownT302.AccessibleName = ""
        Me.NumericUpDownT302.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT302.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT302.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT302.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT302.ItemsCP = Nothing
        Me.NumericUpDownT302.Livello = 1
        Me.NumericUpDownT302.Location = New System.Drawing.Point(1051, 268)
        Me.NumericUpDownT302.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownT302.myB = 0
        Me.NumericUpDownT302.myDimValue = 2
        Me.NumericUpDownT302.myEnabled = True
        Me.NumericUpDownT302.myOffset = 0
        Me.NumericUpDownT302.myP = 0
        Me.NumericUpDownT302.Name = "NumericUpDownT302"
        Me.NumericUpDownT302.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT302.TabIndex = 614
        Me.NumericUpDownT302.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT302, "08.45")
        '
        'NumericUpDownT294
        '
        Me.NumericUpDownT294.AccessibleDescription = ""
        Me.NumericUpDownT294.AccessibleName = ""
        Me.NumericUpDownT294.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT294.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT294.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT294.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT294.ItemsCP = Nothing
        Me.NumericUpDownT294.Livello = 1
        Me.NumericUpDownT294.Location = New System.Drawing.Point(1051, 245)
        Me.NumericUpDownT294.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownT294.myB = 0
        Me.NumericUpDownT294.myDimValue = 2
        Me.NumericUpDownT294.myEnabled = True
        Me.NumericUpDownT294.myOffset = 0
        Me.NumericUpDownT294.myP = 0
        Me.NumericUpDownT294.Name = "NumericUpDownT294"
        Me.NumericUpDownT294.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT294.TabIndex = 612
        Me.NumericUpDownT294.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT294, "08.44")
        '
        'NumericUpDownT293
        '
        Me.NumericUpDownT293.AccessibleDescription = ""
        Me.NumericUpDownT293.AccessibleName = ""
        Me.NumericUpDownT293.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT293.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT293.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT293.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT293.ItemsCP = Nothing
        Me.NumericUpDownT293.Livello = 1
        Me.NumericUpDownT293.Location = New System.Drawing.Point(1051, 84)
        Me.NumericUpDownT293.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDownT293.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT293.myB = 0
        Me.NumericUpDownT293.myDimValue = 2
        Me.NumericUpDownT293.myEnabled = True
        Me.NumericUpDownT293.myOffset = 0
        Me.NumericUpDownT293.myP = 0
        Me.NumericUpDownT293.Name = "NumericUpDownT293"
        Me.NumericUpDownT293.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT293.TabIndex = 610
        Me.NumericUpDownT293.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT293, "08.43")
        Me.NumericUpDownT293.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownT292
        '
        Me.NumericUpDownT292.AccessibleDescription = ""
        Me.NumericUpDownT292.AccessibleName = ""
        Me.NumericUpDownT292.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT292.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT292.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT292.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT292.ItemsCP = Nothing
        Me.NumericUpDownT292.Livello = 1
        Me.NumericUpDownT292.Location = New System.Drawing.Point(1051, 61)
        Me.NumericUpDownT292.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDownT292.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.NumericUpDownT292.myB = 0
        Me.NumericUpDownT292.myDimValue = 2
        Me.NumericUpDownT292.myEnabled = True
        Me.NumericUpDownT292.myOffset = 0
        Me.NumericUpDownT292.myP = 0
        Me.NumericUpDownT292.Name = "NumericUpDownT292"
        Me.NumericUpDownT292.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT292.TabIndex = 608
        Me.NumericUpDownT292.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT292, "08.42")
        '
        'NumericUpDownT44
        '
        Me.NumericUpDownT44.AccessibleDescription = ""
        Me.NumericUpDownT44.AccessibleName = ""
        Me.NumericUpDownT44.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT44.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT44.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT44.ItemsCP = Nothing
        Me.NumericUpDownT44.Livello = 1
        Me.NumericUpDownT44.Location = New System.Drawing.Point(1051, 38)
        Me.NumericUpDownT44.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownT44.myB = 0
        Me.NumericUpDownT44.myDimValue = 2
        Me.NumericUpDownT44.myEnabled = True
        Me.NumericUpDownT44.myOffset = 0
        Me.NumericUpDownT44.myP = 0
        Me.NumericUpDownT44.Name = "NumericUpDownT44"
        Me.NumericUpDownT44.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT44.TabIndex = 606
        Me.NumericUpDownT44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT44, "08.41")
        '
        'NumericUpDownT43
        '
        Me.NumericUpDownT43.AccessibleDescription = ""
        Me.NumericUpDownT43.AccessibleName = ""
        Me.NumericUpDownT43.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT43.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT43.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT43.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT43.ItemsCP = Nothing
        Me.NumericUpDownT43.Livello = 1
        Me.NumericUpDownT43.Location = New System.Drawing.Point(1051, 15)
        Me.NumericUpDownT43.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownT43.myB = 0
        Me.NumericUpDownT43.myDimValue = 2
        Me.NumericUpDownT43.myEnabled = True
        Me.NumericUpDownT43.myOffset = 0
        Me.NumericUpDownT43.myP = 0
        Me.NumericUpDownT43.Name = "NumericUpDownT43"
        Me.NumericUpDownT43.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT43.TabIndex = 604
        Me.NumericUpDownT43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT43, "08.40")
        '
        'LabelT506
        '
        Me.LabelT506.AccessibleName = "EX 08.36"
        Me.LabelT506.BackColor = System.Drawing.Color.White
        Me.LabelT506.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT506.Livello = 2
        Me.LabelT506.Location = New System.Drawing.Point(301, 499)
        Me.LabelT506.myB = 0
        Me.LabelT506.myComplemento2 = True
        Me.LabelT506.myDimValue = 2
        Me.LabelT506.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT506.myFloatingPoint = False
        Me.LabelT506.myFormat = "0.0"
        Me.LabelT506.myItemsCP = New String(-1) {}
        Me.LabelT506.myOffset = 0
        Me.LabelT506.myP = 0
        Me.LabelT506.myValue = ""
        Me.LabelT506.Name = "LabelT506"
        Me.LabelT506.Size = New System.Drawing.Size(70, 21)
        Me.LabelT506.TabIndex = 602
        Me.LabelT506.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelT506.Visible = False
        '
        'LabelT505
        '
        Me.LabelT505.AccessibleName = "EX 08.35"
        Me.LabelT505.BackColor = System.Drawing.Color.White
        Me.LabelT505.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT505.Livello = 2
        Me.LabelT505.Location = New System.Drawing.Point(301, 476)
        Me.LabelT505.myB = 0
        Me.LabelT505.myComplemento2 = True
        Me.LabelT505.myDimValue = 2
        Me.LabelT505.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT505.myFloatingPoint = False
        Me.LabelT505.myFormat = "0.0"
        Me.LabelT505.myItemsCP = New String(-1) {}
        Me.LabelT505.myOffset = 0
        Me.LabelT505.myP = 0
        Me.LabelT505.myValue = ""
        Me.LabelT505.Name = "LabelT505"
        Me.LabelT505.Size = New System.Drawing.Size(70, 21)
        Me.LabelT505.TabIndex = 601
        Me.LabelT505.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelT505.Visible = False
        '
        'NumericUpDownT272
        '
        Me.NumericUpDownT272.AccessibleDescription = ""
        Me.NumericUpDownT272.AccessibleName = ""
        Me.NumericUpDownT272.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT272.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT272.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT272.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT272.ItemsCP = Nothing
        Me.NumericUpDownT272.Livello = 1
        Me.NumericUpDownT272.Location = New System.Drawing.Point(676, 360)
        Me.NumericUpDownT272.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDownT272.myB = 0
        Me.NumericUpDownT272.myDimValue = 2
        Me.NumericUpDownT272.myEnabled = True
        Me.NumericUpDownT272.myOffset = 0
        Me.NumericUpDownT272.myP = 0
        Me.NumericUpDownT272.Name = "NumericUpDownT272"
        Me.NumericUpDownT272.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT272.TabIndex = 600
        Me.NumericUpDownT272.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT272, "08.39")
        '
        'NumericUpDownT271
        '
        Me.NumericUpDownT271.AccessibleDescription = ""
        Me.NumericUpDownT271.AccessibleName = ""
        Me.NumericUpDownT271.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT271.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT271.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT271.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT271.ItemsCP = Nothing
        Me.NumericUpDownT271.Livello = 1
        Me.NumericUpDownT271.Location = New System.Drawing.Point(676, 337)
        Me.NumericUpDownT271.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDownT271.myB = 0
        Me.NumericUpDownT271.myDimValue = 2
        Me.NumericUpDownT271.myEnabled = True
        Me.NumericUpDownT271.myOffset = 0
        Me.NumericUpDownT271.myP = 0
        Me.NumericUpDownT271.Name = "NumericUpDownT271"
        Me.NumericUpDownT271.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT271.TabIndex = 598
        Me.NumericUpDownT271.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT271, "08.38")
        '
        'NumericUpDownT45
        '
        Me.NumericUpDownT45.AccessibleDescription = ""
        Me.NumericUpDownT45.AccessibleName = ""
        Me.NumericUpDownT45.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT45.DecimalPlaces = 1
        Me.NumericUpDownT45.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT45.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT45.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT45.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT45.ItemsCP = Nothing
        Me.NumericUpDownT45.Livello = 2
        Me.NumericUpDownT45.Location = New System.Drawing.Point(676, 383)
        Me.NumericUpDownT45.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT45.Minimum = New Decimal(New Integer() {2, 0, 0, -2147483648})
        Me.NumericUpDownT45.myB = 0
        Me.NumericUpDownT45.myDimValue = 1
        Me.NumericUpDownT45.myEnabled = True
        Me.NumericUpDownT45.myOffset = 0
        Me.NumericUpDownT45.myP = 0
        Me.NumericUpDownT45.Name = "NumericUpDownT45"
        Me.NumericUpDownT45.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT45.TabIndex = 596
        Me.NumericUpDownT45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT45, "08.37")
        Me.NumericUpDownT45.Visible = False
        '
        'NumericUpDownT264
        '
        Me.NumericUpDownT264.AccessibleDescription = ""
        Me.NumericUpDownT264.AccessibleName = ""
        Me.NumericUpDownT264.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT264.DecimalPlaces = 1
        Me.NumericUpDownT264.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT264.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT264.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT264.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT264.ItemsCP = Nothing
        Me.NumericUpDownT264.Livello = 2
        Me.NumericUpDownT264.Location = New System.Drawing.Point(301, 429)
        Me.NumericUpDownT264.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDownT264.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDownT264.myB = 0
        Me.NumericUpDownT264.myDimValue = 2
        Me.NumericUpDownT264.myEnabled = True
        Me.NumericUpDownT264.myOffset = 0
        Me.NumericUpDownT264.myP = 0
        Me.NumericUpDownT264.Name = "NumericUpDownT264"
        Me.NumericUpDownT264.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT264.TabIndex = 569
        Me.NumericUpDownT264.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT264, "08.19")
        Me.NumericUpDownT264.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'NumericUpDownT280
        '
        Me.NumericUpDownT280.AccessibleDescription = ""
        Me.NumericUpDownT280.AccessibleName = ""
        Me.NumericUpDownT280.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT280.DecimalPlaces = 1
        Me.NumericUpDownT280.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT280.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT280.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT280.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT280.ItemsCP = Nothing
        Me.NumericUpDownT280.Livello = 2
        Me.NumericUpDownT280.Location = New System.Drawing.Point(301, 406)
        Me.NumericUpDownT280.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDownT280.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDownT280.myB = 0
        Me.NumericUpDownT280.myDimValue = 2
        Me.NumericUpDownT280.myEnabled = True
        Me.NumericUpDownT280.myOffset = 0
        Me.NumericUpDownT280.myP = 0
        Me.NumericUpDownT280.Name = "NumericUpDownT280"
        Me.NumericUpDownT280.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT280.TabIndex = 565
        Me.NumericUpDownT280.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT280, "08.18")
        '
        'NumericUpDownT279
        '
        Me.NumericUpDownT279.AccessibleDescription = ""
        Me.NumericUpDownT279.AccessibleName = ""
        Me.NumericUpDownT279.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT279.DecimalPlaces = 1
        Me.NumericUpDownT279.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT279.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT279.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT279.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT279.ItemsCP = Nothing
        Me.NumericUpDownT279.Livello = 2
        Me.NumericUpDownT279.Location = New System.Drawing.Point(301, 452)
        Me.NumericUpDownT279.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
    End Sub

End Class
