Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        '
        'NumericUpDownT409
        '
        Me.NumericUpDownT409.AccessibleDescription = ""
        Me.NumericUpDownT409.AccessibleName = ""
        Me.NumericUpDownT409.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT409.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT409.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT409.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT409.ItemsCP = Nothing
        Me.NumericUpDownT409.Livello = 2
        Me.NumericUpDownT409.Location = New System.Drawing.Point(544, 444)
        Me.NumericUpDownT409.myB = 0
        Me.NumericUpDownT409.myDimValue = 1
        Me.NumericUpDownT409.myEnabled = True
        Me.NumericUpDownT409.myOffset = 0
        Me.NumericUpDownT409.myP = 0
        Me.NumericUpDownT409.Name = "NumericUpDownT409"
        Me.NumericUpDownT409.Size = New System.Drawing.Size(105, 21)
        Me.NumericUpDownT409.TabIndex = 667
        Me.NumericUpDownT409.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT409, "32.19")
        '
        'NumericUpDownT410
        '
        Me.NumericUpDownT410.AccessibleDescription = ""
        Me.NumericUpDownT410.AccessibleName = ""
        Me.NumericUpDownT410.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT410.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT410.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT410.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT410.ItemsCP = Nothing
        Me.NumericUpDownT410.Livello = 2
        Me.NumericUpDownT410.Location = New System.Drawing.Point(544, 421)
        Me.NumericUpDownT410.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDownT410.myB = 0
        Me.NumericUpDownT410.myDimValue = 1
        Me.NumericUpDownT410.myEnabled = True
        Me.NumericUpDownT410.myOffset = 0
        Me.NumericUpDownT410.myP = 0
        Me.NumericUpDownT410.Name = "NumericUpDownT410"
        Me.NumericUpDownT410.Size = New System.Drawing.Size(105, 21)
        Me.NumericUpDownT410.TabIndex = 665
        Me.NumericUpDownT410.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT410, "32.18")
        '
        'NumericUpDownT290
        '
        Me.NumericUpDownT290.AccessibleDescription = ""
        Me.NumericUpDownT290.AccessibleName = ""
        Me.NumericUpDownT290.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT290.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT290.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT290.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT290.ItemsCP = Nothing
        Me.NumericUpDownT290.Livello = 2
        Me.NumericUpDownT290.Location = New System.Drawing.Point(544, 398)
        Me.NumericUpDownT290.myB = 0
        Me.NumericUpDownT290.myDimValue = 1
        Me.NumericUpDownT290.myEnabled = True
        Me.NumericUpDownT290.myOffset = 0
        Me.NumericUpDownT290.myP = 0
        Me.NumericUpDownT290.Name = "NumericUpDownT290"
        Me.NumericUpDownT290.Size = New System.Drawing.Size(105, 21)
        Me.NumericUpDownT290.TabIndex = 663
        Me.NumericUpDownT290.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT290, "32.17")
        '
        'NumericUpDownT291
        '
        Me.NumericUpDownT291.AccessibleDescription = ""
        Me.NumericUpDownT291.AccessibleName = ""
        Me.NumericUpDownT291.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT291.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT291.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT291.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT291.ItemsCP = Nothing
        Me.NumericUpDownT291.Livello = 2
        Me.NumericUpDownT291.Location = New System.Drawing.Point(544, 375)
        Me.NumericUpDownT291.myB = 0
        Me.NumericUpDownT291.myDimValue = 1
        Me.NumericUpDownT291.myEnabled = True
        Me.NumericUpDownT291.myOffset = 0
        Me.NumericUpDownT291.myP = 0
        Me.NumericUpDownT291.Name = "NumericUpDownT291"
        Me.NumericUpDownT291.Size = New System.Drawing.Size(105, 21)
        Me.NumericUpDownT291.TabIndex = 661
        Me.NumericUpDownT291.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT291, "32.16")
        '
        'NumericUpDownT285
        '
        Me.NumericUpDownT285.AccessibleDescription = ""
        Me.NumericUpDownT285.AccessibleName = ""
        Me.NumericUpDownT285.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT285.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT285.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT285.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT285.ItemsCP = Nothing
        Me.NumericUpDownT285.Livello = 2
        Me.NumericUpDownT285.Location = New System.Drawing.Point(544, 352)
        Me.NumericUpDownT285.myB = 0
        Me.NumericUpDownT285.myDimValue = 1
        Me.NumericUpDownT285.myEnabled = True
        Me.NumericUpDownT285.myOffset = 0
        Me.NumericUpDownT285.myP = 0
        Me.NumericUpDownT285.Name = "NumericUpDownT285"
        Me.NumericUpDownT285.Size = New System.Drawing.Size(105, 21)
        Me.NumericUpDownT285.TabIndex = 659
        Me.NumericUpDownT285.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT285, "32.15")
        '
        'NumericUpDownT286
        '
        Me.NumericUpDownT286.AccessibleDescription = ""
        Me.NumericUpDownT286.AccessibleName = ""
        Me.NumericUpDownT286.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT286.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT286.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT286.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT286.ItemsCP = Nothing
        Me.NumericUpDownT286.Livello = 2
        Me.NumericUpDownT286.Location = New System.Drawing.Point(544, 329)
        Me.NumericUpDownT286.myB = 0
        Me.NumericUpDownT286.myDimValue = 1
        Me.NumericUpDownT286.myEnabled = True
        Me.NumericUpDownT286.myOffset = 0
        Me.NumericUpDownT286.myP = 0
        Me.NumericUpDownT286.Name = "NumericUpDownT286"
        Me.NumericUpDownT286.Size = New System.Drawing.Size(105, 21)
        Me.NumericUpDownT286.TabIndex = 657
        Me.NumericUpDownT286.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT286, "32.14")
        '
        'NumericUpDownT287
        '
        Me.NumericUpDownT287.AccessibleDescription = ""
        Me.NumericUpDownT287.AccessibleName = ""
        Me.NumericUpDownT287.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT287.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT287.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT287.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT287.ItemsCP = Nothing
        Me.NumericUpDownT287.Livello = 2
        Me.NumericUpDownT287.Location = New System.Drawing.Point(544, 306)
        Me.NumericUpDownT287.myB = 0
        Me.NumericUpDownT287.myDimValue = 1
        Me.NumericUpDownT287.myEnabled = True
        Me.NumericUpDownT287.myOffset = 0
        Me.NumericUpDownT287.myP = 0
        Me.NumericUpDownT287.Name = "NumericUpDownT287"
        Me.NumericUpDownT287.Size = New System.Drawing.Size(105, 21)
        Me.NumericUpDownT287.TabIndex = 655
        Me.NumericUpDownT287.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT287, "32.13")
        '
        'NumericUpDownT288
        '
        Me.NumericUpDownT288.AccessibleDescription = ""
        Me.NumericUpDownT288.AccessibleName = ""
        Me.NumericUpDownT288.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT288.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT288.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT288.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT288.ItemsCP = Nothing
        Me.NumericUpDownT288.Livello = 2
        Me.NumericUpDownT288.Location = New System.Drawing.Point(544, 283)
        Me.NumericUpDownT288.myB = 0
        Me.NumericUpDownT288.myDimValue = 1
        Me.NumericUpDownT288.myEnabled = True
        Me.NumericUpDownT288.myOffset = 0
        Me.NumericUpDownT288.myP = 0
        Me.NumericUpDownT288.Name = "NumericUpDownT288"
        Me.NumericUpDownT288.Size = New System.Drawing.Size(105, 21)
        Me.NumericUpDownT288.TabIndex = 653
        Me.NumericUpDownT288.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT288, "32.12")
        '
        'NumericUpDownT289
        '
        Me.NumericUpDownT289.AccessibleDescription = ""
        Me.NumericUpDownT289.AccessibleName = ""
        Me.NumericUpDownT289.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT289.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT289.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT289.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT289.ItemsCP = Nothing
        Me.NumericUpDownT289.Livello = 2
        Me.NumericUpDownT289.Location = New System.Drawing.Point(544, 260)
        Me.NumericUpDownT289.myB = 0
        Me.NumericUpDownT289.myDimValue = 1
        Me.NumericUpDownT289.myEnabled = True
        Me.NumericUpDownT289.myOffset = 0
        Me.NumericUpDownT289.myP = 0
        Me.NumericUpDownT289.Name = "NumericUpDownT289"
        Me.NumericUpDownT289.Size = New System.Drawing.Size(105, 21)
        Me.NumericUpDownT289.TabIndex = 651
        Me.NumericUpDownT289.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT289, "32.11")
        '
        'NumericUpDownT278
        '
        Me.NumericUpDownT278.AccessibleDescription = ""
        Me.NumericUpDownT278.AccessibleName = ""
        Me.NumericUpDownT278.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT278.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT278.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT278.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT278.ItemsCP = Nothing
        Me.NumericUpDownT278.Livello = 2
        Me.NumericUpDownT278.Location = New System.Drawing.Point(544, 237)
        Me.NumericUpDownT278.myB = 0
        Me.NumericUpDownT278.myDimValue = 1
        Me.NumericUpDownT278.myEnabled = True
        Me.NumericUpDownT278.myOffset = 0
        Me.NumericUpDownT278.myP = 0
        Me.NumericUpDownT278.Name = "NumericUpDownT278"
        Me.NumericUpDownT278.Size = New System.Drawing.Size(105, 21)
        Me.NumericUpDownT278.TabIndex = 649
        Me.NumericUpDownT278.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT278, "32.10")
        '
        'NumericUpDownT281
        '
        Me.NumericUpDownT281.AccessibleDescription = ""
        Me.NumericUpDownT281.AccessibleName = ""
        Me.NumericUpDownT281.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT281.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT281.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT281.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT281.ItemsCP = Nothing
        Me.NumericUpDownT281.Livello = 2
        Me.NumericUpDownT281.Location = New System.Drawing.Point(544, 214)
        Me.NumericUpDownT281.myB = 0
        Me.NumericUpDownT281.myDimValue = 1
        Me.NumericUpDownT281.myEnabled = True
        Me.NumericUpDownT281.myOffset = 0
        Me.NumericUpDownT281.myP = 0
        Me.NumericUpDownT281.Name = "NumericUpDownT281"
        Me.NumericUpDownT281.Size = New System.Drawing.Size(105, 21)
        Me.NumericUpDownT281.TabIndex = 647
        Me.NumericUpDownT281.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT281, "32.09")
        '
        'NumericUpDownT282
        '
        Me.NumericUpDownT282.AccessibleDescription = ""
        Me.NumericUpDownT282.AccessibleName = ""
        Me.NumericUpDownT282.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT282.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT282.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT282.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT282.ItemsCP = Nothing
        Me.NumericUpDownT282.Livello = 2
        Me.NumericUpDownT282.Location = New System.Drawing.Point(544, 191)
        Me.NumericUpDownT282.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDownT282.myB = 0
        Me.NumericUpDownT282.myDimValue = 2
        Me.NumericUpDownT282.myEnabled = True
        Me.NumericUpDownT282.myOffset = 0
        Me.NumericUpDownT282.myP = 0
        Me.NumericUpDownT282.Name = "NumericUpDownT282"
        Me.NumericUpDownT282.Size = New System.Drawing.Size(105, 21)
        Me.NumericUpDownT282.TabIndex = 645
        Me.NumericUpDownT282.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT282, "32.08")
        '
        'NumericUpDownT283
        '
        Me.NumericUpDownT283.AccessibleDescription = ""
        Me.NumericUpDownT283.AccessibleName = ""
        Me.NumericUpDownT283.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT283.DecimalPlaces = 1
        Me.NumericUpDownT283.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT283.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT283.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT283.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT283.ItemsCP = Nothing
        Me.NumericUpDownT283.Livello = 2
        Me.NumericUpDownT283.Location = New System.Drawing.Point(544, 168)
        Me.NumericUpDownT283.Maximum = New Decimal(New Integer() {21, 0, 0, 0})
        Me.NumericUpDownT283.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT283.myB = 0
        Me.NumericUpDownT283.myDimValue = 1
        Me.NumericUpDownT283.myEnabled = True
        Me.NumericUpDownT283.myOffset = 0
        Me.NumericUpDownT283.myP = 0
        Me.NumericUpDownT283.Name = "NumericUpDownT283"
        Me.NumericUpDownT283.Size = New System.Drawing.Size(105, 21)
        Me.NumericUpDownT283.TabIndex = 643
        Me.NumericUpDownT283.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT283, "32.07")
        Me.NumericUpDownT283.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'NumericUpDownT284
        '
        Me.NumericUpDownT284.AccessibleDescription = ""
        Me.NumericUpDownT284.AccessibleName = ""
        Me.NumericUpDownT284.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT284.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT284.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT284.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT284.ItemsCP = Nothing
        Me.NumericUpDownT284.Livello = 2
        Me.NumericUpDownT284.Location = New System.Drawing.Point(544, 145)
        Me.NumericUpDownT284.myB = 0
        Me.NumericUpDownT284.myDimValue = 1
        Me.NumericUpDownT284.myEnabled = True
        Me.NumericUpDownT284.myOffset = 0
        Me.NumericUpDownT284.myP = 0
        Me.NumericUpDownT284.Name = "NumericUpDownT284"
        Me.NumericUpDownT284.Size = New System.Drawing.Size(105, 21)
        Me.NumericUpDownT284.TabIndex = 641
        Me.NumericUpDownT284.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT284, "32.06")
        '
        'NumericUpDownT277
        '
        Me.NumericUpDownT277.AccessibleDescription = ""
        Me.NumericUpDownT277.AccessibleName = ""
        Me.NumericUpDownT277.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT277.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT277.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT277.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT277.ItemsCP = Nothing
        Me.NumericUpDownT277.Livello = 2
        Me.NumericUpDownT277.Location = New System.Drawing.Point(544, 122)
        Me.NumericUpDownT277.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDownT277.myB = 0
        Me.NumericUpDownT277.myDimValue = 1
        Me.NumericUpDownT277.myEnabled = True
        Me.NumericUpDownT277.myOffset = 0
        Me.NumericUpDownT277.myP = 0
        Me.NumericUpDownT277.Name = "NumericUpDownT277"
        Me.NumericUpDownT277.Size = New System.Drawing.Size(105, 21)
        Me.NumericUpDownT277.TabIndex = 639
        Me.NumericUpDownT277.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT277, "32.05")
        '
        'NumericUpDownT276
        '
        Me.NumericUpDownT276.AccessibleDescription = ""
        Me.NumericUpDownT276.AccessibleName = ""
        Me.NumericUpDownT276.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT276.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT276.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT276.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT276.ItemsCP = Nothing
        Me.NumericUpDownT276.Livello = 2
        Me.NumericUpDownT276.Location = New System.Drawing.Point(544, 99)
        Me.NumericUpDownT276.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDownT276.myB = 0
        Me.NumericUpDownT276.myDimValue = 1
        Me.NumericUpDownT276.myEnabled = True
        Me.NumericUpDownT276.myOffset = 0
        Me.NumericUpDownT276.myP = 0
        Me.NumericUpDownT276.Name = "NumericUpDownT276"
        Me.NumericUpDownT276.Size = New System.Drawing.Size(105, 21)
        Me.NumericUpDownT276.TabIndex = 637
        Me.NumericUpDownT276.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT276, "32.04")
        '
        'NumericUpDownT275
        '
        Me.NumericUpDownT275.AccessibleDescription = ""
        Me.NumericUpDownT275.AccessibleName = ""
        Me.NumericUpDownT275.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT275.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT275.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT275.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT275.ItemsCP = Nothing
        Me.NumericUpDownT275.Livello = 2
        Me.NumericUpDownT275.Location = New System.Drawing.Point(544, 76)
        Me.NumericUpDownT275.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDownT275.myB = 0
        Me.NumericUpDownT275.myDimValue = 1
        Me.NumericUpDownT275.myEnabled = True
        Me.NumericUpDownT275.myOffset = 0
        Me.NumericUpDownT275.myP = 0
        Me.NumericUpDownT275.Name = "NumericUpDownT275"
        Me.NumericUpDownT275.Size = New System.Drawing.Size(105, 21)
        Me.NumericUpDownT275.TabIndex = 635
        Me.NumericUpDownT275.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT275, "32.03")
        '
        'NumericUpDownT274
        '
        Me.NumericUpDownT274.AccessibleDescription = ""
        Me.NumericUpDownT274.AccessibleName = ""
        Me.NumericUpDownT274.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT274.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT274.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT274.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT274.ItemsCP = Nothing
        Me.NumericUpDownT274.Livello = 2
        Me.NumericUpDownT274.Location = New System.Drawing.Point(544, 53)
        Me.NumericUpDownT274.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDownT274.myB = 0
        Me.NumericUpDownT274.myDimValue = 1
        Me.NumericUpDownT274.myEnabled = True
        Me.NumericUpDownT274.myOffset = 0
        Me.NumericUpDownT274.myP = 0
        Me.NumericUpDownT274.Name = "NumericUpDownT274"
        Me.NumericUpDownT274.Size = New System.Drawing.Size(105, 21)
        Me.NumericUpDownT274.TabIndex = 633
        Me.NumericUpDownT274.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT274, "32.02")
        '
        'NumericUpDownT273
        '
        Me.NumericUpDownT273.AccessibleDescription = ""
        Me.NumericUpDownT273.AccessibleName = ""
        Me.NumericUpDownT273.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT273.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT273.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT273.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT273.ItemsCP = Nothing
        Me.NumericUpDownT273.Livello = 2
        Me.NumericUpDownT273.Location = New System.Drawing.Point(544, 30)
        Me.NumericUpDownT273.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDownT273.myB = 0
        Me.NumericUpDownT273.myDimValue = 1
        Me.NumericUpDownT273.myEnabled = True
        Me.NumericUpDownT273.myOffset = 0
        Me.NumericUpDownT273.myP = 0
        Me.NumericUpDownT273.Name = "NumericUpDownT273"
        Me.NumericUpDownT273.Size = New System.Drawing.Size(105, 21)
        Me.NumericUpDownT273.TabIndex = 631
        Me.NumericUpDownT273.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT273, "32.01")
        '
        'TP_Generatore
        '
        Me.TP_Generatore.BackColor = System.Drawing.Color.Lavender
        Me.TP_Generatore.Controls.Add(Me.TabControl4)
        Me.TP_Generatore.Location = New System.Drawing.Point(4, 22)
        Me.TP_Generatore.Name = "TP_Generatore"
        Me.TP_Generatore.Size = New System.Drawing.Size(1166, 619)
        Me.TP_Generatore.TabIndex = 24
        Me.TP_Generatore.Tag = "136"
        Me.TP_Generatore.Text = "GENERATORE"
        Me.TP_Generatore.UseVisualStyleBackColor = True
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TP_Gen_Pressione)
        Me.TabControl4.Controls.Add(Me.TP_Gen_Bruciatore)
        Me.TabControl4.Controls.Add(Me.TP_Gen_Sonda)
        Me.TabControl4.Controls.Add(Me.TP_Gen_Pompe)
        Me.TabControl4.Controls.Add(Me.TP_Gen_ValvolaCarico)
        Me.TabControl4.Controls.Add(Me.TP_Gen_ValvolaSpurgo)
        Me.TabControl4.Controls.Add(Me.TP_Gen_TDS)
        Me.TabControl4.Controls.Add(Me.TP_Gen_PO)
        Me.TabControl4.Controls.Add(Me.TP_Gen_AcquaAlimento)
        Me.TabControl4.Controls.Add(Me.TP_ValvolaVapore)
        Me.TabControl4.Controls.Add(Me.TP_Degasatore)
        Me.TabControl4.Location = New System.Drawing.Point(3, 3)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(1156, 574)
        Me.TabControl4.TabIndex = 0
        '
        'TP_Gen_Pressione
        '
        Me.TP_Gen_Pressione.Controls.Add(Me.Label1064)
        Me.TP_Gen_Pressione.Controls.Add(Me.LabelT614)
        Me.TP_Gen_Pressione.Controls.Add(Me.Label1027)
        Me.TP_Gen_Pressione.Controls.Add(Me.NumericUpDownT451)
        Me.TP_Gen_Pressione.Controls.Add(Me.Label644)
        Me.TP_Gen_Pressione.Controls.Add(Me.Label558)
        Me.TP_Gen_Pressione.Controls.Add(Me.Label614)
        Me.TP_Gen_Pressione.Controls.Add(Me.Label615)
        Me.TP_Gen_Pressione.Controls.Add(Me.Label617)
        Me.TP_Gen_Pressione.Controls.Add(Me.Label618)
        Me.TP_Gen_Pressione.Controls.Add(Me.Label619)
        Me.TP_Gen_Pressione.Controls.Add(Me.Label620)
        Me.TP_Gen_Pressione.Controls.Add(Me.Label506)
        Me.TP_Gen_Pressione.Controls.Add(Me.Label505)
        Me.TP_Gen_Pressione.Controls.Add(Me.Label65)
        Me.TP_Gen_Pressione.Controls.Add(Me.Label24)
        Me.TP_Gen_Pressione.Controls.Add(Me.LabelT296)
        Me.TP_Gen_Pressione.Controls.Add(Me.LabelT257)
        Me.TP_Gen_Pressione.Controls.Add(Me.LabelT2)
        Me.TP_Gen_Pressione.Controls.Add(Me.LabelT1)
        Me.TP_Gen_Pressione.Controls.Add(Me.NumericUpDownT338)
        Me.TP_Gen_Pressione.Controls.Add(Me.NumericUpDownT358)
        Me.TP_Gen_Pressione.Controls.Add(Me.NumericUpDownT393)
        Me.TP_Gen_Pressione.Controls.Add(Me.NumericUpDownT394)
        Me.TP_Gen_Pressione.Controls.Add(Me.NumericUpDownT76)
        Me.TP_Gen_Pressione.Controls.Add(Me.NumericUpDownT75)
        Me.TP_Gen_Pressione.Controls.Add(Me.NumericUpDownT74)
        Me.TP_Gen_Pressione.Controls.Add(Me.NumericUpDownT73)
        Me.TP_Gen_Pressione.Location = New System.Drawing.Point(4, 22)
        Me.TP_Gen_Pressione.Name = "TP_Gen_Pressione"
        Me.TP_Gen_Pressione.Padding = New System.Windows.Forms.Padding(3)
        Me.TP_Gen_Pressione.Size = New System.Drawing.Size(1148, 548)
        Me.TP_Gen_Pressione.TabIndex = 19
        Me.TP_Gen_Pressione.Tag = "810"
        Me.TP_Gen_Pressione.Text = "PRESSIONE"
        Me.TP_Gen_Pressione.UseVisualStyleBackColor = True
        '
        'Label1064
        '
        Me.Label1064.AutoEllipsis = True
        Me.Label1064.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1064.ForeColor = System.Drawing.Color.Black
        Me.Label1064.Location = New System.Drawing.Point(MAX_SLAVE, 333)
        Me.Label1064.Name = "Label1064"
        Me.Label1064.Size = New System.Drawing.Size(350, 15)
        Me.Label1064.TabIndex = 972
        Me.Label1064.Tag = "794"
        Me.Label1064.Text = "Setpoint Analogico (bar)"
        Me.ToolTipPar.SetToolTip(Me.Label1064, "02.54")
        '
        'LabelT614
        '
        Me.LabelT614.BackColor = System.Drawing.Color.White
        Me.LabelT614.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT614.Livello = 2
        Me.LabelT614.Location = New System.Drawing.Point(384, 329)
        Me.LabelT614.myB = 0
        Me.LabelT614.myComplemento2 = True
        Me.LabelT614.myDimValue = 2
        Me.LabelT614.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT614.myFloatingPoint = False
        Me.LabelT614.myFormat = "0.0"
        Me.LabelT614.myItemsCP = New String(-1) {}
        Me.LabelT614.myOffset = 0
        Me.LabelT614.myP = 0
        Me.LabelT614.myValue = ""
        Me.LabelT614.Name = "LabelT614"
        Me.LabelT614.Size = New System.Drawing.Size(161, 21)
        Me.LabelT614.TabIndex = 971
        Me.LabelT614.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT614, "02.54")
        '
        'Label1027
        '
        Me.Label1027.AutoEllipsis = True
        Me.Label1027.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1027.ForeColor = System.Drawing.Color.Black
        Me.Label1027.Location = New System.Drawing.Point(MAX_SLAVE, 244)
        Me.Label1027.Name = "Label1027"
        Me.Label1027.Size = New System.Drawing.Size(350, 15)
        Me.Label1027.TabIndex = 970
        Me.Label1027.Tag = "774"
        Me.Label1027.Text = "Setpoint remoto pressione (bar)"
        Me.Label1027.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label1027, "02.48")
        '
        'NumericUpDownT451
        '
        Me.NumericUpDownT451.AccessibleDescription = ""
        Me.NumericUpDownT451.AccessibleName = ""
        Me.NumericUpDownT451.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT451.DecimalPlaces = 1
        Me.NumericUpDownT451.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT451.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT451.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT451.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT451.ItemsCP = Nothing
        Me.NumericUpDownT451.Livello = 2
        Me.NumericUpDownT451.Location = New System.Drawing.Point(384, 241)
        Me.NumericUpDownT451.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDownT451.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDownT451.myB = 0
        Me.NumericUpDownT451.myDimValue = 2
        Me.NumericUpDownT451.myEnabled = True
        Me.NumericUpDownT451.myOffset = 0
        Me.NumericUpDownT451.myP = 0
        Me.NumericUpDownT451.Name = "NumericUpDownT451"
        Me.NumericUpDownT451.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT451.TabIndex = 969
        Me.NumericUpDownT451.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT451, "02.48")
        Me.NumericUpDownT451.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'Label644
        '
        Me.Label644.AutoEllipsis = True
        Me.Label644.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label644.ForeColor = System.Drawing.Color.Black
        Me.Label644.Location = New System.Drawing.Point(MAX_SLAVE, 311)
        Me.Label644.Name = "Label644"
        Me.Label644.Size = New System.Drawing.Size(350, 15)
        Me.Label644.TabIndex = 628
        Me.Label644.Tag = "545"
        Me.Label644.Text = "Setpoint pressione attivo (bar)"
        Me.ToolTipPar.SetToolTip(Me.Label644, "02.33")
        '
        'Label558
        '
        Me.Label558.AutoEllipsis = True
        Me.Label558.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label558.ForeColor = System.Drawing.Color.Black
        Me.Label558.Location = New System.Drawing.Point(MAX_SLAVE, 266)
        Me.Label558.Name = "Label558"
        Me.Label558.Size = New System.Drawing.Size(350, 15)
        Me.Label558.TabIndex = 626
        Me.Label558.Tag = "168"
        Me.Label558.Text = "SMART PRESSURE PROGRAM"
        Me.ToolTipPar.SetToolTip(Me.Label558, "02.32")
        '
        'Label614
        '
        Me.Label614.AutoEllipsis = True
        Me.Label614.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label614.ForeColor = System.Drawing.Color.Black
        Me.Label614.Location = New System.Drawing.Point(MAX_SLAVE, 289)
        Me.Label614.Name = "Label614"
        Me.Label614.Size = New System.Drawing.Size(350, 15)
        Me.Label614.TabIndex = 623
        Me.Label614.Tag = "167"
        Me.Label614.Text = "Setpoint pressione corrente (bar) "
        Me.ToolTipPar.SetToolTip(Me.Label614, "02.31")
        '
        'Label615
        '
        Me.Label615.AutoEllipsis = True
        Me.Label615.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label615.ForeColor = System.Drawing.Color.Black
        Me.Label615.Location = New System.Drawing.Point(MAX_SLAVE, 221)
        Me.Label615.Name = "Label615"
        Me.Label615.Size = New System.Drawing.Size(350, 15)
        Me.Label615.TabIndex = 622
        Me.Label615.Tag = "166"
        Me.Label615.Text = "FASCIA ORARIA CORRENTE"
        Me.ToolTipPar.SetToolTip(Me.Label615, "02.30")
        '
        'Label617
        '
        Me.Label617.AutoEllipsis = True
        Me.Label617.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label617.ForeColor = System.Drawing.Color.Black
        Me.Label617.Location = New System.Drawing.Point(MAX_SLAVE, 199)
        Me.Label617.Name = "Label617"
        Me.Label617.Size = New System.Drawing.Size(350, 15)
        Me.Label617.TabIndex = 614
        Me.Label617.Tag = "165"
        Me.Label617.Text = "SETPOINT PRESSIONE L3 (Bar)"
        Me.ToolTipPar.SetToolTip(Me.Label617, "02.28")
        '
        'Label618
        '
        Me.Label618.AutoEllipsis = True
        Me.Label618.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label618.ForeColor = System.Drawing.Color.Black
        Me.Label618.Location = New System.Drawing.Point(MAX_SLAVE, 155)
        Me.Label618.Name = "Label618"
        Me.Label618.Size = New System.Drawing.Size(350, 15)
        Me.Label618.TabIndex = 615
        Me.Label618.Tag = "163"
        Me.Label618.Text = "SETPOINT PRESSIONE L1 (Bar)"
        Me.ToolTipPar.SetToolTip(Me.Label618, "02.26")
        '
        'Label619
        '
        Me.Label619.AutoEllipsis = True
        Me.Label619.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label619.ForeColor = System.Drawing.Color.Black
        Me.Label619.Location = New System.Drawing.Point(MAX_SLAVE, 111)
        Me.Label619.Name = "Label619"
        Me.Label619.Size = New System.Drawing.Size(350, 15)
        Me.Label619.TabIndex = 616
        Me.Label619.Tag = "162"
        Me.Label619.Text = "TIPO DI SETPOINT"
        Me.ToolTipPar.SetToolTip(Me.Label619, "02.25")
        '
        'Label620
        '
        Me.Label620.AutoEllipsis = True
        Me.Label620.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label620.ForeColor = System.Drawing.Color.Black
        Me.Label620.Location = New System.Drawing.Point(MAX_SLAVE, 177)
        Me.Label620.Name = "Label620"
        Me.Label620.Size = New System.Drawing.Size(350, 15)
        Me.Label620.TabIndex = 620
        Me.Label620.Tag = "164"
        Me.Label620.Text = "SETPOINT PRESSIONE L2 (Bar)"
        Me.ToolTipPar.SetToolTip(Me.Label620, "02.27")
        '
        'Label506
        '
        Me.Label506.AutoEllipsis = True
        Me.Label506.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label506.ForeColor = System.Drawing.Color.Black
        Me.Label506.Location = New System.Drawing.Point(MAX_SLAVE, 89)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(350, 15)
        Me.Label506.TabIndex = 612
        Me.Label506.Tag = "161"
        Me.Label506.Text = "DIFFERENZIALE DI ACCENSIONE (Bar)"
        Me.ToolTipPar.SetToolTip(Me.Label506, "02.24")
        '
        'Label505
        '
        Me.Label505.AutoEllipsis = True
        Me.Label505.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label505.ForeColor = System.Drawing.Color.Black
        Me.Label505.Location = New System.Drawing.Point(MAX_SLAVE, 67)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(350, 15)
        Me.Label505.TabIndex = 610
        Me.Label505.Tag = "160"
        Me.Label505.Text = "DIFFERENZIALE DI SPEGNIMENTO (Bar)"
        Me.ToolTipPar.SetToolTip(Me.Label505, "02.23")
        '
        'Label65
        '
        Me.Label65.AutoEllipsis = True
        Me.Label65.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(MAX_SLAVE, 133)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(350, 15)
        Me.Label65.TabIndex = 606
        Me.Label65.Tag = "147"
        Me.Label65.Text = "SETPOINT PRESSIONE (Bar)"
        Me.ToolTipPar.SetToolTip(Me.Label65, "02.10")
        '
        'Label24
        '
        Me.Label24.AutoEllipsis = True
        Me.Label24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(MAX_SLAVE, 23)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(350, 15)
        Me.Label24.TabIndex = 604
        Me.Label24.Tag = "158"
        Me.Label24.Text = "PRESSIONE MAX CALDAIA (Bar)"
        Me.ToolTipPar.SetToolTip(Me.Label24, "02.21")
        '
        'LabelT296
        '
        Me.LabelT296.BackColor = System.Drawing.Color.White
        Me.LabelT296.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT296.Livello = 2
        Me.LabelT296.Location = New System.Drawing.Point(384, 308)
        Me.LabelT296.myB = 0
        Me.LabelT296.myComplemento2 = True
        Me.LabelT296.myDimValue = 2
        Me.LabelT296.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT296.myFloatingPoint = False
        Me.LabelT296.myFormat = "0.0"
        Me.LabelT296.myItemsCP = New String(-1) {}
        Me.LabelT296.myOffset = 0
        Me.LabelT296.myP = 0
        Me.LabelT296.myValue = ""
        Me.LabelT296.Name = "LabelT296"
        Me.LabelT296.Size = New System.Drawing.Size(161, 21)
        Me.LabelT296.TabIndex = 629
        Me.LabelT296.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT296, "02.33")
        '
        'LabelT257
        '
        Me.LabelT257.BackColor = System.Drawing.Color.White
        Me.LabelT257.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT257.Livello = 2
        Me.LabelT257.Location = New System.Drawing.Point(384, 263)
        Me.LabelT257.myB = 0
        Me.LabelT257.myComplemento2 = False
        Me.LabelT257.myDimValue = 1
        Me.LabelT257.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT257.myFloatingPoint = False
        Me.LabelT257.myFormat = "0"
        Me.LabelT257.myItemsCP = New String(-1) {}
        Me.LabelT257.myOffset = 0
        Me.LabelT257.myP = 0
        Me.LabelT257.myValue = ""
        Me.LabelT257.Name = "LabelT257"
        Me.LabelT257.Size = New System.Drawing.Size(161, 21)
        Me.LabelT257.TabIndex = 627
        Me.LabelT257.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT257, "02.32")
        '
        'LabelT2
        '
        Me.LabelT2.BackColor = System.Drawing.Color.White
        Me.LabelT2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT2.Livello = 2
        Me.LabelT2.Location = New System.Drawing.Point(384, 286)
        Me.LabelT2.myB = 0
        Me.LabelT2.myComplemento2 = True
        Me.LabelT2.myDimValue = 2
        Me.LabelT2.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT2.myFloatingPoint = False
        Me.LabelT2.myFormat = "0.0"
        Me.LabelT2.myItemsCP = New String(-1) {}
        Me.LabelT2.myOffset = 0
        Me.LabelT2.myP = 0
        Me.LabelT2.myValue = ""
        Me.LabelT2.Name = "LabelT2"
        Me.LabelT2.Size = New System.Drawing.Size(161, 21)
        Me.LabelT2.TabIndex = 625
        Me.LabelT2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT2, "02.31")
        '
        'LabelT1
        '
        Me.LabelT1.BackColor = System.Drawing.Color.White
        Me.LabelT1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT1.Livello = 2
        Me.LabelT1.Location = New System.Drawing.Point(384, 218)
        Me.LabelT1.myB = 0
        Me.LabelT1.myComplemento2 = False
        Me.LabelT1.myDimValue = 1
        Me.LabelT1.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT1.myFloatingPoint = False
        Me.LabelT1.myFormat = "0"
        Me.LabelT1.myItemsCP = New String() {"0=L1", "1=L2", "2=L3"}
        Me.LabelT1.myOffset = 0
        Me.LabelT1.myP = 0
        Me.LabelT1.myValue = ""
        Me.LabelT1.Name = "LabelT1"
        Me.LabelT1.Size = New System.Drawing.Size(161, 21)
        Me.LabelT1.TabIndex = 624
        Me.LabelT1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT1, "02.30")
        '
        'NumericUpDownT338
        '
        Me.NumericUpDownT338.AccessibleDescription = ""
        Me.NumericUpDownT338.AccessibleName = ""
        Me.NumericUpDownT338.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT338.DecimalPlaces = 1
        Me.NumericUpDownT338.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT338.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT338.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT338.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT338.ItemsCP = Nothing
        Me.NumericUpDownT338.Livello = 2
        Me.NumericUpDownT338.Location = New System.Drawing.Point(384, 130)
        Me.NumericUpDownT338.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDownT338.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDownT338.myB = 0
        Me.NumericUpDownT338.myDimValue = 2
        Me.NumericUpDownT338.myEnabled = True
        Me.NumericUpDownT338.myOffset = 0
        Me.NumericUpDownT338.myP = 0
        Me.NumericUpDownT338.Name = "NumericUpDownT338"
        Me.NumericUpDownT338.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT338.TabIndex = 607
        Me.NumericUpDownT338.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT338, "02.10")
        Me.NumericUpDownT338.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'NumericUpDownT358
        '
        Me.NumericUpDownT358.AccessibleDescription = ""
        Me.NumericUpDownT358.AccessibleName = ""
        Me.NumericUpDownT358.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT358.DecimalPlaces = 1
        Me.NumericUpDownT358.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT358.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT358.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT358.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT358.ItemsCP = Nothing
        Me.NumericUpDownT358.Livello = 1
        Me.NumericUpDownT358.Location = New System.Drawing.Point(384, 20)
        Me.NumericUpDownT358.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDownT358.myB = 0
        Me.NumericUpDownT358.myDimValue = 2
        Me.NumericUpDownT358.myEnabled = True
        Me.NumericUpDownT358.myOffset = 0
        Me.NumericUpDownT358.myP = 0
        Me.NumericUpDownT358.Name = "NumericUpDownT358"
        Me.NumericUpDownT358.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT358.TabIndex = 605
        Me.NumericUpDownT358.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT358, "02.21")
        Me.NumericUpDownT358.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'NumericUpDownT393
        '
        Me.NumericUpDownT393.AccessibleDescription = ""
        Me.NumericUpDownT393.AccessibleName = ""
        Me.NumericUpDownT393.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT393.DecimalPlaces = 1
        Me.NumericUpDownT393.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT393.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT393.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT393.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT393.ItemsCP = Nothing
        Me.NumericUpDownT393.Livello = 2
        Me.NumericUpDownT393.Location = New System.Drawing.Point(384, 64)
        Me.NumericUpDownT393.Maximum = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.NumericUpDownT393.myB = 0
        Me.NumericUpDownT393.myDimValue = 1
        Me.NumericUpDownT393.myEnabled = True
        Me.NumericUpDownT393.myOffset = 0
        Me.NumericUpDownT393.myP = 0
        Me.NumericUpDownT393.Name = "NumericUpDownT393"
        Me.NumericUpDownT393.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT393.TabIndex = 611
        Me.NumericUpDownT393.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT393, "02.23")
        Me.NumericUpDownT393.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'NumericUpDownT394
        '
        Me.NumericUpDownT394.AccessibleDescription = ""
        Me.NumericUpDownT394.AccessibleName = ""
        Me.NumericUpDownT394.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT394.DecimalPlaces = 1
        Me.NumericUpDownT394.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT394.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT394.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT394.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT394.ItemsCP = Nothing
        Me.NumericUpDownT394.Livello = 2
        Me.NumericUpDownT394.Location = New System.Drawing.Point(384, 86)
        Me.NumericUpDownT394.Maximum = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.NumericUpDownT394.Minimum = New Decimal(New Integer() {99, 0, 0, -2147418112})
        Me.NumericUpDownT394.myB = 0
        Me.NumericUpDownT394.myDimValue = 1
        Me.NumericUpDownT394.myEnabled = True
        Me.NumericUpDownT394.myOffset = 0
        Me.NumericUpDownT394.myP = 0
        Me.NumericUpDownT394.Name = "NumericUpDownT394"
        Me.NumericUpDownT394.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT394.TabIndex = 613
        Me.NumericUpDownT394.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT394, "02.24")
        Me.NumericUpDownT394.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'NumericUpDownT76
        '
        Me.NumericUpDownT76.AccessibleDescription = ""
        Me.NumericUpDownT76.AccessibleName = ""
        Me.NumericUpDownT76.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT76.DecimalPlaces = 1
        Me.NumericUpDownT76.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT76.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT76.ForeColor_OOR = System.Drawing.Color.Red
    End Sub

End Class
