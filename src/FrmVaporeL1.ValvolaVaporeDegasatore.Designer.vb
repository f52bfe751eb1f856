Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart23()
            '
            'Label930
            '
            Me.Label930.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.ToolTipPar.SetToolTip(Me.Label930, "31.04")
            '
            'Label894
            '
            Me.Label894.AutoEllipsis = True
            Me.Label894.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label894.ForeColor = System.Drawing.Color.Black
            Me.Label894.Location = New System.Drawing.Point(30, 54)
            Me.Label894.Name = "Label894"
            Me.Label894.Size = New System.Drawing.Size(330, 21)
            Me.Label894.TabIndex = 1071
            Me.Label894.Tag = "643"
            Me.Label894.Text = "T1 Tempo apertura valvola vapore (secondi)"
            Me.Label894.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.ToolTipPar.SetToolTip(Me.Label894, "31.01")
            '
            'Label893
            '
            Me.Label893.AutoEllipsis = True
            Me.Label893.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label893.ForeColor = System.Drawing.Color.Black
            Me.Label893.Location = New System.Drawing.Point(30, 116)
            Me.Label893.Name = "Label893"
            Me.Label893.Size = New System.Drawing.Size(330, 21)
            Me.Label893.TabIndex = 1069
            Me.Label893.Tag = "645"
            Me.Label893.Text = "P2 Limite inferiore pressione (chiusura valvola vapore)"
            Me.Label893.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.ToolTipPar.SetToolTip(Me.Label893, "31.03")
            '
            'Label892
            '
            Me.Label892.AutoEllipsis = True
            Me.Label892.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label892.ForeColor = System.Drawing.Color.Black
            Me.Label892.Location = New System.Drawing.Point(30, 85)
            Me.Label892.Name = "Label892"
            Me.Label892.Size = New System.Drawing.Size(330, 21)
            Me.Label892.TabIndex = 1067
            Me.Label892.Tag = "644"
            Me.Label892.Text = "P1 Limite superiore pressione (apertura valvola vapore)"
            Me.Label892.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.ToolTipPar.SetToolTip(Me.Label892, "31.02")
            '
            'NumericUpDownT430
            '
            Me.NumericUpDownT430.AccessibleDescription = ""
            Me.NumericUpDownT430.AccessibleName = ""
            Me.NumericUpDownT430.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT430.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT430.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT430.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT430.ItemsCP = Nothing
            Me.NumericUpDownT430.Livello = 2
            Me.NumericUpDownT430.Location = New System.Drawing.Point(368, 488)
            Me.NumericUpDownT430.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
            Me.NumericUpDownT430.myB = 0
            Me.NumericUpDownT430.myDimValue = 1
            Me.NumericUpDownT430.myEnabled = True
            Me.NumericUpDownT430.myOffset = 0
            Me.NumericUpDownT430.myP = 0
            Me.NumericUpDownT430.Name = "NumericUpDownT430"
            Me.NumericUpDownT430.Size = New System.Drawing.Size(90, 21)
            Me.NumericUpDownT430.TabIndex = 1096
            Me.NumericUpDownT430.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT430, "31.15")
            '
            'NumericUpDownT429
            '
            Me.NumericUpDownT429.AccessibleDescription = ""
            Me.NumericUpDownT429.AccessibleName = ""
            Me.NumericUpDownT429.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT429.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT429.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT429.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT429.ItemsCP = Nothing
            Me.NumericUpDownT429.Livello = 2
            Me.NumericUpDownT429.Location = New System.Drawing.Point(368, 457)
            Me.NumericUpDownT429.myB = 0
            Me.NumericUpDownT429.myDimValue = 1
            Me.NumericUpDownT429.myEnabled = True
            Me.NumericUpDownT429.myOffset = 0
            Me.NumericUpDownT429.myP = 0
            Me.NumericUpDownT429.Name = "NumericUpDownT429"
            Me.NumericUpDownT429.Size = New System.Drawing.Size(90, 21)
            Me.NumericUpDownT429.TabIndex = 1094
            Me.NumericUpDownT429.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT429, "31.14")
            '
            'NumericUpDownT426
            '
            Me.NumericUpDownT426.AccessibleDescription = ""
            Me.NumericUpDownT426.AccessibleName = ""
            Me.NumericUpDownT426.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT426.DecimalPlaces = 1
            Me.NumericUpDownT426.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT426.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT426.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT426.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
            Me.NumericUpDownT426.ItemsCP = Nothing
            Me.NumericUpDownT426.Livello = 2
            Me.NumericUpDownT426.Location = New System.Drawing.Point(368, 302)
            Me.NumericUpDownT426.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
            Me.NumericUpDownT426.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
            Me.NumericUpDownT426.myB = 0
            Me.NumericUpDownT426.myDimValue = 2
            Me.NumericUpDownT426.myEnabled = True
            Me.NumericUpDownT426.myOffset = 0
            Me.NumericUpDownT426.myP = 0
            Me.NumericUpDownT426.Name = "NumericUpDownT426"
            Me.NumericUpDownT426.Size = New System.Drawing.Size(90, 21)
            Me.NumericUpDownT426.TabIndex = 1092
            Me.NumericUpDownT426.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT426, "31.13")
            Me.NumericUpDownT426.Value = New Decimal(New Integer() {5, 0, 0, 65536})
            '
            'NumericUpDownT425
            '
            Me.NumericUpDownT425.AccessibleDescription = ""
            Me.NumericUpDownT425.AccessibleName = ""
            Me.NumericUpDownT425.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT425.DecimalPlaces = 1
            Me.NumericUpDownT425.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT425.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT425.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT425.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
            Me.NumericUpDownT425.ItemsCP = Nothing
            Me.NumericUpDownT425.Livello = 2
            Me.NumericUpDownT425.Location = New System.Drawing.Point(368, 271)
            Me.NumericUpDownT425.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
            Me.NumericUpDownT425.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
            Me.NumericUpDownT425.myB = 0
            Me.NumericUpDownT425.myDimValue = 2
            Me.NumericUpDownT425.myEnabled = True
            Me.NumericUpDownT425.myOffset = 0
            Me.NumericUpDownT425.myP = 0
            Me.NumericUpDownT425.Name = "NumericUpDownT425"
            Me.NumericUpDownT425.Size = New System.Drawing.Size(90, 21)
            Me.NumericUpDownT425.TabIndex = 1090
            Me.NumericUpDownT425.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT425, "31.12")
            Me.NumericUpDownT425.Value = New Decimal(New Integer() {5, 0, 0, 65536})
            '
            'NumericUpDownT424
            '
            Me.NumericUpDownT424.AccessibleDescription = ""
            Me.NumericUpDownT424.AccessibleName = ""
            Me.NumericUpDownT424.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT424.DecimalPlaces = 1
            Me.NumericUpDownT424.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT424.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT424.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT424.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
            Me.NumericUpDownT424.ItemsCP = Nothing
            Me.NumericUpDownT424.Livello = 2
            Me.NumericUpDownT424.Location = New System.Drawing.Point(368, 240)
            Me.NumericUpDownT424.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
            Me.NumericUpDownT424.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
            Me.NumericUpDownT424.myB = 0
            Me.NumericUpDownT424.myDimValue = 2
            Me.NumericUpDownT424.myEnabled = True
            Me.NumericUpDownT424.myOffset = 0
            Me.NumericUpDownT424.myP = 0
            Me.NumericUpDownT424.Name = "NumericUpDownT424"
            Me.NumericUpDownT424.Size = New System.Drawing.Size(90, 21)
            Me.NumericUpDownT424.TabIndex = 1088
            Me.NumericUpDownT424.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT424, "31.11")
            Me.NumericUpDownT424.Value = New Decimal(New Integer() {5, 0, 0, 65536})
            '
            'NumericUpDownT418
            '
            Me.NumericUpDownT418.AccessibleDescription = ""
            Me.NumericUpDownT418.AccessibleName = ""
            Me.NumericUpDownT418.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT418.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT418.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT418.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT418.ItemsCP = Nothing
            Me.NumericUpDownT418.Livello = 2
            Me.NumericUpDownT418.Location = New System.Drawing.Point(368, 426)
            Me.NumericUpDownT418.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
            Me.NumericUpDownT418.myB = 0
            Me.NumericUpDownT418.myDimValue = 1
            Me.NumericUpDownT418.myEnabled = True
            Me.NumericUpDownT418.myOffset = 0
            Me.NumericUpDownT418.myP = 0
            Me.NumericUpDownT418.Name = "NumericUpDownT418"
            Me.NumericUpDownT418.Size = New System.Drawing.Size(90, 21)
            Me.NumericUpDownT418.TabIndex = 1086
            Me.NumericUpDownT418.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT418, "31.10")
            '
            'NumericUpDownT417
            '
            Me.NumericUpDownT417.AccessibleDescription = ""
            Me.NumericUpDownT417.AccessibleName = ""
            Me.NumericUpDownT417.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT417.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT417.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT417.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT417.ItemsCP = Nothing
            Me.NumericUpDownT417.Livello = 2
            Me.NumericUpDownT417.Location = New System.Drawing.Point(368, 395)
            Me.NumericUpDownT417.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
            Me.NumericUpDownT417.myB = 0
            Me.NumericUpDownT417.myDimValue = 1
            Me.NumericUpDownT417.myEnabled = True
            Me.NumericUpDownT417.myOffset = 0
            Me.NumericUpDownT417.myP = 0
            Me.NumericUpDownT417.Name = "NumericUpDownT417"
            Me.NumericUpDownT417.Size = New System.Drawing.Size(90, 21)
            Me.NumericUpDownT417.TabIndex = 1084
            Me.NumericUpDownT417.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT417, "31.09")
            '
            'NumericUpDownT416
            '
            Me.NumericUpDownT416.AccessibleDescription = ""
            Me.NumericUpDownT416.AccessibleName = ""
            Me.NumericUpDownT416.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT416.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT416.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT416.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT416.ItemsCP = Nothing
            Me.NumericUpDownT416.Livello = 2
            Me.NumericUpDownT416.Location = New System.Drawing.Point(368, 364)
            Me.NumericUpDownT416.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
            Me.NumericUpDownT416.myB = 0
            Me.NumericUpDownT416.myDimValue = 1
            Me.NumericUpDownT416.myEnabled = True
            Me.NumericUpDownT416.myOffset = 0
            Me.NumericUpDownT416.myP = 0
            Me.NumericUpDownT416.Name = "NumericUpDownT416"
            Me.NumericUpDownT416.Size = New System.Drawing.Size(90, 21)
            Me.NumericUpDownT416.TabIndex = 1082
            Me.NumericUpDownT416.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT416, "31.08")
            '
            'NumericUpDownT415
            '
            Me.NumericUpDownT415.AccessibleDescription = ""
            Me.NumericUpDownT415.AccessibleName = ""
            Me.NumericUpDownT415.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT415.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT415.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT415.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT415.ItemsCP = Nothing
            Me.NumericUpDownT415.Livello = 2
            Me.NumericUpDownT415.Location = New System.Drawing.Point(368, 333)
            Me.NumericUpDownT415.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
            Me.NumericUpDownT415.myB = 0
            Me.NumericUpDownT415.myDimValue = 1
            Me.NumericUpDownT415.myEnabled = True
            Me.NumericUpDownT415.myOffset = 0
            Me.NumericUpDownT415.myP = 0
            Me.NumericUpDownT415.Name = "NumericUpDownT415"
            Me.NumericUpDownT415.Size = New System.Drawing.Size(90, 21)
            Me.NumericUpDownT415.TabIndex = 1080
            Me.NumericUpDownT415.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT415, "31.07")
            '
            'NumericUpDownT414
            '
            Me.NumericUpDownT414.AccessibleDescription = ""
            Me.NumericUpDownT414.AccessibleName = ""
            Me.NumericUpDownT414.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT414.DecimalPlaces = 1
            Me.NumericUpDownT414.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT414.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT414.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT414.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
            Me.NumericUpDownT414.ItemsCP = Nothing
            Me.NumericUpDownT414.Livello = 2
            Me.NumericUpDownT414.Location = New System.Drawing.Point(368, 209)
            Me.NumericUpDownT414.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
            Me.NumericUpDownT414.myB = 0
            Me.NumericUpDownT414.myDimValue = 2
            Me.NumericUpDownT414.myEnabled = True
            Me.NumericUpDownT414.myOffset = 0
            Me.NumericUpDownT414.myP = 0
            Me.NumericUpDownT414.Name = "NumericUpDownT414"
            Me.NumericUpDownT414.Size = New System.Drawing.Size(90, 21)
            Me.NumericUpDownT414.TabIndex = 1078
            Me.NumericUpDownT414.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT414, "31.06")
            '
            'NumericUpDownT304
            '
            Me.NumericUpDownT304.AccessibleDescription = ""
            Me.NumericUpDownT304.AccessibleName = ""
            Me.NumericUpDownT304.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT304.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT304.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT304.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT304.ItemsCP = Nothing
            Me.NumericUpDownT304.Livello = 2
            Me.NumericUpDownT304.Location = New System.Drawing.Point(368, 178)
            Me.NumericUpDownT304.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
            Me.NumericUpDownT304.myB = 0
            Me.NumericUpDownT304.myDimValue = 1
            Me.NumericUpDownT304.myEnabled = True
            Me.NumericUpDownT304.myOffset = 0
            Me.NumericUpDownT304.myP = 0
            Me.NumericUpDownT304.Name = "NumericUpDownT304"
            Me.NumericUpDownT304.Size = New System.Drawing.Size(90, 21)
            Me.NumericUpDownT304.TabIndex = 1076
            Me.NumericUpDownT304.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT304, "31.05")
            '
            'NumericUpDownT303
            '
            Me.NumericUpDownT303.AccessibleDescription = ""
            Me.NumericUpDownT303.AccessibleName = ""
            Me.NumericUpDownT303.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT303.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT303.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT303.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT303.ItemsCP = Nothing
            Me.NumericUpDownT303.Livello = 2
            Me.NumericUpDownT303.Location = New System.Drawing.Point(368, 147)
            Me.NumericUpDownT303.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
            Me.NumericUpDownT303.myB = 0
            Me.NumericUpDownT303.myDimValue = 2
            Me.NumericUpDownT303.myEnabled = True
            Me.NumericUpDownT303.myOffset = 0
            Me.NumericUpDownT303.myP = 0
            Me.NumericUpDownT303.Name = "NumericUpDownT303"
            Me.NumericUpDownT303.Size = New System.Drawing.Size(90, 21)
            Me.NumericUpDownT303.TabIndex = 1074
            Me.NumericUpDownT303.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT303, "31.04")
            '
            'NumericUpDownT269
            '
            Me.NumericUpDownT269.AccessibleDescription = ""
            Me.NumericUpDownT269.AccessibleName = ""
            Me.NumericUpDownT269.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT269.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT269.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT269.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT269.ItemsCP = Nothing
            Me.NumericUpDownT269.Livello = 2
            Me.NumericUpDownT269.Location = New System.Drawing.Point(368, 54)
            Me.NumericUpDownT269.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
            Me.NumericUpDownT269.myB = 0
            Me.NumericUpDownT269.myDimValue = 2
            Me.NumericUpDownT269.myEnabled = True
            Me.NumericUpDownT269.myOffset = 0
            Me.NumericUpDownT269.myP = 0
            Me.NumericUpDownT269.Name = "NumericUpDownT269"
            Me.NumericUpDownT269.Size = New System.Drawing.Size(90, 21)
            Me.NumericUpDownT269.TabIndex = 1072
            Me.NumericUpDownT269.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT269, "31.01")
            '
            'NumericUpDownT268
            '
            Me.NumericUpDownT268.AccessibleDescription = ""
            Me.NumericUpDownT268.AccessibleName = ""
            Me.NumericUpDownT268.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT268.DecimalPlaces = 1
            Me.NumericUpDownT268.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT268.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT268.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT268.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
            Me.NumericUpDownT268.ItemsCP = Nothing
            Me.NumericUpDownT268.Livello = 2
            Me.NumericUpDownT268.Location = New System.Drawing.Point(368, 116)
            Me.NumericUpDownT268.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
            Me.NumericUpDownT268.myB = 0
            Me.NumericUpDownT268.myDimValue = 2
            Me.NumericUpDownT268.myEnabled = True
            Me.NumericUpDownT268.myOffset = 0
            Me.NumericUpDownT268.myP = 0
            Me.NumericUpDownT268.Name = "NumericUpDownT268"
            Me.NumericUpDownT268.Size = New System.Drawing.Size(90, 21)
            Me.NumericUpDownT268.TabIndex = 1070
            Me.NumericUpDownT268.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT268, "31.03")
            '
            'NumericUpDownT267
            '
            Me.NumericUpDownT267.AccessibleDescription = ""
            Me.NumericUpDownT267.AccessibleName = ""
            Me.NumericUpDownT267.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT267.DecimalPlaces = 1
            Me.NumericUpDownT267.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT267.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT267.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT267.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
            Me.NumericUpDownT267.ItemsCP = Nothing
            Me.NumericUpDownT267.Livello = 2
            Me.NumericUpDownT267.Location = New System.Drawing.Point(368, 85)
            Me.NumericUpDownT267.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
            Me.NumericUpDownT267.myB = 0
            Me.NumericUpDownT267.myDimValue = 2
            Me.NumericUpDownT267.myEnabled = True
            Me.NumericUpDownT267.myOffset = 0
            Me.NumericUpDownT267.myP = 0
            Me.NumericUpDownT267.Name = "NumericUpDownT267"
            Me.NumericUpDownT267.Size = New System.Drawing.Size(90, 21)
            Me.NumericUpDownT267.TabIndex = 1068
            Me.NumericUpDownT267.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT267, "31.02")
            '
            'TP_Degasatore
            '
            Me.TP_Degasatore.BackColor = System.Drawing.Color.Lavender
            Me.TP_Degasatore.Controls.Add(Me.Label1075)
            Me.TP_Degasatore.Controls.Add(Me.Label1074)
            Me.TP_Degasatore.Controls.Add(Me.Label1073)
            Me.TP_Degasatore.Controls.Add(Me.Label1072)
            Me.TP_Degasatore.Controls.Add(Me.Label1071)
            Me.TP_Degasatore.Controls.Add(Me.Label1070)
            Me.TP_Degasatore.Controls.Add(Me.NumericUpDownT478)
            Me.TP_Degasatore.Controls.Add(Me.NumericUpDownT477)
            Me.TP_Degasatore.Controls.Add(Me.NumericUpDownT476)
            Me.TP_Degasatore.Controls.Add(Me.NumericUpDownT475)
            Me.TP_Degasatore.Controls.Add(Me.NumericUpDownT474)
            Me.TP_Degasatore.Controls.Add(Me.NumericUpDownT473)
            Me.TP_Degasatore.Location = New System.Drawing.Point(4, 22)
            Me.TP_Degasatore.Name = "TP_Degasatore"
            Me.TP_Degasatore.Padding = New System.Windows.Forms.Padding(3)
            Me.TP_Degasatore.Size = New System.Drawing.Size(1148, 548)
            Me.TP_Degasatore.TabIndex = 20
            Me.TP_Degasatore.Tag = "809"
            Me.TP_Degasatore.Text = "v"
            Me.TP_Degasatore.UseVisualStyleBackColor = True
            '
            'Label1075
            '
            Me.Label1075.AutoEllipsis = True
            Me.Label1075.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label1075.ForeColor = System.Drawing.Color.Black
            Me.Label1075.Location = New System.Drawing.Point(22, 175)
            Me.Label1075.Name = "Label1075"
            Me.Label1075.Size = New System.Drawing.Size(350, 15)
            Me.Label1075.TabIndex = 609
            Me.Label1075.Tag = "823"
            Me.Label1075.Text = "Differenziale off valvola alimento degasatore (%) "
            Me.Label1075.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.ToolTipPar.SetToolTip(Me.Label1075, "36.06")
            '
            'Label1074
            '
            Me.Label1074.AutoEllipsis = True
            Me.Label1074.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label1074.ForeColor = System.Drawing.Color.Black
            Me.Label1074.Location = New System.Drawing.Point(22, 150)
            Me.Label1074.Name = "Label1074"
            Me.Label1074.Size = New System.Drawing.Size(350, 15)
            Me.Label1074.TabIndex = 608
            Me.Label1074.Tag = "822"
            Me.Label1074.Text = "Differenziale on valvola alimento degasatore (%) "
            Me.Label1074.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.ToolTipPar.SetToolTip(Me.Label1074, "36.05")
            '
            'Label1073
            '
            Me.Label1073.AutoEllipsis = True
            Me.Label1073.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label1073.ForeColor = System.Drawing.Color.Black
            Me.Label1073.Location = New System.Drawing.Point(22, 125)
            Me.Label1073.Name = "Label1073"
            Me.Label1073.Size = New System.Drawing.Size(350, 15)
            Me.Label1073.TabIndex = 607
            Me.Label1073.Tag = "821"
            Me.Label1073.Text = "Setpoint valvola alimento degasatore (%) "
            Me.Label1073.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.ToolTipPar.SetToolTip(Me.Label1073, "36.04")
            '
            'Label1072
            '
            Me.Label1072.AutoEllipsis = True
            Me.Label1072.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label1072.ForeColor = System.Drawing.Color.Black
            Me.Label1072.Location = New System.Drawing.Point(22, 100)
            Me.Label1072.Name = "Label1072"
            Me.Label1072.Size = New System.Drawing.Size(350, 15)
            Me.Label1072.TabIndex = 606
            Me.Label1072.Tag = "820"
            Me.Label1072.Text = "Allarme sensore livello degasatore (%) "
            Me.Label1072.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.ToolTipPar.SetToolTip(Me.Label1072, "36.03")
            '
            'Label1071
            '
            Me.Label1071.AutoEllipsis = True
            Me.Label1071.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label1071.ForeColor = System.Drawing.Color.Black
            Me.Label1071.Location = New System.Drawing.Point(22, 75)
            Me.Label1071.Name = "Label1071"
            Me.Label1071.Size = New System.Drawing.Size(350, 15)
            Me.Label1071.TabIndex = 605
            Me.Label1071.Tag = "819"
            Me.Label1071.Text = "Allarme basso livello degasatore (%) "
            Me.Label1071.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.ToolTipPar.SetToolTip(Me.Label1071, "36.02")
            '
            'Label1070
            '
            Me.Label1070.AutoEllipsis = True
            Me.Label1070.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label1070.ForeColor = System.Drawing.Color.Black
            Me.Label1070.Location = New System.Drawing.Point(22, 51)
            Me.Label1070.Name = "Label1070"
            Me.Label1070.Size = New System.Drawing.Size(350, 15)
            Me.Label1070.TabIndex = 604
            Me.Label1070.Tag = "818"
            Me.Label1070.Text = "Preallarme basso livello degasatore (%) "
            Me.Label1070.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.ToolTipPar.SetToolTip(Me.Label1070, "36.01")
            '
            'NumericUpDownT478
            '
            Me.NumericUpDownT478.AccessibleDescription = ""
            Me.NumericUpDownT478.AccessibleName = ""
            Me.NumericUpDownT478.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT478.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT478.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT478.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT478.ItemsCP = New String(-1) {}
            Me.NumericUpDownT478.Livello = 2
            Me.NumericUpDownT478.Location = New System.Drawing.Point(375, 174)
            Me.NumericUpDownT478.myB = 0
            Me.NumericUpDownT478.myDimValue = 1
            Me.NumericUpDownT478.myEnabled = True
            Me.NumericUpDownT478.myOffset = 0
            Me.NumericUpDownT478.myP = 0
            Me.NumericUpDownT478.Name = "NumericUpDownT478"
            Me.NumericUpDownT478.Size = New System.Drawing.Size(161, 21)
            Me.NumericUpDownT478.TabIndex = 603
            Me.NumericUpDownT478.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT478, "36.06")
            '
            'NumericUpDownT477
            '
            Me.NumericUpDownT477.AccessibleDescription = ""
            Me.NumericUpDownT477.AccessibleName = ""
            Me.NumericUpDownT477.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT477.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT477.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT477.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT477.ItemsCP = New String(-1) {}
            Me.NumericUpDownT477.Livello = 2
            Me.NumericUpDownT477.Location = New System.Drawing.Point(375, 149)
            Me.NumericUpDownT477.myB = 0
            Me.NumericUpDownT477.myDimValue = 1
            Me.NumericUpDownT477.myEnabled = True
            Me.NumericUpDownT477.myOffset = 0
            Me.NumericUpDownT477.myP = 0
            Me.NumericUpDownT477.Name = "NumericUpDownT477"
            Me.NumericUpDownT477.Size = New System.Drawing.Size(161, 21)
            Me.NumericUpDownT477.TabIndex = 602
            Me.NumericUpDownT477.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT477, "36.05")
            '
            'NumericUpDownT476
            '
            Me.NumericUpDownT476.AccessibleDescription = ""
            Me.NumericUpDownT476.AccessibleName = ""
            Me.NumericUpDownT476.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT476.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT476.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT476.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT476.ItemsCP = New String(-1) {}
            Me.NumericUpDownT476.Livello = 2
            Me.NumericUpDownT476.Location = New System.Drawing.Point(375, 124)
            Me.NumericUpDownT476.myB = 0
            Me.NumericUpDownT476.myDimValue = 1
            Me.NumericUpDownT476.myEnabled = True
            Me.NumericUpDownT476.myOffset = 0
            Me.NumericUpDownT476.myP = 0
            Me.NumericUpDownT476.Name = "NumericUpDownT476"
            Me.NumericUpDownT476.Size = New System.Drawing.Size(161, 21)
            Me.NumericUpDownT476.TabIndex = 601
            Me.NumericUpDownT476.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT476, "36.04")
            '
            'NumericUpDownT475
            '
            Me.NumericUpDownT475.AccessibleDescription = ""
            Me.NumericUpDownT475.AccessibleName = ""
            Me.NumericUpDownT475.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT475.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT475.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT475.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT475.ItemsCP = New String(-1) {}
            Me.NumericUpDownT475.Livello = 2
            Me.NumericUpDownT475.Location = New System.Drawing.Point(375, 99)
            Me.NumericUpDownT475.myB = 0
            Me.NumericUpDownT475.myDimValue = 1
            Me.NumericUpDownT475.myEnabled = True
            Me.NumericUpDownT475.myOffset = 0
            Me.NumericUpDownT475.myP = 0
            Me.NumericUpDownT475.Name = "NumericUpDownT475"
            Me.NumericUpDownT475.Size = New System.Drawing.Size(161, 21)
            Me.NumericUpDownT475.TabIndex = 600
            Me.NumericUpDownT475.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT475, "36.03")
            '
            'NumericUpDownT474
            '
            Me.NumericUpDownT474.AccessibleDescription = ""
            Me.NumericUpDownT474.AccessibleName = ""
            Me.NumericUpDownT474.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT474.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT474.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT474.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT474.ItemsCP = New String(-1) {}
            Me.NumericUpDownT474.Livello = 2
            Me.NumericUpDownT474.Location = New System.Drawing.Point(375, 74)
            Me.NumericUpDownT474.myB = 0
            Me.NumericUpDownT474.myDimValue = 1
            Me.NumericUpDownT474.myEnabled = True
            Me.NumericUpDownT474.myOffset = 0
            Me.NumericUpDownT474.myP = 0
            Me.NumericUpDownT474.Name = "NumericUpDownT474"
            Me.NumericUpDownT474.Size = New System.Drawing.Size(161, 21)
            Me.NumericUpDownT474.TabIndex = 599
            Me.NumericUpDownT474.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT474, "36.02")
            '
            'NumericUpDownT473
            '
            Me.NumericUpDownT473.AccessibleDescription = ""
            Me.NumericUpDownT473.AccessibleName = ""
            Me.NumericUpDownT473.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT473.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT473.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT473.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT473.ItemsCP = New String(-1) {}
            Me.NumericUpDownT473.Livello = 2
            Me.NumericUpDownT473.Location = New System.Drawing.Point(375, 50)
            Me.NumericUpDownT473.myB = 0
            Me.NumericUpDownT473.myDimValue = 1
            Me.NumericUpDownT473.myEnabled = True
            Me.NumericUpDownT473.myOffset = 0
            Me.NumericUpDownT473.myP = 0
            Me.NumericUpDownT473.Name = "NumericUpDownT473"
            Me.NumericUpDownT473.Size = New System.Drawing.Size(161, 21)
            Me.NumericUpDownT473.TabIndex = 598
            Me.NumericUpDownT473.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT473, "36.01")
            '
            'TP_StatoAllarmi
            '
            Me.TP_StatoAllarmi.BackColor = System.Drawing.Color.Lavender
            Me.TP_StatoAllarmi.Controls.Add(Me.TabControl5)
            Me.TP_StatoAllarmi.Location = New System.Drawing.Point(4, 22)
            Me.TP_StatoAllarmi.Name = "TP_StatoAllarmi"
            Me.TP_StatoAllarmi.Size = New System.Drawing.Size(1166, 619)
            Me.TP_StatoAllarmi.TabIndex = 25
            Me.TP_StatoAllarmi.Tag = "233"
            Me.TP_StatoAllarmi.Text = "STATO - ALLARMI"
            Me.TP_StatoAllarmi.UseVisualStyleBackColor = True
            '
            'TabControl5
            '
            Me.TabControl5.Controls.Add(Me.TP_Stato_In)
            Me.TabControl5.Controls.Add(Me.TP_Stato_Out)
            Me.TabControl5.Controls.Add(Me.TP_Stato_Alm)
            Me.TabControl5.Controls.Add(Me.TP_Stato_Foto)
            Me.TabControl5.Controls.Add(Me.TP_DataLogger)
            Me.TabControl5.Controls.Add(Me.TP_Stato_Inv)
            Me.TabControl5.Controls.Add(Me.TP_Stato_Lmv37)
            Me.TabControl5.Controls.Add(Me.TP_Stato_In_Old)
            Me.TabControl5.Controls.Add(Me.TP_Stato_Out_Old)
            Me.TabControl5.Location = New System.Drawing.Point(4, 4)
            Me.TabControl5.Name = "TabControl5"
            Me.TabControl5.SelectedIndex = 0
            Me.TabControl5.Size = New System.Drawing.Size(1156, 574)
            Me.TabControl5.TabIndex = 0
            Me.TabControl5.Tag = ""
            '
            'TP_Stato_In
            '
            Me.TP_Stato_In.BackColor = System.Drawing.Color.Lavender
            Me.TP_Stato_In.Controls.Add(Me.GroupBox18)
            Me.TP_Stato_In.Controls.Add(Me.GroupBox19)
            Me.TP_Stato_In.Controls.Add(Me.GroupBox20)
            Me.TP_Stato_In.Controls.Add(Me.GroupBox21)
            Me.TP_Stato_In.Location = New System.Drawing.Point(4, 22)
            Me.TP_Stato_In.Name = "TP_Stato_In"
            Me.TP_Stato_In.Padding = New System.Windows.Forms.Padding(3)
            Me.TP_Stato_In.Size = New System.Drawing.Size(1148, 548)
            Me.TP_Stato_In.TabIndex = 4
            Me.TP_Stato_In.Tag = "234"
            Me.TP_Stato_In.Text = "INGRESSI"
            Me.TP_Stato_In.UseVisualStyleBackColor = True
            '
            'GroupBox18
            '
            Me.GroupBox18.Controls.Add(Me.LabelT608)
            Me.GroupBox18.Controls.Add(Me.LabelT607)
            Me.GroupBox18.Controls.Add(Me.LabelT606)
            Me.GroupBox18.Controls.Add(Me.LabelT605)
            Me.GroupBox18.Controls.Add(Me.LabelT604)
            Me.GroupBox18.Controls.Add(Me.LabelT603)
            Me.GroupBox18.Controls.Add(Me.LabelT590)
            Me.GroupBox18.Controls.Add(Me.LabelT589)
            Me.GroupBox18.Controls.Add(Me.LabelT497)
            Me.GroupBox18.Controls.Add(Me.Label456)
            Me.GroupBox18.Controls.Add(Me.Label458)
            Me.GroupBox18.Controls.Add(Me.Label1)
            Me.GroupBox18.Controls.Add(Me.Label138)
            Me.GroupBox18.Controls.Add(Me.Label139)
            Me.GroupBox18.Controls.Add(Me.Label146)
            Me.GroupBox18.Controls.Add(Me.LabelT328)
            Me.GroupBox18.Controls.Add(Me.Label147)
            Me.GroupBox18.Controls.Add(Me.LabelT329)
            Me.GroupBox18.Controls.Add(Me.Label152)
            Me.GroupBox18.Controls.Add(Me.LabelT330)
            Me.GroupBox18.Controls.Add(Me.Label156)
            Me.GroupBox18.Controls.Add(Me.LabelT331)
            Me.GroupBox18.Controls.Add(Me.Label157)
            Me.GroupBox18.Controls.Add(Me.LabelT332)
            Me.GroupBox18.Controls.Add(Me.Label164)
            Me.GroupBox18.Controls.Add(Me.LabelT333)
            Me.GroupBox18.Controls.Add(Me.Label166)
            Me.GroupBox18.Controls.Add(Me.LabelT334)
            Me.GroupBox18.Controls.Add(Me.Label168)
            Me.GroupBox18.Controls.Add(Me.LabelT335)
            Me.GroupBox18.Controls.Add(Me.Label196)
            Me.GroupBox18.Controls.Add(Me.LabelT336)
            Me.GroupBox18.Controls.Add(Me.Label198)
            Me.GroupBox18.Controls.Add(Me.LabelT337)
            Me.GroupBox18.Controls.Add(Me.LabelT340)
            Me.GroupBox18.Controls.Add(Me.LabelT338)
            Me.GroupBox18.Controls.Add(Me.LabelT339)
            Me.GroupBox18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.GroupBox18.Location = New System.Drawing.Point(847, 15)
            Me.GroupBox18.Name = "GroupBox18"
            Me.GroupBox18.Size = New System.Drawing.Size(274, 460)
            Me.GroupBox18.TabIndex = 1082
            Me.GroupBox18.TabStop = False
            Me.GroupBox18.Tag = "583"
            Me.GroupBox18.Text = "ESPANSIONE 3"
            '
            'LabelT608
            '
            Me.LabelT608.BackColor = System.Drawing.Color.White
            Me.LabelT608.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.LabelT608.Livello = 2
            Me.LabelT608.Location = New System.Drawing.Point(105, 98)
            Me.LabelT608.myB = 0
            Me.LabelT608.myComplemento2 = False
            Me.LabelT608.myDimValue = 2
            Me.LabelT608.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
            Me.LabelT608.myFloatingPoint = False
            Me.LabelT608.myFormat = "0"
            Me.LabelT608.myItemsCP = Nothing
            Me.LabelT608.myOffset = 0
            Me.LabelT608.myP = 0
            Me.LabelT608.myValue = ""
            Me.LabelT608.Name = "LabelT608"
            Me.LabelT608.Size = New System.Drawing.Size(59, 21)
            Me.LabelT608.TabIndex = 1132
            Me.LabelT608.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.ToolTipPar.SetToolTip(Me.LabelT608, "11.40")
            '
            'LabelT607
            '
            Me.LabelT607.BackColor = System.Drawing.Color.White
            Me.LabelT607.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.LabelT607.Livello = 2
            Me.LabelT607.Location = New System.Drawing.Point(125, 98)
            Me.LabelT607.myB = 0
            Me.LabelT607.myComplemento2 = False
            Me.LabelT607.myDimValue = 2
            Me.LabelT607.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
            Me.LabelT607.myFloatingPoint = False
            Me.LabelT607.myFormat = "0"
            Me.LabelT607.myItemsCP = Nothing
            Me.LabelT607.myOffset = 0
            Me.LabelT607.myP = 0
            Me.LabelT607.myValue = ""
            Me.LabelT607.Name = "LabelT607"
            Me.LabelT607.Size = New System.Drawing.Size(59, 21)
            Me.LabelT607.TabIndex = 1131
            Me.LabelT607.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.ToolTipPar.SetToolTip(Me.LabelT607, "11.38")
            '
            'LabelT606
            '
            Me.LabelT606.BackColor = System.Drawing.Color.White
            Me.LabelT606.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.LabelT606.Livello = 2
            Me.LabelT606.Location = New System.Drawing.Point(105, 66)
            Me.LabelT606.myB = 0
            Me.LabelT606.myComplemento2 = False
            Me.LabelT606.myDimValue = 2
            Me.LabelT606.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
            Me.LabelT606.myFloatingPoint = False
            Me.LabelT606.myFormat = "0"
            Me.LabelT606.myItemsCP = Nothing
            Me.LabelT606.myOffset = 0
            Me.LabelT606.myP = 0
            Me.LabelT606.myValue = ""
            Me.LabelT606.Name = "LabelT606"
            Me.LabelT606.Size = New System.Drawing.Size(59, 21)
            Me.LabelT606.TabIndex = 1130
            Me.LabelT606.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.ToolTipPar.SetToolTip(Me.LabelT606, "11.40")
            '
            'LabelT605
            '
            Me.LabelT605.BackColor = System.Drawing.Color.White
            Me.LabelT605.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.LabelT605.Livello = 2
            Me.LabelT605.Location = New System.Drawing.Point(125, 66)
            Me.LabelT605.myB = 0
            Me.LabelT605.myComplemento2 = False
            Me.LabelT605.myDimValue = 2
            Me.LabelT605.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
            Me.LabelT605.myFloatingPoint = False
            Me.LabelT605.myFormat = "0"
            Me.LabelT605.myItemsCP = Nothing
            Me.LabelT605.myOffset = 0
            Me.LabelT605.myP = 0
            Me.LabelT605.myValue = ""
            Me.LabelT605.Name = "LabelT605"
            Me.LabelT605.Size = New System.Drawing.Size(59, 21)
            Me.LabelT605.TabIndex = 1129
            Me.LabelT605.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.ToolTipPar.SetToolTip(Me.LabelT605, "11.38")
            '
            'LabelT604
            '
            Me.LabelT604.BackColor = System.Drawing.Color.White
            Me.LabelT604.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.LabelT604.Livello = 2
            Me.LabelT604.Location = New System.Drawing.Point(105, 34)
            Me.LabelT604.myB = 0
            Me.LabelT604.myComplemento2 = False
            Me.LabelT604.myDimValue = 2
            Me.LabelT604.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
            Me.LabelT604.myFloatingPoint = False
            Me.LabelT604.myFormat = "0"
            Me.LabelT604.myItemsCP = Nothing
            Me.LabelT604.myOffset = 0
            Me.LabelT604.myP = 0
            Me.LabelT604.myValue = ""
            Me.LabelT604.Name = "LabelT604"
            Me.LabelT604.Size = New System.Drawing.Size(59, 21)
            Me.LabelT604.TabIndex = 1128
            Me.LabelT604.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.ToolTipPar.SetToolTip(Me.LabelT604, "11.40")
            '
            'LabelT603
            '
            Me.LabelT603.BackColor = System.Drawing.Color.White
            Me.LabelT603.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.LabelT603.Livello = 2
            Me.LabelT603.Location = New System.Drawing.Point(125, 34)
            Me.LabelT603.myB = 0
            Me.LabelT603.myComplemento2 = False
            Me.LabelT603.myDimValue = 2
            Me.LabelT603.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
            Me.LabelT603.myFloatingPoint = False
            Me.LabelT603.myFormat = "0"
            Me.LabelT603.myItemsCP = Nothing
            Me.LabelT603.myOffset = 0
            Me.LabelT603.myP = 0
            Me.LabelT603.myValue = ""
            Me.LabelT603.Name = "LabelT603"
            Me.LabelT603.Size = New System.Drawing.Size(59, 21)
            Me.LabelT603.TabIndex = 1127
            Me.LabelT603.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.ToolTipPar.SetToolTip(Me.LabelT603, "11.38")
            '
            'LabelT590
            '
            Me.LabelT590.BackColor = System.Drawing.Color.White
            Me.LabelT590.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.LabelT590.Livello = 2
            Me.LabelT590.Location = New System.Drawing.Point(145, 66)
            Me.LabelT590.myB = 0
            Me.LabelT590.myComplemento2 = False
            Me.LabelT590.myDimValue = 1
            Me.LabelT590.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
            Me.LabelT590.myFloatingPoint = False
            Me.LabelT590.myFormat = "0.0"
            Me.LabelT590.myItemsCP = Nothing
            Me.LabelT590.myOffset = 0
            Me.LabelT590.myP = 0
            Me.LabelT590.myValue = ""
            Me.LabelT590.Name = "LabelT590"
            Me.LabelT590.Size = New System.Drawing.Size(59, 21)
            Me.LabelT590.TabIndex = 1123
            Me.LabelT590.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.ToolTipPar.SetToolTip(Me.LabelT590, "11.27")
            '
            'LabelT589
            '
            Me.LabelT589.BackColor = System.Drawing.Color.White
            Me.LabelT589.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.LabelT589.Livello = 2
            Me.LabelT589.Location = New System.Drawing.Point(145, 34)
            Me.LabelT589.myB = 0
            Me.LabelT589.myComplemento2 = False
            Me.LabelT589.myDimValue = 1
            Me.LabelT589.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
            Me.LabelT589.myFloatingPoint = False
            Me.LabelT589.myFormat = "0.0"
            Me.LabelT589.myItemsCP = Nothing
            Me.LabelT589.myOffset = 0
            Me.LabelT589.myP = 0
            Me.LabelT589.myValue = ""
            Me.LabelT589.Name = "LabelT589"
            Me.LabelT589.Size = New System.Drawing.Size(59, 21)
            Me.LabelT589.TabIndex = 1122
            Me.LabelT589.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.ToolTipPar.SetToolTip(Me.LabelT589, "11.27")
            '
            'LabelT497
            '
            Me.LabelT497.BackColor = System.Drawing.Color.White
            Me.LabelT497.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.LabelT497.Livello = 2
            Me.LabelT497.Location = New System.Drawing.Point(145, 98)
            Me.LabelT497.myB = 0
            Me.LabelT497.myComplemento2 = False
            Me.LabelT497.myDimValue = 1
            Me.LabelT497.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
            Me.LabelT497.myFloatingPoint = False
            Me.LabelT497.myFormat = "0.0"
            Me.LabelT497.myItemsCP = Nothing
            Me.LabelT497.myOffset = 0
            Me.LabelT497.myP = 0
            Me.LabelT497.myValue = ""
            Me.LabelT497.Name = "LabelT497"
            Me.LabelT497.Size = New System.Drawing.Size(59, 21)
            Me.LabelT497.TabIndex = 1121
            Me.LabelT497.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.ToolTipPar.SetToolTip(Me.LabelT497, "11.27")
            '
            'Label456
            '
            Me.Label456.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label456.Location = New System.Drawing.Point(143, 16)
            Me.Label456.Name = "Label456"
            Me.Label456.Size = New System.Drawing.Size(61, 15)
            Me.Label456.TabIndex = 1116
            Me.Label456.Tag = "587"
            Me.Label456.Text = "VALORE"

    End Sub

End Class
