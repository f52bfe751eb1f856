Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()

        '
        'Label523
        '
        Me.Label523.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label523.ForeColor = System.Drawing.Color.Black
        Me.Label523.Location = New System.Drawing.Point(30, 153)
        Me.Label523.Name = "Label523"
        Me.Label523.Size = New System.Drawing.Size(340, 15)
        Me.Label523.TabIndex = 518
        Me.Label523.Tag = "174"
        Me.Label523.Text = "ECO SAVE TEMP. BRUCIATORE A PIENA LIMITAZ. (°C)"
        Me.ToolTipPar.SetToolTip(Me.Label523, "03.05")
        '
        'Label358
        '
        Me.Label358.AutoEllipsis = True
        Me.Label358.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label358.ForeColor = System.Drawing.Color.Black
        Me.Label358.Location = New System.Drawing.Point(30, 129)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(340, 15)
        Me.Label358.TabIndex = 516
        Me.Label358.Tag = "173"
        Me.Label358.Text = "ECO SAVE TEMPERATURA INIZIO LIMITAZIONE (°C)"
        Me.ToolTipPar.SetToolTip(Me.Label358, "03.04")
        '
        'Label28
        '
        Me.Label28.AutoEllipsis = True
        Me.Label28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(30, 34)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(340, 15)
        Me.Label28.TabIndex = 395
        Me.Label28.Tag = "170"
        Me.Label28.Text = "SOGLIA ALLARME SONDA FUMI (°C)"
        Me.ToolTipPar.SetToolTip(Me.Label28, "03.01")
        '
        'Label82
        '
        Me.Label82.AutoEllipsis = True
        Me.Label82.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Location = New System.Drawing.Point(30, 105)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(340, 15)
        Me.Label82.TabIndex = 399
        Me.Label82.Tag = "172"
        Me.Label82.Text = "ISTERESI SONDA FUMI (K)"
        Me.ToolTipPar.SetToolTip(Me.Label82, "03.03")
        '
        'Label60
        '
        Me.Label60.AutoEllipsis = True
        Me.Label60.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(30, 58)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(340, 15)
        Me.Label60.TabIndex = 397
        Me.Label60.Tag = "171"
        Me.Label60.Text = "SOGLIA SPEGNIMENTO BRUCIATORE (°C)"
        Me.ToolTipPar.SetToolTip(Me.Label60, "03.02")
        '
        'NumericUpDownT453
        '
        Me.NumericUpDownT453.AccessibleDescription = ""
        Me.NumericUpDownT453.AccessibleName = ""
        Me.NumericUpDownT453.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT453.DecimalPlaces = 1
        Me.NumericUpDownT453.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT453.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT453.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT453.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT453.ItemsCP = New String(-1) {}
        Me.NumericUpDownT453.Livello = 2
        Me.NumericUpDownT453.Location = New System.Drawing.Point(375, 496)
        Me.NumericUpDownT453.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDownT453.myB = 0
        Me.NumericUpDownT453.myDimValue = CType(2, Short)
        Me.NumericUpDownT453.myEnabled = True
        Me.NumericUpDownT453.myOffset = 0
        Me.NumericUpDownT453.myP = 0
        Me.NumericUpDownT453.Name = "NumericUpDownT453"
        Me.NumericUpDownT453.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT453.TabIndex = 633
        Me.NumericUpDownT453.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT453, "03.16")
        '
        'NumericUpDownT452
        '
        Me.NumericUpDownT452.AccessibleDescription = ""
        Me.NumericUpDownT452.AccessibleName = ""
        Me.NumericUpDownT452.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT452.DecimalPlaces = 1
        Me.NumericUpDownT452.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT452.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT452.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT452.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT452.ItemsCP = New String(-1) {}
        Me.NumericUpDownT452.Livello = 2
        Me.NumericUpDownT452.Location = New System.Drawing.Point(375, 472)
        Me.NumericUpDownT452.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDownT452.myB = 0
        Me.NumericUpDownT452.myDimValue = CType(2, Short)
        Me.NumericUpDownT452.myEnabled = True
        Me.NumericUpDownT452.myOffset = 0
        Me.NumericUpDownT452.myP = 0
        Me.NumericUpDownT452.Name = "NumericUpDownT452"
        Me.NumericUpDownT452.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT452.TabIndex = 631
        Me.NumericUpDownT452.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT452, "03.15")
        '
        'NumericUpDownT419
        '
        Me.NumericUpDownT419.AccessibleDescription = ""
        Me.NumericUpDownT419.AccessibleName = ""
        Me.NumericUpDownT419.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT419.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT419.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT419.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT419.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT419.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT419.Livello = 2
        Me.NumericUpDownT419.Location = New System.Drawing.Point(375, 78)
        Me.NumericUpDownT419.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT419.myB = 0
        Me.NumericUpDownT419.myDimValue = CType(1, Short)
        Me.NumericUpDownT419.myEnabled = True
        Me.NumericUpDownT419.myOffset = 0
        Me.NumericUpDownT419.myP = 0
        Me.NumericUpDownT419.Name = "NumericUpDownT419"
        Me.NumericUpDownT419.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT419.TabIndex = 629
        Me.NumericUpDownT419.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT419, "03.14")
        '
        'NumericUpDownT270
        '
        Me.NumericUpDownT270.AccessibleDescription = ""
        Me.NumericUpDownT270.AccessibleName = ""
        Me.NumericUpDownT270.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT270.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT270.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT270.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT270.ItemsCP = New String() {"0=OFF"}
        Me.NumericUpDownT270.Livello = 2
        Me.NumericUpDownT270.Location = New System.Drawing.Point(375, 342)
        Me.NumericUpDownT270.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT270.myB = 0
        Me.NumericUpDownT270.myDimValue = CType(2, Short)
        Me.NumericUpDownT270.myEnabled = True
        Me.NumericUpDownT270.myOffset = 0
        Me.NumericUpDownT270.myP = 0
        Me.NumericUpDownT270.Name = "NumericUpDownT270"
        Me.NumericUpDownT270.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT270.TabIndex = 627
        Me.NumericUpDownT270.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT270, "03.13")
        '
        'NumericUpDownT179
        '
        Me.NumericUpDownT179.AccessibleDescription = ""
        Me.NumericUpDownT179.AccessibleName = ""
        Me.NumericUpDownT179.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT179.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT179.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT179.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT179.ItemsCP = Nothing
        Me.NumericUpDownT179.Livello = 1
        Me.NumericUpDownT179.Location = New System.Drawing.Point(375, 443)
        Me.NumericUpDownT179.myB = 0
        Me.NumericUpDownT179.myDimValue = CType(2, Short)
        Me.NumericUpDownT179.myEnabled = True
        Me.NumericUpDownT179.myOffset = 0
        Me.NumericUpDownT179.myP = 0
        Me.NumericUpDownT179.Name = "NumericUpDownT179"
        Me.NumericUpDownT179.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT179.TabIndex = 625
        Me.NumericUpDownT179.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT179, "02.40")
        '
        'NumericUpDownT167
        '
        Me.NumericUpDownT167.AccessibleDescription = ""
        Me.NumericUpDownT167.AccessibleName = ""
        Me.NumericUpDownT167.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT167.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT167.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT167.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT167.ItemsCP = Nothing
        Me.NumericUpDownT167.Livello = 1
        Me.NumericUpDownT167.Location = New System.Drawing.Point(375, 419)
        Me.NumericUpDownT167.myB = 0
        Me.NumericUpDownT167.myDimValue = CType(1, Short)
        Me.NumericUpDownT167.myEnabled = True
        Me.NumericUpDownT167.myOffset = 0
        Me.NumericUpDownT167.myP = 0
        Me.NumericUpDownT167.Name = "NumericUpDownT167"
        Me.NumericUpDownT167.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT167.TabIndex = 621
        Me.NumericUpDownT167.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT167, "02.39")
        '
        'NumericUpDownT169
        '
        Me.NumericUpDownT169.AccessibleDescription = ""
        Me.NumericUpDownT169.AccessibleName = ""
        Me.NumericUpDownT169.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT169.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT169.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT169.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT169.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT169.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT169.Livello = 1
        Me.NumericUpDownT169.Location = New System.Drawing.Point(375, 371)
        Me.NumericUpDownT169.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT169.myB = 0
        Me.NumericUpDownT169.myDimValue = CType(1, Short)
        Me.NumericUpDownT169.myEnabled = True
        Me.NumericUpDownT169.myOffset = 0
        Me.NumericUpDownT169.myP = 0
        Me.NumericUpDownT169.Name = "NumericUpDownT169"
        Me.NumericUpDownT169.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT169.TabIndex = 622
        Me.NumericUpDownT169.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT169, "02.37")
        '
        'NumericUpDownT170
        '
        Me.NumericUpDownT170.AccessibleDescription = ""
        Me.NumericUpDownT170.AccessibleName = ""
        Me.NumericUpDownT170.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT170.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT170.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT170.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT170.ItemsCP = Nothing
        Me.NumericUpDownT170.Livello = 1
        Me.NumericUpDownT170.Location = New System.Drawing.Point(375, 395)
        Me.NumericUpDownT170.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDownT170.myB = 0
        Me.NumericUpDownT170.myDimValue = CType(2, Short)
        Me.NumericUpDownT170.myEnabled = True
        Me.NumericUpDownT170.myOffset = 0
        Me.NumericUpDownT170.myP = 0
        Me.NumericUpDownT170.Name = "NumericUpDownT170"
        Me.NumericUpDownT170.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT170.TabIndex = 623
        Me.NumericUpDownT170.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT170, "02.38")
        '
        'NumericUpDownT41
        '
        Me.NumericUpDownT41.AccessibleDescription = ""
        Me.NumericUpDownT41.AccessibleName = ""
        Me.NumericUpDownT41.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT41.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT41.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT41.ItemsCP = New String() {"0=OFF"}
        Me.NumericUpDownT41.Livello = 2
        Me.NumericUpDownT41.Location = New System.Drawing.Point(375, 318)
        Me.NumericUpDownT41.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT41.myB = 0
        Me.NumericUpDownT41.myDimValue = CType(2, Short)
        Me.NumericUpDownT41.myEnabled = True
        Me.NumericUpDownT41.myOffset = 0
        Me.NumericUpDownT41.myP = 0
        Me.NumericUpDownT41.Name = "NumericUpDownT41"
        Me.NumericUpDownT41.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT41.TabIndex = 533
        Me.NumericUpDownT41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT41, "03.12")
        Me.NumericUpDownT41.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'NumericUpDownT40
        '
        Me.NumericUpDownT40.AccessibleDescription = ""
        Me.NumericUpDownT40.AccessibleName = ""
        Me.NumericUpDownT40.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT40.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT40.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT40.ItemsCP = Nothing
        Me.NumericUpDownT40.Livello = 2
        Me.NumericUpDownT40.Location = New System.Drawing.Point(375, 294)
        Me.NumericUpDownT40.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDownT40.myB = 0
        Me.NumericUpDownT40.myDimValue = CType(2, Short)
        Me.NumericUpDownT40.myEnabled = True
        Me.NumericUpDownT40.myOffset = 0
        Me.NumericUpDownT40.myP = 0
        Me.NumericUpDownT40.Name = "NumericUpDownT40"
        Me.NumericUpDownT40.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT40.TabIndex = 531
        Me.NumericUpDownT40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT40, "03.11")
        Me.NumericUpDownT40.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'NumericUpDownT39
        '
        Me.NumericUpDownT39.AccessibleDescription = ""
        Me.NumericUpDownT39.AccessibleName = ""
        Me.NumericUpDownT39.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT39.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT39.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT39.ItemsCP = New String() {"0=OFF"}
        Me.NumericUpDownT39.Livello = 2
        Me.NumericUpDownT39.Location = New System.Drawing.Point(375, 270)
        Me.NumericUpDownT39.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownT39.myB = 0
        Me.NumericUpDownT39.myDimValue = CType(2, Short)
        Me.NumericUpDownT39.myEnabled = True
        Me.NumericUpDownT39.myOffset = 0
        Me.NumericUpDownT39.myP = 0
        Me.NumericUpDownT39.Name = "NumericUpDownT39"
        Me.NumericUpDownT39.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT39.TabIndex = 529
        Me.NumericUpDownT39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT39, "03.10")
        Me.NumericUpDownT39.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDownT38
        '
        Me.NumericUpDownT38.AccessibleDescription = ""
        Me.NumericUpDownT38.AccessibleName = ""
        Me.NumericUpDownT38.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT38.DecimalPlaces = 1
        Me.NumericUpDownT38.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT38.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT38.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT38.ItemsCP = Nothing
        Me.NumericUpDownT38.Livello = 2
        Me.NumericUpDownT38.Location = New System.Drawing.Point(375, 246)
        Me.NumericUpDownT38.Maximum = New Decimal(New Integer() {21, 0, 0, 0})
        Me.NumericUpDownT38.myB = 0
        Me.NumericUpDownT38.myDimValue = CType(2, Short)
        Me.NumericUpDownT38.myEnabled = True
        Me.NumericUpDownT38.myOffset = 0
        Me.NumericUpDownT38.myP = 0
        Me.NumericUpDownT38.Name = "NumericUpDownT38"
        Me.NumericUpDownT38.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT38.TabIndex = 527
        Me.NumericUpDownT38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT38, "03.09")
        Me.NumericUpDownT38.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'NumericUpDownT37
        '
        Me.NumericUpDownT37.AccessibleDescription = ""
        Me.NumericUpDownT37.AccessibleName = ""
        Me.NumericUpDownT37.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT37.DecimalPlaces = 1
        Me.NumericUpDownT37.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT37.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT37.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT37.ItemsCP = Nothing
        Me.NumericUpDownT37.Livello = 2
        Me.NumericUpDownT37.Location = New System.Drawing.Point(375, 222)
        Me.NumericUpDownT37.Maximum = New Decimal(New Integer() {21, 0, 0, 0})
        Me.NumericUpDownT37.myB = 0
        Me.NumericUpDownT37.myDimValue = CType(2, Short)
        Me.NumericUpDownT37.myEnabled = True
        Me.NumericUpDownT37.myOffset = 0
        Me.NumericUpDownT37.myP = 0
        Me.NumericUpDownT37.Name = "NumericUpDownT37"
        Me.NumericUpDownT37.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT37.TabIndex = 525
        Me.NumericUpDownT37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT37, "03.08")
        Me.NumericUpDownT37.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDownT36
        '
        Me.NumericUpDownT36.AccessibleDescription = ""
        Me.NumericUpDownT36.AccessibleName = ""
        Me.NumericUpDownT36.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT36.DecimalPlaces = 1
        Me.NumericUpDownT36.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT36.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT36.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT36.ItemsCP = Nothing
        Me.NumericUpDownT36.Livello = 2
        Me.NumericUpDownT36.Location = New System.Drawing.Point(375, 198)
        Me.NumericUpDownT36.Maximum = New Decimal(New Integer() {21, 0, 0, 0})
        Me.NumericUpDownT36.myB = 0
        Me.NumericUpDownT36.myDimValue = CType(2, Short)
        Me.NumericUpDownT36.myEnabled = True
        Me.NumericUpDownT36.myOffset = 0
        Me.NumericUpDownT36.myP = 0
        Me.NumericUpDownT36.Name = "NumericUpDownT36"
        Me.NumericUpDownT36.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT36.TabIndex = 523
        Me.NumericUpDownT36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT36, "03.07")
        Me.NumericUpDownT36.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'NumericUpDownT35
        '
        Me.NumericUpDownT35.AccessibleDescription = ""
        Me.NumericUpDownT35.AccessibleName = ""
        Me.NumericUpDownT35.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT35.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT35.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT35.ItemsCP = Nothing
        Me.NumericUpDownT35.Livello = 2
        Me.NumericUpDownT35.Location = New System.Drawing.Point(375, 174)
        Me.NumericUpDownT35.myB = 0
        Me.NumericUpDownT35.myDimValue = CType(2, Short)
        Me.NumericUpDownT35.myEnabled = True
        Me.NumericUpDownT35.myOffset = 0
        Me.NumericUpDownT35.myP = 0
        Me.NumericUpDownT35.Name = "NumericUpDownT35"
        Me.NumericUpDownT35.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT35.TabIndex = 521
        Me.NumericUpDownT35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT35, "03.06")
        '
        'NumericUpDownT34
        '
        Me.NumericUpDownT34.AccessibleDescription = ""
        Me.NumericUpDownT34.AccessibleName = ""
        Me.NumericUpDownT34.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT34.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT34.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT34.ItemsCP = Nothing
        Me.NumericUpDownT34.Livello = 2
        Me.NumericUpDownT34.Location = New System.Drawing.Point(375, 150)
        Me.NumericUpDownT34.Maximum = New Decimal(New Integer() {800, 0, 0, 0})
        Me.NumericUpDownT34.myB = 0
        Me.NumericUpDownT34.myDimValue = CType(2, Short)
        Me.NumericUpDownT34.myEnabled = True
        Me.NumericUpDownT34.myOffset = 0
        Me.NumericUpDownT34.myP = 0
        Me.NumericUpDownT34.Name = "NumericUpDownT34"
        Me.NumericUpDownT34.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT34.TabIndex = 519
        Me.NumericUpDownT34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT34, "03.05")
        Me.NumericUpDownT34.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'NumericUpDownT33
        '
        Me.NumericUpDownT33.AccessibleDescription = ""
        Me.NumericUpDownT33.AccessibleName = ""
        Me.NumericUpDownT33.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT33.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT33.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT33.ItemsCP = New String(-1) {}
        Me.NumericUpDownT33.Livello = 2
        Me.NumericUpDownT33.Location = New System.Drawing.Point(375, 126)
        Me.NumericUpDownT33.Maximum = New Decimal(New Integer() {800, 0, 0, 0})
        Me.NumericUpDownT33.myB = 0
        Me.NumericUpDownT33.myDimValue = CType(2, Short)
        Me.NumericUpDownT33.myEnabled = True
        Me.NumericUpDownT33.myOffset = 0
        Me.NumericUpDownT33.myP = 0
        Me.NumericUpDownT33.Name = "NumericUpDownT33"
        Me.NumericUpDownT33.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT33.TabIndex = 517
        Me.NumericUpDownT33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT33, "03.04")
        Me.NumericUpDownT33.Value = New Decimal(New Integer() {180, 0, 0, 0})
        '
        'NumericUpDownT399
        '
        Me.NumericUpDownT399.AccessibleDescription = ""
        Me.NumericUpDownT399.AccessibleName = ""
        Me.NumericUpDownT399.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT399.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT399.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT399.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT399.ItemsCP = New String(-1) {}
        Me.NumericUpDownT399.Livello = 2
        Me.NumericUpDownT399.Location = New System.Drawing.Point(375, 55)
        Me.NumericUpDownT399.Maximum = New Decimal(New Integer() {800, 0, 0, 0})
        Me.NumericUpDownT399.myB = 0
        Me.NumericUpDownT399.myDimValue = CType(2, Short)
        Me.NumericUpDownT399.myEnabled = True
        Me.NumericUpDownT399.myOffset = 0
        Me.NumericUpDownT399.myP = 0
        Me.NumericUpDownT399.Name = "NumericUpDownT399"
        Me.NumericUpDownT399.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT399.TabIndex = 515
        Me.NumericUpDownT399.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT399, "03.02")
        '
        'NumericUpDownT395
        '
        Me.NumericUpDownT395.AccessibleDescription = ""
        Me.NumericUpDownT395.AccessibleName = ""
        Me.NumericUpDownT395.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT395.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT395.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT395.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT395.ItemsCP = New String(-1) {}
        Me.NumericUpDownT395.Livello = 2
        Me.NumericUpDownT395.Location = New System.Drawing.Point(375, 31)
        Me.NumericUpDownT395.Maximum = New Decimal(New Integer() {800, 0, 0, 0})
        Me.NumericUpDownT395.myB = 0
        Me.NumericUpDownT395.myDimValue = CType(2, Short)
        Me.NumericUpDownT395.myEnabled = True
        Me.NumericUpDownT395.myOffset = 0
        Me.NumericUpDownT395.myP = 0
        Me.NumericUpDownT395.Name = "NumericUpDownT395"
        Me.NumericUpDownT395.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT395.TabIndex = 485
        Me.NumericUpDownT395.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT395, "03.01")
        '
        'NumericUpDownT312
        '
        Me.NumericUpDownT312.AccessibleDescription = ""
        Me.NumericUpDownT312.AccessibleName = ""
        Me.NumericUpDownT312.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT312.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT312.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT312.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT312.ItemsCP = Nothing
        Me.NumericUpDownT312.Livello = 2
        Me.NumericUpDownT312.Location = New System.Drawing.Point(375, 102)
        Me.NumericUpDownT312.myB = 0
        Me.NumericUpDownT312.myDimValue = CType(2, Short)
        Me.NumericUpDownT312.myEnabled = True
        Me.NumericUpDownT312.myOffset = 0
        Me.NumericUpDownT312.myP = 0
        Me.NumericUpDownT312.Name = "NumericUpDownT312"
        Me.NumericUpDownT312.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT312.TabIndex = 400
        Me.NumericUpDownT312.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT312, "03.03")
        Me.NumericUpDownT312.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'TP_Gen_Pompe
        '
        Me.TP_Gen_Pompe.AccessibleDescription = ""
        Me.TP_Gen_Pompe.BackColor = System.Drawing.Color.Lavender
        Me.TP_Gen_Pompe.Controls.Add(Me.Label1057)
        Me.TP_Gen_Pompe.Controls.Add(Me.Label1056)
        Me.TP_Gen_Pompe.Controls.Add(Me.Label1055)
        Me.TP_Gen_Pompe.Controls.Add(Me.Label880)
        Me.TP_Gen_Pompe.Controls.Add(Me.Label881)
        Me.TP_Gen_Pompe.Controls.Add(Me.Label882)
        Me.TP_Gen_Pompe.Controls.Add(Me.Label883)
        Me.TP_Gen_Pompe.Controls.Add(Me.Label884)
        Me.TP_Gen_Pompe.Controls.Add(Me.Label885)
        Me.TP_Gen_Pompe.Controls.Add(Me.Label820)
        Me.TP_Gen_Pompe.Controls.Add(Me.Label821)
        Me.TP_Gen_Pompe.Controls.Add(Me.Label822)
        Me.TP_Gen_Pompe.Controls.Add(Me.Label823)
        Me.TP_Gen_Pompe.Controls.Add(Me.Label824)
        Me.TP_Gen_Pompe.Controls.Add(Me.Label645)
        Me.TP_Gen_Pompe.Controls.Add(Me.Label559)
        Me.TP_Gen_Pompe.Controls.Add(Me.Label616)
        Me.TP_Gen_Pompe.Controls.Add(Me.Label621)
        Me.TP_Gen_Pompe.Controls.Add(Me.Label622)
        Me.TP_Gen_Pompe.Controls.Add(Me.Label623)
        Me.TP_Gen_Pompe.Controls.Add(Me.Label539)
        Me.TP_Gen_Pompe.Controls.Add(Me.Label269)
        Me.TP_Gen_Pompe.Controls.Add(Me.Label33)
        Me.TP_Gen_Pompe.Controls.Add(Me.Label16)
        Me.TP_Gen_Pompe.Controls.Add(Me.Label17)
        Me.TP_Gen_Pompe.Controls.Add(Me.Label5)
        Me.TP_Gen_Pompe.Controls.Add(Me.Label19)
        Me.TP_Gen_Pompe.Controls.Add(Me.Label7)
        Me.TP_Gen_Pompe.Controls.Add(Me.Label15)
        Me.TP_Gen_Pompe.Controls.Add(Me.Label8)
        Me.TP_Gen_Pompe.Controls.Add(Me.Label13)
        Me.TP_Gen_Pompe.Controls.Add(Me.Label11)
        Me.TP_Gen_Pompe.Controls.Add(Me.Label12)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT465)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT464)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT463)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT246)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT258)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT248)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT247)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT245)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT265)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT175)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT177)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT180)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT176)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT178)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT17)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT1)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT27)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT28)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT29)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT30)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT42)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT301)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT378)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT326)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT323)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT324)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT325)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT322)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT313)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT317)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT314)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT316)
        Me.TP_Gen_Pompe.Controls.Add(Me.NumericUpDownT315)
        Me.TP_Gen_Pompe.Location = New System.Drawing.Point(4, 22)
        Me.TP_Gen_Pompe.Name = "TP_Gen_Pompe"
        Me.TP_Gen_Pompe.Padding = New System.Windows.Forms.Padding(3)
        Me.TP_Gen_Pompe.Size = New System.Drawing.Size(1148, 548)
        Me.TP_Gen_Pompe.TabIndex = 13
        Me.TP_Gen_Pompe.Tag = "182"
        Me.TP_Gen_Pompe.Text = "POMPE CARICO"
        Me.TP_Gen_Pompe.UseVisualStyleBackColor = True
        '
        'Label1057
        '
        Me.Label1057.AutoEllipsis = True
        Me.Label1057.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1057.ForeColor = System.Drawing.Color.Black
        Me.Label1057.Location = New System.Drawing.Point(561, 403)
        Me.Label1057.Name = "Label1057"
        Me.Label1057.Size = New System.Drawing.Size(390, 15)
        Me.Label1057.TabIndex = 587
        Me.Label1057.Tag = "820"
        Me.Label1057.Text = "Allarme sensore livello degasatore (%) "
        Me.Label1057.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label1057, "04.33")
        '
        'Label1056
        '
        Me.Label1056.AutoEllipsis = True
        Me.Label1056.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1056.ForeColor = System.Drawing.Color.Black
        Me.Label1056.Location = New System.Drawing.Point(561, 378)
        Me.Label1056.Name = "Label1056"
        Me.Label1056.Size = New System.Drawing.Size(390, 15)
        Me.Label1056.TabIndex = 585
        Me.Label1056.Tag = "819"
        Me.Label1056.Text = "Allarme basso livello degasatore (%) "
        Me.Label1056.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label1056, "04.32")
        '
        'Label1055
        '
        Me.Label1055.AutoEllipsis = True
        Me.Label1055.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1055.ForeColor = System.Drawing.Color.Black
        Me.Label1055.Location = New System.Drawing.Point(561, 353)
        Me.Label1055.Name = "Label1055"
        Me.Label1055.Size = New System.Drawing.Size(390, 15)
        Me.Label1055.TabIndex = 583
        Me.Label1055.Tag = "818"
        Me.Label1055.Text = "Preallarme basso livello degasatore (%) "
        Me.Label1055.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label1055, "04.31")
        '
        'Label880
        '
        Me.Label880.AutoEllipsis = True
        Me.Label880.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label880.ForeColor = System.Drawing.Color.Black
        Me.Label880.Location = New System.Drawing.Point(561, 328)
        Me.Label880.Name = "Label880"
        Me.Label880.Size = New System.Drawing.Size(390, 15)
        Me.Label880.TabIndex = 573
        Me.Label880.Tag = "637"
        Me.Label880.Text = "TEMPO CONTROLLO TEMPER. MINIMA ACQUA REINTEGRO (min) "
        Me.Label880.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label880, "04.30")
        '
        'Label881
        '
        Me.Label881.AutoEllipsis = True
        Me.Label881.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label881.ForeColor = System.Drawing.Color.Black
        Me.Label881.Location = New System.Drawing.Point(561, 303)
        Me.Label881.Name = "Label881"
        Me.Label881.Size = New System.Drawing.Size(390, 15)
        Me.Label881.TabIndex = 571
        Me.Label881.Tag = "636"
        Me.Label881.Text = "TEMPO CONTROLLO TEMPER. MASSIMA ACQUA REINTEGRO (min) "
        Me.Label881.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label881, "04.29")
        '
        'Label882
        '
        Me.Label882.AutoEllipsis = True
        Me.Label882.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label882.ForeColor = System.Drawing.Color.Black
        Me.Label882.Location = New System.Drawing.Point(561, 278)
        Me.Label882.Name = "Label882"
        Me.Label882.Size = New System.Drawing.Size(390, 15)
        Me.Label882.TabIndex = 570
        Me.Label882.Tag = "635"
        Me.Label882.Text = "ISTERESI TEMPERATURA ACQUA REINTEGRO (K)"
        Me.Label882.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label882, "04.28")
        '
        'Label883
        '
        Me.Label883.AutoEllipsis = True
        Me.Label883.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label883.ForeColor = System.Drawing.Color.Black
        Me.Label883.Location = New System.Drawing.Point(561, 253)
        Me.Label883.Name = "Label883"
        Me.Label883.Size = New System.Drawing.Size(390, 15)
        Me.Label883.TabIndex = 568
        Me.Label883.Tag = "634"
        Me.Label883.Text = "TEMPERATURA MINIMA ACQUA REINTEGRO (°C)"
        Me.Label883.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label883, "04.27")
        '
        'Label884
        '
        Me.Label884.AutoEllipsis = True
        Me.Label884.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label884.ForeColor = System.Drawing.Color.Black
        Me.Label884.Location = New System.Drawing.Point(561, 228)
        Me.Label884.Name = "Label884"
        Me.Label884.Size = New System.Drawing.Size(390, 15)
        Me.Label884.TabIndex = 567
        Me.Label884.Tag = "633"
        Me.Label884.Text = "TEMPERATURA MASSIMA ACQUA REINTEGRO (°C)"
        Me.ToolTipPar.SetToolTip(Me.Label884, "04.26")
        '
        'Label885
        '
        Me.Label885.AutoEllipsis = True
        Me.Label885.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label885.ForeColor = System.Drawing.Color.Black
        Me.Label885.Location = New System.Drawing.Point(561, 203)
        Me.Label885.Name = "Label885"
        Me.Label885.Size = New System.Drawing.Size(390, 15)
        Me.Label885.TabIndex = 565
        Me.Label885.Tag = "632"
        Me.Label885.Text = "CONTROLLO REINTEGRO"
        Me.Label885.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label885, "04.25")
        '
        'Label820
        '
        Me.Label820.AutoEllipsis = True
        Me.Label820.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label820.ForeColor = System.Drawing.Color.Black
        Me.Label820.Location = New System.Drawing.Point(561, 178)
        Me.Label820.Name = "Label820"
        Me.Label820.Size = New System.Drawing.Size(390, 15)
        Me.Label820.TabIndex = 560
        Me.Label820.Tag = "605"
        Me.Label820.Text = "PUMP CONTROL ENABLING DELAY (min)"
        Me.Label820.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label820, "04.24")
        '
        'Label821
        '
        Me.Label821.AutoEllipsis = True
        Me.Label821.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label821.ForeColor = System.Drawing.Color.Black
        Me.Label821.Location = New System.Drawing.Point(561, 153)
        Me.Label821.Name = "Label821"
        Me.Label821.Size = New System.Drawing.Size(390, 15)
        Me.Label821.TabIndex = 558
        Me.Label821.Tag = "604"
        Me.Label821.Text = "PUMP CONTROL DELAY (s)"
        Me.Label821.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label821, "04.23")
        '
        'Label822
        '
        Me.Label822.AutoEllipsis = True
        Me.Label822.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label822.ForeColor = System.Drawing.Color.Black
        Me.Label822.Location = New System.Drawing.Point(561, 128)
        Me.Label822.Name = "Label822"
        Me.Label822.Size = New System.Drawing.Size(390, 15)
        Me.Label822.TabIndex = 556
        Me.Label822.Tag = "603"
        Me.Label822.Text = "PUMP CONTROL - HYSTERESIS PRESSURE  (Bar)"
        Me.Label822.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label822, "04.22")
        '
        'Label823
        '
        Me.Label823.AutoEllipsis = True
        Me.Label823.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label823.ForeColor = System.Drawing.Color.Black
        Me.Label823.Location = New System.Drawing.Point(561, 103)
        Me.Label823.Name = "Label823"
        Me.Label823.Size = New System.Drawing.Size(390, 15)
        Me.Label823.TabIndex = 554
        Me.Label823.Tag = "602"
        Me.Label823.Text = "PUMP CONTROL - MINIMUM PRESSURE  (Bar)"
        Me.Label823.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label823, "04.21")
        '
        'Label824
        '
        Me.Label824.AutoEllipsis = True
        Me.Label824.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label824.ForeColor = System.Drawing.Color.Black
        Me.Label824.Location = New System.Drawing.Point(561, 78)
        Me.Label824.Name = "Label824"
        Me.Label824.Size = New System.Drawing.Size(390, 15)
        Me.Label824.TabIndex = 552
        Me.Label824.Tag = "601"
        Me.Label824.Text = "PUMP PRESSURE CONTROL"
        Me.ToolTipPar.SetToolTip(Me.Label824, "04.20")
        '
        'Label645
        '
        Me.Label645.AutoEllipsis = True
        Me.Label645.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label645.ForeColor = System.Drawing.Color.Black
        Me.Label645.Location = New System.Drawing.Point(561, 53)
        Me.Label645.Name = "Label645"
        Me.Label645.Size = New System.Drawing.Size(390, 15)
        Me.Label645.TabIndex = 550
        Me.Label645.Tag = "546"
        Me.Label645.Text = "PUMPS PRESSURE DIFFERENTIAL (Bar)"
        Me.Label645.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label645, "04.19")
        '
        'Label559
        '
        Me.Label559.AutoEllipsis = True
        Me.Label559.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label559.ForeColor = System.Drawing.Color.Black
        Me.Label559.Location = New System.Drawing.Point(33, 478)
        Me.Label559.Name = "Label559"
        Me.Label559.Size = New System.Drawing.Size(340, 15)
        Me.Label559.TabIndex = 548
        Me.Label559.Tag = "200"
        Me.Label559.Text = "PUMP SPEED AT MAXIMUM PRESSURE (%)"
        Me.Label559.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label559, "04.18")
        '
        'Label616
        '
        Me.Label616.AutoEllipsis = True
        Me.Label616.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label616.ForeColor = System.Drawing.Color.Black
        Me.Label616.Location = New System.Drawing.Point(33, 453)
        Me.Label616.Name = "Label616"
        Me.Label616.Size = New System.Drawing.Size(340, 15)
        Me.Label616.TabIndex = 546
        Me.Label616.Tag = "199"
        Me.Label616.Text = "PUMP SPEED AT MINIMUM PRESSURE (%)"
        Me.Label616.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label616, "04.17")
        '
        'Label621
        '
        Me.Label621.AutoEllipsis = True
        Me.Label621.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label621.ForeColor = System.Drawing.Color.Black
        Me.Label621.Location = New System.Drawing.Point(33, 428)
        Me.Label621.Name = "Label621"
        Me.Label621.Size = New System.Drawing.Size(340, 15)
        Me.Label621.TabIndex = 544
        Me.Label621.Tag = "198"
        Me.Label621.Text = "PUMP MAXIMUM PRESSURE (Bar)"
        Me.Label621.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label621, "04.16")
        '
        'Label622
        '
        Me.Label622.AutoEllipsis = True
        Me.Label622.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label622.ForeColor = System.Drawing.Color.Black
        Me.Label622.Location = New System.Drawing.Point(33, 403)
        Me.Label622.Name = "Label622"
        Me.Label622.Size = New System.Drawing.Size(340, 15)
        Me.Label622.TabIndex = 541
        Me.Label622.Tag = "197"
        Me.Label622.Text = "PUMP MINIMUM PRESSURE (Bar)"
        Me.ToolTipPar.SetToolTip(Me.Label622, "04.15")
        '
        'Label623
        '
        Me.Label623.AutoEllipsis = True
        Me.Label623.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label623.ForeColor = System.Drawing.Color.Black
        Me.Label623.Location = New System.Drawing.Point(33, 378)
        Me.Label623.Name = "Label623"
        Me.Label623.Size = New System.Drawing.Size(340, 15)
        Me.Label623.TabIndex = 540
        Me.Label623.Tag = "196"
        Me.Label623.Text = "PUMP DYNAMIC MODULATION"
        Me.ToolTipPar.SetToolTip(Me.Label623, "04.14")
        '
        'Label539
        '
        Me.Label539.AutoEllipsis = True
        Me.Label539.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label539.ForeColor = System.Drawing.Color.Black
        Me.Label539.Location = New System.Drawing.Point(33, 353)
        Me.Label539.Name = "Label539"
    End Sub
End Class
