Partial Class FrmContabilizzazione
    Inherits System.Windows.Forms.Form

    'REQUIRED BY THE WINDOWS FORM DESIGNER
    'IT CAN BE MODIFIED USING THE WINDOWS FORM DESIGNER.  
    'DO NOT MODIFY IT USING THE CODE EDITOR.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmContabilizzazione))
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'DGV_SK
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_SK.DefaultCellStyle = DataGridViewCellStyle10
        Me.DGV_SK.EnableHeadersVisualStyles = False
        Me.DGV_SK.Location = New System.Drawing.Point(177, 5)
        Me.DGV_SK.Name = "DGV_SK"
        Me.DGV_SK.RowHeadersVisible = False
        Me.DGV_SK.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_SK.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_SK.Size = New System.Drawing.Size(99, 179)
        Me.DGV_SK.TabIndex = 0
        '
        'ButtonA_Ks
        '
        Me.ButtonA_Ks.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonA_Ks.AutoEllipsis = True
        Me.ButtonA_Ks.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonA_Ks.Image = CType(resources.GetObject("ButtonA_Ks.Image"), System.Drawing.Image)
        Me.ButtonA_Ks.Location = New System.Drawing.Point(177, 191)
        Me.ButtonA_Ks.Name = "ButtonA_Ks"
        Me.ButtonA_Ks.Size = New System.Drawing.Size(29, 23)
        Me.ButtonA_Ks.TabIndex = 17
        Me.ButtonA_Ks.Tag = ""
        Me.ButtonA_Ks.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonA_Ks.UseVisualStyleBackColor = True
        '
        'GB_Param
        '
        Me.GB_Param.Controls.Add(Me.CheckBox3)
        Me.GB_Param.Controls.Add(Me.CheckBox4)
        Me.GB_Param.Controls.Add(Me.CheckBox7)
        Me.GB_Param.Controls.Add(Me.CheckBox5)
        Me.GB_Param.Controls.Add(Me.CheckBox6)
        Me.GB_Param.Controls.Add(Me.CheckBox8)
        Me.GB_Param.Location = New System.Drawing.Point(6, 21)
        Me.GB_Param.Name = "GB_Param"
        Me.GB_Param.Size = New System.Drawing.Size(164, 164)
        Me.GB_Param.TabIndex = 507
        Me.GB_Param.TabStop = False
        Me.GB_Param.Tag = "104"
        Me.GB_Param.Text = "Parametri"
        '
        'CheckBox3
        '
        Me.CheckBox3.AccessibleDescription = "0"
        Me.CheckBox3.AutoEllipsis = True
        Me.CheckBox3.Location = New System.Drawing.Point(11, 29)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(148, 17)
        Me.CheckBox3.TabIndex = 504
        Me.CheckBox3.Tag = "105"
        Me.CheckBox3.Text = "Generali"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AccessibleDescription = "1"
        Me.CheckBox4.AutoEllipsis = True
        Me.CheckBox4.Location = New System.Drawing.Point(11, 49)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(148, 17)
        Me.CheckBox4.TabIndex = 499
        Me.CheckBox4.Tag = "106"
        Me.CheckBox4.Text = "Set manuale"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AccessibleDescription = "4"
        Me.CheckBox7.AutoEllipsis = True
        Me.CheckBox7.Location = New System.Drawing.Point(11, 109)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(148, 17)
        Me.CheckBox7.TabIndex = 502
        Me.CheckBox7.Tag = "109"
        Me.CheckBox7.Text = "Sonda"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AccessibleDescription = "2"
        Me.CheckBox5.AutoEllipsis = True
        Me.CheckBox5.Location = New System.Drawing.Point(11, 69)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(148, 17)
        Me.CheckBox5.TabIndex = 500
        Me.CheckBox5.Tag = "107"
        Me.CheckBox5.Text = "Set inverno"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AccessibleDescription = "3"
        Me.CheckBox6.AutoEllipsis = True
        Me.CheckBox6.Location = New System.Drawing.Point(11, 89)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(148, 17)
        Me.CheckBox6.TabIndex = 501
        Me.CheckBox6.Tag = "108"
        Me.CheckBox6.Text = "Set estate"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AccessibleDescription = "5"
        Me.CheckBox8.AutoEllipsis = True
        Me.CheckBox8.Location = New System.Drawing.Point(11, 129)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(148, 17)
        Me.CheckBox8.TabIndex = 503
        Me.CheckBox8.Tag = "110"
        Me.CheckBox8.Text = "Tipo funzionamento"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'ButtonI_Ks
        '
        Me.ButtonI_Ks.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonI_Ks.AutoEllipsis = True
        Me.ButtonI_Ks.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonI_Ks.Image = CType(resources.GetObject("ButtonI_Ks.Image"), System.Drawing.Image)
        Me.ButtonI_Ks.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonI_Ks.Location = New System.Drawing.Point(208, 191)
        Me.ButtonI_Ks.Name = "ButtonI_Ks"
        Me.ButtonI_Ks.Size = New System.Drawing.Size(68, 23)
        Me.ButtonI_Ks.TabIndex = 15
        Me.ButtonI_Ks.Tag = "30"
        Me.ButtonI_Ks.Text = "INVIA"
        Me.ButtonI_Ks.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonI_Ks.UseVisualStyleBackColor = True
        '
        'LabelCP6
        '
        Me.LabelCP6.AutoEllipsis = True
        Me.LabelCP6.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP6.Location = New System.Drawing.Point(68, 335)
        Me.LabelCP6.Name = "LabelCP6"
        Me.LabelCP6.Size = New System.Drawing.Size(95, 22)
        Me.LabelCP6.TabIndex = 470
        Me.LabelCP6.Tag = "93"
        Me.LabelCP6.Text = "Sabato"
        Me.LabelCP6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP5
        '
        Me.LabelCP5.AutoEllipsis = True
        Me.LabelCP5.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP5.Location = New System.Drawing.Point(68, 313)
        Me.LabelCP5.Name = "LabelCP5"
        Me.LabelCP5.Size = New System.Drawing.Size(95, 22)
        Me.LabelCP5.TabIndex = 469
        Me.LabelCP5.Tag = "92"
        Me.LabelCP5.Text = "Venerdì"
        Me.LabelCP5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP11
        '
        Me.LabelCP11.AutoEllipsis = True
        Me.LabelCP11.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP11.Location = New System.Drawing.Point(68, 458)
        Me.LabelCP11.Name = "LabelCP11"
        Me.LabelCP11.Size = New System.Drawing.Size(95, 22)
        Me.LabelCP11.TabIndex = 463
        Me.LabelCP11.Tag = "91"
        Me.LabelCP11.Text = "Giovedì"
        Me.LabelCP11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelCP11.Visible = False
        '
        'LabelCP10
        '
        Me.LabelCP10.AutoEllipsis = True
        Me.LabelCP10.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP10.Location = New System.Drawing.Point(68, 436)
        Me.LabelCP10.Name = "LabelCP10"
        Me.LabelCP10.Size = New System.Drawing.Size(95, 22)
        Me.LabelCP10.TabIndex = 462
        Me.LabelCP10.Tag = "90"
        Me.LabelCP10.Text = "Mercoledì"
        Me.LabelCP10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelCP10.Visible = False
        '
        'LabelCP9
        '
        Me.LabelCP9.AutoEllipsis = True
        Me.LabelCP9.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP9.Location = New System.Drawing.Point(68, 414)
        Me.LabelCP9.Name = "LabelCP9"
        Me.LabelCP9.Size = New System.Drawing.Size(95, 22)
        Me.LabelCP9.TabIndex = 461
        Me.LabelCP9.Tag = "89"
        Me.LabelCP9.Text = "Martedì"
        Me.LabelCP9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelCP9.Visible = False
        '
        'LabelCP8
        '
        Me.LabelCP8.AutoEllipsis = True
        Me.LabelCP8.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP8.Location = New System.Drawing.Point(68, 392)
        Me.LabelCP8.Name = "LabelCP8"
        Me.LabelCP8.Size = New System.Drawing.Size(95, 22)
        Me.LabelCP8.TabIndex = 460
        Me.LabelCP8.Tag = "88"
        Me.LabelCP8.Text = "Lunedì"
        Me.LabelCP8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelCP8.Visible = False
        '
        'LabelCP4
        '
        Me.LabelCP4.AutoEllipsis = True
        Me.LabelCP4.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP4.Location = New System.Drawing.Point(68, 291)
        Me.LabelCP4.Name = "LabelCP4"
        Me.LabelCP4.Size = New System.Drawing.Size(95, 22)
        Me.LabelCP4.TabIndex = 459
        Me.LabelCP4.Tag = "91"
        Me.LabelCP4.Text = "Giovedì"
        Me.LabelCP4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP3
        '
        Me.LabelCP3.AutoEllipsis = True
        Me.LabelCP3.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP3.Location = New System.Drawing.Point(68, 269)
        Me.LabelCP3.Name = "LabelCP3"
        Me.LabelCP3.Size = New System.Drawing.Size(95, 22)
        Me.LabelCP3.TabIndex = 458
        Me.LabelCP3.Tag = "90"
        Me.LabelCP3.Text = "Mercoledì"
        Me.LabelCP3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP2
        '
        Me.LabelCP2.AutoEllipsis = True
        Me.LabelCP2.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP2.Location = New System.Drawing.Point(68, 247)
        Me.LabelCP2.Name = "LabelCP2"
        Me.LabelCP2.Size = New System.Drawing.Size(95, 22)
        Me.LabelCP2.TabIndex = 457
        Me.LabelCP2.Tag = "89"
        Me.LabelCP2.Text = "Martedì"
        Me.LabelCP2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP1
        '
        Me.LabelCP1.AutoEllipsis = True
        Me.LabelCP1.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP1.Location = New System.Drawing.Point(68, 225)
        Me.LabelCP1.Name = "LabelCP1"
        Me.LabelCP1.Size = New System.Drawing.Size(95, 22)
        Me.LabelCP1.TabIndex = 455
        Me.LabelCP1.Tag = "88"
        Me.LabelCP1.Text = "Lunedì"
        Me.LabelCP1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Lavender
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.P14)
        Me.Panel2.Controls.Add(Me.P7)
        Me.Panel2.Controls.Add(Me.P8)
        Me.Panel2.Controls.Add(Me.P9)
        Me.Panel2.Controls.Add(Me.P13)
        Me.Panel2.Controls.Add(Me.P10)
        Me.Panel2.Controls.Add(Me.P12)
        Me.Panel2.Controls.Add(Me.P11)
        Me.Panel2.Controls.Add(Me.P1)
        Me.Panel2.Controls.Add(Me.P2)
        Me.Panel2.Controls.Add(Me.P6)
        Me.Panel2.Controls.Add(Me.P3)
        Me.Panel2.Controls.Add(Me.P5)
        Me.Panel2.Controls.Add(Me.P4)
        Me.Panel2.Location = New System.Drawing.Point(165, 222)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(725, 325)
        Me.Panel2.TabIndex = 454
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-1, 156)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(726, 13)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 461
        Me.PictureBox1.TabStop = False
        '
        'P14
        '
        Me.P14.AccessibleDescription = ""
        Me.P14.BackColor = System.Drawing.Color.LightGreen
        Me.P14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P14.Location = New System.Drawing.Point(2, 302)
        Me.P14.Name = "P14"
        Me.P14.Size = New System.Drawing.Size(720, 20)
        Me.P14.TabIndex = 435
        Me.P14.Visible = False
        '
        'P7
        '
        Me.P7.BackColor = System.Drawing.Color.LightGreen
        Me.P7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P7.Location = New System.Drawing.Point(2, 135)
        Me.P7.Name = "P7"
        Me.P7.Size = New System.Drawing.Size(720, 20)
        Me.P7.TabIndex = 434
        '
        'P8
        '
        Me.P8.AccessibleDescription = ""
        Me.P8.BackColor = System.Drawing.Color.LightGreen
        Me.P8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P8.Location = New System.Drawing.Point(2, 170)
        Me.P8.Name = "P8"
        Me.P8.Size = New System.Drawing.Size(720, 20)
        Me.P8.TabIndex = 420
        Me.P8.Visible = False
        '
        'P9
        '
        Me.P9.AccessibleDescription = ""
        Me.P9.BackColor = System.Drawing.Color.LightGreen
        Me.P9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P9.Location = New System.Drawing.Point(2, 192)
        Me.P9.Name = "P9"
        Me.P9.Size = New System.Drawing.Size(720, 20)
        Me.P9.TabIndex = 421
        Me.P9.Visible = False
        '
        'P13
        '
        Me.P13.AccessibleDescription = ""
        Me.P13.BackColor = System.Drawing.Color.LightGreen
        Me.P13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P13.Location = New System.Drawing.Point(2, 280)
        Me.P13.Name = "P13"
        Me.P13.Size = New System.Drawing.Size(720, 20)
        Me.P13.TabIndex = 425
        Me.P13.Visible = False
        '
        'P10
        '
        Me.P10.AccessibleDescription = ""
        Me.P10.BackColor = System.Drawing.Color.LightGreen
        Me.P10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P10.Location = New System.Drawing.Point(2, 214)
        Me.P10.Name = "P10"
        Me.P10.Size = New System.Drawing.Size(720, 20)
        Me.P10.TabIndex = 422
        Me.P10.Visible = False
        '
        'P12
        '
        Me.P12.AccessibleDescription = ""
        Me.P12.BackColor = System.Drawing.Color.LightGreen
        Me.P12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P12.Location = New System.Drawing.Point(2, 258)
        Me.P12.Name = "P12"
        Me.P12.Size = New System.Drawing.Size(720, 20)
        Me.P12.TabIndex = 424
        Me.P12.Visible = False
        '
        'P11
        '
        Me.P11.AccessibleDescription = ""
        Me.P11.BackColor = System.Drawing.Color.LightGreen
        Me.P11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P11.Location = New System.Drawing.Point(2, 236)
        Me.P11.Name = "P11"
        Me.P11.Size = New System.Drawing.Size(720, 20)
        Me.P11.TabIndex = 423
        Me.P11.Visible = False
        '
        'P1
        '
        Me.P1.BackColor = System.Drawing.Color.LightGreen
        Me.P1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1.Location = New System.Drawing.Point(2, 3)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(720, 20)
        Me.P1.TabIndex = 3
        '
        'P2
        '
        Me.P2.BackColor = System.Drawing.Color.LightGreen
        Me.P2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P2.Location = New System.Drawing.Point(2, 25)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(720, 20)
        Me.P2.TabIndex = 4
        '
        'P6
        '
        Me.P6.BackColor = System.Drawing.Color.LightGreen
        Me.P6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P6.Location = New System.Drawing.Point(2, 113)
        Me.P6.Name = "P6"
        Me.P6.Size = New System.Drawing.Size(720, 20)
        Me.P6.TabIndex = 411
        '
        'P3
        '
        Me.P3.BackColor = System.Drawing.Color.LightGreen
        Me.P3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P3.Location = New System.Drawing.Point(2, 47)
        Me.P3.Name = "P3"
        Me.P3.Size = New System.Drawing.Size(720, 20)
        Me.P3.TabIndex = 408
        '
        'P5
        '
        Me.P5.BackColor = System.Drawing.Color.LightGreen
        Me.P5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P5.Location = New System.Drawing.Point(2, 91)
        Me.P5.Name = "P5"
        Me.P5.Size = New System.Drawing.Size(720, 20)
        Me.P5.TabIndex = 410
        '
        'P4
        '
        Me.P4.BackColor = System.Drawing.Color.LightGreen
        Me.P4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P4.Location = New System.Drawing.Point(2, 69)
        Me.P4.Name = "P4"
        Me.P4.Size = New System.Drawing.Size(720, 20)
        Me.P4.TabIndex = 409
        '
        'TP4
        '
        Me.TP4.BackColor = System.Drawing.Color.Lavender
        Me.TP4.Controls.Add(Me.myPB)
        Me.TP4.Controls.Add(Me.GroupBoxFW)
        Me.TP4.Location = New System.Drawing.Point(4, 22)
        Me.TP4.Name = "TP4"
        Me.TP4.Padding = New System.Windows.Forms.Padding(3)
        Me.TP4.Size = New System.Drawing.Size(951, 591)
        Me.TP4.TabIndex = 2
        Me.TP4.Tag = "72"
        Me.TP4.Text = "FIRMWARE"
        '
        'myPB
        '
        Me.myPB.BackColor = System.Drawing.Color.White
        Me.myPB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.myPB.Color = System.Drawing.Color.LimeGreen
        Me.myPB.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.myPB.ForeColor = System.Drawing.Color.Red
        Me.myPB.Location = New System.Drawing.Point(-1, 542)
        Me.myPB.Maximum = 100
        Me.myPB.Message = ""
        Me.myPB.Name = "myPB"
        Me.myPB.Size = New System.Drawing.Size(953, 50)
        Me.myPB.TabIndex = 17
        Me.myPB.Value = 0
        Me.myPB.Visible = False
        '
        'GroupBoxFW
        '
        Me.GroupBoxFW.Controls.Add(Me.Label66)
        Me.GroupBoxFW.Controls.Add(Me.Label10)
        Me.GroupBoxFW.Controls.Add(Me.ComboBox1)
        Me.GroupBoxFW.Controls.Add(Me.Label24)
        Me.GroupBoxFW.Controls.Add(Me.ButtonInviaFW)
        Me.GroupBoxFW.Controls.Add(Me.LabelFWN)
        Me.GroupBoxFW.Controls.Add(Me.ButtonSelectFW)
        Me.GroupBoxFW.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxFW.Location = New System.Drawing.Point(159, 109)
        Me.GroupBoxFW.Name = "GroupBoxFW"
        Me.GroupBoxFW.Size = New System.Drawing.Size(567, 131)
        Me.GroupBoxFW.TabIndex = 13
        Me.GroupBoxFW.TabStop = False
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(348, 46)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(69, 12)
        Me.Label66.TabIndex = 16
        Me.Label66.Tag = ""
        Me.Label66.Text = "(ICI Kronos)"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label66.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(35, 46)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(66, 12)
        Me.Label10.TabIndex = 15
        Me.Label10.Tag = "67"
        Me.Label10.Text = "Tipo scheda"
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.White
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(37, 59)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(184, 21)
        Me.ComboBox1.TabIndex = 14
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(234, 46)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(52, 12)
        Me.Label24.TabIndex = 12
        Me.Label24.Tag = "68"
        Me.Label24.Text = "Nome file"
        '
        'ButtonInviaFW
        '
        Me.ButtonInviaFW.Enabled = False
        Me.ButtonInviaFW.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInviaFW.Image = CType(resources.GetObject("ButtonInviaFW.Image"), System.Drawing.Image)
        Me.ButtonInviaFW.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonInviaFW.Location = New System.Drawing.Point(448, 59)
        Me.ButtonInviaFW.Name = "ButtonInviaFW"
        Me.ButtonInviaFW.Size = New System.Drawing.Size(85, 22)
        Me.ButtonInviaFW.TabIndex = 5
        Me.ButtonInviaFW.Tag = "30"
        Me.ButtonInviaFW.Text = "INVIA"
        Me.ButtonInviaFW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonInviaFW.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ButtonInviaFW.UseVisualStyleBackColor = True
        '
        'LabelFWN
        '
        Me.LabelFWN.BackColor = System.Drawing.Color.White
        Me.LabelFWN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelFWN.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFWN.Location = New System.Drawing.Point(236, 59)
        Me.LabelFWN.Name = "LabelFWN"
        Me.LabelFWN.Size = New System.Drawing.Size(174, 21)
        Me.LabelFWN.TabIndex = 8
        Me.LabelFWN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonSelectFW
        '
        Me.ButtonSelectFW.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSelectFW.Location = New System.Drawing.Point(415, 59)
        Me.ButtonSelectFW.Name = "ButtonSelectFW"
        Me.ButtonSelectFW.Size = New System.Drawing.Size(27, 22)
        Me.ButtonSelectFW.TabIndex = 1
        Me.ButtonSelectFW.Text = "..."
        Me.ButtonSelectFW.UseVisualStyleBackColor = True
        '
        'P_ChangeSlave
        '
        Me.P_ChangeSlave.BackColor = System.Drawing.Color.Transparent
        Me.P_ChangeSlave.Controls.Add(Me.TB_NS)
        Me.P_ChangeSlave.Controls.Add(Me.Button_First)
        Me.P_ChangeSlave.Controls.Add(Me.Button_Previous)
        Me.P_ChangeSlave.Controls.Add(Me.Button_Last)
        Me.P_ChangeSlave.Controls.Add(Me.Button_Next)
        Me.P_ChangeSlave.Location = New System.Drawing.Point(780, 3)
        Me.P_ChangeSlave.Name = "P_ChangeSlave"
        Me.P_ChangeSlave.Size = New System.Drawing.Size(123, 22)
        Me.P_ChangeSlave.TabIndex = 432
        '
        'TB_NS
        '
        Me.TB_NS.BackColor = System.Drawing.Color.White
        Me.TB_NS.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_NS.Location = New System.Drawing.Point(45, 2)
        Me.TB_NS.MaxLength = 3
        Me.TB_NS.Name = "TB_NS"
        Me.TB_NS.Size = New System.Drawing.Size(33, 18)
        Me.TB_NS.TabIndex = 437
        Me.TB_NS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button_First
        '
        Me.Button_First.AutoEllipsis = True
        Me.Button_First.BackgroundImage = CType(resources.GetObject("Button_First.BackgroundImage"), System.Drawing.Image)
        Me.Button_First.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button_First.Location = New System.Drawing.Point(1, 1)
        Me.Button_First.Name = "Button_First"
        Me.Button_First.Size = New System.Drawing.Size(20, 20)
        Me.Button_First.TabIndex = 433
        Me.Button_First.UseVisualStyleBackColor = True
        '
        'Button_Previous
        '
        Me.Button_Previous.AutoEllipsis = True
        Me.Button_Previous.BackgroundImage = CType(resources.GetObject("Button_Previous.BackgroundImage"), System.Drawing.Image)
        Me.Button_Previous.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button_Previous.Location = New System.Drawing.Point(23, 1)
        Me.Button_Previous.Name = "Button_Previous"
        Me.Button_Previous.Size = New System.Drawing.Size(20, 20)
        Me.Button_Previous.TabIndex = 436
        Me.Button_Previous.UseVisualStyleBackColor = True
        '
        'Button_Last
        '
        Me.Button_Last.AutoEllipsis = True
        Me.Button_Last.BackgroundImage = CType(resources.GetObject("Button_Last.BackgroundImage"), System.Drawing.Image)
        Me.Button_Last.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button_Last.Location = New System.Drawing.Point(102, 1)
        Me.Button_Last.Name = "Button_Last"
        Me.Button_Last.Size = New System.Drawing.Size(20, 20)
        Me.Button_Last.TabIndex = 434
        Me.Button_Last.UseVisualStyleBackColor = True
        '
        'Button_Next
        '
        Me.Button_Next.AutoEllipsis = True
        Me.Button_Next.BackgroundImage = CType(resources.GetObject("Button_Next.BackgroundImage"), System.Drawing.Image)
        Me.Button_Next.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button_Next.Location = New System.Drawing.Point(80, 1)
        Me.Button_Next.Name = "Button_Next"
        Me.Button_Next.Size = New System.Drawing.Size(20, 20)
        Me.Button_Next.TabIndex = 435
        Me.Button_Next.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog"
        '
        'DataGridViewCheckBoxColumn1
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.NullValue = False
        Me.DataGridViewCheckBoxColumn1.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewCheckBoxColumn1.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn1.FillWeight = 80.0!
        Me.DataGridViewCheckBoxColumn1.HeaderText = " "
        Me.DataGridViewCheckBoxColumn1.IndeterminateValue = "2"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.TrueValue = "1"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "IndSlave1"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn1.FillWeight = 120.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "slave"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'FrmContabilizzazione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(976, 628)
        Me.Controls.Add(Me.P_ChangeSlave)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmContabilizzazione"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = ""
        Me.Text = "CONTABILIZZAZIONE"
        Me.TabControl1.ResumeLayout(False)
        Me.TP1.ResumeLayout(False)
        Me.P_SS.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DGV_SS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabSlaveBririzoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        CType(Me.NUD15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.TrackBar_CI3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.TrackBar_CI2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.TrackBar_CI1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.TP3.ResumeLayout(False)
        Me.GB_Zona2.ResumeLayout(False)
        CType(Me.NUD_TC_Est_Z2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_TC_Inv_Z2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_TR_Est_Z2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_TM_Z2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_OS_Z2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_TR_Inv_Z2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_Zona1.ResumeLayout(False)
        CType(Me.NUD_TC_Est_Z1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_TC_Inv_Z1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_TR_Est_Z1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_TM_Z1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_OS_Z1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_TR_Inv_Z1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_Generale.ResumeLayout(False)
        CType(Me.NUD_LR_Est, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_LR_Inv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_LC_Est, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_LC_Inv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip2.ResumeLayout(False)
        Me.StatusStrip2.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.P_SK.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.DGV_SK, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_Param.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP4.ResumeLayout(False)
        Me.GroupBoxFW.ResumeLayout(False)
        Me.GroupBoxFW.PerformLayout()
        Me.P_ChangeSlave.ResumeLayout(False)
        Me.P_ChangeSlave.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
