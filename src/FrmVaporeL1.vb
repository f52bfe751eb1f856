Partial Public Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        '
        'ToolTipPar
        '
        ToolTipPar.SetToolTip(NumericUpDownT157, "24.08")
        '
        'NumericUpDownT157
        '
        Me.NumericUpDownT157.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label735
        '
        Me.Label735.AutoEllipsis = True
        Me.Label735.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label735.ForeColor = System.Drawing.Color.Black
        Me.Label735.Location = New System.Drawing.Point(15, 285)
        Me.Label735.Name = "Label735"
        Me.Label735.Size = New System.Drawing.Size(40, 15)
        Me.Label735.TabIndex = 1079
        Me.Label735.Tag = ""
        Me.Label735.Text = "V3B"
        Me.Label735.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTipPar.SetToolTip(Me.Label735, "24.16")
        '
        'Label736
        '
        Me.Label736.AutoEllipsis = True
        Me.Label736.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label736.ForeColor = System.Drawing.Color.Black
        Me.Label736.Location = New System.Drawing.Point(15, 254)
        Me.Label736.Name = "Label736"
        Me.Label736.Size = New System.Drawing.Size(40, 15)
        Me.Label736.TabIndex = 1077
        Me.Label736.Tag = ""
        Me.Label736.Text = "V3A"
        Me.Label736.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTipPar.SetToolTip(Me.Label736, "24.15")
        '
        'Label737
        '
        Me.Label737.AutoEllipsis = True
        Me.Label737.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label737.ForeColor = System.Drawing.Color.Black
        Me.Label737.Location = New System.Drawing.Point(15, 223)
        Me.Label737.Name = "Label737"
        Me.Label737.Size = New System.Drawing.Size(40, 15)
        Me.Label737.TabIndex = 1075
        Me.Label737.Tag = ""
        Me.Label737.Text = "V2B"
        Me.Label737.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTipPar.SetToolTip(Me.Label737, "24.14")
        '
        'Label738
        '
        Me.Label738.AutoEllipsis = True
        Me.Label738.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label738.ForeColor = System.Drawing.Color.Black
        Me.Label738.Location = New System.Drawing.Point(15, 37)
        Me.Label738.Name = "Label738"
        Me.Label738.Size = New System.Drawing.Size(40, 15)
        Me.Label738.TabIndex = 916
        Me.Label738.Tag = ""
        Me.Label738.Text = "OC1"
        Me.Label738.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTipPar.SetToolTip(Me.Label738, "24.08")
        '
        'Label739
        '
        Me.Label739.AutoEllipsis = True
        Me.Label739.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label739.ForeColor = System.Drawing.Color.Black
        Me.Label739.Location = New System.Drawing.Point(15, 192)
        Me.Label739.Name = "Label739"
        Me.Label739.Size = New System.Drawing.Size(40, 15)
        Me.Label739.TabIndex = 1073
        Me.Label739.Tag = ""
        Me.Label739.Text = "V2A"
        Me.Label739.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTipPar.SetToolTip(Me.Label739, "24.13")
        '
        'Label740
        '
        Me.Label740.AutoEllipsis = True
        Me.Label740.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label740.ForeColor = System.Drawing.Color.Black
        Me.Label740.Location = New System.Drawing.Point(15, 68)
        Me.Label740.Name = "Label740"
        Me.Label740.Size = New System.Drawing.Size(40, 15)
        Me.Label740.TabIndex = 1065
        Me.Label740.Tag = ""
        Me.Label740.Text = "OC2"
        Me.Label740.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTipPar.SetToolTip(Me.Label740, "24.09")
        '
        'Label741
        '
        Me.Label741.AutoEllipsis = True
        Me.Label741.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label741.ForeColor = System.Drawing.Color.Black
        Me.Label741.Location = New System.Drawing.Point(15, 161)
        Me.Label741.Name = "Label741"
        Me.Label741.Size = New System.Drawing.Size(40, 15)
        Me.Label741.TabIndex = 1071
        Me.Label741.Tag = ""
        Me.Label741.Text = "V1B"
        Me.Label741.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTipPar.SetToolTip(Me.Label741, "24.12")
        '
        'Label742
        '
        Me.Label742.AutoEllipsis = True
        Me.Label742.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label742.ForeColor = System.Drawing.Color.Black
        Me.Label742.Location = New System.Drawing.Point(15, 99)
        Me.Label742.Name = "Label742"
        Me.Label742.Size = New System.Drawing.Size(40, 15)
        Me.Label742.TabIndex = 1067
        Me.Label742.Tag = ""
        Me.Label742.Text = "OT1"
        Me.Label742.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTipPar.SetToolTip(Me.Label742, "24.10")
        '
        'Label743
        '
        Me.Label743.AutoEllipsis = True
        Me.Label743.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label743.ForeColor = System.Drawing.Color.Black
        Me.Label743.Location = New System.Drawing.Point(15, 130)
        Me.Label743.Name = "Label743"
        Me.Label743.Size = New System.Drawing.Size(40, 15)
        Me.Label743.TabIndex = 1069
        Me.Label743.Tag = ""
        Me.Label743.Text = "V1A"
        Me.Label743.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTipPar.SetToolTip(Me.Label743, "24.11")
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.NumericUpDownT165)
        Me.GroupBox15.Controls.Add(Me.Label750)
        Me.GroupBox15.Controls.Add(Me.NumericUpDownT159)
        Me.GroupBox15.Controls.Add(Me.NumericUpDownT160)
        Me.GroupBox15.Controls.Add(Me.NumericUpDownT161)
        Me.GroupBox15.Controls.Add(Me.NumericUpDownT162)
        Me.GroupBox15.Controls.Add(Me.NumericUpDownT163)
        Me.GroupBox15.Controls.Add(Me.NumericUpDownT164)
        Me.GroupBox15.Controls.Add(Me.Label744)
        Me.GroupBox15.Controls.Add(Me.Label745)
        Me.GroupBox15.Controls.Add(Me.Label746)
        Me.GroupBox15.Controls.Add(Me.Label747)
        Me.GroupBox15.Controls.Add(Me.Label748)
        Me.GroupBox15.Controls.Add(Me.Label749)
        Me.GroupBox15.Location = New System.Drawing.Point(15, 20)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(265, 455)
        Me.GroupBox15.TabIndex = 1079
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Tag = "561"
        Me.GroupBox15.Text = "BASE"
        '
        'NumericUpDownT165
        '
        Me.NumericUpDownT165.AccessibleDescription = ""
        Me.NumericUpDownT165.AccessibleName = ""
        Me.NumericUpDownT165.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT165.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT165.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT165.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT165.ItemsCP = New String() {"0=OFF", "1=Purge valve"}
        Me.NumericUpDownT165.Livello = 1
        Me.NumericUpDownT165.Location = New System.Drawing.Point(55, 220)
        Me.NumericUpDownT165.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT165.myB = 0
        Me.NumericUpDownT165.myDimValue = 1
        Me.NumericUpDownT165.myEnabled = True
        Me.NumericUpDownT165.myOffset = 0
        Me.NumericUpDownT165.myP = 0
        Me.NumericUpDownT165.Name = "NumericUpDownT165"
        Me.NumericUpDownT165.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT165.TabIndex = 1092
        Me.NumericUpDownT165.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTipPar.SetToolTip(Me.NumericUpDownT165, "24.07")
        Me.NumericUpDownT165.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label750
        '
        Me.Label750.AutoEllipsis = True
        Me.Label750.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label750.ForeColor = System.Drawing.Color.Black
        Me.Label750.Location = New System.Drawing.Point(15, 223)
        Me.Label750.Name = "Label750"
        Me.Label750.Size = New System.Drawing.Size(40, 15)
        Me.Label750.TabIndex = 1091
        Me.Label750.Tag = ""
        Me.Label750.Text = "R2"
        Me.Label750.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTipPar.SetToolTip(Me.Label750, "24.07")
        '
        'NumericUpDownT159
        '
        Me.NumericUpDownT159.AccessibleDescription = ""
        Me.NumericUpDownT159.AccessibleName = ""
        Me.NumericUpDownT159.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT159.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT159.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT159.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT159.ItemsCP = New String() {"0=OFF", "1=Dosing pump modulation ", "2=Feed valve modulation ", "3=Burner modulation", "4=Steam valve control", "5=Dosaggio deossigenante", "6=Pump modulation ", "7=Steam valve modulation "}
        Me.NumericUpDownT159.Livello = 1
        Me.NumericUpDownT159.Location = New System.Drawing.Point(55, 158)
        Me.NumericUpDownT159.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDownT159.myB = 0
        Me.NumericUpDownT159.myDimValue = 1
        Me.NumericUpDownT159.myEnabled = True
        Me.NumericUpDownT159.myOffset = 0
        Me.NumericUpDownT159.myP = 0
        Me.NumericUpDownT159.Name = "NumericUpDownT159"
        Me.NumericUpDownT159.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT159.TabIndex = 1080
        Me.NumericUpDownT159.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTipPar.SetToolTip(Me.NumericUpDownT159, "24.05")
        Me.NumericUpDownT159.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownT160
        '
        Me.NumericUpDownT160.AccessibleDescription = ""
        Me.NumericUpDownT160.AccessibleName = ""
        Me.NumericUpDownT160.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT160.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT160.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT160.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT160.ItemsCP = New String() {"0=OFF", "1=Burner modulation"}
        Me.NumericUpDownT160.Livello = 1
        Me.NumericUpDownT160.Location = New System.Drawing.Point(55, 127)
        Me.NumericUpDownT160.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT160.myB = 0
        Me.NumericUpDownT160.myDimValue = 1
        Me.NumericUpDownT160.myEnabled = True
        Me.NumericUpDownT160.myOffset = 0
        Me.NumericUpDownT160.myP = 0
        Me.NumericUpDownT160.Name = "NumericUpDownT160"
        Me.NumericUpDownT160.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT160.TabIndex = 1079
        Me.NumericUpDownT160.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTipPar.SetToolTip(Me.NumericUpDownT160, "24.04")
        Me.NumericUpDownT160.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownT161
        '
        Me.NumericUpDownT161.AccessibleDescription = ""
        Me.NumericUpDownT161.AccessibleName = ""
        Me.NumericUpDownT161.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT161.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT161.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT161.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT161.ItemsCP = New String() {"0=OFF", "1=Burner power increase ", "2=O2 Sensor flushing"}
        Me.NumericUpDownT161.Livello = 1
        Me.NumericUpDownT161.Location = New System.Drawing.Point(55, 96)
        Me.NumericUpDownT161.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT161.myB = 0
        Me.NumericUpDownT161.myDimValue = 1
        Me.NumericUpDownT161.myEnabled = True
        Me.NumericUpDownT161.myOffset = 0
        Me.NumericUpDownT161.myP = 0
        Me.NumericUpDownT161.Name = "NumericUpDownT161"
        Me.NumericUpDownT161.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT161.TabIndex = 1078
        Me.NumericUpDownT161.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTipPar.SetToolTip(Me.NumericUpDownT161, "24.03")
        Me.NumericUpDownT161.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownT162
        '
        Me.NumericUpDownT162.AccessibleDescription = ""
        Me.NumericUpDownT162.AccessibleName = ""
        Me.NumericUpDownT162.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT162.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT162.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT162.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT162.ItemsCP = New String() {"0=OFF", "1=Burner power decrease"}
        Me.NumericUpDownT162.Livello = 1
        Me.NumericUpDownT162.Location = New System.Drawing.Point(55, 65)
        Me.NumericUpDownT162.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT162.myB = 0
        Me.NumericUpDownT162.myDimValue = 1
        Me.NumericUpDownT162.myEnabled = True
        Me.NumericUpDownT162.myOffset = 0
        Me.NumericUpDownT162.myP = 0
        Me.NumericUpDownT162.Name = "NumericUpDownT162"
        Me.NumericUpDownT162.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT162.TabIndex = 1077
        Me.NumericUpDownT162.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTipPar.SetToolTip(Me.NumericUpDownT162, "24.02")
        Me.NumericUpDownT162.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownT163
        '
        Me.NumericUpDownT163.AccessibleDescription = ""
        Me.NumericUpDownT163.AccessibleName = ""
        Me.NumericUpDownT163.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT163.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT163.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT163.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT163.ItemsCP = New String() {"0=OFF", "1=General alarm", "2=Enable Pump "}
        Me.NumericUpDownT163.Livello = 1
        Me.NumericUpDownT163.Location = New System.Drawing.Point(55, 189)
        Me.NumericUpDownT163.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT163.myB = 0
        Me.NumericUpDownT163.myDimValue = 1
        Me.NumericUpDownT163.myEnabled = True
        Me.NumericUpDownT163.myOffset = 0
        Me.NumericUpDownT163.myP = 0
        Me.NumericUpDownT163.Name = "NumericUpDownT163"
        Me.NumericUpDownT163.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT163.TabIndex = 1076
        Me.NumericUpDownT163.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTipPar.SetToolTip(Me.NumericUpDownT163, "24.06")
        Me.NumericUpDownT163.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownT164
        '
        Me.NumericUpDownT164.AccessibleDescription = ""
        Me.NumericUpDownT164.AccessibleName = ""
        Me.NumericUpDownT164.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT164.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT164.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT164.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT164.ItemsCP = New String() {"0=OFF", "1=Burner start", "2=Diverter start"}
        Me.NumericUpDownT164.Livello = 1
        Me.NumericUpDownT164.Location = New System.Drawing.Point(55, 34)
        Me.NumericUpDownT164.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT164.myB = 0
        Me.NumericUpDownT164.myDimValue = 1
        Me.NumericUpDownT164.myEnabled = True
        Me.NumericUpDownT164.myOffset = 0
        Me.NumericUpDownT164.myP = 0
        Me.NumericUpDownT164.Name = "NumericUpDownT164"
        Me.NumericUpDownT164.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT164.TabIndex = 1075
        Me.NumericUpDownT164.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTipPar.SetToolTip(Me.NumericUpDownT164, "24.01")
        Me.NumericUpDownT164.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label744
        '
        Me.Label744.AutoEllipsis = True
        Me.Label744.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label744.ForeColor = System.Drawing.Color.Black
        Me.Label744.Location = New System.Drawing.Point(15, 37)
        Me.Label744.Name = "Label744"
        Me.Label744.Size = New System.Drawing.Size(40, 15)
        Me.Label744.TabIndex = 916
        Me.Label744.Tag = ""
        Me.Label744.Text = "T1-2"
        Me.Label744.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTipPar.SetToolTip(Me.Label744, "24.01")
        '
        'Label745
        '
        Me.Label745.AutoEllipsis = True
        Me.Label745.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label745.ForeColor = System.Drawing.Color.Black
        Me.Label745.Location = New System.Drawing.Point(15, 192)
        Me.Label745.Name = "Label745"
        Me.Label745.Size = New System.Drawing.Size(40, 15)
        Me.Label745.TabIndex = 1073
        Me.Label745.Tag = ""
        Me.Label745.Text = "R1"
        Me.Label745.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTipPar.SetToolTip(Me.Label745, "24.06")
        '
        'Label746
        '
        Me.Label746.AutoEllipsis = True
        Me.Label746.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label746.ForeColor = System.Drawing.Color.Black
        Me.Label746.Location = New System.Drawing.Point(15, 68)
        Me.Label746.Name = "Label746"
        Me.Label746.Size = New System.Drawing.Size(40, 15)
        Me.Label746.TabIndex = 1065
        Me.Label746.Tag = ""
        Me.Label746.Text = "T6-7"
        Me.Label746.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTipPar.SetToolTip(Me.Label746, "24.02")
        '
        'Label747
        '
        Me.Label747.AutoEllipsis = True
        Me.Label747.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label747.ForeColor = System.Drawing.Color.Black
        Me.Label747.Location = New System.Drawing.Point(15, 161)
        Me.Label747.Name = "Label747"
        Me.Label747.Size = New System.Drawing.Size(40, 15)
        Me.Label747.TabIndex = 1071
        Me.Label747.Tag = ""
        Me.Label747.Text = "OC1"
        Me.Label747.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTipPar.SetToolTip(Me.Label747, "24.05")
        '
        'Label748
        '
        Me.Label748.AutoEllipsis = True
        Me.Label748.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label748.ForeColor = System.Drawing.Color.Black
        Me.Label748.Location = New System.Drawing.Point(15, 99)
        Me.Label748.Name = "Label748"
        Me.Label748.Size = New System.Drawing.Size(40, 15)
        Me.Label748.TabIndex = 1067
        Me.Label748.Tag = ""
        Me.Label748.Text = "T6-8"
        Me.Label748.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTipPar.SetToolTip(Me.Label748, "24.03")
        '
        'Label749
        '
        Me.Label749.AutoEllipsis = True
        Me.Label749.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label749.ForeColor = System.Drawing.Color.Black
        Me.Label749.Location = New System.Drawing.Point(15, 130)
        Me.Label749.Name = "Label749"
        Me.Label749.Size = New System.Drawing.Size(40, 15)
        Me.Label749.TabIndex = 1069
        Me.Label749.Tag = ""
        Me.Label749.Text = "OT1"
        Me.Label749.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ToolTipPar.SetToolTip(Me.Label749, "24.04")
        '
        'TP_Conf_Offset
        '
        Me.TP_Conf_Offset.AccessibleDescription = ""
        Me.TP_Conf_Offset.BackColor = System.Drawing.Color.Lavender
        Me.TP_Conf_Offset.Controls.Add(Me.Label1058)
        Me.TP_Conf_Offset.Controls.Add(Me.Label1059)
        Me.TP_Conf_Offset.Controls.Add(Me.Label1033)
        Me.TP_Conf_Offset.Controls.Add(Me.Label1032)
        Me.TP_Conf_Offset.Controls.Add(Me.Panel4)
        Me.TP_Conf_Offset.Controls.Add(Me.Label925)
        Me.TP_Conf_Offset.Controls.Add(Me.Label926)
        Me.TP_Conf_Offset.Controls.Add(Me.Label927)
        Me.TP_Conf_Offset.Controls.Add(Me.Label928)
        Me.TP_Conf_Offset.Controls.Add(Me.Label929)
        Me.TP_Conf_Offset.Controls.Add(Me.Label924)
        Me.TP_Conf_Offset.Controls.Add(Me.Label923)
        Me.TP_Conf_Offset.Controls.Add(Me.Label922)
        Me.TP_Conf_Offset.Controls.Add(Me.Label921)
        Me.TP_Conf_Offset.Controls.Add(Me.Label920)
        Me.TP_Conf_Offset.Controls.Add(Me.Label898)
        Me.TP_Conf_Offset.Controls.Add(Me.Label897)
        Me.TP_Conf_Offset.Controls.Add(Me.Label544)
        Me.TP_Conf_Offset.Controls.Add(Me.Label542)
        Me.TP_Conf_Offset.Controls.Add(Me.Label541)
        Me.TP_Conf_Offset.Controls.Add(Me.Label519)
        Me.TP_Conf_Offset.Controls.Add(Me.Label520)
        Me.TP_Conf_Offset.Controls.Add(Me.Label521)
        Me.TP_Conf_Offset.Controls.Add(Me.Label507)
        Me.TP_Conf_Offset.Controls.Add(Me.Label517)
        Me.TP_Conf_Offset.Controls.Add(Me.Label518)
        Me.TP_Conf_Offset.Controls.Add(Me.Label9)
        Me.TP_Conf_Offset.Controls.Add(Me.Label76)
        Me.TP_Conf_Offset.Controls.Add(Me.Label84)
        Me.TP_Conf_Offset.Controls.Add(Me.Label6)
        Me.TP_Conf_Offset.Controls.Add(Me.Label86)
        Me.TP_Conf_Offset.Controls.Add(Me.Label88)
        Me.TP_Conf_Offset.Controls.Add(Me.Label103)
        Me.TP_Conf_Offset.Controls.Add(Me.Label80)
        Me.TP_Conf_Offset.Controls.Add(Me.Label83)
        Me.TP_Conf_Offset.Controls.Add(Me.Label66)
        Me.TP_Conf_Offset.Controls.Add(Me.Label10)
        Me.TP_Conf_Offset.Controls.Add(Me.Label97)
        Me.TP_Conf_Offset.Controls.Add(Me.Label94)
        Me.TP_Conf_Offset.Controls.Add(Me.Label90)
        Me.TP_Conf_Offset.Controls.Add(Me.Label96)
        Me.TP_Conf_Offset.Controls.Add(Me.Label89)
        Me.TP_Conf_Offset.Controls.Add(Me.Label95)
        Me.TP_Conf_Offset.Controls.Add(Me.Label93)
        Me.TP_Conf_Offset.Controls.Add(Me.Label87)
        Me.TP_Conf_Offset.Controls.Add(Me.Label92)
        Me.TP_Conf_Offset.Controls.Add(Me.Label51)
        Me.TP_Conf_Offset.Controls.Add(Me.Label59)
        Me.TP_Conf_Offset.Controls.Add(Me.Label68)
        Me.TP_Conf_Offset.Controls.Add(Me.Label69)
        Me.TP_Conf_Offset.Controls.Add(Me.Label70)
        Me.TP_Conf_Offset.Controls.Add(Me.Label71)
        Me.TP_Conf_Offset.Controls.Add(Me.Label72)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT466)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT467)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT457)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT456)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT433)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT432)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT295)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT296)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT299)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT300)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT302)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT294)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT293)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT292)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT44)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT43)
        Me.TP_Conf_Offset.Controls.Add(Me.LabelT506)
        Me.TP_Conf_Offset.Controls.Add(Me.LabelT505)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT272)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT271)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT45)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT264)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT280)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT279)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT263)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT262)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT257)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT255)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT259)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT372)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT256)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT376)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT375)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT373)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT374)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT321)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT311)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT310)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT371)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT370)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT369)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT166)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT261)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT368)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT260)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT367)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT158)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT242)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT249)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT250)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT251)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT252)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT253)
        Me.TP_Conf_Offset.Controls.Add(Me.NumericUpDownT254)
        Me.TP_Conf_Offset.Location = New System.Drawing.Point(4, 22)
        Me.TP_Conf_Offset.Name = "TP_Conf_Offset"
        Me.TP_Conf_Offset.Padding = New System.Windows.Forms.Padding(3)
        Me.TP_Conf_Offset.Size = New System.Drawing.Size(1148, 548)
        Me.TP_Conf_Offset.TabIndex = 7
        Me.TP_Conf_Offset.Tag = "69"
        Me.TP_Conf_Offset.Text = "SCALE E OFFSET"
        Me.TP_Conf_Offset.UseVisualStyleBackColor = True
        '
        'Label1058
        '
        Me.Label1058.AutoEllipsis = True
        Me.Label1058.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1058.ForeColor = System.Drawing.Color.Black
        Me.Label1058.Location = New System.Drawing.Point(385, 500)
        Me.Label1058.Name = "Label1058"
        Me.Label1058.Size = New System.Drawing.Size(290, 15)
        Me.Label1058.TabIndex = 632
        Me.Label1058.Tag = "817"
        Me.Label1058.Text = "Valore pressione gas a 20 mA (mbar) "
        Me.ToolTipPar.SetToolTip(Me.Label1058, "08.53")
        '
        'Label1059
        '
        Me.Label1059.AutoEllipsis = True
        Me.Label1059.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1059.ForeColor = System.Drawing.Color.Black
        Me.Label1059.Location = New System.Drawing.Point(385, 477)
        Me.Label1059.Name = "Label1059"
        Me.Label1059.Size = New System.Drawing.Size(290, 15)
        Me.Label1059.TabIndex = 630
        Me.Label1059.Tag = "816"
        Me.Label1059.Text = "Valore pressione gas a 4 mA (mbar) "
        Me.ToolTipPar.SetToolTip(Me.Label1059, "08.52")
        '
        'Label1033
        '
        Me.Label1033.AutoEllipsis = True
        Me.Label1033.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1033.ForeColor = System.Drawing.Color.Black
        Me.Label1033.Location = New System.Drawing.Point(385, 454)
        Me.Label1033.Name = "Label1033"
        Me.Label1033.Size = New System.Drawing.Size(290, 15)
        Me.Label1033.TabIndex = 628
        Me.Label1033.Tag = "780"
        Me.Label1033.Text = "Valore CO a 20 mA (ppm)"
        Me.ToolTipPar.SetToolTip(Me.Label1033, "08.51")
        '
        'Label1032
        '
        Me.Label1032.AutoEllipsis = True
        Me.Label1032.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1032.ForeColor = System.Drawing.Color.Black
        Me.Label1032.Location = New System.Drawing.Point(385, 431)
        Me.Label1032.Name = "Label1032"
        Me.Label1032.Size = New System.Drawing.Size(290, 15)
        Me.Label1032.TabIndex = 626
        Me.Label1032.Tag = "779"
        Me.Label1032.Text = "Valore CO a 4 mA (ppm)"
        Me.ToolTipPar.SetToolTip(Me.Label1032, "08.50")
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.NumericUpDownT365)
        Me.Panel4.Controls.Add(Me.Label91)
        Me.Panel4.Location = New System.Drawing.Point(379, 187)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(375, 41)
        Me.Panel4.TabIndex = 625
        Me.Panel4.Visible = False
        '
        'NumericUpDownT365
        '
        Me.NumericUpDownT365.AccessibleDescription = ""
        Me.NumericUpDownT365.AccessibleName = ""
        Me.NumericUpDownT365.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDownT365.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT365.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT365.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT365.ItemsCP = Nothing
        Me.NumericUpDownT365.Livello = 2
        Me.NumericUpDownT365.Location = New System.Drawing.Point(297, 11)
        Me.NumericUpDownT365.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDownT365.myB = 0
        Me.NumericUpDownT365.myDimValue = 2
        Me.NumericUpDownT365.myEnabled = True
        Me.NumericUpDownT365.myOffset = 0
        Me.NumericUpDownT365.myP = 0
        Me.NumericUpDownT365.Name = "NumericUpDownT365"
        Me.NumericUpDownT365.Size = New System.Drawing.Size(70, 21)
        Me.NumericUpDownT365.TabIndex = 530
        Me.NumericUpDownT365.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT365, "08.29")
        Me.NumericUpDownT365.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label91
        '
        Me.Label91.AccessibleName = ""
        Me.Label91.AutoEllipsis = True
        Me.Label91.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.Black
        Me.Label91.Location = New System.Drawing.Point(6, 14)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(290, 15)
        Me.Label91.TabIndex = 529
        Me.Label91.Tag = "98"
        Me.Label91.Text = "VALORE IMPULSO CONTATORE ACQUA DI REINTEGRO (Litri/Impulso)"
        Me.ToolTipPar.SetToolTip(Me.Label91, "08.29")
        '
        'Label925
        '
        Me.Label925.AutoEllipsis = True
        Me.Label925.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label925.ForeColor = System.Drawing.Color.Black
        Me.Label925.Location = New System.Drawing.Point(760, 179)
        Me.Label925.Name = "Label925"
        Me.Label925.Size = New System.Drawing.Size(290, 15)
        Me.Label925.TabIndex = 621
        Me.Label925.Tag = "677"
        Me.Label925.Text = "Offset natural gas flow rate (m3/h)"
        Me.ToolTipPar.SetToolTip(Me.Label925, "08.49")
        '
        'Label926
        '
        Me.Label926.AutoEllipsis = True
        Me.Label926.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label926.ForeColor = System.Drawing.Color.Black
        Me.Label926.Location = New System.Drawing.Point(760, 156)
        Me.Label926.Name = "Label926"
        Me.Label926.Size = New System.Drawing.Size(290, 15)
        Me.Label926.TabIndex = 619
        Me.Label926.Tag = "676"
        Me.Label926.Text = "Natural gas flow rate at 20mA (m3/h)"
        Me.ToolTipPar.SetToolTip(Me.Label926, "08.48")
        '
        'Label927
        '
        Me.Label927.AutoEllipsis = True
        Me.Label927.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label927.ForeColor = System.Drawing.Color.Black
        Me.Label927.Location = New System.Drawing.Point(760, 133)
        Me.Label927.Name = "Label927"
        Me.Label927.Size = New System.Drawing.Size(290, 15)
        Me.Label927.TabIndex = 617
        Me.Label927.Tag = "675"
        Me.Label927.Text = "Natural gas flow rate at 4mA (m3/h)"
        Me.ToolTipPar.SetToolTip(Me.Label927, "08.47")
        '
        'Label928
        '
        Me.Label928.AutoEllipsis = True
        Me.Label928.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label928.ForeColor = System.Drawing.Color.Black
        Me.Label928.Location = New System.Drawing.Point(760, 294)
        Me.Label928.Name = "Label928"
        Me.Label928.Size = New System.Drawing.Size(290, 15)
        Me.Label928.TabIndex = 615
        Me.Label928.Tag = "674"
        Me.Label928.Text = "Offset feed water flow rate (l/h)"
        Me.ToolTipPar.SetToolTip(Me.Label928, "08.46")
        '
        'Label929
        '
        Me.Label929.AutoEllipsis = True
        Me.Label929.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label929.ForeColor = System.Drawing.Color.Black
        Me.Label929.Location = New System.Drawing.Point(760, 271)
        Me.Label929.Name = "Label929"
        Me.Label929.Size = New System.Drawing.Size(290, 15)
        Me.Label929.TabIndex = 613
        Me.Label929.Tag = "673"
        Me.Label929.Text = "Feed water flow rate at 20mA (l/h)"
        Me.ToolTipPar.SetToolTip(Me.Label929, "08.45")
        '
        'Label924
        '
        Me.Label924.AutoEllipsis = True
        Me.Label924.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label924.ForeColor = System.Drawing.Color.Black
        Me.Label924.Location = New System.Drawing.Point(760, 248)
        Me.Label924.Name = "Label924"
        Me.Label924.Size = New System.Drawing.Size(290, 15)
        Me.Label924.TabIndex = 611
        Me.Label924.Tag = "672"
        Me.Label924.Text = "Feed water flow rate at 4mA (l/h)"
        Me.ToolTipPar.SetToolTip(Me.Label924, "08.44")
        '
        'Label923
        '
        Me.Label923.AutoEllipsis = True
        Me.Label923.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label923.ForeColor = System.Drawing.Color.Black
        Me.Label923.Location = New System.Drawing.Point(760, 87)
        Me.Label923.Name = "Label923"
        Me.Label923.Size = New System.Drawing.Size(290, 15)
        Me.Label923.TabIndex = 609
        Me.Label923.Tag = "671"
        Me.Label923.Text = "Steam meter pulse value (kg)"
        Me.ToolTipPar.SetToolTip(Me.Label923, "08.43")
        '
        'Label922
        '
        Me.Label922.AutoEllipsis = True
        Me.Label922.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label922.ForeColor = System.Drawing.Color.Black
        Me.Label922.Location = New System.Drawing.Point(760, 64)
        Me.Label922.Name = "Label922"
        Me.Label922.Size = New System.Drawing.Size(290, 15)
        Me.Label922.TabIndex = 607
        Me.Label922.Tag = "670"
        Me.Label922.Text = "Offset steam flow rate (kg/h)"
        Me.ToolTipPar.SetToolTip(Me.Label922, "08.42")
        '
        'Label921
        '
        Me.Label921.AutoEllipsis = True
        Me.Label921.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label921.ForeColor = System.Drawing.Color.Black
        Me.Label921.Location = New System.Drawing.Point(760, 41)
        Me.Label921.Name = "Label921"
        Me.Label921.Size = New System.Drawing.Size(290, 15)
        Me.Label921.TabIndex = 605
        Me.Label921.Tag = "669"
        Me.Label921.Text = "Steam flow rate at 20mA (kg/h)"
        Me.ToolTipPar.SetToolTip(Me.Label921, "08.41")
        '
        'Label920
        '
        Me.Label920.AutoEllipsis = True
        Me.Label920.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label920.ForeColor = System.Drawing.Color.Black
        Me.Label920.Location = New System.Drawing.Point(760, 18)
        Me.Label920.Name = "Label920"
        Me.Label920.Size = New System.Drawing.Size(290, 15)
        Me.Label920.TabIndex = 603
        Me.Label920.Tag = "668"
        Me.Label920.Text = "Steam flow rate at 4mA (kg/h)"
        Me.ToolTipPar.SetToolTip(Me.Label920, "08.40")
        '
        'Label898
        '
        Me.Label898.AutoEllipsis = True
        Me.Label898.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label898.ForeColor = System.Drawing.Color.Black
        Me.Label898.Location = New System.Drawing.Point(385, 363)
        Me.Label898.Name = "Label898"
        Me.Label898.Size = New System.Drawing.Size(290, 15)
        Me.Label898.TabIndex = 599
        Me.Label898.Tag = "648"
        Me.Label898.Text = "Velocità ventilatore LMV37 a 20 mA (RPM)"
        Me.ToolTipPar.SetToolTip(Me.Label898, "08.39")
        '
        'Label897
        '
        Me.Label897.AutoEllipsis = True
        Me.Label897.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label897.ForeColor = System.Drawing.Color.Black
        Me.Label897.Location = New System.Drawing.Point(385, 340)
        Me.Label897.Name = "Label897"
        Me.Label897.Size = New System.Drawing.Size(290, 15)
        Me.Label897.TabIndex = 597
        Me.Label897.Tag = "647"
        Me.Label897.Text = "Velocità ventilatore LMV37 a 4 mA (RPM)"
        Me.ToolTipPar.SetToolTip(Me.Label897, "08.38")
        '
        'Label544
        '
        Me.Label544.AutoEllipsis = True
        Me.Label544.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label544.ForeColor = System.Drawing.Color.Black
        Me.Label544.Location = New System.Drawing.Point(385, 386)
        Me.Label544.Name = "Label544"
        Me.Label544.Size = New System.Drawing.Size(290, 15)
        Me.Label544.TabIndex = 595
        Me.Label544.Tag = "106"
        Me.Label544.Text = "Offset O2 (%)"
        Me.ToolTipPar.SetToolTip(Me.Label544, "08.37")
        Me.Label544.Visible = False
        '
        'Label542
        '
        Me.Label542.AutoEllipsis = True
        Me.Label542.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label542.ForeColor = System.Drawing.Color.Black
        Me.Label542.Location = New System.Drawing.Point(760, 455)
        Me.Label542.Name = "Label542"
        Me.Label542.Size = New System.Drawing.Size(290, 15)
        Me.Label542.TabIndex = 593
        Me.Label542.Tag = "105"
        Me.Label542.Text = "Valore O2 alla minima potenza (%)"
        Me.ToolTipPar.SetToolTip(Me.Label542, "08.36")
        '
        'Label541
        '
        Me.Label541.AutoEllipsis = True
        Me.Label541.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label541.ForeColor = System.Drawing.Color.Black
        Me.Label541.Location = New System.Drawing.Point(760, 432)
        Me.Label541.Name = "Label541"
        Me.Label541.Size = New System.Drawing.Size(290, 15)
        Me.Label541.TabIndex = 591
        Me.Label541.Tag = "104"
        Me.Label541.Text = "Valore O2 alla massima potenza (%)"
        Me.ToolTipPar.SetToolTip(Me.Label541, "08.35")
        '
        'Label519
        '
        Me.Label519.AutoEllipsis = True
        Me.Label519.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label519.ForeColor = System.Drawing.Color.Black
        Me.Label519.Location = New System.Drawing.Point(10, 409)
        Me.Label519.Name = "Label519"
        Me.Label519.Size = New System.Drawing.Size(290, 15)
        Me.Label519.TabIndex = 588
        Me.Label519.Tag = "87"
        Me.Label519.Text = "Valore pressione mandata pompe a 4mA (bar)"
        Me.ToolTipPar.SetToolTip(Me.Label519, "08.18")
        '
        'Label520
        '
        Me.Label520.AutoEllipsis = True
        Me.Label520.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label520.ForeColor = System.Drawing.Color.Black
        Me.Label520.Location = New System.Drawing.Point(10, 455)
        Me.Label520.Name = "Label520"
        Me.Label520.Size = New System.Drawing.Size(290, 15)
        Me.Label520.TabIndex = 589
        Me.Label520.Tag = "89"
        Me.Label520.Text = "Offset pressione mandata pompe (bar)"
        Me.ToolTipPar.SetToolTip(Me.Label520, "08.20")
        '
        'Label521
        '
        Me.Label521.AutoEllipsis = True
        Me.Label521.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label521.ForeColor = System.Drawing.Color.Black
        Me.Label521.Location = New System.Drawing.Point(10, 432)
        Me.Label521.Name = "Label521"
        Me.Label521.Size = New System.Drawing.Size(290, 15)
        Me.Label521.TabIndex = 590
        Me.Label521.Tag = "88"
        Me.Label521.Text = "Valore pressione mandata pompe a 20mA (bar)"
        Me.ToolTipPar.SetToolTip(Me.Label521, "08.19")
        '
        'Label507
        '
        Me.Label507.AutoEllipsis = True
        Me.Label507.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label507.ForeColor = System.Drawing.Color.Black
        Me.Label507.Location = New System.Drawing.Point(10, 340)
        Me.Label507.Name = "Label507"
        Me.Label507.Size = New System.Drawing.Size(290, 15)
        Me.Label507.TabIndex = 585
        Me.Label507.Tag = "84"
        Me.Label507.Text = "Valore pressione collett.cascata a 4mA (bar)"
        Me.ToolTipPar.SetToolTip(Me.Label507, "08.15")
        '
        'Label517
        '
        Me.Label517.AutoEllipsis = True
        Me.Label517.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label517.ForeColor = System.Drawing.Color.Black
        Me.Label517.Location = New System.Drawing.Point(10, 386)
        Me.Label517.Name = "Label517"
        Me.Label517.Size = New System.Drawing.Size(290, 15)
        Me.Label517.TabIndex = 586
        Me.Label517.Tag = "86"
        Me.Label517.Text = "Offset pressione collett. di cascata (bar)"
        Me.ToolTipPar.SetToolTip(Me.Label517, "08.17")
        '
        'Label518
        '
        Me.Label518.AutoEllipsis = True
        Me.Label518.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label518.ForeColor = System.Drawing.Color.Black
        Me.Label518.Location = New System.Drawing.Point(10, 363)
        Me.Label518.Name = "Label518"
        Me.Label518.Size = New System.Drawing.Size(290, 15)
        Me.Label518.TabIndex = 587
        Me.Label518.Tag = "85"
        Me.Label518.Text = "Valore pressione collett.cascata a 20mA (bar)"
        Me.ToolTipPar.SetToolTip(Me.Label518, "08.16")
        '
        'Label9
        '
        Me.Label9.AutoEllipsis = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(760, 363)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(290, 15)
        Me.Label9.TabIndex = 583
        Me.Label9.Tag = "95"
        Me.Label9.Text = "Valore impulso contatore acqua ECO2 (l)"
        Me.ToolTipPar.SetToolTip(Me.Label9, "08.26")
        '
        'Label76
        '
        Me.Label76.AutoEllipsis = True
        Me.Label76.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
