Partial Class FrmCaldaiaL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.NUD17.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Label88.AutoEllipsis = True
        Me.Label88.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Black
        Me.Label88.Location = New System.Drawing.Point(260, 40)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(63, 11)
        Me.Label88.TabIndex = 426
        Me.Label88.Text = "10 VOLT"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label88.UseCompatibleTextRendering = True
        '
        'NUD16
        '
        Me.NUD16.BackColor = System.Drawing.Color.White
        Me.NUD16.DecimalPlaces = 1
        Me.NUD16.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD16.ForeColor = System.Drawing.Color.Black
        Me.NUD16.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD16.Location = New System.Drawing.Point(186, 50)
        Me.NUD16.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NUD16.Minimum = New Decimal(New Integer() {200, 0, 0, -2147483648})
        Me.NUD16.Name = "NUD16"
        Me.NUD16.Size = New System.Drawing.Size(65, 18)
        Me.NUD16.TabIndex = 425
        Me.NUD16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label87
        '
        Me.Label87.AutoEllipsis = True
        Me.Label87.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Location = New System.Drawing.Point(186, 40)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(63, 11)
        Me.Label87.TabIndex = 424
        Me.Label87.Text = "0 VOLT"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label87.UseCompatibleTextRendering = True
        '
        'Label17
        '
        Me.Label17.AutoEllipsis = True
        Me.Label17.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(9, 52)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(143, 11)
        Me.Label17.TabIndex = 12
        Me.Label17.Tag = "87"
        Me.Label17.Text = "VALORE"
        '
        'TB3
        '
        Me.TB3.BackColor = System.Drawing.Color.Lavender
        Me.TB3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB3.Location = New System.Drawing.Point(171, 20)
        Me.TB3.MaxLength = 8
        Me.TB3.Name = "TB3"
        Me.TB3.Size = New System.Drawing.Size(154, 18)
        Me.TB3.TabIndex = 443
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(174, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(145, 11)
        Me.Label10.TabIndex = 11
        Me.Label10.Tag = "86"
        Me.Label10.Text = "UNITA' DI MISURA"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label10.UseCompatibleTextRendering = True
        '
        'Label16
        '
        Me.Label16.AutoEllipsis = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(4, 10)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(149, 11)
        Me.Label16.TabIndex = 10
        Me.Label16.Tag = "85"
        Me.Label16.Text = "NOME INPUT 0-10 V"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label16.UseCompatibleTextRendering = True
        '
        'NUD10
        '
        Me.NUD10.BackColor = System.Drawing.Color.White
        Me.NUD10.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD10.ForeColor = System.Drawing.Color.Black
        Me.NUD10.Location = New System.Drawing.Point(117, 167)
        Me.NUD10.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NUD10.Name = "NUD10"
        Me.NUD10.Size = New System.Drawing.Size(65, 18)
        Me.NUD10.TabIndex = 398
        Me.NUD10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label70
        '
        Me.Label70.AutoEllipsis = True
        Me.Label70.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(7, 172)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(103, 11)
        Me.Label70.TabIndex = 395
        Me.Label70.Tag = "88"
        Me.Label70.Text = "PROG. ORARIO"
        '
        'DUD15
        '
        Me.DUD15.BackColor = System.Drawing.Color.White
        Me.DUD15.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD15.Items.Add("OFF")
        Me.DUD15.Items.Add("ON")
        Me.DUD15.Location = New System.Drawing.Point(117, 117)
        Me.DUD15.Name = "DUD15"
        Me.DUD15.ReadOnly = True
        Me.DUD15.Size = New System.Drawing.Size(65, 18)
        Me.DUD15.TabIndex = 456
        Me.DUD15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label71
        '
        Me.Label71.AutoEllipsis = True
        Me.Label71.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(112, 157)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(74, 11)
        Me.Label71.TabIndex = 397
        Me.Label71.Tag = "94"
        Me.Label71.Text = "TEMP. COMFORT"
        Me.Label71.UseCompatibleTextRendering = True
        '
        'DUD_P1
        '
        Me.DUD_P1.BackColor = System.Drawing.Color.White
        Me.DUD_P1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_P1.Items.Add("OFF")
        Me.DUD_P1.Items.Add("1")
        Me.DUD_P1.Items.Add("2")
        Me.DUD_P1.Items.Add("3")
        Me.DUD_P1.Location = New System.Drawing.Point(265, 25)
        Me.DUD_P1.Name = "DUD_P1"
        Me.DUD_P1.ReadOnly = True
        Me.DUD_P1.Size = New System.Drawing.Size(65, 18)
        Me.DUD_P1.TabIndex = 455
        Me.DUD_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DUD_P3
        '
        Me.DUD_P3.BackColor = System.Drawing.Color.White
        Me.DUD_P3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_P3.Items.Add("OFF")
        Me.DUD_P3.Items.Add("1")
        Me.DUD_P3.Items.Add("2")
        Me.DUD_P3.Items.Add("3")
        Me.DUD_P3.Location = New System.Drawing.Point(265, 167)
        Me.DUD_P3.Name = "DUD_P3"
        Me.DUD_P3.ReadOnly = True
        Me.DUD_P3.Size = New System.Drawing.Size(65, 18)
        Me.DUD_P3.TabIndex = 453
        Me.DUD_P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DUD_P2
        '
        Me.DUD_P2.BackColor = System.Drawing.Color.White
        Me.DUD_P2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_P2.Items.Add("OFF")
        Me.DUD_P2.Items.Add("1")
        Me.DUD_P2.Items.Add("2")
        Me.DUD_P2.Items.Add("3")
        Me.DUD_P2.Location = New System.Drawing.Point(265, 55)
        Me.DUD_P2.Name = "DUD_P2"
        Me.DUD_P2.ReadOnly = True
        Me.DUD_P2.Size = New System.Drawing.Size(65, 18)
        Me.DUD_P2.TabIndex = 454
        Me.DUD_P2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DUD_P4
        '
        Me.DUD_P4.BackColor = System.Drawing.Color.White
        Me.DUD_P4.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_P4.Items.Add("OFF")
        Me.DUD_P4.Items.Add("1")
        Me.DUD_P4.Items.Add("2")
        Me.DUD_P4.Items.Add("3")
        Me.DUD_P4.Location = New System.Drawing.Point(265, 86)
        Me.DUD_P4.Name = "DUD_P4"
        Me.DUD_P4.ReadOnly = True
        Me.DUD_P4.Size = New System.Drawing.Size(65, 18)
        Me.DUD_P4.TabIndex = 452
        Me.DUD_P4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DUD_P5
        '
        Me.DUD_P5.BackColor = System.Drawing.Color.White
        Me.DUD_P5.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_P5.Items.Add("OFF")
        Me.DUD_P5.Items.Add("1")
        Me.DUD_P5.Items.Add("2")
        Me.DUD_P5.Items.Add("3")
        Me.DUD_P5.Location = New System.Drawing.Point(265, 117)
        Me.DUD_P5.Name = "DUD_P5"
        Me.DUD_P5.ReadOnly = True
        Me.DUD_P5.Size = New System.Drawing.Size(65, 18)
        Me.DUD_P5.TabIndex = 451
        Me.DUD_P5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label76
        '
        Me.Label76.AutoEllipsis = True
        Me.Label76.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(265, 157)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(70, 11)
        Me.Label76.TabIndex = 401
        Me.Label76.Tag = "91"
        Me.Label76.Text = "PROG. ORARIO"
        Me.Label76.UseCompatibleTextRendering = True
        '
        'NUD14
        '
        Me.NUD14.BackColor = System.Drawing.Color.White
        Me.NUD14.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD14.ForeColor = System.Drawing.Color.Black
        Me.NUD14.Location = New System.Drawing.Point(191, 136)
        Me.NUD14.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NUD14.Name = "NUD14"
        Me.NUD14.Size = New System.Drawing.Size(65, 18)
        Me.NUD14.TabIndex = 450
        Me.NUD14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DUD16
        '
        Me.DUD16.BackColor = System.Drawing.Color.White
        Me.DUD16.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD16.Items.Add("OFF")
        Me.DUD16.Items.Add("NTC")
        Me.DUD16.Items.Add("PT2")
        Me.DUD16.Items.Add("PT3")
        Me.DUD16.Location = New System.Drawing.Point(191, 117)
        Me.DUD16.Name = "DUD16"
        Me.DUD16.ReadOnly = True
        Me.DUD16.Size = New System.Drawing.Size(65, 18)
        Me.DUD16.TabIndex = 449
        Me.DUD16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label185
        '
        Me.Label185.AutoEllipsis = True
        Me.Label185.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.Location = New System.Drawing.Point(7, 140)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(168, 11)
        Me.Label185.TabIndex = 448
        Me.Label185.Tag = "84"
        Me.Label185.Text = "TEMP. A 10 V  (°C)"
        '
        'DUD12
        '
        Me.DUD12.BackColor = System.Drawing.Color.White
        Me.DUD12.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD12.Items.Add("30")
        Me.DUD12.Items.Add("29")
        Me.DUD12.Items.Add("28")
        Me.DUD12.Items.Add("27")
        Me.DUD12.Items.Add("26")
        Me.DUD12.Items.Add("25")
        Me.DUD12.Items.Add("24")
        Me.DUD12.Items.Add("23")
        Me.DUD12.Items.Add("22")
        Me.DUD12.Items.Add("21")
        Me.DUD12.Items.Add("20")
        Me.DUD12.Items.Add("19")
        Me.DUD12.Items.Add("18")
        Me.DUD12.Items.Add("17")
        Me.DUD12.Items.Add("16")
        Me.DUD12.Items.Add("15")
        Me.DUD12.Items.Add("14")
        Me.DUD12.Items.Add("13")
        Me.DUD12.Items.Add("12")
        Me.DUD12.Items.Add("11")
        Me.DUD12.Items.Add("10")
        Me.DUD12.Items.Add("9")
        Me.DUD12.Items.Add("8")
        Me.DUD12.Items.Add("7")
        Me.DUD12.Items.Add("6")
        Me.DUD12.Items.Add("5")
        Me.DUD12.Items.Add("4")
        Me.DUD12.Items.Add("3")
        Me.DUD12.Items.Add("2")
        Me.DUD12.Items.Add("1")
        Me.DUD12.Items.Add("0")
        Me.DUD12.Items.Add("OFF")
        Me.DUD12.Location = New System.Drawing.Point(191, 86)
        Me.DUD12.Name = "DUD12"
        Me.DUD12.ReadOnly = True
        Me.DUD12.Size = New System.Drawing.Size(65, 18)
        Me.DUD12.TabIndex = 447
        Me.DUD12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoEllipsis = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(7, 121)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(104, 11)
        Me.Label15.TabIndex = 9
        Me.Label15.Tag = "83"
        Me.Label15.Text = "INPUT 0-10 V"
        '
        'DUD13
        '
        Me.DUD13.BackColor = System.Drawing.Color.White
        Me.DUD13.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD13.Items.Add("OFF")
        Me.DUD13.Items.Add("NTC")
        Me.DUD13.Items.Add("PT2")
        Me.DUD13.Items.Add("PT3")
        Me.DUD13.Items.Add("0-10V")
        Me.DUD13.Location = New System.Drawing.Point(117, 86)
        Me.DUD13.Name = "DUD13"
        Me.DUD13.ReadOnly = True
        Me.DUD13.Size = New System.Drawing.Size(65, 18)
        Me.DUD13.TabIndex = 445
        Me.DUD13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DUD9
        '
        Me.DUD9.BackColor = System.Drawing.Color.White
        Me.DUD9.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD9.Items.Add("OFF")
        Me.DUD9.Items.Add("NTC")
        Me.DUD9.Items.Add("PT2")
        Me.DUD9.Items.Add("PT3")
        Me.DUD9.Items.Add("0-10V")
        Me.DUD9.Location = New System.Drawing.Point(117, 55)
        Me.DUD9.Name = "DUD9"
        Me.DUD9.ReadOnly = True
        Me.DUD9.Size = New System.Drawing.Size(65, 18)
        Me.DUD9.TabIndex = 444
        Me.DUD9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DUD7
        '
        Me.DUD7.BackColor = System.Drawing.Color.White
        Me.DUD7.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD7.Items.Add("OFF")
        Me.DUD7.Items.Add("NTC")
        Me.DUD7.Items.Add("PT2")
        Me.DUD7.Items.Add("PT3")
        Me.DUD7.Items.Add("0-10V")
        Me.DUD7.Location = New System.Drawing.Point(117, 25)
        Me.DUD7.Name = "DUD7"
        Me.DUD7.ReadOnly = True
        Me.DUD7.Size = New System.Drawing.Size(65, 18)
        Me.DUD7.TabIndex = 393
        Me.DUD7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label80
        '
        Me.Label80.AutoEllipsis = True
        Me.Label80.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(265, 76)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(73, 11)
        Me.Label80.TabIndex = 434
        Me.Label80.Tag = "91"
        Me.Label80.Text = "PROG. ORARIO"
        Me.Label80.UseCompatibleTextRendering = True
        '
        'Label86
        '
        Me.Label86.AutoEllipsis = True
        Me.Label86.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.Location = New System.Drawing.Point(191, 107)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(67, 11)
        Me.Label86.TabIndex = 420
        Me.Label86.Tag = "92"
        Me.Label86.Text = "CONS. EST. "
        Me.Label86.UseCompatibleTextRendering = True
        '
        'Label67
        '
        Me.Label67.AutoEllipsis = True
        Me.Label67.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(117, 45)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(65, 11)
        Me.Label67.TabIndex = 429
        Me.Label67.Tag = "89"
        Me.Label67.Text = "INGRESSO"
        Me.Label67.UseCompatibleTextRendering = True
        '
        'Label68
        '
        Me.Label68.AutoEllipsis = True
        Me.Label68.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(265, 45)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(73, 11)
        Me.Label68.TabIndex = 428
        Me.Label68.Tag = "91"
        Me.Label68.Text = "PROG. ORARIO"
        Me.Label68.UseCompatibleTextRendering = True
        '
        'Label81
        '
        Me.Label81.AutoEllipsis = True
        Me.Label81.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(117, 76)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(66, 11)
        Me.Label81.TabIndex = 413
        Me.Label81.Tag = "92"
        Me.Label81.Text = "CONS. EST. "
        Me.Label81.UseCompatibleTextRendering = True
        '
        'Label85
        '
        Me.Label85.AutoEllipsis = True
        Me.Label85.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(265, 107)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(73, 11)
        Me.Label85.TabIndex = 438
        Me.Label85.Tag = "91"
        Me.Label85.Text = "PROG. ORARIO"
        Me.Label85.UseCompatibleTextRendering = True
        '
        'Label12
        '
        Me.Label12.AutoEllipsis = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(191, 76)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(67, 11)
        Me.Label12.TabIndex = 406
        Me.Label12.Tag = "93"
        Me.Label12.Text = "CURVA"
        Me.Label12.UseCompatibleTextRendering = True
        '
        'NUD8
        '
        Me.NUD8.BackColor = System.Drawing.Color.White
        Me.NUD8.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD8.ForeColor = System.Drawing.Color.Black
        Me.NUD8.Location = New System.Drawing.Point(191, 55)
        Me.NUD8.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NUD8.Name = "NUD8"
        Me.NUD8.Size = New System.Drawing.Size(65, 18)
        Me.NUD8.TabIndex = 388
        Me.NUD8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label69
        '
        Me.Label69.AutoEllipsis = True
        Me.Label69.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(191, 45)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(67, 11)
        Me.Label69.TabIndex = 387
        Me.Label69.Tag = "90"
        Me.Label69.Text = "TEMP. (°C)"
        Me.Label69.UseCompatibleTextRendering = True
        '
        'Label59
        '
        Me.Label59.AutoEllipsis = True
        Me.Label59.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(117, 15)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(65, 11)
        Me.Label59.TabIndex = 381
        Me.Label59.Tag = "89"
        Me.Label59.Text = "INGRESSO"
        Me.Label59.UseCompatibleTextRendering = True
        '
        'Label58
        '
        Me.Label58.AutoEllipsis = True
        Me.Label58.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(265, 15)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(73, 11)
        Me.Label58.TabIndex = 380
        Me.Label58.Tag = "91"
        Me.Label58.Text = "PROG. ORARIO"
        Me.Label58.UseCompatibleTextRendering = True
        '
        'NUD6
        '
        Me.NUD6.BackColor = System.Drawing.Color.White
        Me.NUD6.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD6.ForeColor = System.Drawing.Color.Black
        Me.NUD6.Location = New System.Drawing.Point(191, 25)
        Me.NUD6.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NUD6.Name = "NUD6"
        Me.NUD6.Size = New System.Drawing.Size(65, 18)
        Me.NUD6.TabIndex = 379
        Me.NUD6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label57
        '
        Me.Label57.AutoEllipsis = True
        Me.Label57.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(191, 15)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(67, 11)
        Me.Label57.TabIndex = 362
        Me.Label57.Tag = "90"
        Me.Label57.Text = "TEMP. (°C)"
        Me.Label57.UseCompatibleTextRendering = True
        '
        'Label13
        '
        Me.Label13.AutoEllipsis = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(7, 90)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(103, 11)
        Me.Label13.TabIndex = 7
        Me.Label13.Tag = "82"
        Me.Label13.Text = "CLIMATICO"
        '
        'Label9
        '
        Me.Label9.AutoEllipsis = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(7, 59)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(103, 11)
        Me.Label9.TabIndex = 5
        Me.Label9.Tag = "81"
        Me.Label9.Text = "PUNTO FISSO F2"
        '
        'Label11
        '
        Me.Label11.AutoEllipsis = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(7, 29)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(103, 11)
        Me.Label11.TabIndex = 4
        Me.Label11.Tag = "80"
        Me.Label11.Text = "PUNTO FISSO F1"
        '
        'TP7
        '
        Me.TP7.AutoScroll = True
        Me.TP7.BackColor = System.Drawing.Color.Lavender
        Me.TP7.Controls.Add(Me.GB_CA)
        Me.TP7.Controls.Add(Me.Panel5)
        Me.TP7.Location = New System.Drawing.Point(4, 22)
        Me.TP7.Name = "TP7"
        Me.TP7.Size = New System.Drawing.Size(1154, 617)
        Me.TP7.TabIndex = 8
        Me.TP7.Tag = "157"
        Me.TP7.Text = "CONFIGURAZIONE ALLARMI"
        '
        'GB_CA
        '
        Me.GB_CA.Controls.Add(Me.StatusStrip5)
        Me.GB_CA.Controls.Add(Me.GroupBox22)
        Me.GB_CA.Controls.Add(Me.Label254)
        Me.GB_CA.Controls.Add(Me.DUD_SondaFumiSoglia)
        Me.GB_CA.Controls.Add(Me.Label281)
        Me.GB_CA.Controls.Add(Me.Label263)
        Me.GB_CA.Controls.Add(Me.DUD_CR_LI)
        Me.GB_CA.Controls.Add(Me.Label261)
        Me.GB_CA.Controls.Add(Me.CB_A_P1_5)
        Me.GB_CA.Controls.Add(Me.Panel7)
        Me.GB_CA.Controls.Add(Me.CB_A_P2_5)
        Me.GB_CA.Controls.Add(Me.Label79)
        Me.GB_CA.Controls.Add(Me.CB_A_P3_5)
        Me.GB_CA.Controls.Add(Me.ListBox4)
        Me.GB_CA.Controls.Add(Me.ListBox3)
        Me.GB_CA.Controls.Add(Me.ListBox2)
        Me.GB_CA.Controls.Add(Me.ListBox1)
        Me.GB_CA.Controls.Add(Me.Label249)
        Me.GB_CA.Controls.Add(Me.CB_A_S5_1)
        Me.GB_CA.Controls.Add(Me.Label267)
        Me.GB_CA.Controls.Add(Me.CB_A_S5_2)
        Me.GB_CA.Controls.Add(Me.CB_SMS12)
        Me.GB_CA.Controls.Add(Me.CB_A_S5_3)
        Me.GB_CA.Controls.Add(Me.Label268)
        Me.GB_CA.Controls.Add(Me.DUD_AlmAlimBruc)
        Me.GB_CA.Controls.Add(Me.Label269)
        Me.GB_CA.Controls.Add(Me.Label270)
        Me.GB_CA.Controls.Add(Me.Label271)
        Me.GB_CA.Controls.Add(Me.CB_SMS11)
        Me.GB_CA.Controls.Add(Me.PA4)
        Me.GB_CA.Controls.Add(Me.Label225)
        Me.GB_CA.Controls.Add(Me.PA2)
        Me.GB_CA.Controls.Add(Me.PA3)
        Me.GB_CA.Controls.Add(Me.DUD_S_Min2)
        Me.GB_CA.Controls.Add(Me.PA1)
        Me.GB_CA.Controls.Add(Me.CB_SMS10)
        Me.GB_CA.Controls.Add(Me.NUD_A_R5)
        Me.GB_CA.Controls.Add(Me.DUD_S_Min3)
        Me.GB_CA.Controls.Add(Me.NUD_A_R4)
        Me.GB_CA.Controls.Add(Me.NUD_A_R3)
        Me.GB_CA.Controls.Add(Me.DUD_S_Min4)
        Me.GB_CA.Controls.Add(Me.NUD_A_R2)
        Me.GB_CA.Controls.Add(Me.CB_SMS9)
        Me.GB_CA.Controls.Add(Me.NUD_A_R1)
        Me.GB_CA.Controls.Add(Me.DUD_S_Max5)
        Me.GB_CA.Controls.Add(Me.DUD_S_Min5)
        Me.GB_CA.Controls.Add(Me.CB_SMS8)
        Me.GB_CA.Controls.Add(Me.DUD_S_Max4)
        Me.GB_CA.Controls.Add(Me.DUD_S_Max1)
        Me.GB_CA.Controls.Add(Me.CB_SMS7)
        Me.GB_CA.Controls.Add(Me.DUD_S_Max3)
        Me.GB_CA.Controls.Add(Me.DUD_S_Max2)
        Me.GB_CA.Controls.Add(Me.CB_SMS6)
        Me.GB_CA.Controls.Add(Me.Label256)
        Me.GB_CA.Controls.Add(Me.DUD_S_Min1)
        Me.GB_CA.Controls.Add(Me.Label257)
        Me.GB_CA.Controls.Add(Me.Label242)
        Me.GB_CA.Controls.Add(Me.Label258)
        Me.GB_CA.Controls.Add(Me.CB_SMS5)
        Me.GB_CA.Controls.Add(Me.GroupBox17)
        Me.GB_CA.Controls.Add(Me.Label127)
        Me.GB_CA.Controls.Add(Me.CB_SMS4)
        Me.GB_CA.Controls.Add(Me.Label116)
        Me.GB_CA.Controls.Add(Me.Label248)
        Me.GB_CA.Controls.Add(Me.Label264)
        Me.GB_CA.Controls.Add(Me.CB_SMS3)
        Me.GB_CA.Controls.Add(Me.Label265)
        Me.GB_CA.Controls.Add(Me.Label202)
        Me.GB_CA.Controls.Add(Me.Label266)
        Me.GB_CA.Controls.Add(Me.CB_SMS2)
        Me.GB_CA.Controls.Add(Me.Label112)
        Me.GB_CA.Controls.Add(Me.Label198)
        Me.GB_CA.Controls.Add(Me.Label250)
        Me.GB_CA.Controls.Add(Me.Label191)
        Me.GB_CA.Controls.Add(Me.Label255)
        Me.GB_CA.Controls.Add(Me.CB_SMS1)
        Me.GB_CA.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_CA.Location = New System.Drawing.Point(10, 9)
        Me.GB_CA.Name = "GB_CA"
        Me.GB_CA.Size = New System.Drawing.Size(1134, 461)
        Me.GB_CA.TabIndex = 947
        Me.GB_CA.TabStop = False
        '
        'StatusStrip5
        '
        Me.StatusStrip5.BackColor = System.Drawing.Color.Transparent
        Me.StatusStrip5.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusStrip5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel13, Me.ToolStripStatusLabel14, Me.ToolStripStatusLabel15, Me.ToolStripStatusLabel16, Me.ToolStripStatusLabel17, Me.ToolStripStatusLabel18, Me.ToolStripStatusLabel19, Me.ToolStripStatusLabel20, Me.ToolStripStatusLabel21})
        Me.StatusStrip5.Location = New System.Drawing.Point(705, 70)
        Me.StatusStrip5.Name = "StatusStrip5"
        Me.StatusStrip5.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip5.Size = New System.Drawing.Size(101, 44)
        Me.StatusStrip5.SizingGrip = False
        Me.StatusStrip5.TabIndex = 970
        Me.StatusStrip5.Text = "StatusStrip5"
        Me.StatusStrip5.TextDirection = System.Windows.Forms.ToolStripTextDirection.Vertical270
        '
        'ToolStripStatusLabel13
        '
        Me.ToolStripStatusLabel13.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel13.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel13.Name = "ToolStripStatusLabel13"
        Me.ToolStripStatusLabel13.Size = New System.Drawing.Size(12, 39)
        Me.ToolStripStatusLabel13.Text = "PT1"
        '
        'ToolStripStatusLabel14
        '
        Me.ToolStripStatusLabel14.Font = New System.Drawing.Font("Tahoma", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel14.Name = "ToolStripStatusLabel14"
        Me.ToolStripStatusLabel14.Size = New System.Drawing.Size(6, 39)
        Me.ToolStripStatusLabel14.Text = "   "
        '
        'ToolStripStatusLabel15
        '
        Me.ToolStripStatusLabel15.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel15.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel15.Name = "ToolStripStatusLabel15"
        Me.ToolStripStatusLabel15.Size = New System.Drawing.Size(12, 39)
        Me.ToolStripStatusLabel15.Text = "PT2"
        '
        'ToolStripStatusLabel16
        '
        Me.ToolStripStatusLabel16.Font = New System.Drawing.Font("Tahoma", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel16.Name = "ToolStripStatusLabel16"
        Me.ToolStripStatusLabel16.Size = New System.Drawing.Size(6, 39)
        Me.ToolStripStatusLabel16.Text = "   "
        '
        'ToolStripStatusLabel17
        '
        Me.ToolStripStatusLabel17.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel17.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel17.Name = "ToolStripStatusLabel17"
        Me.ToolStripStatusLabel17.Size = New System.Drawing.Size(12, 39)
        Me.ToolStripStatusLabel17.Text = "PT3"
        '
        'ToolStripStatusLabel18
        '
        Me.ToolStripStatusLabel18.Font = New System.Drawing.Font("Tahoma", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel18.Name = "ToolStripStatusLabel18"
        Me.ToolStripStatusLabel18.Size = New System.Drawing.Size(6, 39)
        Me.ToolStripStatusLabel18.Text = "   "
        '
        'ToolStripStatusLabel19
        '
        Me.ToolStripStatusLabel19.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel19.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel19.Name = "ToolStripStatusLabel19"
        Me.ToolStripStatusLabel19.Size = New System.Drawing.Size(12, 39)
        Me.ToolStripStatusLabel19.Text = "NTC"
        '
        'ToolStripStatusLabel20
        '
        Me.ToolStripStatusLabel20.Font = New System.Drawing.Font("Tahoma", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel20.Name = "ToolStripStatusLabel20"
        Me.ToolStripStatusLabel20.Size = New System.Drawing.Size(6, 39)
        Me.ToolStripStatusLabel20.Text = "   "
        '
        'ToolStripStatusLabel21
        '
        Me.ToolStripStatusLabel21.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel21.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel21.Name = "ToolStripStatusLabel21"
        Me.ToolStripStatusLabel21.Size = New System.Drawing.Size(12, 39)
        Me.ToolStripStatusLabel21.Text = "0-10V"
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Label276)
        Me.GroupBox22.Controls.Add(Me.Label275)
        Me.GroupBox22.Controls.Add(Me.Label282)
        Me.GroupBox22.Controls.Add(Me.CB_CR)
        Me.GroupBox22.Controls.Add(Me.Label273)
        Me.GroupBox22.Controls.Add(Me.LabelCR_TRL)
        Me.GroupBox22.Controls.Add(Me.Label274)
        Me.GroupBox22.Controls.Add(Me.DTP_CR_TR)
        Me.GroupBox22.Controls.Add(Me.Label278)
        Me.GroupBox22.Controls.Add(Me.Label272)
        Me.GroupBox22.Controls.Add(Me.NUD_CR_SA)
        Me.GroupBox22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox22.Location = New System.Drawing.Point(295, 377)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(386, 64)
        Me.GroupBox22.TabIndex = 969
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Tag = "245"
        Me.GroupBox22.Text = "Contatore Parziale"
        '
        'Label276
        '
        Me.Label276.BackColor = System.Drawing.Color.White
        Me.Label276.Enabled = False
        Me.Label276.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label276.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label276.Location = New System.Drawing.Point(253, 36)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(48, 14)
        Me.Label276.TabIndex = 969
        Me.Label276.Text = "OFF"
        Me.Label276.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label275
        '
        Me.Label275.AutoEllipsis = True
        Me.Label275.BackColor = System.Drawing.Color.White
        Me.Label275.Enabled = False
        Me.Label275.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label275.Location = New System.Drawing.Point(22, 36)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(50, 14)
        Me.Label275.TabIndex = 964
        Me.Label275.Tag = ""
        Me.Label275.Text = "OFF"
        Me.Label275.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label282
        '
        Me.Label282.AutoEllipsis = True
        Me.Label282.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label282.Location = New System.Drawing.Point(193, 37)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(52, 13)
        Me.Label282.TabIndex = 968
        Me.Label282.Tag = "241"
        Me.Label282.Text = "(Litri)"
        Me.Label282.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CB_CR
        '
        Me.CB_CR.AutoSize = True
        Me.CB_CR.Location = New System.Drawing.Point(356, 36)
        Me.CB_CR.Name = "CB_CR"
        Me.CB_CR.Size = New System.Drawing.Size(15, 14)
        Me.CB_CR.TabIndex = 962
        Me.CB_CR.UseVisualStyleBackColor = True
        '
        'Label273
        '
        Me.Label273.AutoEllipsis = True
        Me.Label273.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label273.Location = New System.Drawing.Point(237, 20)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(93, 13)
        Me.Label273.TabIndex = 961
        Me.Label273.Tag = "239"
        Me.Label273.Text = "Tempo reset"
        Me.Label273.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCR_TRL
        '
        Me.LabelCR_TRL.AutoEllipsis = True
        Me.LabelCR_TRL.BackColor = System.Drawing.Color.White
        Me.LabelCR_TRL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelCR_TRL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCR_TRL.Location = New System.Drawing.Point(134, 34)
        Me.LabelCR_TRL.Name = "LabelCR_TRL"
        Me.LabelCR_TRL.Size = New System.Drawing.Size(58, 18)
        Me.LabelCR_TRL.TabIndex = 967
        Me.LabelCR_TRL.Tag = ""
        Me.LabelCR_TRL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label274
        '
        Me.Label274.AutoEllipsis = True
        Me.Label274.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label274.Location = New System.Drawing.Point(346, 20)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(35, 13)
        Me.Label274.TabIndex = 963
        Me.Label274.Tag = ""
        Me.Label274.Text = "SMS"
        Me.Label274.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DTP_CR_TR
        '
        Me.DTP_CR_TR.CustomFormat = "HH:mm"
        Me.DTP_CR_TR.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_CR_TR.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTP_CR_TR.Location = New System.Drawing.Point(251, 34)
        Me.DTP_CR_TR.Name = "DTP_CR_TR"
        Me.DTP_CR_TR.ShowUpDown = True
        Me.DTP_CR_TR.Size = New System.Drawing.Size(70, 18)
        Me.DTP_CR_TR.TabIndex = 960
        Me.DTP_CR_TR.Tag = ""
        Me.DTP_CR_TR.Value = New Date(2010, 3, 3, 0, 0, 0, 0)
        '
        'Label278
        '
        Me.Label278.AutoEllipsis = True
        Me.Label278.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label278.Location = New System.Drawing.Point(91, 37)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(38, 13)
        Me.Label278.TabIndex = 966
        Me.Label278.Tag = "240"
        Me.Label278.Text = "(Imp.)"
        Me.Label278.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label272
        '
        Me.Label272.AutoEllipsis = True
        Me.Label272.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label272.Location = New System.Drawing.Point(11, 20)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(90, 13)
        Me.Label272.TabIndex = 959
        Me.Label272.Tag = "238"
        Me.Label272.Text = "Soglia allarme"
        Me.Label272.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NUD_CR_SA
        '
        Me.NUD_CR_SA.BackColor = System.Drawing.Color.White
        Me.NUD_CR_SA.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_CR_SA.ForeColor = System.Drawing.Color.Black
        Me.NUD_CR_SA.Location = New System.Drawing.Point(20, 34)
        Me.NUD_CR_SA.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_CR_SA.Name = "NUD_CR_SA"
        Me.NUD_CR_SA.Size = New System.Drawing.Size(70, 18)
        Me.NUD_CR_SA.TabIndex = 958
        Me.NUD_CR_SA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label254
        '
        Me.Label254.AutoEllipsis = True
        Me.Label254.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label254.Location = New System.Drawing.Point(252, 322)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(205, 13)
        Me.Label254.TabIndex = 671
        Me.Label254.Tag = "213"
        Me.Label254.Text = "Soglia spegnim. bruc. (°C)"
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DUD_SondaFumiSoglia
        '
        Me.DUD_SondaFumiSoglia.BackColor = System.Drawing.Color.White
        Me.DUD_SondaFumiSoglia.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_SondaFumiSoglia.ForeColor = System.Drawing.Color.Black
        Me.DUD_SondaFumiSoglia.Items.Add("300")
        Me.DUD_SondaFumiSoglia.Items.Add("299")
        Me.DUD_SondaFumiSoglia.Items.Add("298")
        Me.DUD_SondaFumiSoglia.Items.Add("297")
        Me.DUD_SondaFumiSoglia.Items.Add("296")
        Me.DUD_SondaFumiSoglia.Items.Add("295")
        Me.DUD_SondaFumiSoglia.Items.Add("294")
        Me.DUD_SondaFumiSoglia.Items.Add("293")
        Me.DUD_SondaFumiSoglia.Items.Add("292")
        Me.DUD_SondaFumiSoglia.Items.Add("291")
        Me.DUD_SondaFumiSoglia.Items.Add("290")
        Me.DUD_SondaFumiSoglia.Items.Add("289")
        Me.DUD_SondaFumiSoglia.Items.Add("288")
        Me.DUD_SondaFumiSoglia.Items.Add("287")
        Me.DUD_SondaFumiSoglia.Items.Add("286")
        Me.DUD_SondaFumiSoglia.Items.Add("285")
        Me.DUD_SondaFumiSoglia.Items.Add("284")
        Me.DUD_SondaFumiSoglia.Items.Add("283")
        Me.DUD_SondaFumiSoglia.Items.Add("282")
        Me.DUD_SondaFumiSoglia.Items.Add("281")
        Me.DUD_SondaFumiSoglia.Items.Add("280")
        Me.DUD_SondaFumiSoglia.Items.Add("279")
        Me.DUD_SondaFumiSoglia.Items.Add("278")
        Me.DUD_SondaFumiSoglia.Items.Add("277")
        Me.DUD_SondaFumiSoglia.Items.Add("276")
        Me.DUD_SondaFumiSoglia.Items.Add("275")
        Me.DUD_SondaFumiSoglia.Items.Add("274")
        Me.DUD_SondaFumiSoglia.Items.Add("273")
        Me.DUD_SondaFumiSoglia.Items.Add("272")
        Me.DUD_SondaFumiSoglia.Items.Add("271")
        Me.DUD_SondaFumiSoglia.Items.Add("270")
        Me.DUD_SondaFumiSoglia.Items.Add("269")
        Me.DUD_SondaFumiSoglia.Items.Add("268")
        Me.DUD_SondaFumiSoglia.Items.Add("267")
        Me.DUD_SondaFumiSoglia.Items.Add("266")
        Me.DUD_SondaFumiSoglia.Items.Add("265")
        Me.DUD_SondaFumiSoglia.Items.Add("264")
        Me.DUD_SondaFumiSoglia.Items.Add("263")
        Me.DUD_SondaFumiSoglia.Items.Add("262")
        Me.DUD_SondaFumiSoglia.Items.Add("261")
        Me.DUD_SondaFumiSoglia.Items.Add("260")
        Me.DUD_SondaFumiSoglia.Items.Add("259")
        Me.DUD_SondaFumiSoglia.Items.Add("258")
        Me.DUD_SondaFumiSoglia.Items.Add("257")
        Me.DUD_SondaFumiSoglia.Items.Add("256")
        Me.DUD_SondaFumiSoglia.Items.Add("255")
        Me.DUD_SondaFumiSoglia.Items.Add("254")
        Me.DUD_SondaFumiSoglia.Items.Add("253")
        Me.DUD_SondaFumiSoglia.Items.Add("252")
        Me.DUD_SondaFumiSoglia.Items.Add("251")
        Me.DUD_SondaFumiSoglia.Items.Add("250")
        Me.DUD_SondaFumiSoglia.Items.Add("249")
        Me.DUD_SondaFumiSoglia.Items.Add("248")
        Me.DUD_SondaFumiSoglia.Items.Add("247")
        Me.DUD_SondaFumiSoglia.Items.Add("246")
        Me.DUD_SondaFumiSoglia.Items.Add("245")
        Me.DUD_SondaFumiSoglia.Items.Add("244")
        Me.DUD_SondaFumiSoglia.Items.Add("243")
        Me.DUD_SondaFumiSoglia.Items.Add("242")
        Me.DUD_SondaFumiSoglia.Items.Add("241")
        Me.DUD_SondaFumiSoglia.Items.Add("240")
        Me.DUD_SondaFumiSoglia.Items.Add("239")
        Me.DUD_SondaFumiSoglia.Items.Add("238")
        Me.DUD_SondaFumiSoglia.Items.Add("237")
        Me.DUD_SondaFumiSoglia.Items.Add("236")
        Me.DUD_SondaFumiSoglia.Items.Add("235")
        Me.DUD_SondaFumiSoglia.Items.Add("234")
        Me.DUD_SondaFumiSoglia.Items.Add("233")
        Me.DUD_SondaFumiSoglia.Items.Add("232")
        Me.DUD_SondaFumiSoglia.Items.Add("231")
        Me.DUD_SondaFumiSoglia.Items.Add("230")
        Me.DUD_SondaFumiSoglia.Items.Add("229")
        Me.DUD_SondaFumiSoglia.Items.Add("228")
        Me.DUD_SondaFumiSoglia.Items.Add("227")
        Me.DUD_SondaFumiSoglia.Items.Add("226")
        Me.DUD_SondaFumiSoglia.Items.Add("225")
        Me.DUD_SondaFumiSoglia.Items.Add("224")
        Me.DUD_SondaFumiSoglia.Items.Add("223")
        Me.DUD_SondaFumiSoglia.Items.Add("222")
        Me.DUD_SondaFumiSoglia.Items.Add("221")
        Me.DUD_SondaFumiSoglia.Items.Add("220")
        Me.DUD_SondaFumiSoglia.Items.Add("219")
        Me.DUD_SondaFumiSoglia.Items.Add("218")
    End Sub

End Class
