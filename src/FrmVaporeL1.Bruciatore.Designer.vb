Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form 'System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'è possibile modificarla in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        '
        'NumericUpDownT76
        '
        Me.NumericUpDownT76.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT76.ItemsCP = Nothing
        Me.NumericUpDownT76.Livello = 2
        Me.NumericUpDownT76.Location = New System.Drawing.Point(384, 174)
        Me.NumericUpDownT76.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDownT76.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDownT76.myB = 0
        Me.NumericUpDownT76.myDimValue = 2
        Me.NumericUpDownT76.myEnabled = True
        Me.NumericUpDownT76.myOffset = 0
        Me.NumericUpDownT76.myP = 0
        Me.NumericUpDownT76.Name = "NumericUpDownT76"
        Me.NumericUpDownT76.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT76.TabIndex = 617
        Me.NumericUpDownT76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT76, "02.27")
        Me.NumericUpDownT76.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'NumericUpDownT75
        '
        Me.NumericUpDownT75.AccessibleDescription = ""
        Me.NumericUpDownT75.AccessibleName = ""
        Me.NumericUpDownT75.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT75.DecimalPlaces = 1
        Me.NumericUpDownT75.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT75.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT75.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT75.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT75.ItemsCP = Nothing
        Me.NumericUpDownT75.Livello = 2
        Me.NumericUpDownT75.Location = New System.Drawing.Point(384, 152)
        Me.NumericUpDownT75.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDownT75.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDownT75.myB = 0
        Me.NumericUpDownT75.myDimValue = 2
        Me.NumericUpDownT75.myEnabled = True
        Me.NumericUpDownT75.myOffset = 0
        Me.NumericUpDownT75.myP = 0
        Me.NumericUpDownT75.Name = "NumericUpDownT75"
        Me.NumericUpDownT75.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT75.TabIndex = 618
        Me.NumericUpDownT75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT75, "02.26")
        Me.NumericUpDownT75.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'NumericUpDownT74
        '
        Me.NumericUpDownT74.AccessibleDescription = ""
        Me.NumericUpDownT74.AccessibleName = ""
        Me.NumericUpDownT74.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT74.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT74.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT74.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT74.ItemsCP = New String() {"0=MANUALE", "1=AUTOMATICO", "2=REMOTA", "3=CASCATA", "4=ANALOGICO"}
        Me.NumericUpDownT74.Livello = 2
        Me.NumericUpDownT74.Location = New System.Drawing.Point(384, 108)
        Me.NumericUpDownT74.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDownT74.myB = 0
        Me.NumericUpDownT74.myDimValue = 1
        Me.NumericUpDownT74.myEnabled = True
        Me.NumericUpDownT74.myOffset = 0
        Me.NumericUpDownT74.myP = 0
        Me.NumericUpDownT74.Name = "NumericUpDownT74"
        Me.NumericUpDownT74.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT74.TabIndex = 619
        Me.NumericUpDownT74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT74, "02.25")
        '
        'NumericUpDownT73
        '
        Me.NumericUpDownT73.AccessibleDescription = ""
        Me.NumericUpDownT73.AccessibleName = ""
        Me.NumericUpDownT73.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT73.DecimalPlaces = 1
        Me.NumericUpDownT73.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT73.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT73.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT73.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT73.ItemsCP = Nothing
        Me.NumericUpDownT73.Livello = 2
        Me.NumericUpDownT73.Location = New System.Drawing.Point(384, 196)
        Me.NumericUpDownT73.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDownT73.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDownT73.myB = 0
        Me.NumericUpDownT73.myDimValue = 2
        Me.NumericUpDownT73.myEnabled = True
        Me.NumericUpDownT73.myOffset = 0
        Me.NumericUpDownT73.myP = 0
        Me.NumericUpDownT73.Name = "NumericUpDownT73"
        Me.NumericUpDownT73.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT73.TabIndex = 621
        Me.NumericUpDownT73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT73, "02.28")
        Me.NumericUpDownT73.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'TP_Gen_Bruciatore
        '
        Me.TP_Gen_Bruciatore.AccessibleDescription = ""
        Me.TP_Gen_Bruciatore.BackColor = System.Drawing.Color.Lavender
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label1054)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label1053)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label1052)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label1051)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label1050)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label144)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label1026)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label1025)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Panel3)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label998)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label997)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label970)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label969)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label968)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label490)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label813)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label815)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label18)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label2)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label4)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label184)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label183)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label20)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label30)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label64)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label31)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label32)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label29)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label21)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label25)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label26)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label63)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label23)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.Label98)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT462)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT461)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT460)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT459)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT458)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT377)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT450)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT449)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.LabelT547)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT423)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT422)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT413)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT412)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT411)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT168)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT171)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT172)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT333)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT339)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT334)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT356)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT340)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT353)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT357)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT350)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT354)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT335)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT355)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT337)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT331)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT336)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT351)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT297)
        Me.TP_Gen_Bruciatore.Controls.Add(Me.NumericUpDownT298)
        Me.TP_Gen_Bruciatore.Location = New System.Drawing.Point(4, 22)
        Me.TP_Gen_Bruciatore.Name = "TP_Gen_Bruciatore"
        Me.TP_Gen_Bruciatore.Padding = New System.Windows.Forms.Padding(3)
        Me.TP_Gen_Bruciatore.Size = New System.Drawing.Size(1148, 548)
        Me.TP_Gen_Bruciatore.TabIndex = 11
        Me.TP_Gen_Bruciatore.Tag = "137"
        Me.TP_Gen_Bruciatore.Text = "BRUCIATORE"
        Me.TP_Gen_Bruciatore.UseVisualStyleBackColor = True
        '
        'Label1054
        '
        Me.Label1054.AutoEllipsis = True
        Me.Label1054.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1054.ForeColor = System.Drawing.Color.Black
        Me.Label1054.Location = New System.Drawing.Point(597, 375)
        Me.Label1054.Name = "Label1054"
        Me.Label1054.Size = New System.Drawing.Size(350, 15)
        Me.Label1054.TabIndex = 978
        Me.Label1054.Tag = "815"
        Me.Label1054.Text = "Isteresi allarme pressione gas (mbar) "
        Me.ToolTipPar.SetToolTip(Me.Label1054, "02.53")
        '
        'Label1053
        '
        Me.Label1053.AutoEllipsis = True
        Me.Label1053.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1053.ForeColor = System.Drawing.Color.Black
        Me.Label1053.Location = New System.Drawing.Point(597, 353)
        Me.Label1053.Name = "Label1053"
        Me.Label1053.Size = New System.Drawing.Size(350, 15)
        Me.Label1053.TabIndex = 976
        Me.Label1053.Tag = "814"
        Me.Label1053.Text = "Soglia allarme pressione massima gas (mbar) "
        Me.ToolTipPar.SetToolTip(Me.Label1053, "02.52")
        '
        'Label1052
        '
        Me.Label1052.AutoEllipsis = True
        Me.Label1052.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1052.ForeColor = System.Drawing.Color.Black
        Me.Label1052.Location = New System.Drawing.Point(597, 331)
        Me.Label1052.Name = "Label1052"
        Me.Label1052.Size = New System.Drawing.Size(350, 15)
        Me.Label1052.TabIndex = 974
        Me.Label1052.Tag = "813"
        Me.Label1052.Text = "Soglia preallarme pressione massima gas (mbar) "
        Me.ToolTipPar.SetToolTip(Me.Label1052, "02.51")
        '
        'Label1051
        '
        Me.Label1051.AutoEllipsis = True
        Me.Label1051.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1051.ForeColor = System.Drawing.Color.Black
        Me.Label1051.Location = New System.Drawing.Point(597, 309)
        Me.Label1051.Name = "Label1051"
        Me.Label1051.Size = New System.Drawing.Size(350, 15)
        Me.Label1051.TabIndex = 972
        Me.Label1051.Tag = "812"
        Me.Label1051.Text = "Soglia allarme pressione minima gas (mbar) "
        Me.ToolTipPar.SetToolTip(Me.Label1051, "02.50")
        '
        'Label1050
        '
        Me.Label1050.AutoEllipsis = True
        Me.Label1050.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1050.ForeColor = System.Drawing.Color.Black
        Me.Label1050.Location = New System.Drawing.Point(597, 287)
        Me.Label1050.Name = "Label1050"
        Me.Label1050.Size = New System.Drawing.Size(350, 15)
        Me.Label1050.TabIndex = 970
        Me.Label1050.Tag = "811"
        Me.Label1050.Text = "Soglia preallarme pressione minima gas (mbar) "
        Me.ToolTipPar.SetToolTip(Me.Label1050, "02.49")
        '
        'Label144
        '
        Me.Label144.AutoEllipsis = True
        Me.Label144.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.ForeColor = System.Drawing.Color.Black
        Me.Label144.Location = New System.Drawing.Point(9, 111)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(350, 15)
        Me.Label144.TabIndex = 967
        Me.Label144.Tag = "159"
        Me.Label144.Text = "POTENZA SOFT START (%)"
        Me.ToolTipPar.SetToolTip(Me.Label144, "02.22")
        '
        'Label1026
        '
        Me.Label1026.AutoEllipsis = True
        Me.Label1026.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1026.ForeColor = System.Drawing.Color.Black
        Me.Label1026.Location = New System.Drawing.Point(597, 199)
        Me.Label1026.Name = "Label1026"
        Me.Label1026.Size = New System.Drawing.Size(350, 15)
        Me.Label1026.TabIndex = 966
        Me.Label1026.Tag = "773"
        Me.Label1026.Text = "Configurazione F2"
        Me.Label1026.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label1026, "02.47")
        '
        'Label1025
        '
        Me.Label1025.AutoEllipsis = True
        Me.Label1025.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1025.ForeColor = System.Drawing.Color.Black
        Me.Label1025.Location = New System.Drawing.Point(597, 177)
        Me.Label1025.Name = "Label1025"
        Me.Label1025.Size = New System.Drawing.Size(350, 15)
        Me.Label1025.TabIndex = 964
        Me.Label1025.Tag = "772"
        Me.Label1025.Text = "Arresto bruciatore dopo esenzione"
        Me.Label1025.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label1025, "02.46")
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.NumericUpDownT332)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.Label73)
        Me.Panel3.Controls.Add(Me.NumericUpDownT352)
        Me.Panel3.Location = New System.Drawing.Point(588, 466)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(542, 64)
        Me.Panel3.TabIndex = 627
        Me.Panel3.Visible = False
        '
        'NumericUpDownT332
        '
        Me.NumericUpDownT332.AccessibleDescription = ""
        Me.NumericUpDownT332.AccessibleName = ""
        Me.NumericUpDownT332.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDownT332.DecimalPlaces = 1
        Me.NumericUpDownT332.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT332.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT332.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT332.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT332.ItemsCP = Nothing
        Me.NumericUpDownT332.Livello = 2
        Me.NumericUpDownT332.Location = New System.Drawing.Point(364, 10)
        Me.NumericUpDownT332.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDownT332.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDownT332.myB = 0
        Me.NumericUpDownT332.myDimValue = 2
        Me.NumericUpDownT332.myEnabled = True
        Me.NumericUpDownT332.myOffset = 0
        Me.NumericUpDownT332.myP = 0
        Me.NumericUpDownT332.Name = "NumericUpDownT332"
        Me.NumericUpDownT332.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT332.TabIndex = 564
        Me.NumericUpDownT332.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT332, "02.04")
        Me.NumericUpDownT332.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDownT332.Visible = False
        '
        'Label14
        '
        Me.Label14.AccessibleName = "EX 02.04"
        Me.Label14.AutoEllipsis = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DarkGray
        Me.Label14.Location = New System.Drawing.Point(9, 13)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(350, 15)
        Me.Label14.TabIndex = 563
        Me.Label14.Tag = "141"
        Me.Label14.Text = "OFF PRIMO STADIO (Bar)"
        Me.ToolTipPar.SetToolTip(Me.Label14, "02.04")
        Me.Label14.Visible = False
        '
        'Label73
        '
        Me.Label73.AccessibleName = ""
        Me.Label73.AutoEllipsis = True
        Me.Label73.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.DarkGray
        Me.Label73.Location = New System.Drawing.Point(9, 37)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(350, 15)
        Me.Label73.TabIndex = 574
        Me.Label73.Tag = "152"
        Me.Label73.Text = "ADATTAMENTO PERIODO DI CAMPIONAMENTO (%)"
        Me.ToolTipPar.SetToolTip(Me.Label73, "02.15")
        Me.Label73.Visible = False
        '
        'NumericUpDownT352
        '
        Me.NumericUpDownT352.AccessibleDescription = ""
        Me.NumericUpDownT352.AccessibleName = ""
        Me.NumericUpDownT352.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDownT352.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT352.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT352.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT352.ItemsCP = Nothing
        Me.NumericUpDownT352.Livello = 2
        Me.NumericUpDownT352.Location = New System.Drawing.Point(364, 34)
        Me.NumericUpDownT352.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDownT352.myB = 0
        Me.NumericUpDownT352.myDimValue = 2
        Me.NumericUpDownT352.myEnabled = True
        Me.NumericUpDownT352.myOffset = 0
        Me.NumericUpDownT352.myP = 0
        Me.NumericUpDownT352.Name = "NumericUpDownT352"
        Me.NumericUpDownT352.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT352.TabIndex = 575
        Me.NumericUpDownT352.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT352, "02.15")
        Me.NumericUpDownT352.Visible = False
        '
        'Label998
        '
        Me.Label998.AutoEllipsis = True
        Me.Label998.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label998.ForeColor = System.Drawing.Color.Black
        Me.Label998.Location = New System.Drawing.Point(597, 89)
        Me.Label998.Name = "Label998"
        Me.Label998.Size = New System.Drawing.Size(350, 15)
        Me.Label998.TabIndex = 624
        Me.Label998.Tag = "748"
        Me.Label998.Text = "Potenza massima per setpoint L2 (%)"
        Me.ToolTipPar.SetToolTip(Me.Label998, "02.44")
        '
        'Label997
        '
        Me.Label997.AutoEllipsis = True
        Me.Label997.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label997.ForeColor = System.Drawing.Color.Black
        Me.Label997.Location = New System.Drawing.Point(597, 155)
        Me.Label997.Name = "Label997"
        Me.Label997.Size = New System.Drawing.Size(350, 15)
        Me.Label997.TabIndex = 622
        Me.Label997.Tag = "747"
        Me.Label997.Text = "Tempo max funzionamento bruciatore (h)"
        Me.ToolTipPar.SetToolTip(Me.Label997, "02.45")
        '
        'Label970
        '
        Me.Label970.AutoEllipsis = True
        Me.Label970.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label970.ForeColor = System.Drawing.Color.Black
        Me.Label970.Location = New System.Drawing.Point(9, 90)
        Me.Label970.Name = "Label970"
        Me.Label970.Size = New System.Drawing.Size(350, 15)
        Me.Label970.TabIndex = 620
        Me.Label970.Tag = "720"
        Me.Label970.Text = "DURATA SOFT START (min)"
        Me.ToolTipPar.SetToolTip(Me.Label970, "02.43")
        '
        'Label969
        '
        Me.Label969.AutoEllipsis = True
        Me.Label969.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label969.ForeColor = System.Drawing.Color.Black
        Me.Label969.Location = New System.Drawing.Point(597, 134)
        Me.Label969.Name = "Label969"
        Me.Label969.Size = New System.Drawing.Size(350, 15)
        Me.Label969.TabIndex = 618
        Me.Label969.Tag = "719"
        Me.Label969.Text = "Massima temperatura limite ECXs (°C)"
        Me.ToolTipPar.SetToolTip(Me.Label969, "02.42")
        '
        'Label968
        '
        Me.Label968.AutoEllipsis = True
        Me.Label968.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label968.ForeColor = System.Drawing.Color.Black
        Me.Label968.Location = New System.Drawing.Point(597, 111)
        Me.Label968.Name = "Label968"
        Me.Label968.Size = New System.Drawing.Size(350, 15)
        Me.Label968.TabIndex = 616
        Me.Label968.Tag = "718"
        Me.Label968.Text = "RIDUZIONE POTENZA PER ALTA TEMPERATURA ECXs"
        Me.ToolTipPar.SetToolTip(Me.Label968, "02.41")
        '
        'Label490
        '
        Me.Label490.AutoEllipsis = True
        Me.Label490.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label490.ForeColor = System.Drawing.Color.Black
        Me.Label490.Location = New System.Drawing.Point(597, 23)
        Me.Label490.Name = "Label490"
        Me.Label490.Size = New System.Drawing.Size(350, 15)
        Me.Label490.TabIndex = 612
        Me.Label490.Tag = "591"
        Me.Label490.Text = "MODALITA' BI-FUEL"
        Me.ToolTipPar.SetToolTip(Me.Label490, "02.34")
        '
        'Label813
        '
        Me.Label813.AutoEllipsis = True
        Me.Label813.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label813.ForeColor = System.Drawing.Color.Black
        Me.Label813.Location = New System.Drawing.Point(597, 67)
        Me.Label813.Name = "Label813"
        Me.Label813.Size = New System.Drawing.Size(350, 15)
        Me.Label813.TabIndex = 605
        Me.Label813.Tag = "593"
        Me.Label813.Text = "COMBUSTIBILE ATTIVO"
        Me.ToolTipPar.SetToolTip(Me.Label813, "02.36")
        '
        'Label815
        '
        Me.Label815.AutoEllipsis = True
        Me.Label815.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label815.ForeColor = System.Drawing.Color.Black
        Me.Label815.Location = New System.Drawing.Point(597, 45)
        Me.Label815.Name = "Label815"
        Me.Label815.Size = New System.Drawing.Size(350, 15)
        Me.Label815.TabIndex = 614
        Me.Label815.Tag = "592"
        Me.Label815.Text = "Modulazione potenza a gasolio"
        Me.ToolTipPar.SetToolTip(Me.Label815, "02.35")
        '
        'Label18
        '
        Me.Label18.AutoEllipsis = True
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(9, 23)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(350, 15)
        Me.Label18.TabIndex = 559
        Me.Label18.Tag = "138"
        Me.Label18.Text = "TIPO BRUCIATORE"
        Me.ToolTipPar.SetToolTip(Me.Label18, "02.03")
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(9, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(350, 15)
        Me.Label2.TabIndex = 560
        Me.Label2.Tag = "139"
        Me.Label2.Text = "SOFT START"
        Me.ToolTipPar.SetToolTip(Me.Label2, "02.01")
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(9, 67)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(350, 15)
        Me.Label4.TabIndex = 561
        Me.Label4.Tag = "140"
        Me.Label4.Text = "SOGLIA SOFT START (Bar)"
        Me.ToolTipPar.SetToolTip(Me.Label4, "02.02")
        '
        'Label184
        '
        Me.Label184.AutoEllipsis = True
        Me.Label184.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.ForeColor = System.Drawing.Color.Black
        Me.Label184.Location = New System.Drawing.Point(9, 507)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(350, 15)
        Me.Label184.TabIndex = 557
        Me.Label184.Tag = "157"
        Me.Label184.Text = "IMPULSO MINIMO MODULAZIONE 3 pt (sec)"
        Me.ToolTipPar.SetToolTip(Me.Label184, "02.20")
        '
        'Label183
        '
        Me.Label183.AutoEllipsis = True
        Me.Label183.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.ForeColor = System.Drawing.Color.Black
        Me.Label183.Location = New System.Drawing.Point(9, 375)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(350, 15)
        Me.Label183.TabIndex = 555
        Me.Label183.Tag = "151"
        Me.Label183.Text = "PERIODO DI CAMPIONAMENTO (sec)"
        Me.ToolTipPar.SetToolTip(Me.Label183, "02.14")
        '
        'Label20
        '
        Me.Label20.AutoEllipsis = True
        Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(9, 199)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(350, 15)
        Me.Label20.TabIndex = 565
        Me.Label20.Tag = "143"
        Me.Label20.Text = "OFF SECONDO STADIO (Bar)"
        Me.ToolTipPar.SetToolTip(Me.Label20, "02.06")
        '
        'Label30
        '
        Me.Label30.AutoEllipsis = True
        Me.Label30.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(9, 463)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(350, 15)
        Me.Label30.TabIndex = 546
        Me.Label30.Tag = "155"
        Me.Label30.Text = "FATTORE DERIVATIVO PID"
        Me.ToolTipPar.SetToolTip(Me.Label30, "02.18")
        '
        'Label64
        '
        Me.Label64.AutoEllipsis = True
        Me.Label64.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(9, 243)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(350, 15)
        Me.Label64.TabIndex = 569
        Me.Label64.Tag = "145"
        Me.Label64.Text = "OFF TERZO STADIO (Bar)"
        Me.ToolTipPar.SetToolTip(Me.Label64, "02.08")
        '
        'Label31
        '
        Me.Label31.AutoEllipsis = True
        Me.Label31.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(9, 441)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(350, 15)
        Me.Label31.TabIndex = 545
        Me.Label31.Tag = "154"
        Me.Label31.Text = "FATTORE INTEGRALE PID"
        Me.ToolTipPar.SetToolTip(Me.Label31, "02.17")
        '
        'Label32
        '
        Me.Label32.AutoEllipsis = True
        Me.Label32.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(9, 419)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(350, 15)
        Me.Label32.TabIndex = 544
        Me.Label32.Tag = "153"
        Me.Label32.Text = "FATTORE PROPORZIONALE PID"
        Me.ToolTipPar.SetToolTip(Me.Label32, "02.16")
        '
        'Label29
        '
        Me.Label29.AutoEllipsis = True
        Me.Label29.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(9, 485)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(350, 15)
        Me.Label29.TabIndex = 543
        Me.Label29.Tag = "156"
        Me.Label29.Text = "TEMPO CORSA POTENZA DA MIN A MAX (sec)"
        Me.ToolTipPar.SetToolTip(Me.Label29, "02.19")
        '
        'Label21
        '
        Me.Label21.AutoEllipsis = True
        Me.Label21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(9, 265)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(350, 15)
        Me.Label21.TabIndex = 579
        Me.Label21.Tag = "146"
        Me.Label21.Text = "ON TERZO STADIO (Bar)"
        Me.ToolTipPar.SetToolTip(Me.Label21, "02.09")
        '
        'Label25
        '
        Me.Label25.AutoEllipsis = True
        Me.Label25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(9, 309)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(350, 15)
        Me.Label25.TabIndex = 542
        Me.Label25.Tag = "148"
        Me.Label25.Text = "CAMPO MODULAZIONE INFERIORE (Bar)"
        Me.ToolTipPar.SetToolTip(Me.Label25, "02.11")
        '
        'Label26
        '
        Me.Label26.AutoEllipsis = True
        Me.Label26.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(9, 221)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(350, 15)
        Me.Label26.TabIndex = 578
        Me.Label26.Tag = "144"
        Me.Label26.Text = "ON SECONDO STADIO (Bar)"
        Me.ToolTipPar.SetToolTip(Me.Label26, "02.07")
        '
        'Label63
        '
        Me.Label63.AutoEllipsis = True
        Me.Label63.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(9, 177)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(350, 15)
        Me.Label63.TabIndex = 577
        Me.Label63.Tag = "142"
        Me.Label63.Text = "ON PRIMO STADIO (Bar)"
        Me.ToolTipPar.SetToolTip(Me.Label63, "02.05")
        '
        'Label23
        '
        Me.Label23.AutoEllipsis = True
        Me.Label23.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(9, 353)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(350, 15)
        Me.Label23.TabIndex = 540
        Me.Label23.Tag = "150"
        Me.Label23.Text = "TEMPO DI STABILIZZAZIONE (sec)"
        Me.ToolTipPar.SetToolTip(Me.Label23, "02.13")
        '
        'Label98
        '
        Me.Label98.AutoEllipsis = True
        Me.Label98.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Black
        Me.Label98.Location = New System.Drawing.Point(9, 331)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(350, 15)
        Me.Label98.TabIndex = 576
        Me.Label98.Tag = "149"
        Me.Label98.Text = "CAMPO MODULAZIONE SUPERIORE (Bar)"
        Me.ToolTipPar.SetToolTip(Me.Label98, "02.12")
        '
        'NumericUpDownT462
        '
        Me.NumericUpDownT462.AccessibleDescription = ""
        Me.NumericUpDownT462.AccessibleName = ""
        Me.NumericUpDownT462.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT462.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT462.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT462.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT462.ItemsCP = Nothing
        Me.NumericUpDownT462.Livello = 2
        Me.NumericUpDownT462.Location = New System.Drawing.Point(950, 372)
        Me.NumericUpDownT462.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDownT462.myB = 0
        Me.NumericUpDownT462.myDimValue = 2
        Me.NumericUpDownT462.myEnabled = True
        Me.NumericUpDownT462.myOffset = 0
        Me.NumericUpDownT462.myP = 0
        Me.NumericUpDownT462.Name = "NumericUpDownT462"
        Me.NumericUpDownT462.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT462.TabIndex = 977
        Me.NumericUpDownT462.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT462, "02.53")
        '
        'NumericUpDownT461
        '
        Me.NumericUpDownT461.AccessibleDescription = ""
        Me.NumericUpDownT461.AccessibleName = ""
        Me.NumericUpDownT461.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT461.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT461.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT461.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT461.ItemsCP = Nothing
        Me.NumericUpDownT461.Livello = 2
        Me.NumericUpDownT461.Location = New System.Drawing.Point(950, 350)
        Me.NumericUpDownT461.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDownT461.myB = 0
        Me.NumericUpDownT461.myDimValue = 2
        Me.NumericUpDownT461.myEnabled = True
        Me.NumericUpDownT461.myOffset = 0
        Me.NumericUpDownT461.myP = 0
        Me.NumericUpDownT461.Name = "NumericUpDownT461"
        Me.NumericUpDownT461.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT461.TabIndex = 975
        Me.NumericUpDownT461.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT461, "02.52")
        '
        'NumericUpDownT460
        '
        Me.NumericUpDownT460.AccessibleDescription = ""
        Me.NumericUpDownT460.AccessibleName = ""
        Me.NumericUpDownT460.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT460.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT460.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT460.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT460.ItemsCP = Nothing
        Me.NumericUpDownT460.Livello = 2
        Me.NumericUpDownT460.Location = New System.Drawing.Point(950, 328)
        Me.NumericUpDownT460.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDownT460.myB = 0
        Me.NumericUpDownT460.myDimValue = 2
        Me.NumericUpDownT460.myEnabled = True
        Me.NumericUpDownT460.myOffset = 0
        Me.NumericUpDownT460.myP = 0
        Me.NumericUpDownT460.Name = "NumericUpDownT460"
        Me.NumericUpDownT460.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT460.TabIndex = 973
        Me.NumericUpDownT460.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT460, "02.51")
        '
        'NumericUpDownT459
        '
        Me.NumericUpDownT459.AccessibleDescription = ""
        Me.NumericUpDownT459.AccessibleName = ""
        Me.NumericUpDownT459.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT459.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT459.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT459.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT459.ItemsCP = Nothing
        Me.NumericUpDownT459.Livello = 2
        Me.NumericUpDownT459.Location = New System.Drawing.Point(950, 306)
        Me.NumericUpDownT459.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDownT459.myB = 0
        Me.NumericUpDownT459.myDimValue = 2
        Me.NumericUpDownT459.myEnabled = True
        Me.NumericUpDownT459.myOffset = 0
        Me.NumericUpDownT459.myP = 0
        Me.NumericUpDownT459.Name = "NumericUpDownT459"
        Me.NumericUpDownT459.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT459.TabIndex = 971
        Me.NumericUpDownT459.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT459, "02.50")
        '
        'NumericUpDownT458
        '
        Me.NumericUpDownT458.AccessibleDescription = ""
        Me.NumericUpDownT458.AccessibleName = ""
        Me.NumericUpDownT458.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT458.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT458.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT458.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT458.ItemsCP = Nothing
        Me.NumericUpDownT458.Livello = 2
        Me.NumericUpDownT458.Location = New System.Drawing.Point(950, 284)
        Me.NumericUpDownT458.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDownT458.myB = 0
        Me.NumericUpDownT458.myDimValue = 2
        Me.NumericUpDownT458.myEnabled = True
        Me.NumericUpDownT458.myOffset = 0
        Me.NumericUpDownT458.myP = 0
        Me.NumericUpDownT458.Name = "NumericUpDownT458"
        Me.NumericUpDownT458.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT458.TabIndex = 969
        Me.NumericUpDownT458.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT458, "02.49")
        '
        'NumericUpDownT377
        '
        Me.NumericUpDownT377.AccessibleDescription = ""
        Me.NumericUpDownT377.AccessibleName = ""
        Me.NumericUpDownT377.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT377.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT377.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT377.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT377.ItemsCP = Nothing
        Me.NumericUpDownT377.Livello = 2
        Me.NumericUpDownT377.Location = New System.Drawing.Point(385, 108)
        Me.NumericUpDownT377.myB = 0
        Me.NumericUpDownT377.myDimValue = 1
        Me.NumericUpDownT377.myEnabled = True
        Me.NumericUpDownT377.myOffset = 0
        Me.NumericUpDownT377.myP = 0
        Me.NumericUpDownT377.Name = "NumericUpDownT377"
        Me.NumericUpDownT377.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT377.TabIndex = 968
        Me.NumericUpDownT377.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT377, "02.22")
        Me.NumericUpDownT377.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'NumericUpDownT450
        '
        Me.NumericUpDownT450.AccessibleDescription = ""
        Me.NumericUpDownT450.AccessibleName = ""
        Me.NumericUpDownT450.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT450.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT450.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT450.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT450.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT450.ItemsCP = New String() {"0=FLAME", "255=T1-2"}
        Me.NumericUpDownT450.Livello = 2
        Me.NumericUpDownT450.Location = New System.Drawing.Point(950, 196)
        Me.NumericUpDownT450.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT450.myB = 0
        Me.NumericUpDownT450.myDimValue = 1
        Me.NumericUpDownT450.myEnabled = True
        Me.NumericUpDownT450.myOffset = 0
        Me.NumericUpDownT450.myP = 0
        Me.NumericUpDownT450.Name = "NumericUpDownT450"
        Me.NumericUpDownT450.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT450.TabIndex = 965
        Me.NumericUpDownT450.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT450, "02.47")
        '
        'NumericUpDownT449
        '
        Me.NumericUpDownT449.AccessibleDescription = ""
        Me.NumericUpDownT449.AccessibleName = ""
        Me.NumericUpDownT449.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT449.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT449.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT449.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT449.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT449.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT449.Livello = 1
        Me.NumericUpDownT449.Location = New System.Drawing.Point(950, 174)
        Me.NumericUpDownT449.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT449.myB = 0
        Me.NumericUpDownT449.myDimValue = 1
        Me.NumericUpDownT449.myEnabled = True
        Me.NumericUpDownT449.myOffset = 0
        Me.NumericUpDownT449.myP = 0
        Me.NumericUpDownT449.Name = "NumericUpDownT449"
        Me.NumericUpDownT449.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT449.TabIndex = 963
        Me.NumericUpDownT449.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT449, "02.46")
        '
        'LabelT547
        '
        Me.LabelT547.BackColor = System.Drawing.Color.White
        Me.LabelT547.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT547.Livello = 2
        Me.LabelT547.Location = New System.Drawing.Point(950, 63)
        Me.LabelT547.myB = 0
        Me.LabelT547.myComplemento2 = True
        Me.LabelT547.myDimValue = 1
        Me.LabelT547.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT547.myFloatingPoint = False
        Me.LabelT547.myFormat = "0"
        Me.LabelT547.myItemsCP = New String() {"0=GAS", "1=OIL"}
        Me.LabelT547.myOffset = 0
        Me.LabelT547.myP = 0
        Me.LabelT547.myValue = ""
        Me.LabelT547.Name = "LabelT547"
        Me.LabelT547.Size = New System.Drawing.Size(161, 21)
        Me.LabelT547.TabIndex = 626
        Me.LabelT547.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT547, "02.36")
        '
        'NumericUpDownT423
        '
        Me.NumericUpDownT423.AccessibleDescription = ""
        Me.NumericUpDownT423.AccessibleName = ""
        Me.NumericUpDownT423.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT423.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT423.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT423.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT423.ItemsCP = Nothing
        Me.NumericUpDownT423.Livello = 2
    End Sub
End Class
