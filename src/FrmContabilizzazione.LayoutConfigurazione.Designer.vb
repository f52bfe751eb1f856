Partial Class FrmContabilizzazione
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmContabilizzazione))
        Me.GroupBox11.Controls.Add(Me.Label3)
        Me.GroupBox11.Controls.Add(Me.Label1)
        Me.GroupBox11.Controls.Add(Me.Label60)
        Me.GroupBox11.Location = New System.Drawing.Point(690, 19)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(129, 122)
        Me.GroupBox11.TabIndex = 489
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Tag = "48"
        Me.GroupBox11.Text = "Stagione"
        '
        'TrackBar1
        '
        Me.TrackBar1.AutoSize = False
        Me.TrackBar1.Enabled = False
        Me.TrackBar1.LargeChange = 1
        Me.TrackBar1.Location = New System.Drawing.Point(10, 17)
        Me.TrackBar1.Maximum = 3
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar1.Size = New System.Drawing.Size(29, 97)
        Me.TrackBar1.TabIndex = 397
        '
        'Label45
        '
        Me.Label45.AutoEllipsis = True
        Me.Label45.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(45, 46)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(81, 13)
        Me.Label45.TabIndex = 473
        Me.Label45.Tag = "20"
        Me.Label45.Text = "Inverno"
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(45, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 13)
        Me.Label3.TabIndex = 472
        Me.Label3.Tag = "19"
        Me.Label3.Text = "Estate"
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(45, 69)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 13)
        Me.Label1.TabIndex = 474
        Me.Label1.Tag = "21"
        Me.Label1.Text = "Intermedia"
        '
        'Label60
        '
        Me.Label60.AutoEllipsis = True
        Me.Label60.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(45, 92)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(81, 13)
        Me.Label60.TabIndex = 475
        Me.Label60.Tag = "22"
        Me.Label60.Text = "Da sistema"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label83)
        Me.GroupBox10.Controls.Add(Me.NUD15)
        Me.GroupBox10.Controls.Add(Me.Label65)
        Me.GroupBox10.Controls.Add(Me.NUD16)
        Me.GroupBox10.Location = New System.Drawing.Point(597, 324)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(221, 139)
        Me.GroupBox10.TabIndex = 488
        Me.GroupBox10.TabStop = False
        '
        'Label83
        '
        Me.Label83.AutoEllipsis = True
        Me.Label83.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(8, 58)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(139, 13)
        Me.Label83.TabIndex = 477
        Me.Label83.Tag = "24"
        Me.Label83.Text = "Soglia umidità (%)"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NUD15
        '
        Me.NUD15.BackColor = System.Drawing.Color.White
        Me.NUD15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD15.Location = New System.Drawing.Point(149, 54)
        Me.NUD15.Name = "NUD15"
        Me.NUD15.ReadOnly = True
        Me.NUD15.Size = New System.Drawing.Size(59, 20)
        Me.NUD15.TabIndex = 478
        Me.NUD15.Tag = "20"
        Me.NUD15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label65
        '
        Me.Label65.AutoEllipsis = True
        Me.Label65.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(8, 81)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(139, 13)
        Me.Label65.TabIndex = 479
        Me.Label65.Tag = "25"
        Me.Label65.Text = "Offset umidità (%)"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NUD16
        '
        Me.NUD16.BackColor = System.Drawing.Color.White
        Me.NUD16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD16.Location = New System.Drawing.Point(149, 77)
        Me.NUD16.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUD16.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.NUD16.Name = "NUD16"
        Me.NUD16.ReadOnly = True
        Me.NUD16.Size = New System.Drawing.Size(59, 20)
        Me.NUD16.TabIndex = 480
        Me.NUD16.Tag = "20"
        Me.NUD16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB13
        '
        Me.LB13.BackColor = System.Drawing.Color.Lavender
        Me.LB13.Location = New System.Drawing.Point(215, 287)
        Me.LB13.Name = "LB13"
        Me.LB13.Size = New System.Drawing.Size(239, 19)
        Me.LB13.TabIndex = 438
        Me.LB13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.AutoEllipsis = True
        Me.Label25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(529, 141)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(154, 13)
        Me.Label25.TabIndex = 436
        Me.Label25.Tag = "17"
        Me.Label25.Text = "Sensore di umidità"
        '
        'BL8
        '
        Me.BL8.BackColor = System.Drawing.Color.DarkGreen
        Me.BL8.Location = New System.Drawing.Point(501, 136)
        Me.BL8.Name = "BL8"
        Me.BL8.Size = New System.Drawing.Size(22, 22)
        Me.BL8.TabIndex = 437
        Me.BL8.UseVisualStyleBackColor = False
        '
        'LabelDate
        '
        Me.LabelDate.BackColor = System.Drawing.Color.Lavender
        Me.LabelDate.Location = New System.Drawing.Point(358, 195)
        Me.LabelDate.Name = "LabelDate"
        Me.LabelDate.Size = New System.Drawing.Size(94, 19)
        Me.LabelDate.TabIndex = 435
        Me.LabelDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.AutoEllipsis = True
        Me.Label23.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(13, 197)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(193, 13)
        Me.Label23.TabIndex = 434
        Me.Label23.Tag = "9"
        Me.Label23.Text = "Contatore"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarMonthBackground = System.Drawing.Color.White
        Me.DateTimePicker1.CalendarTitleForeColor = System.Drawing.Color.White
        Me.DateTimePicker1.CalendarTrailingForeColor = System.Drawing.Color.Black
        Me.DateTimePicker1.Enabled = False
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(357, 194)
        Me.DateTimePicker1.MaxDate = New Date(2999, 12, 31, 0, 0, 0, 0)
        Me.DateTimePicker1.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.ShowUpDown = True
        Me.DateTimePicker1.Size = New System.Drawing.Size(114, 21)
        Me.DateTimePicker1.TabIndex = 433
        Me.DateTimePicker1.Value = New Date(2000, 1, 1, 0, 0, 0, 0)
        '
        'DUD2
        '
        Me.DUD2.BackColor = System.Drawing.Color.White
        Me.DUD2.Enabled = False
        Me.DUD2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD2.Items.Add("01")
        Me.DUD2.Items.Add("02")
        Me.DUD2.Items.Add("03")
        Me.DUD2.Items.Add("04")
        Me.DUD2.Items.Add("05")
        Me.DUD2.Items.Add("06")
        Me.DUD2.Items.Add("07")
        Me.DUD2.Items.Add("08")
        Me.DUD2.Items.Add("09")
        Me.DUD2.Location = New System.Drawing.Point(214, 286)
        Me.DUD2.Name = "DUD2"
        Me.DUD2.ReadOnly = True
        Me.DUD2.Size = New System.Drawing.Size(257, 21)
        Me.DUD2.TabIndex = 426
        '
        'ButtonL
        '
        Me.ButtonL.AutoEllipsis = True
        Me.ButtonL.Image = CType(resources.GetObject("ButtonL.Image"), System.Drawing.Image)
        Me.ButtonL.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonL.Location = New System.Drawing.Point(597, 480)
        Me.ButtonL.Name = "ButtonL"
        Me.ButtonL.Size = New System.Drawing.Size(100, 25)
        Me.ButtonL.TabIndex = 422
        Me.ButtonL.Tag = "29"
        Me.ButtonL.Text = "LEGGI"
        Me.ButtonL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonL.UseVisualStyleBackColor = True
        '
        'TB12
        '
        Me.TB12.BackColor = System.Drawing.Color.Lavender
        Me.TB12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB12.Location = New System.Drawing.Point(214, 263)
        Me.TB12.MaxLength = 25
        Me.TB12.Name = "TB12"
        Me.TB12.ReadOnly = True
        Me.TB12.Size = New System.Drawing.Size(257, 21)
        Me.TB12.TabIndex = 426
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GroupBox9)
        Me.GroupBox6.Controls.Add(Me.GroupBox8)
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Location = New System.Drawing.Point(16, 324)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(318, 139)
        Me.GroupBox6.TabIndex = 412
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Tag = "23"
        Me.GroupBox6.Text = "Contatori ad impulsi"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.TrackBar_CI3)
        Me.GroupBox9.Controls.Add(Me.Label51)
        Me.GroupBox9.Controls.Add(Me.Label52)
        Me.GroupBox9.Controls.Add(Me.Label61)
        Me.GroupBox9.Controls.Add(Me.Label62)
        Me.GroupBox9.Controls.Add(Me.Label63)
        Me.GroupBox9.Controls.Add(Me.Label64)
        Me.GroupBox9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(211, 16)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(96, 114)
        Me.GroupBox9.TabIndex = 418
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "3"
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
        'Label51
        '
        Me.Label51.AutoEllipsis = True
        Me.Label51.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(43, 92)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(49, 13)
        Me.Label51.TabIndex = 415
        Me.Label51.Text = "OFF"
        '
        'Label52
        '
        Me.Label52.AutoEllipsis = True
        Me.Label52.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(43, 62)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(49, 13)
        Me.Label52.TabIndex = 411
        Me.Label52.Text = "x1L"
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
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.TrackBar_CI2)
        Me.GroupBox8.Controls.Add(Me.Label18)
        Me.GroupBox8.Controls.Add(Me.Label46)
        Me.GroupBox8.Controls.Add(Me.Label47)
        Me.GroupBox8.Controls.Add(Me.Label48)
        Me.GroupBox8.Controls.Add(Me.Label49)
        Me.GroupBox8.Controls.Add(Me.Label50)
        Me.GroupBox8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(111, 16)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(96, 114)
        Me.GroupBox8.TabIndex = 417
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "2"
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
        'Label46
        '
        Me.Label46.AutoEllipsis = True
        Me.Label46.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(43, 62)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(49, 13)
        Me.Label46.TabIndex = 411
        Me.Label46.Text = "x1L"
        '
        'Label47
        '
        Me.Label47.AutoEllipsis = True
        Me.Label47.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(43, 77)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(49, 13)
        Me.Label47.TabIndex = 414
        Me.Label47.Text = "MBus"
        '
        'Label48
        '
        Me.Label48.AutoEllipsis = True
        Me.Label48.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(43, 47)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(49, 13)
        Me.Label48.TabIndex = 410
        Me.Label48.Text = "x10L"
        '
        'Label49
        '
        Me.Label49.AutoEllipsis = True
        Me.Label49.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(43, 32)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(49, 13)
        Me.Label49.TabIndex = 409
        Me.Label49.Text = "x100L"
        '
        'Label50
        '
        Me.Label50.AutoEllipsis = True
        Me.Label50.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(43, 17)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(49, 13)
        Me.Label50.TabIndex = 408
        Me.Label50.Text = "x1000L"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TrackBar_CI1)
        Me.GroupBox7.Controls.Add(Me.Label7)
        Me.GroupBox7.Controls.Add(Me.Label22)
        Me.GroupBox7.Controls.Add(Me.Label5)
        Me.GroupBox7.Controls.Add(Me.Label21)
        Me.GroupBox7.Controls.Add(Me.Label20)
        Me.GroupBox7.Controls.Add(Me.Label19)
        Me.GroupBox7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(11, 16)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(96, 114)
        Me.GroupBox7.TabIndex = 416
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "1"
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
        'Label7
        '
        Me.Label7.AutoEllipsis = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(43, 92)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 13)
        Me.Label7.TabIndex = 415
        Me.Label7.Text = "OFF"
        '
        'Label22
        '
        Me.Label22.AutoEllipsis = True
        Me.Label22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(43, 62)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(49, 13)
        Me.Label22.TabIndex = 411
        Me.Label22.Text = "x1L"
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(43, 77)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 13)
        Me.Label5.TabIndex = 414
        Me.Label5.Text = "MBus"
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
        'Label20
        '
        Me.Label20.AutoEllipsis = True
        Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(43, 32)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(49, 13)
        Me.Label20.TabIndex = 409
        Me.Label20.Text = "x100L"
        '
        'Label19
        '
        Me.Label19.AutoEllipsis = True
        Me.Label19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(43, 17)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(49, 13)
        Me.Label19.TabIndex = 408
        Me.Label19.Text = "x1000L"
        '
        'ButtonA
        '
        Me.ButtonA.AutoEllipsis = True
        Me.ButtonA.Enabled = False
        Me.ButtonA.Image = CType(resources.GetObject("ButtonA.Image"), System.Drawing.Image)
        Me.ButtonA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonA.Location = New System.Drawing.Point(125, 480)
        Me.ButtonA.Name = "ButtonA"
        Me.ButtonA.Size = New System.Drawing.Size(100, 25)
        Me.ButtonA.TabIndex = 425
        Me.ButtonA.Tag = "27"
        Me.ButtonA.Text = "ANNULLA"
        Me.ButtonA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonA.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoEllipsis = True
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(529, 24)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(154, 13)
        Me.Label17.TabIndex = 393
        Me.Label17.Tag = ""
        Me.Label17.Text = "Kronos"
        '
        'ButtonM
        '
        Me.ButtonM.AutoEllipsis = True
        Me.ButtonM.Image = CType(resources.GetObject("ButtonM.Image"), System.Drawing.Image)
        Me.ButtonM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonM.Location = New System.Drawing.Point(16, 480)
        Me.ButtonM.Name = "ButtonM"
        Me.ButtonM.Size = New System.Drawing.Size(100, 25)
        Me.ButtonM.TabIndex = 423
        Me.ButtonM.Tag = "26"
        Me.ButtonM.Text = "MODIFICA"
        Me.ButtonM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonM.UseVisualStyleBackColor = True
        '
        'Label53
        '
        Me.Label53.AutoEllipsis = True
        Me.Label53.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(529, 63)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(154, 13)
        Me.Label53.TabIndex = 394
        Me.Label53.Tag = "15"
        Me.Label53.Text = "Abilitazioni richieste"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Me.Label57.AutoEllipsis = True
        Me.Label57.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(530, 102)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(154, 13)
        Me.Label57.TabIndex = 395
        Me.Label57.Tag = "16"
        Me.Label57.Text = "Comunicaz. master"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TBI
        '
        Me.TBI.BackColor = System.Drawing.Color.Lavender
        Me.TBI.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBI.Location = New System.Drawing.Point(214, 19)
        Me.TBI.MaxLength = 7
        Me.TBI.Name = "TBI"
        Me.TBI.ReadOnly = True
        Me.TBI.Size = New System.Drawing.Size(257, 21)
        Me.TBI.TabIndex = 408
        '
        'BL2
        '
        Me.BL2.BackColor = System.Drawing.Color.DarkGreen
        Me.BL2.Location = New System.Drawing.Point(501, 58)
        Me.BL2.Name = "BL2"
        Me.BL2.Size = New System.Drawing.Size(22, 22)
        Me.BL2.TabIndex = 405
        Me.BL2.UseVisualStyleBackColor = False
        '
        'TB4
        '
        Me.TB4.BackColor = System.Drawing.Color.Lavender
        Me.TB4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB4.Location = New System.Drawing.Point(214, 65)
        Me.TB4.MaxLength = 7
        Me.TB4.Name = "TB4"
        Me.TB4.ReadOnly = True
        Me.TB4.Size = New System.Drawing.Size(257, 21)
        Me.TB4.TabIndex = 391
        '
        'BL3
        '
        Me.BL3.BackColor = System.Drawing.Color.DarkGreen
        Me.BL3.Location = New System.Drawing.Point(501, 97)
        Me.BL3.Name = "BL3"
        Me.BL3.Size = New System.Drawing.Size(22, 22)
        Me.BL3.TabIndex = 406
        Me.BL3.UseVisualStyleBackColor = False
        '
        'BL1
        '
        Me.BL1.BackColor = System.Drawing.Color.DarkGreen
        Me.BL1.Location = New System.Drawing.Point(501, 19)
        Me.BL1.Name = "BL1"
        Me.BL1.Size = New System.Drawing.Size(22, 22)
        Me.BL1.TabIndex = 404
        Me.BL1.UseVisualStyleBackColor = False
        '
        'TB5
        '
        Me.TB5.BackColor = System.Drawing.Color.Lavender
        Me.TB5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB5.Location = New System.Drawing.Point(214, 111)
        Me.TB5.MaxLength = 7
        Me.TB5.Name = "TB5"
        Me.TB5.ReadOnly = True
        Me.TB5.Size = New System.Drawing.Size(257, 21)
        Me.TB5.TabIndex = 383
        '
        'TB6
        '
        Me.TB6.BackColor = System.Drawing.Color.Lavender
        Me.TB6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB6.Location = New System.Drawing.Point(214, 134)
        Me.TB6.Name = "TB6"
        Me.TB6.ReadOnly = True
        Me.TB6.Size = New System.Drawing.Size(257, 21)
        Me.TB6.TabIndex = 384
        '
        'TB7
        '
        Me.TB7.AcceptsReturn = True
        Me.TB7.BackColor = System.Drawing.Color.Lavender
        Me.TB7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB7.Location = New System.Drawing.Point(214, 157)
        Me.TB7.MaxLength = 30
        Me.TB7.Name = "TB7"
        Me.TB7.ReadOnly = True
        Me.TB7.Size = New System.Drawing.Size(257, 21)
        Me.TB7.TabIndex = 385
        '
        'TB8
        '
        Me.TB8.BackColor = System.Drawing.Color.Lavender
        Me.TB8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB8.Location = New System.Drawing.Point(214, 194)
        Me.TB8.MaxLength = 30
        Me.TB8.Name = "TB8"
        Me.TB8.ReadOnly = True
        Me.TB8.Size = New System.Drawing.Size(137, 21)
        Me.TB8.TabIndex = 386
        '
        'TB11
        '
        Me.TB11.BackColor = System.Drawing.Color.Lavender
        Me.TB11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TB11.Location = New System.Drawing.Point(214, 240)
        Me.TB11.MaxLength = 15
        Me.TB11.Name = "TB11"
        Me.TB11.ReadOnly = True
        Me.TB11.Size = New System.Drawing.Size(257, 21)
        Me.TB11.TabIndex = 389
        '
        'TB10
        '
        Me.TB10.BackColor = System.Drawing.Color.Lavender
        Me.TB10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB10.Location = New System.Drawing.Point(214, 217)
        Me.TB10.MaxLength = 15
        Me.TB10.Name = "TB10"
        Me.TB10.ReadOnly = True
        Me.TB10.Size = New System.Drawing.Size(257, 21)
        Me.TB10.TabIndex = 388
        '
        'TP2
        '
        Me.TP2.BackColor = System.Drawing.Color.Lavender
        Me.TP2.Controls.Add(Me.GroupBox2)
        Me.TP2.Location = New System.Drawing.Point(4, 22)
        Me.TP2.Name = "TP2"
        Me.TP2.Padding = New System.Windows.Forms.Padding(3)
        Me.TP2.Size = New System.Drawing.Size(951, 591)
        Me.TP2.TabIndex = 1
        Me.TP2.Tag = "70"
        Me.TP2.Text = "STATO - FORZATURE"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button3)
        Me.GroupBox2.Controls.Add(Me.ButtonMC)
        Me.GroupBox2.Controls.Add(Me.Label88)
        Me.GroupBox2.Controls.Add(Me.TA)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.ButtonLS)
        Me.GroupBox2.Controls.Add(Me.L99)
        Me.GroupBox2.Controls.Add(Me.L98)
        Me.GroupBox2.Controls.Add(Me.Label97)
        Me.GroupBox2.Controls.Add(Me.L96)
        Me.GroupBox2.Controls.Add(Me.L95)
        Me.GroupBox2.Controls.Add(Me.L93)
        Me.GroupBox2.Controls.Add(Me.Label93)
        Me.GroupBox2.Controls.Add(Me.Label92)
        Me.GroupBox2.Controls.Add(Me.L92)
        Me.GroupBox2.Controls.Add(Me.L91)
        Me.GroupBox2.Controls.Add(Me.L90)
        Me.GroupBox2.Controls.Add(Me.L94)
        Me.GroupBox2.Controls.Add(Me.Label87)
        Me.GroupBox2.Controls.Add(Me.Label76)
        Me.GroupBox2.Controls.Add(Me.L2_F2)
        Me.GroupBox2.Controls.Add(Me.Label86)
        Me.GroupBox2.Controls.Add(Me.L17)
        Me.GroupBox2.Controls.Add(Me.L25)
        Me.GroupBox2.Controls.Add(Me.L16)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.L15)
        Me.GroupBox2.Controls.Add(Me.L12)
        Me.GroupBox2.Controls.Add(Me.L14)
        Me.GroupBox2.Controls.Add(Me.L11)
        Me.GroupBox2.Controls.Add(Me.L13)
        Me.GroupBox2.Controls.Add(Me.L10)
        Me.GroupBox2.Controls.Add(Me.L23)
        Me.GroupBox2.Controls.Add(Me.L9)
        Me.GroupBox2.Controls.Add(Me.L22)
        Me.GroupBox2.Controls.Add(Me.L8)
        Me.GroupBox2.Controls.Add(Me.L21)
        Me.GroupBox2.Controls.Add(Me.L7)
        Me.GroupBox2.Controls.Add(Me.L20)
        Me.GroupBox2.Controls.Add(Me.L6)
        Me.GroupBox2.Controls.Add(Me.L19)
        Me.GroupBox2.Controls.Add(Me.L5)
        Me.GroupBox2.Controls.Add(Me.L18)
        Me.GroupBox2.Controls.Add(Me.L4)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.L3)
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Controls.Add(Me.L2_F1)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.L1)
        Me.GroupBox2.Controls.Add(Me.Label39)
        Me.GroupBox2.Controls.Add(Me.Label55)
        Me.GroupBox2.Controls.Add(Me.Label42)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.Label41)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.Label40)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Location = New System.Drawing.Point(11, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(921, 514)
        Me.GroupBox2.TabIndex = 409
        Me.GroupBox2.TabStop = False
        '
        'Button3
        '
        Me.Button3.AutoEllipsis = True
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.Location = New System.Drawing.Point(549, 364)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(107, 22)
        Me.Button3.TabIndex = 492
        Me.Button3.Tag = ""
        Me.Button3.Text = "RESTART"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'ButtonMC
        '
        Me.ButtonMC.AutoEllipsis = True
        Me.ButtonMC.Image = CType(resources.GetObject("ButtonMC.Image"), System.Drawing.Image)
        Me.ButtonMC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonMC.Location = New System.Drawing.Point(421, 364)
        Me.ButtonMC.Name = "ButtonMC"
        Me.ButtonMC.Size = New System.Drawing.Size(107, 22)
        Me.ButtonMC.TabIndex = 433
        Me.ButtonMC.Tag = "26"
        Me.ButtonMC.Text = "MODIFICA"
        Me.ButtonMC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonMC.UseVisualStyleBackColor = True
        Me.ButtonMC.Visible = False
        '
        'Label88
        '
        Me.Label88.AutoEllipsis = True
        Me.Label88.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Blue
        Me.Label88.Location = New System.Drawing.Point(418, 231)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(185, 13)
        Me.Label88.TabIndex = 432
        Me.Label88.Tag = "56"
        Me.Label88.Text = "ALLARMI PRESENTI"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TA
        '
        Me.TA.BackColor = System.Drawing.Color.White
        Me.TA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TA.ForeColor = System.Drawing.Color.Red
        Me.TA.Location = New System.Drawing.Point(421, 246)
        Me.TA.Multiline = True
        Me.TA.Name = "TA"
        Me.TA.ReadOnly = True
        Me.TA.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TA.Size = New System.Drawing.Size(475, 90)
        Me.TA.TabIndex = 431
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.DUD15)
        Me.GroupBox4.Controls.Add(Me.CB6)
        Me.GroupBox4.Controls.Add(Me.CB7)
        Me.GroupBox4.Controls.Add(Me.Label75)
        Me.GroupBox4.Controls.Add(Me.DTPF)
        Me.GroupBox4.Controls.Add(Me.BF_ON)
        Me.GroupBox4.Controls.Add(Me.BF_OFF)
        Me.GroupBox4.Controls.Add(Me.DUD14)
        Me.GroupBox4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Location = New System.Drawing.Point(421, 421)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(475, 76)
        Me.GroupBox4.TabIndex = 410
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Tag = "57"
        Me.GroupBox4.Text = "FORZATURE"
        '
        'DUD15
        '
        Me.DUD15.BackColor = System.Drawing.Color.White
        Me.DUD15.Enabled = False
        Me.DUD15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD15.ForeColor = System.Drawing.Color.RoyalBlue
        Me.DUD15.Items.Add("OFF")
        Me.DUD15.Items.Add("ON")
        Me.DUD15.Location = New System.Drawing.Point(117, 46)
        Me.DUD15.Name = "DUD15"
        Me.DUD15.ReadOnly = True
        Me.DUD15.Size = New System.Drawing.Size(65, 21)
        Me.DUD15.TabIndex = 482
        Me.DUD15.Text = "OFF"
        Me.DUD15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CB6
        '
        Me.CB6.AutoEllipsis = True
        Me.CB6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB6.ForeColor = System.Drawing.Color.Black
        Me.CB6.Location = New System.Drawing.Point(16, 26)
        Me.CB6.Name = "CB6"
        Me.CB6.Size = New System.Drawing.Size(94, 17)
        Me.CB6.TabIndex = 481
        Me.CB6.Tag = "80"
        Me.CB6.Text = "Uscita F1"
        Me.CB6.UseVisualStyleBackColor = True
        '
        'CB7
        '
        Me.CB7.AutoEllipsis = True
        Me.CB7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB7.ForeColor = System.Drawing.Color.Black
        Me.CB7.Location = New System.Drawing.Point(16, 47)
        Me.CB7.Name = "CB7"
        Me.CB7.Size = New System.Drawing.Size(94, 17)
        Me.CB7.TabIndex = 480
        Me.CB7.Tag = "81"
        Me.CB7.Text = "Uscita F2"
        Me.CB7.UseVisualStyleBackColor = True
        '
        'Label75
        '
        Me.Label75.AutoEllipsis = True
        Me.Label75.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label75.Location = New System.Drawing.Point(225, 37)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(83, 13)
        Me.Label75.TabIndex = 479
        Me.Label75.Tag = "58"
        Me.Label75.Text = "TIMEOUT"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DTPF
        '
        Me.DTPF.CalendarFont = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPF.CustomFormat = "hh:mm"
        Me.DTPF.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPF.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DTPF.Location = New System.Drawing.Point(314, 33)
        Me.DTPF.Name = "DTPF"
        Me.DTPF.ShowUpDown = True
        Me.DTPF.Size = New System.Drawing.Size(80, 21)
        Me.DTPF.TabIndex = 476
        Me.DTPF.Value = New Date(2010, 4, 20, 0, 0, 0, 0)
        '
        'BF_ON
        '
        Me.BF_ON.BackColor = System.Drawing.Color.White
        Me.BF_ON.BackgroundImage = CType(resources.GetObject("BF_ON.BackgroundImage"), System.Drawing.Image)
        Me.BF_ON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BF_ON.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BF_ON.Location = New System.Drawing.Point(400, 32)
        Me.BF_ON.Name = "BF_ON"
        Me.BF_ON.Size = New System.Drawing.Size(30, 23)
        Me.BF_ON.TabIndex = 477
        Me.BF_ON.UseVisualStyleBackColor = False
        '
        'BF_OFF
        '
        Me.BF_OFF.BackColor = System.Drawing.Color.White
        Me.BF_OFF.BackgroundImage = CType(resources.GetObject("BF_OFF.BackgroundImage"), System.Drawing.Image)
        Me.BF_OFF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BF_OFF.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BF_OFF.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BF_OFF.Location = New System.Drawing.Point(435, 32)
        Me.BF_OFF.Name = "BF_OFF"
        Me.BF_OFF.Size = New System.Drawing.Size(30, 23)
        Me.BF_OFF.TabIndex = 478
        Me.BF_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BF_OFF.UseVisualStyleBackColor = False
        '
        'DUD14
        '
        Me.DUD14.BackColor = System.Drawing.Color.White
        Me.DUD14.Enabled = False
        Me.DUD14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD14.ForeColor = System.Drawing.Color.RoyalBlue
        Me.DUD14.Items.Add("OFF")
        Me.DUD14.Items.Add("ON")
        Me.DUD14.Location = New System.Drawing.Point(117, 23)
        Me.DUD14.Name = "DUD14"
        Me.DUD14.ReadOnly = True
        Me.DUD14.Size = New System.Drawing.Size(65, 21)
        Me.DUD14.TabIndex = 458
        Me.DUD14.Text = "OFF"
        Me.DUD14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonLS
        '
        Me.ButtonLS.AutoEllipsis = True
        Me.ButtonLS.Image = CType(resources.GetObject("ButtonLS.Image"), System.Drawing.Image)
        Me.ButtonLS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonLS.Location = New System.Drawing.Point(759, 359)
        Me.ButtonLS.Name = "ButtonLS"
        Me.ButtonLS.Size = New System.Drawing.Size(137, 33)
        Me.ButtonLS.TabIndex = 386
        Me.ButtonLS.Tag = "29"
        Me.ButtonLS.Text = "LEGGI"
        Me.ButtonLS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonLS.UseVisualStyleBackColor = True
        '
        'L99
        '
        Me.L99.AutoEllipsis = True
        Me.L99.BackColor = System.Drawing.Color.White
        Me.L99.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L99.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L99.Location = New System.Drawing.Point(222, 85)
        Me.L99.Name = "L99"
        Me.L99.Size = New System.Drawing.Size(137, 21)
        Me.L99.TabIndex = 430
        Me.L99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L98
        '
        Me.L98.AutoEllipsis = True
        Me.L98.BackColor = System.Drawing.Color.White
        Me.L98.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L98.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L98.Location = New System.Drawing.Point(222, 177)
        Me.L98.Name = "L98"
        Me.L98.Size = New System.Drawing.Size(137, 21)
        Me.L98.TabIndex = 429
        Me.L98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Me.Label97.AutoEllipsis = True
        Me.Label97.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Blue
        Me.Label97.Location = New System.Drawing.Point(418, 21)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(185, 13)
        Me.Label97.TabIndex = 428
        Me.Label97.Tag = ""
        Me.Label97.Text = "Kronos"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L96
        '
        Me.L96.BackColor = System.Drawing.Color.White
        Me.L96.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L96.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L96.Location = New System.Drawing.Point(759, 177)
        Me.L96.Name = "L96"
        Me.L96.Size = New System.Drawing.Size(137, 21)
        Me.L96.TabIndex = 427
        Me.L96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L95
        '
        Me.L95.BackColor = System.Drawing.Color.White
        Me.L95.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L95.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L95.Location = New System.Drawing.Point(759, 154)
        Me.L95.Name = "L95"
        Me.L95.Size = New System.Drawing.Size(137, 21)
        Me.L95.TabIndex = 426
        Me.L95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L93
        '
        Me.L93.BackColor = System.Drawing.Color.White
        Me.L93.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L93.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L93.Location = New System.Drawing.Point(759, 108)
        Me.L93.Name = "L93"
        Me.L93.Size = New System.Drawing.Size(137, 21)
        Me.L93.TabIndex = 425
        Me.L93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label93
        '
        Me.Label93.AutoEllipsis = True
        Me.Label93.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Blue
        Me.Label93.Location = New System.Drawing.Point(756, 21)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(137, 13)
        Me.Label93.TabIndex = 424
        Me.Label93.Tag = "85"
        Me.Label93.Text = "Zona 2"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label92
        '
        Me.Label92.AutoEllipsis = True
        Me.Label92.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Blue
        Me.Label92.Location = New System.Drawing.Point(613, 21)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(140, 13)
        Me.Label92.TabIndex = 423
        Me.Label92.Tag = "84"
        Me.Label92.Text = "Zona 1"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub
End Class
