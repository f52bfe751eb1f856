Partial Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGestioneImpianto))
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.TB_Descr_P1.Size = New System.Drawing.Size(133, 18)
        Me.TB_Descr_P1.TabIndex = 432
        Me.Label_Stato_P1.AutoEllipsis = True
        Me.Label_Stato_P1.BackColor = System.Drawing.Color.White
        Me.Label_Stato_P1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Stato_P1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stato_P1.ForeColor = System.Drawing.Color.Black
        Me.Label_Stato_P1.Location = New System.Drawing.Point(291, 34)
        Me.Label_Stato_P1.Name = "Label_Stato_P1"
        Me.Label_Stato_P1.Size = New System.Drawing.Size(106, 18)
        Me.Label_Stato_P1.TabIndex = 428
        Me.Label_Stato_P1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Stato_P2.AutoEllipsis = True
        Me.Label_Stato_P2.BackColor = System.Drawing.Color.White
        Me.Label_Stato_P2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Stato_P2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stato_P2.ForeColor = System.Drawing.Color.Black
        Me.Label_Stato_P2.Location = New System.Drawing.Point(291, 56)
        Me.Label_Stato_P2.Name = "Label_Stato_P2"
        Me.Label_Stato_P2.Size = New System.Drawing.Size(106, 18)
        Me.Label_Stato_P2.TabIndex = 429
        Me.Label_Stato_P2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label25.AutoEllipsis = True
        Me.Label25.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(10, 82)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(54, 13)
        Me.Label25.TabIndex = 441
        Me.Label25.Text = "PM"
        Me.Label_Stato_PM.AutoEllipsis = True
        Me.Label_Stato_PM.BackColor = System.Drawing.Color.White
        Me.Label_Stato_PM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Stato_PM.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stato_PM.ForeColor = System.Drawing.Color.Black
        Me.Label_Stato_PM.Location = New System.Drawing.Point(291, 78)
        Me.Label_Stato_PM.Name = "Label_Stato_PM"
        Me.Label_Stato_PM.Size = New System.Drawing.Size(106, 18)
        Me.Label_Stato_PM.TabIndex = 430
        Me.Label_Stato_PM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Stato_V1.AutoEllipsis = True
        Me.Label_Stato_V1.BackColor = System.Drawing.Color.White
        Me.Label_Stato_V1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Stato_V1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stato_V1.ForeColor = System.Drawing.Color.Black
        Me.Label_Stato_V1.Location = New System.Drawing.Point(291, 100)
        Me.Label_Stato_V1.Name = "Label_Stato_V1"
        Me.Label_Stato_V1.Size = New System.Drawing.Size(106, 18)
        Me.Label_Stato_V1.TabIndex = 431
        Me.Label_Stato_V1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label22.AutoEllipsis = True
        Me.Label22.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(10, 104)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(54, 13)
        Me.Label22.TabIndex = 442
        Me.Label22.Text = "V1"
        Me.Label21.AutoEllipsis = True
        Me.Label21.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(67, 21)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(132, 13)
        Me.Label21.TabIndex = 443
        Me.Label21.Tag = "28"
        Me.Label21.Text = "DESCRIZIONE"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.AutoEllipsis = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(10, 126)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(54, 13)
        Me.Label16.TabIndex = 445
        Me.Label16.Text = "V2"
        Me.TB_Descr_V2.BackColor = System.Drawing.Color.Lavender
        Me.TB_Descr_V2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Descr_V2.ForeColor = System.Drawing.Color.Black
        Me.TB_Descr_V2.Location = New System.Drawing.Point(66, 123)
        Me.TB_Descr_V2.MaxLength = 14
        Me.TB_Descr_V2.Name = "TB_Descr_V2"
        Me.TB_Descr_V2.ReadOnly = True
        Me.TB_Descr_V2.Size = New System.Drawing.Size(133, 18)
        Me.TB_Descr_V2.TabIndex = 446
        Me.TB_Descr_0_10V.BackColor = System.Drawing.Color.Lavender
        Me.TB_Descr_0_10V.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Descr_0_10V.ForeColor = System.Drawing.Color.Black
        Me.TB_Descr_0_10V.Location = New System.Drawing.Point(66, 145)
        Me.TB_Descr_0_10V.MaxLength = 14
        Me.TB_Descr_0_10V.Name = "TB_Descr_0_10V"
        Me.TB_Descr_0_10V.ReadOnly = True
        Me.TB_Descr_0_10V.Size = New System.Drawing.Size(133, 18)
        Me.TB_Descr_0_10V.TabIndex = 447
        Me.Label_Stato_V2.AutoEllipsis = True
        Me.Label_Stato_V2.BackColor = System.Drawing.Color.White
        Me.Label_Stato_V2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Stato_V2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stato_V2.ForeColor = System.Drawing.Color.Black
        Me.Label_Stato_V2.Location = New System.Drawing.Point(291, 122)
        Me.Label_Stato_V2.Name = "Label_Stato_V2"
        Me.Label_Stato_V2.Size = New System.Drawing.Size(106, 18)
        Me.Label_Stato_V2.TabIndex = 450
        Me.Label_Stato_V2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Stato_0_10V.AutoEllipsis = True
        Me.Label_Stato_0_10V.BackColor = System.Drawing.Color.White
        Me.Label_Stato_0_10V.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Stato_0_10V.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stato_0_10V.ForeColor = System.Drawing.Color.Black
        Me.Label_Stato_0_10V.Location = New System.Drawing.Point(291, 144)
        Me.Label_Stato_0_10V.Name = "Label_Stato_0_10V"
        Me.Label_Stato_0_10V.Size = New System.Drawing.Size(106, 18)
        Me.Label_Stato_0_10V.TabIndex = 451
        Me.Label_Stato_0_10V.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label13.AutoEllipsis = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(291, 20)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(106, 13)
        Me.Label13.TabIndex = 452
        Me.Label13.Tag = "30"
        Me.Label13.Text = "STATO"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label31.AutoEllipsis = True
        Me.Label31.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(10, 170)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(54, 13)
        Me.Label31.TabIndex = 453
        Me.Label31.Text = "4-20 mA"
        Me.Label20.AutoEllipsis = True
        Me.Label20.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(10, 148)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(54, 13)
        Me.Label20.TabIndex = 456
        Me.Label20.Text = "0-10 V"
        Me.TB_Descr_4_20mA.BackColor = System.Drawing.Color.Lavender
        Me.TB_Descr_4_20mA.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Descr_4_20mA.ForeColor = System.Drawing.Color.Black
        Me.TB_Descr_4_20mA.Location = New System.Drawing.Point(66, 167)
        Me.TB_Descr_4_20mA.MaxLength = 14
        Me.TB_Descr_4_20mA.Name = "TB_Descr_4_20mA"
        Me.TB_Descr_4_20mA.ReadOnly = True
        Me.TB_Descr_4_20mA.Size = New System.Drawing.Size(133, 18)
        Me.TB_Descr_4_20mA.TabIndex = 454
        Me.Label_Stato_4_20mA.AutoEllipsis = True
        Me.Label_Stato_4_20mA.BackColor = System.Drawing.Color.White
        Me.Label_Stato_4_20mA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Stato_4_20mA.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stato_4_20mA.ForeColor = System.Drawing.Color.Black
        Me.Label_Stato_4_20mA.Location = New System.Drawing.Point(291, 166)
        Me.Label_Stato_4_20mA.Name = "Label_Stato_4_20mA"
        Me.Label_Stato_4_20mA.Size = New System.Drawing.Size(106, 18)
        Me.Label_Stato_4_20mA.TabIndex = 455
        Me.Label_Stato_4_20mA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GB_G.Controls.Add(Me.L_Matricola)
        Me.GB_G.Controls.Add(Me.Label48)
        Me.GB_G.Controls.Add(Me.LabelRevFW)
        Me.GB_G.Controls.Add(Me.Label_I2)
        Me.GB_G.Controls.Add(Me.Label_I1)
        Me.GB_G.Controls.Add(Me.Label640)
        Me.GB_G.Controls.Add(Me.Label641)
        Me.GB_G.Controls.Add(Me.DUD_Lingua)
        Me.GB_G.Controls.Add(Me.Label642)
        Me.GB_G.Controls.Add(Me.Label643)
        Me.GB_G.Controls.Add(Me.DUD_SondaExt)
        Me.GB_G.Controls.Add(Me.TB_Loc)
        Me.GB_G.Controls.Add(Me.Label644)
        Me.GB_G.Controls.Add(Me.Label646)
        Me.GB_G.Controls.Add(Me.Label648)
        Me.GB_G.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_G.Location = New System.Drawing.Point(8, 54)
        Me.GB_G.Name = "GB_G"
        Me.GB_G.Size = New System.Drawing.Size(296, 172)
        Me.GB_G.TabIndex = 614
        Me.GB_G.TabStop = False
        Me.GB_G.Tag = "15"
        Me.GB_G.Text = "GENERALE"
        Me.L_Matricola.BackColor = System.Drawing.Color.Lavender
        Me.L_Matricola.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_Matricola.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Matricola.ForeColor = System.Drawing.Color.Black
        Me.L_Matricola.Location = New System.Drawing.Point(145, 77)
        Me.L_Matricola.Name = "L_Matricola"
        Me.L_Matricola.Size = New System.Drawing.Size(141, 18)
        Me.L_Matricola.TabIndex = 461
        Me.L_Matricola.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label48.AutoEllipsis = True
        Me.Label48.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(9, 83)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(133, 11)
        Me.Label48.TabIndex = 460
        Me.Label48.Tag = "20"
        Me.Label48.Text = "MATRICOLA"
        Me.LabelRevFW.BackColor = System.Drawing.Color.Lavender
        Me.LabelRevFW.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelRevFW.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRevFW.ForeColor = System.Drawing.Color.Black
        Me.LabelRevFW.Location = New System.Drawing.Point(145, 56)
        Me.LabelRevFW.Name = "LabelRevFW"
        Me.LabelRevFW.Size = New System.Drawing.Size(141, 18)
        Me.LabelRevFW.TabIndex = 459
        Me.LabelRevFW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_I2.BackColor = System.Drawing.Color.Lavender
        Me.Label_I2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_I2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_I2.ForeColor = System.Drawing.Color.Black
        Me.Label_I2.Location = New System.Drawing.Point(217, 35)
        Me.Label_I2.Name = "Label_I2"
        Me.Label_I2.Size = New System.Drawing.Size(69, 18)
        Me.Label_I2.TabIndex = 458
        Me.Label_I2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_I1.BackColor = System.Drawing.Color.Lavender
        Me.Label_I1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_I1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_I1.ForeColor = System.Drawing.Color.Black
        Me.Label_I1.Location = New System.Drawing.Point(145, 35)
        Me.Label_I1.Name = "Label_I1"
        Me.Label_I1.Size = New System.Drawing.Size(69, 18)
        Me.Label_I1.TabIndex = 457
        Me.Label_I1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label640.AutoEllipsis = True
        Me.Label640.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label640.ForeColor = System.Drawing.Color.Black
        Me.Label640.Location = New System.Drawing.Point(216, 23)
        Me.Label640.Name = "Label640"
        Me.Label640.Size = New System.Drawing.Size(75, 11)
        Me.Label640.TabIndex = 456
        Me.Label640.Tag = "17"
        Me.Label640.Text = "Secondario"
        Me.Label641.AutoEllipsis = True
        Me.Label641.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label641.ForeColor = System.Drawing.Color.Black
        Me.Label641.Location = New System.Drawing.Point(144, 23)
        Me.Label641.Name = "Label641"
        Me.Label641.Size = New System.Drawing.Size(67, 11)
        Me.Label641.TabIndex = 455
        Me.Label641.Tag = "16"
        Me.Label641.Text = "Primario"
        Me.DUD_Lingua.BackColor = System.Drawing.Color.White
        Me.DUD_Lingua.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_Lingua.Items.Add("01")
        Me.DUD_Lingua.Items.Add("02")
        Me.DUD_Lingua.Items.Add("03")
        Me.DUD_Lingua.Items.Add("04")
        Me.DUD_Lingua.Items.Add("05")
        Me.DUD_Lingua.Items.Add("06")
        Me.DUD_Lingua.Items.Add("07")
        Me.DUD_Lingua.Items.Add("08")
        Me.DUD_Lingua.Items.Add("09")
        Me.DUD_Lingua.Location = New System.Drawing.Point(145, 119)
        Me.DUD_Lingua.Name = "DUD_Lingua"
        Me.DUD_Lingua.ReadOnly = True
        Me.DUD_Lingua.Size = New System.Drawing.Size(141, 18)
        Me.DUD_Lingua.TabIndex = 452
        Me.DUD_Lingua.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label642.AutoEllipsis = True
        Me.Label642.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label642.Location = New System.Drawing.Point(9, 104)
        Me.Label642.Name = "Label642"
        Me.Label642.Size = New System.Drawing.Size(133, 11)
        Me.Label642.TabIndex = 451
        Me.Label642.Tag = "21"
        Me.Label642.Text = "LOCAZIONE"
        Me.Label643.AutoEllipsis = True
        Me.Label643.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label643.Location = New System.Drawing.Point(9, 62)
        Me.Label643.Name = "Label643"
        Me.Label643.Size = New System.Drawing.Size(133, 11)
        Me.Label643.TabIndex = 449
        Me.Label643.Tag = "19"
        Me.Label643.Text = "REVISIONE FIRMWARE"
        Me.DUD_SondaExt.BackColor = System.Drawing.Color.White
        Me.DUD_SondaExt.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_SondaExt.Items.Add("NESSUNA")
        Me.DUD_SondaExt.Items.Add("NTC")
        Me.DUD_SondaExt.Items.Add("DA SISTEMA")
        Me.DUD_SondaExt.Location = New System.Drawing.Point(145, 140)
        Me.DUD_SondaExt.Name = "DUD_SondaExt"
        Me.DUD_SondaExt.ReadOnly = True
        Me.DUD_SondaExt.Size = New System.Drawing.Size(141, 18)
        Me.DUD_SondaExt.TabIndex = 392
        Me.DUD_SondaExt.Text = "NESSUNA"
        Me.DUD_SondaExt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TB_Loc.BackColor = System.Drawing.Color.Lavender
        Me.TB_Loc.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Loc.Location = New System.Drawing.Point(145, 98)
        Me.TB_Loc.MaxLength = 15
        Me.TB_Loc.Name = "TB_Loc"
        Me.TB_Loc.ReadOnly = True
        Me.TB_Loc.Size = New System.Drawing.Size(141, 18)
        Me.TB_Loc.TabIndex = 423
        Me.Label644.AutoEllipsis = True
        Me.Label644.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label644.Location = New System.Drawing.Point(9, 125)
        Me.Label644.Name = "Label644"
        Me.Label644.Size = New System.Drawing.Size(133, 11)
        Me.Label644.TabIndex = 0
        Me.Label644.Tag = "22"
        Me.Label644.Text = "LINGUA"
        Me.Label646.AutoEllipsis = True
        Me.Label646.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label646.Location = New System.Drawing.Point(9, 41)
        Me.Label646.Name = "Label646"
        Me.Label646.Size = New System.Drawing.Size(133, 11)
        Me.Label646.TabIndex = 2
        Me.Label646.Tag = "18"
        Me.Label646.Text = "INDIRIZZO BUS"
        Me.Label648.AutoEllipsis = True
        Me.Label648.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label648.Location = New System.Drawing.Point(9, 146)
        Me.Label648.Name = "Label648"
        Me.Label648.Size = New System.Drawing.Size(133, 11)
        Me.Label648.TabIndex = 377
        Me.Label648.Tag = "23"
        Me.Label648.Text = "SONDA ESTERNA"
        Me.Label_DO.BackColor = System.Drawing.Color.White
        Me.Label_DO.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_DO.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DO.Location = New System.Drawing.Point(823, 22)
        Me.Label_DO.Name = "Label_DO"
        Me.Label_DO.Size = New System.Drawing.Size(141, 19)
        Me.Label_DO.TabIndex = 616
        Me.Label_DO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GB_Rec.Controls.Add(Me.B_Excel)
        Me.GB_Rec.Controls.Add(Me.GroupBox16)
        Me.GB_Rec.Controls.Add(Me.Button_Del)
        Me.GB_Rec.Controls.Add(Me.DGV_R)
        Me.GB_Rec.Controls.Add(Me.Button_Rec)
        Me.GB_Rec.Controls.Add(Me.Button_RDB)
        Me.GB_Rec.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_Rec.Location = New System.Drawing.Point(1007, 8)
        Me.GB_Rec.Name = "GB_Rec"
        Me.GB_Rec.Size = New System.Drawing.Size(158, 557)
        Me.GB_Rec.TabIndex = 619
        Me.GB_Rec.TabStop = False
        Me.GB_Rec.Tag = "5"
        Me.GB_Rec.Text = "REGISTRAZIONI"
        Me.B_Excel.BackColor = System.Drawing.Color.White
        Me.B_Excel.BackgroundImage = CType(resources.GetObject("B_Excel.BackgroundImage"), System.Drawing.Image)
        Me.B_Excel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.B_Excel.Enabled = False
        Me.B_Excel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Excel.Location = New System.Drawing.Point(119, 426)
        Me.B_Excel.Name = "B_Excel"
        Me.B_Excel.Size = New System.Drawing.Size(32, 32)
        Me.B_Excel.TabIndex = 617
        Me.B_Excel.UseVisualStyleBackColor = False
        Me.GroupBox16.Controls.Add(Me.PanelStop)
        Me.GroupBox16.Controls.Add(Me.RadioButton2)
        Me.GroupBox16.Controls.Add(Me.RadioButton1)
        Me.GroupBox16.Controls.Add(Me.B__LR_Stop)
        Me.GroupBox16.Controls.Add(Me.Button_LR)
        Me.GroupBox16.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox16.Location = New System.Drawing.Point(5, 475)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(148, 78)
        Me.GroupBox16.TabIndex = 616
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Tag = "48"
        Me.GroupBox16.Text = "IMPORTA FOTO"
        Me.PanelStop.Controls.Add(Me.Label285)
        Me.PanelStop.Controls.Add(Me.DTPS)
        Me.PanelStop.Location = New System.Drawing.Point(3, 51)
        Me.PanelStop.Name = "PanelStop"
        Me.PanelStop.Size = New System.Drawing.Size(143, 22)
        Me.PanelStop.TabIndex = 649
        Me.Label285.AutoSize = True
        Me.Label285.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label285.Location = New System.Drawing.Point(7, 5)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(28, 12)
        Me.Label285.TabIndex = 619
        Me.Label285.Text = "Stop"
        Me.DTPS.Checked = False
        Me.DTPS.CustomFormat = "dd/MM/yyyy"
        Me.DTPS.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPS.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPS.Location = New System.Drawing.Point(40, 2)
        Me.DTPS.Name = "DTPS"
        Me.DTPS.ShowCheckBox = True
        Me.DTPS.Size = New System.Drawing.Size(100, 18)
        Me.DTPS.TabIndex = 618
        Me.DTPS.Value = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.RadioButton2.AutoEllipsis = True
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Location = New System.Drawing.Point(44, 17)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(101, 16)
        Me.RadioButton2.TabIndex = 616
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Tag = "49"
        Me.RadioButton2.Text = "PER ALLARMI"
        Me.RadioButton2.UseVisualStyleBackColor = True
        Me.RadioButton1.AutoEllipsis = True
        Me.RadioButton1.Location = New System.Drawing.Point(44, 34)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(101, 14)
        Me.RadioButton1.TabIndex = 617
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Tag = "50"
        Me.RadioButton1.Text = "PROGRAMM."
        Me.RadioButton1.UseVisualStyleBackColor = True
        Me.B__LR_Stop.BackColor = System.Drawing.Color.White
        Me.B__LR_Stop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.B__LR_Stop.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B__LR_Stop.Image = CType(resources.GetObject("B__LR_Stop.Image"), System.Drawing.Image)
        Me.B__LR_Stop.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B__LR_Stop.Location = New System.Drawing.Point(36, 53)
        Me.B__LR_Stop.Name = "B__LR_Stop"
        Me.B__LR_Stop.Size = New System.Drawing.Size(82, 21)
        Me.B__LR_Stop.TabIndex = 614
        Me.B__LR_Stop.Tag = "7"
        Me.B__LR_Stop.Text = "ANNULLA"
        Me.B__LR_Stop.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B__LR_Stop.UseVisualStyleBackColor = False
        Me.B__LR_Stop.Visible = False
        Me.Button_LR.BackColor = System.Drawing.Color.White
        Me.Button_LR.BackgroundImage = CType(resources.GetObject("Button_LR.BackgroundImage"), System.Drawing.Image)
        Me.Button_LR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button_LR.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_LR.Location = New System.Drawing.Point(6, 17)
        Me.Button_LR.Name = "Button_LR"
        Me.Button_LR.Size = New System.Drawing.Size(32, 32)
        Me.Button_LR.TabIndex = 606
        Me.Button_LR.UseVisualStyleBackColor = False
        Me.Button_Del.BackColor = System.Drawing.Color.White
        Me.Button_Del.BackgroundImage = CType(resources.GetObject("Button_Del.BackgroundImage"), System.Drawing.Image)
        Me.Button_Del.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_Del.Enabled = False
        Me.Button_Del.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Del.Location = New System.Drawing.Point(81, 426)
        Me.Button_Del.Name = "Button_Del"
        Me.Button_Del.Size = New System.Drawing.Size(32, 32)
        Me.Button_Del.TabIndex = 611
        Me.Button_Del.UseVisualStyleBackColor = False
        Me.DGV_R.AllowUserToAddRows = False
        Me.DGV_R.AllowUserToDeleteRows = False
        Me.DGV_R.AllowUserToResizeRows = False
        Me.DGV_R.AutoGenerateColumns = False
        Me.DGV_R.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV_R.BackgroundColor = System.Drawing.Color.White
        Me.DGV_R.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DGV_R.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_R.ColumnHeadersVisible = False
        Me.DGV_R.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataOraDGV, Me.AllarmiDGV})
        Me.DGV_R.DataSource = Me.TabStatoGestioneImpiantoBindingSource
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.HotTrack
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_R.DefaultCellStyle = DataGridViewCellStyle9
        Me.DGV_R.Location = New System.Drawing.Point(7, 21)
        Me.DGV_R.Name = "DGV_R"
        Me.DGV_R.ReadOnly = True
        Me.DGV_R.RowHeadersVisible = False
        Me.DGV_R.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_R.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_R.Size = New System.Drawing.Size(144, 399)
        Me.DGV_R.TabIndex = 607
        Me.DataOraDGV.DataPropertyName = "DataOra"
        DataGridViewCellStyle10.Format = "G"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.DataOraDGV.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataOraDGV.HeaderText = "DataOra"
        Me.DataOraDGV.Name = "DataOraDGV"
        Me.DataOraDGV.ReadOnly = True
        Me.AllarmiDGV.DataPropertyName = "Allarmi"
        Me.AllarmiDGV.HeaderText = "Allarmi"
        Me.AllarmiDGV.Name = "AllarmiDGV"
        Me.AllarmiDGV.ReadOnly = True
        Me.AllarmiDGV.Visible = False
        Me.TabStatoGestioneImpiantoBindingSource.DataMember = "TabStatoGestioneImpianto"
        Me.TabStatoGestioneImpiantoBindingSource.DataSource = Me.DatabaseDataSet
        Me.DatabaseDataSet.DataSetName = "DatabaseDataSet"
        Me.DatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.Button_Rec.BackColor = System.Drawing.Color.White
        Me.Button_Rec.BackgroundImage = CType(resources.GetObject("Button_Rec.BackgroundImage"), System.Drawing.Image)
        Me.Button_Rec.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button_Rec.Enabled = False
        Me.Button_Rec.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Rec.Location = New System.Drawing.Point(44, 426)
        Me.Button_Rec.Name = "Button_Rec"
        Me.Button_Rec.Size = New System.Drawing.Size(32, 32)
        Me.Button_Rec.TabIndex = 605
        Me.Button_Rec.UseVisualStyleBackColor = False
        Me.Button_RDB.BackColor = System.Drawing.Color.White
        Me.Button_RDB.BackgroundImage = CType(resources.GetObject("Button_RDB.BackgroundImage"), System.Drawing.Image)
        Me.Button_RDB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button_RDB.Enabled = False
        Me.Button_RDB.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_RDB.Location = New System.Drawing.Point(7, 426)
        Me.Button_RDB.Name = "Button_RDB"
        Me.Button_RDB.Size = New System.Drawing.Size(32, 32)
        Me.Button_RDB.TabIndex = 610
        Me.Button_RDB.UseVisualStyleBackColor = False
        Me.TabPageAlm.BackColor = System.Drawing.Color.Lavender
        Me.TabPageAlm.Controls.Add(Me.Panel4)
        Me.TabPageAlm.Controls.Add(Me.GB_A)
        Me.TabPageAlm.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPageAlm.Location = New System.Drawing.Point(4, 22)
        Me.TabPageAlm.Name = "TabPageAlm"
        Me.TabPageAlm.Size = New System.Drawing.Size(1177, 581)
        Me.TabPageAlm.TabIndex = 10
        Me.TabPageAlm.Tag = "134"
        Me.TabPageAlm.Text = "CONFIGURAZIONE ALLARMI"
        Me.Panel4.Controls.Add(Me.ButtonM_A)
        Me.Panel4.Controls.Add(Me.Button_RDB_A)
        Me.Panel4.Controls.Add(Me.ButtonL_A)
        Me.Panel4.Controls.Add(Me.ButtonS_A)
        Me.Panel4.Controls.Add(Me.ButtonI_A)
        Me.Panel4.Controls.Add(Me.ButtonA_A)
        Me.Panel4.Location = New System.Drawing.Point(12, 417)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1152, 33)
        Me.Panel4.TabIndex = 622
        Me.ButtonM_A.AutoEllipsis = True
        Me.ButtonM_A.BackColor = System.Drawing.Color.White
        Me.ButtonM_A.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonM_A.Image = CType(resources.GetObject("ButtonM_A.Image"), System.Drawing.Image)
        Me.ButtonM_A.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonM_A.Location = New System.Drawing.Point(114, 3)
        Me.ButtonM_A.Name = "ButtonM_A"
        Me.ButtonM_A.Size = New System.Drawing.Size(95, 28)
        Me.ButtonM_A.TabIndex = 618
        Me.ButtonM_A.Tag = "6"
        Me.ButtonM_A.Text = "MODIFICA"
        Me.ButtonM_A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonM_A.UseVisualStyleBackColor = False
        Me.Button_RDB_A.BackColor = System.Drawing.Color.White
        Me.Button_RDB_A.BackgroundImage = CType(resources.GetObject("Button_RDB_A.BackgroundImage"), System.Drawing.Image)
        Me.Button_RDB_A.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button_RDB_A.Enabled = False
        Me.Button_RDB_A.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_RDB_A.Location = New System.Drawing.Point(436, 3)
        Me.Button_RDB_A.Name = "Button_RDB_A"
        Me.Button_RDB_A.Size = New System.Drawing.Size(28, 28)
        Me.Button_RDB_A.TabIndex = 621
        Me.Button_RDB_A.UseVisualStyleBackColor = False
        Me.ButtonL_A.AutoEllipsis = True
        Me.ButtonL_A.BackColor = System.Drawing.Color.White
        Me.ButtonL_A.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonL_A.Image = CType(resources.GetObject("ButtonL_A.Image"), System.Drawing.Image)
        Me.ButtonL_A.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonL_A.Location = New System.Drawing.Point(579, 3)
        Me.ButtonL_A.Name = "ButtonL_A"
        Me.ButtonL_A.Size = New System.Drawing.Size(95, 28)
        Me.ButtonL_A.TabIndex = 616
        Me.ButtonL_A.Tag = "9"
        Me.ButtonL_A.Text = "LEGGI"
        Me.ButtonL_A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonL_A.UseVisualStyleBackColor = False
        Me.ButtonS_A.AutoEllipsis = True
        Me.ButtonS_A.BackColor = System.Drawing.Color.White
        Me.ButtonS_A.Enabled = False
        Me.ButtonS_A.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonS_A.Image = CType(resources.GetObject("ButtonS_A.Image"), System.Drawing.Image)
        Me.ButtonS_A.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonS_A.Location = New System.Drawing.Point(324, 3)
        Me.ButtonS_A.Name = "ButtonS_A"
        Me.ButtonS_A.Size = New System.Drawing.Size(95, 28)
        Me.ButtonS_A.TabIndex = 620
        Me.ButtonS_A.Tag = "8"
        Me.ButtonS_A.Text = "SALVA"
        Me.ButtonS_A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonS_A.UseVisualStyleBackColor = False
        Me.ButtonI_A.AutoEllipsis = True
        Me.ButtonI_A.BackColor = System.Drawing.Color.White
        Me.ButtonI_A.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonI_A.Image = CType(resources.GetObject("ButtonI_A.Image"), System.Drawing.Image)
        Me.ButtonI_A.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonI_A.Location = New System.Drawing.Point(684, 3)
        Me.ButtonI_A.Name = "ButtonI_A"
        Me.ButtonI_A.Size = New System.Drawing.Size(95, 28)
        Me.ButtonI_A.TabIndex = 617
        Me.ButtonI_A.Tag = "10"
        Me.ButtonI_A.Text = "INVIA"
        Me.ButtonI_A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonI_A.UseVisualStyleBackColor = False
        Me.ButtonA_A.AutoEllipsis = True
        Me.ButtonA_A.BackColor = System.Drawing.Color.White
        Me.ButtonA_A.Enabled = False
        Me.ButtonA_A.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonA_A.Image = CType(resources.GetObject("ButtonA_A.Image"), System.Drawing.Image)
        Me.ButtonA_A.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonA_A.Location = New System.Drawing.Point(219, 3)
        Me.ButtonA_A.Name = "ButtonA_A"
        Me.ButtonA_A.Size = New System.Drawing.Size(95, 28)
        Me.ButtonA_A.TabIndex = 619
        Me.ButtonA_A.Tag = "7"
        Me.ButtonA_A.Text = "ANNULLA"
        Me.ButtonA_A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonA_A.UseVisualStyleBackColor = False
        Me.GB_A.Controls.Add(Me.CB_SMS_SG)
        Me.GB_A.Controls.Add(Me.Label255)
        Me.GB_A.Controls.Add(Me.StatusStrip5)
        Me.GB_A.Controls.Add(Me.Panel5)
        Me.GB_A.Controls.Add(Me.Panel7)
        Me.GB_A.Controls.Add(Me.PA4)
        Me.GB_A.Controls.Add(Me.PA2)
        Me.GB_A.Controls.Add(Me.PA3)
        Me.GB_A.Controls.Add(Me.NUD_A_R6)
        Me.GB_A.Controls.Add(Me.PA1)
        Me.GB_A.Controls.Add(Me.NUD_A_R5)
        Me.GB_A.Controls.Add(Me.NUD_A_R4)
        Me.GB_A.Controls.Add(Me.NUD_A_R3)
        Me.GB_A.Controls.Add(Me.NUD_A_R2)
        Me.GB_A.Controls.Add(Me.NUD_A_R1)
        Me.GB_A.Controls.Add(Me.CB_A_S6_3)
        Me.GB_A.Controls.Add(Me.CB_A_S5_3)
        Me.GB_A.Controls.Add(Me.CB_A_S6_2)
        Me.GB_A.Controls.Add(Me.CB_A_S5_2)
        Me.GB_A.Controls.Add(Me.CB_A_S6_1)
        Me.GB_A.Controls.Add(Me.CB_A_S5_1)
        Me.GB_A.Controls.Add(Me.CB_A_P3_6)
        Me.GB_A.Controls.Add(Me.CB_A_P3_5)
        Me.GB_A.Controls.Add(Me.CB_A_P2_6)
        Me.GB_A.Controls.Add(Me.CB_A_P2_5)
        Me.GB_A.Controls.Add(Me.CB_A_P1_6)
        Me.GB_A.Controls.Add(Me.CB_A_P1_5)
        Me.GB_A.Controls.Add(Me.Label87)
        Me.GB_A.Controls.Add(Me.Label81)
        Me.GB_A.Controls.Add(Me.Label82)
        Me.GB_A.Controls.Add(Me.Label84)
        Me.GB_A.Controls.Add(Me.Label86)
        Me.GB_A.Controls.Add(Me.Label76)
        Me.GB_A.Controls.Add(Me.Label68)
        Me.GB_A.Controls.Add(Me.Label67)
        Me.GB_A.Controls.Add(Me.Label61)
        Me.GB_A.Controls.Add(Me.Label57)
        Me.GB_A.Controls.Add(Me.Label56)
        Me.GB_A.Controls.Add(Me.Label27)
        Me.GB_A.Controls.Add(Me.DUD_S_Max6)
        Me.GB_A.Controls.Add(Me.TBA2)
        Me.GB_A.Controls.Add(Me.DUD_S_Min6)
        Me.GB_A.Controls.Add(Me.TBA3)
        Me.GB_A.Controls.Add(Me.DUD_S_Max5)
        Me.GB_A.Controls.Add(Me.TBA4)
        Me.GB_A.Controls.Add(Me.DUD_S_Max4)
        Me.GB_A.Controls.Add(Me.Label47)
        Me.GB_A.Controls.Add(Me.DUD_S_Max3)
        Me.GB_A.Controls.Add(Me.TBA1)
        Me.GB_A.Controls.Add(Me.DUD_S_Max2)
        Me.GB_A.Controls.Add(Me.Label49)
        Me.GB_A.Controls.Add(Me.DUD_S_Max1)
        Me.GB_A.Controls.Add(Me.Label50)
        Me.GB_A.Controls.Add(Me.DUD_S_Min5)
        Me.GB_A.Controls.Add(Me.Label53)
        Me.GB_A.Controls.Add(Me.DUD_S_Min4)
        Me.GB_A.Controls.Add(Me.Label54)
        Me.GB_A.Controls.Add(Me.DUD_S_Min3)
        Me.GB_A.Controls.Add(Me.Label55)
        Me.GB_A.Controls.Add(Me.DUD_S_Min2)
        Me.GB_A.Controls.Add(Me.TBA5)
        Me.GB_A.Controls.Add(Me.DUD_S_Min1)
        Me.GB_A.Controls.Add(Me.TBA6)
        Me.GB_A.Controls.Add(Me.CB_S_Max6)
        Me.GB_A.Controls.Add(Me.CB_S_Min6)
        Me.GB_A.Controls.Add(Me.CB_S_Max5)
        Me.GB_A.Controls.Add(Me.CB_S_Max4)
        Me.GB_A.Controls.Add(Me.CB_S_Max3)
        Me.GB_A.Controls.Add(Me.CB_S_Max2)
        Me.GB_A.Controls.Add(Me.CB_S_Max1)
        Me.GB_A.Controls.Add(Me.CB_S_Min5)
        Me.GB_A.Controls.Add(Me.CB_S_Min4)
        Me.GB_A.Controls.Add(Me.CB_S_Min3)
        Me.GB_A.Controls.Add(Me.CB_S_Min2)
        Me.GB_A.Controls.Add(Me.CB_S_Min1)
        Me.GB_A.Controls.Add(Me.Label17)
        Me.GB_A.Controls.Add(Me.Label2)
        Me.GB_A.Controls.Add(Me.Label3)
        Me.GB_A.Controls.Add(Me.Label4)
        Me.GB_A.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_A.ForeColor = System.Drawing.Color.MediumBlue
        Me.GB_A.Location = New System.Drawing.Point(12, 47)
        Me.GB_A.Name = "GB_A"
        Me.GB_A.Size = New System.Drawing.Size(1152, 342)
        Me.GB_A.TabIndex = 610
        Me.GB_A.TabStop = False
        Me.GB_A.Tag = ""
        Me.CB_SMS_SG.AutoSize = True
        Me.CB_SMS_SG.Location = New System.Drawing.Point(408, 307)
        Me.CB_SMS_SG.Name = "CB_SMS_SG"
        Me.CB_SMS_SG.Size = New System.Drawing.Size(15, 14)
        Me.CB_SMS_SG.TabIndex = 955
        Me.CB_SMS_SG.UseVisualStyleBackColor = True
        Me.Label255.AutoEllipsis = True
        Me.Label255.AutoSize = True
        Me.Label255.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label255.ForeColor = System.Drawing.Color.Black
        Me.Label255.Location = New System.Drawing.Point(18, 308)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(94, 12)
        Me.Label255.TabIndex = 956
        Me.Label255.Tag = "37"
        Me.Label255.Text = "GUASTO SONDE"
        Me.StatusStrip5.BackColor = System.Drawing.Color.Transparent
        Me.StatusStrip5.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusStrip5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel12, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel6, Me.ToolStripStatusLabel7, Me.ToolStripStatusLabel8, Me.ToolStripStatusLabel9, Me.ToolStripStatusLabel10, Me.ToolStripStatusLabel11})
        Me.StatusStrip5.Location = New System.Drawing.Point(714, 70)
        Me.StatusStrip5.Name = "StatusStrip5"
        Me.StatusStrip5.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip5.Size = New System.Drawing.Size(101, 44)
        Me.StatusStrip5.SizingGrip = False
        Me.StatusStrip5.TabIndex = 954
        Me.StatusStrip5.Text = "StatusStrip5"
        Me.StatusStrip5.TextDirection = System.Windows.Forms.ToolStripTextDirection.Vertical270
        Me.ToolStripStatusLabel12.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel12.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel12.Name = "ToolStripStatusLabel12"
        Me.ToolStripStatusLabel12.Size = New System.Drawing.Size(12, 39)
        Me.ToolStripStatusLabel12.Text = "PT1"
        Me.ToolStripStatusLabel4.Font = New System.Drawing.Font("Tahoma", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(6, 39)
        Me.ToolStripStatusLabel4.Text = "   "
        Me.ToolStripStatusLabel5.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel5.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(12, 39)
        Me.ToolStripStatusLabel5.Text = "PT2"
        Me.ToolStripStatusLabel6.Font = New System.Drawing.Font("Tahoma", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(6, 39)
        Me.ToolStripStatusLabel6.Text = "   "
        Me.ToolStripStatusLabel7.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel7.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(12, 39)
        Me.ToolStripStatusLabel7.Text = "PT3"
        Me.ToolStripStatusLabel8.Font = New System.Drawing.Font("Tahoma", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        Me.ToolStripStatusLabel8.Size = New System.Drawing.Size(6, 39)
        Me.ToolStripStatusLabel8.Text = "   "
    End Sub

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'ToolStripStatusLabel9
        '
        Me.ToolStripStatusLabel9.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel9.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel9.Name = "ToolStripStatusLabel9"
        Me.ToolStripStatusLabel9.Size = New System.Drawing.Size(12, 39)
        Me.ToolStripStatusLabel9.Text = "NTC"
        '
        'ToolStripStatusLabel10
        '
        Me.ToolStripStatusLabel10.Font = New System.Drawing.Font("Tahoma", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel10.Name = "ToolStripStatusLabel10"
        Me.ToolStripStatusLabel10.Size = New System.Drawing.Size(6, 39)
        Me.ToolStripStatusLabel10.Text = "   "
        '
        'ToolStripStatusLabel11
        '
        Me.ToolStripStatusLabel11.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel11.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel11.Name = "ToolStripStatusLabel11"
        Me.ToolStripStatusLabel11.Size = New System.Drawing.Size(12, 39)
        Me.ToolStripStatusLabel11.Text = "0-10V"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.CB_A_INDGT6_1)
        Me.Panel5.Controls.Add(Me.CB_A_INDGT6_2)
        Me.Panel5.Controls.Add(Me.CB_A_INDGT6_3)
        Me.Panel5.Controls.Add(Me.CB_A_INDGT6_4)
        Me.Panel5.Controls.Add(Me.CB_A_INDGT6_5)
        Me.Panel5.Location = New System.Drawing.Point(714, 254)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(92, 22)
        Me.Panel5.TabIndex = 1000
        '
        'CB_A_INDGT6_1
        '
        Me.CB_A_INDGT6_1.AutoSize = True
        Me.CB_A_INDGT6_1.Location = New System.Drawing.Point(0, 4)
        Me.CB_A_INDGT6_1.Name = "CB_A_INDGT6_1"
        Me.CB_A_INDGT6_1.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT6_1.TabIndex = 1001
        Me.CB_A_INDGT6_1.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT6_2
        '
        Me.CB_A_INDGT6_2.AutoSize = True
        Me.CB_A_INDGT6_2.Location = New System.Drawing.Point(18, 4)
        Me.CB_A_INDGT6_2.Name = "CB_A_INDGT6_2"
        Me.CB_A_INDGT6_2.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT6_2.TabIndex = 1002
        Me.CB_A_INDGT6_2.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT6_3
        '
        Me.CB_A_INDGT6_3.AutoSize = True
        Me.CB_A_INDGT6_3.Location = New System.Drawing.Point(36, 4)
        Me.CB_A_INDGT6_3.Name = "CB_A_INDGT6_3"
        Me.CB_A_INDGT6_3.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT6_3.TabIndex = 1003
        Me.CB_A_INDGT6_3.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT6_4
        '
        Me.CB_A_INDGT6_4.AutoSize = True
        Me.CB_A_INDGT6_4.Location = New System.Drawing.Point(54, 4)
        Me.CB_A_INDGT6_4.Name = "CB_A_INDGT6_4"
        Me.CB_A_INDGT6_4.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT6_4.TabIndex = 1004
        Me.CB_A_INDGT6_4.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT6_5
        '
        Me.CB_A_INDGT6_5.AutoSize = True
        Me.CB_A_INDGT6_5.Location = New System.Drawing.Point(72, 4)
        Me.CB_A_INDGT6_5.Name = "CB_A_INDGT6_5"
        Me.CB_A_INDGT6_5.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT6_5.TabIndex = 1005
        Me.CB_A_INDGT6_5.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.CB_A_INDGT5_1)
        Me.Panel7.Controls.Add(Me.CB_A_INDGT5_2)
        Me.Panel7.Controls.Add(Me.CB_A_INDGT5_3)
        Me.Panel7.Controls.Add(Me.CB_A_INDGT5_4)
        Me.Panel7.Controls.Add(Me.CB_A_INDGT5_5)
        Me.Panel7.Location = New System.Drawing.Point(714, 226)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(92, 22)
        Me.Panel7.TabIndex = 1006
        '
        'CB_A_INDGT5_1
        '
        Me.CB_A_INDGT5_1.AutoSize = True
        Me.CB_A_INDGT5_1.Location = New System.Drawing.Point(0, 4)
        Me.CB_A_INDGT5_1.Name = "CB_A_INDGT5_1"
        Me.CB_A_INDGT5_1.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT5_1.TabIndex = 1007
        Me.CB_A_INDGT5_1.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT5_2
        '
        Me.CB_A_INDGT5_2.AutoSize = True
        Me.CB_A_INDGT5_2.Location = New System.Drawing.Point(18, 4)
        Me.CB_A_INDGT5_2.Name = "CB_A_INDGT5_2"
        Me.CB_A_INDGT5_2.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT5_2.TabIndex = 1008
        Me.CB_A_INDGT5_2.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT5_3
        '
        Me.CB_A_INDGT5_3.AutoSize = True
        Me.CB_A_INDGT5_3.Location = New System.Drawing.Point(36, 4)
        Me.CB_A_INDGT5_3.Name = "CB_A_INDGT5_3"
        Me.CB_A_INDGT5_3.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT5_3.TabIndex = 1009
        Me.CB_A_INDGT5_3.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT5_4
        '
        Me.CB_A_INDGT5_4.AutoSize = True
        Me.CB_A_INDGT5_4.Location = New System.Drawing.Point(54, 4)
        Me.CB_A_INDGT5_4.Name = "CB_A_INDGT5_4"
        Me.CB_A_INDGT5_4.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT5_4.TabIndex = 1010
        Me.CB_A_INDGT5_4.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT5_5
        '
        Me.CB_A_INDGT5_5.AutoSize = True
        Me.CB_A_INDGT5_5.Location = New System.Drawing.Point(72, 4)
        Me.CB_A_INDGT5_5.Name = "CB_A_INDGT5_5"
        Me.CB_A_INDGT5_5.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT5_5.TabIndex = 1011
        Me.CB_A_INDGT5_5.UseVisualStyleBackColor = True
        Me.CB_A_INDGT5_5.Visible = False
        '
        'PA4
        '
        Me.PA4.Controls.Add(Me.CB_RIC_4)
        Me.PA4.Controls.Add(Me.CB_A_P1_4)
        Me.PA4.Controls.Add(Me.CB_A_P2_4)
        Me.PA4.Controls.Add(Me.CB_A_P3_4)
        Me.PA4.Controls.Add(Me.CB_A_INDGT4_1)
        Me.PA4.Controls.Add(Me.CB_A_INDGT4_2)
        Me.PA4.Controls.Add(Me.CB_A_INDGT4_3)
        Me.PA4.Controls.Add(Me.CB_A_INDGT4_4)
        Me.PA4.Controls.Add(Me.CB_A_INDGT4_5)
        Me.PA4.Controls.Add(Me.CB_A_S4_1)
        Me.PA4.Controls.Add(Me.CB_A_S4_2)
        Me.PA4.Controls.Add(Me.CB_A_S4_3)
        Me.PA4.Location = New System.Drawing.Point(545, 198)
        Me.PA4.Name = "PA4"
        Me.PA4.Size = New System.Drawing.Size(470, 22)
        Me.PA4.TabIndex = 1012
        '
        'CB_RIC_4
        '
        Me.CB_RIC_4.AutoSize = True
        Me.CB_RIC_4.Location = New System.Drawing.Point(30, 4)
        Me.CB_RIC_4.Name = "CB_RIC_4"
        Me.CB_RIC_4.Size = New System.Drawing.Size(15, 14)
        Me.CB_RIC_4.TabIndex = 1013
        Me.CB_RIC_4.UseVisualStyleBackColor = True
        '
        'CB_A_P1_4
        '
        Me.CB_A_P1_4.AutoSize = True
        Me.CB_A_P1_4.Location = New System.Drawing.Point(97, 4)
        Me.CB_A_P1_4.Name = "CB_A_P1_4"
        Me.CB_A_P1_4.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_P1_4.TabIndex = 1014
        Me.CB_A_P1_4.UseVisualStyleBackColor = True
        '
        'CB_A_P2_4
        '
        Me.CB_A_P2_4.AutoSize = True
        Me.CB_A_P2_4.Location = New System.Drawing.Point(115, 4)
        Me.CB_A_P2_4.Name = "CB_A_P2_4"
        Me.CB_A_P2_4.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_P2_4.TabIndex = 1015
        Me.CB_A_P2_4.UseVisualStyleBackColor = True
        '
        'CB_A_P3_4
        '
        Me.CB_A_P3_4.AutoSize = True
        Me.CB_A_P3_4.Location = New System.Drawing.Point(133, 4)
        Me.CB_A_P3_4.Name = "CB_A_P3_4"
        Me.CB_A_P3_4.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_P3_4.TabIndex = 1016
        Me.CB_A_P3_4.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT4_1
        '
        Me.CB_A_INDGT4_1.AutoSize = True
        Me.CB_A_INDGT4_1.Location = New System.Drawing.Point(169, 4)
        Me.CB_A_INDGT4_1.Name = "CB_A_INDGT4_1"
        Me.CB_A_INDGT4_1.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT4_1.TabIndex = 1017
        Me.CB_A_INDGT4_1.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT4_2
        '
        Me.CB_A_INDGT4_2.AutoSize = True
        Me.CB_A_INDGT4_2.Location = New System.Drawing.Point(187, 4)
        Me.CB_A_INDGT4_2.Name = "CB_A_INDGT4_2"
        Me.CB_A_INDGT4_2.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT4_2.TabIndex = 1018
        Me.CB_A_INDGT4_2.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT4_3
        '
        Me.CB_A_INDGT4_3.AutoSize = True
        Me.CB_A_INDGT4_3.Location = New System.Drawing.Point(205, 4)
        Me.CB_A_INDGT4_3.Name = "CB_A_INDGT4_3"
        Me.CB_A_INDGT4_3.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT4_3.TabIndex = 1019
        Me.CB_A_INDGT4_3.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT4_4
        '
        Me.CB_A_INDGT4_4.AutoSize = True
        Me.CB_A_INDGT4_4.Location = New System.Drawing.Point(223, 4)
        Me.CB_A_INDGT4_4.Name = "CB_A_INDGT4_4"
        Me.CB_A_INDGT4_4.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT4_4.TabIndex = 1020
        Me.CB_A_INDGT4_4.UseVisualStyleBackColor = True
        Me.CB_A_INDGT4_4.Visible = False
        '
        'CB_A_INDGT4_5
        '
        Me.CB_A_INDGT4_5.AutoSize = True
        Me.CB_A_INDGT4_5.Location = New System.Drawing.Point(241, 4)
        Me.CB_A_INDGT4_5.Name = "CB_A_INDGT4_5"
        Me.CB_A_INDGT4_5.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT4_5.TabIndex = 1021
        Me.CB_A_INDGT4_5.UseVisualStyleBackColor = True
        '
        'CB_A_S4_1
        '
        Me.CB_A_S4_1.AutoSize = True
        Me.CB_A_S4_1.Location = New System.Drawing.Point(298, 4)
        Me.CB_A_S4_1.Name = "CB_A_S4_1"
        Me.CB_A_S4_1.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_S4_1.TabIndex = 1022
        Me.CB_A_S4_1.UseVisualStyleBackColor = True
        '
        'CB_A_S4_2
        '
        Me.CB_A_S4_2.AutoSize = True
        Me.CB_A_S4_2.Location = New System.Drawing.Point(375, 4)
        Me.CB_A_S4_2.Name = "CB_A_S4_2"
        Me.CB_A_S4_2.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_S4_2.TabIndex = 1023
        Me.CB_A_S4_2.UseVisualStyleBackColor = True
        '
        'CB_A_S4_3
        '
        Me.CB_A_S4_3.AutoSize = True
        Me.CB_A_S4_3.Location = New System.Drawing.Point(452, 4)
        Me.CB_A_S4_3.Name = "CB_A_S4_3"
        Me.CB_A_S4_3.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_S4_3.TabIndex = 1024
        Me.CB_A_S4_3.UseVisualStyleBackColor = True
        '
        'PA2
        '
        Me.PA2.Controls.Add(Me.CB_RIC_2)
        Me.PA2.Controls.Add(Me.CB_A_P1_2)
        Me.PA2.Controls.Add(Me.CB_A_P2_2)
        Me.PA2.Controls.Add(Me.CB_A_P3_2)
        Me.PA2.Controls.Add(Me.CB_A_INDGT2_1)
        Me.PA2.Controls.Add(Me.CB_A_INDGT2_2)
        Me.PA2.Controls.Add(Me.CB_A_INDGT2_3)
        Me.PA2.Controls.Add(Me.CB_A_INDGT2_4)
        Me.PA2.Controls.Add(Me.CB_A_INDGT2_5)
        Me.PA2.Controls.Add(Me.CB_A_S2_1)
        Me.PA2.Controls.Add(Me.CB_A_S2_2)
        Me.PA2.Controls.Add(Me.CB_A_S2_3)
        Me.PA2.Location = New System.Drawing.Point(545, 142)
        Me.PA2.Name = "PA2"
        Me.PA2.Size = New System.Drawing.Size(470, 22)
        Me.PA2.TabIndex = 1025
        '
        'CB_RIC_2
        '
        Me.CB_RIC_2.AutoSize = True
        Me.CB_RIC_2.Location = New System.Drawing.Point(30, 4)
        Me.CB_RIC_2.Name = "CB_RIC_2"
        Me.CB_RIC_2.Size = New System.Drawing.Size(15, 14)
        Me.CB_RIC_2.TabIndex = 1026
        Me.CB_RIC_2.UseVisualStyleBackColor = True
        '
        'CB_A_P1_2
        '
        Me.CB_A_P1_2.AutoSize = True
        Me.CB_A_P1_2.Location = New System.Drawing.Point(97, 4)
        Me.CB_A_P1_2.Name = "CB_A_P1_2"
        Me.CB_A_P1_2.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_P1_2.TabIndex = 1027
        Me.CB_A_P1_2.UseVisualStyleBackColor = True
        '
        'CB_A_P2_2
        '
        Me.CB_A_P2_2.AutoSize = True
        Me.CB_A_P2_2.Location = New System.Drawing.Point(115, 4)
        Me.CB_A_P2_2.Name = "CB_A_P2_2"
        Me.CB_A_P2_2.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_P2_2.TabIndex = 1028
        Me.CB_A_P2_2.UseVisualStyleBackColor = True
        '
        'CB_A_P3_2
        '
        Me.CB_A_P3_2.AutoSize = True
        Me.CB_A_P3_2.Location = New System.Drawing.Point(133, 4)
        Me.CB_A_P3_2.Name = "CB_A_P3_2"
        Me.CB_A_P3_2.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_P3_2.TabIndex = 1029
        Me.CB_A_P3_2.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT2_1
        '
        Me.CB_A_INDGT2_1.AutoSize = True
        Me.CB_A_INDGT2_1.Location = New System.Drawing.Point(169, 4)
        Me.CB_A_INDGT2_1.Name = "CB_A_INDGT2_1"
        Me.CB_A_INDGT2_1.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT2_1.TabIndex = 1030
        Me.CB_A_INDGT2_1.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT2_2
        '
        Me.CB_A_INDGT2_2.AutoSize = True
        Me.CB_A_INDGT2_2.Location = New System.Drawing.Point(187, 4)
        Me.CB_A_INDGT2_2.Name = "CB_A_INDGT2_2"
        Me.CB_A_INDGT2_2.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT2_2.TabIndex = 1031
        Me.CB_A_INDGT2_2.UseVisualStyleBackColor = True
        Me.CB_A_INDGT2_2.Visible = False
        '
        'CB_A_INDGT2_3
        '
        Me.CB_A_INDGT2_3.AutoSize = True
        Me.CB_A_INDGT2_3.Location = New System.Drawing.Point(205, 4)
        Me.CB_A_INDGT2_3.Name = "CB_A_INDGT2_3"
        Me.CB_A_INDGT2_3.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT2_3.TabIndex = 1032
        Me.CB_A_INDGT2_3.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT2_4
        '
        Me.CB_A_INDGT2_4.AutoSize = True
        Me.CB_A_INDGT2_4.Location = New System.Drawing.Point(223, 4)
        Me.CB_A_INDGT2_4.Name = "CB_A_INDGT2_4"
        Me.CB_A_INDGT2_4.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT2_4.TabIndex = 1033
        Me.CB_A_INDGT2_4.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT2_5
        '
        Me.CB_A_INDGT2_5.AutoSize = True
        Me.CB_A_INDGT2_5.Location = New System.Drawing.Point(241, 4)
        Me.CB_A_INDGT2_5.Name = "CB_A_INDGT2_5"
        Me.CB_A_INDGT2_5.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT2_5.TabIndex = 1034
        Me.CB_A_INDGT2_5.UseVisualStyleBackColor = True
        '
        'CB_A_S2_1
        '
        Me.CB_A_S2_1.AutoSize = True
        Me.CB_A_S2_1.Location = New System.Drawing.Point(298, 4)
        Me.CB_A_S2_1.Name = "CB_A_S2_1"
        Me.CB_A_S2_1.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_S2_1.TabIndex = 1035
        Me.CB_A_S2_1.UseVisualStyleBackColor = True
        '
        'CB_A_S2_2
        '
        Me.CB_A_S2_2.AutoSize = True
        Me.CB_A_S2_2.Location = New System.Drawing.Point(375, 4)
        Me.CB_A_S2_2.Name = "CB_A_S2_2"
        Me.CB_A_S2_2.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_S2_2.TabIndex = 1036
        Me.CB_A_S2_2.UseVisualStyleBackColor = True
        '
        'CB_A_S2_3
        '
        Me.CB_A_S2_3.AutoSize = True
        Me.CB_A_S2_3.Location = New System.Drawing.Point(452, 4)
        Me.CB_A_S2_3.Name = "CB_A_S2_3"
        Me.CB_A_S2_3.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_S2_3.TabIndex = 1037
        Me.CB_A_S2_3.UseVisualStyleBackColor = True
        '
        'PA3
        '
        Me.PA3.Controls.Add(Me.CB_RIC_3)
        Me.PA3.Controls.Add(Me.CB_A_S3_2)
        Me.PA3.Controls.Add(Me.CB_A_S3_1)
        Me.PA3.Controls.Add(Me.CB_A_INDGT3_5)
        Me.PA3.Controls.Add(Me.CB_A_INDGT3_4)
        Me.PA3.Controls.Add(Me.CB_A_P1_3)
        Me.PA3.Controls.Add(Me.CB_A_S3_3)
        Me.PA3.Controls.Add(Me.CB_A_P2_3)
        Me.PA3.Controls.Add(Me.CB_A_INDGT3_3)
        Me.PA3.Controls.Add(Me.CB_A_P3_3)
        Me.PA3.Controls.Add(Me.CB_A_INDGT3_2)
        Me.PA3.Controls.Add(Me.CB_A_INDGT3_1)
        Me.PA3.Location = New System.Drawing.Point(545, 170)
        Me.PA3.Name = "PA3"
        Me.PA3.Size = New System.Drawing.Size(470, 22)
        Me.PA3.TabIndex = 1038
        '
        'CB_RIC_3
        '
        Me.CB_RIC_3.AutoSize = True
        Me.CB_RIC_3.Location = New System.Drawing.Point(30, 4)
        Me.CB_RIC_3.Name = "CB_RIC_3"
        Me.CB_RIC_3.Size = New System.Drawing.Size(15, 14)
        Me.CB_RIC_3.TabIndex = 1039
        Me.CB_RIC_3.UseVisualStyleBackColor = True
        '
        'CB_A_S3_2
        '
        Me.CB_A_S3_2.AutoSize = True
        Me.CB_A_S3_2.Location = New System.Drawing.Point(375, 4)
        Me.CB_A_S3_2.Name = "CB_A_S3_2"
        Me.CB_A_S3_2.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_S3_2.TabIndex = 1040
        Me.CB_A_S3_2.UseVisualStyleBackColor = True
        '
        'CB_A_S3_1
        '
        Me.CB_A_S3_1.AutoSize = True
        Me.CB_A_S3_1.Location = New System.Drawing.Point(298, 4)
        Me.CB_A_S3_1.Name = "CB_A_S3_1"
        Me.CB_A_S3_1.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_S3_1.TabIndex = 1041
        Me.CB_A_S3_1.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT3_5
        '
        Me.CB_A_INDGT3_5.AutoSize = True
        Me.CB_A_INDGT3_5.Location = New System.Drawing.Point(241, 4)
        Me.CB_A_INDGT3_5.Name = "CB_A_INDGT3_5"
        Me.CB_A_INDGT3_5.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT3_5.TabIndex = 1042
        Me.CB_A_INDGT3_5.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT3_4
        '
        Me.CB_A_INDGT3_4.AutoSize = True
        Me.CB_A_INDGT3_4.Location = New System.Drawing.Point(223, 4)
        Me.CB_A_INDGT3_4.Name = "CB_A_INDGT3_4"
        Me.CB_A_INDGT3_4.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT3_4.TabIndex = 1043
        Me.CB_A_INDGT3_4.UseVisualStyleBackColor = True
        '
        'CB_A_P1_3
        '
        Me.CB_A_P1_3.AutoSize = True
        Me.CB_A_P1_3.Location = New System.Drawing.Point(97, 4)
        Me.CB_A_P1_3.Name = "CB_A_P1_3"
        Me.CB_A_P1_3.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_P1_3.TabIndex = 1044
        Me.CB_A_P1_3.UseVisualStyleBackColor = True
        '
        'CB_A_S3_3
        '
        Me.CB_A_S3_3.AutoSize = True
        Me.CB_A_S3_3.Location = New System.Drawing.Point(452, 4)
        Me.CB_A_S3_3.Name = "CB_A_S3_3"
        Me.CB_A_S3_3.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_S3_3.TabIndex = 1045
        Me.CB_A_S3_3.UseVisualStyleBackColor = True
        '
        'CB_A_P2_3
        '
        Me.CB_A_P2_3.AutoSize = True
        Me.CB_A_P2_3.Location = New System.Drawing.Point(115, 4)
        Me.CB_A_P2_3.Name = "CB_A_P2_3"
        Me.CB_A_P2_3.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_P2_3.TabIndex = 1046
        Me.CB_A_P2_3.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT3_3
        '
        Me.CB_A_INDGT3_3.AutoSize = True
        Me.CB_A_INDGT3_3.Location = New System.Drawing.Point(205, 4)
        Me.CB_A_INDGT3_3.Name = "CB_A_INDGT3_3"
        Me.CB_A_INDGT3_3.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT3_3.TabIndex = 1047
        Me.CB_A_INDGT3_3.UseVisualStyleBackColor = True
        Me.CB_A_INDGT3_3.Visible = False
        '
        'CB_A_P3_3
        '
        Me.CB_A_P3_3.AutoSize = True
        Me.CB_A_P3_3.Location = New System.Drawing.Point(133, 4)
        Me.CB_A_P3_3.Name = "CB_A_P3_3"
        Me.CB_A_P3_3.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_P3_3.TabIndex = 1048
        Me.CB_A_P3_3.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT3_2
        '
        Me.CB_A_INDGT3_2.AutoSize = True
        Me.CB_A_INDGT3_2.Location = New System.Drawing.Point(187, 4)
        Me.CB_A_INDGT3_2.Name = "CB_A_INDGT3_2"
        Me.CB_A_INDGT3_2.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT3_2.TabIndex = 1049
        Me.CB_A_INDGT3_2.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT3_1
        '
        Me.CB_A_INDGT3_1.AutoSize = True
        Me.CB_A_INDGT3_1.Location = New System.Drawing.Point(169, 4)
        Me.CB_A_INDGT3_1.Name = "CB_A_INDGT3_1"
        Me.CB_A_INDGT3_1.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT3_1.TabIndex = 1050
        Me.CB_A_INDGT3_1.UseVisualStyleBackColor = True
        '
        'NUD_A_R6
        '
        Me.NUD_A_R6.BackColor = System.Drawing.Color.White
        Me.NUD_A_R6.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_A_R6.ForeColor = System.Drawing.Color.Black
        Me.NUD_A_R6.Location = New System.Drawing.Point(1064, 256)
        Me.NUD_A_R6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_A_R6.Name = "NUD_A_R6"
        Me.NUD_A_R6.Size = New System.Drawing.Size(60, 18)
        Me.NUD_A_R6.TabIndex = 1051
        Me.NUD_A_R6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PA1
        '
        Me.PA1.Controls.Add(Me.CB_RIC_1)
        Me.PA1.Controls.Add(Me.CB_A_P1_1)
        Me.PA1.Controls.Add(Me.CB_A_P2_1)
        Me.PA1.Controls.Add(Me.CB_A_P3_1)
        Me.PA1.Controls.Add(Me.CB_A_INDGT1_1)
        Me.PA1.Controls.Add(Me.CB_A_INDGT1_2)
        Me.PA1.Controls.Add(Me.CB_A_INDGT1_3)
        Me.PA1.Controls.Add(Me.CB_A_INDGT1_4)
        Me.PA1.Controls.Add(Me.CB_A_INDGT1_5)
        Me.PA1.Controls.Add(Me.CB_A_S1_1)
        Me.PA1.Controls.Add(Me.CB_A_S1_2)
        Me.PA1.Controls.Add(Me.CB_A_S1_3)
        Me.PA1.Location = New System.Drawing.Point(545, 114)
        Me.PA1.Name = "PA1"
        Me.PA1.Size = New System.Drawing.Size(470, 22)
        Me.PA1.TabIndex = 1052
        '
        'CB_RIC_1
        '
        Me.CB_RIC_1.AutoSize = True
        Me.CB_RIC_1.Location = New System.Drawing.Point(30, 4)
        Me.CB_RIC_1.Name = "CB_RIC_1"
        Me.CB_RIC_1.Size = New System.Drawing.Size(15, 14)
        Me.CB_RIC_1.TabIndex = 1053
        Me.CB_RIC_1.UseVisualStyleBackColor = True
        '
        'CB_A_P1_1
        '
        Me.CB_A_P1_1.AutoSize = True
        Me.CB_A_P1_1.Location = New System.Drawing.Point(97, 4)
        Me.CB_A_P1_1.Name = "CB_A_P1_1"
        Me.CB_A_P1_1.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_P1_1.TabIndex = 1054
        Me.CB_A_P1_1.UseVisualStyleBackColor = True
        '
        'CB_A_P2_1
        '
        Me.CB_A_P2_1.AutoSize = True
        Me.CB_A_P2_1.Location = New System.Drawing.Point(115, 4)
        Me.CB_A_P2_1.Name = "CB_A_P2_1"
        Me.CB_A_P2_1.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_P2_1.TabIndex = 1055
        Me.CB_A_P2_1.UseVisualStyleBackColor = True
        '
        'CB_A_P3_1
        '
        Me.CB_A_P3_1.AutoSize = True
        Me.CB_A_P3_1.Location = New System.Drawing.Point(133, 4)
        Me.CB_A_P3_1.Name = "CB_A_P3_1"
        Me.CB_A_P3_1.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_P3_1.TabIndex = 1056
        Me.CB_A_P3_1.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT1_1
        '
        Me.CB_A_INDGT1_1.AutoSize = True
        Me.CB_A_INDGT1_1.Location = New System.Drawing.Point(169, 4)
        Me.CB_A_INDGT1_1.Name = "CB_A_INDGT1_1"
        Me.CB_A_INDGT1_1.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT1_1.TabIndex = 1057
        Me.CB_A_INDGT1_1.UseVisualStyleBackColor = True
        Me.CB_A_INDGT1_1.Visible = False
        '
        'CB_A_INDGT1_2
        '
        Me.CB_A_INDGT1_2.AutoSize = True
        Me.CB_A_INDGT1_2.Location = New System.Drawing.Point(187, 4)
        Me.CB_A_INDGT1_2.Name = "CB_A_INDGT1_2"
        Me.CB_A_INDGT1_2.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT1_2.TabIndex = 1058
        Me.CB_A_INDGT1_2.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT1_3
        '
        Me.CB_A_INDGT1_3.AutoSize = True
        Me.CB_A_INDGT1_3.Location = New System.Drawing.Point(205, 4)
        Me.CB_A_INDGT1_3.Name = "CB_A_INDGT1_3"
        Me.CB_A_INDGT1_3.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT1_3.TabIndex = 1059
        Me.CB_A_INDGT1_3.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT1_4
        '
        Me.CB_A_INDGT1_4.AutoSize = True
        Me.CB_A_INDGT1_4.Location = New System.Drawing.Point(223, 4)
        Me.CB_A_INDGT1_4.Name = "CB_A_INDGT1_4"
        Me.CB_A_INDGT1_4.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT1_4.TabIndex = 1060
        Me.CB_A_INDGT1_4.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT1_5
        '
        Me.CB_A_INDGT1_5.AutoSize = True
        Me.CB_A_INDGT1_5.Location = New System.Drawing.Point(241, 4)
        Me.CB_A_INDGT1_5.Name = "CB_A_INDGT1_5"
        Me.CB_A_INDGT1_5.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT1_5.TabIndex = 1061
        Me.CB_A_INDGT1_5.UseVisualStyleBackColor = True
        '
        'CB_A_S1_1
        '
        Me.CB_A_S1_1.AutoSize = True
        Me.CB_A_S1_1.Location = New System.Drawing.Point(298, 4)
        Me.CB_A_S1_1.Name = "CB_A_S1_1"
        Me.CB_A_S1_1.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_S1_1.TabIndex = 1062
        Me.CB_A_S1_1.UseVisualStyleBackColor = True
        '
        'CB_A_S1_2
        '
        Me.CB_A_S1_2.AutoSize = True
        Me.CB_A_S1_2.Location = New System.Drawing.Point(375, 4)
        Me.CB_A_S1_2.Name = "CB_A_S1_2"
        Me.CB_A_S1_2.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_S1_2.TabIndex = 1063
        Me.CB_A_S1_2.UseVisualStyleBackColor = True
        '
        'CB_A_S1_3
        '
        Me.CB_A_S1_3.AutoSize = True
        Me.CB_A_S1_3.Location = New System.Drawing.Point(452, 4)
        Me.CB_A_S1_3.Name = "CB_A_S1_3"
        Me.CB_A_S1_3.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_S1_3.TabIndex = 1064
        Me.CB_A_S1_3.UseVisualStyleBackColor = True
        '
        'NUD_A_R5
        '
        Me.NUD_A_R5.BackColor = System.Drawing.Color.White
        Me.NUD_A_R5.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_A_R5.ForeColor = System.Drawing.Color.Black
        Me.NUD_A_R5.Location = New System.Drawing.Point(1064, 228)
        Me.NUD_A_R5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_A_R5.Name = "NUD_A_R5"
        Me.NUD_A_R5.Size = New System.Drawing.Size(60, 18)
        Me.NUD_A_R5.TabIndex = 1065
        Me.NUD_A_R5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUD_A_R4
        '
        Me.NUD_A_R4.BackColor = System.Drawing.Color.White
        Me.NUD_A_R4.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_A_R4.ForeColor = System.Drawing.Color.Black
        Me.NUD_A_R4.Location = New System.Drawing.Point(1064, 200)
        Me.NUD_A_R4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_A_R4.Name = "NUD_A_R4"
        Me.NUD_A_R4.Size = New System.Drawing.Size(60, 18)
        Me.NUD_A_R4.TabIndex = 1066
        Me.NUD_A_R4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUD_A_R3
        '
        Me.NUD_A_R3.BackColor = System.Drawing.Color.White
        Me.NUD_A_R3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_A_R3.ForeColor = System.Drawing.Color.Black
        Me.NUD_A_R3.Location = New System.Drawing.Point(1064, 172)
        Me.NUD_A_R3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_A_R3.Name = "NUD_A_R3"
        Me.NUD_A_R3.Size = New System.Drawing.Size(60, 18)
        Me.NUD_A_R3.TabIndex = 1067
        Me.NUD_A_R3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUD_A_R2
        '
        Me.NUD_A_R2.BackColor = System.Drawing.Color.White
        Me.NUD_A_R2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_A_R2.ForeColor = System.Drawing.Color.Black
        Me.NUD_A_R2.Location = New System.Drawing.Point(1064, 144)
        Me.NUD_A_R2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_A_R2.Name = "NUD_A_R2"
        Me.NUD_A_R2.Size = New System.Drawing.Size(60, 18)
        Me.NUD_A_R2.TabIndex = 1068
        Me.NUD_A_R2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUD_A_R1
        '
        Me.NUD_A_R1.BackColor = System.Drawing.Color.White
        Me.NUD_A_R1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_A_R1.ForeColor = System.Drawing.Color.Black
        Me.NUD_A_R1.Location = New System.Drawing.Point(1064, 116)
        Me.NUD_A_R1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_A_R1.Name = "NUD_A_R1"
        Me.NUD_A_R1.Size = New System.Drawing.Size(60, 18)
        Me.NUD_A_R1.TabIndex = 1069
        Me.NUD_A_R1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CB_A_S6_3
        '
        Me.CB_A_S6_3.AutoSize = True
        Me.CB_A_S6_3.Location = New System.Drawing.Point(997, 258)
        Me.CB_A_S6_3.Name = "CB_A_S6_3"
        Me.CB_A_S6_3.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_S6_3.TabIndex = 1070
        Me.CB_A_S6_3.UseVisualStyleBackColor = True
        '
        'CB_A_S5_3
        '
        Me.CB_A_S5_3.AutoSize = True
        Me.CB_A_S5_3.Location = New System.Drawing.Point(997, 230)
        Me.CB_A_S5_3.Name = "CB_A_S5_3"
        Me.CB_A_S5_3.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_S5_3.TabIndex = 1071
        Me.CB_A_S5_3.UseVisualStyleBackColor = True
        '
        'CB_A_S6_2
        '
        Me.CB_A_S6_2.AutoSize = True
        Me.CB_A_S6_2.Location = New System.Drawing.Point(920, 258)
        Me.CB_A_S6_2.Name = "CB_A_S6_2"
        Me.CB_A_S6_2.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_S6_2.TabIndex = 1072
        Me.CB_A_S6_2.UseVisualStyleBackColor = True
        '
        'CB_A_S5_2
        '
        Me.CB_A_S5_2.AutoSize = True
        Me.CB_A_S5_2.Location = New System.Drawing.Point(920, 230)
        Me.CB_A_S5_2.Name = "CB_A_S5_2"
        Me.CB_A_S5_2.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_S5_2.TabIndex = 1073
        Me.CB_A_S5_2.UseVisualStyleBackColor = True
        '
        'CB_A_S6_1
        '
        Me.CB_A_S6_1.AutoSize = True
        Me.CB_A_S6_1.Location = New System.Drawing.Point(843, 258)
        Me.CB_A_S6_1.Name = "CB_A_S6_1"
        Me.CB_A_S6_1.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_S6_1.TabIndex = 1074
        Me.CB_A_S6_1.UseVisualStyleBackColor = True
        '
        'CB_A_S5_1
        '
        Me.CB_A_S5_1.AutoSize = True
        Me.CB_A_S5_1.Location = New System.Drawing.Point(843, 230)
        Me.CB_A_S5_1.Name = "CB_A_S5_1"
        Me.CB_A_S5_1.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_S5_1.TabIndex = 1075
        Me.CB_A_S5_1.UseVisualStyleBackColor = True
        '
        'CB_A_P3_6
        '
        Me.CB_A_P3_6.AutoSize = True
        Me.CB_A_P3_6.Location = New System.Drawing.Point(678, 258)
        Me.CB_A_P3_6.Name = "CB_A_P3_6"
        Me.CB_A_P3_6.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_P3_6.TabIndex = 1076
        Me.CB_A_P3_6.UseVisualStyleBackColor = True
        '
        'CB_A_P3_5
        '
        Me.CB_A_P3_5.AutoSize = True
        Me.CB_A_P3_5.Location = New System.Drawing.Point(678, 230)
        Me.CB_A_P3_5.Name = "CB_A_P3_5"
        Me.CB_A_P3_5.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_P3_5.TabIndex = 1077
        Me.CB_A_P3_5.UseVisualStyleBackColor = True
        '
        'CB_A_P2_6
        '
        Me.CB_A_P2_6.AutoSize = True
        Me.CB_A_P2_6.Location = New System.Drawing.Point(660, 258)
        Me.CB_A_P2_6.Name = "CB_A_P2_6"
        Me.CB_A_P2_6.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_P2_6.TabIndex = 1078
        Me.CB_A_P2_6.UseVisualStyleBackColor = True
        '
        'CB_A_P2_5
        '
        Me.CB_A_P2_5.AutoSize = True
        Me.CB_A_P2_5.Location = New System.Drawing.Point(660, 230)
        Me.CB_A_P2_5.Name = "CB_A_P2_5"
        Me.CB_A_P2_5.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_P2_5.TabIndex = 1079
        Me.CB_A_P2_5.UseVisualStyleBackColor = True
        '
        'CB_A_P1_6
        '
        Me.CB_A_P1_6.AutoSize = True
        Me.CB_A_P1_6.Location = New System.Drawing.Point(642, 258)
        Me.CB_A_P1_6.Name = "CB_A_P1_6"
        Me.CB_A_P1_6.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_P1_6.TabIndex = 1080
        Me.CB_A_P1_6.UseVisualStyleBackColor = True
        '
        'CB_A_P1_5
        '
        Me.CB_A_P1_5.AutoSize = True
        Me.CB_A_P1_5.Location = New System.Drawing.Point(642, 230)
        Me.CB_A_P1_5.Name = "CB_A_P1_5"
        Me.CB_A_P1_5.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_P1_5.TabIndex = 1081
        Me.CB_A_P1_5.UseVisualStyleBackColor = True
        '
        'Label87
        '
        Me.Label87.AutoEllipsis = True
        Me.Label87.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Location = New System.Drawing.Point(965, 86)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(78, 12)
        Me.Label87.TabIndex = 1082
        Me.Label87.Tag = "141"
        Me.Label87.Text = "ESTATE"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.AutoEllipsis = True
        Me.Label81.BackColor = System.Drawing.Color.Gainsboro
        Me.Label81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label81.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(1049, 33)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(90, 36)
        Me.Label81.TabIndex = 1083
        Me.Label81.Tag = "138"
        Me.Label81.Text = "RITARDO"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub

End Class
