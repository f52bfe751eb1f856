Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart39()
        '
        'NumericUpDownT182
        '
        Me.NumericUpDownT182.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT182.ItemsCP = Nothing
        Me.NumericUpDownT182.Livello = 2
        Me.NumericUpDownT182.Location = New System.Drawing.Point(118, 71)
        Me.NumericUpDownT182.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownT182.myB = 0
        Me.NumericUpDownT182.myDimValue = 2
        Me.NumericUpDownT182.myEnabled = True
        Me.NumericUpDownT182.myOffset = 0
        Me.NumericUpDownT182.myP = 0
        Me.NumericUpDownT182.Name = "NumericUpDownT182"
        Me.NumericUpDownT182.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT182.TabIndex = 1037
        Me.NumericUpDownT182.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT182, "30.03")
        '
        'NumericUpDownT181
        '
        Me.NumericUpDownT181.AccessibleDescription = ""
        Me.NumericUpDownT181.AccessibleName = ""
        Me.NumericUpDownT181.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT181.DecimalPlaces = 1
        Me.NumericUpDownT181.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT181.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT181.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT181.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT181.ItemsCP = Nothing
        Me.NumericUpDownT181.Livello = 2
        Me.NumericUpDownT181.Location = New System.Drawing.Point(118, 26)
        Me.NumericUpDownT181.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownT181.myB = 0
        Me.NumericUpDownT181.myDimValue = 2
        Me.NumericUpDownT181.myEnabled = True
        Me.NumericUpDownT181.myOffset = 0
        Me.NumericUpDownT181.myP = 0
        Me.NumericUpDownT181.Name = "NumericUpDownT181"
        Me.NumericUpDownT181.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT181.TabIndex = 1036
        Me.NumericUpDownT181.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT181, "30.01")
        Me.NumericUpDownT181.Visible = False
        '
        'LabelT510
        '
        Me.LabelT510.BackColor = System.Drawing.Color.White
        Me.LabelT510.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT510.Livello = 2
        Me.LabelT510.Location = New System.Drawing.Point(696, 76)
        Me.LabelT510.myB = 0
        Me.LabelT510.myComplemento2 = True
        Me.LabelT510.myDimValue = 2
        Me.LabelT510.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT510.myFloatingPoint = False
        Me.LabelT510.myFormat = "0.0"
        Me.LabelT510.myItemsCP = Nothing
        Me.LabelT510.myOffset = 0
        Me.LabelT510.myP = 0
        Me.LabelT510.myValue = ""
        Me.LabelT510.Name = "LabelT510"
        Me.LabelT510.Size = New System.Drawing.Size(100, 21)
        Me.LabelT510.TabIndex = 1035
        Me.LabelT510.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT510, "30.22")
        '
        'TP_Stato_In_Old
        '
        Me.TP_Stato_In_Old.BackColor = System.Drawing.Color.Lavender
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT615)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label1076)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT588)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label1062)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label1061)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label1060)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label1036)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label1035)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label1034)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label1017)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label974)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label973)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label972)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label971)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label919)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label890)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label557)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label552)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label549)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label396)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label442)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label422)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label420)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label398)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label444)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label424)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label418)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label400)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label446)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label426)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label416)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label402)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label428)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label440)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label414)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label404)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label430)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label438)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label412)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label406)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label432)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label436)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label410)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label408)
        Me.TP_Stato_In_Old.Controls.Add(Me.Label434)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT587)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT586)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT561)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT560)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT546)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT130)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT129)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT128)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT127)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT504)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT495)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT31)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT21)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT22)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT23)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT24)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT25)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT26)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT27)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT28)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT29)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT30)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT20)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT19)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT18)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT17)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT16)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT15)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT14)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT13)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT12)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT11)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT10)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT9)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT8)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT7)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT6)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT5)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT4)
        Me.TP_Stato_In_Old.Controls.Add(Me.LabelT3)
        Me.TP_Stato_In_Old.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TP_Stato_In_Old.Location = New System.Drawing.Point(4, 22)
        Me.TP_Stato_In_Old.Name = "TP_Stato_In_Old"
        Me.TP_Stato_In_Old.Padding = New System.Windows.Forms.Padding(3)
        Me.TP_Stato_In_Old.Size = New System.Drawing.Size(1148, 548)
        Me.TP_Stato_In_Old.TabIndex = 0
        Me.TP_Stato_In_Old.Tag = "234"
        Me.TP_Stato_In_Old.Text = "INGRESSI"
        '
        'LabelT615
        '
        Me.LabelT615.BackColor = System.Drawing.Color.White
        Me.LabelT615.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT615.Livello = 2
        Me.LabelT615.Location = New System.Drawing.Point(825, 514)
        Me.LabelT615.myB = 0
        Me.LabelT615.myComplemento2 = False
        Me.LabelT615.myDimValue = 1
        Me.LabelT615.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT615.myFloatingPoint = False
        Me.LabelT615.myFormat = "0"
        Me.LabelT615.myItemsCP = New String() {"0=P1", "1=P2"}
        Me.LabelT615.myOffset = 0
        Me.LabelT615.myP = 0
        Me.LabelT615.myValue = ""
        Me.LabelT615.Name = "LabelT615"
        Me.LabelT615.Size = New System.Drawing.Size(100, 21)
        Me.LabelT615.TabIndex = 1000
        Me.LabelT615.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT615, "11.42")
        '
        'Label1076
        '
        Me.Label1076.AutoEllipsis = True
        Me.Label1076.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1076.ForeColor = System.Drawing.Color.Black
        Me.Label1076.Location = New System.Drawing.Point(519, 517)
        Me.Label1076.Name = "Label1076"
        Me.Label1076.Size = New System.Drawing.Size(300, 13)
        Me.Label1076.TabIndex = 999
        Me.Label1076.Tag = ""
        Me.Label1076.Text = "P1/P2 switching"
        Me.ToolTipPar.SetToolTip(Me.Label1076, "11.42")
        '
        'LabelT588
        '
        Me.LabelT588.BackColor = System.Drawing.Color.White
        Me.LabelT588.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT588.Livello = 2
        Me.LabelT588.Location = New System.Drawing.Point(825, 491)
        Me.LabelT588.myB = 0
        Me.LabelT588.myComplemento2 = False
        Me.LabelT588.myDimValue = 1
        Me.LabelT588.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT588.myFloatingPoint = False
        Me.LabelT588.myFormat = "0"
        Me.LabelT588.myItemsCP = Nothing
        Me.LabelT588.myOffset = 0
        Me.LabelT588.myP = 0
        Me.LabelT588.myValue = ""
        Me.LabelT588.Name = "LabelT588"
        Me.LabelT588.Size = New System.Drawing.Size(100, 21)
        Me.LabelT588.TabIndex = 998
        Me.LabelT588.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT588, "11.41")
        '
        'Label1062
        '
        Me.Label1062.AutoEllipsis = True
        Me.Label1062.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1062.ForeColor = System.Drawing.Color.Black
        Me.Label1062.Location = New System.Drawing.Point(519, 494)
        Me.Label1062.Name = "Label1062"
        Me.Label1062.Size = New System.Drawing.Size(300, 13)
        Me.Label1062.TabIndex = 997
        Me.Label1062.Tag = ""
        Me.Label1062.Text = "Deareator water level (%)"
        Me.ToolTipPar.SetToolTip(Me.Label1062, "11.41")
        '
        'Label1061
        '
        Me.Label1061.AutoEllipsis = True
        Me.Label1061.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1061.ForeColor = System.Drawing.Color.Black
        Me.Label1061.Location = New System.Drawing.Point(519, 471)
        Me.Label1061.Name = "Label1061"
        Me.Label1061.Size = New System.Drawing.Size(300, 13)
        Me.Label1061.TabIndex = 995
        Me.Label1061.Tag = ""
        Me.Label1061.Text = "Gas pressure (mbar)"
        Me.ToolTipPar.SetToolTip(Me.Label1061, "11.40")
        '
        'Label1060
        '
        Me.Label1060.AutoEllipsis = True
        Me.Label1060.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1060.ForeColor = System.Drawing.Color.Black
        Me.Label1060.Location = New System.Drawing.Point(519, 447)
        Me.Label1060.Name = "Label1060"
        Me.Label1060.Size = New System.Drawing.Size(300, 13)
        Me.Label1060.TabIndex = 993
        Me.Label1060.Tag = ""
        Me.Label1060.Text = "Steam valve feedback value (%)"
        Me.ToolTipPar.SetToolTip(Me.Label1060, "11.39")
        '
        'Label1036
        '
        Me.Label1036.AutoSize = True
        Me.Label1036.ForeColor = System.Drawing.Color.Red
        Me.Label1036.Location = New System.Drawing.Point(1015, 12)
        Me.Label1036.Name = "Label1036"
        Me.Label1036.Size = New System.Drawing.Size(124, 117)
        Me.Label1036.TabIndex = 992
        Me.Label1036.Text = "PAGINA NON USATA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Solo in DEBUG" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I messaggi nu" & _
    "ovi " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "non hanno " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "riferimenti (tag)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Alcuni valori " & _
    "sono " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "visualizzati su " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "pagina ingressi new"
        '
        'Label1035
        '
        Me.Label1035.AutoEllipsis = True
        Me.Label1035.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1035.ForeColor = System.Drawing.Color.Black
        Me.Label1035.Location = New System.Drawing.Point(519, 424)
        Me.Label1035.Name = "Label1035"
        Me.Label1035.Size = New System.Drawing.Size(300, 13)
        Me.Label1035.TabIndex = 990
        Me.Label1035.Tag = ""
        Me.Label1035.Text = "CO value (ppm)"
        Me.ToolTipPar.SetToolTip(Me.Label1035, "11.38")
        '
        'Label1034
        '
        Me.Label1034.AutoEllipsis = True
        Me.Label1034.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1034.ForeColor = System.Drawing.Color.Black
        Me.Label1034.Location = New System.Drawing.Point(519, 400)
        Me.Label1034.Name = "Label1034"
        Me.Label1034.Size = New System.Drawing.Size(300, 13)
        Me.Label1034.TabIndex = 988
        Me.Label1034.Tag = ""
        Me.Label1034.Text = "Feed water valve feedback value (%)"
        Me.ToolTipPar.SetToolTip(Me.Label1034, "11.37")
        '
        'Label1017
        '
        Me.Label1017.AutoEllipsis = True
        Me.Label1017.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1017.ForeColor = System.Drawing.Color.Black
        Me.Label1017.Location = New System.Drawing.Point(519, 376)
        Me.Label1017.Name = "Label1017"
        Me.Label1017.Size = New System.Drawing.Size(300, 13)
        Me.Label1017.TabIndex = 986
        Me.Label1017.Tag = ""
        Me.Label1017.Text = "Commutazione L1/L2"
        Me.ToolTipPar.SetToolTip(Me.Label1017, "11.36")
        '
        'Label974
        '
        Me.Label974.AutoEllipsis = True
        Me.Label974.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label974.ForeColor = System.Drawing.Color.Black
        Me.Label974.Location = New System.Drawing.Point(519, 352)
        Me.Label974.Name = "Label974"
        Me.Label974.Size = New System.Drawing.Size(300, 13)
        Me.Label974.TabIndex = 984
        Me.Label974.Tag = "725"
        Me.Label974.Text = "Consenso da motore avvio recupero"
        Me.ToolTipPar.SetToolTip(Me.Label974, "11.35")
        '
        'Label973
        '
        Me.Label973.AutoEllipsis = True
        Me.Label973.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label973.ForeColor = System.Drawing.Color.Black
        Me.Label973.Location = New System.Drawing.Point(519, 328)
        Me.Label973.Name = "Label973"
        Me.Label973.Size = New System.Drawing.Size(300, 13)
        Me.Label973.TabIndex = 982
        Me.Label973.Tag = "724"
        Me.Label973.Text = "Sicurezza motore escluso"
        Me.ToolTipPar.SetToolTip(Me.Label973, "11.34")
        '
        'Label972
        '
        Me.Label972.AutoEllipsis = True
        Me.Label972.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label972.ForeColor = System.Drawing.Color.Black
        Me.Label972.Location = New System.Drawing.Point(519, 304)
        Me.Label972.Name = "Label972"
        Me.Label972.Size = New System.Drawing.Size(300, 13)
        Me.Label972.TabIndex = 980
        Me.Label972.Tag = "723"
        Me.Label972.Text = "Circuiti sicurezza motore OK"
        Me.ToolTipPar.SetToolTip(Me.Label972, "11.33")
        '
        'Label971
        '
        Me.Label971.AutoEllipsis = True
        Me.Label971.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label971.ForeColor = System.Drawing.Color.Black
        Me.Label971.Location = New System.Drawing.Point(519, 280)
        Me.Label971.Name = "Label971"
        Me.Label971.Size = New System.Drawing.Size(300, 13)
        Me.Label971.TabIndex = 978
        Me.Label971.Tag = "722"
        Me.Label971.Text = "Temperatura gas ingresso WHB (°C)"
        Me.ToolTipPar.SetToolTip(Me.Label971, "11.32")
        '
        'Label919
        '
        Me.Label919.AutoEllipsis = True
        Me.Label919.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label919.ForeColor = System.Drawing.Color.Black
        Me.Label919.Location = New System.Drawing.Point(519, 256)
        Me.Label919.Name = "Label919"
        Me.Label919.Size = New System.Drawing.Size(300, 13)
        Me.Label919.TabIndex = 976
        Me.Label919.Tag = "721"
        Me.Label919.Text = "Feedback valvola controllo combustione (%)"
        Me.ToolTipPar.SetToolTip(Me.Label919, "11.31")
        '
        'Label890
        '
        Me.Label890.AutoEllipsis = True
        Me.Label890.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label890.ForeColor = System.Drawing.Color.Black
        Me.Label890.Location = New System.Drawing.Point(519, 232)
        Me.Label890.Name = "Label890"
        Me.Label890.Size = New System.Drawing.Size(300, 13)
        Me.Label890.TabIndex = 973
        Me.Label890.Tag = "640"
        Me.Label890.Text = "Temperatura reintegro (°C)"
        Me.ToolTipPar.SetToolTip(Me.Label890, "11.30")
        '
        'Label557
        '
        Me.Label557.AutoEllipsis = True
        Me.Label557.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label557.ForeColor = System.Drawing.Color.Black
        Me.Label557.Location = New System.Drawing.Point(39, 88)
        Me.Label557.Name = "Label557"
        Me.Label557.Size = New System.Drawing.Size(300, 13)
        Me.Label557.TabIndex = 943
        Me.Label557.Tag = "238"
        Me.Label557.Text = "VALORE ISTANTANEO PRESSIONE CALDAIA (Bar)"
        Me.ToolTipPar.SetToolTip(Me.Label557, "11.29")
        '
        'Label552
        '
        Me.Label552.AutoEllipsis = True
        Me.Label552.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label552.ForeColor = System.Drawing.Color.Black
        Me.Label552.Location = New System.Drawing.Point(519, 208)
        Me.Label552.Name = "Label552"
        Me.Label552.Size = New System.Drawing.Size(300, 13)
        Me.Label552.TabIndex = 942
        Me.Label552.Tag = "263"
        Me.Label552.Text = "VALORE CO2 (%)"
        Me.ToolTipPar.SetToolTip(Me.Label552, "11.28")
        '
        'Label549
        '
        Me.Label549.AutoEllipsis = True
        Me.Label549.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label549.ForeColor = System.Drawing.Color.Black
        Me.Label549.Location = New System.Drawing.Point(519, 184)
        Me.Label549.Name = "Label549"
        Me.Label549.Size = New System.Drawing.Size(300, 13)
        Me.Label549.TabIndex = 941
        Me.Label549.Tag = "262"
        Me.Label549.Text = "VALORE O2 (%)"
        Me.ToolTipPar.SetToolTip(Me.Label549, "11.27")
        '
        'Label396
        '
        Me.Label396.AutoEllipsis = True
        Me.Label396.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label396.ForeColor = System.Drawing.Color.Black
        Me.Label396.Location = New System.Drawing.Point(39, 16)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(300, 13)
        Me.Label396.TabIndex = 915
        Me.Label396.Tag = "235"
        Me.Label396.Text = "PT4 Room Temperature (°C)"
        Me.ToolTipPar.SetToolTip(Me.Label396, "11.01")
        '
        'Label442
        '
        Me.Label442.AutoEllipsis = True
        Me.Label442.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label442.ForeColor = System.Drawing.Color.Black
        Me.Label442.Location = New System.Drawing.Point(519, 160)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(300, 13)
        Me.Label442.TabIndex = 940
        Me.Label442.Tag = "261"
        Me.Label442.Text = "T1 0-10 Volt Signal (%)"
        Me.ToolTipPar.SetToolTip(Me.Label442, "11.26")
        '
        'Label422
        '
        Me.Label422.AutoEllipsis = True
        Me.Label422.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label422.ForeColor = System.Drawing.Color.Black
        Me.Label422.Location = New System.Drawing.Point(39, 352)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(300, 13)
        Me.Label422.TabIndex = 928
        Me.Label422.Tag = "249"
        Me.Label422.Text = "IC1E2 Steam Flow Pressure Signal (%)"
        Me.ToolTipPar.SetToolTip(Me.Label422, "11.14")
        '
        'Label420
        '
        Me.Label420.AutoEllipsis = True
        Me.Label420.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label420.ForeColor = System.Drawing.Color.Black
        Me.Label420.Location = New System.Drawing.Point(39, 328)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(300, 13)
        Me.Label420.TabIndex = 927
        Me.Label420.Tag = "248"
        Me.Label420.Text = "PT9E1 Flow Gas Temperature (°C)"
        Me.ToolTipPar.SetToolTip(Me.Label420, "11.13")
        '
        'Label398
        '
        Me.Label398.AutoEllipsis = True
        Me.Label398.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label398.ForeColor = System.Drawing.Color.Black
        Me.Label398.Location = New System.Drawing.Point(39, 40)
        Me.Label398.Name = "Label398"
        Me.Label398.Size = New System.Drawing.Size(300, 13)
        Me.Label398.TabIndex = 916
        Me.Label398.Tag = "236"
        Me.Label398.Text = "IC1 Boiler Pressure Signal (%)"
        Me.ToolTipPar.SetToolTip(Me.Label398, "11.02")
        '
        'Label444
        '
        Me.Label444.AutoEllipsis = True
        Me.Label444.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label444.ForeColor = System.Drawing.Color.Black
        Me.Label444.Location = New System.Drawing.Point(519, 136)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(300, 13)
        Me.Label444.TabIndex = 939
        Me.Label444.Tag = "260"
        Me.Label444.Text = "PT8E2 ECX 2 Outlet Flow Gas Temp. (°C)"
        Me.ToolTipPar.SetToolTip(Me.Label444, "11.25")
        '
        'Label424
        '
        Me.Label424.AutoEllipsis = True
        Me.Label424.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label424.ForeColor = System.Drawing.Color.Black
        Me.Label424.Location = New System.Drawing.Point(39, 376)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(300, 13)
        Me.Label424.TabIndex = 929
        Me.Label424.Tag = "250"
        Me.Label424.Text = "Steam Flow Pressure (Bar)"
        Me.ToolTipPar.SetToolTip(Me.Label424, "11.15")
        '
        'Label418
        '
        Me.Label418.AutoEllipsis = True
        Me.Label418.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label418.ForeColor = System.Drawing.Color.Black
        Me.Label418.Location = New System.Drawing.Point(39, 304)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(300, 13)
        Me.Label418.TabIndex = 926
        Me.Label418.Tag = "247"
        Me.Label418.Text = "PT8E1 Alarm Reset"
        Me.ToolTipPar.SetToolTip(Me.Label418, "11.12")
        '
        'Label400
        '
        Me.Label400.AutoEllipsis = True
        Me.Label400.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label400.ForeColor = System.Drawing.Color.Black
        Me.Label400.Location = New System.Drawing.Point(39, 64)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(300, 13)
        Me.Label400.TabIndex = 917
        Me.Label400.Tag = "237"
        Me.Label400.Text = "Boiler Pressure Value (Bar) "
        Me.ToolTipPar.SetToolTip(Me.Label400, "11.03")
        '
        'Label446
        '
        Me.Label446.AutoEllipsis = True
        Me.Label446.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label446.ForeColor = System.Drawing.Color.Black
        Me.Label446.Location = New System.Drawing.Point(519, 112)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(300, 13)
        Me.Label446.TabIndex = 938
        Me.Label446.Tag = "259"
        Me.Label446.Text = "PT7E2 ECX 1 Inlet Flow Gas Temp. (°C)"
        Me.ToolTipPar.SetToolTip(Me.Label446, "11.24")
        '
        'Label426
        '
        Me.Label426.AutoEllipsis = True
        Me.Label426.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label426.ForeColor = System.Drawing.Color.Black
        Me.Label426.Location = New System.Drawing.Point(39, 400)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(302, 13)
        Me.Label426.TabIndex = 930
        Me.Label426.Tag = "251"
        Me.Label426.Text = "IC2E1 Cascade Pressure Signal (%)"
        Me.ToolTipPar.SetToolTip(Me.Label426, "11.16")
        '
        'Label416
        '
        Me.Label416.AutoEllipsis = True
        Me.Label416.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label416.ForeColor = System.Drawing.Color.Black
        Me.Label416.Location = New System.Drawing.Point(39, 280)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(300, 13)
        Me.Label416.TabIndex = 925
        Me.Label416.Tag = "246"
        Me.Label416.Text = "PT2E1 Safety Circuits OK"
        Me.ToolTipPar.SetToolTip(Me.Label416, "11.11")
        '
        'Label402
        '
        Me.Label402.AutoEllipsis = True
        Me.Label402.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label402.ForeColor = System.Drawing.Color.Black
        Me.Label402.Location = New System.Drawing.Point(39, 112)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(300, 13)
        Me.Label402.TabIndex = 918
        Me.Label402.Tag = "239"
        Me.Label402.Text = "Burner Power Supply Status"
        Me.ToolTipPar.SetToolTip(Me.Label402, "11.04")
        '
        'Label428
        '
        Me.Label428.AutoEllipsis = True
        Me.Label428.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label428.ForeColor = System.Drawing.Color.Black
        Me.Label428.Location = New System.Drawing.Point(519, 88)
        Me.Label428.Name = "Label428"
        Me.Label428.Size = New System.Drawing.Size(300, 13)
        Me.Label428.TabIndex = 937
        Me.Label428.Tag = "258"
        Me.Label428.Text = "PT5E2 ECX 2 Water Outlet Temp. (°C)"
        Me.ToolTipPar.SetToolTip(Me.Label428, "11.23")
        '
        'Label440
        '
        Me.Label440.AutoEllipsis = True
        Me.Label440.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label440.ForeColor = System.Drawing.Color.Black
        Me.Label440.Location = New System.Drawing.Point(39, 424)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(302, 13)
        Me.Label440.TabIndex = 931
        Me.Label440.Tag = "252"
        Me.Label440.Text = "Cascade Pressure Value (Bar)"
        Me.ToolTipPar.SetToolTip(Me.Label440, "11.17")
        '
        'Label414
        '
        Me.Label414.AutoEllipsis = True
        Me.Label414.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label414.ForeColor = System.Drawing.Color.Black
        Me.Label414.Location = New System.Drawing.Point(39, 256)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(300, 13)
        Me.Label414.TabIndex = 924
        Me.Label414.Tag = "245"
        Me.Label414.Text = "PT1E1 Pumps Consent"
        Me.ToolTipPar.SetToolTip(Me.Label414, "11.10")
        '
        'Label404
        '
        Me.Label404.AutoEllipsis = True
        Me.Label404.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label404.ForeColor = System.Drawing.Color.Black
        Me.Label404.Location = New System.Drawing.Point(39, 136)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(300, 13)
        Me.Label404.TabIndex = 919
        Me.Label404.Tag = "240"
        Me.Label404.Text = "First Stage Flame"
        Me.ToolTipPar.SetToolTip(Me.Label404, "11.05")
        '
        'Label430
        '
        Me.Label430.AutoEllipsis = True
        Me.Label430.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label430.ForeColor = System.Drawing.Color.Black
        Me.Label430.Location = New System.Drawing.Point(519, 64)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(300, 13)
        Me.Label430.TabIndex = 936
        Me.Label430.Tag = "257"
        Me.Label430.Text = "PT4E2 ECX 2 Water Inlet Temp. (°C)"
        Me.ToolTipPar.SetToolTip(Me.Label430, "11.22")
        '
        'Label438
        '
        Me.Label438.AutoEllipsis = True
        Me.Label438.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label438.ForeColor = System.Drawing.Color.Black
        Me.Label438.Location = New System.Drawing.Point(39, 447)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(300, 13)
        Me.Label438.TabIndex = 932
        Me.Label438.Tag = "253"
        Me.Label438.Text = "IC3E2 Pumps Flow Pressure Signal (%)"
        Me.ToolTipPar.SetToolTip(Me.Label438, "11.18")
        '
        'Label412
        '
        Me.Label412.AutoEllipsis = True
        Me.Label412.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label412.ForeColor = System.Drawing.Color.Black
        Me.Label412.Location = New System.Drawing.Point(39, 232)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(300, 13)
        Me.Label412.TabIndex = 923
        Me.Label412.Tag = "244"
        Me.Label412.Text = "TDS Value (µS)"
        Me.ToolTipPar.SetToolTip(Me.Label412, "11.09")
        '
        'Label406
        '
        Me.Label406.AutoEllipsis = True
        Me.Label406.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label406.ForeColor = System.Drawing.Color.Black
        Me.Label406.Location = New System.Drawing.Point(39, 160)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(300, 13)
        Me.Label406.TabIndex = 920
        Me.Label406.Tag = "241"
        Me.Label406.Text = "IC1E1 Burner Mod. Feedback (%)   "
        Me.ToolTipPar.SetToolTip(Me.Label406, "11.06")
        '
        'Label432
        '
        Me.Label432.AutoEllipsis = True
        Me.Label432.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label432.ForeColor = System.Drawing.Color.Black
        Me.Label432.Location = New System.Drawing.Point(519, 40)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(300, 13)
        Me.Label432.TabIndex = 935
        Me.Label432.Tag = "256"
        Me.Label432.Text = "PT2E2 ECX 1 Water Outlet Temp. (°C)"
        Me.ToolTipPar.SetToolTip(Me.Label432, "11.21")
        '
        'Label436
        '
        Me.Label436.AutoEllipsis = True
        Me.Label436.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label436.ForeColor = System.Drawing.Color.Black
        Me.Label436.Location = New System.Drawing.Point(39, 471)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(300, 13)
        Me.Label436.TabIndex = 933
        Me.Label436.Tag = "254"
        Me.Label436.Text = "Pumps Flow Pressure Value (Bar)"
        Me.ToolTipPar.SetToolTip(Me.Label436, "11.19")
        '
        'Label410
        '
        Me.Label410.AutoEllipsis = True
        Me.Label410.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label410.ForeColor = System.Drawing.Color.Black
        Me.Label410.Location = New System.Drawing.Point(39, 208)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(300, 13)
        Me.Label410.TabIndex = 922
        Me.Label410.Tag = "243"
        Me.Label410.Text = "IC3E1 TDS Signal (%)"
        Me.ToolTipPar.SetToolTip(Me.Label410, "11.08")
        '
        'Label408
        '
        Me.Label408.AutoEllipsis = True
        Me.Label408.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label408.ForeColor = System.Drawing.Color.Black
        Me.Label408.Location = New System.Drawing.Point(39, 184)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(300, 13)
        Me.Label408.TabIndex = 921
        Me.Label408.Tag = "242"
        Me.Label408.Text = "IC2E1 Water Level (%)  "
        Me.ToolTipPar.SetToolTip(Me.Label408, "11.07")
        '
        'Label434
        '
        Me.Label434.AutoEllipsis = True
        Me.Label434.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label434.ForeColor = System.Drawing.Color.Black
        Me.Label434.Location = New System.Drawing.Point(519, 16)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(300, 13)
        Me.Label434.TabIndex = 934
        Me.Label434.Tag = "255"
        Me.Label434.Text = "PT1E2 ECX 1 Water Inlet Temp. (°C)"
        Me.ToolTipPar.SetToolTip(Me.Label434, "11.20")
        '
        'LabelT587
        '
        Me.LabelT587.BackColor = System.Drawing.Color.White
        Me.LabelT587.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT587.Livello = 2
        Me.LabelT587.Location = New System.Drawing.Point(825, 468)
        Me.LabelT587.myB = 0
        Me.LabelT587.myComplemento2 = False
        Me.LabelT587.myDimValue = 2
        Me.LabelT587.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT587.myFloatingPoint = False
        Me.LabelT587.myFormat = "0"
        Me.LabelT587.myItemsCP = Nothing
        Me.LabelT587.myOffset = 0
        Me.LabelT587.myP = 0
        Me.LabelT587.myValue = ""
        Me.LabelT587.Name = "LabelT587"
        Me.LabelT587.Size = New System.Drawing.Size(100, 21)
        Me.LabelT587.TabIndex = 996
        Me.LabelT587.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT587, "11.40")
        '
        'LabelT586
        '
        Me.LabelT586.BackColor = System.Drawing.Color.White
        Me.LabelT586.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT586.Livello = 2
        Me.LabelT586.Location = New System.Drawing.Point(825, 444)
        Me.LabelT586.myB = 0
        Me.LabelT586.myComplemento2 = False
        Me.LabelT586.myDimValue = 2
        Me.LabelT586.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT586.myFloatingPoint = False
        Me.LabelT586.myFormat = "0"
        Me.LabelT586.myItemsCP = Nothing
        Me.LabelT586.myOffset = 0
        Me.LabelT586.myP = 0
        Me.LabelT586.myValue = ""
        Me.LabelT586.Name = "LabelT586"
        Me.LabelT586.Size = New System.Drawing.Size(100, 21)
        Me.LabelT586.TabIndex = 994
        Me.LabelT586.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT586, "11.39")
        '
        'LabelT561
        '
        Me.LabelT561.BackColor = System.Drawing.Color.White
        Me.LabelT561.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT561.Livello = 2
        Me.LabelT561.Location = New System.Drawing.Point(825, 420)
        Me.LabelT561.myB = 0
        Me.LabelT561.myComplemento2 = False
        Me.LabelT561.myDimValue = 2
        Me.LabelT561.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT561.myFloatingPoint = False
        Me.LabelT561.myFormat = "0"
        Me.LabelT561.myItemsCP = New String(-1) {}
        Me.LabelT561.myOffset = 0
        Me.LabelT561.myP = 0
        Me.LabelT561.myValue = ""
        Me.LabelT561.Name = "LabelT561"
        Me.LabelT561.Size = New System.Drawing.Size(100, 21)
        Me.LabelT561.TabIndex = 991
        Me.LabelT561.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT561, "11.38")
        '
        'LabelT560
        '
        Me.LabelT560.BackColor = System.Drawing.Color.White
        Me.LabelT560.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT560.Livello = 2
        Me.LabelT560.Location = New System.Drawing.Point(825, 396)
        Me.LabelT560.myB = 0
        Me.LabelT560.myComplemento2 = False
        Me.LabelT560.myDimValue = 2
        Me.LabelT560.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT560.myFloatingPoint = False
        Me.LabelT560.myFormat = "0"
        Me.LabelT560.myItemsCP = New String(-1) {}
        Me.LabelT560.myOffset = 0
        Me.LabelT560.myP = 0
        Me.LabelT560.myValue = ""
        Me.LabelT560.Name = "LabelT560"
        Me.LabelT560.Size = New System.Drawing.Size(100, 21)
        Me.LabelT560.TabIndex = 989
        Me.LabelT560.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT560, "11.37")
        '
        'LabelT546
        '
        Me.LabelT546.BackColor = System.Drawing.Color.White
        Me.LabelT546.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT546.Livello = 2
        Me.LabelT546.Location = New System.Drawing.Point(825, 372)
        Me.LabelT546.myB = 0
        Me.LabelT546.myComplemento2 = False
        Me.LabelT546.myDimValue = 1
        Me.LabelT546.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT546.myFloatingPoint = False
        Me.LabelT546.myFormat = "0"
        Me.LabelT546.myItemsCP = New String() {"0=OPEN", "255=CLOSED"}
        Me.LabelT546.myOffset = 0
        Me.LabelT546.myP = 0
        Me.LabelT546.myValue = ""
        Me.LabelT546.Name = "LabelT546"
        Me.LabelT546.Size = New System.Drawing.Size(100, 21)
        Me.LabelT546.TabIndex = 987
        Me.LabelT546.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT546, "11.36")
        '
        'LabelT130
        '
        Me.LabelT130.BackColor = System.Drawing.Color.White
        Me.LabelT130.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT130.Livello = 2
        Me.LabelT130.Location = New System.Drawing.Point(825, 348)
        Me.LabelT130.myB = 0
        Me.LabelT130.myComplemento2 = False
        Me.LabelT130.myDimValue = 1
        Me.LabelT130.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT130.myFloatingPoint = False
        Me.LabelT130.myFormat = "0"
        Me.LabelT130.myItemsCP = New String() {"0=OPEN", "255=CLOSED"}
        Me.LabelT130.myOffset = 0
        Me.LabelT130.myP = 0
        Me.LabelT130.myValue = ""
        Me.LabelT130.Name = "LabelT130"
        Me.LabelT130.Size = New System.Drawing.Size(100, 21)
        Me.LabelT130.TabIndex = 985
        Me.LabelT130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT130, "11.35")
        '
        'LabelT129
        '
        Me.LabelT129.BackColor = System.Drawing.Color.White
        Me.LabelT129.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT129.Livello = 2
        Me.LabelT129.Location = New System.Drawing.Point(825, 324)
        Me.LabelT129.myB = 0
        Me.LabelT129.myComplemento2 = False
        Me.LabelT129.myDimValue = 1
        Me.LabelT129.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT129.myFloatingPoint = False
        Me.LabelT129.myFormat = "0"
        Me.LabelT129.myItemsCP = New String() {"0=ACTIVE", "255=EXCLUDED"}
        Me.LabelT129.myOffset = 0
        Me.LabelT129.myP = 0
        Me.LabelT129.myValue = ""
        Me.LabelT129.Name = "LabelT129"
        Me.LabelT129.Size = New System.Drawing.Size(100, 21)
        Me.LabelT129.TabIndex = 983
        Me.LabelT129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT129, "11.34")
        '
        'LabelT128
        '
        Me.LabelT128.BackColor = System.Drawing.Color.White
        Me.LabelT128.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT128.Livello = 2
        Me.LabelT128.Location = New System.Drawing.Point(825, 300)
        Me.LabelT128.myB = 0
        Me.LabelT128.myComplemento2 = False
        Me.LabelT128.myDimValue = 1
        Me.LabelT128.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT128.myFloatingPoint = False
        Me.LabelT128.myFormat = "0"
        Me.LabelT128.myItemsCP = New String() {"0=OPEN", "255=CLOSED"}
        Me.LabelT128.myOffset = 0
        Me.LabelT128.myP = 0
        Me.LabelT128.myValue = ""
        Me.LabelT128.Name = "LabelT128"
        Me.LabelT128.Size = New System.Drawing.Size(100, 21)
        Me.LabelT128.TabIndex = 981
        Me.LabelT128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT128, "11.33")
        '
        'LabelT127
        '
        Me.LabelT127.BackColor = System.Drawing.Color.White
        Me.LabelT127.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT127.Livello = 2
        Me.LabelT127.Location = New System.Drawing.Point(825, 276)
        Me.LabelT127.myB = 0
        Me.LabelT127.myComplemento2 = True
        Me.LabelT127.myDimValue = 2
        Me.LabelT127.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT127.myFloatingPoint = False
        Me.LabelT127.myFormat = "0.0"
        Me.LabelT127.myItemsCP = Nothing
        Me.LabelT127.myOffset = 0
        Me.LabelT127.myP = 0
        Me.LabelT127.myValue = ""
        Me.LabelT127.Name = "LabelT127"
        Me.LabelT127.Size = New System.Drawing.Size(100, 21)
        Me.LabelT127.TabIndex = 979
        Me.LabelT127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT127, "11.32")
        '
        'LabelT504
        '
        Me.LabelT504.BackColor = System.Drawing.Color.White
        Me.LabelT504.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT504.Livello = 2
        Me.LabelT504.Location = New System.Drawing.Point(825, 252)
        Me.LabelT504.myB = 0
        Me.LabelT504.myComplemento2 = False
        Me.LabelT504.myDimValue = 1
        Me.LabelT504.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT504.myFloatingPoint = False
        Me.LabelT504.myFormat = "0"
        Me.LabelT504.myItemsCP = Nothing
        Me.LabelT504.myOffset = 0
        Me.LabelT504.myP = 0
        Me.LabelT504.myValue = ""
        Me.LabelT504.Name = "LabelT504"
        Me.LabelT504.Size = New System.Drawing.Size(100, 21)
        Me.LabelT504.TabIndex = 977
        Me.LabelT504.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT504, "11.31")
        '
        'LabelT495
        '
        Me.LabelT495.BackColor = System.Drawing.Color.White
        Me.LabelT495.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT495.Livello = 2
        Me.LabelT495.Location = New System.Drawing.Point(825, 228)
        Me.LabelT495.myB = 0
        Me.LabelT495.myComplemento2 = True
        Me.LabelT495.myDimValue = 2
        Me.LabelT495.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT495.myFloatingPoint = False
        Me.LabelT495.myFormat = "0.0"
        Me.LabelT495.myItemsCP = Nothing
        Me.LabelT495.myOffset = 0
        Me.LabelT495.myP = 0
        Me.LabelT495.myValue = ""
        Me.LabelT495.Name = "LabelT495"
        Me.LabelT495.Size = New System.Drawing.Size(100, 21)
        Me.LabelT495.TabIndex = 975
        Me.LabelT495.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT495, "11.30")
        '
        'LabelT31
        '
        Me.LabelT31.BackColor = System.Drawing.Color.White
        Me.LabelT31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT31.Livello = 2
        Me.LabelT31.Location = New System.Drawing.Point(345, 467)
        Me.LabelT31.myB = 0
        Me.LabelT31.myComplemento2 = False
        Me.LabelT31.myDimValue = 1
        Me.LabelT31.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT31.myFloatingPoint = False
        Me.LabelT31.myFormat = "0.0"
        Me.LabelT31.myItemsCP = Nothing
        Me.LabelT31.myOffset = 0
        Me.LabelT31.myP = 0
        Me.LabelT31.myValue = ""
        Me.LabelT31.Name = "LabelT31"
        Me.LabelT31.Size = New System.Drawing.Size(100, 21)
        Me.LabelT31.TabIndex = 972
        Me.LabelT31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT31, "11.19")

    End Sub
End Class
