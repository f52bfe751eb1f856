Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'NumericUpDownT87
        '
        Me.NumericUpDownT87.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT87.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT87.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT87.ItemsCP = New String() {"0=OFF", "1=Water treatment alarm ", "2=ECV fan alarm"}
        Me.NumericUpDownT87.Livello = 1
        Me.NumericUpDownT87.Location = New System.Drawing.Point(60, 220)
        Me.NumericUpDownT87.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT87.myB = CType(0, Byte)
        Me.NumericUpDownT87.myDimValue = 1
        Me.NumericUpDownT87.myEnabled = True
        Me.NumericUpDownT87.myOffset = 0
        Me.NumericUpDownT87.myP = 0
        Me.NumericUpDownT87.Name = "NumericUpDownT87"
        Me.NumericUpDownT87.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT87.TabIndex = 1092
        Me.NumericUpDownT87.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT87, "23.13")
        '
        'NumericUpDownT88
        '
        Me.NumericUpDownT88.AccessibleDescription = ""
        Me.NumericUpDownT88.AccessibleName = ""
        Me.NumericUpDownT88.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT88.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT88.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT88.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT88.ItemsCP = New String() {"0=OFF", "1=Level sensor", "2=Feed valve feedback", "3=CO sensor", "4=gas pressure", "5=deg level"}
        Me.NumericUpDownT88.Livello = 1
        Me.NumericUpDownT88.Location = New System.Drawing.Point(60, 65)
        Me.NumericUpDownT88.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownT88.myB = CType(0, Byte)
        Me.NumericUpDownT88.myDimValue = 1
        Me.NumericUpDownT88.myEnabled = True
        Me.NumericUpDownT88.myOffset = 0
        Me.NumericUpDownT88.myP = 0
        Me.NumericUpDownT88.Name = "NumericUpDownT88"
        Me.NumericUpDownT88.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT88.TabIndex = 1091
        Me.NumericUpDownT88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT88, "23.08")
        '
        'NumericUpDownT82
        '
        Me.NumericUpDownT82.AccessibleDescription = ""
        Me.NumericUpDownT82.AccessibleName = ""
        Me.NumericUpDownT82.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT82.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT82.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT82.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT82.ItemsCP = New String() {"0=OFF", "1=O2 Sensor", "2=Burner modulation feedback", "3=Cascade sensor", "4=Pump pressure sensor", "5=Steam meter", "6=hardness probe", "7=Feed valve feedback", "8=CO sensor", "9=gas pressure", "10=deg level", "11=Pressure setpoint"}
        Me.NumericUpDownT82.Livello = 1
        Me.NumericUpDownT82.Location = New System.Drawing.Point(60, 34)
        Me.NumericUpDownT82.Maximum = New Decimal(New Integer() {11, 0, 0, 0})
        Me.NumericUpDownT82.myB = CType(0, Byte)
        Me.NumericUpDownT82.myDimValue = 1
        Me.NumericUpDownT82.myEnabled = True
        Me.NumericUpDownT82.myOffset = 0
        Me.NumericUpDownT82.myP = 0
        Me.NumericUpDownT82.Name = "NumericUpDownT82"
        Me.NumericUpDownT82.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT82.TabIndex = 1090
        Me.NumericUpDownT82.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT82, "23.07")
        '
        'NumericUpDownT81
        '
        Me.NumericUpDownT81.AccessibleDescription = ""
        Me.NumericUpDownT81.AccessibleName = ""
        Me.NumericUpDownT81.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT81.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT81.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT81.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT81.ItemsCP = New String() {"0=OFF", "1=Alarm button"}
        Me.NumericUpDownT81.Livello = 1
        Me.NumericUpDownT81.Location = New System.Drawing.Point(60, 406)
        Me.NumericUpDownT81.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT81.myB = CType(0, Byte)
        Me.NumericUpDownT81.myDimValue = 1
        Me.NumericUpDownT81.myEnabled = True
        Me.NumericUpDownT81.myOffset = 0
        Me.NumericUpDownT81.myP = 0
        Me.NumericUpDownT81.Name = "NumericUpDownT81"
        Me.NumericUpDownT81.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT81.TabIndex = 1089
        Me.NumericUpDownT81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT81, "23.19")
        '
        'Label687
        '
        Me.Label687.AutoEllipsis = True
        Me.Label687.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label687.ForeColor = System.Drawing.Color.Black
        Me.Label687.Location = New System.Drawing.Point(10, 409)
        Me.Label687.Name = "Label687"
        Me.Label687.Size = New System.Drawing.Size(40, 15)
        Me.Label687.TabIndex = 1087
        Me.Label687.Tag = ""
        Me.Label687.Text = "PT10"
        Me.Label687.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label687, "23.19")
        '
        'Label688
        '
        Me.Label688.AutoEllipsis = True
        Me.Label688.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label688.ForeColor = System.Drawing.Color.Black
        Me.Label688.Location = New System.Drawing.Point(10, 378)
        Me.Label688.Name = "Label688"
        Me.Label688.Size = New System.Drawing.Size(40, 15)
        Me.Label688.TabIndex = 1085
        Me.Label688.Tag = ""
        Me.Label688.Text = "PT9"
        Me.Label688.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label688, "23.18")
        '
        'Label689
        '
        Me.Label689.AutoEllipsis = True
        Me.Label689.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label689.ForeColor = System.Drawing.Color.Black
        Me.Label689.Location = New System.Drawing.Point(10, 347)
        Me.Label689.Name = "Label689"
        Me.Label689.Size = New System.Drawing.Size(40, 15)
        Me.Label689.TabIndex = 1083
        Me.Label689.Tag = ""
        Me.Label689.Text = "PT8"
        Me.Label689.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label689, "23.17")
        '
        'Label690
        '
        Me.Label690.AutoEllipsis = True
        Me.Label690.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label690.ForeColor = System.Drawing.Color.Black
        Me.Label690.Location = New System.Drawing.Point(10, 316)
        Me.Label690.Name = "Label690"
        Me.Label690.Size = New System.Drawing.Size(40, 15)
        Me.Label690.TabIndex = 1081
        Me.Label690.Tag = ""
        Me.Label690.Text = "PT7"
        Me.Label690.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label690, "23.16")
        '
        'Label684
        '
        Me.Label684.AutoEllipsis = True
        Me.Label684.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label684.ForeColor = System.Drawing.Color.Black
        Me.Label684.Location = New System.Drawing.Point(10, 285)
        Me.Label684.Name = "Label684"
        Me.Label684.Size = New System.Drawing.Size(40, 15)
        Me.Label684.TabIndex = 1079
        Me.Label684.Tag = ""
        Me.Label684.Text = "PT6"
        Me.Label684.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label684, "23.15")
        '
        'Label685
        '
        Me.Label685.AutoEllipsis = True
        Me.Label685.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label685.ForeColor = System.Drawing.Color.Black
        Me.Label685.Location = New System.Drawing.Point(10, 254)
        Me.Label685.Name = "Label685"
        Me.Label685.Size = New System.Drawing.Size(40, 15)
        Me.Label685.TabIndex = 1077
        Me.Label685.Tag = ""
        Me.Label685.Text = "PT5"
        Me.Label685.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label685, "23.14")
        '
        'Label686
        '
        Me.Label686.AutoEllipsis = True
        Me.Label686.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label686.ForeColor = System.Drawing.Color.Black
        Me.Label686.Location = New System.Drawing.Point(10, 223)
        Me.Label686.Name = "Label686"
        Me.Label686.Size = New System.Drawing.Size(40, 15)
        Me.Label686.TabIndex = 1075
        Me.Label686.Tag = ""
        Me.Label686.Text = "PT4"
        Me.Label686.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label686, "23.13")
        '
        'Label666
        '
        Me.Label666.AutoEllipsis = True
        Me.Label666.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label666.ForeColor = System.Drawing.Color.Black
        Me.Label666.Location = New System.Drawing.Point(10, 37)
        Me.Label666.Name = "Label666"
        Me.Label666.Size = New System.Drawing.Size(40, 15)
        Me.Label666.TabIndex = 916
        Me.Label666.Tag = ""
        Me.Label666.Text = "IC1"
        Me.Label666.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label666, "23.07")
        '
        'Label667
        '
        Me.Label667.AutoEllipsis = True
        Me.Label667.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label667.ForeColor = System.Drawing.Color.Black
        Me.Label667.Location = New System.Drawing.Point(10, 192)
        Me.Label667.Name = "Label667"
        Me.Label667.Size = New System.Drawing.Size(40, 15)
        Me.Label667.TabIndex = 1073
        Me.Label667.Tag = ""
        Me.Label667.Text = "PT3"
        Me.Label667.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label667, "23.12")
        '
        'Label668
        '
        Me.Label668.AutoEllipsis = True
        Me.Label668.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label668.ForeColor = System.Drawing.Color.Black
        Me.Label668.Location = New System.Drawing.Point(10, 68)
        Me.Label668.Name = "Label668"
        Me.Label668.Size = New System.Drawing.Size(40, 15)
        Me.Label668.TabIndex = 1065
        Me.Label668.Tag = ""
        Me.Label668.Text = "IC2"
        Me.Label668.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label668, "23.08")
        '
        'Label669
        '
        Me.Label669.AutoEllipsis = True
        Me.Label669.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label669.ForeColor = System.Drawing.Color.Black
        Me.Label669.Location = New System.Drawing.Point(10, 161)
        Me.Label669.Name = "Label669"
        Me.Label669.Size = New System.Drawing.Size(40, 15)
        Me.Label669.TabIndex = 1071
        Me.Label669.Tag = ""
        Me.Label669.Text = "PT2"
        Me.Label669.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label669, "23.11")
        '
        'Label670
        '
        Me.Label670.AutoEllipsis = True
        Me.Label670.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label670.ForeColor = System.Drawing.Color.Black
        Me.Label670.Location = New System.Drawing.Point(10, 99)
        Me.Label670.Name = "Label670"
        Me.Label670.Size = New System.Drawing.Size(40, 15)
        Me.Label670.TabIndex = 1067
        Me.Label670.Tag = ""
        Me.Label670.Text = "IC3"
        Me.Label670.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label670, "23.09")
        '
        'Label671
        '
        Me.Label671.AutoEllipsis = True
        Me.Label671.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label671.ForeColor = System.Drawing.Color.Black
        Me.Label671.Location = New System.Drawing.Point(10, 130)
        Me.Label671.Name = "Label671"
        Me.Label671.Size = New System.Drawing.Size(40, 15)
        Me.Label671.TabIndex = 1069
        Me.Label671.Tag = ""
        Me.Label671.Text = "PT1"
        Me.Label671.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label671, "23.10")
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.NumericUpDownT472)
        Me.GroupBox6.Controls.Add(Me.Label1069)
        Me.GroupBox6.Controls.Add(Me.NumericUpDownT471)
        Me.GroupBox6.Controls.Add(Me.Label1068)
        Me.GroupBox6.Controls.Add(Me.NumericUpDownT470)
        Me.GroupBox6.Controls.Add(Me.Label1067)
        Me.GroupBox6.Controls.Add(Me.NumericUpDownT147)
        Me.GroupBox6.Controls.Add(Me.Label484)
        Me.GroupBox6.Controls.Add(Me.NumericUpDownT137)
        Me.GroupBox6.Controls.Add(Me.NumericUpDownT145)
        Me.GroupBox6.Controls.Add(Me.NumericUpDownT146)
        Me.GroupBox6.Controls.Add(Me.Label478)
        Me.GroupBox6.Controls.Add(Me.Label479)
        Me.GroupBox6.Controls.Add(Me.Label482)
        Me.GroupBox6.Controls.Add(Me.NumericUpDownT80)
        Me.GroupBox6.Controls.Add(Me.NumericUpDownT79)
        Me.GroupBox6.Controls.Add(Me.NumericUpDownT78)
        Me.GroupBox6.Controls.Add(Me.NumericUpDownT77)
        Me.GroupBox6.Controls.Add(Me.NumericUpDownT72)
        Me.GroupBox6.Controls.Add(Me.NumericUpDownT32)
        Me.GroupBox6.Controls.Add(Me.Label660)
        Me.GroupBox6.Controls.Add(Me.Label665)
        Me.GroupBox6.Controls.Add(Me.Label661)
        Me.GroupBox6.Controls.Add(Me.Label664)
        Me.GroupBox6.Controls.Add(Me.Label662)
        Me.GroupBox6.Controls.Add(Me.Label663)
        Me.GroupBox6.Location = New System.Drawing.Point(15, 20)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(265, 455)
        Me.GroupBox6.TabIndex = 1075
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Tag = "561"
        Me.GroupBox6.Text = "BASE"
        '
        'NumericUpDownT472
        '
        Me.NumericUpDownT472.AccessibleDescription = ""
        Me.NumericUpDownT472.AccessibleName = ""
        Me.NumericUpDownT472.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT472.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT472.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT472.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT472.ItemsCP = New String() {"0=OFF ", "1=Burner fault ", "2=Alarms reset "}
        Me.NumericUpDownT472.Livello = 1
        Me.NumericUpDownT472.Location = New System.Drawing.Point(60, 408)
        Me.NumericUpDownT472.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT472.myB = CType(0, Byte)
        Me.NumericUpDownT472.myDimValue = 1
        Me.NumericUpDownT472.myEnabled = True
        Me.NumericUpDownT472.myOffset = 0
        Me.NumericUpDownT472.myP = 0
        Me.NumericUpDownT472.Name = "NumericUpDownT472"
        Me.NumericUpDownT472.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT472.TabIndex = 1094
        Me.NumericUpDownT472.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT472, "23.51")
        '
        'Label1069
        '
        Me.Label1069.AutoEllipsis = True
        Me.Label1069.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1069.ForeColor = System.Drawing.Color.Black
        Me.Label1069.Location = New System.Drawing.Point(10, 411)
        Me.Label1069.Name = "Label1069"
        Me.Label1069.Size = New System.Drawing.Size(40, 15)
        Me.Label1069.TabIndex = 1093
        Me.Label1069.Tag = ""
        Me.Label1069.Text = "F3"
        Me.Label1069.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label1069, "23.51")
        '
        'NumericUpDownT471
        '
        Me.NumericUpDownT471.AccessibleDescription = ""
        Me.NumericUpDownT471.AccessibleName = ""
        Me.NumericUpDownT471.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT471.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT471.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT471.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT471.ItemsCP = New String() {"0=OFF ", "1=Flame presence "}
        Me.NumericUpDownT471.Livello = 1
        Me.NumericUpDownT471.Location = New System.Drawing.Point(60, 377)
        Me.NumericUpDownT471.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT471.myB = CType(0, Byte)
        Me.NumericUpDownT471.myDimValue = 1
        Me.NumericUpDownT471.myEnabled = True
        Me.NumericUpDownT471.myOffset = 0
        Me.NumericUpDownT471.myP = 0
        Me.NumericUpDownT471.Name = "NumericUpDownT471"
        Me.NumericUpDownT471.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT471.TabIndex = 1092
        Me.NumericUpDownT471.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT471, "23.50")
        '
        'Label1068
        '
        Me.Label1068.AutoEllipsis = True
        Me.Label1068.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1068.ForeColor = System.Drawing.Color.Black
        Me.Label1068.Location = New System.Drawing.Point(10, 380)
        Me.Label1068.Name = "Label1068"
        Me.Label1068.Size = New System.Drawing.Size(40, 15)
        Me.Label1068.TabIndex = 1091
        Me.Label1068.Tag = ""
        Me.Label1068.Text = "F2"
        Me.Label1068.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label1068, "23.50")
        '
        'NumericUpDownT470
        '
        Me.NumericUpDownT470.AccessibleDescription = ""
        Me.NumericUpDownT470.AccessibleName = ""
        Me.NumericUpDownT470.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT470.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT470.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT470.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT470.ItemsCP = New String() {"0=OFF ", "1=Burner power supply "}
        Me.NumericUpDownT470.Livello = 1
        Me.NumericUpDownT470.Location = New System.Drawing.Point(60, 346)
        Me.NumericUpDownT470.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT470.myB = CType(0, Byte)
        Me.NumericUpDownT470.myDimValue = 1
        Me.NumericUpDownT470.myEnabled = True
        Me.NumericUpDownT470.myOffset = 0
        Me.NumericUpDownT470.myP = 0
        Me.NumericUpDownT470.Name = "NumericUpDownT470"
        Me.NumericUpDownT470.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT470.TabIndex = 1090
        Me.NumericUpDownT470.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT470, "23.49")
        '
        'Label1067
        '
        Me.Label1067.AutoEllipsis = True
        Me.Label1067.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1067.ForeColor = System.Drawing.Color.Black
        Me.Label1067.Location = New System.Drawing.Point(10, 349)
        Me.Label1067.Name = "Label1067"
        Me.Label1067.Size = New System.Drawing.Size(40, 15)
        Me.Label1067.TabIndex = 1089
        Me.Label1067.Tag = ""
        Me.Label1067.Text = "F1"
        Me.Label1067.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label1067, "23.49")
        '
        'NumericUpDownT147
        '
        Me.NumericUpDownT147.AccessibleDescription = ""
        Me.NumericUpDownT147.AccessibleName = "PREV 23.49"
        Me.NumericUpDownT147.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT147.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT147.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT147.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT147.ItemsCP = New String() {"0=OFF ", "1=Neox "}
        Me.NumericUpDownT147.Livello = 1
        Me.NumericUpDownT147.Location = New System.Drawing.Point(60, 313)
        Me.NumericUpDownT147.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDownT147.myB = CType(0, Byte)
        Me.NumericUpDownT147.myDimValue = 1
        Me.NumericUpDownT147.myEnabled = True
        Me.NumericUpDownT147.myOffset = 0
        Me.NumericUpDownT147.myP = 0
        Me.NumericUpDownT147.Name = "NumericUpDownT147"
        Me.NumericUpDownT147.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT147.TabIndex = 1088
        Me.NumericUpDownT147.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownT147.Visible = False
        '
        'Label484
        '
        Me.Label484.AccessibleName = "PREV 23.49"
        Me.Label484.AutoEllipsis = True
        Me.Label484.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label484.ForeColor = System.Drawing.Color.Black
        Me.Label484.Location = New System.Drawing.Point(10, 316)
        Me.Label484.Name = "Label484"
        Me.Label484.Size = New System.Drawing.Size(49, 15)
        Me.Label484.TabIndex = 1087
        Me.Label484.Tag = ""
        Me.Label484.Text = "RS1-E1"
        Me.Label484.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label484.Visible = False
        '
        'NumericUpDownT137
        '
        Me.NumericUpDownT137.AccessibleDescription = ""
        Me.NumericUpDownT137.AccessibleName = ""
        Me.NumericUpDownT137.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT137.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT137.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT137.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT137.ItemsCP = New String() {"0=OFF ", "1=ModB-S ", "2=Neox ", "3=ModB-M ", "4=etB-M ", "5=etB-S ", "6=Mod-S-Ext", "7=Bruciatore Ecovapor"}
        Me.NumericUpDownT137.Livello = 1
        Me.NumericUpDownT137.Location = New System.Drawing.Point(60, 251)
        Me.NumericUpDownT137.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDownT137.myB = CType(0, Byte)
        Me.NumericUpDownT137.myDimValue = 1
        Me.NumericUpDownT137.myEnabled = True
        Me.NumericUpDownT137.myOffset = 0
        Me.NumericUpDownT137.myP = 0
        Me.NumericUpDownT137.Name = "NumericUpDownT137"
        Me.NumericUpDownT137.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT137.TabIndex = 1086
        Me.NumericUpDownT137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT137, "23.47")
        '
        'NumericUpDownT145
        '
        Me.NumericUpDownT145.AccessibleDescription = ""
        Me.NumericUpDownT145.AccessibleName = ""
        Me.NumericUpDownT145.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT145.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT145.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT145.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT145.ItemsCP = New String() {"0=OFF ", "1=ModB-S ", "2=Neox ", "3=ModB-M ", "4=etB-M ", "5=etB-S ", "6=Mod-S-Ext", "7=Bruciatore Ecovapor"}
        Me.NumericUpDownT145.Livello = 1
        Me.NumericUpDownT145.Location = New System.Drawing.Point(60, 220)
        Me.NumericUpDownT145.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDownT145.myB = CType(0, Byte)
        Me.NumericUpDownT145.myDimValue = 1
        Me.NumericUpDownT145.myEnabled = True
        Me.NumericUpDownT145.myOffset = 0
        Me.NumericUpDownT145.myP = 0
        Me.NumericUpDownT145.Name = "NumericUpDownT145"
        Me.NumericUpDownT145.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT145.TabIndex = 1085
        Me.NumericUpDownT145.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT145, "23.46")
        '
        'NumericUpDownT146
        '
        Me.NumericUpDownT146.AccessibleDescription = ""
        Me.NumericUpDownT146.AccessibleName = ""
        Me.NumericUpDownT146.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT146.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT146.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT146.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT146.ItemsCP = New String() {"0=OFF ", "1=ModB-S ", "2=Neox ", "3=ModB-M ", "4=etB-M ", "5=etB-S ", "6=Mod-S-Ext", "7=Bruciatore Ecovapor"}
        Me.NumericUpDownT146.Livello = 1
        Me.NumericUpDownT146.Location = New System.Drawing.Point(60, 282)
        Me.NumericUpDownT146.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDownT146.myB = CType(0, Byte)
        Me.NumericUpDownT146.myDimValue = 1
        Me.NumericUpDownT146.myEnabled = True
        Me.NumericUpDownT146.myOffset = 0
        Me.NumericUpDownT146.myP = 0
        Me.NumericUpDownT146.Name = "NumericUpDownT146"
        Me.NumericUpDownT146.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT146.TabIndex = 1084
        Me.NumericUpDownT146.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT146, "23.48")
        '
        'Label478
        '
        Me.Label478.AutoEllipsis = True
        Me.Label478.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label478.ForeColor = System.Drawing.Color.Black
        Me.Label478.Location = New System.Drawing.Point(10, 285)
        Me.Label478.Name = "Label478"
        Me.Label478.Size = New System.Drawing.Size(40, 15)
        Me.Label478.TabIndex = 1083
        Me.Label478.Tag = ""
        Me.Label478.Text = "RS4"
        Me.Label478.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label478, "23.48")
        '
        'Label479
        '
        Me.Label479.AutoEllipsis = True
        Me.Label479.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label479.ForeColor = System.Drawing.Color.Black
        Me.Label479.Location = New System.Drawing.Point(10, 254)
        Me.Label479.Name = "Label479"
        Me.Label479.Size = New System.Drawing.Size(40, 15)
        Me.Label479.TabIndex = 1082
        Me.Label479.Tag = ""
        Me.Label479.Text = "RS2"
        Me.Label479.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label479, "23.47")
        '
        'Label482
        '
        Me.Label482.AutoEllipsis = True
        Me.Label482.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label482.ForeColor = System.Drawing.Color.Black
        Me.Label482.Location = New System.Drawing.Point(10, 223)
        Me.Label482.Name = "Label482"
        Me.Label482.Size = New System.Drawing.Size(40, 15)
        Me.Label482.TabIndex = 1081
        Me.Label482.Tag = ""
        Me.Label482.Text = "RS1"
        Me.Label482.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label482, "23.46")
        '
        'NumericUpDownT80
        '
        Me.NumericUpDownT80.AccessibleDescription = ""
        Me.NumericUpDownT80.AccessibleName = ""
        Me.NumericUpDownT80.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT80.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT80.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT80.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT80.ItemsCP = New String() {"0=OFF", "1=High pressure", "2=Pumps start ", "3=Level sensor"}
        Me.NumericUpDownT80.Livello = 1
        Me.NumericUpDownT80.Location = New System.Drawing.Point(60, 158)
        Me.NumericUpDownT80.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDownT80.myB = CType(0, Byte)
        Me.NumericUpDownT80.myDimValue = 1
        Me.NumericUpDownT80.myEnabled = True
        Me.NumericUpDownT80.myOffset = 0
        Me.NumericUpDownT80.myP = 0
        Me.NumericUpDownT80.Name = "NumericUpDownT80"
        Me.NumericUpDownT80.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT80.TabIndex = 1080
        Me.NumericUpDownT80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT80, "23.05")
        '
        'NumericUpDownT79
        '
        Me.NumericUpDownT79.AccessibleDescription = ""
        Me.NumericUpDownT79.AccessibleName = ""
        Me.NumericUpDownT79.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT79.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT79.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT79.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT79.ItemsCP = New String() {"0=OFF", "1=Anti flooding valve", "2=Room temperature", "3=Explosion sensor", "4=TDS alarm+Burner fault"}
        Me.NumericUpDownT79.Livello = 1
        Me.NumericUpDownT79.Location = New System.Drawing.Point(60, 127)
        Me.NumericUpDownT79.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDownT79.myB = CType(0, Byte)
        Me.NumericUpDownT79.myDimValue = 1
        Me.NumericUpDownT79.myEnabled = True
        Me.NumericUpDownT79.myOffset = 0
        Me.NumericUpDownT79.myP = 0
        Me.NumericUpDownT79.Name = "NumericUpDownT79"
        Me.NumericUpDownT79.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT79.TabIndex = 1079
        Me.NumericUpDownT79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT79, "23.04")
        '
        'NumericUpDownT78
        '
        Me.NumericUpDownT78.AccessibleDescription = ""
        Me.NumericUpDownT78.AccessibleName = ""
        Me.NumericUpDownT78.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT78.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT78.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT78.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT78.ItemsCP = New String() {"0=OFF", "1=Maximum level", "2=Max level+Pump alarm"}
        Me.NumericUpDownT78.Livello = 1
        Me.NumericUpDownT78.Location = New System.Drawing.Point(60, 96)
        Me.NumericUpDownT78.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT78.myB = CType(0, Byte)
        Me.NumericUpDownT78.myDimValue = 1
        Me.NumericUpDownT78.myEnabled = True
        Me.NumericUpDownT78.myOffset = 0
        Me.NumericUpDownT78.myP = 0
        Me.NumericUpDownT78.Name = "NumericUpDownT78"
        Me.NumericUpDownT78.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT78.TabIndex = 1078
        Me.NumericUpDownT78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT78, "23.03")
        '
        'NumericUpDownT77
        '
        Me.NumericUpDownT77.AccessibleDescription = ""
        Me.NumericUpDownT77.AccessibleName = ""
        Me.NumericUpDownT77.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT77.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT77.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT77.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT77.ItemsCP = New String() {"0=OFF", "1=Minimum level 2", "2=Water treatment+Deareator alarm+Alarm button"}
        Me.NumericUpDownT77.Livello = 1
        Me.NumericUpDownT77.Location = New System.Drawing.Point(60, 65)
        Me.NumericUpDownT77.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT77.myB = CType(0, Byte)
        Me.NumericUpDownT77.myDimValue = 1
        Me.NumericUpDownT77.myEnabled = True
        Me.NumericUpDownT77.myOffset = 0
        Me.NumericUpDownT77.myP = 0
        Me.NumericUpDownT77.Name = "NumericUpDownT77"
        Me.NumericUpDownT77.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT77.TabIndex = 1077
        Me.NumericUpDownT77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT77, "23.02")
        '
        'NumericUpDownT72
        '
        Me.NumericUpDownT72.AccessibleDescription = ""
        Me.NumericUpDownT72.AccessibleName = ""
        Me.NumericUpDownT72.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT72.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT72.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT72.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT72.ItemsCP = New String() {"0=OFF", "1=Pressure sensor"}
        Me.NumericUpDownT72.Livello = 1
        Me.NumericUpDownT72.Location = New System.Drawing.Point(60, 189)
        Me.NumericUpDownT72.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT72.myB = CType(0, Byte)
        Me.NumericUpDownT72.myDimValue = 1
        Me.NumericUpDownT72.myEnabled = True
        Me.NumericUpDownT72.myOffset = 0
        Me.NumericUpDownT72.myP = 0
        Me.NumericUpDownT72.Name = "NumericUpDownT72"
        Me.NumericUpDownT72.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT72.TabIndex = 1076
        Me.NumericUpDownT72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT72, "23.06")
        '
        'NumericUpDownT32
        '
        Me.NumericUpDownT32.AccessibleDescription = ""
        Me.NumericUpDownT32.AccessibleName = ""
        Me.NumericUpDownT32.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT32.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT32.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT32.ItemsCP = New String() {"0=OFF", "1=Minimum level 1", "2=Min.lev.1-2+High pressure"}
        Me.NumericUpDownT32.Livello = 1
        Me.NumericUpDownT32.Location = New System.Drawing.Point(60, 34)
        Me.NumericUpDownT32.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT32.myB = CType(0, Byte)
        Me.NumericUpDownT32.myDimValue = 1
        Me.NumericUpDownT32.myEnabled = True
        Me.NumericUpDownT32.myOffset = 0
        Me.NumericUpDownT32.myP = 0
        Me.NumericUpDownT32.Name = "NumericUpDownT32"
        Me.NumericUpDownT32.Size = New System.Drawing.Size(195, 21)
        Me.NumericUpDownT32.TabIndex = 1075
        Me.NumericUpDownT32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT32, "23.01")
        '
        'Label660
        '
        Me.Label660.AutoEllipsis = True
        Me.Label660.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label660.ForeColor = System.Drawing.Color.Black
        Me.Label660.Location = New System.Drawing.Point(10, 37)
        Me.Label660.Name = "Label660"
        Me.Label660.Size = New System.Drawing.Size(40, 15)
        Me.Label660.TabIndex = 916
        Me.Label660.Tag = ""
        Me.Label660.Text = "PT1"
        Me.Label660.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label660, "23.01")
        '
        'Label665
        '
        Me.Label665.AutoEllipsis = True
        Me.Label665.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label665.ForeColor = System.Drawing.Color.Black
        Me.Label665.Location = New System.Drawing.Point(10, 192)
        Me.Label665.Name = "Label665"
        Me.Label665.Size = New System.Drawing.Size(40, 15)
        Me.Label665.TabIndex = 1073
        Me.Label665.Tag = ""
        Me.Label665.Text = "IC1"
        Me.Label665.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label665, "23.06")
        '
        'Label661
        '
        Me.Label661.AutoEllipsis = True
        Me.Label661.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label661.ForeColor = System.Drawing.Color.Black
        Me.Label661.Location = New System.Drawing.Point(10, 68)
        Me.Label661.Name = "Label661"
        Me.Label661.Size = New System.Drawing.Size(40, 15)
        Me.Label661.TabIndex = 1065
        Me.Label661.Tag = ""
        Me.Label661.Text = "PT2"
        Me.Label661.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label661, "23.02")
        '
        'Label664
        '
        Me.Label664.AutoEllipsis = True
        Me.Label664.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label664.ForeColor = System.Drawing.Color.Black
        Me.Label664.Location = New System.Drawing.Point(10, 161)
        Me.Label664.Name = "Label664"
        Me.Label664.Size = New System.Drawing.Size(40, 15)
        Me.Label664.TabIndex = 1071
        Me.Label664.Tag = ""
        Me.Label664.Text = "IT1"
        Me.Label664.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label664, "23.05")
        '
        'Label662
        '
        Me.Label662.AutoEllipsis = True
        Me.Label662.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label662.ForeColor = System.Drawing.Color.Black
        Me.Label662.Location = New System.Drawing.Point(10, 99)
        Me.Label662.Name = "Label662"
        Me.Label662.Size = New System.Drawing.Size(40, 15)
        Me.Label662.TabIndex = 1067
        Me.Label662.Tag = ""
        Me.Label662.Text = "PT3"
        Me.Label662.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label662, "23.03")
        '
        'Label663
        '
        Me.Label663.AutoEllipsis = True
        Me.Label663.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label663.ForeColor = System.Drawing.Color.Black
        Me.Label663.Location = New System.Drawing.Point(10, 130)
        Me.Label663.Name = "Label663"
        Me.Label663.Size = New System.Drawing.Size(40, 15)
        Me.Label663.TabIndex = 1069
        Me.Label663.Tag = ""
        Me.Label663.Text = "PT4"
        Me.Label663.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label663, "23.04")
        '
        'TP_Conf_Out
        '
        Me.TP_Conf_Out.BackColor = System.Drawing.Color.Lavender
        Me.TP_Conf_Out.Controls.Add(Me.GroupBox11)
        Me.TP_Conf_Out.Controls.Add(Me.GroupBox13)
        Me.TP_Conf_Out.Controls.Add(Me.GroupBox14)
        Me.TP_Conf_Out.Controls.Add(Me.GroupBox15)
        Me.TP_Conf_Out.Location = New System.Drawing.Point(4, 22)
        Me.TP_Conf_Out.Name = "TP_Conf_Out"
        Me.TP_Conf_Out.Padding = New System.Windows.Forms.Padding(3)
        Me.TP_Conf_Out.Size = New System.Drawing.Size(1148, 548)
        Me.TP_Conf_Out.TabIndex = 13
        Me.TP_Conf_Out.Tag = "566"
        Me.TP_Conf_Out.Text = "USCITE"
        Me.TP_Conf_Out.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label714)
        Me.GroupBox11.Controls.Add(Me.Label715)
        Me.GroupBox11.Controls.Add(Me.Label716)
        Me.GroupBox11.Controls.Add(Me.Label717)
        Me.GroupBox11.Controls.Add(Me.Label718)
        Me.GroupBox11.Controls.Add(Me.Label719)
        Me.GroupBox11.Controls.Add(Me.Label720)
        Me.GroupBox11.Controls.Add(Me.Label721)
        Me.GroupBox11.Controls.Add(Me.Label722)
        Me.GroupBox11.Controls.Add(Me.NumericUpDownT122)
        Me.GroupBox11.Controls.Add(Me.NumericUpDownT123)
        Me.GroupBox11.Controls.Add(Me.NumericUpDownT125)
        Me.GroupBox11.Controls.Add(Me.NumericUpDownT126)
        Me.GroupBox11.Controls.Add(Me.NumericUpDownT127)
        Me.GroupBox11.Controls.Add(Me.NumericUpDownT128)
        Me.GroupBox11.Controls.Add(Me.NumericUpDownT129)
        Me.GroupBox11.Controls.Add(Me.NumericUpDownT130)
        Me.GroupBox11.Controls.Add(Me.NumericUpDownT131)
        Me.GroupBox11.Location = New System.Drawing.Point(840, 20)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(265, 455)
        Me.GroupBox11.TabIndex = 1082
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Tag = "564"
        Me.GroupBox11.Text = "ESPANSIONE 3"
        '
        'Label714
        '
        Me.Label714.AutoEllipsis = True
        Me.Label714.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label714.ForeColor = System.Drawing.Color.Black
        Me.Label714.Location = New System.Drawing.Point(15, 285)
        Me.Label714.Name = "Label714"
        Me.Label714.Size = New System.Drawing.Size(40, 15)
        Me.Label714.TabIndex = 1134
        Me.Label714.Tag = ""
        Me.Label714.Text = "V3B"
        Me.Label714.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label714, "24.34")
        '
        'Label715
        '
        Me.Label715.AutoEllipsis = True
        Me.Label715.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label715.ForeColor = System.Drawing.Color.Black
        Me.Label715.Location = New System.Drawing.Point(15, 254)
        Me.Label715.Name = "Label715"
        Me.Label715.Size = New System.Drawing.Size(40, 15)
        Me.Label715.TabIndex = 1133
        Me.Label715.Tag = ""
        Me.Label715.Text = "V3A"
        Me.Label715.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label715, "24.33")
        '
        'Label716
        '
        Me.Label716.AutoEllipsis = True
        Me.Label716.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label716.ForeColor = System.Drawing.Color.Black
        Me.Label716.Location = New System.Drawing.Point(15, 223)
        Me.Label716.Name = "Label716"
        Me.Label716.Size = New System.Drawing.Size(40, 15)
        Me.Label716.TabIndex = 1132
        Me.Label716.Tag = ""
        Me.Label716.Text = "V2B"
        Me.Label716.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label716, "24.32")
        '
        'Label717
        '
        Me.Label717.AutoEllipsis = True
        Me.Label717.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label717.ForeColor = System.Drawing.Color.Black
        Me.Label717.Location = New System.Drawing.Point(15, 37)
        Me.Label717.Name = "Label717"
        Me.Label717.Size = New System.Drawing.Size(40, 15)
        Me.Label717.TabIndex = 1126
        Me.Label717.Tag = ""
        Me.Label717.Text = "OC1"
        Me.Label717.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label717, "24.26")
        '
        'Label718
        '
        Me.Label718.AutoEllipsis = True
        Me.Label718.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label718.ForeColor = System.Drawing.Color.Black
        Me.Label718.Location = New System.Drawing.Point(15, 192)
        Me.Label718.Name = "Label718"
        Me.Label718.Size = New System.Drawing.Size(40, 15)
        Me.Label718.TabIndex = 1131
        Me.Label718.Tag = ""
        Me.Label718.Text = "V2A"
        Me.Label718.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label718, "24.31")
        '
        'Label719
        '
        Me.Label719.AutoEllipsis = True
        Me.Label719.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label719.ForeColor = System.Drawing.Color.Black
        Me.Label719.Location = New System.Drawing.Point(15, 68)
        Me.Label719.Name = "Label719"
        Me.Label719.Size = New System.Drawing.Size(40, 15)
        Me.Label719.TabIndex = 1127
        Me.Label719.Tag = ""
        Me.Label719.Text = "OC2"
        Me.Label719.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label719, "24.27")
        '
        'Label720
        '
        Me.Label720.AutoEllipsis = True
        Me.Label720.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label720.ForeColor = System.Drawing.Color.Black
    End Sub
End Class
