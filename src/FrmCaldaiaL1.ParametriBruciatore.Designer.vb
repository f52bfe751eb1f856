Partial Class FrmCaldaiaL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'NUD_OFFSET_NTC
        '
        Me.NUD_OFFSET_NTC.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.NUD_OFFSET_NTC.Name = "NUD_OFFSET_NTC"
        Me.NUD_OFFSET_NTC.Size = New System.Drawing.Size(54, 18)
        Me.NUD_OFFSET_NTC.TabIndex = 452
        Me.NUD_OFFSET_NTC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label236
        '
        Me.Label236.AutoEllipsis = True
        Me.Label236.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.Location = New System.Drawing.Point(472, 75)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(119, 11)
        Me.Label236.TabIndex = 451
        Me.Label236.Tag = "78"
        Me.Label236.Text = "OFFSET PT3 (°C)"
        Me.Label236.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label237
        '
        Me.Label237.AutoEllipsis = True
        Me.Label237.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.Location = New System.Drawing.Point(472, 56)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(119, 11)
        Me.Label237.TabIndex = 450
        Me.Label237.Tag = "77"
        Me.Label237.Text = "OFFSET PT2 (°C)"
        Me.Label237.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label238
        '
        Me.Label238.AutoEllipsis = True
        Me.Label238.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.Location = New System.Drawing.Point(472, 18)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(119, 11)
        Me.Label238.TabIndex = 449
        Me.Label238.Tag = "75"
        Me.Label238.Text = "OFFSET NTC (°C)"
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label239
        '
        Me.Label239.AutoEllipsis = True
        Me.Label239.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.Location = New System.Drawing.Point(472, 37)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(119, 11)
        Me.Label239.TabIndex = 448
        Me.Label239.Tag = "76"
        Me.Label239.Text = "OFFSET PT1 (°C)"
        Me.Label239.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DUD40
        '
        Me.DUD40.BackColor = System.Drawing.Color.White
        Me.DUD40.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD40.Items.Add("20")
        Me.DUD40.Items.Add("19")
        Me.DUD40.Items.Add("18")
        Me.DUD40.Items.Add("17")
        Me.DUD40.Items.Add("16")
        Me.DUD40.Items.Add("15")
        Me.DUD40.Items.Add("14")
        Me.DUD40.Items.Add("13")
        Me.DUD40.Items.Add("12")
        Me.DUD40.Items.Add("11")
        Me.DUD40.Items.Add("10")
        Me.DUD40.Items.Add("9")
        Me.DUD40.Items.Add("8")
        Me.DUD40.Items.Add("7")
        Me.DUD40.Items.Add("6")
        Me.DUD40.Items.Add("5")
        Me.DUD40.Items.Add("4")
        Me.DUD40.Items.Add("3")
        Me.DUD40.Items.Add("2")
        Me.DUD40.Items.Add("1")
        Me.DUD40.Items.Add("0")
        Me.DUD40.Items.Add("OFF")
        Me.DUD40.Location = New System.Drawing.Point(189, 71)
        Me.DUD40.Name = "DUD40"
        Me.DUD40.ReadOnly = True
        Me.DUD40.Size = New System.Drawing.Size(54, 18)
        Me.DUD40.TabIndex = 447
        Me.DUD40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUD39
        '
        Me.NUD39.BackColor = System.Drawing.Color.White
        Me.NUD39.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD39.ForeColor = System.Drawing.Color.Black
        Me.NUD39.Location = New System.Drawing.Point(189, 14)
        Me.NUD39.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NUD39.Name = "NUD39"
        Me.NUD39.Size = New System.Drawing.Size(54, 18)
        Me.NUD39.TabIndex = 396
        Me.NUD39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD39.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Label186
        '
        Me.Label186.AutoEllipsis = True
        Me.Label186.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(5, 18)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(182, 11)
        Me.Label186.TabIndex = 395
        Me.Label186.Tag = "67"
        Me.Label186.Text = "TEMP. MAX SET POINT (°C)"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NUD30
        '
        Me.NUD30.BackColor = System.Drawing.Color.White
        Me.NUD30.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD30.ForeColor = System.Drawing.Color.Black
        Me.NUD30.Location = New System.Drawing.Point(417, 71)
        Me.NUD30.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NUD30.Name = "NUD30"
        Me.NUD30.Size = New System.Drawing.Size(54, 18)
        Me.NUD30.TabIndex = 394
        Me.NUD30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD30.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'NUD29
        '
        Me.NUD29.BackColor = System.Drawing.Color.White
        Me.NUD29.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD29.ForeColor = System.Drawing.Color.Black
        Me.NUD29.Location = New System.Drawing.Point(417, 52)
        Me.NUD29.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NUD29.Name = "NUD29"
        Me.NUD29.Size = New System.Drawing.Size(54, 18)
        Me.NUD29.TabIndex = 393
        Me.NUD29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD29.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NUD28
        '
        Me.NUD28.BackColor = System.Drawing.Color.White
        Me.NUD28.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD28.ForeColor = System.Drawing.Color.Black
        Me.NUD28.Location = New System.Drawing.Point(417, 33)
        Me.NUD28.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NUD28.Name = "NUD28"
        Me.NUD28.Size = New System.Drawing.Size(54, 18)
        Me.NUD28.TabIndex = 392
        Me.NUD28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD28.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NUD27
        '
        Me.NUD27.BackColor = System.Drawing.Color.White
        Me.NUD27.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD27.ForeColor = System.Drawing.Color.Black
        Me.NUD27.Location = New System.Drawing.Point(417, 14)
        Me.NUD27.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NUD27.Name = "NUD27"
        Me.NUD27.Size = New System.Drawing.Size(54, 18)
        Me.NUD27.TabIndex = 391
        Me.NUD27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUD25
        '
        Me.NUD25.BackColor = System.Drawing.Color.White
        Me.NUD25.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD25.ForeColor = System.Drawing.Color.Black
        Me.NUD25.Location = New System.Drawing.Point(189, 33)
        Me.NUD25.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.NUD25.Name = "NUD25"
        Me.NUD25.Size = New System.Drawing.Size(54, 18)
        Me.NUD25.TabIndex = 389
        Me.NUD25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUD24
        '
        Me.NUD24.BackColor = System.Drawing.Color.White
        Me.NUD24.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD24.ForeColor = System.Drawing.Color.Black
        Me.NUD24.Location = New System.Drawing.Point(189, 52)
        Me.NUD24.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NUD24.Minimum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.NUD24.Name = "NUD24"
        Me.NUD24.Size = New System.Drawing.Size(54, 18)
        Me.NUD24.TabIndex = 388
        Me.NUD24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD24.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Label35
        '
        Me.Label35.AutoEllipsis = True
        Me.Label35.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(244, 75)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(172, 11)
        Me.Label35.TabIndex = 10
        Me.Label35.Tag = "74"
        Me.Label35.Text = "TEMP. AMB. RIDOTTA (°C)"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.AutoEllipsis = True
        Me.Label36.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(244, 56)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(172, 11)
        Me.Label36.TabIndex = 9
        Me.Label36.Tag = "73"
        Me.Label36.Text = "TEMP. AMB. COMFORT (°C)"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.AutoEllipsis = True
        Me.Label37.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(244, 18)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(172, 11)
        Me.Label37.TabIndex = 8
        Me.Label37.Tag = "71"
        Me.Label37.Text = "TEMP. MIN POMPE (°C)"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.AutoEllipsis = True
        Me.Label38.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(244, 37)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(172, 11)
        Me.Label38.TabIndex = 7
        Me.Label38.Tag = "72"
        Me.Label38.Text = "POSTCIRC. POMPE  (min)"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.AutoEllipsis = True
        Me.Label39.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(5, 37)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(182, 11)
        Me.Label39.TabIndex = 5
        Me.Label39.Tag = "68"
        Me.Label39.Text = "TEMP. MIN CALDAIA (°C)"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.AutoEllipsis = True
        Me.Label40.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(5, 56)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(182, 11)
        Me.Label40.TabIndex = 4
        Me.Label40.Tag = "69"
        Me.Label40.Text = "TEMP. MAX CALDAIA (°C)"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.AutoEllipsis = True
        Me.Label41.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(5, 75)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(182, 11)
        Me.Label41.TabIndex = 6
        Me.Label41.Tag = "70"
        Me.Label41.Text = "TEMP. ANTIGELO CALDAIA (°C)"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.NUD67)
        Me.GroupBox4.Controls.Add(Me.Label74)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.DUD18)
        Me.GroupBox4.Controls.Add(Me.NUD38)
        Me.GroupBox4.Controls.Add(Me.Label184)
        Me.GroupBox4.Controls.Add(Me.NUD54)
        Me.GroupBox4.Controls.Add(Me.Label183)
        Me.GroupBox4.Controls.Add(Me.NUD53)
        Me.GroupBox4.Controls.Add(Me.Label60)
        Me.GroupBox4.Controls.Add(Me.NUD23)
        Me.GroupBox4.Controls.Add(Me.NUD22)
        Me.GroupBox4.Controls.Add(Me.NUD21)
        Me.GroupBox4.Controls.Add(Me.NUD20)
        Me.GroupBox4.Controls.Add(Me.NUD19)
        Me.GroupBox4.Controls.Add(Me.NUD18)
        Me.GroupBox4.Controls.Add(Me.NUD52)
        Me.GroupBox4.Controls.Add(Me.NUD51)
        Me.GroupBox4.Controls.Add(Me.NUD15)
        Me.GroupBox4.Controls.Add(Me.NUD50)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(7, 191)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(310, 306)
        Me.GroupBox4.TabIndex = 328
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Tag = "51"
        Me.GroupBox4.Text = "PARAMETRI BRUCIATORE"
        '
        'NUD67
        '
        Me.NUD67.BackColor = System.Drawing.Color.White
        Me.NUD67.DecimalPlaces = 1
        Me.NUD67.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD67.ForeColor = System.Drawing.Color.Black
        Me.NUD67.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD67.Location = New System.Drawing.Point(245, 283)
        Me.NUD67.Maximum = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.NUD67.Name = "NUD67"
        Me.NUD67.Size = New System.Drawing.Size(55, 18)
        Me.NUD67.TabIndex = 399
        Me.NUD67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label74
        '
        Me.Label74.AutoEllipsis = True
        Me.Label74.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(9, 287)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(230, 11)
        Me.Label74.TabIndex = 398
        Me.Label74.Tag = "249"
        Me.Label74.Text = "TENSIONE MINIMA DI START (V)"
        '
        'Label18
        '
        Me.Label18.AutoEllipsis = True
        Me.Label18.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(9, 21)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(118, 11)
        Me.Label18.TabIndex = 397
        Me.Label18.Tag = "52"
        Me.Label18.Text = "TIPO BRUCIATORE"
        '
        'DUD18
        '
        Me.DUD18.BackColor = System.Drawing.Color.White
        Me.DUD18.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD18.Items.Add("MONOSTADIO")
        Me.DUD18.Items.Add("BISTADIO")
        Me.DUD18.Items.Add("BISTADIO PROGRESSIVO")
        Me.DUD18.Items.Add("TRISTADIO")
        Me.DUD18.Items.Add("MODULANTE A 3 PUNTI")
        Me.DUD18.Items.Add("MODULANTE 0-10 V")
        Me.DUD18.Items.Add("DUAL FUEL A 3 PUNTI")
        Me.DUD18.Items.Add("DUAL FUEL 0-10 V")
        Me.DUD18.Items.Add("SET TEMPERATURA 0-10 V")
        Me.DUD18.Location = New System.Drawing.Point(133, 17)
        Me.DUD18.Name = "DUD18"
        Me.DUD18.ReadOnly = True
        Me.DUD18.Size = New System.Drawing.Size(167, 18)
        Me.DUD18.TabIndex = 393
        Me.DUD18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUD38
        '
        Me.NUD38.BackColor = System.Drawing.Color.White
        Me.NUD38.DecimalPlaces = 1
        Me.NUD38.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD38.ForeColor = System.Drawing.Color.Black
        Me.NUD38.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD38.Location = New System.Drawing.Point(245, 264)
        Me.NUD38.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUD38.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD38.Name = "NUD38"
        Me.NUD38.Size = New System.Drawing.Size(55, 18)
        Me.NUD38.TabIndex = 396
        Me.NUD38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD38.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label184
        '
        Me.Label184.AutoEllipsis = True
        Me.Label184.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.Location = New System.Drawing.Point(9, 249)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(230, 11)
        Me.Label184.TabIndex = 395
        Me.Label184.Tag = "64"
        Me.Label184.Text = "IMPULSO MINIMO 3 pt (sec)"
        '
        'NUD54
        '
        Me.NUD54.BackColor = System.Drawing.Color.White
        Me.NUD54.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD54.ForeColor = System.Drawing.Color.Black
        Me.NUD54.Location = New System.Drawing.Point(245, 150)
        Me.NUD54.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NUD54.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD54.Name = "NUD54"
        Me.NUD54.Size = New System.Drawing.Size(55, 18)
        Me.NUD54.TabIndex = 394
        Me.NUD54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD54.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label183
        '
        Me.Label183.AutoEllipsis = True
        Me.Label183.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.Location = New System.Drawing.Point(9, 154)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(230, 11)
        Me.Label183.TabIndex = 393
        Me.Label183.Tag = "59"
        Me.Label183.Text = "PERIODO DI CAMPIONAMENTO (sec)"
        '
        'NUD53
        '
        Me.NUD53.BackColor = System.Drawing.Color.White
        Me.NUD53.DecimalPlaces = 1
        Me.NUD53.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD53.ForeColor = System.Drawing.Color.Black
        Me.NUD53.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD53.Location = New System.Drawing.Point(245, 93)
        Me.NUD53.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NUD53.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NUD53.Name = "NUD53"
        Me.NUD53.Size = New System.Drawing.Size(55, 18)
        Me.NUD53.TabIndex = 392
        Me.NUD53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD53.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label60
        '
        Me.Label60.AutoEllipsis = True
        Me.Label60.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(9, 97)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(230, 11)
        Me.Label60.TabIndex = 391
        Me.Label60.Tag = "56"
        Me.Label60.Text = "ISTERESI MODULAZIONE SUP. (K)"
        '
        'NUD23
        '
        Me.NUD23.BackColor = System.Drawing.Color.White
        Me.NUD23.DecimalPlaces = 1
        Me.NUD23.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD23.ForeColor = System.Drawing.Color.Black
        Me.NUD23.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD23.Location = New System.Drawing.Point(245, 226)
        Me.NUD23.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NUD23.Name = "NUD23"
        Me.NUD23.Size = New System.Drawing.Size(55, 18)
        Me.NUD23.TabIndex = 390
        Me.NUD23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD23.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NUD22
        '
        Me.NUD22.BackColor = System.Drawing.Color.White
        Me.NUD22.DecimalPlaces = 1
        Me.NUD22.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD22.ForeColor = System.Drawing.Color.Black
        Me.NUD22.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD22.Location = New System.Drawing.Point(245, 207)
        Me.NUD22.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NUD22.Name = "NUD22"
        Me.NUD22.Size = New System.Drawing.Size(55, 18)
        Me.NUD22.TabIndex = 389
        Me.NUD22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD22.Value = New Decimal(New Integer() {25, 0, 0, 65536})
        '
        'NUD21
        '
        Me.NUD21.BackColor = System.Drawing.Color.White
        Me.NUD21.DecimalPlaces = 1
        Me.NUD21.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD21.ForeColor = System.Drawing.Color.Black
        Me.NUD21.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD21.Location = New System.Drawing.Point(245, 188)
        Me.NUD21.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NUD21.Name = "NUD21"
        Me.NUD21.Size = New System.Drawing.Size(55, 18)
        Me.NUD21.TabIndex = 388
        Me.NUD21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD21.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NUD20
        '
        Me.NUD20.BackColor = System.Drawing.Color.White
        Me.NUD20.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD20.ForeColor = System.Drawing.Color.Black
        Me.NUD20.Location = New System.Drawing.Point(245, 169)
        Me.NUD20.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NUD20.Name = "NUD20"
        Me.NUD20.Size = New System.Drawing.Size(55, 18)
        Me.NUD20.TabIndex = 387
        Me.NUD20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD20.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'NUD19
        '
        Me.NUD19.BackColor = System.Drawing.Color.White
        Me.NUD19.DecimalPlaces = 1
        Me.NUD19.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD19.ForeColor = System.Drawing.Color.Black
        Me.NUD19.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD19.Location = New System.Drawing.Point(245, 112)
        Me.NUD19.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NUD19.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NUD19.Name = "NUD19"
        Me.NUD19.Size = New System.Drawing.Size(55, 18)
        Me.NUD19.TabIndex = 386
        Me.NUD19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD19.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'NUD18
        '
        Me.NUD18.BackColor = System.Drawing.Color.White
        Me.NUD18.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD18.ForeColor = System.Drawing.Color.Black
        Me.NUD18.Location = New System.Drawing.Point(245, 131)
        Me.NUD18.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NUD18.Name = "NUD18"
        Me.NUD18.Size = New System.Drawing.Size(55, 18)
        Me.NUD18.TabIndex = 385
        Me.NUD18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD18.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'NUD52
        '
        Me.NUD52.BackColor = System.Drawing.Color.White
        Me.NUD52.DecimalPlaces = 1
        Me.NUD52.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD52.ForeColor = System.Drawing.Color.Black
        Me.NUD52.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD52.Location = New System.Drawing.Point(245, 74)
        Me.NUD52.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.NUD52.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NUD52.Name = "NUD52"
        Me.NUD52.Size = New System.Drawing.Size(55, 18)
        Me.NUD52.TabIndex = 384
        Me.NUD52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD52.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NUD51
        '
        Me.NUD51.BackColor = System.Drawing.Color.White
        Me.NUD51.DecimalPlaces = 1
        Me.NUD51.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD51.ForeColor = System.Drawing.Color.Black
        Me.NUD51.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD51.Location = New System.Drawing.Point(245, 55)
        Me.NUD51.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NUD51.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NUD51.Name = "NUD51"
        Me.NUD51.Size = New System.Drawing.Size(55, 18)
        Me.NUD51.TabIndex = 383
        Me.NUD51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD51.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NUD15
        '
        Me.NUD15.BackColor = System.Drawing.Color.White
        Me.NUD15.DecimalPlaces = 1
        Me.NUD15.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD15.ForeColor = System.Drawing.Color.Black
        Me.NUD15.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD15.Location = New System.Drawing.Point(245, 245)
        Me.NUD15.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NUD15.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD15.Name = "NUD15"
        Me.NUD15.Size = New System.Drawing.Size(55, 18)
        Me.NUD15.TabIndex = 382
        Me.NUD15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD15.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'NUD50
        '
        Me.NUD50.BackColor = System.Drawing.Color.White
        Me.NUD50.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD50.ForeColor = System.Drawing.Color.Black
        Me.NUD50.Location = New System.Drawing.Point(245, 36)
        Me.NUD50.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUD50.Name = "NUD50"
        Me.NUD50.Size = New System.Drawing.Size(55, 18)
        Me.NUD50.TabIndex = 381
        Me.NUD50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD50.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'Label30
        '
        Me.Label30.AutoEllipsis = True
        Me.Label30.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(9, 230)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(230, 11)
        Me.Label30.TabIndex = 18
        Me.Label30.Tag = "63"
        Me.Label30.Text = "FATTORE DERIVATIVO PID"
        '
        'Label31
        '
        Me.Label31.AutoEllipsis = True
        Me.Label31.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(9, 211)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(230, 11)
        Me.Label31.TabIndex = 17
        Me.Label31.Tag = "62"
        Me.Label31.Text = "FATTORE INTEGRALE PID"
        '
        'Label32
        '
        Me.Label32.AutoEllipsis = True
        Me.Label32.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(9, 192)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(230, 11)
        Me.Label32.TabIndex = 16
        Me.Label32.Tag = "61"
        Me.Label32.Text = "FATTORE PROPORZIONALE PID"
        '
        'Label29
        '
        Me.Label29.AutoEllipsis = True
        Me.Label29.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(9, 173)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(230, 11)
        Me.Label29.TabIndex = 15
        Me.Label29.Tag = "60"
        Me.Label29.Text = "TEMPO DA MIN A MAX POTENZA (sec)"
        '
        'Label28
        '
        Me.Label28.AutoEllipsis = True
        Me.Label28.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(9, 116)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(230, 11)
        Me.Label28.TabIndex = 14
        Me.Label28.Tag = "57"
        Me.Label28.Text = "ISTERESI MODULAZIONE INF. (K)"
        '
        'Label27
        '
        Me.Label27.AutoEllipsis = True
        Me.Label27.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(9, 135)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(230, 11)
        Me.Label27.TabIndex = 13
        Me.Label27.Tag = "58"
        Me.Label27.Text = "TEMPO DI STABILIZZAZIONE (sec)"
        '
        'Label26
        '
        Me.Label26.AutoEllipsis = True
        Me.Label26.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(9, 78)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(230, 11)
        Me.Label26.TabIndex = 12
        Me.Label26.Tag = "55"
        Me.Label26.Text = "CAMPO MODULAZIONE INF. (K)"
        '
        'Label25
        '
        Me.Label25.AutoEllipsis = True
        Me.Label25.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(9, 59)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(230, 11)
        Me.Label25.TabIndex = 11
        Me.Label25.Tag = "54"
        Me.Label25.Text = "CAMPO MODULAZIONE SUP. (K)"
        '
        'Label24
        '
        Me.Label24.AutoEllipsis = True
        Me.Label24.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(9, 268)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(230, 11)
        Me.Label24.TabIndex = 10
        Me.Label24.Tag = "65"
        Me.Label24.Text = "DIFFERENZIALE DI ACCENSIONE (K)"
        '
        'Label23
        '
        Me.Label23.AutoEllipsis = True
        Me.Label23.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(9, 40)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(230, 11)
        Me.Label23.TabIndex = 9
        Me.Label23.Tag = "53"
        Me.Label23.Text = "TEMPO MINIMO ON (min)"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox2.Controls.Add(Me.NUD11)
        Me.GroupBox2.Controls.Add(Me.Label72)
        Me.GroupBox2.Controls.Add(Me.GroupBox21)
        Me.GroupBox2.Controls.Add(Me.NUD10)
        Me.GroupBox2.Controls.Add(Me.Label70)
        Me.GroupBox2.Controls.Add(Me.DUD15)
        Me.GroupBox2.Controls.Add(Me.Label71)
        Me.GroupBox2.Controls.Add(Me.DUD_P1)
        Me.GroupBox2.Controls.Add(Me.DUD_P3)
        Me.GroupBox2.Controls.Add(Me.DUD_P2)
        Me.GroupBox2.Controls.Add(Me.DUD_P4)
        Me.GroupBox2.Controls.Add(Me.DUD_P5)
        Me.GroupBox2.Controls.Add(Me.Label76)
        Me.GroupBox2.Controls.Add(Me.NUD14)
        Me.GroupBox2.Controls.Add(Me.DUD16)
        Me.GroupBox2.Controls.Add(Me.Label185)
        Me.GroupBox2.Controls.Add(Me.DUD12)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.DUD13)
        Me.GroupBox2.Controls.Add(Me.DUD9)
        Me.GroupBox2.Controls.Add(Me.DUD7)
        Me.GroupBox2.Controls.Add(Me.Label80)
        Me.GroupBox2.Controls.Add(Me.Label86)
        Me.GroupBox2.Controls.Add(Me.Label67)
        Me.GroupBox2.Controls.Add(Me.Label68)
        Me.GroupBox2.Controls.Add(Me.Label81)
        Me.GroupBox2.Controls.Add(Me.Label85)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.NUD8)
        Me.GroupBox2.Controls.Add(Me.Label69)
        Me.GroupBox2.Controls.Add(Me.Label59)
        Me.GroupBox2.Controls.Add(Me.Label58)
        Me.GroupBox2.Controls.Add(Me.NUD6)
        Me.GroupBox2.Controls.Add(Me.Label57)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(323, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(341, 263)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Tag = "79"
        Me.GroupBox2.Text = "TIPO FUNZIONAMENTO"
        '
        'NUD11
        '
        Me.NUD11.BackColor = System.Drawing.Color.White
        Me.NUD11.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD11.ForeColor = System.Drawing.Color.Black
        Me.NUD11.Location = New System.Drawing.Point(191, 167)
        Me.NUD11.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NUD11.Name = "NUD11"
        Me.NUD11.Size = New System.Drawing.Size(65, 18)
        Me.NUD11.TabIndex = 466
        Me.NUD11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label72
        '
        Me.Label72.AutoEllipsis = True
        Me.Label72.BackColor = System.Drawing.Color.Lavender
        Me.Label72.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(191, 157)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(71, 11)
        Me.Label72.TabIndex = 464
        Me.Label72.Tag = "95"
        Me.Label72.Text = "TEMP. RIDOTTA"
        Me.Label72.UseCompatibleTextRendering = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.TB2)
        Me.GroupBox21.Controls.Add(Me.NUD17)
        Me.GroupBox21.Controls.Add(Me.Label88)
        Me.GroupBox21.Controls.Add(Me.NUD16)
        Me.GroupBox21.Controls.Add(Me.Label87)
        Me.GroupBox21.Controls.Add(Me.Label17)
        Me.GroupBox21.Controls.Add(Me.TB3)
        Me.GroupBox21.Controls.Add(Me.Label10)
        Me.GroupBox21.Controls.Add(Me.Label16)
        Me.GroupBox21.Location = New System.Drawing.Point(5, 185)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(331, 73)
        Me.GroupBox21.TabIndex = 463
        Me.GroupBox21.TabStop = False
        '
        'TB2
        '
        Me.TB2.BackColor = System.Drawing.Color.Lavender
        Me.TB2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB2.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.TB2.Location = New System.Drawing.Point(6, 20)
        Me.TB2.MaxLength = 15
        Me.TB2.Name = "TB2"
        Me.TB2.Size = New System.Drawing.Size(154, 18)
        Me.TB2.TabIndex = 442
        Me.TB2.Text = "0-10 Volt"
        '
        'NUD17
        '
        Me.NUD17.BackColor = System.Drawing.Color.White
        Me.NUD17.DecimalPlaces = 1
        Me.NUD17.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD17.ForeColor = System.Drawing.Color.Black
        Me.NUD17.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD17.Location = New System.Drawing.Point(260, 50)
        Me.NUD17.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NUD17.Minimum = New Decimal(New Integer() {200, 0, 0, -2147483648})
        Me.NUD17.Name = "NUD17"
        Me.NUD17.Size = New System.Drawing.Size(65, 18)
        Me.NUD17.TabIndex = 427
        Me.NUD17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    End Sub

End Class
