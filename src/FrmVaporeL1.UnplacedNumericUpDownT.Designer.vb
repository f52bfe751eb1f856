Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart49()

        '
        'Label192
        '
        Me.Label192.Location = New System.Drawing.Point(15, 221)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(294, 13)
        Me.Label192.TabIndex = 1126
        Me.Label192.Text = "---"
        Me.ToolTipPar.SetToolTip(Me.Label192, "12.08")
        '
        'Label194
        '
        Me.Label194.AutoEllipsis = True
        Me.Label194.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.Location = New System.Drawing.Point(15, 197)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(294, 13)
        Me.Label194.TabIndex = 1125
        Me.Label194.Text = "---"
        Me.ToolTipPar.SetToolTip(Me.Label194, "12.07")
        '
        'NumericUpDownT47
        '
        Me.NumericUpDownT47.AccessibleDescription = "1"
        Me.NumericUpDownT47.AccessibleName = "0"
        Me.NumericUpDownT47.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT47.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT47.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT47.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT47.ItemsCP = New String() {"0=OFF", "1=ON"}
        Me.NumericUpDownT47.Livello = 2
        Me.NumericUpDownT47.Location = New System.Drawing.Point(1000, 141)
        Me.NumericUpDownT47.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT47.myB = 0
        Me.NumericUpDownT47.myDimValue = 1
        Me.NumericUpDownT47.myEnabled = True
        Me.NumericUpDownT47.myOffset = 0
        Me.NumericUpDownT47.myP = 0
        Me.NumericUpDownT47.Name = "NumericUpDownT47"
        Me.NumericUpDownT47.Size = New System.Drawing.Size(90, 21)
        Me.NumericUpDownT47.TabIndex = 926
        Me.NumericUpDownT47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT47, "15.01")
        '
        'NumericUpDownT48
        '
        Me.NumericUpDownT48.AccessibleDescription = "1"
        Me.NumericUpDownT48.AccessibleName = "0"
        Me.NumericUpDownT48.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT48.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT48.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT48.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT48.ItemsCP = New String() {"0=OFF", "1=ON"}
        Me.NumericUpDownT48.Livello = 2
        Me.NumericUpDownT48.Location = New System.Drawing.Point(1000, 117)
        Me.NumericUpDownT48.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT48.myB = 0
        Me.NumericUpDownT48.myDimValue = 1
        Me.NumericUpDownT48.myEnabled = True
        Me.NumericUpDownT48.myOffset = 0
        Me.NumericUpDownT48.myP = 0
        Me.NumericUpDownT48.Name = "NumericUpDownT48"
        Me.NumericUpDownT48.Size = New System.Drawing.Size(90, 21)
        Me.NumericUpDownT48.TabIndex = 924
        Me.NumericUpDownT48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT48, "15.01")
        '
        'NumericUpDownT49
        '
        Me.NumericUpDownT49.AccessibleDescription = "1"
        Me.NumericUpDownT49.AccessibleName = "0"
        Me.NumericUpDownT49.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT49.DecimalPlaces = 1
        Me.NumericUpDownT49.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT49.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT49.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT49.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT49.ItemsCP = New String(-1) {}
        Me.NumericUpDownT49.Livello = 2
        Me.NumericUpDownT49.Location = New System.Drawing.Point(1000, 93)
        Me.NumericUpDownT49.myB = 0
        Me.NumericUpDownT49.myDimValue = 1
        Me.NumericUpDownT49.myEnabled = True
        Me.NumericUpDownT49.myOffset = 0
        Me.NumericUpDownT49.myP = 0
        Me.NumericUpDownT49.Name = "NumericUpDownT49"
        Me.NumericUpDownT49.Size = New System.Drawing.Size(90, 21)
        Me.NumericUpDownT49.TabIndex = 922
        Me.NumericUpDownT49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT49, "15.01")
        '
        'NumericUpDownT50
        '
        Me.NumericUpDownT50.AccessibleDescription = "1"
        Me.NumericUpDownT50.AccessibleName = "0"
        Me.NumericUpDownT50.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT50.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT50.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT50.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT50.ItemsCP = New String() {"0=OFF", "1=ON"}
        Me.NumericUpDownT50.Livello = 2
        Me.NumericUpDownT50.Location = New System.Drawing.Point(1000, 69)
        Me.NumericUpDownT50.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT50.myB = 0
        Me.NumericUpDownT50.myDimValue = 1
        Me.NumericUpDownT50.myEnabled = True
        Me.NumericUpDownT50.myOffset = 0
        Me.NumericUpDownT50.myP = 0
        Me.NumericUpDownT50.Name = "NumericUpDownT50"
        Me.NumericUpDownT50.Size = New System.Drawing.Size(90, 21)
        Me.NumericUpDownT50.TabIndex = 920
        Me.NumericUpDownT50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT50, "15.01")
        '
        'NumericUpDownT51
        '
        Me.NumericUpDownT51.AccessibleDescription = "1"
        Me.NumericUpDownT51.AccessibleName = "0"
        Me.NumericUpDownT51.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT51.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT51.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT51.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT51.ItemsCP = New String() {"0=OFF", "1=ON"}
        Me.NumericUpDownT51.Livello = 2
        Me.NumericUpDownT51.Location = New System.Drawing.Point(1000, 45)
        Me.NumericUpDownT51.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT51.myB = 0
        Me.NumericUpDownT51.myDimValue = 1
        Me.NumericUpDownT51.myEnabled = True
        Me.NumericUpDownT51.myOffset = 0
        Me.NumericUpDownT51.myP = 0
        Me.NumericUpDownT51.Name = "NumericUpDownT51"
        Me.NumericUpDownT51.Size = New System.Drawing.Size(90, 21)
        Me.NumericUpDownT51.TabIndex = 918
        Me.NumericUpDownT51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT51, "15.01")
        '
        'NumericUpDownT52
        '
        Me.NumericUpDownT52.AccessibleDescription = "1"
        Me.NumericUpDownT52.AccessibleName = "0"
        Me.NumericUpDownT52.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT52.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT52.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT52.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT52.ItemsCP = New String() {"0=OFF", "1=ON"}
        Me.NumericUpDownT52.Livello = 2
        Me.NumericUpDownT52.Location = New System.Drawing.Point(439, 453)
        Me.NumericUpDownT52.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT52.myB = 0
        Me.NumericUpDownT52.myDimValue = 1
        Me.NumericUpDownT52.myEnabled = True
        Me.NumericUpDownT52.myOffset = 0
        Me.NumericUpDownT52.myP = 0
        Me.NumericUpDownT52.Name = "NumericUpDownT52"
        Me.NumericUpDownT52.Size = New System.Drawing.Size(90, 21)
        Me.NumericUpDownT52.TabIndex = 916
        Me.NumericUpDownT52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT52, "15.01")
        '
        'NumericUpDownT53
        '
        Me.NumericUpDownT53.AccessibleDescription = "1"
        Me.NumericUpDownT53.AccessibleName = "0"
        Me.NumericUpDownT53.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT53.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT53.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT53.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT53.ItemsCP = New String() {"0=OFF", "1=ON"}
        Me.NumericUpDownT53.Livello = 2
        Me.NumericUpDownT53.Location = New System.Drawing.Point(439, 429)
        Me.NumericUpDownT53.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT53.myB = 0
        Me.NumericUpDownT53.myDimValue = 1
        Me.NumericUpDownT53.myEnabled = True
        Me.NumericUpDownT53.myOffset = 0
        Me.NumericUpDownT53.myP = 0
        Me.NumericUpDownT53.Name = "NumericUpDownT53"
        Me.NumericUpDownT53.Size = New System.Drawing.Size(90, 21)
        Me.NumericUpDownT53.TabIndex = 914
        Me.NumericUpDownT53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT53, "15.01")
        '
        'NumericUpDownT54
        '
        Me.NumericUpDownT54.AccessibleDescription = "1"
        Me.NumericUpDownT54.AccessibleName = "0"
        Me.NumericUpDownT54.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT54.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT54.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT54.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT54.ItemsCP = New String() {"0=OFF", "1=ON"}
        Me.NumericUpDownT54.Livello = 2
        Me.NumericUpDownT54.Location = New System.Drawing.Point(439, 405)
        Me.NumericUpDownT54.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT54.myB = 0
        Me.NumericUpDownT54.myDimValue = 1
        Me.NumericUpDownT54.myEnabled = True
        Me.NumericUpDownT54.myOffset = 0
        Me.NumericUpDownT54.myP = 0
        Me.NumericUpDownT54.Name = "NumericUpDownT54"
        Me.NumericUpDownT54.Size = New System.Drawing.Size(90, 21)
        Me.NumericUpDownT54.TabIndex = 912
        Me.NumericUpDownT54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT54, "15.01")
        '
        'NumericUpDownT55
        '
        Me.NumericUpDownT55.AccessibleDescription = "1"
        Me.NumericUpDownT55.AccessibleName = "0"
        Me.NumericUpDownT55.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT55.DecimalPlaces = 1
        Me.NumericUpDownT55.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT55.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT55.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT55.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT55.ItemsCP = New String(-1) {}
        Me.NumericUpDownT55.Livello = 2
        Me.NumericUpDownT55.Location = New System.Drawing.Point(438, 381)
        Me.NumericUpDownT55.myB = 0
        Me.NumericUpDownT55.myDimValue = 1
        Me.NumericUpDownT55.myEnabled = True
        Me.NumericUpDownT55.myOffset = 0
        Me.NumericUpDownT55.myP = 0
        Me.NumericUpDownT55.Name = "NumericUpDownT55"
        Me.NumericUpDownT55.Size = New System.Drawing.Size(90, 21)
        Me.NumericUpDownT55.TabIndex = 910
        Me.NumericUpDownT55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT55, "15.01")
        '
        'NumericUpDownT56
        '
        Me.NumericUpDownT56.AccessibleDescription = "1"
        Me.NumericUpDownT56.AccessibleName = "0"
        Me.NumericUpDownT56.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT56.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT56.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT56.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT56.ItemsCP = New String() {"0=OFF", "1=ON"}
        Me.NumericUpDownT56.Livello = 2
        Me.NumericUpDownT56.Location = New System.Drawing.Point(438, 357)
        Me.NumericUpDownT56.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT56.myB = 0
        Me.NumericUpDownT56.myDimValue = 1
        Me.NumericUpDownT56.myEnabled = True
        Me.NumericUpDownT56.myOffset = 0
        Me.NumericUpDownT56.myP = 0
        Me.NumericUpDownT56.Name = "NumericUpDownT56"
        Me.NumericUpDownT56.Size = New System.Drawing.Size(90, 21)
        Me.NumericUpDownT56.TabIndex = 908
        Me.NumericUpDownT56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT56, "15.01")
        '
        'NumericUpDownT57
        '
        Me.NumericUpDownT57.AccessibleDescription = "1"
        Me.NumericUpDownT57.AccessibleName = "0"
        Me.NumericUpDownT57.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT57.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT57.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT57.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT57.ItemsCP = New String() {"0=OFF", "1=ON"}
        Me.NumericUpDownT57.Livello = 2
        Me.NumericUpDownT57.Location = New System.Drawing.Point(438, 333)
        Me.NumericUpDownT57.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT57.myB = 0
        Me.NumericUpDownT57.myDimValue = 1
        Me.NumericUpDownT57.myEnabled = True
        Me.NumericUpDownT57.myOffset = 0
        Me.NumericUpDownT57.myP = 0
        Me.NumericUpDownT57.Name = "NumericUpDownT57"
        Me.NumericUpDownT57.Size = New System.Drawing.Size(90, 21)
        Me.NumericUpDownT57.TabIndex = 906
        Me.NumericUpDownT57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT57, "15.01")
        '
        'NumericUpDownT58
        '
        Me.NumericUpDownT58.AccessibleDescription = "1"
        Me.NumericUpDownT58.AccessibleName = "0"
        Me.NumericUpDownT58.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT58.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT58.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT58.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT58.ItemsCP = New String() {"0=OFF", "1=ON"}
        Me.NumericUpDownT58.Livello = 2
        Me.NumericUpDownT58.Location = New System.Drawing.Point(438, 309)
        Me.NumericUpDownT58.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT58.myB = 0
        Me.NumericUpDownT58.myDimValue = 1
        Me.NumericUpDownT58.myEnabled = True
        Me.NumericUpDownT58.myOffset = 0
        Me.NumericUpDownT58.myP = 0
        Me.NumericUpDownT58.Name = "NumericUpDownT58"
        Me.NumericUpDownT58.Size = New System.Drawing.Size(90, 21)
        Me.NumericUpDownT58.TabIndex = 904
        Me.NumericUpDownT58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT58, "15.01")
        '
        'NumericUpDownT59
        '
        Me.NumericUpDownT59.AccessibleDescription = "1"
        Me.NumericUpDownT59.AccessibleName = "0"
        Me.NumericUpDownT59.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT59.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT59.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT59.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT59.ItemsCP = New String() {"0=OFF", "1=ON"}
        Me.NumericUpDownT59.Livello = 2
        Me.NumericUpDownT59.Location = New System.Drawing.Point(438, 285)
        Me.NumericUpDownT59.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT59.myB = 0
        Me.NumericUpDownT59.myDimValue = 1
        Me.NumericUpDownT59.myEnabled = True
        Me.NumericUpDownT59.myOffset = 0
        Me.NumericUpDownT59.myP = 0
        Me.NumericUpDownT59.Name = "NumericUpDownT59"
        Me.NumericUpDownT59.Size = New System.Drawing.Size(90, 21)
        Me.NumericUpDownT59.TabIndex = 902
        Me.NumericUpDownT59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT59, "15.01")
        '
        'NumericUpDownT60
        '
        Me.NumericUpDownT60.AccessibleDescription = "1"
        Me.NumericUpDownT60.AccessibleName = "0"
        Me.NumericUpDownT60.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT60.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT60.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT60.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT60.ItemsCP = New String() {"0=OFF", "1=ON"}
        Me.NumericUpDownT60.Livello = 2
        Me.NumericUpDownT60.Location = New System.Drawing.Point(438, 261)
        Me.NumericUpDownT60.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT60.myB = 0
        Me.NumericUpDownT60.myDimValue = 1
        Me.NumericUpDownT60.myEnabled = True
        Me.NumericUpDownT60.myOffset = 0
        Me.NumericUpDownT60.myP = 0
        Me.NumericUpDownT60.Name = "NumericUpDownT60"
        Me.NumericUpDownT60.Size = New System.Drawing.Size(90, 21)
        Me.NumericUpDownT60.TabIndex = 900
        Me.NumericUpDownT60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT60, "15.01")
        '
        'NumericUpDownT61
        '
        Me.NumericUpDownT61.AccessibleDescription = "1"
        Me.NumericUpDownT61.AccessibleName = "0"
        Me.NumericUpDownT61.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT61.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT61.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT61.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT61.ItemsCP = New String() {"0=OFF", "1=ON"}
        Me.NumericUpDownT61.Livello = 2
        Me.NumericUpDownT61.Location = New System.Drawing.Point(438, 237)
        Me.NumericUpDownT61.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT61.myB = 0
        Me.NumericUpDownT61.myDimValue = 1
        Me.NumericUpDownT61.myEnabled = True
        Me.NumericUpDownT61.myOffset = 0
        Me.NumericUpDownT61.myP = 0
        Me.NumericUpDownT61.Name = "NumericUpDownT61"
        Me.NumericUpDownT61.Size = New System.Drawing.Size(90, 21)
        Me.NumericUpDownT61.TabIndex = 898
        Me.NumericUpDownT61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT61, "15.01")
        '
        'NumericUpDownT62
        '
        Me.NumericUpDownT62.AccessibleDescription = "1"
        Me.NumericUpDownT62.AccessibleName = "0"
        Me.NumericUpDownT62.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT62.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT62.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT62.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT62.ItemsCP = New String() {"0=OFF", "1=ON"}
        Me.NumericUpDownT62.Livello = 2
        Me.NumericUpDownT62.Location = New System.Drawing.Point(438, 189)
        Me.NumericUpDownT62.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT62.myB = 0
        Me.NumericUpDownT62.myDimValue = 1
        Me.NumericUpDownT62.myEnabled = True
        Me.NumericUpDownT62.myOffset = 0
        Me.NumericUpDownT62.myP = 0
        Me.NumericUpDownT62.Name = "NumericUpDownT62"
        Me.NumericUpDownT62.Size = New System.Drawing.Size(90, 21)
        Me.NumericUpDownT62.TabIndex = 896
        Me.NumericUpDownT62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT62, "15.01")
        '
        'NumericUpDownT63
        '
        Me.NumericUpDownT63.AccessibleDescription = "1"
        Me.NumericUpDownT63.AccessibleName = "0"
        Me.NumericUpDownT63.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT63.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT63.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT63.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT63.ItemsCP = New String() {"0=OFF", "1=ON"}
        Me.NumericUpDownT63.Livello = 2
        Me.NumericUpDownT63.Location = New System.Drawing.Point(438, 213)
        Me.NumericUpDownT63.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT63.myB = 0
        Me.NumericUpDownT63.myDimValue = 1
        Me.NumericUpDownT63.myEnabled = True
        Me.NumericUpDownT63.myOffset = 0
        Me.NumericUpDownT63.myP = 0
        Me.NumericUpDownT63.Name = "NumericUpDownT63"
        Me.NumericUpDownT63.Size = New System.Drawing.Size(90, 21)
        Me.NumericUpDownT63.TabIndex = 894
        Me.NumericUpDownT63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT63, "15.01")
        '
        'NumericUpDownT64
        '
        Me.NumericUpDownT64.AccessibleDescription = "1"
        Me.NumericUpDownT64.AccessibleName = "0"
        Me.NumericUpDownT64.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT64.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT64.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT64.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT64.ItemsCP = New String() {"0=OFF", "1=ON"}
        Me.NumericUpDownT64.Livello = 2
        Me.NumericUpDownT64.Location = New System.Drawing.Point(438, 165)
        Me.NumericUpDownT64.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT64.myB = 0
        Me.NumericUpDownT64.myDimValue = 1
        Me.NumericUpDownT64.myEnabled = True
        Me.NumericUpDownT64.myOffset = 0
        Me.NumericUpDownT64.myP = 0
        Me.NumericUpDownT64.Name = "NumericUpDownT64"
        Me.NumericUpDownT64.Size = New System.Drawing.Size(90, 21)
        Me.NumericUpDownT64.TabIndex = 892
        Me.NumericUpDownT64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT64, "15.01")
        '
        'NumericUpDownT65
        '
        Me.NumericUpDownT65.AccessibleDescription = "1"
        Me.NumericUpDownT65.AccessibleName = "0"
        Me.NumericUpDownT65.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT65.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT65.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT65.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT65.ItemsCP = New String() {"0=OFF", "1=ON"}
        Me.NumericUpDownT65.Livello = 2
        Me.NumericUpDownT65.Location = New System.Drawing.Point(438, 141)
        Me.NumericUpDownT65.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT65.myB = 0
        Me.NumericUpDownT65.myDimValue = 1
        Me.NumericUpDownT65.myEnabled = True
        Me.NumericUpDownT65.myOffset = 0
        Me.NumericUpDownT65.myP = 0
        Me.NumericUpDownT65.Name = "NumericUpDownT65"
        Me.NumericUpDownT65.Size = New System.Drawing.Size(90, 21)
        Me.NumericUpDownT65.TabIndex = 890
        Me.NumericUpDownT65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT65, "15.01")
        '
        'NumericUpDownT66
        '
        Me.NumericUpDownT66.AccessibleDescription = "1"
        Me.NumericUpDownT66.AccessibleName = "0"
        Me.NumericUpDownT66.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT66.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT66.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT66.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT66.ItemsCP = New String() {"0=OFF", "1=ON"}
        Me.NumericUpDownT66.Livello = 2
        Me.NumericUpDownT66.Location = New System.Drawing.Point(438, 117)
        Me.NumericUpDownT66.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT66.myB = 0
        Me.NumericUpDownT66.myDimValue = 1
        Me.NumericUpDownT66.myEnabled = True
        Me.NumericUpDownT66.myOffset = 0
        Me.NumericUpDownT66.myP = 0
        Me.NumericUpDownT66.Name = "NumericUpDownT66"
        Me.NumericUpDownT66.Size = New System.Drawing.Size(90, 21)
        Me.NumericUpDownT66.TabIndex = 888
        Me.NumericUpDownT66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT66, "15.01")
        '
        'NumericUpDownT67
        '
        Me.NumericUpDownT67.AccessibleDescription = "1"
        Me.NumericUpDownT67.AccessibleName = "0"
        Me.NumericUpDownT67.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT67.DecimalPlaces = 1
        Me.NumericUpDownT67.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT67.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT67.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT67.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT67.ItemsCP = New String(-1) {}
        Me.NumericUpDownT67.Livello = 2
        Me.NumericUpDownT67.Location = New System.Drawing.Point(438, 93)
        Me.NumericUpDownT67.myB = 0
        Me.NumericUpDownT67.myDimValue = 1
        Me.NumericUpDownT67.myEnabled = True
        Me.NumericUpDownT67.myOffset = 0
        Me.NumericUpDownT67.myP = 0
        Me.NumericUpDownT67.Name = "NumericUpDownT67"
        Me.NumericUpDownT67.Size = New System.Drawing.Size(90, 21)
        Me.NumericUpDownT67.TabIndex = 886
        Me.NumericUpDownT67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT67, "15.01")
        '
        'NumericUpDownT68
        '
        Me.NumericUpDownT68.AccessibleDescription = "1"
        Me.NumericUpDownT68.AccessibleName = "0"
        Me.NumericUpDownT68.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT68.DecimalPlaces = 1
        Me.NumericUpDownT68.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT68.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT68.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT68.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT68.ItemsCP = New String(-1) {}
        Me.NumericUpDownT68.Livello = 2
        Me.NumericUpDownT68.Location = New System.Drawing.Point(438, 69)
        Me.NumericUpDownT68.myB = 0
        Me.NumericUpDownT68.myDimValue = 1
        Me.NumericUpDownT68.myEnabled = True
        Me.NumericUpDownT68.myOffset = 0
        Me.NumericUpDownT68.myP = 0
        Me.NumericUpDownT68.Name = "NumericUpDownT68"
        Me.NumericUpDownT68.Size = New System.Drawing.Size(90, 21)
        Me.NumericUpDownT68.TabIndex = 884
        Me.NumericUpDownT68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT68, "15.01")
        '
        'NumericUpDownT69
        '
        Me.NumericUpDownT69.AccessibleDescription = "1"
        Me.NumericUpDownT69.AccessibleName = "0"
        Me.NumericUpDownT69.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT69.DecimalPlaces = 1
        Me.NumericUpDownT69.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT69.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT69.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT69.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT69.ItemsCP = New String(-1) {}
        Me.NumericUpDownT69.Livello = 2
        Me.NumericUpDownT69.Location = New System.Drawing.Point(438, 45)
        Me.NumericUpDownT69.myB = 0
        Me.NumericUpDownT69.myDimValue = 1
        Me.NumericUpDownT69.myEnabled = True
        Me.NumericUpDownT69.myOffset = 0
        Me.NumericUpDownT69.myP = 0
        Me.NumericUpDownT69.Name = "NumericUpDownT69"
        Me.NumericUpDownT69.Size = New System.Drawing.Size(90, 21)
        Me.NumericUpDownT69.TabIndex = 882
        Me.NumericUpDownT69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT69, "15.01")
        '
        'NumericUpDownT70
        '
        Me.NumericUpDownT70.AccessibleDescription = "1"
        Me.NumericUpDownT70.AccessibleName = "0"
        Me.NumericUpDownT70.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT70.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT70.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT70.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT70.ItemsCP = New String() {"0=OFF", "1=ON"}
        Me.NumericUpDownT70.Livello = 2
        Me.NumericUpDownT70.Location = New System.Drawing.Point(1000, 21)
        Me.NumericUpDownT70.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT70.myB = 0
        Me.NumericUpDownT70.myDimValue = 1
        Me.NumericUpDownT70.myEnabled = True
        Me.NumericUpDownT70.myOffset = 0
        Me.NumericUpDownT70.myP = 0
        Me.NumericUpDownT70.Name = "NumericUpDownT70"
        Me.NumericUpDownT70.Size = New System.Drawing.Size(90, 21)
        Me.NumericUpDownT70.TabIndex = 879
        Me.NumericUpDownT70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT70, "15.01")
        '
        'NumericUpDownT71
        '
        Me.NumericUpDownT71.AccessibleDescription = "1"
        Me.NumericUpDownT71.AccessibleName = "0"
        Me.NumericUpDownT71.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT71.DecimalPlaces = 1
        Me.NumericUpDownT71.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT71.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT71.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT71.ItemsCP = New String(-1) {}
        Me.NumericUpDownT71.Livello = 2
        Me.NumericUpDownT71.Location = New System.Drawing.Point(438, 21)
        Me.NumericUpDownT71.myB = 0
        Me.NumericUpDownT71.myDimValue = 1
        Me.NumericUpDownT71.myEnabled = True
        Me.NumericUpDownT71.myOffset = 0
        Me.NumericUpDownT71.myP = 0
        Me.NumericUpDownT71.Name = "NumericUpDownT71"
        Me.NumericUpDownT71.Size = New System.Drawing.Size(90, 21)
        Me.NumericUpDownT71.TabIndex = 878
        Me.NumericUpDownT71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT71, "15.01")
        '
        'LabelT88
        '
        Me.LabelT88.BackColor = System.Drawing.Color.White
        Me.LabelT88.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT88.Livello = 2
        Me.LabelT88.Location = New System.Drawing.Point(786, 381)
        Me.LabelT88.myB = 0
        Me.LabelT88.myComplemento2 = False
        Me.LabelT88.myDimValue = 1
        Me.LabelT88.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT88.myFloatingPoint = False
        Me.LabelT88.myFormat = "0"
        Me.LabelT88.myItemsCP = Nothing
        Me.LabelT88.myOffset = 0
        Me.LabelT88.myP = 0
        Me.LabelT88.myValue = ""
        Me.LabelT88.Name = "LabelT88"
        Me.LabelT88.Size = New System.Drawing.Size(100, 21)
        Me.LabelT88.TabIndex = 1118
        Me.LabelT88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT88, "12.30")
        '
        'LabelT89
        '
        Me.LabelT89.BackColor = System.Drawing.Color.White
        Me.LabelT89.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT89.Livello = 2
        Me.LabelT89.Location = New System.Drawing.Point(786, 357)
        Me.LabelT89.myB = 0
        Me.LabelT89.myComplemento2 = False
        Me.LabelT89.myDimValue = 1
        Me.LabelT89.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT89.myFloatingPoint = False
        Me.LabelT89.myFormat = "0"
        Me.LabelT89.myItemsCP = Nothing
        Me.LabelT89.myOffset = 0
        Me.LabelT89.myP = 0
        Me.LabelT89.myValue = ""
        Me.LabelT89.Name = "LabelT89"
        Me.LabelT89.Size = New System.Drawing.Size(100, 21)
        Me.LabelT89.TabIndex = 1117
        Me.LabelT89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT89, "12.29")
        '
        'LabelT90
        '
        Me.LabelT90.BackColor = System.Drawing.Color.White
        Me.LabelT90.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT90.Livello = 2
        Me.LabelT90.Location = New System.Drawing.Point(786, 333)
        Me.LabelT90.myB = 0
        Me.LabelT90.myComplemento2 = False
        Me.LabelT90.myDimValue = 1
        Me.LabelT90.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT90.myFloatingPoint = False
        Me.LabelT90.myFormat = "0"
        Me.LabelT90.myItemsCP = Nothing
        Me.LabelT90.myOffset = 0
        Me.LabelT90.myP = 0
        Me.LabelT90.myValue = ""
        Me.LabelT90.Name = "LabelT90"
        Me.LabelT90.Size = New System.Drawing.Size(100, 21)
        Me.LabelT90.TabIndex = 1116
        Me.LabelT90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT90, "12.28")
        '
        'LabelT91
        '
        Me.LabelT91.BackColor = System.Drawing.Color.White
        Me.LabelT91.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT91.Livello = 2
        Me.LabelT91.Location = New System.Drawing.Point(786, 309)
        Me.LabelT91.myB = 0
        Me.LabelT91.myComplemento2 = False
        Me.LabelT91.myDimValue = 1
        Me.LabelT91.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT91.myFloatingPoint = False
        Me.LabelT91.myFormat = "0"
        Me.LabelT91.myItemsCP = Nothing
        Me.LabelT91.myOffset = 0
        Me.LabelT91.myP = 0
        Me.LabelT91.myValue = ""
        Me.LabelT91.Name = "LabelT91"
        Me.LabelT91.Size = New System.Drawing.Size(100, 21)
        Me.LabelT91.TabIndex = 1115
        Me.LabelT91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT91, "12.27")
        '
        'LabelT92
        '
        Me.LabelT92.BackColor = System.Drawing.Color.White
        Me.LabelT92.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT92.Livello = 2
        Me.LabelT92.Location = New System.Drawing.Point(786, 285)
        Me.LabelT92.myB = 0
        Me.LabelT92.myComplemento2 = False
        Me.LabelT92.myDimValue = 1
        Me.LabelT92.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT92.myFloatingPoint = False
        Me.LabelT92.myFormat = "0"
        Me.LabelT92.myItemsCP = Nothing
        Me.LabelT92.myOffset = 0
        Me.LabelT92.myP = 0
        Me.LabelT92.myValue = ""
        Me.LabelT92.Name = "LabelT92"
        Me.LabelT92.Size = New System.Drawing.Size(100, 21)
        Me.LabelT92.TabIndex = 1114
        Me.LabelT92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT92, "12.26")
        '
        'LabelT93
        '
        Me.LabelT93.BackColor = System.Drawing.Color.White
        Me.LabelT93.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT93.Livello = 2
        Me.LabelT93.Location = New System.Drawing.Point(786, 261)
        Me.LabelT93.myB = 0
        Me.LabelT93.myComplemento2 = False
        Me.LabelT93.myDimValue = 1
        Me.LabelT93.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT93.myFloatingPoint = False
        Me.LabelT93.myFormat = "0"
        Me.LabelT93.myItemsCP = Nothing
        Me.LabelT93.myOffset = 0
        Me.LabelT93.myP = 0
        Me.LabelT93.myValue = ""
        Me.LabelT93.Name = "LabelT93"
        Me.LabelT93.Size = New System.Drawing.Size(100, 21)
        Me.LabelT93.TabIndex = 1113
        Me.LabelT93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT93, "12.25")
        '
        'LabelT94
        '
        Me.LabelT94.BackColor = System.Drawing.Color.White
        Me.LabelT94.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT94.Livello = 2
        Me.LabelT94.Location = New System.Drawing.Point(786, 237)
        Me.LabelT94.myB = 0
        Me.LabelT94.myComplemento2 = False
        Me.LabelT94.myDimValue = 1
        Me.LabelT94.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT94.myFloatingPoint = False
        Me.LabelT94.myFormat = "0"
        Me.LabelT94.myItemsCP = Nothing
        Me.LabelT94.myOffset = 0
        Me.LabelT94.myP = 0
        Me.LabelT94.myValue = ""
        Me.LabelT94.Name = "LabelT94"
        Me.LabelT94.Size = New System.Drawing.Size(100, 21)
        Me.LabelT94.TabIndex = 1112
        Me.LabelT94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT94, "12.24")
        '
        'LabelT95
        '
        Me.LabelT95.BackColor = System.Drawing.Color.White
        Me.LabelT95.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT95.Livello = 2
        Me.LabelT95.Location = New System.Drawing.Point(786, 213)
        Me.LabelT95.myB = 0
        Me.LabelT95.myComplemento2 = False
        Me.LabelT95.myDimValue = 1
        Me.LabelT95.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT95.myFloatingPoint = False
        Me.LabelT95.myFormat = "0"
        Me.LabelT95.myItemsCP = Nothing
        Me.LabelT95.myOffset = 0
        Me.LabelT95.myP = 0
        Me.LabelT95.myValue = ""
        Me.LabelT95.Name = "LabelT95"
        Me.LabelT95.Size = New System.Drawing.Size(100, 21)
        Me.LabelT95.TabIndex = 1111
        Me.LabelT95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT95, "12.23")
        '
        'LabelT96
        '
        Me.LabelT96.BackColor = System.Drawing.Color.White
        Me.LabelT96.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT96.Livello = 2
        Me.LabelT96.Location = New System.Drawing.Point(786, 189)
        Me.LabelT96.myB = 0
        Me.LabelT96.myComplemento2 = False
        Me.LabelT96.myDimValue = 1
        Me.LabelT96.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT96.myFloatingPoint = False
        Me.LabelT96.myFormat = "0"
        Me.LabelT96.myItemsCP = Nothing
        Me.LabelT96.myOffset = 0
        Me.LabelT96.myP = 0
        Me.LabelT96.myValue = ""
        Me.LabelT96.Name = "LabelT96"
        Me.LabelT96.Size = New System.Drawing.Size(100, 21)
        Me.LabelT96.TabIndex = 1110
        Me.LabelT96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT96, "12.22")
        '
        'LabelT97
        '
        Me.LabelT97.BackColor = System.Drawing.Color.White
        Me.LabelT97.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT97.Livello = 2
        Me.LabelT97.Location = New System.Drawing.Point(786, 165)
        Me.LabelT97.myB = 0
        Me.LabelT97.myComplemento2 = False
        Me.LabelT97.myDimValue = 1
        Me.LabelT97.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT97.myFloatingPoint = False
        Me.LabelT97.myFormat = "0"
        Me.LabelT97.myItemsCP = Nothing
        Me.LabelT97.myOffset = 0
        Me.LabelT97.myP = 0
        Me.LabelT97.myValue = ""
        Me.LabelT97.Name = "LabelT97"
        Me.LabelT97.Size = New System.Drawing.Size(100, 21)
        Me.LabelT97.TabIndex = 1109
        Me.LabelT97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT97, "12.21")
        '
        'LabelT98
        '
        Me.LabelT98.BackColor = System.Drawing.Color.White
        Me.LabelT98.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT98.Livello = 2
        Me.LabelT98.Location = New System.Drawing.Point(786, 141)
        Me.LabelT98.myB = 0
        Me.LabelT98.myComplemento2 = False
        Me.LabelT98.myDimValue = 1
        Me.LabelT98.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT98.myFloatingPoint = False
        Me.LabelT98.myFormat = "0"
        Me.LabelT98.myItemsCP = Nothing
        Me.LabelT98.myOffset = 0
        Me.LabelT98.myP = 0
        Me.LabelT98.myValue = ""
        Me.LabelT98.Name = "LabelT98"
        Me.LabelT98.Size = New System.Drawing.Size(100, 21)
        Me.LabelT98.TabIndex = 1108
        Me.LabelT98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT98, "12.20")
        '
        'LabelT99
        '
        Me.LabelT99.BackColor = System.Drawing.Color.White
        Me.LabelT99.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT99.Livello = 2
        Me.LabelT99.Location = New System.Drawing.Point(786, 117)
        Me.LabelT99.myB = 0
        Me.LabelT99.myComplemento2 = False
        Me.LabelT99.myDimValue = 1
        Me.LabelT99.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT99.myFloatingPoint = False
        Me.LabelT99.myFormat = "0"
        Me.LabelT99.myItemsCP = Nothing
        Me.LabelT99.myOffset = 0
        Me.LabelT99.myP = 0
        Me.LabelT99.myValue = ""
        Me.LabelT99.Name = "LabelT99"
        Me.LabelT99.Size = New System.Drawing.Size(100, 21)
        Me.LabelT99.TabIndex = 1107
        Me.LabelT99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT99, "12.19")
        '
        'LabelT100
        '
        Me.LabelT100.BackColor = System.Drawing.Color.White
        Me.LabelT100.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT100.Livello = 2
        Me.LabelT100.Location = New System.Drawing.Point(786, 93)
        Me.LabelT100.myB = 0
        Me.LabelT100.myComplemento2 = False
        Me.LabelT100.myDimValue = 1
        Me.LabelT100.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT100.myFloatingPoint = False
        Me.LabelT100.myFormat = "0"
        Me.LabelT100.myItemsCP = Nothing
        Me.LabelT100.myOffset = 0
        Me.LabelT100.myP = 0
        Me.LabelT100.myValue = ""
        Me.LabelT100.Name = "LabelT100"
        Me.LabelT100.Size = New System.Drawing.Size(100, 21)
        Me.LabelT100.TabIndex = 1106
        Me.LabelT100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT100, "12.18")
        '
        'LabelT101
        '
        Me.LabelT101.BackColor = System.Drawing.Color.White
        Me.LabelT101.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT101.Livello = 2
        Me.LabelT101.Location = New System.Drawing.Point(786, 69)
        Me.LabelT101.myB = 0
        Me.LabelT101.myComplemento2 = False
        Me.LabelT101.myDimValue = 1
        Me.LabelT101.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT101.myFloatingPoint = False
        Me.LabelT101.myFormat = "0"
        Me.LabelT101.myItemsCP = Nothing
        Me.LabelT101.myOffset = 0
        Me.LabelT101.myP = 0
        Me.LabelT101.myValue = ""
        Me.LabelT101.Name = "LabelT101"
        Me.LabelT101.Size = New System.Drawing.Size(100, 21)
        Me.LabelT101.TabIndex = 1105
        Me.LabelT101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT101, "12.17")
        '
        'LabelT102
        '
        Me.LabelT102.BackColor = System.Drawing.Color.White
        Me.LabelT102.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT102.Livello = 2
        Me.LabelT102.Location = New System.Drawing.Point(327, 381)
        Me.LabelT102.myB = 0
        Me.LabelT102.myComplemento2 = False
        Me.LabelT102.myDimValue = 1
        Me.LabelT102.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT102.myFloatingPoint = False
        Me.LabelT102.myFormat = "0"
        Me.LabelT102.myItemsCP = Nothing
        Me.LabelT102.myOffset = 0
        Me.LabelT102.myP = 0
        Me.LabelT102.myValue = ""
        Me.LabelT102.Name = "LabelT102"
        Me.LabelT102.Size = New System.Drawing.Size(100, 21)
        Me.LabelT102.TabIndex = 1103
        Me.LabelT102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT102, "12.15")
        '
        'LabelT103
        '
        Me.LabelT103.BackColor = System.Drawing.Color.White
        Me.LabelT103.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT103.Livello = 2
        Me.LabelT103.Location = New System.Drawing.Point(786, 45)
        Me.LabelT103.myB = 0
        Me.LabelT103.myComplemento2 = False
        Me.LabelT103.myDimValue = 1
        Me.LabelT103.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT103.myFloatingPoint = False
        Me.LabelT103.myFormat = "0"
        Me.LabelT103.myItemsCP = Nothing
        Me.LabelT103.myOffset = 0
        Me.LabelT103.myP = 0
        Me.LabelT103.myValue = ""
        Me.LabelT103.Name = "LabelT103"
        Me.LabelT103.Size = New System.Drawing.Size(100, 21)
        Me.LabelT103.TabIndex = 1104
        Me.LabelT103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT103, "12.16")
        '
        'LabelT104
        '
        Me.LabelT104.BackColor = System.Drawing.Color.White
        Me.LabelT104.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT104.Livello = 2
        Me.LabelT104.Location = New System.Drawing.Point(327, 357)
        Me.LabelT104.myB = 0
        Me.LabelT104.myComplemento2 = False
        Me.LabelT104.myDimValue = 1
    End Sub
End Class
