Imports System.Data.SqlClient
Imports System.IO.Ports
Imports System.Math
Imports System.Data.SqlServerCe

Partial Public Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponentPart18()


            '
            'NumericUpDownT423
            '
            Me.NumericUpDownT423.Location = New System.Drawing.Point(950, 86)
            Me.NumericUpDownT423.myB = 0
            Me.NumericUpDownT423.myDimValue = 1
            Me.NumericUpDownT423.myEnabled = True
            Me.NumericUpDownT423.myOffset = 0
            Me.NumericUpDownT423.myP = 0
            Me.NumericUpDownT423.Name = "NumericUpDownT423"
            Me.NumericUpDownT423.Size = New System.Drawing.Size(161, 21)
            Me.NumericUpDownT423.TabIndex = 625
            Me.NumericUpDownT423.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT423, "02.44")
            Me.NumericUpDownT423.Value = New Decimal(New Integer() {30, 0, 0, 0})
            '
            'NumericUpDownT422
            '
            Me.NumericUpDownT422.AccessibleDescription = ""
            Me.NumericUpDownT422.AccessibleName = ""
            Me.NumericUpDownT422.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT422.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT422.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT422.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT422.ItemsCP = Nothing
            Me.NumericUpDownT422.Livello = 2
            Me.NumericUpDownT422.Location = New System.Drawing.Point(950, 152)
            Me.NumericUpDownT422.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
            Me.NumericUpDownT422.myB = 0
            Me.NumericUpDownT422.myDimValue = 2
            Me.NumericUpDownT422.myEnabled = True
            Me.NumericUpDownT422.myOffset = 0
            Me.NumericUpDownT422.myP = 0
            Me.NumericUpDownT422.Name = "NumericUpDownT422"
            Me.NumericUpDownT422.Size = New System.Drawing.Size(161, 21)
            Me.NumericUpDownT422.TabIndex = 623
            Me.NumericUpDownT422.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT422, "02.45")
            '
            'NumericUpDownT413
            '
            Me.NumericUpDownT413.AccessibleDescription = ""
            Me.NumericUpDownT413.AccessibleName = ""
            Me.NumericUpDownT413.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT413.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT413.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT413.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT413.ItemsCP = Nothing
            Me.NumericUpDownT413.Livello = 2
            Me.NumericUpDownT413.Location = New System.Drawing.Point(385, 86)
            Me.NumericUpDownT413.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
            Me.NumericUpDownT413.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
            Me.NumericUpDownT413.myB = 0
            Me.NumericUpDownT413.myDimValue = 1
            Me.NumericUpDownT413.myEnabled = True
            Me.NumericUpDownT413.myOffset = 0
            Me.NumericUpDownT413.myP = 0
            Me.NumericUpDownT413.Name = "NumericUpDownT413"
            Me.NumericUpDownT413.Size = New System.Drawing.Size(161, 21)
            Me.NumericUpDownT413.TabIndex = 621
            Me.NumericUpDownT413.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT413, "02.43")
            Me.NumericUpDownT413.Value = New Decimal(New Integer() {10, 0, 0, 0})
            '
            'NumericUpDownT412
            '
            Me.NumericUpDownT412.AccessibleDescription = ""
            Me.NumericUpDownT412.AccessibleName = ""
            Me.NumericUpDownT412.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT412.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT412.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT412.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT412.ItemsCP = Nothing
            Me.NumericUpDownT412.Livello = 2
            Me.NumericUpDownT412.Location = New System.Drawing.Point(950, 130)
            Me.NumericUpDownT412.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
            Me.NumericUpDownT412.myB = 0
            Me.NumericUpDownT412.myDimValue = 2
            Me.NumericUpDownT412.myEnabled = True
            Me.NumericUpDownT412.myOffset = 0
            Me.NumericUpDownT412.myP = 0
            Me.NumericUpDownT412.Name = "NumericUpDownT412"
            Me.NumericUpDownT412.Size = New System.Drawing.Size(161, 21)
            Me.NumericUpDownT412.TabIndex = 619
            Me.NumericUpDownT412.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT412, "02.42")
            Me.NumericUpDownT412.Value = New Decimal(New Integer() {100, 0, 0, 0})
            '
            'NumericUpDownT411
            '
            Me.NumericUpDownT411.AccessibleDescription = ""
            Me.NumericUpDownT411.AccessibleName = ""
            Me.NumericUpDownT411.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT411.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT411.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT411.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT411.ItemsCP = New String() {"0=OFF", "1=MANUALE", "2=AUTOMATICA"}
            Me.NumericUpDownT411.Livello = 2
            Me.NumericUpDownT411.Location = New System.Drawing.Point(950, 108)
            Me.NumericUpDownT411.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
            Me.NumericUpDownT411.myB = 0
            Me.NumericUpDownT411.myDimValue = 1
            Me.NumericUpDownT411.myEnabled = True
            Me.NumericUpDownT411.myOffset = 0
            Me.NumericUpDownT411.myP = 0
            Me.NumericUpDownT411.Name = "NumericUpDownT411"
            Me.NumericUpDownT411.Size = New System.Drawing.Size(161, 21)
            Me.NumericUpDownT411.TabIndex = 617
            Me.NumericUpDownT411.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT411, "02.41")
            Me.NumericUpDownT411.Value = New Decimal(New Integer() {2, 0, 0, 0})
            '
            'NumericUpDownT168
            '
            Me.NumericUpDownT168.AccessibleDescription = ""
            Me.NumericUpDownT168.AccessibleName = "EX 02.36"
            Me.NumericUpDownT168.BackColor = System.Drawing.Color.Yellow
            Me.NumericUpDownT168.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT168.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT168.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT168.ItemsCP = New String() {"0=GAS", "1=OIL"}
            Me.NumericUpDownT168.Livello = 2
            Me.NumericUpDownT168.Location = New System.Drawing.Point(782, 63)
            Me.NumericUpDownT168.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
            Me.NumericUpDownT168.myB = 0
            Me.NumericUpDownT168.myDimValue = 1
            Me.NumericUpDownT168.myEnabled = True
            Me.NumericUpDownT168.myOffset = 0
            Me.NumericUpDownT168.myP = 0
            Me.NumericUpDownT168.Name = "NumericUpDownT168"
            Me.NumericUpDownT168.Size = New System.Drawing.Size(161, 21)
            Me.NumericUpDownT168.TabIndex = 609
            Me.NumericUpDownT168.Tag = ""
            Me.NumericUpDownT168.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.NumericUpDownT168.Visible = False
            '
            'NumericUpDownT171
            '
            Me.NumericUpDownT171.AccessibleDescription = ""
            Me.NumericUpDownT171.AccessibleName = ""
            Me.NumericUpDownT171.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT171.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT171.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT171.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT171.ItemsCP = New String() {"0=OFF", "1=BI-FUEL MANUAL", "2=BI-FUEL AUTO NC", "3=BI-FUEL AUTO NO"}
            Me.NumericUpDownT171.Livello = 1
            Me.NumericUpDownT171.Location = New System.Drawing.Point(950, 20)
            Me.NumericUpDownT171.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
            Me.NumericUpDownT171.myB = 0
            Me.NumericUpDownT171.myDimValue = 1
            Me.NumericUpDownT171.myEnabled = True
            Me.NumericUpDownT171.myOffset = 0
            Me.NumericUpDownT171.myP = 0
            Me.NumericUpDownT171.Name = "NumericUpDownT171"
            Me.NumericUpDownT171.Size = New System.Drawing.Size(161, 21)
            Me.NumericUpDownT171.TabIndex = 613
            Me.NumericUpDownT171.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT171, "02.34")
            '
            'NumericUpDownT172
            '
            Me.NumericUpDownT172.AccessibleDescription = ""
            Me.NumericUpDownT172.AccessibleName = ""
            Me.NumericUpDownT172.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT172.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT172.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT172.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT172.ItemsCP = New String() {"0=MONOSTADIO", "1=BISTADIO", "2=TRISTADIO", "3=Modulating"}
            Me.NumericUpDownT172.Livello = 1
            Me.NumericUpDownT172.Location = New System.Drawing.Point(950, 42)
            Me.NumericUpDownT172.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
            Me.NumericUpDownT172.myB = 0
            Me.NumericUpDownT172.myDimValue = 1
            Me.NumericUpDownT172.myEnabled = True
            Me.NumericUpDownT172.myOffset = 0
            Me.NumericUpDownT172.myP = 0
            Me.NumericUpDownT172.Name = "NumericUpDownT172"
            Me.NumericUpDownT172.Size = New System.Drawing.Size(161, 21)
            Me.NumericUpDownT172.TabIndex = 615
            Me.NumericUpDownT172.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT172, "02.35")
            '
            'NumericUpDownT333
            '
            Me.NumericUpDownT333.AccessibleDescription = ""
            Me.NumericUpDownT333.AccessibleName = ""
            Me.NumericUpDownT333.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT333.DecimalPlaces = 1
            Me.NumericUpDownT333.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT333.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT333.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT333.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
            Me.NumericUpDownT333.ItemsCP = Nothing
            Me.NumericUpDownT333.Livello = 2
            Me.NumericUpDownT333.Location = New System.Drawing.Point(385, 174)
            Me.NumericUpDownT333.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
            Me.NumericUpDownT333.myB = 0
            Me.NumericUpDownT333.myDimValue = 2
            Me.NumericUpDownT333.myEnabled = True
            Me.NumericUpDownT333.myOffset = 0
            Me.NumericUpDownT333.myP = 0
            Me.NumericUpDownT333.Name = "NumericUpDownT333"
            Me.NumericUpDownT333.Size = New System.Drawing.Size(161, 21)
            Me.NumericUpDownT333.TabIndex = 566
            Me.NumericUpDownT333.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT333, "02.05")
            '
            'NumericUpDownT339
            '
            Me.NumericUpDownT339.AccessibleDescription = ""
            Me.NumericUpDownT339.AccessibleName = ""
            Me.NumericUpDownT339.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT339.DecimalPlaces = 1
            Me.NumericUpDownT339.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT339.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT339.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT339.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
            Me.NumericUpDownT339.ItemsCP = Nothing
            Me.NumericUpDownT339.Livello = 2
            Me.NumericUpDownT339.Location = New System.Drawing.Point(385, 306)
            Me.NumericUpDownT339.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
            Me.NumericUpDownT339.myB = 0
            Me.NumericUpDownT339.myDimValue = 2
            Me.NumericUpDownT339.myEnabled = True
            Me.NumericUpDownT339.myOffset = 0
            Me.NumericUpDownT339.myP = 0
            Me.NumericUpDownT339.Name = "NumericUpDownT339"
            Me.NumericUpDownT339.Size = New System.Drawing.Size(161, 21)
            Me.NumericUpDownT339.TabIndex = 550
            Me.NumericUpDownT339.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT339, "02.11")
            Me.NumericUpDownT339.Value = New Decimal(New Integer() {2, 0, 0, 0})
            '
            'NumericUpDownT334
            '
            Me.NumericUpDownT334.AccessibleDescription = ""
            Me.NumericUpDownT334.AccessibleName = ""
            Me.NumericUpDownT334.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT334.DecimalPlaces = 1
            Me.NumericUpDownT334.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT334.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT334.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT334.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
            Me.NumericUpDownT334.ItemsCP = Nothing
            Me.NumericUpDownT334.Livello = 2
            Me.NumericUpDownT334.Location = New System.Drawing.Point(385, 196)
            Me.NumericUpDownT334.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
            Me.NumericUpDownT334.myB = 0
            Me.NumericUpDownT334.myDimValue = 2
            Me.NumericUpDownT334.myEnabled = True
            Me.NumericUpDownT334.myOffset = 0
            Me.NumericUpDownT334.myP = 0
            Me.NumericUpDownT334.Name = "NumericUpDownT334"
            Me.NumericUpDownT334.Size = New System.Drawing.Size(161, 21)
            Me.NumericUpDownT334.TabIndex = 567
            Me.NumericUpDownT334.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT334, "02.06")
            '
            'NumericUpDownT356
            '
            Me.NumericUpDownT356.AccessibleDescription = ""
            Me.NumericUpDownT356.AccessibleName = ""
            Me.NumericUpDownT356.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT356.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT356.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT356.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT356.ItemsCP = Nothing
            Me.NumericUpDownT356.Livello = 2
            Me.NumericUpDownT356.Location = New System.Drawing.Point(385, 482)
            Me.NumericUpDownT356.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
            Me.NumericUpDownT356.myB = 0
            Me.NumericUpDownT356.myDimValue = 2
            Me.NumericUpDownT356.myEnabled = True
            Me.NumericUpDownT356.myOffset = 0
            Me.NumericUpDownT356.myP = 0
            Me.NumericUpDownT356.Name = "NumericUpDownT356"
            Me.NumericUpDownT356.Size = New System.Drawing.Size(161, 21)
            Me.NumericUpDownT356.TabIndex = 551
            Me.NumericUpDownT356.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT356, "02.19")
            Me.NumericUpDownT356.Value = New Decimal(New Integer() {60, 0, 0, 0})
            '
            'NumericUpDownT340
            '
            Me.NumericUpDownT340.AccessibleDescription = ""
            Me.NumericUpDownT340.AccessibleName = ""
            Me.NumericUpDownT340.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT340.DecimalPlaces = 1
            Me.NumericUpDownT340.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT340.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT340.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT340.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
            Me.NumericUpDownT340.ItemsCP = Nothing
            Me.NumericUpDownT340.Livello = 2
            Me.NumericUpDownT340.Location = New System.Drawing.Point(385, 328)
            Me.NumericUpDownT340.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
            Me.NumericUpDownT340.myB = 0
            Me.NumericUpDownT340.myDimValue = 2
            Me.NumericUpDownT340.myEnabled = True
            Me.NumericUpDownT340.myOffset = 0
            Me.NumericUpDownT340.myP = 0
            Me.NumericUpDownT340.Name = "NumericUpDownT340"
            Me.NumericUpDownT340.Size = New System.Drawing.Size(161, 21)
            Me.NumericUpDownT340.TabIndex = 549
            Me.NumericUpDownT340.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT340, "02.12")
            Me.NumericUpDownT340.Value = New Decimal(New Integer() {1, 0, 0, 0})
            '
            'NumericUpDownT353
            '
            Me.NumericUpDownT353.AccessibleDescription = ""
            Me.NumericUpDownT353.AccessibleName = ""
            Me.NumericUpDownT353.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT353.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT353.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT353.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT353.ItemsCP = Nothing
            Me.NumericUpDownT353.Livello = 2
            Me.NumericUpDownT353.Location = New System.Drawing.Point(385, 416)
            Me.NumericUpDownT353.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
            Me.NumericUpDownT353.myB = 0
            Me.NumericUpDownT353.myDimValue = 1
            Me.NumericUpDownT353.myEnabled = True
            Me.NumericUpDownT353.myOffset = 0
            Me.NumericUpDownT353.myP = 0
            Me.NumericUpDownT353.Name = "NumericUpDownT353"
            Me.NumericUpDownT353.Size = New System.Drawing.Size(161, 21)
            Me.NumericUpDownT353.TabIndex = 552
            Me.NumericUpDownT353.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT353, "02.16")
            Me.NumericUpDownT353.Value = New Decimal(New Integer() {100, 0, 0, 0})
            '
            'NumericUpDownT357
            '
            Me.NumericUpDownT357.AccessibleDescription = ""
            Me.NumericUpDownT357.AccessibleName = ""
            Me.NumericUpDownT357.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT357.DecimalPlaces = 1
            Me.NumericUpDownT357.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT357.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT357.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT357.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
            Me.NumericUpDownT357.ItemsCP = Nothing
            Me.NumericUpDownT357.Livello = 2
            Me.NumericUpDownT357.Location = New System.Drawing.Point(385, 504)
            Me.NumericUpDownT357.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
            Me.NumericUpDownT357.Minimum = New Decimal(New Integer() {2, 0, 0, 65536})
            Me.NumericUpDownT357.myB = 0
            Me.NumericUpDownT357.myDimValue = 1
            Me.NumericUpDownT357.myEnabled = True
            Me.NumericUpDownT357.myOffset = 0
            Me.NumericUpDownT357.myP = 0
            Me.NumericUpDownT357.Name = "NumericUpDownT357"
            Me.NumericUpDownT357.Size = New System.Drawing.Size(161, 21)
            Me.NumericUpDownT357.TabIndex = 548
            Me.NumericUpDownT357.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT357, "02.20")
            Me.NumericUpDownT357.Value = New Decimal(New Integer() {2, 0, 0, 65536})
            '
            'NumericUpDownT350
            '
            Me.NumericUpDownT350.AccessibleDescription = ""
            Me.NumericUpDownT350.AccessibleName = ""
            Me.NumericUpDownT350.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT350.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT350.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT350.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT350.ItemsCP = Nothing
            Me.NumericUpDownT350.Livello = 2
            Me.NumericUpDownT350.Location = New System.Drawing.Point(385, 350)
            Me.NumericUpDownT350.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
            Me.NumericUpDownT350.myB = 0
            Me.NumericUpDownT350.myDimValue = 2
            Me.NumericUpDownT350.myEnabled = True
            Me.NumericUpDownT350.myOffset = 0
            Me.NumericUpDownT350.myP = 0
            Me.NumericUpDownT350.Name = "NumericUpDownT350"
            Me.NumericUpDownT350.Size = New System.Drawing.Size(161, 21)
            Me.NumericUpDownT350.TabIndex = 547
            Me.NumericUpDownT350.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT350, "02.13")
            Me.NumericUpDownT350.Value = New Decimal(New Integer() {90, 0, 0, 0})
            '
            'NumericUpDownT354
            '
            Me.NumericUpDownT354.AccessibleDescription = ""
            Me.NumericUpDownT354.AccessibleName = ""
            Me.NumericUpDownT354.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT354.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT354.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT354.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT354.ItemsCP = Nothing
            Me.NumericUpDownT354.Livello = 2
            Me.NumericUpDownT354.Location = New System.Drawing.Point(385, 438)
            Me.NumericUpDownT354.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
            Me.NumericUpDownT354.myB = 0
            Me.NumericUpDownT354.myDimValue = 1
            Me.NumericUpDownT354.myEnabled = True
            Me.NumericUpDownT354.myOffset = 0
            Me.NumericUpDownT354.myP = 0
            Me.NumericUpDownT354.Name = "NumericUpDownT354"
            Me.NumericUpDownT354.Size = New System.Drawing.Size(161, 21)
            Me.NumericUpDownT354.TabIndex = 553
            Me.NumericUpDownT354.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT354, "02.17")
            Me.NumericUpDownT354.Value = New Decimal(New Integer() {25, 0, 0, 0})
            '
            'NumericUpDownT335
            '
            Me.NumericUpDownT335.AccessibleDescription = ""
            Me.NumericUpDownT335.AccessibleName = ""
            Me.NumericUpDownT335.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT335.DecimalPlaces = 1
            Me.NumericUpDownT335.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT335.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT335.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT335.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
            Me.NumericUpDownT335.ItemsCP = Nothing
            Me.NumericUpDownT335.Livello = 2
            Me.NumericUpDownT335.Location = New System.Drawing.Point(385, 218)
            Me.NumericUpDownT335.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
            Me.NumericUpDownT335.myB = 0
            Me.NumericUpDownT335.myDimValue = 2
            Me.NumericUpDownT335.myEnabled = True
            Me.NumericUpDownT335.myOffset = 0
            Me.NumericUpDownT335.myP = 0
            Me.NumericUpDownT335.Name = "NumericUpDownT335"
            Me.NumericUpDownT335.Size = New System.Drawing.Size(161, 21)
            Me.NumericUpDownT335.TabIndex = 568
            Me.NumericUpDownT335.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT335, "02.07")
            '
            'NumericUpDownT355
            '
            Me.NumericUpDownT355.AccessibleDescription = ""
            Me.NumericUpDownT355.AccessibleName = ""
            Me.NumericUpDownT355.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT355.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT355.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT355.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT355.ItemsCP = Nothing
            Me.NumericUpDownT355.Livello = 2
            Me.NumericUpDownT355.Location = New System.Drawing.Point(385, 460)
            Me.NumericUpDownT355.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
            Me.NumericUpDownT355.myB = 0
            Me.NumericUpDownT355.myDimValue = 1
            Me.NumericUpDownT355.myEnabled = True
            Me.NumericUpDownT355.myOffset = 0
            Me.NumericUpDownT355.myP = 0
            Me.NumericUpDownT355.Name = "NumericUpDownT355"
            Me.NumericUpDownT355.Size = New System.Drawing.Size(161, 21)
            Me.NumericUpDownT355.TabIndex = 554
            Me.NumericUpDownT355.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT355, "02.18")
            Me.NumericUpDownT355.Value = New Decimal(New Integer() {50, 0, 0, 0})
            '
            'NumericUpDownT337
            '
            Me.NumericUpDownT337.AccessibleDescription = ""
            Me.NumericUpDownT337.AccessibleName = ""
            Me.NumericUpDownT337.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT337.DecimalPlaces = 1
            Me.NumericUpDownT337.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT337.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT337.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT337.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
            Me.NumericUpDownT337.ItemsCP = Nothing
            Me.NumericUpDownT337.Livello = 2
            Me.NumericUpDownT337.Location = New System.Drawing.Point(385, 262)
            Me.NumericUpDownT337.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
            Me.NumericUpDownT337.myB = 0
            Me.NumericUpDownT337.myDimValue = 2
            Me.NumericUpDownT337.myEnabled = True
            Me.NumericUpDownT337.myOffset = 0
            Me.NumericUpDownT337.myP = 0
            Me.NumericUpDownT337.Name = "NumericUpDownT337"
            Me.NumericUpDownT337.Size = New System.Drawing.Size(161, 21)
            Me.NumericUpDownT337.TabIndex = 570
            Me.NumericUpDownT337.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT337, "02.09")
            '
            'NumericUpDownT331
            '
            Me.NumericUpDownT331.AccessibleDescription = ""
            Me.NumericUpDownT331.AccessibleName = ""
            Me.NumericUpDownT331.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT331.DecimalPlaces = 1
            Me.NumericUpDownT331.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT331.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT331.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT331.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
            Me.NumericUpDownT331.ItemsCP = Nothing
            Me.NumericUpDownT331.Livello = 2
            Me.NumericUpDownT331.Location = New System.Drawing.Point(385, 64)
            Me.NumericUpDownT331.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
            Me.NumericUpDownT331.myB = 0
            Me.NumericUpDownT331.myDimValue = 2
            Me.NumericUpDownT331.myEnabled = True
            Me.NumericUpDownT331.myOffset = 0
            Me.NumericUpDownT331.myP = 0
            Me.NumericUpDownT331.Name = "NumericUpDownT331"
            Me.NumericUpDownT331.Size = New System.Drawing.Size(161, 21)
            Me.NumericUpDownT331.TabIndex = 562
            Me.NumericUpDownT331.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT331, "02.02")
            Me.NumericUpDownT331.Value = New Decimal(New Integer() {1, 0, 0, 0})
            '
            'NumericUpDownT336
            '
            Me.NumericUpDownT336.AccessibleDescription = ""
            Me.NumericUpDownT336.AccessibleName = ""
            Me.NumericUpDownT336.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT336.DecimalPlaces = 1
            Me.NumericUpDownT336.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT336.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT336.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT336.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
            Me.NumericUpDownT336.ItemsCP = Nothing
            Me.NumericUpDownT336.Livello = 2
            Me.NumericUpDownT336.Location = New System.Drawing.Point(385, 240)
            Me.NumericUpDownT336.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
            Me.NumericUpDownT336.myB = 0
            Me.NumericUpDownT336.myDimValue = 2
            Me.NumericUpDownT336.myEnabled = True
            Me.NumericUpDownT336.myOffset = 0
            Me.NumericUpDownT336.myP = 0
            Me.NumericUpDownT336.Name = "NumericUpDownT336"
            Me.NumericUpDownT336.Size = New System.Drawing.Size(161, 21)
            Me.NumericUpDownT336.TabIndex = 571
            Me.NumericUpDownT336.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT336, "02.08")
            '
            'NumericUpDownT351
            '
            Me.NumericUpDownT351.AccessibleDescription = ""
            Me.NumericUpDownT351.AccessibleName = ""
            Me.NumericUpDownT351.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT351.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT351.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT351.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT351.ItemsCP = Nothing
            Me.NumericUpDownT351.Livello = 2
            Me.NumericUpDownT351.Location = New System.Drawing.Point(385, 372)
            Me.NumericUpDownT351.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
            Me.NumericUpDownT351.myB = 0
            Me.NumericUpDownT351.myDimValue = 2
            Me.NumericUpDownT351.myEnabled = True
            Me.NumericUpDownT351.myOffset = 0
            Me.NumericUpDownT351.myP = 0
            Me.NumericUpDownT351.Name = "NumericUpDownT351"
            Me.NumericUpDownT351.Size = New System.Drawing.Size(161, 21)
            Me.NumericUpDownT351.TabIndex = 556
            Me.NumericUpDownT351.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT351, "02.14")
            Me.NumericUpDownT351.Value = New Decimal(New Integer() {20, 0, 0, 0})
            '
            'NumericUpDownT297
            '
            Me.NumericUpDownT297.AccessibleDescription = ""
            Me.NumericUpDownT297.AccessibleName = ""
            Me.NumericUpDownT297.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT297.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT297.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT297.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT297.ItemsCP = New String() {"0=MONOSTADIO", "1=BISTADIO", "2=TRISTADIO", "3=MODULANTE 3P", "4=MODULANTE 0-10V", "5=MODULANTE 4-20mA"}
            Me.NumericUpDownT297.Livello = 2
            Me.NumericUpDownT297.Location = New System.Drawing.Point(385, 20)
            Me.NumericUpDownT297.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
            Me.NumericUpDownT297.myB = 0
            Me.NumericUpDownT297.myDimValue = 1
            Me.NumericUpDownT297.myEnabled = True
            Me.NumericUpDownT297.myOffset = 0
            Me.NumericUpDownT297.myP = 0
            Me.NumericUpDownT297.Name = "NumericUpDownT297"
            Me.NumericUpDownT297.Size = New System.Drawing.Size(161, 21)
            Me.NumericUpDownT297.TabIndex = 586
            Me.NumericUpDownT297.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT297, "02.03")
            Me.NumericUpDownT297.Value = New Decimal(New Integer() {2, 0, 0, 0})
            '
            'NumericUpDownT298
            '
            Me.NumericUpDownT298.AccessibleDescription = ""
            Me.NumericUpDownT298.AccessibleName = ""
            Me.NumericUpDownT298.BackColor = System.Drawing.Color.White
            Me.NumericUpDownT298.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.NumericUpDownT298.ForeColor = System.Drawing.SystemColors.WindowText
            Me.NumericUpDownT298.ForeColor_OOR = System.Drawing.Color.Red
            Me.NumericUpDownT298.ItemsCP = New String() {"0=OFF", "1=PRESSIONE", "2=TEMPO"}
            Me.NumericUpDownT298.Livello = 2
            Me.NumericUpDownT298.Location = New System.Drawing.Point(385, 42)
            Me.NumericUpDownT298.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
            Me.NumericUpDownT298.myB = 0
            Me.NumericUpDownT298.myDimValue = 1
            Me.NumericUpDownT298.myEnabled = True
            Me.NumericUpDownT298.myOffset = 0
            Me.NumericUpDownT298.myP = 0
            Me.NumericUpDownT298.Name = "NumericUpDownT298"
            Me.NumericUpDownT298.Size = New System.Drawing.Size(161, 21)
            Me.NumericUpDownT298.TabIndex = 587
            Me.NumericUpDownT298.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.ToolTipPar.SetToolTip(Me.NumericUpDownT298, "02.01")
            Me.NumericUpDownT298.Value = New Decimal(New Integer() {2, 0, 0, 0})
            '
            'TP_Gen_Sonda
            '
            Me.TP_Gen_Sonda.AccessibleDescription = ""
            Me.TP_Gen_Sonda.BackColor = System.Drawing.Color.Lavender
            Me.TP_Gen_Sonda.Controls.Add(Me.Label1029)
            Me.TP_Gen_Sonda.Controls.Add(Me.Label1028)
            Me.TP_Gen_Sonda.Controls.Add(Me.Label989)
            Me.TP_Gen_Sonda.Controls.Add(Me.Label896)
            Me.TP_Gen_Sonda.Controls.Add(Me.Label828)
            Me.TP_Gen_Sonda.Controls.Add(Me.Label492)
            Me.TP_Gen_Sonda.Controls.Add(Me.Label812)
            Me.TP_Gen_Sonda.Controls.Add(Me.Label814)
            Me.TP_Gen_Sonda.Controls.Add(Me.Label536)
            Me.TP_Gen_Sonda.Controls.Add(Me.Label534)
            Me.TP_Gen_Sonda.Controls.Add(Me.Label533)
            Me.TP_Gen_Sonda.Controls.Add(Me.Label531)
            Me.TP_Gen_Sonda.Controls.Add(Me.Label528)
            Me.TP_Gen_Sonda.Controls.Add(Me.Label526)
            Me.TP_Gen_Sonda.Controls.Add(Me.Label525)
            Me.TP_Gen_Sonda.Controls.Add(Me.Label523)
            Me.TP_Gen_Sonda.Controls.Add(Me.Label358)
            Me.TP_Gen_Sonda.Controls.Add(Me.Label28)
            Me.TP_Gen_Sonda.Controls.Add(Me.Label82)
            Me.TP_Gen_Sonda.Controls.Add(Me.Label60)
            Me.TP_Gen_Sonda.Controls.Add(Me.NumericUpDownT453)
            Me.TP_Gen_Sonda.Controls.Add(Me.NumericUpDownT452)
            Me.TP_Gen_Sonda.Controls.Add(Me.NumericUpDownT419)
            Me.TP_Gen_Sonda.Controls.Add(Me.NumericUpDownT270)
            Me.TP_Gen_Sonda.Controls.Add(Me.NumericUpDownT179)
            Me.TP_Gen_Sonda.Controls.Add(Me.NumericUpDownT167)
            Me.TP_Gen_Sonda.Controls.Add(Me.NumericUpDownT169)
            Me.TP_Gen_Sonda.Controls.Add(Me.NumericUpDownT170)
            Me.TP_Gen_Sonda.Controls.Add(Me.NumericUpDownT41)
            Me.TP_Gen_Sonda.Controls.Add(Me.NumericUpDownT40)
            Me.TP_Gen_Sonda.Controls.Add(Me.NumericUpDownT39)
            Me.TP_Gen_Sonda.Controls.Add(Me.NumericUpDownT38)
            Me.TP_Gen_Sonda.Controls.Add(Me.NumericUpDownT37)
            Me.TP_Gen_Sonda.Controls.Add(Me.NumericUpDownT36)
            Me.TP_Gen_Sonda.Controls.Add(Me.NumericUpDownT35)
            Me.TP_Gen_Sonda.Controls.Add(Me.NumericUpDownT34)
            Me.TP_Gen_Sonda.Controls.Add(Me.NumericUpDownT33)
            Me.TP_Gen_Sonda.Controls.Add(Me.NumericUpDownT399)
            Me.TP_Gen_Sonda.Controls.Add(Me.NumericUpDownT395)
            Me.TP_Gen_Sonda.Controls.Add(Me.NumericUpDownT312)
            Me.TP_Gen_Sonda.Location = New System.Drawing.Point(4, 22)
            Me.TP_Gen_Sonda.Name = "TP_Gen_Sonda"
            Me.TP_Gen_Sonda.Size = New System.Drawing.Size(1148, 548)
            Me.TP_Gen_Sonda.TabIndex = 12
            Me.TP_Gen_Sonda.Tag = "169"
            Me.TP_Gen_Sonda.Text = "SONDA FUMI"
            Me.TP_Gen_Sonda.UseVisualStyleBackColor = True
            '
            'Label1029
            '
            Me.Label1029.AutoEllipsis = True
            Me.Label1029.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label1029.ForeColor = System.Drawing.Color.Black
            Me.Label1029.Location = New System.Drawing.Point(30, 499)
            Me.Label1029.Name = "Label1029"
            Me.Label1029.Size = New System.Drawing.Size(340, 15)
            Me.Label1029.TabIndex = 632
            Me.Label1029.Tag = "776"
            Me.Label1029.Text = "ISTERESI ALLARME CO (ppm)"
            Me.ToolTipPar.SetToolTip(Me.Label1029, "03.16")
            '
            'Label1028
            '
            Me.Label1028.AutoEllipsis = True
            Me.Label1028.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label1028.ForeColor = System.Drawing.Color.Black
            Me.Label1028.Location = New System.Drawing.Point(30, 475)
            Me.Label1028.Name = "Label1028"
            Me.Label1028.Size = New System.Drawing.Size(340, 15)
            Me.Label1028.TabIndex = 630
            Me.Label1028.Tag = "775"
            Me.Label1028.Text = "SOGLIA CO (ppm)"
            Me.ToolTipPar.SetToolTip(Me.Label1028, "03.15")
            '
            'Label989
            '
            Me.Label989.AutoEllipsis = True
            Me.Label989.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label989.ForeColor = System.Drawing.Color.Black
            Me.Label989.Location = New System.Drawing.Point(30, 81)
            Me.Label989.Name = "Label989"
            Me.Label989.Size = New System.Drawing.Size(340, 15)
            Me.Label989.TabIndex = 628
            Me.Label989.Tag = "741"
            Me.Label989.Text = "SOGLIA SPEGNIMENTO BRUCIATORE"
            Me.ToolTipPar.SetToolTip(Me.Label989, "03.14")
            '
            'Label896
            '
            Me.Label896.AutoEllipsis = True
            Me.Label896.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label896.ForeColor = System.Drawing.Color.Black
            Me.Label896.Location = New System.Drawing.Point(30, 345)
            Me.Label896.Name = "Label896"
            Me.Label896.Size = New System.Drawing.Size(340, 15)
            Me.Label896.TabIndex = 626
            Me.Label896.Tag = "646"
            Me.Label896.Text = "RITARDO RISCALDAMENTO SONDA OSSIGENO (min)"
            Me.ToolTipPar.SetToolTip(Me.Label896, "03.13")
            '
            'Label828
            '
            Me.Label828.AutoEllipsis = True
            Me.Label828.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label828.ForeColor = System.Drawing.Color.Black
            Me.Label828.Location = New System.Drawing.Point(30, 446)
            Me.Label828.Name = "Label828"
            Me.Label828.Size = New System.Drawing.Size(340, 15)
            Me.Label828.TabIndex = 624
            Me.Label828.Tag = "609"
            Me.Label828.Text = "ECO-START - ISTERESI (K)"
            Me.ToolTipPar.SetToolTip(Me.Label828, "02.40")
            '
            'Label492
            '
            Me.Label492.AutoEllipsis = True
            Me.Label492.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label492.ForeColor = System.Drawing.Color.Black
            Me.Label492.Location = New System.Drawing.Point(30, 398)
            Me.Label492.Name = "Label492"
            Me.Label492.Size = New System.Drawing.Size(340, 15)
            Me.Label492.TabIndex = 620
            Me.Label492.Tag = "595"
            Me.Label492.Text = "ECO START - LIMITE (°C)"
            Me.ToolTipPar.SetToolTip(Me.Label492, "02.38")
            '
            'Label812
            '
            Me.Label812.AutoEllipsis = True
            Me.Label812.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label812.ForeColor = System.Drawing.Color.Black
            Me.Label812.Location = New System.Drawing.Point(30, 374)
            Me.Label812.Name = "Label812"
            Me.Label812.Size = New System.Drawing.Size(340, 15)
            Me.Label812.TabIndex = 619
            Me.Label812.Tag = "594"
            Me.Label812.Text = "ECO START"
            Me.ToolTipPar.SetToolTip(Me.Label812, "02.37")
            '
            'Label814
            '
            Me.Label814.AutoEllipsis = True
            Me.Label814.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label814.ForeColor = System.Drawing.Color.Black
            Me.Label814.Location = New System.Drawing.Point(30, 422)
            Me.Label814.Name = "Label814"
            Me.Label814.Size = New System.Drawing.Size(340, 15)
            Me.Label814.TabIndex = 618
            Me.Label814.Tag = "596"
            Me.Label814.Text = "ECO-START - POTENZA MASSIMA (%)"
            Me.ToolTipPar.SetToolTip(Me.Label814, "02.39")
            '
            'Label536
            '
            Me.Label536.AutoEllipsis = True
            Me.Label536.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label536.ForeColor = System.Drawing.Color.Black
            Me.Label536.Location = New System.Drawing.Point(30, 321)
            Me.Label536.Name = "Label536"
            Me.Label536.Size = New System.Drawing.Size(340, 15)
            Me.Label536.TabIndex = 532
            Me.Label536.Tag = "181"
            Me.Label536.Text = "RITARDO LETTURA SONDA OSSIGENO (sec)"
            Me.ToolTipPar.SetToolTip(Me.Label536, "03.12")
            '
            'Label534
            '
            Me.Label534.AutoEllipsis = True
            Me.Label534.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label534.ForeColor = System.Drawing.Color.Black
            Me.Label534.Location = New System.Drawing.Point(30, 297)
            Me.Label534.Name = "Label534"
            Me.Label534.Size = New System.Drawing.Size(340, 15)
            Me.Label534.TabIndex = 530
            Me.Label534.Tag = "180"
            Me.Label534.Text = "TEMPO PAUSA FLUSSAGGIO SONDA OSSIGENO (ore)"
            Me.ToolTipPar.SetToolTip(Me.Label534, "03.11")
            '
            'Label533
            '
            Me.Label533.AutoEllipsis = True
            Me.Label533.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label533.ForeColor = System.Drawing.Color.Black
            Me.Label533.Location = New System.Drawing.Point(30, 273)
            Me.Label533.Name = "Label533"
            Me.Label533.Size = New System.Drawing.Size(340, 15)
            Me.Label533.TabIndex = 528
            Me.Label533.Tag = "179"
            Me.Label533.Text = "TEMPO FLUSSAGGIO SONDA OSSIGENO (sec)"
            Me.ToolTipPar.SetToolTip(Me.Label533, "03.10")
            '
            'Label531
            '
            Me.Label531.AutoEllipsis = True
            Me.Label531.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label531.ForeColor = System.Drawing.Color.Black
            Me.Label531.Location = New System.Drawing.Point(30, 249)
            Me.Label531.Name = "Label531"
            Me.Label531.Size = New System.Drawing.Size(340, 15)
            Me.Label531.TabIndex = 526
            Me.Label531.Tag = "178"
            Me.Label531.Text = "ISTERESI ALLARME O2 (%)"
            Me.ToolTipPar.SetToolTip(Me.Label531, "03.09")
            '
            'Label528
            '
            Me.Label528.AutoEllipsis = True
            Me.Label528.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label528.ForeColor = System.Drawing.Color.Black
            Me.Label528.Location = New System.Drawing.Point(30, 225)
            Me.Label528.Name = "Label528"
            Me.Label528.Size = New System.Drawing.Size(340, 15)
            Me.Label528.TabIndex = 524
            Me.Label528.Tag = "177"
            Me.Label528.Text = "SOGLIA MINIMA O2 (%)"
            Me.ToolTipPar.SetToolTip(Me.Label528, "03.08")
            '
            'Label526
            '
            Me.Label526.AutoEllipsis = True
            Me.Label526.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label526.ForeColor = System.Drawing.Color.Black
            Me.Label526.Location = New System.Drawing.Point(30, 201)
            Me.Label526.Name = "Label526"
            Me.Label526.Size = New System.Drawing.Size(340, 15)
            Me.Label526.TabIndex = 522
            Me.Label526.Tag = "176"
            Me.Label526.Text = "SOGLIA MASSIMA O2 (%)"
            Me.ToolTipPar.SetToolTip(Me.Label526, "03.07")
            '
            'Label525
            '
            Me.Label525.AutoEllipsis = True
            Me.Label525.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label525.ForeColor = System.Drawing.Color.Black
            Me.Label525.Location = New System.Drawing.Point(30, 177)
            Me.Label525.Name = "Label525"
            Me.Label525.Size = New System.Drawing.Size(340, 15)
            Me.Label525.TabIndex = 520
            Me.Label525.Tag = "175"
            Me.Label525.Text = "ECO SAVE FATTORE INTEGRALE"
            Me.ToolTipPar.SetToolTip(Me.Label525, "03.06")
            '
            'Label523
            '
            Me.Label523.AutoEllipsis = True
        End Sub
End Class
