Partial Class FrmClima
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmClima))
        Me.Label121.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(10, 109)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(87, 13)
        Me.Label121.TabIndex = 459
        Me.Label121.Tag = "33"
        Me.Label121.Text = "SET"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label122.AutoEllipsis = True
        Me.Label122.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(10, 71)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(87, 13)
        Me.Label122.TabIndex = 457
        Me.Label122.Tag = "32"
        Me.Label122.Text = "Limite max"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label123.AutoEllipsis = True
        Me.Label123.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(10, 33)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(87, 13)
        Me.Label123.TabIndex = 458
        Me.Label123.Tag = "31"
        Me.Label123.Text = "Limite min"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.NUD5)
        Me.GroupBox5.Controls.Add(Me.NUD4)
        Me.GroupBox5.Controls.Add(Me.NUD3)
        Me.GroupBox5.Controls.Add(Me.Label118)
        Me.GroupBox5.Controls.Add(Me.Label119)
        Me.GroupBox5.Controls.Add(Me.Label120)
        Me.GroupBox5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(333, 374)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(170, 139)
        Me.GroupBox5.TabIndex = 453
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Tag = "30"
        Me.GroupBox5.Text = "Temp. riscaldamento (°C)"
        '
        'NUD5
        '
        Me.NUD5.BackColor = System.Drawing.Color.White
        Me.NUD5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD5.Location = New System.Drawing.Point(105, 105)
        Me.NUD5.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NUD5.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NUD5.Name = "NUD5"
        Me.NUD5.ReadOnly = True
        Me.NUD5.Size = New System.Drawing.Size(51, 20)
        Me.NUD5.TabIndex = 462
        Me.NUD5.Tag = "20"
        Me.NUD5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD5.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NUD4
        '
        Me.NUD4.BackColor = System.Drawing.Color.White
        Me.NUD4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD4.Location = New System.Drawing.Point(105, 68)
        Me.NUD4.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUD4.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NUD4.Name = "NUD4"
        Me.NUD4.ReadOnly = True
        Me.NUD4.Size = New System.Drawing.Size(51, 20)
        Me.NUD4.TabIndex = 461
        Me.NUD4.Tag = "40"
        Me.NUD4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD4.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'NUD3
        '
        Me.NUD3.BackColor = System.Drawing.Color.White
        Me.NUD3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD3.Location = New System.Drawing.Point(105, 31)
        Me.NUD3.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NUD3.Name = "NUD3"
        Me.NUD3.ReadOnly = True
        Me.NUD3.Size = New System.Drawing.Size(51, 20)
        Me.NUD3.TabIndex = 460
        Me.NUD3.Tag = "20"
        Me.NUD3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD3.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label118
        '
        Me.Label118.AutoEllipsis = True
        Me.Label118.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(8, 107)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(94, 13)
        Me.Label118.TabIndex = 459
        Me.Label118.Tag = "33"
        Me.Label118.Text = "SET"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label119
        '
        Me.Label119.AutoEllipsis = True
        Me.Label119.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(8, 70)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(94, 13)
        Me.Label119.TabIndex = 457
        Me.Label119.Tag = "32"
        Me.Label119.Text = "Limite max"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label120
        '
        Me.Label120.AutoEllipsis = True
        Me.Label120.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(8, 33)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(94, 13)
        Me.Label120.TabIndex = 458
        Me.Label120.Tag = "31"
        Me.Label120.Text = "Limite min"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BL13
        '
        Me.BL13.BackColor = System.Drawing.Color.DarkGreen
        Me.BL13.Location = New System.Drawing.Point(498, 208)
        Me.BL13.Name = "BL13"
        Me.BL13.Size = New System.Drawing.Size(22, 22)
        Me.BL13.TabIndex = 467
        Me.BL13.UseVisualStyleBackColor = False
        '
        'ButtonS
        '
        Me.ButtonS.AutoEllipsis = True
        Me.ButtonS.Enabled = False
        Me.ButtonS.Image = CType(resources.GetObject("ButtonS.Image"), System.Drawing.Image)
        Me.ButtonS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonS.Location = New System.Drawing.Point(225, 531)
        Me.ButtonS.Name = "ButtonS"
        Me.ButtonS.Size = New System.Drawing.Size(100, 25)
        Me.ButtonS.TabIndex = 465
        Me.ButtonS.Tag = "41"
        Me.ButtonS.Text = "SALVA"
        Me.ButtonS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonS.UseVisualStyleBackColor = True
        '
        'DUD1
        '
        Me.DUD1.BackColor = System.Drawing.Color.White
        Me.DUD1.Enabled = False
        Me.DUD1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD1.Items.Add("01")
        Me.DUD1.Items.Add("02")
        Me.DUD1.Items.Add("03")
        Me.DUD1.Items.Add("04")
        Me.DUD1.Items.Add("05")
        Me.DUD1.Items.Add("06")
        Me.DUD1.Items.Add("07")
        Me.DUD1.Items.Add("08")
        Me.DUD1.Items.Add("09")
        Me.DUD1.Items.Add("10")
        Me.DUD1.Items.Add("11")
        Me.DUD1.Items.Add("12")
        Me.DUD1.Items.Add("13")
        Me.DUD1.Items.Add("14")
        Me.DUD1.Location = New System.Drawing.Point(210, 43)
        Me.DUD1.Name = "DUD1"
        Me.DUD1.ReadOnly = True
        Me.DUD1.Size = New System.Drawing.Size(257, 21)
        Me.DUD1.TabIndex = 464
        '
        'ButtonL
        '
        Me.ButtonL.AutoEllipsis = True
        Me.ButtonL.Image = CType(resources.GetObject("ButtonL.Image"), System.Drawing.Image)
        Me.ButtonL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonL.Location = New System.Drawing.Point(692, 531)
        Me.ButtonL.Name = "ButtonL"
        Me.ButtonL.Size = New System.Drawing.Size(100, 25)
        Me.ButtonL.TabIndex = 453
        Me.ButtonL.Tag = "42"
        Me.ButtonL.Text = "LEGGI"
        Me.ButtonL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonL.UseVisualStyleBackColor = True
        '
        'ButtonI
        '
        Me.ButtonI.AutoEllipsis = True
        Me.ButtonI.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonI.Image = CType(resources.GetObject("ButtonI.Image"), System.Drawing.Image)
        Me.ButtonI.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonI.Location = New System.Drawing.Point(799, 531)
        Me.ButtonI.Name = "ButtonI"
        Me.ButtonI.Size = New System.Drawing.Size(100, 25)
        Me.ButtonI.TabIndex = 428
        Me.ButtonI.Tag = "43"
        Me.ButtonI.Text = "INVIA"
        Me.ButtonI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonI.UseVisualStyleBackColor = True
        '
        'DUD2
        '
        Me.DUD2.BackColor = System.Drawing.Color.White
        Me.DUD2.Enabled = False
        Me.DUD2.Items.Add("01")
        Me.DUD2.Items.Add("02")
        Me.DUD2.Items.Add("03")
        Me.DUD2.Items.Add("04")
        Me.DUD2.Items.Add("05")
        Me.DUD2.Items.Add("06")
        Me.DUD2.Items.Add("07")
        Me.DUD2.Items.Add("08")
        Me.DUD2.Items.Add("09")
        Me.DUD2.Location = New System.Drawing.Point(210, 288)
        Me.DUD2.Name = "DUD2"
        Me.DUD2.ReadOnly = True
        Me.DUD2.Size = New System.Drawing.Size(257, 21)
        Me.DUD2.TabIndex = 463
        '
        'LabelDate
        '
        Me.LabelDate.BackColor = System.Drawing.Color.Lavender
        Me.LabelDate.Location = New System.Drawing.Point(354, 197)
        Me.LabelDate.Name = "LabelDate"
        Me.LabelDate.Size = New System.Drawing.Size(94, 19)
        Me.LabelDate.TabIndex = 460
        Me.LabelDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DTP1
        '
        Me.DTP1.CalendarMonthBackground = System.Drawing.Color.White
        Me.DTP1.CalendarTitleForeColor = System.Drawing.Color.White
        Me.DTP1.CalendarTrailingForeColor = System.Drawing.Color.Black
        Me.DTP1.Enabled = False
        Me.DTP1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP1.Location = New System.Drawing.Point(353, 196)
        Me.DTP1.MaxDate = New Date(2999, 12, 31, 0, 0, 0, 0)
        Me.DTP1.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.DTP1.Name = "DTP1"
        Me.DTP1.ShowUpDown = True
        Me.DTP1.Size = New System.Drawing.Size(114, 21)
        Me.DTP1.TabIndex = 459
        Me.DTP1.Value = New Date(2000, 1, 1, 0, 0, 0, 0)
        '
        'TB7
        '
        Me.TB7.BackColor = System.Drawing.Color.Lavender
        Me.TB7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB7.Location = New System.Drawing.Point(210, 196)
        Me.TB7.MaxLength = 30
        Me.TB7.Name = "TB7"
        Me.TB7.ReadOnly = True
        Me.TB7.Size = New System.Drawing.Size(137, 21)
        Me.TB7.TabIndex = 458
        '
        'Label13
        '
        Me.Label13.AutoEllipsis = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(207, 183)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(73, 13)
        Me.Label13.TabIndex = 457
        Me.Label13.Tag = "7"
        Me.Label13.Text = "N° serie"
        '
        'Label71
        '
        Me.Label71.AutoEllipsis = True
        Me.Label71.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(351, 183)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(96, 13)
        Me.Label71.TabIndex = 456
        Me.Label71.Tag = "8"
        Me.Label71.Text = "Data installazione"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label116)
        Me.GroupBox2.Controls.Add(Me.NUD2)
        Me.GroupBox2.Controls.Add(Me.Label117)
        Me.GroupBox2.Controls.Add(Me.NUD1)
        Me.GroupBox2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(700, 441)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(199, 71)
        Me.GroupBox2.TabIndex = 452
        Me.GroupBox2.TabStop = False
        '
        'Label116
        '
        Me.Label116.AutoEllipsis = True
        Me.Label116.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(7, 46)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(119, 13)
        Me.Label116.TabIndex = 455
        Me.Label116.Tag = "38"
        Me.Label116.Text = "Curva climatica"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NUD2
        '
        Me.NUD2.BackColor = System.Drawing.Color.White
        Me.NUD2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD2.Location = New System.Drawing.Point(138, 42)
        Me.NUD2.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NUD2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD2.Name = "NUD2"
        Me.NUD2.ReadOnly = True
        Me.NUD2.Size = New System.Drawing.Size(51, 20)
        Me.NUD2.TabIndex = 454
        Me.NUD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label117
        '
        Me.Label117.AutoEllipsis = True
        Me.Label117.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(7, 22)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(125, 13)
        Me.Label117.TabIndex = 453
        Me.Label117.Tag = "37"
        Me.Label117.Text = "Temp. sanitario (°C)"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NUD1
        '
        Me.NUD1.BackColor = System.Drawing.Color.White
        Me.NUD1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD1.Location = New System.Drawing.Point(138, 18)
        Me.NUD1.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUD1.Minimum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.NUD1.Name = "NUD1"
        Me.NUD1.ReadOnly = True
        Me.NUD1.Size = New System.Drawing.Size(51, 20)
        Me.NUD1.TabIndex = 452
        Me.NUD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD1.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'ButtonA
        '
        Me.ButtonA.AutoEllipsis = True
        Me.ButtonA.Enabled = False
        Me.ButtonA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonA.Image = CType(resources.GetObject("ButtonA.Image"), System.Drawing.Image)
        Me.ButtonA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonA.Location = New System.Drawing.Point(119, 531)
        Me.ButtonA.Name = "ButtonA"
        Me.ButtonA.Size = New System.Drawing.Size(100, 25)
        Me.ButtonA.TabIndex = 427
        Me.ButtonA.Tag = "40"
        Me.ButtonA.Text = "ANNULLA"
        Me.ButtonA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonA.UseVisualStyleBackColor = True
        '
        'BL7
        '
        Me.BL7.BackColor = System.Drawing.Color.DarkGreen
        Me.BL7.Location = New System.Drawing.Point(498, 181)
        Me.BL7.Name = "BL7"
        Me.BL7.Size = New System.Drawing.Size(22, 22)
        Me.BL7.TabIndex = 440
        Me.BL7.UseVisualStyleBackColor = False
        '
        'BL6
        '
        Me.BL6.BackColor = System.Drawing.Color.DarkGreen
        Me.BL6.Location = New System.Drawing.Point(498, 154)
        Me.BL6.Name = "BL6"
        Me.BL6.Size = New System.Drawing.Size(22, 22)
        Me.BL6.TabIndex = 439
        Me.BL6.UseVisualStyleBackColor = False
        '
        'BL5
        '
        Me.BL5.BackColor = System.Drawing.Color.DarkGreen
        Me.BL5.Location = New System.Drawing.Point(498, 127)
        Me.BL5.Name = "BL5"
        Me.BL5.Size = New System.Drawing.Size(22, 22)
        Me.BL5.TabIndex = 438
        Me.BL5.UseVisualStyleBackColor = False
        '
        'ButtonM
        '
        Me.ButtonM.AutoEllipsis = True
        Me.ButtonM.Image = CType(resources.GetObject("ButtonM.Image"), System.Drawing.Image)
        Me.ButtonM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonM.Location = New System.Drawing.Point(13, 531)
        Me.ButtonM.Name = "ButtonM"
        Me.ButtonM.Size = New System.Drawing.Size(100, 25)
        Me.ButtonM.TabIndex = 423
        Me.ButtonM.Tag = "39"
        Me.ButtonM.Text = "MODIFICA"
        Me.ButtonM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonM.UseVisualStyleBackColor = True
        '
        'BL4
        '
        Me.BL4.BackColor = System.Drawing.Color.DarkGreen
        Me.BL4.Location = New System.Drawing.Point(498, 100)
        Me.BL4.Name = "BL4"
        Me.BL4.Size = New System.Drawing.Size(22, 22)
        Me.BL4.TabIndex = 437
        Me.BL4.UseVisualStyleBackColor = False
        '
        'Label97
        '
        Me.Label97.AutoEllipsis = True
        Me.Label97.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(537, 132)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(179, 13)
        Me.Label97.TabIndex = 436
        Me.Label97.Tag = "18"
        Me.Label97.Text = "Comp. T° esterna"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label90
        '
        Me.Label90.AutoEllipsis = True
        Me.Label90.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(537, 186)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(179, 13)
        Me.Label90.TabIndex = 434
        Me.Label90.Tag = "20"
        Me.Label90.Text = "Comunicaz. master"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoEllipsis = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(537, 105)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(179, 13)
        Me.Label12.TabIndex = 433
        Me.Label12.Tag = "17"
        Me.Label12.Text = "Comp. T° ambiente"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.AutoEllipsis = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(537, 159)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(179, 13)
        Me.Label14.TabIndex = 432
        Me.Label14.Tag = "19"
        Me.Label14.Text = "Zona 2"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoEllipsis = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(537, 78)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(179, 13)
        Me.Label16.TabIndex = 431
        Me.Label16.Tag = "16"
        Me.Label16.Text = "Sonda esterna"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.AutoEllipsis = True
        Me.Label23.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(537, 51)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(179, 13)
        Me.Label23.TabIndex = 430
        Me.Label23.Tag = "15"
        Me.Label23.Text = "Abilitazione richieste"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.AutoEllipsis = True
        Me.Label24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(537, 24)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(179, 13)
        Me.Label24.TabIndex = 429
        Me.Label24.Tag = ""
        Me.Label24.Text = "Kronos"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoEllipsis = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(10, 46)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(193, 13)
        Me.Label9.TabIndex = 427
        Me.Label9.Tag = "2"
        Me.Label9.Text = "Tipo"
        '
        'TB10
        '
        Me.TB10.BackColor = System.Drawing.Color.Lavender
        Me.TB10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB10.Location = New System.Drawing.Point(210, 265)
        Me.TB10.MaxLength = 25
        Me.TB10.Name = "TB10"
        Me.TB10.ReadOnly = True
        Me.TB10.Size = New System.Drawing.Size(257, 21)
        Me.TB10.TabIndex = 426
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GroupBox4)
        Me.GroupBox6.Controls.Add(Me.GroupBox4H)
        Me.GroupBox6.Controls.Add(Me.GroupBox11)
        Me.GroupBox6.Controls.Add(Me.GroupBox12)
        Me.GroupBox6.Location = New System.Drawing.Point(13, 374)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(310, 139)
        Me.GroupBox6.TabIndex = 412
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Tag = "29"
        Me.GroupBox6.Text = "Contatori ad impulsi"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TrackBar_CI3)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label61)
        Me.GroupBox4.Controls.Add(Me.Label62)
        Me.GroupBox4.Controls.Add(Me.Label63)
        Me.GroupBox4.Controls.Add(Me.Label64)
        Me.GroupBox4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(207, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(96, 114)
        Me.GroupBox4.TabIndex = 421
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "3"
        '
        'TrackBar_CI3
        '
        Me.TrackBar_CI3.AutoSize = False
        Me.TrackBar_CI3.Enabled = False
        Me.TrackBar_CI3.LargeChange = 1
        Me.TrackBar_CI3.Location = New System.Drawing.Point(3, 13)
        Me.TrackBar_CI3.Maximum = 5
        Me.TrackBar_CI3.Name = "TrackBar_CI3"
        Me.TrackBar_CI3.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar_CI3.Size = New System.Drawing.Size(34, 100)
        Me.TrackBar_CI3.TabIndex = 413
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(43, 92)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 13)
        Me.Label5.TabIndex = 415
        Me.Label5.Text = "OFF"
        '
        'Label7
        '
        Me.Label7.AutoEllipsis = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(43, 62)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 13)
        Me.Label7.TabIndex = 411
        Me.Label7.Text = "x1L"
        '
        'Label61
        '
        Me.Label61.AutoEllipsis = True
        Me.Label61.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(43, 77)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(49, 13)
        Me.Label61.TabIndex = 414
        Me.Label61.Text = "MBus"
        '
        'Label62
        '
        Me.Label62.AutoEllipsis = True
        Me.Label62.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(43, 47)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(49, 13)
        Me.Label62.TabIndex = 410
        Me.Label62.Text = "x10L"
        '
        'Label63
        '
        Me.Label63.AutoEllipsis = True
        Me.Label63.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(43, 32)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(49, 13)
        Me.Label63.TabIndex = 409
        Me.Label63.Text = "x100L"
        '
        'Label64
        '
        Me.Label64.AutoEllipsis = True
        Me.Label64.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(43, 17)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(49, 13)
        Me.Label64.TabIndex = 408
        Me.Label64.Text = "x1000L"
        '
        'GroupBox4H
        '
        Me.GroupBox4H.Controls.Add(Me.TrackBar_CI3H)
        Me.GroupBox4H.Controls.Add(Me.Label144)
        Me.GroupBox4H.Controls.Add(Me.Label146)
        Me.GroupBox4H.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4H.Location = New System.Drawing.Point(243, 16)
        Me.GroupBox4H.Name = "GroupBox4H"
        Me.GroupBox4H.Size = New System.Drawing.Size(96, 114)
        Me.GroupBox4H.TabIndex = 510
        Me.GroupBox4H.TabStop = False
        Me.GroupBox4H.Text = "3"
        Me.GroupBox4H.Visible = False
        '
        'TrackBar_CI3H
        '
        Me.TrackBar_CI3H.AutoSize = False
        Me.TrackBar_CI3H.Enabled = False
        Me.TrackBar_CI3H.LargeChange = 1
        Me.TrackBar_CI3H.Location = New System.Drawing.Point(3, 42)
        Me.TrackBar_CI3H.Maximum = 1
        Me.TrackBar_CI3H.Name = "TrackBar_CI3H"
        Me.TrackBar_CI3H.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar_CI3H.Size = New System.Drawing.Size(34, 42)
        Me.TrackBar_CI3H.TabIndex = 413
        '
        'Label144
        '
        Me.Label144.AutoEllipsis = True
        Me.Label144.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(43, 62)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(49, 13)
        Me.Label144.TabIndex = 411
        Me.Label144.Text = "x1L"
        '
        'Label146
        '
        Me.Label146.AutoEllipsis = True
        Me.Label146.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(43, 47)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(49, 13)
        Me.Label146.TabIndex = 410
        Me.Label146.Text = "x10L"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.TrackBar_CI2)
        Me.GroupBox11.Controls.Add(Me.Label18)
        Me.GroupBox11.Controls.Add(Me.Label19)
        Me.GroupBox11.Controls.Add(Me.Label20)
        Me.GroupBox11.Controls.Add(Me.Label21)
        Me.GroupBox11.Controls.Add(Me.Label22)
        Me.GroupBox11.Controls.Add(Me.Label65)
        Me.GroupBox11.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(107, 16)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(96, 114)
        Me.GroupBox11.TabIndex = 420
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "2"
        '
        'TrackBar_CI2
        '
        Me.TrackBar_CI2.AutoSize = False
        Me.TrackBar_CI2.Enabled = False
        Me.TrackBar_CI2.LargeChange = 1
        Me.TrackBar_CI2.Location = New System.Drawing.Point(3, 13)
        Me.TrackBar_CI2.Maximum = 5
        Me.TrackBar_CI2.Name = "TrackBar_CI2"
        Me.TrackBar_CI2.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar_CI2.Size = New System.Drawing.Size(34, 100)
        Me.TrackBar_CI2.TabIndex = 413
        '
        'Label18
        '
        Me.Label18.AutoEllipsis = True
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(43, 92)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(49, 13)
        Me.Label18.TabIndex = 415
        Me.Label18.Text = "OFF"
        '
        'Label19
        '
        Me.Label19.AutoEllipsis = True
        Me.Label19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(43, 62)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(49, 13)
        Me.Label19.TabIndex = 411
        Me.Label19.Text = "x1L"
        '
        'Label20
        '
        Me.Label20.AutoEllipsis = True
        Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(43, 77)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(49, 13)
        Me.Label20.TabIndex = 414
        Me.Label20.Text = "MBus"
        '
        'Label21
        '
        Me.Label21.AutoEllipsis = True
        Me.Label21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(43, 47)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(49, 13)
        Me.Label21.TabIndex = 410
        Me.Label21.Text = "x10L"
        '
        'Label22
        '
        Me.Label22.AutoEllipsis = True
        Me.Label22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(43, 32)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(49, 13)
        Me.Label22.TabIndex = 409
        Me.Label22.Text = "x100L"
        '
        'Label65
        '
        Me.Label65.AutoEllipsis = True
        Me.Label65.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(43, 17)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(49, 13)
        Me.Label65.TabIndex = 408
        Me.Label65.Text = "x1000L"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.TrackBar_CI1)
        Me.GroupBox12.Controls.Add(Me.Label66)
        Me.GroupBox12.Controls.Add(Me.Label67)
        Me.GroupBox12.Controls.Add(Me.Label68)
        Me.GroupBox12.Controls.Add(Me.Label69)
        Me.GroupBox12.Controls.Add(Me.Label80)
        Me.GroupBox12.Controls.Add(Me.Label81)
        Me.GroupBox12.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.Location = New System.Drawing.Point(7, 16)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(96, 114)
        Me.GroupBox12.TabIndex = 419
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "1"
        '
        'TrackBar_CI1
        '
        Me.TrackBar_CI1.AutoSize = False
        Me.TrackBar_CI1.Enabled = False
        Me.TrackBar_CI1.LargeChange = 1
        Me.TrackBar_CI1.Location = New System.Drawing.Point(3, 13)
        Me.TrackBar_CI1.Maximum = 5
        Me.TrackBar_CI1.Name = "TrackBar_CI1"
        Me.TrackBar_CI1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar_CI1.Size = New System.Drawing.Size(34, 100)
        Me.TrackBar_CI1.TabIndex = 413
        '
        'Label66
        '
        Me.Label66.AutoEllipsis = True
        Me.Label66.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(43, 92)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(49, 13)
        Me.Label66.TabIndex = 415
        Me.Label66.Text = "OFF"
        '
        'Label67
        '
        Me.Label67.AutoEllipsis = True
        Me.Label67.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(43, 62)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(49, 13)
        Me.Label67.TabIndex = 411
        Me.Label67.Text = "x1L"
        '
        'Label68
        '
        Me.Label68.AutoEllipsis = True
        Me.Label68.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(43, 77)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(49, 13)
        Me.Label68.TabIndex = 414
        Me.Label68.Text = "MBus"
        '
        'Label69
        '
        Me.Label69.AutoEllipsis = True
        Me.Label69.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(43, 47)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(49, 13)
        Me.Label69.TabIndex = 410
        Me.Label69.Text = "x10L"
        '
        'Label80
        '
        Me.Label80.AutoEllipsis = True
        Me.Label80.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(43, 32)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(49, 13)
        Me.Label80.TabIndex = 409
        Me.Label80.Text = "x100L"
        '
        'Label81
        '
        Me.Label81.AutoEllipsis = True
        Me.Label81.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(43, 17)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(49, 13)
        Me.Label81.TabIndex = 408
        Me.Label81.Text = "x1000L"
        '
        'TBI
        '
        Me.TBI.BackColor = System.Drawing.Color.Lavender
        Me.TBI.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBI.Location = New System.Drawing.Point(210, 20)
        Me.TBI.MaxLength = 7
        Me.TBI.Name = "TBI"
        Me.TBI.ReadOnly = True
        Me.TBI.Size = New System.Drawing.Size(257, 21)
        Me.TBI.TabIndex = 408
        '
        'BL2
        '
        Me.BL2.BackColor = System.Drawing.Color.DarkGreen
        Me.BL2.Location = New System.Drawing.Point(498, 46)
        Me.BL2.Name = "BL2"
        Me.BL2.Size = New System.Drawing.Size(22, 22)
        Me.BL2.TabIndex = 405
        Me.BL2.UseVisualStyleBackColor = False
        '
        'TB3
        '
        Me.TB3.BackColor = System.Drawing.Color.Lavender
        Me.TB3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB3.Location = New System.Drawing.Point(210, 66)
        Me.TB3.MaxLength = 7
        Me.TB3.Name = "TB3"
        Me.TB3.ReadOnly = True
        Me.TB3.Size = New System.Drawing.Size(257, 21)
        Me.TB3.TabIndex = 391
        '
        'BL3
        '
        Me.BL3.BackColor = System.Drawing.Color.DarkGreen
        Me.BL3.Location = New System.Drawing.Point(498, 73)
        Me.BL3.Name = "BL3"
        Me.BL3.Size = New System.Drawing.Size(22, 22)
        Me.BL3.TabIndex = 406
        Me.BL3.UseVisualStyleBackColor = False
        '
        'BL1
        '
        Me.BL1.BackColor = System.Drawing.Color.DarkGreen
        Me.BL1.Location = New System.Drawing.Point(498, 19)
        Me.BL1.Name = "BL1"
        Me.BL1.Size = New System.Drawing.Size(22, 22)
        Me.BL1.TabIndex = 404
        Me.BL1.UseVisualStyleBackColor = False
        '
        'TB4
        '
        Me.TB4.BackColor = System.Drawing.Color.Lavender
        Me.TB4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB4.Location = New System.Drawing.Point(210, 112)
        Me.TB4.MaxLength = 7
        Me.TB4.Name = "TB4"
        Me.TB4.ReadOnly = True
        Me.TB4.Size = New System.Drawing.Size(257, 21)
        Me.TB4.TabIndex = 383
        '
        'TB5
        '
        Me.TB5.BackColor = System.Drawing.Color.Lavender
        Me.TB5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB5.Location = New System.Drawing.Point(210, 135)
        Me.TB5.Name = "TB5"
        Me.TB5.ReadOnly = True
        Me.TB5.Size = New System.Drawing.Size(257, 21)
        Me.TB5.TabIndex = 384
        '
        'TB6
        '
        Me.TB6.AcceptsReturn = True
        Me.TB6.BackColor = System.Drawing.Color.Lavender
        Me.TB6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB6.Location = New System.Drawing.Point(210, 158)
        Me.TB6.MaxLength = 30
        Me.TB6.Name = "TB6"
        Me.TB6.ReadOnly = True
        Me.TB6.Size = New System.Drawing.Size(257, 21)
        Me.TB6.TabIndex = 385
        '
        'TB9
        '
        Me.TB9.BackColor = System.Drawing.Color.Lavender
        Me.TB9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB9.Location = New System.Drawing.Point(210, 242)
        Me.TB9.MaxLength = 15
        Me.TB9.Name = "TB9"
        Me.TB9.ReadOnly = True
        Me.TB9.Size = New System.Drawing.Size(257, 21)
        Me.TB9.TabIndex = 389
        '
        'TB8
        '
        Me.TB8.BackColor = System.Drawing.Color.Lavender
        Me.TB8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB8.Location = New System.Drawing.Point(210, 219)
        Me.TB8.MaxLength = 15
        Me.TB8.Name = "TB8"
        Me.TB8.ReadOnly = True
        Me.TB8.Size = New System.Drawing.Size(257, 21)
        Me.TB8.TabIndex = 388
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(193, 13)
        Me.Label2.TabIndex = 276
        Me.Label2.Tag = "1"
        Me.Label2.Text = "Indirizzo"
        '
        'Label59
        '
        Me.Label59.AutoEllipsis = True
        Me.Label59.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(10, 291)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(193, 13)
        Me.Label59.TabIndex = 286
        Me.Label59.Tag = "13"
        Me.Label59.Text = "Lingua"
        '
        'Label58
        '
        Me.Label58.AutoEllipsis = True
        Me.Label58.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(10, 268)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(193, 13)
        Me.Label58.TabIndex = 285
        Me.Label58.Tag = "12"
        Me.Label58.Text = "Note"
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 69)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(193, 13)
        Me.Label4.TabIndex = 277
        Me.Label4.Tag = "3"
        Me.Label4.Text = "Matricola"
        '
        'Label56
        '
        Me.Label56.AutoEllipsis = True
        Me.Label56.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(10, 245)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(193, 13)
        Me.Label56.TabIndex = 284
        Me.Label56.Tag = "11"
        Me.Label56.Text = "Nome inquilino"
        '
        'Label6
        '
        Me.Label6.AutoEllipsis = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(10, 138)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(193, 13)
        Me.Label6.TabIndex = 278
        Me.Label6.Tag = "5"
        Me.Label6.Text = "Versione FW Slave"
        '
        'Label11
        '
        Me.Label11.AutoEllipsis = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(10, 199)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(193, 13)
        Me.Label11.TabIndex = 280
        Me.Label11.Tag = "9"
        Me.Label11.Text = "Contatore"
        '
        'Label54
        '
        Me.Label54.AutoEllipsis = True
        Me.Label54.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(10, 115)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(193, 13)
        Me.Label54.TabIndex = 283
        Me.Label54.Tag = "4"
        Me.Label54.Text = "Codice SMS"
        '
        'Label15
        '
        Me.Label15.AutoEllipsis = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(10, 222)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(193, 13)
        Me.Label15.TabIndex = 282
        Me.Label15.Tag = "10"
        Me.Label15.Text = "Locazione"
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(10, 161)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(193, 13)
        Me.Label8.TabIndex = 279
        Me.Label8.Tag = "6"
        Me.Label8.Text = "Versione FW Kronos"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TP1)
        Me.TabControl1.Controls.Add(Me.TP2)
        Me.TabControl1.Controls.Add(Me.TP3)
        Me.TabControl1.Controls.Add(Me.TP4)
        Me.TabControl1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(9, 7)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(959, 631)
    End Sub

End Class
