Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        '
        'NumericUpDownT279
        '
        Me.NumericUpDownT279.Minimum = New Decimal(New Integer() {2, 0, 0, -2147483648})
        Me.NumericUpDownT279.myB = 0
        Me.NumericUpDownT279.myDimValue = 1S
        Me.NumericUpDownT279.myEnabled = True
        Me.NumericUpDownT279.myOffset = 0
        Me.NumericUpDownT279.myP = 0
        Me.NumericUpDownT279.Name = "NumericUpDownT279"
        Me.NumericUpDownT279.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT279.TabIndex = 568
        Me.NumericUpDownT279.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT279, "08.20")
        '
        'NumericUpDownT263
        '
        Me.NumericUpDownT263.AccessibleDescription = ""
        Me.NumericUpDownT263.AccessibleName = ""
        Me.NumericUpDownT263.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT263.DecimalPlaces = 1
        Me.NumericUpDownT263.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT263.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT263.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT263.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT263.ItemsCP = Nothing
        Me.NumericUpDownT263.Livello = 2
        Me.NumericUpDownT263.Location = New System.Drawing.Point(301, 337)
        Me.NumericUpDownT263.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDownT263.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDownT263.myB = 0
        Me.NumericUpDownT263.myDimValue = 2S
        Me.NumericUpDownT263.myEnabled = True
        Me.NumericUpDownT263.myOffset = 0
        Me.NumericUpDownT263.myP = 0
        Me.NumericUpDownT263.Name = "NumericUpDownT263"
        Me.NumericUpDownT263.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT263.TabIndex = 559
        Me.NumericUpDownT263.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT263, "08.15")
        '
        'NumericUpDownT262
        '
        Me.NumericUpDownT262.AccessibleDescription = ""
        Me.NumericUpDownT262.AccessibleName = ""
        Me.NumericUpDownT262.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT262.DecimalPlaces = 1
        Me.NumericUpDownT262.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT262.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT262.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT262.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT262.ItemsCP = Nothing
        Me.NumericUpDownT262.Livello = 2
        Me.NumericUpDownT262.Location = New System.Drawing.Point(301, 383)
        Me.NumericUpDownT262.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT262.Minimum = New Decimal(New Integer() {2, 0, 0, -2147483648})
        Me.NumericUpDownT262.myB = 0
        Me.NumericUpDownT262.myDimValue = 1S
        Me.NumericUpDownT262.myEnabled = True
        Me.NumericUpDownT262.myOffset = 0
        Me.NumericUpDownT262.myP = 0
        Me.NumericUpDownT262.Name = "NumericUpDownT262"
        Me.NumericUpDownT262.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT262.TabIndex = 562
        Me.NumericUpDownT262.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT262, "08.17")
        '
        'NumericUpDownT257
        '
        Me.NumericUpDownT257.AccessibleDescription = ""
        Me.NumericUpDownT257.AccessibleName = ""
        Me.NumericUpDownT257.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT257.DecimalPlaces = 1
        Me.NumericUpDownT257.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT257.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT257.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT257.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT257.ItemsCP = Nothing
        Me.NumericUpDownT257.Livello = 2
        Me.NumericUpDownT257.Location = New System.Drawing.Point(301, 360)
        Me.NumericUpDownT257.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDownT257.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDownT257.myB = 0
        Me.NumericUpDownT257.myDimValue = 2S
        Me.NumericUpDownT257.myEnabled = True
        Me.NumericUpDownT257.myOffset = 0
        Me.NumericUpDownT257.myP = 0
        Me.NumericUpDownT257.Name = "NumericUpDownT257"
        Me.NumericUpDownT257.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT257.TabIndex = 563
        Me.NumericUpDownT257.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT257, "08.16")
        Me.NumericUpDownT257.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'NumericUpDownT255
        '
        Me.NumericUpDownT255.AccessibleDescription = ""
        Me.NumericUpDownT255.AccessibleName = ""
        Me.NumericUpDownT255.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT255.DecimalPlaces = 1
        Me.NumericUpDownT255.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT255.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT255.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT255.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT255.ItemsCP = Nothing
        Me.NumericUpDownT255.Livello = 2
        Me.NumericUpDownT255.Location = New System.Drawing.Point(301, 268)
        Me.NumericUpDownT255.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDownT255.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDownT255.myB = 0
        Me.NumericUpDownT255.myDimValue = 2S
        Me.NumericUpDownT255.myEnabled = True
        Me.NumericUpDownT255.myOffset = 0
        Me.NumericUpDownT255.myP = 0
        Me.NumericUpDownT255.Name = "NumericUpDownT255"
        Me.NumericUpDownT255.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT255.TabIndex = 516
        Me.NumericUpDownT255.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT255, "08.12")
        '
        'NumericUpDownT259
        '
        Me.NumericUpDownT259.AccessibleDescription = ""
        Me.NumericUpDownT259.AccessibleName = ""
        Me.NumericUpDownT259.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT259.DecimalPlaces = 1
        Me.NumericUpDownT259.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT259.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT259.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT259.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT259.ItemsCP = Nothing
        Me.NumericUpDownT259.Livello = 2
        Me.NumericUpDownT259.Location = New System.Drawing.Point(301, 314)
        Me.NumericUpDownT259.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT259.Minimum = New Decimal(New Integer() {2, 0, 0, -2147483648})
        Me.NumericUpDownT259.myB = 0
        Me.NumericUpDownT259.myDimValue = 1S
        Me.NumericUpDownT259.myEnabled = True
        Me.NumericUpDownT259.myOffset = 0
        Me.NumericUpDownT259.myP = 0
        Me.NumericUpDownT259.Name = "NumericUpDownT259"
        Me.NumericUpDownT259.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT259.TabIndex = 520
        Me.NumericUpDownT259.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT259, "08.14")
        '
        'NumericUpDownT372
        '
        Me.NumericUpDownT372.AccessibleDescription = ""
        Me.NumericUpDownT372.AccessibleName = ""
        Me.NumericUpDownT372.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT372.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT372.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT372.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT372.ItemsCP = Nothing
        Me.NumericUpDownT372.Livello = 2
        Me.NumericUpDownT372.Location = New System.Drawing.Point(1051, 360)
        Me.NumericUpDownT372.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDownT372.myB = 0
        Me.NumericUpDownT372.myDimValue = 2S
        Me.NumericUpDownT372.myEnabled = True
        Me.NumericUpDownT372.myOffset = 0
        Me.NumericUpDownT372.myP = 0
        Me.NumericUpDownT372.Name = "NumericUpDownT372"
        Me.NumericUpDownT372.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT372.TabIndex = 584
        Me.NumericUpDownT372.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT372, "08.26")
        Me.NumericUpDownT372.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownT256
        '
        Me.NumericUpDownT256.AccessibleDescription = ""
        Me.NumericUpDownT256.AccessibleName = ""
        Me.NumericUpDownT256.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT256.DecimalPlaces = 1
        Me.NumericUpDownT256.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT256.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT256.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT256.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT256.ItemsCP = Nothing
        Me.NumericUpDownT256.Livello = 2
        Me.NumericUpDownT256.Location = New System.Drawing.Point(301, 291)
        Me.NumericUpDownT256.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDownT256.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDownT256.myB = 0
        Me.NumericUpDownT256.myDimValue = 2S
        Me.NumericUpDownT256.myEnabled = True
        Me.NumericUpDownT256.myOffset = 0
        Me.NumericUpDownT256.myP = 0
        Me.NumericUpDownT256.Name = "NumericUpDownT256"
        Me.NumericUpDownT256.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT256.TabIndex = 557
        Me.NumericUpDownT256.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT256, "08.13")
        Me.NumericUpDownT256.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'NumericUpDownT376
        '
        Me.NumericUpDownT376.AccessibleDescription = ""
        Me.NumericUpDownT376.AccessibleName = ""
        Me.NumericUpDownT376.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT376.DecimalPlaces = 1
        Me.NumericUpDownT376.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT376.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT376.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT376.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT376.ItemsCP = Nothing
        Me.NumericUpDownT376.Livello = 2
        Me.NumericUpDownT376.Location = New System.Drawing.Point(676, 153)
        Me.NumericUpDownT376.Maximum = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.NumericUpDownT376.Minimum = New Decimal(New Integer() {99, 0, 0, -2147418112})
        Me.NumericUpDownT376.myB = 0
        Me.NumericUpDownT376.myDimValue = 1S
        Me.NumericUpDownT376.myEnabled = True
        Me.NumericUpDownT376.myOffset = 0
        Me.NumericUpDownT376.myP = 0
        Me.NumericUpDownT376.Name = "NumericUpDownT376"
        Me.NumericUpDownT376.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT376.TabIndex = 556
        Me.NumericUpDownT376.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT376, "08.28")
        '
        'NumericUpDownT375
        '
        Me.NumericUpDownT375.AccessibleDescription = ""
        Me.NumericUpDownT375.AccessibleName = ""
        Me.NumericUpDownT375.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT375.DecimalPlaces = 1
        Me.NumericUpDownT375.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT375.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT375.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT375.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT375.ItemsCP = Nothing
        Me.NumericUpDownT375.Livello = 2
        Me.NumericUpDownT375.Location = New System.Drawing.Point(676, 61)
        Me.NumericUpDownT375.Maximum = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.NumericUpDownT375.Minimum = New Decimal(New Integer() {99, 0, 0, -2147418112})
        Me.NumericUpDownT375.myB = 0
        Me.NumericUpDownT375.myDimValue = 1S
        Me.NumericUpDownT375.myEnabled = True
        Me.NumericUpDownT375.myOffset = 0
        Me.NumericUpDownT375.myP = 0
        Me.NumericUpDownT375.Name = "NumericUpDownT375"
        Me.NumericUpDownT375.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT375.TabIndex = 554
        Me.NumericUpDownT375.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT375, "08.27")
        '
        'NumericUpDownT373
        '
        Me.NumericUpDownT373.AccessibleDescription = ""
        Me.NumericUpDownT373.AccessibleName = ""
        Me.NumericUpDownT373.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT373.DecimalPlaces = 1
        Me.NumericUpDownT373.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT373.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT373.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT373.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT373.ItemsCP = Nothing
        Me.NumericUpDownT373.Livello = 2
        Me.NumericUpDownT373.Location = New System.Drawing.Point(676, 130)
        Me.NumericUpDownT373.Maximum = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.NumericUpDownT373.Minimum = New Decimal(New Integer() {99, 0, 0, -2147418112})
        Me.NumericUpDownT373.myB = 0
        Me.NumericUpDownT373.myDimValue = 1S
        Me.NumericUpDownT373.myEnabled = True
        Me.NumericUpDownT373.myOffset = 0
        Me.NumericUpDownT373.myP = 0
        Me.NumericUpDownT373.Name = "NumericUpDownT373"
        Me.NumericUpDownT373.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT373.TabIndex = 550
        Me.NumericUpDownT373.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT373, "08.25")
        '
        'NumericUpDownT374
        '
        Me.NumericUpDownT374.AccessibleDescription = ""
        Me.NumericUpDownT374.AccessibleName = ""
        Me.NumericUpDownT374.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT374.DecimalPlaces = 1
        Me.NumericUpDownT374.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT374.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT374.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT374.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT374.ItemsCP = Nothing
        Me.NumericUpDownT374.Livello = 2
        Me.NumericUpDownT374.Location = New System.Drawing.Point(676, 107)
        Me.NumericUpDownT374.Maximum = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.NumericUpDownT374.Minimum = New Decimal(New Integer() {99, 0, 0, -2147418112})
        Me.NumericUpDownT374.myB = 0
        Me.NumericUpDownT374.myDimValue = 1S
        Me.NumericUpDownT374.myEnabled = True
        Me.NumericUpDownT374.myOffset = 0
        Me.NumericUpDownT374.myP = 0
        Me.NumericUpDownT374.Name = "NumericUpDownT374"
        Me.NumericUpDownT374.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT374.TabIndex = 548
        Me.NumericUpDownT374.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT374, "08.24")
        '
        'NumericUpDownT321
        '
        Me.NumericUpDownT321.AccessibleDescription = ""
        Me.NumericUpDownT321.AccessibleName = ""
        Me.NumericUpDownT321.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT321.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT321.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT321.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT321.ItemsCP = Nothing
        Me.NumericUpDownT321.Livello = 2
        Me.NumericUpDownT321.Location = New System.Drawing.Point(1051, 314)
        Me.NumericUpDownT321.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDownT321.myB = 0
        Me.NumericUpDownT321.myDimValue = 2S
        Me.NumericUpDownT321.myEnabled = True
        Me.NumericUpDownT321.myOffset = 0
        Me.NumericUpDownT321.myP = 0
        Me.NumericUpDownT321.Name = "NumericUpDownT321"
        Me.NumericUpDownT321.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT321.TabIndex = 546
        Me.NumericUpDownT321.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT321, "08.23")
        Me.NumericUpDownT321.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownT311
        '
        Me.NumericUpDownT311.AccessibleDescription = ""
        Me.NumericUpDownT311.AccessibleName = ""
        Me.NumericUpDownT311.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT311.DecimalPlaces = 1
        Me.NumericUpDownT311.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT311.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT311.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT311.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT311.ItemsCP = Nothing
        Me.NumericUpDownT311.Livello = 2
        Me.NumericUpDownT311.Location = New System.Drawing.Point(676, 38)
        Me.NumericUpDownT311.Maximum = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.NumericUpDownT311.Minimum = New Decimal(New Integer() {99, 0, 0, -2147418112})
        Me.NumericUpDownT311.myB = 0
        Me.NumericUpDownT311.myDimValue = 1S
        Me.NumericUpDownT311.myEnabled = True
        Me.NumericUpDownT311.myOffset = 0
        Me.NumericUpDownT311.myP = 0
        Me.NumericUpDownT311.Name = "NumericUpDownT311"
        Me.NumericUpDownT311.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT311.TabIndex = 544
        Me.NumericUpDownT311.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT311, "08.22")
        '
        'NumericUpDownT310
        '
        Me.NumericUpDownT310.AccessibleDescription = ""
        Me.NumericUpDownT310.AccessibleName = ""
        Me.NumericUpDownT310.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT310.DecimalPlaces = 1
        Me.NumericUpDownT310.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT310.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT310.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT310.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT310.ItemsCP = Nothing
        Me.NumericUpDownT310.Livello = 2
        Me.NumericUpDownT310.Location = New System.Drawing.Point(676, 15)
        Me.NumericUpDownT310.Maximum = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.NumericUpDownT310.Minimum = New Decimal(New Integer() {99, 0, 0, -2147418112})
        Me.NumericUpDownT310.myB = 0
        Me.NumericUpDownT310.myDimValue = 1S
        Me.NumericUpDownT310.myEnabled = True
        Me.NumericUpDownT310.myOffset = 0
        Me.NumericUpDownT310.myP = 0
        Me.NumericUpDownT310.Name = "NumericUpDownT310"
        Me.NumericUpDownT310.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT310.TabIndex = 542
        Me.NumericUpDownT310.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT310, "08.21")
        '
        'NumericUpDownT371
        '
        Me.NumericUpDownT371.AccessibleDescription = ""
        Me.NumericUpDownT371.AccessibleName = ""
        Me.NumericUpDownT371.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT371.DecimalPlaces = 1
        Me.NumericUpDownT371.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT371.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT371.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT371.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT371.ItemsCP = Nothing
        Me.NumericUpDownT371.Livello = 2
        Me.NumericUpDownT371.Location = New System.Drawing.Point(676, 314)
        Me.NumericUpDownT371.Maximum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.NumericUpDownT371.myB = 0
        Me.NumericUpDownT371.myDimValue = 1S
        Me.NumericUpDownT371.myEnabled = True
        Me.NumericUpDownT371.myOffset = 0
        Me.NumericUpDownT371.myP = 0
        Me.NumericUpDownT371.Name = "NumericUpDownT371"
        Me.NumericUpDownT371.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT371.TabIndex = 540
        Me.NumericUpDownT371.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT371, "08.34")
        Me.NumericUpDownT371.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NumericUpDownT370
        '
        Me.NumericUpDownT370.AccessibleDescription = ""
        Me.NumericUpDownT370.AccessibleName = ""
        Me.NumericUpDownT370.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT370.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT370.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT370.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT370.ItemsCP = Nothing
        Me.NumericUpDownT370.Livello = 2
        Me.NumericUpDownT370.Location = New System.Drawing.Point(676, 291)
        Me.NumericUpDownT370.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownT370.myB = 0
        Me.NumericUpDownT370.myDimValue = 2S
        Me.NumericUpDownT370.myEnabled = True
        Me.NumericUpDownT370.myOffset = 0
        Me.NumericUpDownT370.myP = 0
        Me.NumericUpDownT370.Name = "NumericUpDownT370"
        Me.NumericUpDownT370.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT370.TabIndex = 538
        Me.NumericUpDownT370.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT370, "08.33")
        Me.NumericUpDownT370.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDownT369
        '
        Me.NumericUpDownT369.AccessibleDescription = ""
        Me.NumericUpDownT369.AccessibleName = ""
        Me.NumericUpDownT369.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT369.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT369.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT369.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT369.ItemsCP = Nothing
        Me.NumericUpDownT369.Livello = 2
        Me.NumericUpDownT369.Location = New System.Drawing.Point(676, 268)
        Me.NumericUpDownT369.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownT369.myB = 0
        Me.NumericUpDownT369.myDimValue = 2S
        Me.NumericUpDownT369.myEnabled = True
        Me.NumericUpDownT369.myOffset = 0
        Me.NumericUpDownT369.myP = 0
        Me.NumericUpDownT369.Name = "NumericUpDownT369"
        Me.NumericUpDownT369.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT369.TabIndex = 536
        Me.NumericUpDownT369.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT369, "08.32")
        Me.NumericUpDownT369.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDownT166
        '
        Me.NumericUpDownT166.AccessibleDescription = ""
        Me.NumericUpDownT166.AccessibleName = ""
        Me.NumericUpDownT166.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT166.DecimalPlaces = 1
        Me.NumericUpDownT166.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT166.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT166.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT166.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT166.ItemsCP = Nothing
        Me.NumericUpDownT166.Livello = 1
        Me.NumericUpDownT166.Location = New System.Drawing.Point(301, 15)
        Me.NumericUpDownT166.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDownT166.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDownT166.myB = 0
        Me.NumericUpDownT166.myDimValue = 2S
        Me.NumericUpDownT166.myEnabled = True
        Me.NumericUpDownT166.myOffset = 0
        Me.NumericUpDownT166.myP = 0
        Me.NumericUpDownT166.Name = "NumericUpDownT166"
        Me.NumericUpDownT166.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT166.TabIndex = 381
        Me.NumericUpDownT166.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT166, "08.01")
        '
        'NumericUpDownT261
        '
        Me.NumericUpDownT261.AccessibleDescription = ""
        Me.NumericUpDownT261.AccessibleName = ""
        Me.NumericUpDownT261.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT261.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT261.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT261.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT261.ItemsCP = Nothing
        Me.NumericUpDownT261.Livello = 2
        Me.NumericUpDownT261.Location = New System.Drawing.Point(301, 84)
        Me.NumericUpDownT261.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDownT261.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.NumericUpDownT261.myB = 0
        Me.NumericUpDownT261.myDimValue = 2S
        Me.NumericUpDownT261.myEnabled = True
        Me.NumericUpDownT261.myOffset = 0
        Me.NumericUpDownT261.myP = 0
        Me.NumericUpDownT261.Name = "NumericUpDownT261"
        Me.NumericUpDownT261.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT261.TabIndex = 388
        Me.NumericUpDownT261.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT261, "08.04")
        '
        'NumericUpDownT368
        '
        Me.NumericUpDownT368.AccessibleDescription = ""
        Me.NumericUpDownT368.AccessibleName = ""
        Me.NumericUpDownT368.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT368.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT368.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT368.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT368.ItemsCP = Nothing
        Me.NumericUpDownT368.Livello = 2
        Me.NumericUpDownT368.Location = New System.Drawing.Point(676, 245)
        Me.NumericUpDownT368.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownT368.myB = 0
        Me.NumericUpDownT368.myDimValue = 2S
        Me.NumericUpDownT368.myEnabled = True
        Me.NumericUpDownT368.myOffset = 0
        Me.NumericUpDownT368.myP = 0
        Me.NumericUpDownT368.Name = "NumericUpDownT368"
        Me.NumericUpDownT368.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT368.TabIndex = 534
        Me.NumericUpDownT368.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT368, "08.31")
        Me.NumericUpDownT368.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDownT260
        '
        Me.NumericUpDownT260.AccessibleDescription = ""
        Me.NumericUpDownT260.AccessibleName = ""
        Me.NumericUpDownT260.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT260.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT260.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT260.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT260.ItemsCP = Nothing
        Me.NumericUpDownT260.Livello = 2
        Me.NumericUpDownT260.Location = New System.Drawing.Point(301, 107)
        Me.NumericUpDownT260.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDownT260.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.NumericUpDownT260.myB = 0
        Me.NumericUpDownT260.myDimValue = 2S
        Me.NumericUpDownT260.myEnabled = True
        Me.NumericUpDownT260.myOffset = 0
        Me.NumericUpDownT260.myP = 0
        Me.NumericUpDownT260.Name = "NumericUpDownT260"
        Me.NumericUpDownT260.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT260.TabIndex = 389
        Me.NumericUpDownT260.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT260, "08.05")
        Me.NumericUpDownT260.Value = New Decimal(New Integer() {9990, 0, 0, 0})
        '
        'NumericUpDownT367
        '
        Me.NumericUpDownT367.AccessibleDescription = ""
        Me.NumericUpDownT367.AccessibleName = ""
        Me.NumericUpDownT367.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT367.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT367.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT367.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT367.ItemsCP = Nothing
        Me.NumericUpDownT367.Livello = 2
        Me.NumericUpDownT367.Location = New System.Drawing.Point(1051, 199)
        Me.NumericUpDownT367.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDownT367.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT367.myB = 0
        Me.NumericUpDownT367.myDimValue = 2S
        Me.NumericUpDownT367.myEnabled = True
        Me.NumericUpDownT367.myOffset = 0
        Me.NumericUpDownT367.myP = 0
        Me.NumericUpDownT367.Name = "NumericUpDownT367"
        Me.NumericUpDownT367.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT367.TabIndex = 532
        Me.NumericUpDownT367.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT367, "08.30")
        Me.NumericUpDownT367.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownT158
        '
        Me.NumericUpDownT158.AccessibleDescription = ""
        Me.NumericUpDownT158.AccessibleName = ""
        Me.NumericUpDownT158.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT158.DecimalPlaces = 1
        Me.NumericUpDownT158.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT158.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT158.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT158.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT158.ItemsCP = Nothing
        Me.NumericUpDownT158.Livello = 1
        Me.NumericUpDownT158.Location = New System.Drawing.Point(301, 38)
        Me.NumericUpDownT158.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDownT158.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDownT158.myB = 0
        Me.NumericUpDownT158.myDimValue = 2S
        Me.NumericUpDownT158.myEnabled = True
        Me.NumericUpDownT158.myOffset = 0
        Me.NumericUpDownT158.myP = 0
        Me.NumericUpDownT158.Name = "NumericUpDownT158"
        Me.NumericUpDownT158.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT158.TabIndex = 394
        Me.NumericUpDownT158.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT158, "08.02")
        Me.NumericUpDownT158.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'NumericUpDownT242
        '
        Me.NumericUpDownT242.AccessibleDescription = ""
        Me.NumericUpDownT242.AccessibleName = ""
        Me.NumericUpDownT242.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT242.DecimalPlaces = 1
        Me.NumericUpDownT242.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT242.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT242.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT242.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT242.ItemsCP = Nothing
        Me.NumericUpDownT242.Livello = 1
        Me.NumericUpDownT242.Location = New System.Drawing.Point(301, 61)
        Me.NumericUpDownT242.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT242.Minimum = New Decimal(New Integer() {2, 0, 0, -2147483648})
        Me.NumericUpDownT242.myB = 0
        Me.NumericUpDownT242.myDimValue = 1S
        Me.NumericUpDownT242.myEnabled = True
        Me.NumericUpDownT242.myOffset = 0
        Me.NumericUpDownT242.myP = 0
        Me.NumericUpDownT242.Name = "NumericUpDownT242"
        Me.NumericUpDownT242.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT242.TabIndex = 502
        Me.NumericUpDownT242.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT242, "08.03")
        '
        'NumericUpDownT249
        '
        Me.NumericUpDownT249.AccessibleDescription = ""
        Me.NumericUpDownT249.AccessibleName = ""
        Me.NumericUpDownT249.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT249.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT249.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT249.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT249.ItemsCP = Nothing
        Me.NumericUpDownT249.Livello = 2
        Me.NumericUpDownT249.Location = New System.Drawing.Point(301, 130)
        Me.NumericUpDownT249.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericUpDownT249.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.NumericUpDownT249.myB = 0
        Me.NumericUpDownT249.myDimValue = 2S
        Me.NumericUpDownT249.myEnabled = True
        Me.NumericUpDownT249.myOffset = 0
        Me.NumericUpDownT249.myP = 0
        Me.NumericUpDownT249.Name = "NumericUpDownT249"
        Me.NumericUpDownT249.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT249.TabIndex = 504
        Me.NumericUpDownT249.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT249, "08.06")
        '
        'NumericUpDownT250
        '
        Me.NumericUpDownT250.AccessibleDescription = ""
        Me.NumericUpDownT250.AccessibleName = ""
        Me.NumericUpDownT250.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT250.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT250.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT250.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT250.ItemsCP = Nothing
        Me.NumericUpDownT250.Livello = 2
        Me.NumericUpDownT250.Location = New System.Drawing.Point(301, 153)
        Me.NumericUpDownT250.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDownT250.Minimum = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.NumericUpDownT250.myB = 0
        Me.NumericUpDownT250.myDimValue = 1S
        Me.NumericUpDownT250.myEnabled = True
        Me.NumericUpDownT250.myOffset = 0
        Me.NumericUpDownT250.myP = 0
        Me.NumericUpDownT250.Name = "NumericUpDownT250"
        Me.NumericUpDownT250.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT250.TabIndex = 506
        Me.NumericUpDownT250.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT250, "08.07")
        '
        'NumericUpDownT251
        '
        Me.NumericUpDownT251.AccessibleDescription = ""
        Me.NumericUpDownT251.AccessibleName = ""
        Me.NumericUpDownT251.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT251.DecimalPlaces = 1
        Me.NumericUpDownT251.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT251.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT251.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT251.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT251.ItemsCP = Nothing
        Me.NumericUpDownT251.Livello = 2
        Me.NumericUpDownT251.Location = New System.Drawing.Point(301, 176)
        Me.NumericUpDownT251.Maximum = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.NumericUpDownT251.Minimum = New Decimal(New Integer() {99, 0, 0, -2147418112})
        Me.NumericUpDownT251.myB = 0
        Me.NumericUpDownT251.myDimValue = 1S
        Me.NumericUpDownT251.myEnabled = True
        Me.NumericUpDownT251.myOffset = 0
        Me.NumericUpDownT251.myP = 0
        Me.NumericUpDownT251.Name = "NumericUpDownT251"
        Me.NumericUpDownT251.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT251.TabIndex = 508
        Me.NumericUpDownT251.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT251, "08.08")
        '
        'NumericUpDownT252
        '
        Me.NumericUpDownT252.AccessibleDescription = ""
        Me.NumericUpDownT252.AccessibleName = ""
        Me.NumericUpDownT252.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT252.DecimalPlaces = 1
        Me.NumericUpDownT252.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT252.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT252.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT252.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT252.ItemsCP = Nothing
        Me.NumericUpDownT252.Livello = 2
        Me.NumericUpDownT252.Location = New System.Drawing.Point(301, 199)
        Me.NumericUpDownT252.Maximum = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.NumericUpDownT252.Minimum = New Decimal(New Integer() {99, 0, 0, -2147418112})
        Me.NumericUpDownT252.myB = 0
        Me.NumericUpDownT252.myDimValue = 1S
        Me.NumericUpDownT252.myEnabled = True
        Me.NumericUpDownT252.myOffset = 0
        Me.NumericUpDownT252.myP = 0
        Me.NumericUpDownT252.Name = "NumericUpDownT252"
        Me.NumericUpDownT252.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT252.TabIndex = 510
        Me.NumericUpDownT252.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT252, "08.09")
        '
        'NumericUpDownT253
        '
        Me.NumericUpDownT253.AccessibleDescription = ""
        Me.NumericUpDownT253.AccessibleName = ""
        Me.NumericUpDownT253.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT253.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT253.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT253.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT253.ItemsCP = Nothing
        Me.NumericUpDownT253.Livello = 2
        Me.NumericUpDownT253.Location = New System.Drawing.Point(301, 222)
        Me.NumericUpDownT253.myB = 0
        Me.NumericUpDownT253.myDimValue = 1S
        Me.NumericUpDownT253.myEnabled = True
        Me.NumericUpDownT253.myOffset = 0
        Me.NumericUpDownT253.myP = 0
        Me.NumericUpDownT253.Name = "NumericUpDownT253"
        Me.NumericUpDownT253.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT253.TabIndex = 512
        Me.NumericUpDownT253.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT253, "08.10")
        '
        'NumericUpDownT254
        '
        Me.NumericUpDownT254.AccessibleDescription = ""
        Me.NumericUpDownT254.AccessibleName = ""
        Me.NumericUpDownT254.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT254.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT254.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT254.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT254.ItemsCP = Nothing
        Me.NumericUpDownT254.Livello = 2
        Me.NumericUpDownT254.Location = New System.Drawing.Point(301, 245)
        Me.NumericUpDownT254.myB = 0
        Me.NumericUpDownT254.myDimValue = 1S
        Me.NumericUpDownT254.myEnabled = True
        Me.NumericUpDownT254.myOffset = 0
        Me.NumericUpDownT254.myP = 0
        Me.NumericUpDownT254.Name = "NumericUpDownT254"
        Me.NumericUpDownT254.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT254.TabIndex = 514
        Me.NumericUpDownT254.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT254, "08.11")
        Me.NumericUpDownT254.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'TP_Conf_Cascata
        '
        Me.TP_Conf_Cascata.AccessibleDescription = ""
        Me.TP_Conf_Cascata.BackColor = System.Drawing.Color.Lavender
        Me.TP_Conf_Cascata.Controls.Add(Me.Panel5)
        Me.TP_Conf_Cascata.Controls.Add(Me.Label648)
        Me.TP_Conf_Cascata.Controls.Add(Me.Label647)
        Me.TP_Conf_Cascata.Controls.Add(Me.Label639)
        Me.TP_Conf_Cascata.Controls.Add(Me.Label640)
        Me.TP_Conf_Cascata.Controls.Add(Me.Label637)
        Me.TP_Conf_Cascata.Controls.Add(Me.Label638)
        Me.TP_Conf_Cascata.Controls.Add(Me.Label634)
        Me.TP_Conf_Cascata.Controls.Add(Me.Label632)
        Me.TP_Conf_Cascata.Controls.Add(Me.Label631)
    End Sub

End Class
