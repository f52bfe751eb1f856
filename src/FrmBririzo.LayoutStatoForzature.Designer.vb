Partial Class FrmBririzo
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmBririzo))
        Me.Label18.Size = New System.Drawing.Size(63, 14)
        Me.Label18.TabIndex = 398
        Me.Label18.Tag = "49"
        Me.Label18.Text = "Inizio"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GroupBox4.Controls.Add(Me.ConsumiLed)
        Me.GroupBox4.Controls.Add(Me.Label57)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.NUD_R)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.NUD_PC)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.NUD_OFFSET_Temp)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.GroupBox3)
        Me.GroupBox4.Controls.Add(Me.L5)
        Me.GroupBox4.Controls.Add(Me.SmsLed)
        Me.GroupBox4.Controls.Add(Me.OutLed)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.SondaExtLed)
        Me.GroupBox4.Controls.Add(Me.DomainUpDown4)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.DomainUpDown3)
        Me.GroupBox4.Controls.Add(Me.DomainUpDown2)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.L0)
        Me.GroupBox4.Controls.Add(Me.DomainUpDown1)
        Me.GroupBox4.Controls.Add(Me.InLed1)
        Me.GroupBox4.Controls.Add(Me.TB_I1)
        Me.GroupBox4.Controls.Add(Me.TB_I2)
        Me.GroupBox4.Controls.Add(Me.TB_I3)
        Me.GroupBox4.Controls.Add(Me.TB_I4)
        Me.GroupBox4.Controls.Add(Me.InLed2)
        Me.GroupBox4.Controls.Add(Me.InLed3)
        Me.GroupBox4.Controls.Add(Me.InLed4)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.L4)
        Me.GroupBox4.Controls.Add(Me.L3)
        Me.GroupBox4.Controls.Add(Me.L2)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.L1)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(964, 270)
        Me.GroupBox4.TabIndex = 375
        Me.GroupBox4.TabStop = False
        '
        'ConsumiLed
        '
        Me.ConsumiLed.BackColor = System.Drawing.Color.DarkGreen
        Me.ConsumiLed.Enabled = False
        Me.ConsumiLed.Location = New System.Drawing.Point(14, 234)
        Me.ConsumiLed.Name = "ConsumiLed"
        Me.ConsumiLed.Size = New System.Drawing.Size(24, 21)
        Me.ConsumiLed.TabIndex = 625
        Me.ConsumiLed.UseVisualStyleBackColor = False
        Me.ConsumiLed.Visible = False
        '
        'Label57
        '
        Me.Label57.AutoEllipsis = True
        Me.Label57.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(44, 237)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(194, 14)
        Me.Label57.TabIndex = 626
        Me.Label57.Tag = "160"
        Me.Label57.Text = "Disabilita lettura consumi"
        Me.Label57.Visible = False
        '
        'Label35
        '
        Me.Label35.AutoEllipsis = True
        Me.Label35.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(186, 140)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(216, 13)
        Me.Label35.TabIndex = 624
        Me.Label35.Tag = "128"
        Me.Label35.Text = "Acqua Fredda"
        '
        'Label34
        '
        Me.Label34.AutoEllipsis = True
        Me.Label34.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(186, 116)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(216, 13)
        Me.Label34.TabIndex = 623
        Me.Label34.Tag = "127"
        Me.Label34.Text = "Acqua Calda"
        '
        'Label33
        '
        Me.Label33.AutoEllipsis = True
        Me.Label33.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(186, 92)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(216, 13)
        Me.Label33.TabIndex = 622
        Me.Label33.Tag = "126"
        Me.Label33.Text = "Energia Elettrica"
        '
        'Label31
        '
        Me.Label31.AutoEllipsis = True
        Me.Label31.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(186, 68)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(216, 13)
        Me.Label31.TabIndex = 621
        Me.Label31.Tag = "125"
        Me.Label31.Text = "Gas"
        '
        'NUD_R
        '
        Me.NUD_R.DecimalPlaces = 2
        Me.NUD_R.Enabled = False
        Me.NUD_R.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NUD_R.Location = New System.Drawing.Point(709, 88)
        Me.NUD_R.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.NUD_R.Name = "NUD_R"
        Me.NUD_R.Size = New System.Drawing.Size(60, 21)
        Me.NUD_R.TabIndex = 620
        Me.NUD_R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.AutoEllipsis = True
        Me.Label30.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(592, 92)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(115, 13)
        Me.Label30.TabIndex = 619
        Me.Label30.Tag = "124"
        Me.Label30.Text = "COP pompa calore"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.AutoEllipsis = True
        Me.Label29.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(592, 69)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(115, 13)
        Me.Label29.TabIndex = 618
        Me.Label29.Tag = "119"
        Me.Label29.Text = "P. calorifico (kWh/mc)"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NUD_PC
        '
        Me.NUD_PC.DecimalPlaces = 2
        Me.NUD_PC.Enabled = False
        Me.NUD_PC.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NUD_PC.Location = New System.Drawing.Point(709, 64)
        Me.NUD_PC.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.NUD_PC.Name = "NUD_PC"
        Me.NUD_PC.Size = New System.Drawing.Size(60, 21)
        Me.NUD_PC.TabIndex = 617
        Me.NUD_PC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.AutoEllipsis = True
        Me.Label28.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(763, 222)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(164, 12)
        Me.Label28.TabIndex = 616
        Me.Label28.Tag = "123"
        Me.Label28.Text = "Potenza segnale GSM (%)"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.AutoEllipsis = True
        Me.Label27.BackColor = System.Drawing.Color.White
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label27.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(780, 235)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(131, 18)
        Me.Label27.TabIndex = 615
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.AutoEllipsis = True
        Me.Label46.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(444, 17)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(142, 13)
        Me.Label46.TabIndex = 614
        Me.Label46.Tag = "42"
        Me.Label46.Text = "Offset temp. esterna (°C)"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NUD_OFFSET_Temp
        '
        Me.NUD_OFFSET_Temp.BackColor = System.Drawing.Color.White
        Me.NUD_OFFSET_Temp.DecimalPlaces = 1
        Me.NUD_OFFSET_Temp.Enabled = False
        Me.NUD_OFFSET_Temp.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_OFFSET_Temp.ForeColor = System.Drawing.Color.Black
        Me.NUD_OFFSET_Temp.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_OFFSET_Temp.Location = New System.Drawing.Point(445, 31)
        Me.NUD_OFFSET_Temp.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUD_OFFSET_Temp.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.NUD_OFFSET_Temp.Name = "NUD_OFFSET_Temp"
        Me.NUD_OFFSET_Temp.Size = New System.Drawing.Size(136, 21)
        Me.NUD_OFFSET_Temp.TabIndex = 613
        Me.NUD_OFFSET_Temp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoEllipsis = True
        Me.Label25.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(764, 18)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(163, 13)
        Me.Label25.TabIndex = 403
        Me.Label25.Tag = "43"
        Me.Label25.Text = "Temp. esterna (°C)"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.FS)
        Me.GroupBox3.Controls.Add(Me.BF_Stop)
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Controls.Add(Me.DTP1)
        Me.GroupBox3.Controls.Add(Me.BF_Start)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox3.Location = New System.Drawing.Point(244, 169)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(366, 44)
        Me.GroupBox3.TabIndex = 402
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Tag = "44"
        Me.GroupBox3.Text = "FORZATURA"
        '
        'FS
        '
        Me.FS.BackColor = System.Drawing.Color.White
        Me.FS.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FS.ForeColor = System.Drawing.Color.RoyalBlue
        Me.FS.Items.Add("OPEN")
        Me.FS.Items.Add("CLOSED")
        Me.FS.Location = New System.Drawing.Point(34, 16)
        Me.FS.Name = "FS"
        Me.FS.ReadOnly = True
        Me.FS.Size = New System.Drawing.Size(69, 18)
        Me.FS.TabIndex = 459
        Me.FS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BF_Stop
        '
        Me.BF_Stop.BackColor = System.Drawing.Color.White
        Me.BF_Stop.BackgroundImage = CType(resources.GetObject("BF_Stop.BackgroundImage"), System.Drawing.Image)
        Me.BF_Stop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BF_Stop.Enabled = False
        Me.BF_Stop.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BF_Stop.ForeColor = System.Drawing.Color.Black
        Me.BF_Stop.Location = New System.Drawing.Point(148, 15)
        Me.BF_Stop.Name = "BF_Stop"
        Me.BF_Stop.Size = New System.Drawing.Size(32, 21)
        Me.BF_Stop.TabIndex = 372
        Me.BF_Stop.UseVisualStyleBackColor = False
        '
        'Label32
        '
        Me.Label32.AutoEllipsis = True
        Me.Label32.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(206, 19)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(46, 13)
        Me.Label32.TabIndex = 373
        Me.Label32.Text = "Timeout"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DTP1
        '
        Me.DTP1.CalendarFont = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP1.CalendarMonthBackground = System.Drawing.Color.White
        Me.DTP1.CalendarTitleBackColor = System.Drawing.Color.White
        Me.DTP1.CalendarTrailingForeColor = System.Drawing.Color.White
        Me.DTP1.CustomFormat = "hh:mm"
        Me.DTP1.Enabled = False
        Me.DTP1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP1.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DTP1.Location = New System.Drawing.Point(255, 15)
        Me.DTP1.Name = "DTP1"
        Me.DTP1.ShowUpDown = True
        Me.DTP1.Size = New System.Drawing.Size(82, 21)
        Me.DTP1.TabIndex = 369
        Me.DTP1.Value = New Date(2010, 4, 20, 0, 0, 0, 0)
        '
        'BF_Start
        '
        Me.BF_Start.BackColor = System.Drawing.Color.White
        Me.BF_Start.BackgroundImage = CType(resources.GetObject("BF_Start.BackgroundImage"), System.Drawing.Image)
        Me.BF_Start.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BF_Start.Enabled = False
        Me.BF_Start.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BF_Start.ForeColor = System.Drawing.Color.Black
        Me.BF_Start.Location = New System.Drawing.Point(110, 15)
        Me.BF_Start.Name = "BF_Start"
        Me.BF_Start.Size = New System.Drawing.Size(32, 21)
        Me.BF_Start.TabIndex = 370
        Me.BF_Start.UseVisualStyleBackColor = False
        '
        'L5
        '
        Me.L5.AutoEllipsis = True
        Me.L5.BackColor = System.Drawing.Color.White
        Me.L5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L5.ForeColor = System.Drawing.Color.Black
        Me.L5.Location = New System.Drawing.Point(780, 185)
        Me.L5.Name = "L5"
        Me.L5.Size = New System.Drawing.Size(131, 18)
        Me.L5.TabIndex = 400
        Me.L5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SmsLed
        '
        Me.SmsLed.BackColor = System.Drawing.Color.DarkGreen
        Me.SmsLed.Enabled = False
        Me.SmsLed.Location = New System.Drawing.Point(14, 209)
        Me.SmsLed.Name = "SmsLed"
        Me.SmsLed.Size = New System.Drawing.Size(24, 21)
        Me.SmsLed.TabIndex = 347
        Me.SmsLed.UseVisualStyleBackColor = False
        '
        'OutLed
        '
        Me.OutLed.BackColor = System.Drawing.Color.DarkGreen
        Me.OutLed.Enabled = False
        Me.OutLed.Location = New System.Drawing.Point(14, 184)
        Me.OutLed.Name = "OutLed"
        Me.OutLed.Size = New System.Drawing.Size(24, 21)
        Me.OutLed.TabIndex = 348
        Me.OutLed.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Me.Label21.AutoEllipsis = True
        Me.Label21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(44, 212)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(194, 14)
        Me.Label21.TabIndex = 349
        Me.Label21.Tag = "41"
        Me.Label21.Text = "SMS di risposta Kronos"
        '
        'SondaExtLed
        '
        Me.SondaExtLed.BackColor = System.Drawing.Color.DarkGreen
        Me.SondaExtLed.Enabled = False
        Me.SondaExtLed.Location = New System.Drawing.Point(14, 31)
        Me.SondaExtLed.Name = "SondaExtLed"
        Me.SondaExtLed.Size = New System.Drawing.Size(24, 21)
        Me.SondaExtLed.TabIndex = 398
        Me.SondaExtLed.UseVisualStyleBackColor = False
        '
        'DomainUpDown4
        '
        Me.DomainUpDown4.BackColor = System.Drawing.Color.White
        Me.DomainUpDown4.Enabled = False
        Me.DomainUpDown4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DomainUpDown4.Items.Add("1 L/Imp.")
        Me.DomainUpDown4.Items.Add("10 L/Imp.")
        Me.DomainUpDown4.Items.Add("100 L/Imp.")
        Me.DomainUpDown4.Items.Add("1000 L/Imp.")
        Me.DomainUpDown4.Location = New System.Drawing.Point(445, 136)
        Me.DomainUpDown4.Name = "DomainUpDown4"
        Me.DomainUpDown4.ReadOnly = True
        Me.DomainUpDown4.Size = New System.Drawing.Size(136, 21)
        Me.DomainUpDown4.TabIndex = 396
        Me.DomainUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoEllipsis = True
        Me.Label22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(44, 187)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(194, 14)
        Me.Label22.TabIndex = 350
        Me.Label22.Tag = "40"
        Me.Label22.Text = "Uscita programmabile"
        '
        'DomainUpDown3
        '
        Me.DomainUpDown3.BackColor = System.Drawing.Color.White
        Me.DomainUpDown3.Enabled = False
        Me.DomainUpDown3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DomainUpDown3.Items.Add("1 L/Imp.")
        Me.DomainUpDown3.Items.Add("10 L/Imp.")
        Me.DomainUpDown3.Items.Add("100 L/Imp.")
        Me.DomainUpDown3.Items.Add("1000 L/Imp.")
        Me.DomainUpDown3.Location = New System.Drawing.Point(445, 112)
        Me.DomainUpDown3.Name = "DomainUpDown3"
        Me.DomainUpDown3.ReadOnly = True
        Me.DomainUpDown3.Size = New System.Drawing.Size(136, 21)
        Me.DomainUpDown3.TabIndex = 395
        Me.DomainUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DomainUpDown2
        '
        Me.DomainUpDown2.BackColor = System.Drawing.Color.White
        Me.DomainUpDown2.Enabled = False
        Me.DomainUpDown2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DomainUpDown2.Items.Add("1 KWh/Imp.")
        Me.DomainUpDown2.Items.Add("10 KWh/Imp.")
        Me.DomainUpDown2.Items.Add("100 KWh/Imp.")
        Me.DomainUpDown2.Items.Add("1000 KWh/Imp.")
        Me.DomainUpDown2.Location = New System.Drawing.Point(445, 88)
        Me.DomainUpDown2.Name = "DomainUpDown2"
        Me.DomainUpDown2.ReadOnly = True
        Me.DomainUpDown2.Size = New System.Drawing.Size(136, 21)
        Me.DomainUpDown2.TabIndex = 394
        Me.DomainUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(44, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(181, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Tag = "35"
        Me.Label2.Text = "Sonda esterna"
        '
        'L0
        '
        Me.L0.AutoEllipsis = True
        Me.L0.BackColor = System.Drawing.Color.White
        Me.L0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L0.ForeColor = System.Drawing.Color.Black
        Me.L0.Location = New System.Drawing.Point(780, 32)
        Me.L0.Name = "L0"
        Me.L0.Size = New System.Drawing.Size(131, 18)
        Me.L0.TabIndex = 309
        Me.L0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DomainUpDown1
        '
        Me.DomainUpDown1.BackColor = System.Drawing.Color.White
        Me.DomainUpDown1.Enabled = False
        Me.DomainUpDown1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DomainUpDown1.Items.Add("0.01 mc/Imp.")
        Me.DomainUpDown1.Items.Add("0.1 mc/Imp.")
        Me.DomainUpDown1.Items.Add("1 mc/Imp.")
        Me.DomainUpDown1.Items.Add("10 mc/Imp.")
        Me.DomainUpDown1.Location = New System.Drawing.Point(445, 64)
        Me.DomainUpDown1.Name = "DomainUpDown1"
        Me.DomainUpDown1.ReadOnly = True
        Me.DomainUpDown1.Size = New System.Drawing.Size(136, 21)
        Me.DomainUpDown1.TabIndex = 393
        Me.DomainUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'InLed1
        '
        Me.InLed1.BackColor = System.Drawing.Color.DarkGreen
        Me.InLed1.Enabled = False
        Me.InLed1.Location = New System.Drawing.Point(14, 64)
        Me.InLed1.Name = "InLed1"
        Me.InLed1.Size = New System.Drawing.Size(24, 21)
        Me.InLed1.TabIndex = 343
        Me.InLed1.UseVisualStyleBackColor = False
        '
        'TB_I1
        '
        Me.TB_I1.BackColor = System.Drawing.Color.Lavender
        Me.TB_I1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_I1.Location = New System.Drawing.Point(406, 64)
        Me.TB_I1.MaxLength = 20
        Me.TB_I1.Name = "TB_I1"
        Me.TB_I1.ReadOnly = True
        Me.TB_I1.Size = New System.Drawing.Size(33, 21)
        Me.TB_I1.TabIndex = 326
        Me.TB_I1.Visible = False
        '
        'TB_I2
        '
        Me.TB_I2.BackColor = System.Drawing.Color.Lavender
        Me.TB_I2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_I2.Location = New System.Drawing.Point(406, 88)
        Me.TB_I2.MaxLength = 20
        Me.TB_I2.Name = "TB_I2"
        Me.TB_I2.ReadOnly = True
        Me.TB_I2.Size = New System.Drawing.Size(33, 21)
        Me.TB_I2.TabIndex = 327
        Me.TB_I2.Visible = False
        '
        'TB_I3
        '
        Me.TB_I3.BackColor = System.Drawing.Color.Lavender
        Me.TB_I3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_I3.Location = New System.Drawing.Point(406, 112)
        Me.TB_I3.MaxLength = 20
        Me.TB_I3.Name = "TB_I3"
        Me.TB_I3.ReadOnly = True
        Me.TB_I3.Size = New System.Drawing.Size(33, 21)
        Me.TB_I3.TabIndex = 328
        Me.TB_I3.Visible = False
        '
        'TB_I4
        '
        Me.TB_I4.BackColor = System.Drawing.Color.Lavender
        Me.TB_I4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_I4.Location = New System.Drawing.Point(406, 136)
        Me.TB_I4.MaxLength = 20
        Me.TB_I4.Name = "TB_I4"
        Me.TB_I4.ReadOnly = True
        Me.TB_I4.Size = New System.Drawing.Size(33, 21)
        Me.TB_I4.TabIndex = 329
        Me.TB_I4.Visible = False
        '
        'InLed2
        '
        Me.InLed2.BackColor = System.Drawing.Color.DarkGreen
        Me.InLed2.Enabled = False
        Me.InLed2.Location = New System.Drawing.Point(14, 88)
        Me.InLed2.Name = "InLed2"
        Me.InLed2.Size = New System.Drawing.Size(24, 21)
        Me.InLed2.TabIndex = 344
        Me.InLed2.UseVisualStyleBackColor = False
        '
        'InLed3
        '
        Me.InLed3.BackColor = System.Drawing.Color.DarkGreen
        Me.InLed3.Enabled = False
        Me.InLed3.Location = New System.Drawing.Point(14, 112)
        Me.InLed3.Name = "InLed3"
        Me.InLed3.Size = New System.Drawing.Size(24, 21)
        Me.InLed3.TabIndex = 345
        Me.InLed3.UseVisualStyleBackColor = False
        '
        'InLed4
        '
        Me.InLed4.BackColor = System.Drawing.Color.DarkGreen
        Me.InLed4.Enabled = False
        Me.InLed4.Location = New System.Drawing.Point(14, 136)
        Me.InLed4.Name = "InLed4"
        Me.InLed4.Size = New System.Drawing.Size(24, 21)
        Me.InLed4.TabIndex = 346
        Me.InLed4.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(917, 140)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(23, 13)
        Me.Label16.TabIndex = 318
        Me.Label16.Text = "(L)"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(917, 116)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(23, 13)
        Me.Label15.TabIndex = 317
        Me.Label15.Text = "(L)"
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(44, 68)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(137, 13)
        Me.Label4.TabIndex = 301
        Me.Label4.Tag = "36"
        Me.Label4.Text = "Ingresso 1"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(917, 92)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(43, 13)
        Me.Label14.TabIndex = 316
        Me.Label14.Text = "(KWh)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(917, 68)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(34, 13)
        Me.Label13.TabIndex = 315
        Me.Label13.Text = "(mc)"
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(44, 92)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(137, 13)
        Me.Label5.TabIndex = 302
        Me.Label5.Tag = "37"
        Me.Label5.Text = "Ingresso 2"
        '
        'L4
        '
        Me.L4.AutoEllipsis = True
        Me.L4.BackColor = System.Drawing.Color.White
        Me.L4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L4.ForeColor = System.Drawing.Color.Black
        Me.L4.Location = New System.Drawing.Point(780, 137)
        Me.L4.Name = "L4"
        Me.L4.Size = New System.Drawing.Size(131, 18)
        Me.L4.TabIndex = 308
        Me.L4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L3
        '
        Me.L3.AutoEllipsis = True
        Me.L3.BackColor = System.Drawing.Color.White
        Me.L3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L3.ForeColor = System.Drawing.Color.Black
        Me.L3.Location = New System.Drawing.Point(780, 113)
        Me.L3.Name = "L3"
        Me.L3.Size = New System.Drawing.Size(131, 18)
        Me.L3.TabIndex = 307
        Me.L3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L2
        '
        Me.L2.AutoEllipsis = True
        Me.L2.BackColor = System.Drawing.Color.White
        Me.L2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2.ForeColor = System.Drawing.Color.Black
        Me.L2.Location = New System.Drawing.Point(780, 89)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(131, 18)
        Me.L2.TabIndex = 306
        Me.L2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoEllipsis = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(44, 116)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(137, 13)
        Me.Label6.TabIndex = 303
        Me.Label6.Tag = "38"
        Me.Label6.Text = "Ingresso 3"
        '
        'L1
        '
        Me.L1.AutoEllipsis = True
        Me.L1.BackColor = System.Drawing.Color.White
        Me.L1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1.ForeColor = System.Drawing.Color.Black
        Me.L1.Location = New System.Drawing.Point(780, 65)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(131, 18)
        Me.L1.TabIndex = 305
        Me.L1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoEllipsis = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(44, 140)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(137, 13)
        Me.Label7.TabIndex = 304
        Me.Label7.Tag = "39"
        Me.Label7.Text = "Ingresso 4"
        '
        'ButtonI
        '
        Me.ButtonI.AutoEllipsis = True
        Me.ButtonI.BackColor = System.Drawing.Color.White
        Me.ButtonI.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonI.Image = CType(resources.GetObject("ButtonI.Image"), System.Drawing.Image)
        Me.ButtonI.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonI.Location = New System.Drawing.Point(422, 459)
        Me.ButtonI.Name = "ButtonI"
        Me.ButtonI.Size = New System.Drawing.Size(95, 26)
        Me.ButtonI.TabIndex = 378
        Me.ButtonI.Tag = "27"
        Me.ButtonI.Text = "INVIA"
        Me.ButtonI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonI.UseVisualStyleBackColor = False
        '
        'ButtonL
        '
        Me.ButtonL.AutoEllipsis = True
        Me.ButtonL.BackColor = System.Drawing.Color.White
        Me.ButtonL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonL.Image = CType(resources.GetObject("ButtonL.Image"), System.Drawing.Image)
        Me.ButtonL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonL.Location = New System.Drawing.Point(323, 459)
        Me.ButtonL.Name = "ButtonL"
        Me.ButtonL.Size = New System.Drawing.Size(95, 26)
        Me.ButtonL.TabIndex = 377
        Me.ButtonL.Tag = "26"
        Me.ButtonL.Text = "LEGGI"
        Me.ButtonL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonL.UseVisualStyleBackColor = False
        '
        'DTP_DataOra_PC
        '
        Me.DTP_DataOra_PC.CalendarFont = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_DataOra_PC.CustomFormat = "dd/MM/yyyy HH:mm"
        Me.DTP_DataOra_PC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_DataOra_PC.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTP_DataOra_PC.Location = New System.Drawing.Point(804, 462)
        Me.DTP_DataOra_PC.MaxDate = New Date(3000, 12, 31, 0, 0, 0, 0)
        Me.DTP_DataOra_PC.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.DTP_DataOra_PC.Name = "DTP_DataOra_PC"
        Me.DTP_DataOra_PC.ShowUpDown = True
        Me.DTP_DataOra_PC.Size = New System.Drawing.Size(131, 21)
        Me.DTP_DataOra_PC.TabIndex = 363
        Me.DTP_DataOra_PC.Value = New Date(2000, 1, 1, 0, 0, 0, 0)
        '
        'TP9
        '
        Me.TP9.BackColor = System.Drawing.Color.Lavender
        Me.TP9.Location = New System.Drawing.Point(4, 22)
        Me.TP9.Name = "TP9"
        Me.TP9.Size = New System.Drawing.Size(1146, 508)
        Me.TP9.TabIndex = 8
        Me.TP9.Text = "LAN"
        '
        'TP3
        '
        Me.TP3.AutoScroll = True
        Me.TP3.BackColor = System.Drawing.Color.Lavender
        Me.TP3.Controls.Add(Me.CheckBox2)
        Me.TP3.Controls.Add(Me.Panel_VM)
        Me.TP3.Controls.Add(Me.GroupBox6)
        Me.TP3.Controls.Add(Me.Panel_UPF2)
        Me.TP3.Controls.Add(Me.Panel_VD)
        Me.TP3.Controls.Add(Me.Panel_P)
        Me.TP3.Controls.Add(Me.Panel_UPF1)
        Me.TP3.Controls.Add(Me.DGV_Forz)
        Me.TP3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TP3.Location = New System.Drawing.Point(4, 22)
        Me.TP3.Name = "TP3"
        Me.TP3.Size = New System.Drawing.Size(1146, 508)
        Me.TP3.TabIndex = 4
        Me.TP3.Tag = "4"
        Me.TP3.Text = "FORZATURE MULTIPLE"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(97, 64)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 412
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Panel_VM
        '
        Me.Panel_VM.BackColor = System.Drawing.SystemColors.Control
        Me.Panel_VM.Controls.Add(Me.CB9)
        Me.Panel_VM.Controls.Add(Me.NumericUpDown1)
        Me.Panel_VM.Controls.Add(Me.Label8)
        Me.Panel_VM.Location = New System.Drawing.Point(986, 46)
        Me.Panel_VM.Name = "Panel_VM"
        Me.Panel_VM.Size = New System.Drawing.Size(82, 41)
        Me.Panel_VM.TabIndex = 410
        '
        'CB9
        '
        Me.CB9.AutoSize = True
        Me.CB9.BackColor = System.Drawing.SystemColors.Control
        Me.CB9.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CB9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB9.Location = New System.Drawing.Point(10, 21)
        Me.CB9.Name = "CB9"
        Me.CB9.Size = New System.Drawing.Size(15, 14)
        Me.CB9.TabIndex = 15
        Me.CB9.UseVisualStyleBackColor = False
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.Color.White
        Me.NumericUpDown1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(31, 17)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.ReadOnly = True
        Me.NumericUpDown1.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown1.TabIndex = 8
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(1, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 16)
        Me.Label8.TabIndex = 14
        Me.Label8.Tag = "64"
        Me.Label8.Text = "Apertura (%)"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GroupBox2)
        Me.GroupBox6.Controls.Add(Me.Button3)
        Me.GroupBox6.Controls.Add(Me.BF_OFF)
        Me.GroupBox6.Controls.Add(Me.BF_ON)
        Me.GroupBox6.Location = New System.Drawing.Point(52, 390)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(1028, 63)
        Me.GroupBox6.TabIndex = 410
        Me.GroupBox6.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton1)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox2.Controls.Add(Me.RadioButton2)
        Me.GroupBox2.Controls.Add(Me.DTP_FM)
        Me.GroupBox2.Location = New System.Drawing.Point(215, 9)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(316, 50)
        Me.GroupBox2.TabIndex = 413
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "TimeOut"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoEllipsis = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(126, 11)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(167, 16)
        Me.RadioButton1.TabIndex = 405
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Tag = "65"
        Me.RadioButton1.Text = "ISTANTANEO"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.BackColor = System.Drawing.Color.White
        Me.NumericUpDown2.Enabled = False
        Me.NumericUpDown2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2.Location = New System.Drawing.Point(243, 27)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.ReadOnly = True
        Me.NumericUpDown2.Size = New System.Drawing.Size(53, 18)
        Me.NumericUpDown2.TabIndex = 402
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoEllipsis = True
        Me.RadioButton2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(126, 29)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(116, 16)
        Me.RadioButton2.TabIndex = 407
        Me.RadioButton2.Tag = "66"
        Me.RadioButton2.Text = "RITARDATO (s)"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'DTP_FM
        '
        Me.DTP_FM.CalendarFont = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_FM.CustomFormat = "hh:mm"
        Me.DTP_FM.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_FM.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DTP_FM.Location = New System.Drawing.Point(16, 19)
        Me.DTP_FM.Name = "DTP_FM"
        Me.DTP_FM.ShowUpDown = True
        Me.DTP_FM.Size = New System.Drawing.Size(79, 21)
        Me.DTP_FM.TabIndex = 397
        Me.DTP_FM.Value = New Date(2010, 4, 20, 0, 0, 0, 0)
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.Location = New System.Drawing.Point(908, 25)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(101, 26)
        Me.Button3.TabIndex = 410
        Me.Button3.Tag = "26"
        Me.Button3.Text = "LEGGI"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'BF_OFF
        '
        Me.BF_OFF.BackColor = System.Drawing.Color.White
        Me.BF_OFF.BackgroundImage = CType(resources.GetObject("BF_OFF.BackgroundImage"), System.Drawing.Image)
        Me.BF_OFF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BF_OFF.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BF_OFF.Location = New System.Drawing.Point(588, 25)
        Me.BF_OFF.Name = "BF_OFF"
        Me.BF_OFF.Size = New System.Drawing.Size(30, 26)
        Me.BF_OFF.TabIndex = 399
        Me.BF_OFF.UseVisualStyleBackColor = False
        '
        'BF_ON
        '
        Me.BF_ON.BackColor = System.Drawing.Color.White
        Me.BF_ON.BackgroundImage = CType(resources.GetObject("BF_ON.BackgroundImage"), System.Drawing.Image)
        Me.BF_ON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BF_ON.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BF_ON.Location = New System.Drawing.Point(546, 25)
        Me.BF_ON.Name = "BF_ON"
        Me.BF_ON.Size = New System.Drawing.Size(30, 26)
        Me.BF_ON.TabIndex = 398
        Me.BF_ON.UseVisualStyleBackColor = False
        '
        'Panel_UPF2
        '
        Me.Panel_UPF2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel_UPF2.Controls.Add(Me.CB8)
        Me.Panel_UPF2.Controls.Add(Me.CB7)
        Me.Panel_UPF2.Location = New System.Drawing.Point(682, 47)
        Me.Panel_UPF2.Name = "Panel_UPF2"
        Me.Panel_UPF2.Size = New System.Drawing.Size(77, 41)
        Me.Panel_UPF2.TabIndex = 13
        '
        'CB8
        '
        Me.CB8.AutoSize = True
        Me.CB8.BackColor = System.Drawing.SystemColors.Control
        Me.CB8.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CB8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB8.Location = New System.Drawing.Point(42, 3)
        Me.CB8.Name = "CB8"
        Me.CB8.Size = New System.Drawing.Size(32, 31)
        Me.CB8.TabIndex = 9
        Me.CB8.Text = "OFF"
        Me.CB8.UseVisualStyleBackColor = False
        '
        'CB7
        '
        Me.CB7.AutoSize = True
        Me.CB7.BackColor = System.Drawing.SystemColors.Control
        Me.CB7.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CB7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB7.Location = New System.Drawing.Point(6, 3)
        Me.CB7.Name = "CB7"
        Me.CB7.Size = New System.Drawing.Size(28, 31)
        Me.CB7.TabIndex = 8
        Me.CB7.Text = "ON"
        Me.CB7.UseVisualStyleBackColor = False
        '
        'Panel_VD
        '
        Me.Panel_VD.BackColor = System.Drawing.SystemColors.Control
        Me.Panel_VD.Controls.Add(Me.CB6)
        Me.Panel_VD.Controls.Add(Me.CB5)
        Me.Panel_VD.Location = New System.Drawing.Point(878, 47)
        Me.Panel_VD.Name = "Panel_VD"
        Me.Panel_VD.Size = New System.Drawing.Size(93, 41)
        Me.Panel_VD.TabIndex = 12
        '
        'CB6
        '
        Me.CB6.AutoSize = True
        Me.CB6.BackColor = System.Drawing.SystemColors.Control
        Me.CB6.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CB6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB6.Location = New System.Drawing.Point(51, 3)
        Me.CB6.Name = "CB6"
        Me.CB6.Size = New System.Drawing.Size(38, 31)
    End Sub
End Class
