Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        TP_Conf_Cascata.Controls.Add(Me.Label630)
        TP_Conf_Cascata.Controls.Add(Me.Label629)
        TP_Conf_Cascata.Controls.Add(Me.Label628)
        TP_Conf_Cascata.Controls.Add(Me.Label627)
        TP_Conf_Cascata.Controls.Add(Me.Label132)
        TP_Conf_Cascata.Controls.Add(Me.Label67)
        TP_Conf_Cascata.Controls.Add(Me.LabelT526)
        TP_Conf_Cascata.Controls.Add(Me.LabelT151)
        TP_Conf_Cascata.Controls.Add(Me.LabelT299)
        TP_Conf_Cascata.Controls.Add(Me.LabelT298)
        TP_Conf_Cascata.Controls.Add(Me.NumericUpDownT15)
        TP_Conf_Cascata.Controls.Add(Me.NumericUpDownT16)
        TP_Conf_Cascata.Controls.Add(Me.NumericUpDownT13)
        TP_Conf_Cascata.Controls.Add(Me.NumericUpDownT14)
        TP_Conf_Cascata.Controls.Add(Me.NumericUpDownT7)
        TP_Conf_Cascata.Controls.Add(Me.NumericUpDownT4)
        TP_Conf_Cascata.Controls.Add(Me.NumericUpDownT10)
        TP_Conf_Cascata.Controls.Add(Me.NumericUpDownT8)
        TP_Conf_Cascata.Controls.Add(Me.NumericUpDownT6)
        TP_Conf_Cascata.Controls.Add(Me.NumericUpDownT5)
        TP_Conf_Cascata.Controls.Add(Me.NumericUpDownT3)
        TP_Conf_Cascata.Controls.Add(Me.NumericUpDownT2)
        TP_Conf_Cascata.Controls.Add(Me.NumericUpDownT341)
        Me.TP_Conf_Cascata.Location = New System.Drawing.Point(4, 22)
        Me.TP_Conf_Cascata.Name = "TP_Conf_Cascata"
        Me.TP_Conf_Cascata.Padding = New System.Windows.Forms.Padding(3)
        Me.TP_Conf_Cascata.Size = New System.Drawing.Size(1148, 548)
        Me.TP_Conf_Cascata.TabIndex = 8
        Me.TP_Conf_Cascata.Tag = "121"
        Me.TP_Conf_Cascata.Text = "CASCATA"
        Me.TP_Conf_Cascata.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Panel5.Controls.Add(Me.Label633)
        Panel5.Controls.Add(Me.NumericUpDownT9)
        Me.Panel5.Location = New System.Drawing.Point(554, 227)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(497, 34)
        Me.Panel5.TabIndex = 691
        Me.Panel5.Visible = False
        '
        'Label633
        '
        Me.Label633.AutoEllipsis = True
        Me.Label633.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label633.ForeColor = System.Drawing.Color.Black
        Me.Label633.Location = New System.Drawing.Point(6, 8)
        Me.Label633.Name = "Label633"
        Me.Label633.Size = New System.Drawing.Size(304, 15)
        Me.Label633.TabIndex = 415
        Me.Label633.Tag = "130"
        Me.Label633.Text = "Cascade reverse time (h)"
        ToolTipPar.SetToolTip(Me.Label633, "09.09")
        Me.Label633.Visible = False
        '
        'NumericUpDownT9
        '
        Me.NumericUpDownT9.AccessibleDescription = ""
        Me.NumericUpDownT9.AccessibleName = ""
        Me.NumericUpDownT9.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT9.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT9.ItemsCP = New String() {"127=OFF"}
        Me.NumericUpDownT9.Livello = 2
        Me.NumericUpDownT9.Location = New System.Drawing.Point(316, 6)
        Me.NumericUpDownT9.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT9.myB = 0
        Me.NumericUpDownT9.myDimValue = 1
        Me.NumericUpDownT9.myEnabled = True
        Me.NumericUpDownT9.myOffset = 0
        Me.NumericUpDownT9.myP = 0
        Me.NumericUpDownT9.Name = "NumericUpDownT9"
        Me.NumericUpDownT9.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT9.TabIndex = 416
        Me.NumericUpDownT9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTipPar.SetToolTip(Me.NumericUpDownT9, "09.09")
        Me.NumericUpDownT9.Visible = False
        '
        'Label648
        '
        Me.Label648.AutoEllipsis = True
        Me.Label648.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label648.ForeColor = System.Drawing.Color.Black
        Me.Label648.Location = New System.Drawing.Point(60, 372)
        Me.Label648.Name = "Label648"
        Me.Label648.Size = New System.Drawing.Size(304, 15)
        Me.Label648.TabIndex = 685
        Me.Label648.Tag = "549"
        Me.Label648.Text = "Boiler Pressure Setpoint (Bar)"
        ToolTipPar.SetToolTip(Me.Label648, "09.16")
        '
        'Label647
        '
        Me.Label647.AutoEllipsis = True
        Me.Label647.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label647.ForeColor = System.Drawing.Color.Black
        Me.Label647.Location = New System.Drawing.Point(60, 349)
        Me.Label647.Name = "Label647"
        Me.Label647.Size = New System.Drawing.Size(304, 15)
        Me.Label647.TabIndex = 683
        Me.Label647.Tag = "548"
        Me.Label647.Text = "Cascade Pressure Setpoint (Bar)"
        ToolTipPar.SetToolTip(Me.Label647, "09.15")
        '
        'Label639
        '
        Me.Label639.AutoEllipsis = True
        Me.Label639.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label639.ForeColor = System.Drawing.Color.Black
        Me.Label639.Location = New System.Drawing.Point(60, 280)
        Me.Label639.Name = "Label639"
        Me.Label639.Size = New System.Drawing.Size(304, 15)
        Me.Label639.TabIndex = 681
        Me.Label639.Tag = "133"
        Me.Label639.Text = "Current cascade base load (%)"
        ToolTipPar.SetToolTip(Me.Label639, "09.12")
        '
        'Label640
        '
        Me.Label640.AutoEllipsis = True
        Me.Label640.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label640.ForeColor = System.Drawing.Color.Black
        Me.Label640.Location = New System.Drawing.Point(60, 257)
        Me.Label640.Name = "Label640"
        Me.Label640.Size = New System.Drawing.Size(304, 15)
        Me.Label640.TabIndex = 679
        Me.Label640.Tag = "132"
        Me.Label640.Text = "Boiler Limit-Setpoit differential (Bar)"
        ToolTipPar.SetToolTip(Me.Label640, "09.11")
        '
        'Label637
        '
        Me.Label637.AutoEllipsis = True
        Me.Label637.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label637.ForeColor = System.Drawing.Color.Black
        Me.Label637.Location = New System.Drawing.Point(60, 326)
        Me.Label637.Name = "Label637"
        Me.Label637.Size = New System.Drawing.Size(304, 15)
        Me.Label637.TabIndex = 677
        Me.Label637.Tag = "135"
        Me.Label637.Text = "Ready for cascade"
        ToolTipPar.SetToolTip(Me.Label637, "09.14")
        '
        'Label638
        '
        Me.Label638.AutoEllipsis = True
        Me.Label638.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label638.ForeColor = System.Drawing.Color.Black
        Me.Label638.Location = New System.Drawing.Point(60, 303)
        Me.Label638.Name = "Label638"
        Me.Label638.Size = New System.Drawing.Size(304, 15)
        Me.Label638.TabIndex = 675
        Me.Label638.Tag = "134"
        Me.Label638.Text = "Cascade Mode Enabling"
        ToolTipPar.SetToolTip(Me.Label638, "09.13")
        '
        'Label634
        '
        Me.Label634.AutoEllipsis = True
        Me.Label634.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label634.ForeColor = System.Drawing.Color.Black
        Me.Label634.Location = New System.Drawing.Point(60, 234)
        Me.Label634.Name = "Label634"
        Me.Label634.Size = New System.Drawing.Size(304, 15)
        Me.Label634.TabIndex = 417
        Me.Label634.Tag = "131"
        Me.Label634.Text = "Cascade switch on differential (Bar)"
        ToolTipPar.SetToolTip(Me.Label634, "09.10")
        '
        'Label632
        '
        Me.Label632.AutoEllipsis = True
        Me.Label632.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label632.ForeColor = System.Drawing.Color.Black
        Me.Label632.Location = New System.Drawing.Point(60, 211)
        Me.Label632.Name = "Label632"
        Me.Label632.Size = New System.Drawing.Size(304, 15)
        Me.Label632.TabIndex = 413
        Me.Label632.Tag = "129"
        Me.Label632.Text = "Boyler hysteresys (Bar)"
        ToolTipPar.SetToolTip(Me.Label632, "09.08")
        '
        'Label631
        '
        Me.Label631.AutoEllipsis = True
        Me.Label631.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label631.ForeColor = System.Drawing.Color.Black
        Me.Label631.Location = New System.Drawing.Point(60, 188)
        Me.Label631.Name = "Label631"
        Me.Label631.Size = New System.Drawing.Size(304, 15)
        Me.Label631.TabIndex = 411
        Me.Label631.Tag = "128"
        Me.Label631.Text = "Cascade delay time (sec)"
        ToolTipPar.SetToolTip(Me.Label631, "09.07")
        '
        'Label630
        '
        Me.Label630.AutoEllipsis = True
        Me.Label630.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label630.ForeColor = System.Drawing.Color.Black
        Me.Label630.Location = New System.Drawing.Point(60, 165)
        Me.Label630.Name = "Label630"
        Me.Label630.Size = New System.Drawing.Size(304, 15)
        Me.Label630.TabIndex = 409
        Me.Label630.Tag = "127"
        Me.Label630.Text = "Cascade valve opening time (sec)"
        ToolTipPar.SetToolTip(Me.Label630, "09.06")
        '
        'Label629
        '
        Me.Label629.AutoEllipsis = True
        Me.Label629.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label629.ForeColor = System.Drawing.Color.Black
        Me.Label629.Location = New System.Drawing.Point(60, 142)
        Me.Label629.Name = "Label629"
        Me.Label629.Size = New System.Drawing.Size(304, 15)
        Me.Label629.TabIndex = 407
        Me.Label629.Tag = "126"
        Me.Label629.Text = "Cascade base load (%)"
        ToolTipPar.SetToolTip(Me.Label629, "09.05")
        '
        'Label628
        '
        Me.Label628.AutoEllipsis = True
        Me.Label628.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label628.ForeColor = System.Drawing.Color.Black
        Me.Label628.Location = New System.Drawing.Point(60, 119)
        Me.Label628.Name = "Label628"
        Me.Label628.Size = New System.Drawing.Size(304, 15)
        Me.Label628.TabIndex = 405
        Me.Label628.Tag = "125"
        Me.Label628.Text = "Cascade on standby pressure (Bar)"
        ToolTipPar.SetToolTip(Me.Label628, "09.04")
        '
        'Label627
        '
        Me.Label627.AutoEllipsis = True
        Me.Label627.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label627.ForeColor = System.Drawing.Color.Black
        Me.Label627.Location = New System.Drawing.Point(60, 96)
        Me.Label627.Name = "Label627"
        Me.Label627.Size = New System.Drawing.Size(304, 15)
        Me.Label627.TabIndex = 403
        Me.Label627.Tag = "124"
        Me.Label627.Text = "Cascade on hold pressure (Bar)"
        ToolTipPar.SetToolTip(Me.Label627, "09.03")
        '
        'Label132
        '
        Me.Label132.AutoEllipsis = True
        Me.Label132.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.Black
        Me.Label132.Location = New System.Drawing.Point(60, 73)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(304, 15)
        Me.Label132.TabIndex = 401
        Me.Label132.Tag = "123"
        Me.Label132.Text = "Cascade mode"
        ToolTipPar.SetToolTip(Me.Label132, "09.02")
        '
        'Label67
        '
        Me.Label67.AutoEllipsis = True
        Me.Label67.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(60, 50)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(304, 15)
        Me.Label67.TabIndex = 399
        Me.Label67.Tag = "122"
        Me.Label67.Text = "Position in the cascade"
        ToolTipPar.SetToolTip(Me.Label67, "09.01")
        '
        'LabelT526
        '
        Me.LabelT526.BackColor = System.Drawing.Color.White
        Me.LabelT526.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT526.Livello = 2
        Me.LabelT526.Location = New System.Drawing.Point(370, 323)
        Me.LabelT526.myB = 0
        Me.LabelT526.myComplemento2 = False
        Me.LabelT526.myDimValue = 1
        Me.LabelT526.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT526.myFloatingPoint = False
        Me.LabelT526.myFormat = "0"
        Me.LabelT526.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT526.myOffset = 0
        Me.LabelT526.myP = 0
        Me.LabelT526.myValue = ""
        Me.LabelT526.Name = "LabelT526"
        Me.LabelT526.Size = New System.Drawing.Size(161, 21)
        Me.LabelT526.TabIndex = 690
        Me.LabelT526.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Me.LabelT526, "09.14")
        '
        'LabelT151
        '
        Me.LabelT151.BackColor = System.Drawing.Color.White
        Me.LabelT151.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT151.Livello = 2
        Me.LabelT151.Location = New System.Drawing.Point(370, 278)
        Me.LabelT151.myB = 0
        Me.LabelT151.myComplemento2 = False
        Me.LabelT151.myDimValue = 1
        Me.LabelT151.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT151.myFloatingPoint = False
        Me.LabelT151.myFormat = "0"
        Me.LabelT151.myItemsCP = New String() {"127=OFF"}
        Me.LabelT151.myOffset = 0
        Me.LabelT151.myP = 0
        Me.LabelT151.myValue = ""
        Me.LabelT151.Name = "LabelT151"
        Me.LabelT151.Size = New System.Drawing.Size(161, 21)
        Me.LabelT151.TabIndex = 689
        Me.LabelT151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Me.LabelT151, "09.12")
        '
        'LabelT299
        '
        Me.LabelT299.BackColor = System.Drawing.Color.White
        Me.LabelT299.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT299.Livello = 2
        Me.LabelT299.Location = New System.Drawing.Point(370, 369)
        Me.LabelT299.myB = 0
        Me.LabelT299.myComplemento2 = False
        Me.LabelT299.myDimValue = 2
        Me.LabelT299.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT299.myFloatingPoint = False
        Me.LabelT299.myFormat = "0.0"
        Me.LabelT299.myItemsCP = New String(-1) {}
        Me.LabelT299.myOffset = 0
        Me.LabelT299.myP = 0
        Me.LabelT299.myValue = ""
        Me.LabelT299.Name = "LabelT299"
        Me.LabelT299.Size = New System.Drawing.Size(161, 21)
        Me.LabelT299.TabIndex = 688
        Me.LabelT299.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Me.LabelT299, "09.16")
        '
        'LabelT298
        '
        Me.LabelT298.BackColor = System.Drawing.Color.White
        Me.LabelT298.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT298.Livello = 2
        Me.LabelT298.Location = New System.Drawing.Point(370, 346)
        Me.LabelT298.myB = 0
        Me.LabelT298.myComplemento2 = False
        Me.LabelT298.myDimValue = 2
        Me.LabelT298.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT298.myFloatingPoint = False
        Me.LabelT298.myFormat = "0.0"
        Me.LabelT298.myItemsCP = New String(-1) {}
        Me.LabelT298.myOffset = 0
        Me.LabelT298.myP = 0
        Me.LabelT298.myValue = ""
        Me.LabelT298.Name = "LabelT298"
        Me.LabelT298.Size = New System.Drawing.Size(161, 21)
        Me.LabelT298.TabIndex = 687
        Me.LabelT298.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Me.LabelT298, "09.15")
        '
        'NumericUpDownT15
        '
        Me.NumericUpDownT15.AccessibleDescription = ""
        Me.NumericUpDownT15.AccessibleName = ""
        Me.NumericUpDownT15.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT15.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT15.ItemsCP = New String() {"127=OFF"}
        Me.NumericUpDownT15.Livello = 2
        Me.NumericUpDownT15.Location = New System.Drawing.Point(554, 278)
        Me.NumericUpDownT15.myB = 0
        Me.NumericUpDownT15.myDimValue = 1
        Me.NumericUpDownT15.myEnabled = True
        Me.NumericUpDownT15.myOffset = 0
        Me.NumericUpDownT15.myP = 0
        Me.NumericUpDownT15.Name = "NumericUpDownT15"
        Me.NumericUpDownT15.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT15.TabIndex = 682
        Me.NumericUpDownT15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownT15.Visible = False
        '
        'NumericUpDownT16
        '
        Me.NumericUpDownT16.AccessibleDescription = ""
        Me.NumericUpDownT16.AccessibleName = ""
        Me.NumericUpDownT16.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT16.DecimalPlaces = 1
        Me.NumericUpDownT16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT16.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT16.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT16.ItemsCP = Nothing
        Me.NumericUpDownT16.Livello = 2
        Me.NumericUpDownT16.Location = New System.Drawing.Point(370, 255)
        Me.NumericUpDownT16.Maximum = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.NumericUpDownT16.Minimum = New Decimal(New Integer() {99, 0, 0, -2147418112})
        Me.NumericUpDownT16.myB = 0
        Me.NumericUpDownT16.myDimValue = 2
        Me.NumericUpDownT16.myEnabled = True
        Me.NumericUpDownT16.myOffset = 0
        Me.NumericUpDownT16.myP = 0
        Me.NumericUpDownT16.Name = "NumericUpDownT16"
        Me.NumericUpDownT16.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT16.TabIndex = 680
        Me.NumericUpDownT16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTipPar.SetToolTip(Me.NumericUpDownT16, "09.11")
        '
        'NumericUpDownT13
        '
        Me.NumericUpDownT13.AccessibleDescription = ""
        Me.NumericUpDownT13.AccessibleName = ""
        Me.NumericUpDownT13.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT13.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT13.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT13.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT13.Livello = 2
        Me.NumericUpDownT13.Location = New System.Drawing.Point(554, 324)
        Me.NumericUpDownT13.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT13.myB = 0
        Me.NumericUpDownT13.myDimValue = 1
        Me.NumericUpDownT13.myEnabled = True
        Me.NumericUpDownT13.myOffset = 0
        Me.NumericUpDownT13.myP = 0
        Me.NumericUpDownT13.Name = "NumericUpDownT13"
        Me.NumericUpDownT13.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT13.TabIndex = 678
        Me.NumericUpDownT13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownT13.Visible = False
        '
        'NumericUpDownT14
        '
        Me.NumericUpDownT14.AccessibleDescription = ""
        Me.NumericUpDownT14.AccessibleName = ""
        Me.NumericUpDownT14.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT14.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT14.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT14.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT14.Livello = 2
        Me.NumericUpDownT14.Location = New System.Drawing.Point(370, 301)
        Me.NumericUpDownT14.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT14.myB = 0
        Me.NumericUpDownT14.myDimValue = 1
        Me.NumericUpDownT14.myEnabled = True
        Me.NumericUpDownT14.myOffset = 0
        Me.NumericUpDownT14.myP = 0
        Me.NumericUpDownT14.Name = "NumericUpDownT14"
        Me.NumericUpDownT14.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT14.TabIndex = 676
        Me.NumericUpDownT14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTipPar.SetToolTip(Me.NumericUpDownT14, "09.13")
        '
        'NumericUpDownT7
        '
        Me.NumericUpDownT7.AccessibleDescription = ""
        Me.NumericUpDownT7.AccessibleName = ""
        Me.NumericUpDownT7.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT7.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT7.ItemsCP = Nothing
        Me.NumericUpDownT7.Livello = 2
        Me.NumericUpDownT7.Location = New System.Drawing.Point(370, 186)
        Me.NumericUpDownT7.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDownT7.myB = 0
        Me.NumericUpDownT7.myDimValue = 2
        Me.NumericUpDownT7.myEnabled = True
        Me.NumericUpDownT7.myOffset = 0
        Me.NumericUpDownT7.myP = 0
        Me.NumericUpDownT7.Name = "NumericUpDownT7"
        Me.NumericUpDownT7.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT7.TabIndex = 420
        Me.NumericUpDownT7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTipPar.SetToolTip(Me.NumericUpDownT7, "09.07")
        '
        'NumericUpDownT4
        '
        Me.NumericUpDownT4.AccessibleDescription = ""
        Me.NumericUpDownT4.AccessibleName = ""
        Me.NumericUpDownT4.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT4.DecimalPlaces = 1
        Me.NumericUpDownT4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT4.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT4.ItemsCP = Nothing
        Me.NumericUpDownT4.Livello = 2
        Me.NumericUpDownT4.Location = New System.Drawing.Point(370, 117)
        Me.NumericUpDownT4.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDownT4.myB = 0
        Me.NumericUpDownT4.myDimValue = 2
        Me.NumericUpDownT4.myEnabled = True
        Me.NumericUpDownT4.myOffset = 0
        Me.NumericUpDownT4.myP = 0
        Me.NumericUpDownT4.Name = "NumericUpDownT4"
        Me.NumericUpDownT4.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT4.TabIndex = 419
        Me.NumericUpDownT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTipPar.SetToolTip(Me.NumericUpDownT4, "09.04")
        '
        'NumericUpDownT10
        '
        Me.NumericUpDownT10.AccessibleDescription = ""
        Me.NumericUpDownT10.AccessibleName = ""
        Me.NumericUpDownT10.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT10.DecimalPlaces = 1
        Me.NumericUpDownT10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT10.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT10.ItemsCP = Nothing
        Me.NumericUpDownT10.Livello = 2
        Me.NumericUpDownT10.Location = New System.Drawing.Point(370, 232)
        Me.NumericUpDownT10.Maximum = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.NumericUpDownT10.Minimum = New Decimal(New Integer() {99, 0, 0, -2147418112})
        Me.NumericUpDownT10.myB = 0
        Me.NumericUpDownT10.myDimValue = 2
        Me.NumericUpDownT10.myEnabled = True
        Me.NumericUpDownT10.myOffset = 0
        Me.NumericUpDownT10.myP = 0
        Me.NumericUpDownT10.Name = "NumericUpDownT10"
        Me.NumericUpDownT10.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT10.TabIndex = 418
        Me.NumericUpDownT10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTipPar.SetToolTip(Me.NumericUpDownT10, "09.10")
        '
        'NumericUpDownT8
        '
        Me.NumericUpDownT8.AccessibleDescription = ""
        Me.NumericUpDownT8.AccessibleName = ""
        Me.NumericUpDownT8.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT8.DecimalPlaces = 1
        Me.NumericUpDownT8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT8.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT8.ItemsCP = Nothing
        Me.NumericUpDownT8.Livello = 2
        Me.NumericUpDownT8.Location = New System.Drawing.Point(370, 209)
        Me.NumericUpDownT8.Maximum = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.NumericUpDownT8.myB = 0
        Me.NumericUpDownT8.myDimValue = 2
        Me.NumericUpDownT8.myEnabled = True
        Me.NumericUpDownT8.myOffset = 0
        Me.NumericUpDownT8.myP = 0
        Me.NumericUpDownT8.Name = "NumericUpDownT8"
        Me.NumericUpDownT8.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT8.TabIndex = 414
        Me.NumericUpDownT8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTipPar.SetToolTip(Me.NumericUpDownT8, "09.08")
        '
        'NumericUpDownT6
        '
        Me.NumericUpDownT6.AccessibleDescription = ""
        Me.NumericUpDownT6.AccessibleName = ""
        Me.NumericUpDownT6.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT6.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT6.ItemsCP = Nothing
        Me.NumericUpDownT6.Livello = 2
        Me.NumericUpDownT6.Location = New System.Drawing.Point(370, 163)
        Me.NumericUpDownT6.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericUpDownT6.myB = 0
        Me.NumericUpDownT6.myDimValue = 2
        Me.NumericUpDownT6.myEnabled = True
        Me.NumericUpDownT6.myOffset = 0
        Me.NumericUpDownT6.myP = 0
        Me.NumericUpDownT6.Name = "NumericUpDownT6"
        Me.NumericUpDownT6.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT6.TabIndex = 410
        Me.NumericUpDownT6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTipPar.SetToolTip(Me.NumericUpDownT6, "09.06")
        '
        'NumericUpDownT5
        '
        Me.NumericUpDownT5.AccessibleDescription = ""
        Me.NumericUpDownT5.AccessibleName = ""
        Me.NumericUpDownT5.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT5.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT5.ItemsCP = Nothing
        Me.NumericUpDownT5.Livello = 2
        Me.NumericUpDownT5.Location = New System.Drawing.Point(370, 140)
        Me.NumericUpDownT5.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDownT5.myB = 0
        Me.NumericUpDownT5.myDimValue = 1
        Me.NumericUpDownT5.myEnabled = True
        Me.NumericUpDownT5.myOffset = 0
        Me.NumericUpDownT5.myP = 0
        Me.NumericUpDownT5.Name = "NumericUpDownT5"
        Me.NumericUpDownT5.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT5.TabIndex = 408
        Me.NumericUpDownT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTipPar.SetToolTip(Me.NumericUpDownT5, "09.05")
        Me.NumericUpDownT5.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericUpDownT3
        '
        Me.NumericUpDownT3.AccessibleDescription = ""
        Me.NumericUpDownT3.AccessibleName = ""
        Me.NumericUpDownT3.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT3.DecimalPlaces = 1
        Me.NumericUpDownT3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT3.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT3.ItemsCP = Nothing
        Me.NumericUpDownT3.Livello = 2
        Me.NumericUpDownT3.Location = New System.Drawing.Point(370, 94)
        Me.NumericUpDownT3.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDownT3.myB = 0
        Me.NumericUpDownT3.myDimValue = 2
        Me.NumericUpDownT3.myEnabled = True
        Me.NumericUpDownT3.myOffset = 0
        Me.NumericUpDownT3.myP = 0
        Me.NumericUpDownT3.Name = "NumericUpDownT3"
        Me.NumericUpDownT3.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT3.TabIndex = 404
        Me.NumericUpDownT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTipPar.SetToolTip(Me.NumericUpDownT3, "09.03")
        '
        'NumericUpDownT2
        '
        Me.NumericUpDownT2.AccessibleDescription = ""
        Me.NumericUpDownT2.AccessibleName = ""
        Me.NumericUpDownT2.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT2.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT2.ItemsCP = New String() {"0=EXCLUDED", "1=STANDBY", "2=ACTIVE"}
        Me.NumericUpDownT2.Livello = 2
        Me.NumericUpDownT2.Location = New System.Drawing.Point(370, 71)
        Me.NumericUpDownT2.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT2.myB = 0
        Me.NumericUpDownT2.myDimValue = 1
        Me.NumericUpDownT2.myEnabled = True
        Me.NumericUpDownT2.myOffset = 0
        Me.NumericUpDownT2.myP = 0
        Me.NumericUpDownT2.Name = "NumericUpDownT2"
        Me.NumericUpDownT2.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT2.TabIndex = 402
        Me.NumericUpDownT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTipPar.SetToolTip(Me.NumericUpDownT2, "09.02")
        '
        'NumericUpDownT341
        '
        Me.NumericUpDownT341.AccessibleDescription = ""
        Me.NumericUpDownT341.AccessibleName = ""
        Me.NumericUpDownT341.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT341.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT341.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT341.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT341.ItemsCP = Nothing
        Me.NumericUpDownT341.Livello = 2
        Me.NumericUpDownT341.Location = New System.Drawing.Point(370, 48)
        Me.NumericUpDownT341.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDownT341.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT341.myB = 0
        Me.NumericUpDownT341.myDimValue = 1
        Me.NumericUpDownT341.myEnabled = True
        Me.NumericUpDownT341.myOffset = 0
        Me.NumericUpDownT341.myP = 0
        Me.NumericUpDownT341.Name = "NumericUpDownT341"
        Me.NumericUpDownT341.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT341.TabIndex = 400
        Me.NumericUpDownT341.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTipPar.SetToolTip(Me.NumericUpDownT341, "09.01")
        Me.NumericUpDownT341.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TP_Conf_Modbus
        '
        Me.TP_Conf_Modbus.BackColor = System.Drawing.Color.Lavender
        Me.TP_Conf_Modbus.Controls.Add(Me.GroupBox17)
        Me.TP_Conf_Modbus.Controls.Add(Me.GroupBox16)
        Me.TP_Conf_Modbus.Location = New System.Drawing.Point(4, 22)
        Me.TP_Conf_Modbus.Name = "TP_Conf_Modbus"
        Me.TP_Conf_Modbus.Size = New System.Drawing.Size(1148, 548)
        Me.TP_Conf_Modbus.TabIndex = 15
        Me.TP_Conf_Modbus.Tag = "426"
        Me.TP_Conf_Modbus.Text = "MODBUS"
        Me.TP_Conf_Modbus.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.NumericUpDownT234)
        Me.GroupBox17.Controls.Add(Me.NumericUpDownT233)
        Me.GroupBox17.Controls.Add(Me.NumericUpDownT192)
        Me.GroupBox17.Controls.Add(Me.Label395)
        Me.GroupBox17.Controls.Add(Me.Label394)
        Me.GroupBox17.Controls.Add(Me.Label393)
        Me.GroupBox17.Controls.Add(Me.NumericUpDownT191)
        Me.GroupBox17.Controls.Add(Me.Label392)
        Me.GroupBox17.Controls.Add(Me.NumericUpDownT190)
        Me.GroupBox17.Controls.Add(Me.Label391)
        Me.GroupBox17.Location = New System.Drawing.Point(503, 33)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(442, 62)
        Me.GroupBox17.TabIndex = 718
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Tag = "115"
        Me.GroupBox17.Text = "IMPOSTAZIONI PORTA MODBUS SLAVE"
        '
        'NumericUpDownT234
        '
        Me.NumericUpDownT234.AccessibleDescription = ""
        Me.NumericUpDownT234.AccessibleName = ""
        Me.NumericUpDownT234.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT234.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT234.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT234.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT234.ItemsCP = New String() {"0=NO", "1=EVEN", "2=ODD", "3=MARK", "4=SPACE"}
        Me.NumericUpDownT234.Livello = 2
        Me.NumericUpDownT234.Location = New System.Drawing.Point(268, 34)
        Me.NumericUpDownT234.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDownT234.myB = 0
        Me.NumericUpDownT234.myDimValue = 1
        Me.NumericUpDownT234.myEnabled = True
        Me.NumericUpDownT234.myOffset = 0
        Me.NumericUpDownT234.myP = 0
        Me.NumericUpDownT234.Name = "NumericUpDownT234"
        Me.NumericUpDownT234.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDownT234.TabIndex = 537
        Me.NumericUpDownT234.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTipPar.SetToolTip(Me.NumericUpDownT234, "15.34")
        '
        'NumericUpDownT233
        '
        Me.NumericUpDownT233.AccessibleDescription = ""
        Me.NumericUpDownT233.AccessibleName = ""
        Me.NumericUpDownT233.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT233.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT233.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT233.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT233.ItemsCP = New String() {"1=2400", "2=4800", "3=9600", "4=19200", "5=38400", "6=57600", "7=115200"}
        Me.NumericUpDownT233.Livello = 2
        Me.NumericUpDownT233.Location = New System.Drawing.Point(100, 34)
        Me.NumericUpDownT233.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDownT233.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT233.myB = 0
        Me.NumericUpDownT233.myDimValue = 1
        Me.NumericUpDownT233.myEnabled = True
        Me.NumericUpDownT233.myOffset = 0
        Me.NumericUpDownT233.myP = 0
        Me.NumericUpDownT233.Name = "NumericUpDownT233"
        Me.NumericUpDownT233.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDownT233.TabIndex = 536
        Me.NumericUpDownT233.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTipPar.SetToolTip(Me.NumericUpDownT233, "15.32")
        Me.NumericUpDownT233.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'NumericUpDownT192
        '
        Me.NumericUpDownT192.AccessibleDescription = ""
        Me.NumericUpDownT192.AccessibleName = ""
        Me.NumericUpDownT192.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT192.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT192.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT192.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT192.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT192.ItemsCP = New String() {"0=1", "255=2"}
        Me.NumericUpDownT192.Livello = 2
        Me.NumericUpDownT192.Location = New System.Drawing.Point(352, 34)
        Me.NumericUpDownT192.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT192.myB = 0
        Me.NumericUpDownT192.myDimValue = 1
        Me.NumericUpDownT192.myEnabled = True
        Me.NumericUpDownT192.myOffset = 0
        Me.NumericUpDownT192.myP = 0
        Me.NumericUpDownT192.Name = "NumericUpDownT192"
        Me.NumericUpDownT192.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDownT192.TabIndex = 535
        Me.NumericUpDownT192.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTipPar.SetToolTip(Me.NumericUpDownT192, "15.35")
        Me.NumericUpDownT192.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label395
        '
        Me.Label395.AutoEllipsis = True
        Me.Label395.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label395.ForeColor = System.Drawing.Color.Black
        Me.Label395.Location = New System.Drawing.Point(348, 18)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(80, 15)
        Me.Label395.TabIndex = 534
        Me.Label395.Tag = "120"
        Me.Label395.Text = "Bit di stop"
        Me.Label395.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Me.Label395, "15.35")
        '
        'Label394
        '
        Me.Label394.AutoEllipsis = True
        Me.Label394.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label394.ForeColor = System.Drawing.Color.Black
        Me.Label394.Location = New System.Drawing.Point(265, 19)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(80, 15)
        Me.Label394.TabIndex = 532
        Me.Label394.Tag = "119"
        Me.Label394.Text = "Parità"
        Me.Label394.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Me.Label394, "15.34")
        '
        'Label393
        '
        Me.Label393.AutoEllipsis = True
        Me.Label393.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label393.ForeColor = System.Drawing.Color.Black
        Me.Label393.Location = New System.Drawing.Point(99, 18)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(80, 15)
        Me.Label393.TabIndex = 530
        Me.Label393.Tag = "117"
        Me.Label393.Text = "Baud rate"
        Me.Label393.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Me.Label393, "15.32")
        '
        'NumericUpDownT191
        '
        Me.NumericUpDownT191.AccessibleDescription = ""
        Me.NumericUpDownT191.AccessibleName = ""
        Me.NumericUpDownT191.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT191.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT191.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT191.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT191.ItemsCP = Nothing
        Me.NumericUpDownT191.Livello = 2
        Me.NumericUpDownT191.Location = New System.Drawing.Point(16, 34)
        Me.NumericUpDownT191.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDownT191.myB = 0
        Me.NumericUpDownT191.myDimValue = 1
        Me.NumericUpDownT191.myEnabled = True
        Me.NumericUpDownT191.myOffset = 0
        Me.NumericUpDownT191.myP = 0
        Me.NumericUpDownT191.Name = "NumericUpDownT191"
        Me.NumericUpDownT191.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDownT191.TabIndex = 528
        Me.NumericUpDownT191.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTipPar.SetToolTip(Me.NumericUpDownT191, "15.31")
        Me.NumericUpDownT191.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label392
        '
        Me.Label392.AutoEllipsis = True
        Me.Label392.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label392.ForeColor = System.Drawing.Color.Black
        Me.Label392.Location = New System.Drawing.Point(16, 18)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(80, 15)
        Me.Label392.TabIndex = 527
        Me.Label392.Tag = "116"
        Me.Label392.Text = "Indirizzo"
        Me.Label392.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Me.Label392, "15.31")
        '
        'NumericUpDownT190
        '
        Me.NumericUpDownT190.AccessibleDescription = ""
        Me.NumericUpDownT190.AccessibleName = ""
        Me.NumericUpDownT190.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT190.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT190.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT190.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT190.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT190.ItemsCP = New String() {"0=8", "255=7"}
        Me.NumericUpDownT190.Livello = 2
        Me.NumericUpDownT190.Location = New System.Drawing.Point(184, 34)
        Me.NumericUpDownT190.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT190.myB = 0
        Me.NumericUpDownT190.myDimValue = 1
        Me.NumericUpDownT190.myEnabled = True
        Me.NumericUpDownT190.myOffset = 0
        Me.NumericUpDownT190.myP = 0
        Me.NumericUpDownT190.Name = "NumericUpDownT190"
        Me.NumericUpDownT190.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDownT190.TabIndex = 526
        Me.NumericUpDownT190.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTipPar.SetToolTip(Me.NumericUpDownT190, "15.33")
        Me.NumericUpDownT190.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'Label391
        '
        Me.Label391.AutoEllipsis = True
        Me.Label391.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label391.ForeColor = System.Drawing.Color.Black
        Me.Label391.Location = New System.Drawing.Point(182, 18)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(80, 15)
        Me.Label391.TabIndex = 525
        Me.Label391.Tag = "118"
        Me.Label391.Text = "Data bits"
        Me.Label391.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ToolTipPar.SetToolTip(Me.Label391, "15.33")
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label1016)
        Me.GroupBox16.Controls.Add(Me.Label1006)
        End Sub
End Class
