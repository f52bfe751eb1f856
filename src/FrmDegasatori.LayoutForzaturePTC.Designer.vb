Partial Class FrmDegasatori
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'LabelF_PT5
        '
        Me.LabelF_PT5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_PT5.ForeColor = System.Drawing.Color.Black
        Me.LabelF_PT5.Location = New System.Drawing.Point(537, 243)
        Me.LabelF_PT5.Name = "LabelF_PT5"
        Me.LabelF_PT5.Size = New System.Drawing.Size(220, 30)
        Me.LabelF_PT5.TabIndex = 1192
        Me.LabelF_PT5.Tag = ""
        Me.LabelF_PT5.Text = "INGRESSO PTC5"
        Me.LabelF_PT5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.LabelF_PT5, "13.05")
        '
        'LabelF_PT6
        '
        Me.LabelF_PT6.AutoEllipsis = True
        Me.LabelF_PT6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_PT6.ForeColor = System.Drawing.Color.Black
        Me.LabelF_PT6.Location = New System.Drawing.Point(537, 273)
        Me.LabelF_PT6.Name = "LabelF_PT6"
        Me.LabelF_PT6.Size = New System.Drawing.Size(220, 30)
        Me.LabelF_PT6.TabIndex = 1193
        Me.LabelF_PT6.Tag = ""
        Me.LabelF_PT6.Text = "INGRESSO PTC6"
        Me.LabelF_PT6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.LabelF_PT6, "13.06")
        '
        'LabelF_PT7
        '
        Me.LabelF_PT7.AutoEllipsis = True
        Me.LabelF_PT7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_PT7.ForeColor = System.Drawing.Color.Black
        Me.LabelF_PT7.Location = New System.Drawing.Point(537, 303)
        Me.LabelF_PT7.Name = "LabelF_PT7"
        Me.LabelF_PT7.Size = New System.Drawing.Size(220, 30)
        Me.LabelF_PT7.TabIndex = 1194
        Me.LabelF_PT7.Tag = ""
        Me.LabelF_PT7.Text = "INGRESSO PTC7"
        Me.LabelF_PT7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.LabelF_PT7, "13.07")
        '
        'LabelF_PT8
        '
        Me.LabelF_PT8.AutoEllipsis = True
        Me.LabelF_PT8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_PT8.ForeColor = System.Drawing.Color.Black
        Me.LabelF_PT8.Location = New System.Drawing.Point(537, 333)
        Me.LabelF_PT8.Name = "LabelF_PT8"
        Me.LabelF_PT8.Size = New System.Drawing.Size(220, 30)
        Me.LabelF_PT8.TabIndex = 1195
        Me.LabelF_PT8.Tag = ""
        Me.LabelF_PT8.Text = "INGRESSO PTC8"
        Me.LabelF_PT8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.LabelF_PT8, "13.08")
        '
        'LabelF_PT9
        '
        Me.LabelF_PT9.AutoEllipsis = True
        Me.LabelF_PT9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_PT9.ForeColor = System.Drawing.Color.Black
        Me.LabelF_PT9.Location = New System.Drawing.Point(537, 363)
        Me.LabelF_PT9.Name = "LabelF_PT9"
        Me.LabelF_PT9.Size = New System.Drawing.Size(220, 30)
        Me.LabelF_PT9.TabIndex = 1196
        Me.LabelF_PT9.Tag = ""
        Me.LabelF_PT9.Text = "INGRESSO PTC9"
        Me.LabelF_PT9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.LabelF_PT9, "13.09")
        '
        'LabelF_PT10
        '
        Me.LabelF_PT10.AutoEllipsis = True
        Me.LabelF_PT10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_PT10.ForeColor = System.Drawing.Color.Black
        Me.LabelF_PT10.Location = New System.Drawing.Point(537, 393)
        Me.LabelF_PT10.Name = "LabelF_PT10"
        Me.LabelF_PT10.Size = New System.Drawing.Size(220, 30)
        Me.LabelF_PT10.TabIndex = 1197
        Me.LabelF_PT10.Tag = ""
        Me.LabelF_PT10.Text = "INGRESSO PTC10"
        Me.LabelF_PT10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.LabelF_PT10, "13.10")
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(761, 400)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(40, 16)
        Me.Label119.TabIndex = 1210
        Me.Label119.Text = "PTC10"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipPar.SetToolTip(Me.Label119, "13.10")
        '
        'Label118
        '
        Me.Label118.Location = New System.Drawing.Point(761, 370)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(40, 16)
        Me.Label118.TabIndex = 1209
        Me.Label118.Text = "PTC9"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipPar.SetToolTip(Me.Label118, "13.09")
        '
        'Label117
        '
        Me.Label117.Location = New System.Drawing.Point(761, 340)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(40, 16)
        Me.Label117.TabIndex = 1208
        Me.Label117.Text = "PTC8"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipPar.SetToolTip(Me.Label117, "13.08")
        '
        'Label116
        '
        Me.Label116.Location = New System.Drawing.Point(761, 310)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(40, 16)
        Me.Label116.TabIndex = 1207
        Me.Label116.Text = "PTC7"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipPar.SetToolTip(Me.Label116, "13.07")
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(763, 280)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 16)
        Me.Label14.TabIndex = 1206
        Me.Label14.Text = "PTC6"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipPar.SetToolTip(Me.Label14, "13.06")
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(763, 250)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(40, 16)
        Me.Label13.TabIndex = 1205
        Me.Label13.Text = "PTC5"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipPar.SetToolTip(Me.Label13, "13.05")
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(763, 219)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 16)
        Me.Label12.TabIndex = 1204
        Me.Label12.Text = "PTC4"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipPar.SetToolTip(Me.Label12, "13.04")
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(763, 191)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 16)
        Me.Label11.TabIndex = 1203
        Me.Label11.Text = "PTC3"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipPar.SetToolTip(Me.Label11, "13.03")
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(763, 160)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 16)
        Me.Label10.TabIndex = 1202
        Me.Label10.Text = "PTC2"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipPar.SetToolTip(Me.Label10, "13.02")
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(763, 130)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 16)
        Me.Label9.TabIndex = 1201
        Me.Label9.Text = "PTC1"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipPar.SetToolTip(Me.Label9, "13.01")
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(763, 99)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 16)
        Me.Label8.TabIndex = 1200
        Me.Label8.Text = "IC3"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipPar.SetToolTip(Me.Label8, "13.13")
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(763, 71)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 16)
        Me.Label7.TabIndex = 1199
        Me.Label7.Text = "IC2"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipPar.SetToolTip(Me.Label7, "13.12")
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(763, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 16)
        Me.Label6.TabIndex = 1198
        Me.Label6.Text = "IC1"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipPar.SetToolTip(Me.Label6, "13.11")
        '
        'Label115
        '
        Me.Label115.Location = New System.Drawing.Point(247, 100)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(40, 16)
        Me.Label115.TabIndex = 1184
        Me.Label115.Text = "OT1"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipPar.SetToolTip(Me.Label115, "14.09")
        '
        'Label114
        '
        Me.Label114.Location = New System.Drawing.Point(247, 70)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(40, 16)
        Me.Label114.TabIndex = 1183
        Me.Label114.Text = "OC2"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipPar.SetToolTip(Me.Label114, "14.08")
        '
        'Label113
        '
        Me.Label113.Location = New System.Drawing.Point(247, 39)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(40, 16)
        Me.Label113.TabIndex = 1182
        Me.Label113.Text = "OC1"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipPar.SetToolTip(Me.Label113, "14.07")
        '
        'Label107
        '
        Me.Label107.Location = New System.Drawing.Point(247, 129)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(40, 16)
        Me.Label107.TabIndex = 1176
        Me.Label107.Text = "V1A"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipPar.SetToolTip(Me.Label107, "14.01")
        '
        'Label108
        '
        Me.Label108.Location = New System.Drawing.Point(247, 160)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(40, 16)
        Me.Label108.TabIndex = 1177
        Me.Label108.Text = "V1B"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipPar.SetToolTip(Me.Label108, "14.02")
        '
        'Label112
        '
        Me.Label112.Location = New System.Drawing.Point(247, 280)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(40, 16)
        Me.Label112.TabIndex = 1181
        Me.Label112.Text = "V3B"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipPar.SetToolTip(Me.Label112, "14.06")
        '
        'Label111
        '
        Me.Label111.Location = New System.Drawing.Point(247, 250)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(40, 16)
        Me.Label111.TabIndex = 1180
        Me.Label111.Text = "V3A"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipPar.SetToolTip(Me.Label111, "14.05")
        '
        'Label110
        '
        Me.Label110.Location = New System.Drawing.Point(247, 220)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(40, 16)
        Me.Label110.TabIndex = 1179
        Me.Label110.Text = "V2B"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipPar.SetToolTip(Me.Label110, "14.04")
        '
        'Label109
        '
        Me.Label109.Location = New System.Drawing.Point(247, 189)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(40, 16)
        Me.Label109.TabIndex = 1178
        Me.Label109.Text = "V2A"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTipPar.SetToolTip(Me.Label109, "14.03")
        '
        'Label104
        '
        Me.Label104.AutoEllipsis = True
        Me.Label104.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.Black
        Me.Label104.Location = New System.Drawing.Point(20, 196)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(330, 16)
        Me.Label104.TabIndex = 980
        Me.Label104.Tag = "132"
        Me.Label104.Text = "PRESSIONE DEGASATORE (PSI)"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label104, "08.07")
        '
        'LabelT57
        '
        Me.LabelT57.BackColor = System.Drawing.Color.White
        Me.LabelT57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT57.Livello = 2
        Me.LabelT57.Location = New System.Drawing.Point(559, 88)
        Me.LabelT57.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT57.myB = CType(1, Short)
        Me.LabelT57.myComplemento2 = False
        Me.LabelT57.myDimValue = CType(1, Short)
        Me.LabelT57.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT57.myFloatingPoint = False
        Me.LabelT57.myFormat = "0"
        Me.LabelT57.myItemsCP = New String(-1) {}
        Me.LabelT57.myOffset = 0
        Me.LabelT57.myP = CType(4, Short)
        Me.LabelT57.myValue = ""
        Me.LabelT57.Name = "LabelT57"
        Me.LabelT57.Size = New System.Drawing.Size(50, 20)
        Me.LabelT57.TabIndex = 949
        Me.LabelT57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT57, "01.04")
        Me.LabelT57.Visible = False
        '
        'LabelT56
        '
        Me.LabelT56.BackColor = System.Drawing.Color.White
        Me.LabelT56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT56.Livello = 2
        Me.LabelT56.Location = New System.Drawing.Point(503, 88)
        Me.LabelT56.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT56.myB = CType(1, Short)
        Me.LabelT56.myComplemento2 = False
        Me.LabelT56.myDimValue = CType(1, Short)
        Me.LabelT56.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT56.myFloatingPoint = False
        Me.LabelT56.myFormat = "0"
        Me.LabelT56.myItemsCP = New String(-1) {}
        Me.LabelT56.myOffset = 0
        Me.LabelT56.myP = CType(3, Short)
        Me.LabelT56.myValue = ""
        Me.LabelT56.Name = "LabelT56"
        Me.LabelT56.Size = New System.Drawing.Size(50, 20)
        Me.LabelT56.TabIndex = 948
        Me.LabelT56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT56, "01.03")
        Me.LabelT56.Visible = False
        '
        'LabelT55
        '
        Me.LabelT55.BackColor = System.Drawing.Color.White
        Me.LabelT55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT55.Livello = 2
        Me.LabelT55.Location = New System.Drawing.Point(447, 88)
        Me.LabelT55.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT55.myB = CType(1, Short)
        Me.LabelT55.myComplemento2 = False
        Me.LabelT55.myDimValue = CType(1, Short)
        Me.LabelT55.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT55.myFloatingPoint = False
        Me.LabelT55.myFormat = "0"
        Me.LabelT55.myItemsCP = New String(-1) {}
        Me.LabelT55.myOffset = 0
        Me.LabelT55.myP = CType(2, Short)
        Me.LabelT55.myValue = ""
        Me.LabelT55.Name = "LabelT55"
        Me.LabelT55.Size = New System.Drawing.Size(50, 20)
        Me.LabelT55.TabIndex = 947
        Me.LabelT55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT55, "01.02")
        Me.LabelT55.Visible = False
        '
        'LabelT54
        '
        Me.LabelT54.BackColor = System.Drawing.Color.White
        Me.LabelT54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT54.Livello = 2
        Me.LabelT54.Location = New System.Drawing.Point(391, 88)
        Me.LabelT54.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT54.myB = CType(1, Short)
        Me.LabelT54.myComplemento2 = False
        Me.LabelT54.myDimValue = CType(1, Short)
        Me.LabelT54.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT54.myFloatingPoint = False
        Me.LabelT54.myFormat = "0"
        Me.LabelT54.myItemsCP = New String(-1) {}
        Me.LabelT54.myOffset = 0
        Me.LabelT54.myP = CType(1, Short)
        Me.LabelT54.myValue = ""
        Me.LabelT54.Name = "LabelT54"
        Me.LabelT54.Size = New System.Drawing.Size(50, 20)
        Me.LabelT54.TabIndex = 946
        Me.LabelT54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT54, "01.01")
        Me.LabelT54.Visible = False
        '
        'NumericUpDownT1
        '
        Me.NumericUpDownT1.AccessibleDescription = ""
        Me.NumericUpDownT1.AccessibleName = ""
        Me.NumericUpDownT1.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT1.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT1.ItemsCP = New String() {"0=Vmod ", "1=Vmod+P", "2=Pmod"}
        Me.NumericUpDownT1.Livello = 2
        Me.NumericUpDownT1.Location = New System.Drawing.Point(299, 246)
        Me.NumericUpDownT1.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT1.myB = CType(1, Short)
        Me.NumericUpDownT1.myDimValue = CType(1, Short)
        Me.NumericUpDownT1.myEnabled = True
        Me.NumericUpDownT1.myOffset = 0
        Me.NumericUpDownT1.myP = CType(8, Short)
        Me.NumericUpDownT1.Name = "NumericUpDownT1"
        Me.NumericUpDownT1.Size = New System.Drawing.Size(90, 20)
        Me.NumericUpDownT1.TabIndex = 925
        Me.NumericUpDownT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT1, "01.08")
        '
        'NumericUpDownT134
        '
        Me.NumericUpDownT134.AccessibleDescription = ""
        Me.NumericUpDownT134.AccessibleName = ""
        Me.NumericUpDownT134.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT134.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT134.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT134.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT134.ItemsCP = New String() {"0=bar", "1=PSI"}
        Me.NumericUpDownT134.Livello = 2
        Me.NumericUpDownT134.Location = New System.Drawing.Point(299, 220)
        Me.NumericUpDownT134.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT134.myB = CType(1, Short)
        Me.NumericUpDownT134.myDimValue = CType(1, Short)
        Me.NumericUpDownT134.myEnabled = True
        Me.NumericUpDownT134.myOffset = 0
        Me.NumericUpDownT134.myP = CType(7, Short)
        Me.NumericUpDownT134.Name = "NumericUpDownT134"
        Me.NumericUpDownT134.Size = New System.Drawing.Size(90, 20)
        Me.NumericUpDownT134.TabIndex = 923
        Me.NumericUpDownT134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT134, "01.07")
        '
        'LabelT91
        '
        Me.LabelT91.BackColor = System.Drawing.Color.White
        Me.LabelT91.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT91.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT91.ForeColor = System.Drawing.Color.Black
        Me.LabelT91.Livello = 2
        Me.LabelT91.Location = New System.Drawing.Point(807, 398)
        Me.LabelT91.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT91.myB = CType(0, Short)
        Me.LabelT91.myComplemento2 = True
        Me.LabelT91.myDimValue = CType(2, Short)
        Me.LabelT91.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT91.myFloatingPoint = False
        Me.LabelT91.myFormat = "0.0"
        Me.LabelT91.myItemsCP = New String() {"32765=OPEN", "32766=CLOSED"}
        Me.LabelT91.myOffset = 0
        Me.LabelT91.myP = CType(0, Short)
        Me.LabelT91.myValue = ""
        Me.LabelT91.Name = "LabelT91"
        Me.LabelT91.Size = New System.Drawing.Size(52, 20)
        Me.LabelT91.TabIndex = 1175
        Me.LabelT91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT91, "13.10")
        '
        'LabelT90
        '
        Me.LabelT90.BackColor = System.Drawing.Color.White
        Me.LabelT90.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT90.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT90.ForeColor = System.Drawing.Color.Black
        Me.LabelT90.Livello = 2
        Me.LabelT90.Location = New System.Drawing.Point(807, 368)
        Me.LabelT90.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT90.myB = CType(0, Short)
        Me.LabelT90.myComplemento2 = True
        Me.LabelT90.myDimValue = CType(2, Short)
        Me.LabelT90.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT90.myFloatingPoint = False
        Me.LabelT90.myFormat = "0.0"
        Me.LabelT90.myItemsCP = New String() {"32765=OPEN", "32766=CLOSED"}
        Me.LabelT90.myOffset = 0
        Me.LabelT90.myP = CType(0, Short)
        Me.LabelT90.myValue = ""
        Me.LabelT90.Name = "LabelT90"
        Me.LabelT90.Size = New System.Drawing.Size(52, 20)
        Me.LabelT90.TabIndex = 1174
        Me.LabelT90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT90, "13.09")
        '
        'LabelT89
        '
        Me.LabelT89.BackColor = System.Drawing.Color.White
        Me.LabelT89.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT89.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT89.ForeColor = System.Drawing.Color.Black
        Me.LabelT89.Livello = 2
        Me.LabelT89.Location = New System.Drawing.Point(807, 338)
        Me.LabelT89.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT89.myB = CType(0, Short)
        Me.LabelT89.myComplemento2 = True
        Me.LabelT89.myDimValue = CType(2, Short)
        Me.LabelT89.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT89.myFloatingPoint = False
        Me.LabelT89.myFormat = "0.0"
        Me.LabelT89.myItemsCP = New String() {"32765=OPEN", "32766=CLOSED"}
        Me.LabelT89.myOffset = 0
        Me.LabelT89.myP = CType(0, Short)
        Me.LabelT89.myValue = ""
        Me.LabelT89.Name = "LabelT89"
        Me.LabelT89.Size = New System.Drawing.Size(52, 20)
        Me.LabelT89.TabIndex = 1173
        Me.LabelT89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT89, "13.08")
        '
        'LabelT88
        '
        Me.LabelT88.BackColor = System.Drawing.Color.White
        Me.LabelT88.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT88.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT88.ForeColor = System.Drawing.Color.Black
        Me.LabelT88.Livello = 2
        Me.LabelT88.Location = New System.Drawing.Point(807, 308)
        Me.LabelT88.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT88.myB = CType(0, Short)
        Me.LabelT88.myComplemento2 = True
        Me.LabelT88.myDimValue = CType(2, Short)
        Me.LabelT88.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT88.myFloatingPoint = False
        Me.LabelT88.myFormat = "0.0"
        Me.LabelT88.myItemsCP = New String() {"32765=OPEN", "32766=CLOSED"}
        Me.LabelT88.myOffset = 0
        Me.LabelT88.myP = CType(0, Short)
        Me.LabelT88.myValue = ""
        Me.LabelT88.Name = "LabelT88"
        Me.LabelT88.Size = New System.Drawing.Size(52, 20)
        Me.LabelT88.TabIndex = 1172
        Me.LabelT88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT88, "13.07")
        '
        'LabelT87
        '
        Me.LabelT87.BackColor = System.Drawing.Color.White
        Me.LabelT87.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT87.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT87.ForeColor = System.Drawing.Color.Black
        Me.LabelT87.Livello = 2
        Me.LabelT87.Location = New System.Drawing.Point(807, 278)
        Me.LabelT87.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT87.myB = CType(0, Short)
        Me.LabelT87.myComplemento2 = True
        Me.LabelT87.myDimValue = CType(2, Short)
        Me.LabelT87.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT87.myFloatingPoint = False
        Me.LabelT87.myFormat = "0.0"
        Me.LabelT87.myItemsCP = New String() {"32765=OPEN", "32766=CLOSED"}
        Me.LabelT87.myOffset = 0
        Me.LabelT87.myP = CType(0, Short)
        Me.LabelT87.myValue = ""
        Me.LabelT87.Name = "LabelT87"
        Me.LabelT87.Size = New System.Drawing.Size(52, 20)
        Me.LabelT87.TabIndex = 1171
        Me.LabelT87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT87, "13.06")
        '
        'LabelT86
        '
        Me.LabelT86.BackColor = System.Drawing.Color.White
        Me.LabelT86.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT86.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT86.ForeColor = System.Drawing.Color.Black
        Me.LabelT86.Livello = 2
        Me.LabelT86.Location = New System.Drawing.Point(807, 248)
        Me.LabelT86.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT86.myB = CType(0, Short)
        Me.LabelT86.myComplemento2 = True
        Me.LabelT86.myDimValue = CType(2, Short)
        Me.LabelT86.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT86.myFloatingPoint = False
        Me.LabelT86.myFormat = "0.0"
        Me.LabelT86.myItemsCP = New String() {"32765=OPEN", "32766=CLOSED"}
        Me.LabelT86.myOffset = 0
        Me.LabelT86.myP = CType(0, Short)
        Me.LabelT86.myValue = ""
        Me.LabelT86.Name = "LabelT86"
        Me.LabelT86.Size = New System.Drawing.Size(52, 20)
        Me.LabelT86.TabIndex = 1170
        Me.LabelT86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT86, "13.05")
        '
        'LabelT85
        '
        Me.LabelT85.BackColor = System.Drawing.Color.White
        Me.LabelT85.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT85.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT85.ForeColor = System.Drawing.Color.Black
        Me.LabelT85.Livello = 2
        Me.LabelT85.Location = New System.Drawing.Point(807, 218)
        Me.LabelT85.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT85.myB = CType(0, Short)
        Me.LabelT85.myComplemento2 = True
        Me.LabelT85.myDimValue = CType(2, Short)
        Me.LabelT85.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT85.myFloatingPoint = False
        Me.LabelT85.myFormat = "0.0"
        Me.LabelT85.myItemsCP = New String() {"32765=OPEN", "32766=CLOSED"}
        Me.LabelT85.myOffset = 0
        Me.LabelT85.myP = CType(0, Short)
        Me.LabelT85.myValue = ""
        Me.LabelT85.Name = "LabelT85"
        Me.LabelT85.Size = New System.Drawing.Size(52, 20)
        Me.LabelT85.TabIndex = 1169
        Me.LabelT85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT85, "13.04")
        '
        'LabelT84
        '
        Me.LabelT84.BackColor = System.Drawing.Color.White
        Me.LabelT84.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT84.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT84.ForeColor = System.Drawing.Color.Black
        Me.LabelT84.Livello = 2
        Me.LabelT84.Location = New System.Drawing.Point(807, 188)
        Me.LabelT84.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT84.myB = CType(0, Short)
        Me.LabelT84.myComplemento2 = True
        Me.LabelT84.myDimValue = CType(2, Short)
        Me.LabelT84.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT84.myFloatingPoint = False
        Me.LabelT84.myFormat = "0.0"
        Me.LabelT84.myItemsCP = New String() {"32765=OPEN", "32766=CLOSED"}
        Me.LabelT84.myOffset = 0
        Me.LabelT84.myP = CType(0, Short)
        Me.LabelT84.myValue = ""
        Me.LabelT84.Name = "LabelT84"
        Me.LabelT84.Size = New System.Drawing.Size(52, 20)
        Me.LabelT84.TabIndex = 1168
        Me.LabelT84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT84, "13.03")
        '
        'LabelT82
        '
        Me.LabelT82.BackColor = System.Drawing.Color.White
        Me.LabelT82.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT82.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT82.ForeColor = System.Drawing.Color.Black
        Me.LabelT82.Livello = 2
        Me.LabelT82.Location = New System.Drawing.Point(807, 158)
        Me.LabelT82.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT82.myB = CType(0, Short)
        Me.LabelT82.myComplemento2 = True
        Me.LabelT82.myDimValue = CType(2, Short)
        Me.LabelT82.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT82.myFloatingPoint = False
        Me.LabelT82.myFormat = "0.0"
        Me.LabelT82.myItemsCP = New String() {"32765=OPEN", "32766=CLOSED"}
        Me.LabelT82.myOffset = 0
        Me.LabelT82.myP = CType(0, Short)
        Me.LabelT82.myValue = ""
        Me.LabelT82.Name = "LabelT82"
        Me.LabelT82.Size = New System.Drawing.Size(52, 20)
        Me.LabelT82.TabIndex = 1167
        Me.LabelT82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT82, "13.02")
        '
        'LabelT81
        '
        Me.LabelT81.BackColor = System.Drawing.Color.White
        Me.LabelT81.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT81.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT81.ForeColor = System.Drawing.Color.Black
        Me.LabelT81.Livello = 2
        Me.LabelT81.Location = New System.Drawing.Point(807, 128)
        Me.LabelT81.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT81.myB = CType(0, Short)
        Me.LabelT81.myComplemento2 = True
        Me.LabelT81.myDimValue = CType(2, Short)
        Me.LabelT81.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT81.myFloatingPoint = False
        Me.LabelT81.myFormat = "0.0"
        Me.LabelT81.myItemsCP = New String() {"32765=OPEN", "32766=CLOSED"}
        Me.LabelT81.myOffset = 0
        Me.LabelT81.myP = CType(0, Short)
        Me.LabelT81.myValue = ""
        Me.LabelT81.Name = "LabelT81"
        Me.LabelT81.Size = New System.Drawing.Size(52, 20)
        Me.LabelT81.TabIndex = 1166
        Me.LabelT81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT81, "13.01")
        '
        'LabelT80
        '
        Me.LabelT80.BackColor = System.Drawing.Color.White
        Me.LabelT80.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT80.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT80.ForeColor = System.Drawing.Color.Black
        Me.LabelT80.Livello = 2
        Me.LabelT80.Location = New System.Drawing.Point(807, 98)
        Me.LabelT80.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT80.myB = CType(0, Short)
        Me.LabelT80.myComplemento2 = False
        Me.LabelT80.myDimValue = CType(1, Short)
        Me.LabelT80.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT80.myFloatingPoint = False
        Me.LabelT80.myFormat = "0"
        Me.LabelT80.myItemsCP = New String(-1) {}
        Me.LabelT80.myOffset = 0
        Me.LabelT80.myP = CType(0, Short)
        Me.LabelT80.myValue = ""
        Me.LabelT80.Name = "LabelT80"
        Me.LabelT80.Size = New System.Drawing.Size(52, 20)
        Me.LabelT80.TabIndex = 1165
        Me.LabelT80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT80, "13.13")
        '
        'LabelT79
        '
        Me.LabelT79.BackColor = System.Drawing.Color.White
        Me.LabelT79.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT79.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT79.ForeColor = System.Drawing.Color.Black
        Me.LabelT79.Livello = 2
        Me.LabelT79.Location = New System.Drawing.Point(807, 68)
        Me.LabelT79.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT79.myB = CType(0, Short)
        Me.LabelT79.myComplemento2 = False
        Me.LabelT79.myDimValue = CType(1, Short)
        Me.LabelT79.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT79.myFloatingPoint = False
        Me.LabelT79.myFormat = "0"
        Me.LabelT79.myItemsCP = New String(-1) {}
        Me.LabelT79.myOffset = 0
        Me.LabelT79.myP = CType(0, Short)
        Me.LabelT79.myValue = ""
        Me.LabelT79.Name = "LabelT79"
        Me.LabelT79.Size = New System.Drawing.Size(52, 20)
        Me.LabelT79.TabIndex = 1164
        Me.LabelT79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT79, "13.12")
        '
        'LabelT78
        '
        Me.LabelT78.BackColor = System.Drawing.Color.White
        Me.LabelT78.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT78.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT78.ForeColor = System.Drawing.Color.Black
        Me.LabelT78.Livello = 2
        Me.LabelT78.Location = New System.Drawing.Point(807, 38)
        Me.LabelT78.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT78.myB = CType(0, Short)
        Me.LabelT78.myComplemento2 = False
        Me.LabelT78.myDimValue = CType(1, Short)
        Me.LabelT78.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT78.myFloatingPoint = False
        Me.LabelT78.myFormat = "0"
        Me.LabelT78.myItemsCP = New String(-1) {}
        Me.LabelT78.myOffset = 0
        Me.LabelT78.myP = CType(0, Short)
        Me.LabelT78.myValue = ""
        Me.LabelT78.Name = "LabelT78"
        Me.LabelT78.Size = New System.Drawing.Size(52, 20)
        Me.LabelT78.TabIndex = 1163
        Me.LabelT78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT78, "13.11")
        '
        'LabelT77
        '
        Me.LabelT77.BackColor = System.Drawing.Color.White
        Me.LabelT77.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT77.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT77.ForeColor = System.Drawing.Color.Blue
        Me.LabelT77.Livello = 2
        Me.LabelT77.Location = New System.Drawing.Point(424, 371)
        Me.LabelT77.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT77.myB = CType(0, Short)
        Me.LabelT77.myComplemento2 = False
        Me.LabelT77.myDimValue = CType(1, Short)
        Me.LabelT77.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT77.myFloatingPoint = False
        Me.LabelT77.myFormat = "0"
        Me.LabelT77.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT77.myOffset = 0
        Me.LabelT77.myP = CType(0, Short)
        Me.LabelT77.myValue = ""
        Me.LabelT77.Name = "LabelT77"
        Me.LabelT77.Size = New System.Drawing.Size(43, 20)
        Me.LabelT77.TabIndex = 1162
        Me.LabelT77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT77, "02.12")
        Me.LabelT77.Visible = False
        '
        'LabelT76
        '
        Me.LabelT76.BackColor = System.Drawing.Color.White
        Me.LabelT76.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT76.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT76.ForeColor = System.Drawing.Color.Blue
        Me.LabelT76.Livello = 2
        Me.LabelT76.Location = New System.Drawing.Point(424, 319)
        Me.LabelT76.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT76.myB = CType(0, Short)
        Me.LabelT76.myComplemento2 = False
        Me.LabelT76.myDimValue = CType(2, Short)
        Me.LabelT76.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT76.myFloatingPoint = False
        Me.LabelT76.myFormat = "0"
        Me.LabelT76.myItemsCP = New String() {"0=HOLD", "65535=HOLD"}
        Me.LabelT76.myOffset = 0
        Me.LabelT76.myP = CType(0, Short)
        Me.LabelT76.myValue = ""
        Me.LabelT76.Name = "LabelT76"
        Me.LabelT76.Size = New System.Drawing.Size(43, 20)
        Me.LabelT76.TabIndex = 1161
        Me.LabelT76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT76, "02.01")
        Me.LabelT76.Visible = False
        '
        'LabelT75
        '
        Me.LabelT75.BackColor = System.Drawing.Color.White
        Me.LabelT75.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT75.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT75.ForeColor = System.Drawing.Color.Blue
        Me.LabelT75.Livello = 2
        Me.LabelT75.Location = New System.Drawing.Point(293, 98)
        Me.LabelT75.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT75.myB = CType(0, Short)
        Me.LabelT75.myComplemento2 = False
        Me.LabelT75.myDimValue = CType(2, Short)
        Me.LabelT75.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT75.myFloatingPoint = False
        Me.LabelT75.myFormat = "0.0"
        Me.LabelT75.myItemsCP = New String(-1) {}
        Me.LabelT75.myOffset = 0
        Me.LabelT75.myP = CType(0, Short)
        Me.LabelT75.myValue = ""
        Me.LabelT75.Name = "LabelT75"
        Me.LabelT75.Size = New System.Drawing.Size(43, 20)
        Me.LabelT75.TabIndex = 1160
        Me.LabelT75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT75, "14.09")
        '
        'LabelT74
        '
        Me.LabelT74.BackColor = System.Drawing.Color.White
        Me.LabelT74.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT74.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT74.ForeColor = System.Drawing.Color.Blue
        Me.LabelT74.Livello = 2
        Me.LabelT74.Location = New System.Drawing.Point(293, 68)
        Me.LabelT74.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT74.myB = CType(0, Short)
        Me.LabelT74.myComplemento2 = False
        Me.LabelT74.myDimValue = CType(2, Short)
        Me.LabelT74.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT74.myFloatingPoint = False
        Me.LabelT74.myFormat = "0.0"
        Me.LabelT74.myItemsCP = New String(-1) {}
        Me.LabelT74.myOffset = 0
        Me.LabelT74.myP = CType(0, Short)
        Me.LabelT74.myValue = ""
        Me.LabelT74.Name = "LabelT74"
        Me.LabelT74.Size = New System.Drawing.Size(43, 20)
        Me.LabelT74.TabIndex = 1159
        Me.LabelT74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT74, "14.08")
        '
        'LabelT73
        '
        Me.LabelT73.BackColor = System.Drawing.Color.White
        Me.LabelT73.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT73.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT73.ForeColor = System.Drawing.Color.Blue
        Me.LabelT73.Livello = 2
        Me.LabelT73.Location = New System.Drawing.Point(293, 38)
        Me.LabelT73.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT73.myB = CType(0, Short)
        Me.LabelT73.myComplemento2 = False
        Me.LabelT73.myDimValue = CType(2, Short)
        Me.LabelT73.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT73.myFloatingPoint = False
        Me.LabelT73.myFormat = "0.0"
        Me.LabelT73.myItemsCP = New String(-1) {}
        Me.LabelT73.myOffset = 0
        Me.LabelT73.myP = CType(0, Short)
        Me.LabelT73.myValue = ""
        Me.LabelT73.Name = "LabelT73"
        Me.LabelT73.Size = New System.Drawing.Size(43, 20)
        Me.LabelT73.TabIndex = 1158
        Me.LabelT73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT73, "14.07")
        '
        'LabelT72
        '
        Me.LabelT72.BackColor = System.Drawing.Color.White
        Me.LabelT72.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT72.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT72.ForeColor = System.Drawing.Color.Blue
        Me.LabelT72.Livello = 2
        Me.LabelT72.Location = New System.Drawing.Point(293, 278)
        Me.LabelT72.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT72.myB = CType(0, Short)
        Me.LabelT72.myComplemento2 = False
        Me.LabelT72.myDimValue = CType(1, Short)
        Me.LabelT72.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT72.myFloatingPoint = False
        Me.LabelT72.myFormat = "0"
        Me.LabelT72.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT72.myOffset = 0
        Me.LabelT72.myP = CType(0, Short)
        Me.LabelT72.myValue = ""
        Me.LabelT72.Name = "LabelT72"
        Me.LabelT72.Size = New System.Drawing.Size(43, 20)
        Me.LabelT72.TabIndex = 1157
        Me.LabelT72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT72, "14.06")
        '
        'LabelT71
        '
        Me.LabelT71.BackColor = System.Drawing.Color.White
        Me.LabelT71.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT71.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT71.ForeColor = System.Drawing.Color.Blue
        Me.LabelT71.Livello = 2
        Me.LabelT71.Location = New System.Drawing.Point(293, 248)
        Me.LabelT71.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT71.myB = CType(0, Short)
        Me.LabelT71.myComplemento2 = False
        Me.LabelT71.myDimValue = CType(1, Short)
        Me.LabelT71.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT71.myFloatingPoint = False
        Me.LabelT71.myFormat = "0"
        Me.LabelT71.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT71.myOffset = 0
        Me.LabelT71.myP = CType(0, Short)
        Me.LabelT71.myValue = ""
        Me.LabelT71.Name = "LabelT71"
        Me.LabelT71.Size = New System.Drawing.Size(43, 20)
        Me.LabelT71.TabIndex = 1156
        Me.LabelT71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT71, "14.05")
        '
        'LabelT70
        '
        Me.LabelT70.BackColor = System.Drawing.Color.White
        Me.LabelT70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT70.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT70.ForeColor = System.Drawing.Color.Blue
        Me.LabelT70.Livello = 2
        Me.LabelT70.Location = New System.Drawing.Point(293, 218)
        Me.LabelT70.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT70.myB = CType(0, Short)
        Me.LabelT70.myComplemento2 = False
        Me.LabelT70.myDimValue = CType(1, Short)
        Me.LabelT70.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT70.myFloatingPoint = False
        Me.LabelT70.myFormat = "0"
        Me.LabelT70.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT70.myOffset = 0
        Me.LabelT70.myP = CType(0, Short)
        Me.LabelT70.myValue = ""
        Me.LabelT70.Name = "LabelT70"
        Me.LabelT70.Size = New System.Drawing.Size(43, 20)
        Me.LabelT70.TabIndex = 1155
        Me.LabelT70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT70, "14.04")
        '
        'LabelT69
        '
        Me.LabelT69.BackColor = System.Drawing.Color.White
        Me.LabelT69.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT69.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT69.ForeColor = System.Drawing.Color.Blue
        Me.LabelT69.Livello = 2
        Me.LabelT69.Location = New System.Drawing.Point(293, 188)
        Me.LabelT69.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT69.myB = CType(0, Short)
        Me.LabelT69.myComplemento2 = False
        Me.LabelT69.myDimValue = CType(1, Short)
        Me.LabelT69.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT69.myFloatingPoint = False
        Me.LabelT69.myFormat = "0"
        Me.LabelT69.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT69.myOffset = 0
        Me.LabelT69.myP = CType(0, Short)
        Me.LabelT69.myValue = ""
        Me.LabelT69.Name = "LabelT69"
        Me.LabelT69.Size = New System.Drawing.Size(43, 20)
        Me.LabelT69.TabIndex = 1154
        Me.LabelT69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT69, "14.03")
        '
        'LabelT68
        '
        Me.LabelT68.BackColor = System.Drawing.Color.White
        Me.LabelT68.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT68.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT68.ForeColor = System.Drawing.Color.Blue
        Me.LabelT68.Livello = 2
        Me.LabelT68.Location = New System.Drawing.Point(293, 158)
        Me.LabelT68.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT68.myB = CType(0, Short)
        Me.LabelT68.myComplemento2 = False
        Me.LabelT68.myDimValue = CType(1, Short)
        Me.LabelT68.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT68.myFloatingPoint = False
        Me.LabelT68.myFormat = "0"
        Me.LabelT68.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT68.myOffset = 0
        Me.LabelT68.myP = CType(0, Short)

    End Sub

End Class
