Partial Class FrmCaldaiaL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCaldaiaL1))
        Me.LabelS4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelS4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelS4.Location = New System.Drawing.Point(391, 160)
        Me.LabelS4.Name = "LabelS4"
        Me.LabelS4.Size = New System.Drawing.Size(79, 19)
        Me.LabelS4.TabIndex = 463
        Me.LabelS4.Text = " "
        Me.LabelS4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_PF_2.BackColor = System.Drawing.Color.White
        Me.Label_PF_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PF_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PF_2.Location = New System.Drawing.Point(432, 321)
        Me.Label_PF_2.Name = "Label_PF_2"
        Me.Label_PF_2.Size = New System.Drawing.Size(38, 19)
        Me.Label_PF_2.TabIndex = 581
        Me.Label_PF_2.Text = " "
        Me.Label_PF_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelS3.BackColor = System.Drawing.Color.White
        Me.LabelS3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelS3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelS3.Location = New System.Drawing.Point(391, 140)
        Me.LabelS3.Name = "LabelS3"
        Me.LabelS3.Size = New System.Drawing.Size(79, 19)
        Me.LabelS3.TabIndex = 462
        Me.LabelS3.Text = " "
        Me.LabelS3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GroupBox3.Controls.Add(Me.DUD_Bruc)
        Me.GroupBox3.Controls.Add(Me.CB_F2)
        Me.GroupBox3.Controls.Add(Me.DUD_R2)
        Me.GroupBox3.Controls.Add(Me.DUD_R1)
        Me.GroupBox3.Controls.Add(Me.CB_F3)
        Me.GroupBox3.Controls.Add(Me.BF_end)
        Me.GroupBox3.Controls.Add(Me.BF_start)
        Me.GroupBox3.Controls.Add(Me.DTP_T)
        Me.GroupBox3.Controls.Add(Me.CB_F1)
        Me.GroupBox3.Controls.Add(Me.Label230)
        Me.GroupBox3.Controls.Add(Me.CB_F4)
        Me.GroupBox3.Controls.Add(Me.DUD_OutT6T7)
        Me.GroupBox3.Controls.Add(Me.DUD_OutT6T8)
        Me.GroupBox3.Controls.Add(Me.Label228)
        Me.GroupBox3.Controls.Add(Me.CB_F5)
        Me.GroupBox3.Controls.Add(Me.NUD_010V)
        Me.GroupBox3.Controls.Add(Me.CB_F6)
        Me.GroupBox3.Location = New System.Drawing.Point(644, 394)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(310, 147)
        Me.GroupBox3.TabIndex = 576
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Tag = "145"
        Me.GroupBox3.Text = "FORZATURE"
        Me.DUD_Bruc.BackColor = System.Drawing.Color.White
        Me.DUD_Bruc.Enabled = False
        Me.DUD_Bruc.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_Bruc.ForeColor = System.Drawing.Color.Black
        Me.DUD_Bruc.Items.Add("ON")
        Me.DUD_Bruc.Items.Add("OFF")
        Me.DUD_Bruc.Location = New System.Drawing.Point(50, 19)
        Me.DUD_Bruc.Name = "DUD_Bruc"
        Me.DUD_Bruc.ReadOnly = True
        Me.DUD_Bruc.Size = New System.Drawing.Size(75, 18)
        Me.DUD_Bruc.TabIndex = 527
        Me.DUD_Bruc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CB_F2.AutoSize = True
        Me.CB_F2.Location = New System.Drawing.Point(17, 41)
        Me.CB_F2.Name = "CB_F2"
        Me.CB_F2.Size = New System.Drawing.Size(15, 14)
        Me.CB_F2.TabIndex = 540
        Me.CB_F2.UseVisualStyleBackColor = True
        Me.DUD_R2.BackColor = System.Drawing.Color.White
        Me.DUD_R2.Enabled = False
        Me.DUD_R2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_R2.ForeColor = System.Drawing.Color.Black
        Me.DUD_R2.Items.Add("ON")
        Me.DUD_R2.Items.Add("OFF")
        Me.DUD_R2.Location = New System.Drawing.Point(50, 99)
        Me.DUD_R2.Name = "DUD_R2"
        Me.DUD_R2.ReadOnly = True
        Me.DUD_R2.Size = New System.Drawing.Size(75, 18)
        Me.DUD_R2.TabIndex = 538
        Me.DUD_R2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DUD_R1.BackColor = System.Drawing.Color.White
        Me.DUD_R1.Enabled = False
        Me.DUD_R1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_R1.ForeColor = System.Drawing.Color.Black
        Me.DUD_R1.Items.Add("ON")
        Me.DUD_R1.Items.Add("OFF")
        Me.DUD_R1.Location = New System.Drawing.Point(50, 79)
        Me.DUD_R1.Name = "DUD_R1"
        Me.DUD_R1.ReadOnly = True
        Me.DUD_R1.Size = New System.Drawing.Size(75, 18)
        Me.DUD_R1.TabIndex = 537
        Me.DUD_R1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CB_F3.AutoSize = True
        Me.CB_F3.Location = New System.Drawing.Point(17, 61)
        Me.CB_F3.Name = "CB_F3"
        Me.CB_F3.Size = New System.Drawing.Size(15, 14)
        Me.CB_F3.TabIndex = 541
        Me.CB_F3.UseVisualStyleBackColor = True
        Me.BF_end.BackColor = System.Drawing.Color.White
        Me.BF_end.BackgroundImage = CType(resources.GetObject("BF_end.BackgroundImage"), System.Drawing.Image)
        Me.BF_end.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BF_end.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BF_end.Location = New System.Drawing.Point(182, 74)
        Me.BF_end.Name = "BF_end"
        Me.BF_end.Size = New System.Drawing.Size(25, 25)
        Me.BF_end.TabIndex = 405
        Me.BF_end.UseVisualStyleBackColor = False
        Me.BF_start.BackColor = System.Drawing.Color.White
        Me.BF_start.BackgroundImage = CType(resources.GetObject("BF_start.BackgroundImage"), System.Drawing.Image)
        Me.BF_start.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BF_start.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BF_start.Location = New System.Drawing.Point(152, 74)
        Me.BF_start.Name = "BF_start"
        Me.BF_start.Size = New System.Drawing.Size(25, 25)
        Me.BF_start.TabIndex = 404
        Me.BF_start.UseVisualStyleBackColor = False
        Me.DTP_T.CalendarFont = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_T.CustomFormat = "HH:mm:ss"
        Me.DTP_T.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_T.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTP_T.Location = New System.Drawing.Point(216, 76)
        Me.DTP_T.Name = "DTP_T"
        Me.DTP_T.ShowUpDown = True
        Me.DTP_T.Size = New System.Drawing.Size(81, 21)
        Me.DTP_T.TabIndex = 403
        Me.DTP_T.Value = New Date(2010, 4, 20, 0, 0, 0, 0)
        Me.CB_F1.AutoSize = True
        Me.CB_F1.Location = New System.Drawing.Point(17, 21)
        Me.CB_F1.Name = "CB_F1"
        Me.CB_F1.Size = New System.Drawing.Size(15, 14)
        Me.CB_F1.TabIndex = 523
        Me.CB_F1.UseVisualStyleBackColor = True
        Me.Label230.AutoEllipsis = True
        Me.Label230.AutoSize = True
        Me.Label230.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.Location = New System.Drawing.Point(214, 63)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(46, 12)
        Me.Label230.TabIndex = 406
        Me.Label230.Tag = "201"
        Me.Label230.Text = "Timeout"
        Me.CB_F4.AutoSize = True
        Me.CB_F4.Location = New System.Drawing.Point(17, 81)
        Me.CB_F4.Name = "CB_F4"
        Me.CB_F4.Size = New System.Drawing.Size(15, 14)
        Me.CB_F4.TabIndex = 549
        Me.CB_F4.UseVisualStyleBackColor = True
        Me.DUD_OutT6T7.BackColor = System.Drawing.Color.White
        Me.DUD_OutT6T7.Enabled = False
        Me.DUD_OutT6T7.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_OutT6T7.ForeColor = System.Drawing.Color.Black
        Me.DUD_OutT6T7.Items.Add("ON")
        Me.DUD_OutT6T7.Items.Add("OFF")
        Me.DUD_OutT6T7.Location = New System.Drawing.Point(50, 39)
        Me.DUD_OutT6T7.Name = "DUD_OutT6T7"
        Me.DUD_OutT6T7.ReadOnly = True
        Me.DUD_OutT6T7.Size = New System.Drawing.Size(75, 18)
        Me.DUD_OutT6T7.TabIndex = 550
        Me.DUD_OutT6T7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DUD_OutT6T8.BackColor = System.Drawing.Color.White
        Me.DUD_OutT6T8.Enabled = False
        Me.DUD_OutT6T8.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_OutT6T8.ForeColor = System.Drawing.Color.Black
        Me.DUD_OutT6T8.Items.Add("ON")
        Me.DUD_OutT6T8.Items.Add("OFF")
        Me.DUD_OutT6T8.Location = New System.Drawing.Point(50, 59)
        Me.DUD_OutT6T8.Name = "DUD_OutT6T8"
        Me.DUD_OutT6T8.ReadOnly = True
        Me.DUD_OutT6T8.Size = New System.Drawing.Size(75, 18)
        Me.DUD_OutT6T8.TabIndex = 551
        Me.DUD_OutT6T8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label228.AutoSize = True
        Me.Label228.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.Location = New System.Drawing.Point(129, 121)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(29, 13)
        Me.Label228.TabIndex = 562
        Me.Label228.Text = "(%)"
        Me.CB_F5.AutoSize = True
        Me.CB_F5.Location = New System.Drawing.Point(17, 101)
        Me.CB_F5.Name = "CB_F5"
        Me.CB_F5.Size = New System.Drawing.Size(15, 14)
        Me.CB_F5.TabIndex = 554
        Me.CB_F5.UseVisualStyleBackColor = True
        Me.NUD_010V.BackColor = System.Drawing.Color.White
        Me.NUD_010V.Enabled = False
        Me.NUD_010V.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_010V.ForeColor = System.Drawing.Color.Black
        Me.NUD_010V.Location = New System.Drawing.Point(50, 119)
        Me.NUD_010V.Name = "NUD_010V"
        Me.NUD_010V.Size = New System.Drawing.Size(75, 18)
        Me.NUD_010V.TabIndex = 561
        Me.NUD_010V.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CB_F6.AutoSize = True
        Me.CB_F6.Location = New System.Drawing.Point(17, 121)
        Me.CB_F6.Name = "CB_F6"
        Me.CB_F6.Size = New System.Drawing.Size(15, 14)
        Me.CB_F6.TabIndex = 555
        Me.CB_F6.UseVisualStyleBackColor = True
        Me.Label218.AutoEllipsis = True
        Me.Label218.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.Location = New System.Drawing.Point(31, 223)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(275, 13)
        Me.Label218.TabIndex = 519
        Me.Label218.Tag = "174"
        Me.Label218.Text = "ALIMENTAZIONE BRUCIATORE"
        Me.LabelS7.BackColor = System.Drawing.Color.White
        Me.LabelS7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelS7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelS7.Location = New System.Drawing.Point(391, 220)
        Me.LabelS7.Name = "LabelS7"
        Me.LabelS7.Size = New System.Drawing.Size(79, 19)
        Me.LabelS7.TabIndex = 520
        Me.LabelS7.Text = " "
        Me.LabelS7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label232.AutoEllipsis = True
        Me.Label232.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label232.Location = New System.Drawing.Point(360, 307)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(62, 13)
        Me.Label232.TabIndex = 580
        Me.Label232.Tag = "196"
        Me.Label232.Text = "Stadio 1"
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label301.AutoEllipsis = True
        Me.Label301.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label301.Location = New System.Drawing.Point(31, 163)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(136, 13)
        Me.Label301.TabIndex = 459
        Me.Label301.Tag = "171"
        Me.Label301.Text = "IN PT3"
        Me.Label_PF_1.BackColor = System.Drawing.Color.White
        Me.Label_PF_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PF_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PF_1.Location = New System.Drawing.Point(391, 321)
        Me.Label_PF_1.Name = "Label_PF_1"
        Me.Label_PF_1.Size = New System.Drawing.Size(38, 19)
        Me.Label_PF_1.TabIndex = 579
        Me.Label_PF_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label216.AutoEllipsis = True
        Me.Label216.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.Location = New System.Drawing.Point(31, 203)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(275, 13)
        Me.Label216.TabIndex = 517
        Me.Label216.Tag = "143"
        Me.Label216.Text = "ALLARME BLOCCO BRUCIATORE"
        Me.Label300.AutoEllipsis = True
        Me.Label300.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label300.Location = New System.Drawing.Point(31, 143)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(136, 13)
        Me.Label300.TabIndex = 458
        Me.Label300.Tag = "170"
        Me.Label300.Text = "IN PT2"
        Me.Label243.AutoEllipsis = True
        Me.Label243.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.Location = New System.Drawing.Point(437, 307)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(62, 13)
        Me.Label243.TabIndex = 578
        Me.Label243.Tag = "197"
        Me.Label243.Text = "Stadio 2"
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelS6.BackColor = System.Drawing.Color.White
        Me.LabelS6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelS6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelS6.Location = New System.Drawing.Point(391, 200)
        Me.LabelS6.Name = "LabelS6"
        Me.LabelS6.Size = New System.Drawing.Size(79, 19)
        Me.LabelS6.TabIndex = 518
        Me.LabelS6.Text = " "
        Me.LabelS6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelS5.BackColor = System.Drawing.Color.White
        Me.LabelS5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelS5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelS5.Location = New System.Drawing.Point(391, 180)
        Me.LabelS5.Name = "LabelS5"
        Me.LabelS5.Size = New System.Drawing.Size(79, 19)
        Me.LabelS5.TabIndex = 454
        Me.LabelS5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label195.AutoEllipsis = True
        Me.Label195.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.Location = New System.Drawing.Point(31, 324)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(149, 13)
        Me.Label195.TabIndex = 577
        Me.Label195.Tag = "187"
        Me.Label195.Text = "PRESENZA FIAMMA"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label119.AutoEllipsis = True
        Me.Label119.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(31, 183)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(136, 13)
        Me.Label119.TabIndex = 450
        Me.Label119.Tag = "172"
        Me.Label119.Text = "IN 0 - 10 V"
        Me.PanelBlocks.BackColor = System.Drawing.Color.White
        Me.PanelBlocks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelBlocks.Location = New System.Drawing.Point(391, 341)
        Me.PanelBlocks.Name = "PanelBlocks"
        Me.PanelBlocks.Size = New System.Drawing.Size(79, 19)
        Me.PanelBlocks.TabIndex = 575
        Me.LabelS2.BackColor = System.Drawing.Color.White
        Me.LabelS2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelS2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelS2.Location = New System.Drawing.Point(391, 120)
        Me.LabelS2.Name = "LabelS2"
        Me.LabelS2.Size = New System.Drawing.Size(79, 19)
        Me.LabelS2.TabIndex = 453
        Me.LabelS2.Text = " "
        Me.LabelS2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label118.AutoEllipsis = True
        Me.Label118.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(31, 123)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(136, 13)
        Me.Label118.TabIndex = 449
        Me.Label118.Tag = "169"
        Me.Label118.Text = "IN NTC"
        Me.Label_Cont_R1.BackColor = System.Drawing.Color.White
        Me.Label_Cont_R1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Cont_R1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Cont_R1.Location = New System.Drawing.Point(514, 473)
        Me.Label_Cont_R1.Name = "Label_Cont_R1"
        Me.Label_Cont_R1.Size = New System.Drawing.Size(78, 19)
        Me.Label_Cont_R1.TabIndex = 572
        Me.Label_Cont_R1.Text = " "
        Me.Label_Cont_R1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelS1.BackColor = System.Drawing.Color.White
        Me.LabelS1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelS1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelS1.Location = New System.Drawing.Point(391, 100)
        Me.LabelS1.Name = "LabelS1"
        Me.LabelS1.Size = New System.Drawing.Size(79, 19)
        Me.LabelS1.TabIndex = 484
        Me.LabelS1.Text = " "
        Me.LabelS1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label117.AutoEllipsis = True
        Me.Label117.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(31, 103)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(275, 13)
        Me.Label117.TabIndex = 485
        Me.Label117.Tag = "168"
        Me.Label117.Text = "TEMPERATURA CALDAIA (PT1)"
        Me.Label223.AutoEllipsis = True
        Me.Label223.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.Location = New System.Drawing.Point(498, 447)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(114, 25)
        Me.Label223.TabIndex = 571
        Me.Label223.Tag = "200"
        Me.Label223.Text = "Contatori tempo attivazione (ore)"
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Cont_R2.BackColor = System.Drawing.Color.White
        Me.Label_Cont_R2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Cont_R2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Cont_R2.Location = New System.Drawing.Point(514, 493)
        Me.Label_Cont_R2.Name = "Label_Cont_R2"
        Me.Label_Cont_R2.Size = New System.Drawing.Size(78, 19)
        Me.Label_Cont_R2.TabIndex = 570
        Me.Label_Cont_R2.Text = " "
        Me.Label_Cont_R2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_010V.BackColor = System.Drawing.Color.White
        Me.Label_010V.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_010V.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_010V.Location = New System.Drawing.Point(391, 513)
        Me.Label_010V.Name = "Label_010V"
        Me.Label_010V.Size = New System.Drawing.Size(79, 19)
        Me.Label_010V.TabIndex = 569
        Me.Label_010V.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_R1.BackColor = System.Drawing.Color.White
        Me.Label_R1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_R1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_R1.Location = New System.Drawing.Point(391, 473)
        Me.Label_R1.Name = "Label_R1"
        Me.Label_R1.Size = New System.Drawing.Size(79, 19)
        Me.Label_R1.TabIndex = 567
        Me.Label_R1.Text = " "
        Me.Label_R1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_OutT6T8.BackColor = System.Drawing.Color.White
        Me.Label_OutT6T8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_OutT6T8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_OutT6T8.Location = New System.Drawing.Point(391, 453)
        Me.Label_OutT6T8.Name = "Label_OutT6T8"
        Me.Label_OutT6T8.Size = New System.Drawing.Size(79, 19)
        Me.Label_OutT6T8.TabIndex = 566
        Me.Label_OutT6T8.Text = " "
        Me.Label_OutT6T8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_R2.BackColor = System.Drawing.Color.White
        Me.Label_R2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_R2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_R2.Location = New System.Drawing.Point(391, 493)
        Me.Label_R2.Name = "Label_R2"
        Me.Label_R2.Size = New System.Drawing.Size(79, 19)
        Me.Label_R2.TabIndex = 565
        Me.Label_R2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_OutT6T7.BackColor = System.Drawing.Color.White
        Me.Label_OutT6T7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_OutT6T7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_OutT6T7.Location = New System.Drawing.Point(391, 433)
        Me.Label_OutT6T7.Name = "Label_OutT6T7"
        Me.Label_OutT6T7.Size = New System.Drawing.Size(79, 19)
        Me.Label_OutT6T7.TabIndex = 564
        Me.Label_OutT6T7.Text = " "
        Me.Label_OutT6T7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Bruc.BackColor = System.Drawing.Color.White
        Me.Label_Bruc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Bruc.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Bruc.Location = New System.Drawing.Point(391, 413)
        Me.Label_Bruc.Name = "Label_Bruc"
        Me.Label_Bruc.Size = New System.Drawing.Size(79, 19)
        Me.Label_Bruc.TabIndex = 568
        Me.Label_Bruc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_PSM.BackColor = System.Drawing.Color.Transparent
        Me.Label_PSM.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PSM.Location = New System.Drawing.Point(351, 341)
        Me.Label_PSM.Name = "Label_PSM"
        Me.Label_PSM.Size = New System.Drawing.Size(37, 19)
        Me.Label_PSM.TabIndex = 556
        Me.Label_PSM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label224.AutoEllipsis = True
        Me.Label224.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.Location = New System.Drawing.Point(31, 456)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(149, 13)
        Me.Label224.TabIndex = 553
        Me.Label224.Tag = "191"
        Me.Label224.Text = "OUT T6/T8"
        Me.Label221.AutoEllipsis = True
        Me.Label221.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.Location = New System.Drawing.Point(31, 436)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(149, 13)
        Me.Label221.TabIndex = 552
        Me.Label221.Tag = "190"
        Me.Label221.Text = "OUT T6/T7"
        Me.Label53.AutoEllipsis = True
        Me.Label53.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(31, 516)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(149, 13)
        Me.Label53.TabIndex = 547
        Me.Label53.Tag = "194"
        Me.Label53.Text = "OUT 0-10 V"
        Me.Label220.AutoEllipsis = True
        Me.Label220.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.Location = New System.Drawing.Point(31, 344)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(149, 13)
        Me.Label220.TabIndex = 524
        Me.Label220.Tag = "188"
        Me.Label220.Text = "POTENZA BRUCIATORE"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label222.AutoEllipsis = True
        Me.Label222.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.Location = New System.Drawing.Point(31, 416)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(149, 13)
        Me.Label222.TabIndex = 526
        Me.Label222.Tag = "189"
        Me.Label222.Text = "START BRUCIATORE"
        Me.Label302.AutoEllipsis = True
        Me.Label302.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label302.Location = New System.Drawing.Point(31, 476)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(149, 13)
        Me.Label302.TabIndex = 531
        Me.Label302.Tag = "192"
        Me.Label302.Text = "OUT R1"
        Me.Label_OF.BackColor = System.Drawing.Color.White
        Me.Label_OF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_OF.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_OF.Location = New System.Drawing.Point(554, 413)
        Me.Label_OF.Name = "Label_OF"
        Me.Label_OF.Size = New System.Drawing.Size(78, 19)
        Me.Label_OF.TabIndex = 546
        Me.Label_OF.Text = " "
        Me.Label_OF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label303.AutoEllipsis = True
        Me.Label303.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label303.Location = New System.Drawing.Point(31, 496)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(149, 13)
        Me.Label303.TabIndex = 532
        Me.Label303.Tag = "193"
        Me.Label303.Text = "OUT R2"
        Me.Label229.AutoEllipsis = True
        Me.Label229.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.Location = New System.Drawing.Point(477, 400)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(72, 13)
        Me.Label229.TabIndex = 545
        Me.Label229.Tag = "198"
        Me.Label229.Text = "N. Start"
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label227.AutoEllipsis = True
        Me.Label227.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.Location = New System.Drawing.Point(557, 400)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(72, 12)
        Me.Label227.TabIndex = 543
        Me.Label227.Tag = "199"
        Me.Label227.Text = "Ore Funz."
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_NS.BackColor = System.Drawing.Color.White
        Me.Label_NS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_NS.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_NS.Location = New System.Drawing.Point(473, 413)
        Me.Label_NS.Name = "Label_NS"
        Me.Label_NS.Size = New System.Drawing.Size(78, 19)
        Me.Label_NS.TabIndex = 544
        Me.Label_NS.Text = " "
        Me.Label_NS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B__L.BackColor = System.Drawing.Color.White
        Me.B__L.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B__L.Image = CType(resources.GetObject("B__L.Image"), System.Drawing.Image)
        Me.B__L.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B__L.Location = New System.Drawing.Point(983, 555)
        Me.B__L.Name = "B__L"
        Me.B__L.Size = New System.Drawing.Size(76, 27)
        Me.B__L.TabIndex = 403
        Me.B__L.Tag = "32"
        Me.B__L.Text = "LEGGI"
        Me.B__L.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B__L.UseVisualStyleBackColor = False
        Me.TP3.AutoScroll = True
        Me.TP3.BackColor = System.Drawing.Color.Lavender
        Me.TP3.Controls.Add(Me.StatusStrip3)
        Me.TP3.Controls.Add(Me.Label182)
        Me.TP3.Controls.Add(Me.StatusStrip2)
        Me.TP3.Controls.Add(Me.Label181)
        Me.TP3.Controls.Add(Me.StatusStrip1)
        Me.TP3.Controls.Add(Me.GB1)
        Me.TP3.Controls.Add(Me.LabelP1)
        Me.TP3.Controls.Add(Me.LabelCP14)
        Me.TP3.Controls.Add(Me.LabelCP21)
        Me.TP3.Controls.Add(Me.LabelCP7)
        Me.TP3.Controls.Add(Me.LabelCP13)
        Me.TP3.Controls.Add(Me.LabelCP12)
        Me.TP3.Controls.Add(Me.LabelCP6)
        Me.TP3.Controls.Add(Me.LabelCP5)
        Me.TP3.Controls.Add(Me.LabelCP15)
        Me.TP3.Controls.Add(Me.LabelCP19)
        Me.TP3.Controls.Add(Me.LabelCP18)
        Me.TP3.Controls.Add(Me.LabelCP17)
        Me.TP3.Controls.Add(Me.LabelCP16)
        Me.TP3.Controls.Add(Me.LabelCP11)
        Me.TP3.Controls.Add(Me.LabelCP10)
        Me.TP3.Controls.Add(Me.LabelCP9)
        Me.TP3.Controls.Add(Me.LabelCP8)
        Me.TP3.Controls.Add(Me.LabelCP4)
        Me.TP3.Controls.Add(Me.LabelCP3)
        Me.TP3.Controls.Add(Me.LabelCP2)
        Me.TP3.Controls.Add(Me.LabelCP20)
        Me.TP3.Controls.Add(Me.LabelCP1)
        Me.TP3.Controls.Add(Me.Panel1)
        Me.TP3.Controls.Add(Me.ButtonInvia)
        Me.TP3.Controls.Add(Me.ButtonLeggi)
        Me.TP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TP3.Location = New System.Drawing.Point(4, 22)
        Me.TP3.Name = "TP3"
        Me.TP3.Size = New System.Drawing.Size(1154, 617)
        Me.TP3.TabIndex = 5
        Me.TP3.Tag = "8"
        Me.TP3.Text = "CONFIGURAZIONE ORARI E PROGRAMMI"
        Me.StatusStrip3.AutoSize = False
        Me.StatusStrip3.BackColor = System.Drawing.Color.Transparent
        Me.StatusStrip3.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel24})
        Me.StatusStrip3.Location = New System.Drawing.Point(9, 373)
        Me.StatusStrip3.Name = "StatusStrip3"
        Me.StatusStrip3.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip3.Size = New System.Drawing.Size(17, 150)
        Me.StatusStrip3.SizingGrip = False
        Me.StatusStrip3.TabIndex = 453
        Me.StatusStrip3.Text = "StatusStrip3"
        Me.StatusStrip3.TextDirection = System.Windows.Forms.ToolStripTextDirection.Vertical270
        Me.ToolStripStatusLabel24.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel24.ForeColor = System.Drawing.Color.Red
        Me.ToolStripStatusLabel24.Name = "ToolStripStatusLabel24"
        Me.ToolStripStatusLabel24.Size = New System.Drawing.Size(16, 145)
        Me.ToolStripStatusLabel24.Tag = "204"
        Me.ToolStripStatusLabel24.Text = "PROGRAMMA 3"
        Me.Label182.AutoEllipsis = True
        Me.Label182.BackColor = System.Drawing.Color.Lavender
        Me.Label182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label182.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.ForeColor = System.Drawing.Color.Red
        Me.Label182.Location = New System.Drawing.Point(8, 372)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(19, 152)
        Me.Label182.TabIndex = 452
        Me.Label182.Text = "PROGRAMMA  1"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusStrip2.AutoSize = False
        Me.StatusStrip2.BackColor = System.Drawing.Color.Transparent
        Me.StatusStrip2.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel23})
        Me.StatusStrip2.Location = New System.Drawing.Point(9, 206)
        Me.StatusStrip2.Name = "StatusStrip2"
        Me.StatusStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip2.Size = New System.Drawing.Size(17, 150)
        Me.StatusStrip2.SizingGrip = False
        Me.StatusStrip2.TabIndex = 451
        Me.StatusStrip2.Text = "StatusStrip2"
        Me.StatusStrip2.TextDirection = System.Windows.Forms.ToolStripTextDirection.Vertical270
        Me.ToolStripStatusLabel23.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel23.ForeColor = System.Drawing.Color.Red
        Me.ToolStripStatusLabel23.Name = "ToolStripStatusLabel23"
        Me.ToolStripStatusLabel23.Size = New System.Drawing.Size(16, 145)
        Me.ToolStripStatusLabel23.Tag = "203"
        Me.ToolStripStatusLabel23.Text = "PROGRAMMA 2"
        Me.Label181.AutoEllipsis = True
        Me.Label181.BackColor = System.Drawing.Color.Lavender
        Me.Label181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label181.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.ForeColor = System.Drawing.Color.Red
        Me.Label181.Location = New System.Drawing.Point(8, 205)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(19, 152)
        Me.Label181.TabIndex = 450
        Me.Label181.Text = "PROGRAMMA  1"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusStrip1.AutoSize = False
        Me.StatusStrip1.BackColor = System.Drawing.Color.Transparent
        Me.StatusStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel22})
        Me.StatusStrip1.Location = New System.Drawing.Point(9, 39)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.Size = New System.Drawing.Size(17, 150)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 449
        Me.StatusStrip1.Text = "StatusStrip1"
        Me.StatusStrip1.TextDirection = System.Windows.Forms.ToolStripTextDirection.Vertical270
        Me.ToolStripStatusLabel22.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel22.ForeColor = System.Drawing.Color.Red
        Me.ToolStripStatusLabel22.Name = "ToolStripStatusLabel22"
        Me.ToolStripStatusLabel22.Size = New System.Drawing.Size(16, 145)
        Me.ToolStripStatusLabel22.Tag = "202"
        Me.ToolStripStatusLabel22.Text = "PROGRAMMA 1"
        Me.GB1.Controls.Add(Me.GroupBox_SetDataOra)
        Me.GB1.Controls.Add(Me.LabelDataOraScheda)
        Me.GB1.Controls.Add(Me.Label73)
        Me.GB1.Controls.Add(Me.ButtonClock_L)
        Me.GB1.Controls.Add(Me.ButtonClock_I)
        Me.GB1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB1.Location = New System.Drawing.Point(870, 30)
        Me.GB1.Name = "GB1"
        Me.GB1.Size = New System.Drawing.Size(233, 361)
        Me.GB1.TabIndex = 447
        Me.GB1.TabStop = False
        Me.GroupBox_SetDataOra.Controls.Add(Me.Label284)
        Me.GroupBox_SetDataOra.Controls.Add(Me.Label283)
        Me.GroupBox_SetDataOra.Controls.Add(Me.CB_Ora)
        Me.GroupBox_SetDataOra.Controls.Add(Me.Label66)
        Me.GroupBox_SetDataOra.Controls.Add(Me.Button_Refresh)
        Me.GroupBox_SetDataOra.Controls.Add(Me.Label_H_IE)
        Me.GroupBox_SetDataOra.Controls.Add(Me.Label21)
        Me.GroupBox_SetDataOra.Controls.Add(Me.Label65)
        Me.GroupBox_SetDataOra.Controls.Add(Me.DUD_Stagione)
        Me.GroupBox_SetDataOra.Controls.Add(Me.Label20)
        Me.GroupBox_SetDataOra.Controls.Add(Me.Label_H_FI)
        Me.GroupBox_SetDataOra.Controls.Add(Me.CB_Stagione)
        Me.GroupBox_SetDataOra.Controls.Add(Me.Label_H_FE)
        Me.GroupBox_SetDataOra.Controls.Add(Me.Label64)
        Me.GroupBox_SetDataOra.Controls.Add(Me.DTP_DataOra_PC)
        Me.GroupBox_SetDataOra.Controls.Add(Me.Label63)
        Me.GroupBox_SetDataOra.Controls.Add(Me.Label_H_II)
        Me.GroupBox_SetDataOra.Controls.Add(Me.Label14)
        Me.GroupBox_SetDataOra.Controls.Add(Me.DTP_IE)
        Me.GroupBox_SetDataOra.Controls.Add(Me.DTP_II)
        Me.GroupBox_SetDataOra.Controls.Add(Me.DTP_FI)
        Me.GroupBox_SetDataOra.Controls.Add(Me.DTP_FE)
        Me.GroupBox_SetDataOra.Enabled = False
        Me.GroupBox_SetDataOra.Location = New System.Drawing.Point(12, 67)
        Me.GroupBox_SetDataOra.Name = "GroupBox_SetDataOra"
        Me.GroupBox_SetDataOra.Size = New System.Drawing.Size(208, 237)
        Me.GroupBox_SetDataOra.TabIndex = 488
        Me.GroupBox_SetDataOra.TabStop = False
        Me.GroupBox_SetDataOra.Tag = "215"
        Me.GroupBox_SetDataOra.Text = "Setting"
        Me.Label284.AutoEllipsis = True
        Me.Label284.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label284.Location = New System.Drawing.Point(121, 79)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(79, 14)
        Me.Label284.TabIndex = 494
        Me.Label284.Tag = "218"
        Me.Label284.Text = "Automatica"
        Me.Label283.AutoEllipsis = True
        Me.Label283.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label283.Location = New System.Drawing.Point(9, 78)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(93, 14)
        Me.Label283.TabIndex = 492
        Me.Label283.Tag = "246"
        Me.Label283.Text = "Cambio ora"
        Me.Label283.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CB_Ora.AutoSize = True
        Me.CB_Ora.BackColor = System.Drawing.Color.Transparent
        Me.CB_Ora.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Ora.ForeColor = System.Drawing.Color.Black
        Me.CB_Ora.Location = New System.Drawing.Point(107, 79)
        Me.CB_Ora.Name = "CB_Ora"
        Me.CB_Ora.Size = New System.Drawing.Size(15, 14)
        Me.CB_Ora.TabIndex = 493
        Me.CB_Ora.Tag = ""
        Me.CB_Ora.UseVisualStyleBackColor = False
        Me.Label66.AutoEllipsis = True
        Me.Label66.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(121, 133)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(79, 14)
        Me.Label66.TabIndex = 454
        Me.Label66.Tag = "218"
        Me.Label66.Text = "Automatica"
        Me.Button_Refresh.BackgroundImage = CType(resources.GetObject("Button_Refresh.BackgroundImage"), System.Drawing.Image)
        Me.Button_Refresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_Refresh.Enabled = False
        Me.Button_Refresh.Location = New System.Drawing.Point(168, 36)
        Me.Button_Refresh.Name = "Button_Refresh"
        Me.Button_Refresh.Size = New System.Drawing.Size(32, 32)
        Me.Button_Refresh.TabIndex = 463
        Me.Button_Refresh.UseVisualStyleBackColor = True
        Me.Label_H_IE.BackColor = System.Drawing.Color.Red
        Me.Label_H_IE.Location = New System.Drawing.Point(76, 180)
        Me.Label_H_IE.Name = "Label_H_IE"
        Me.Label_H_IE.Size = New System.Drawing.Size(38, 17)
        Me.Label_H_IE.TabIndex = 462
        Me.Label_H_IE.Visible = False
        Me.Label21.AutoEllipsis = True
        Me.Label21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(142, 163)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(56, 14)
        Me.Label21.TabIndex = 408
        Me.Label21.Tag = "220"
        Me.Label21.Text = "Fine"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label65.AutoEllipsis = True
        Me.Label65.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(9, 207)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(62, 14)
        Me.Label65.TabIndex = 400
        Me.Label65.Tag = "222"
        Me.Label65.Text = "Inverno"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DUD_Stagione.BackColor = System.Drawing.Color.White
        Me.DUD_Stagione.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_Stagione.Items.Add("Intermedia")
        Me.DUD_Stagione.Items.Add("Inverno")
        Me.DUD_Stagione.Items.Add("Estate")
    End Sub

End Class
