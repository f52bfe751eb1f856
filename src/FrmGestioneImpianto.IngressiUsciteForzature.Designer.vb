Partial Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGestioneImpianto))
        L_V_I3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        L_V_I4.AutoEllipsis = True
        L_V_I4.BackColor = System.Drawing.Color.White
        L_V_I4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        L_V_I4.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        L_V_I4.ForeColor = System.Drawing.Color.Black
        L_V_I4.Location = New System.Drawing.Point(278, 100)
        L_V_I4.Name = "L_V_I4"
        L_V_I4.Size = New System.Drawing.Size(62, 18)
        L_V_I4.TabIndex = 308
        L_V_I4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label9.AutoEllipsis = True
        Label9.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.Location = New System.Drawing.Point(11, 103)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(76, 13)
        Label9.TabIndex = 399
        Label9.Text = "NTC/DGT4"
        Label10.AutoEllipsis = True
        Label10.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.ForeColor = System.Drawing.Color.Black
        Label10.Location = New System.Drawing.Point(93, 23)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(142, 13)
        Label10.TabIndex = 400
        Label10.Tag = "28"
        Label10.Text = "DESCRIZIONE"
        Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label11.AutoEllipsis = True
        Label11.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.Location = New System.Drawing.Point(11, 145)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(76, 13)
        Label11.TabIndex = 401
        Label11.Text = "4-20 mA"
        Label18.AutoEllipsis = True
        Label18.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label18.Location = New System.Drawing.Point(11, 124)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(76, 13)
        Label18.TabIndex = 402
        Label18.Text = "0-10 V/DGT5"
        TB_Descr_In_0_10V.BackColor = System.Drawing.Color.Lavender
        TB_Descr_In_0_10V.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB_Descr_In_0_10V.ForeColor = System.Drawing.Color.Black
        TB_Descr_In_0_10V.Location = New System.Drawing.Point(94, 121)
        TB_Descr_In_0_10V.MaxLength = 14
        TB_Descr_In_0_10V.Name = "TB_Descr_In_0_10V"
        TB_Descr_In_0_10V.ReadOnly = True
        TB_Descr_In_0_10V.Size = New System.Drawing.Size(133, 18)
        TB_Descr_In_0_10V.TabIndex = 403
        TB_Descr_In_4_20mA.BackColor = System.Drawing.Color.Lavender
        TB_Descr_In_4_20mA.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB_Descr_In_4_20mA.ForeColor = System.Drawing.Color.Black
        TB_Descr_In_4_20mA.Location = New System.Drawing.Point(94, 142)
        TB_Descr_In_4_20mA.MaxLength = 14
        TB_Descr_In_4_20mA.Name = "TB_Descr_In_4_20mA"
        TB_Descr_In_4_20mA.ReadOnly = True
        TB_Descr_In_4_20mA.Size = New System.Drawing.Size(133, 18)
        TB_Descr_In_4_20mA.TabIndex = 404
        L_V_I5.AutoEllipsis = True
        L_V_I5.BackColor = System.Drawing.Color.White
        L_V_I5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        L_V_I5.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        L_V_I5.ForeColor = System.Drawing.Color.Black
        L_V_I5.Location = New System.Drawing.Point(278, 121)
        L_V_I5.Name = "L_V_I5"
        L_V_I5.Size = New System.Drawing.Size(62, 18)
        L_V_I5.TabIndex = 407
        L_V_I5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        L_V_I6.AutoEllipsis = True
        L_V_I6.BackColor = System.Drawing.Color.White
        L_V_I6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        L_V_I6.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        L_V_I6.ForeColor = System.Drawing.Color.Black
        L_V_I6.Location = New System.Drawing.Point(278, 142)
        L_V_I6.Name = "L_V_I6"
        L_V_I6.Size = New System.Drawing.Size(62, 18)
        L_V_I6.TabIndex = 408
        L_V_I6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        TB_UM5.BackColor = System.Drawing.Color.Lavender
        TB_UM5.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB_UM5.ForeColor = System.Drawing.Color.Black
        TB_UM5.Location = New System.Drawing.Point(408, 121)
        TB_UM5.MaxLength = 10
        TB_UM5.Name = "TB_UM5"
        TB_UM5.ReadOnly = True
        TB_UM5.Size = New System.Drawing.Size(79, 18)
        TB_UM5.TabIndex = 413
        TB_UM6.BackColor = System.Drawing.Color.Lavender
        TB_UM6.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB_UM6.ForeColor = System.Drawing.Color.Black
        TB_UM6.Location = New System.Drawing.Point(408, 142)
        TB_UM6.MaxLength = 10
        TB_UM6.Name = "TB_UM6"
        TB_UM6.ReadOnly = True
        TB_UM6.Size = New System.Drawing.Size(79, 18)
        TB_UM6.TabIndex = 414
        Label35.AutoEllipsis = True
        Label35.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label35.ForeColor = System.Drawing.Color.Black
        Label35.Location = New System.Drawing.Point(279, 23)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(59, 13)
        Label35.TabIndex = 415
        Label35.Tag = "39"
        Label35.Text = "VALORE"
        Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label36.AutoEllipsis = True
        Label36.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label36.ForeColor = System.Drawing.Color.Black
        Label36.Location = New System.Drawing.Point(407, 23)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(79, 13)
        Label36.TabIndex = 416
        Label36.Tag = "41"
        Label36.Text = "UN. DI MIS."
        Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        NUD1_MIN.BackColor = System.Drawing.Color.White
        NUD1_MIN.DecimalPlaces = 1
        NUD1_MIN.Enabled = False
        NUD1_MIN.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NUD1_MIN.ForeColor = System.Drawing.Color.Black
        NUD1_MIN.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NUD1_MIN.Location = New System.Drawing.Point(492, 121)
        NUD1_MIN.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        NUD1_MIN.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        NUD1_MIN.Name = "NUD1_MIN"
        NUD1_MIN.Size = New System.Drawing.Size(57, 18)
        NUD1_MIN.TabIndex = 421
        NUD1_MIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NUD1_MIN.Visible = False
        NUD1_MAX.BackColor = System.Drawing.Color.White
        NUD1_MAX.DecimalPlaces = 1
        NUD1_MAX.Enabled = False
        NUD1_MAX.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NUD1_MAX.ForeColor = System.Drawing.Color.Black
        NUD1_MAX.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NUD1_MAX.Location = New System.Drawing.Point(551, 121)
        NUD1_MAX.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        NUD1_MAX.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        NUD1_MAX.Name = "NUD1_MAX"
        NUD1_MAX.Size = New System.Drawing.Size(57, 18)
        NUD1_MAX.TabIndex = 422
        NUD1_MAX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NUD1_MAX.Value = New Decimal(New Integer() {10, 0, 0, 0})
        NUD1_MAX.Visible = False
        NUD2_MIN.BackColor = System.Drawing.Color.White
        NUD2_MIN.DecimalPlaces = 1
        NUD2_MIN.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NUD2_MIN.ForeColor = System.Drawing.Color.Black
        NUD2_MIN.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NUD2_MIN.Location = New System.Drawing.Point(492, 142)
        NUD2_MIN.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        NUD2_MIN.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        NUD2_MIN.Name = "NUD2_MIN"
        NUD2_MIN.Size = New System.Drawing.Size(57, 18)
        NUD2_MIN.TabIndex = 423
        NUD2_MIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NUD2_MIN.Value = New Decimal(New Integer() {4, 0, 0, 0})
        NUD2_MAX.BackColor = System.Drawing.Color.White
        NUD2_MAX.DecimalPlaces = 1
        NUD2_MAX.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NUD2_MAX.ForeColor = System.Drawing.Color.Black
        NUD2_MAX.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NUD2_MAX.Location = New System.Drawing.Point(551, 142)
        NUD2_MAX.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        NUD2_MAX.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        NUD2_MAX.Name = "NUD2_MAX"
        NUD2_MAX.Size = New System.Drawing.Size(57, 18)
        NUD2_MAX.TabIndex = 424
        NUD2_MAX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NUD2_MAX.Value = New Decimal(New Integer() {20, 0, 0, 0})
        Label37.AutoEllipsis = True
        Label37.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label37.ForeColor = System.Drawing.Color.Black
        Label37.Location = New System.Drawing.Point(494, 23)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(53, 13)
        Label37.TabIndex = 425
        Label37.Tag = "42"
        Label37.Text = "MIN"
        Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label38.AutoEllipsis = True
        Label38.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label38.ForeColor = System.Drawing.Color.Black
        Label38.Location = New System.Drawing.Point(555, 23)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(47, 13)
        Label38.TabIndex = 426
        Label38.Tag = "43"
        Label38.Text = "MAX"
        Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        GB_U.Controls.Add(Me.Label51)
        GB_U.Controls.Add(Me.Label26)
        GB_U.Controls.Add(Me.Label_TA_420mA)
        GB_U.Controls.Add(Me.Label_TA_V2)
        GB_U.Controls.Add(Me.Label_TA_010V)
        GB_U.Controls.Add(Me.Label_TA_V1)
        GB_U.Controls.Add(Me.Label52)
        GB_U.Controls.Add(Me.Label_SP_420mA)
        GB_U.Controls.Add(Me.Label_SP_V2)
        GB_U.Controls.Add(Me.Label_SP_010V)
        GB_U.Controls.Add(Me.Label_SP_V1)
        GB_U.Controls.Add(Me.Label_Cont_V2)
        GB_U.Controls.Add(Me.Label_Cont_PM)
        GB_U.Controls.Add(Me.Label_Cont_V1)
        GB_U.Controls.Add(Me.Label_Cont_P1)
        GB_U.Controls.Add(Me.Label12)
        GB_U.Controls.Add(Me.Label_Cont_P2)
        GB_U.Controls.Add(Me.GroupBox1)
        GB_U.Controls.Add(Me.Label29)
        GB_U.Controls.Add(Me.TB_Descr_P2)
        GB_U.Controls.Add(Me.TB_Descr_PM)
        GB_U.Controls.Add(Me.TB_Descr_V1)
        GB_U.Controls.Add(Me.Label28)
        GB_U.Controls.Add(Me.TB_Descr_P1)
        GB_U.Controls.Add(Me.Label_Stato_P1)
        GB_U.Controls.Add(Me.Label_Stato_P2)
        GB_U.Controls.Add(Me.Label25)
        GB_U.Controls.Add(Me.Label_Stato_PM)
        GB_U.Controls.Add(Me.Label_Stato_V1)
        GB_U.Controls.Add(Me.Label22)
        GB_U.Controls.Add(Me.Label21)
        GB_U.Controls.Add(Me.Label16)
        GB_U.Controls.Add(Me.TB_Descr_V2)
        GB_U.Controls.Add(Me.TB_Descr_0_10V)
        GB_U.Controls.Add(Me.Label_Stato_V2)
        GB_U.Controls.Add(Me.Label_Stato_0_10V)
        GB_U.Controls.Add(Me.Label13)
        GB_U.Controls.Add(Me.Label31)
        GB_U.Controls.Add(Me.Label20)
        GB_U.Controls.Add(Me.TB_Descr_4_20mA)
        GB_U.Controls.Add(Me.Label_Stato_4_20mA)
        GB_U.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GB_U.Location = New System.Drawing.Point(311, 54)
        GB_U.Name = "GB_U"
        GB_U.Size = New System.Drawing.Size(674, 237)
        GB_U.TabIndex = 613
        GB_U.TabStop = False
        GB_U.Tag = "27"
        GB_U.Text = "USCITE"
        Label51.AutoEllipsis = True
        Label51.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label51.Location = New System.Drawing.Point(399, 13)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(98, 25)
        Label51.TabIndex = 590
        Label51.Tag = "31"
        Label51.Text = "VALVOLA MISCELATRICE"
        Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label26.AutoEllipsis = True
        Label26.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label26.Location = New System.Drawing.Point(445, 74)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(49, 25)
        Label26.TabIndex = 589
        Label26.Tag = "33"
        Label26.Text = "Valore attuale"
        Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label_TA_420mA.BackColor = System.Drawing.Color.White
        Label_TA_420mA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label_TA_420mA.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TA_420mA.Location = New System.Drawing.Point(447, 166)
        Label_TA_420mA.Name = "Label_TA_420mA"
        Label_TA_420mA.Size = New System.Drawing.Size(44, 18)
        Label_TA_420mA.TabIndex = 588
        Label_TA_420mA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label_TA_V2.BackColor = System.Drawing.Color.White
        Label_TA_V2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label_TA_V2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TA_V2.Location = New System.Drawing.Point(447, 122)
        Label_TA_V2.Name = "Label_TA_V2"
        Label_TA_V2.Size = New System.Drawing.Size(44, 18)
        Label_TA_V2.TabIndex = 587
        Label_TA_V2.Text = " "
        Label_TA_V2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label_TA_010V.BackColor = System.Drawing.Color.White
        Label_TA_010V.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label_TA_010V.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TA_010V.Location = New System.Drawing.Point(447, 144)
        Label_TA_010V.Name = "Label_TA_010V"
        Label_TA_010V.Size = New System.Drawing.Size(44, 18)
        Label_TA_010V.TabIndex = 586
        Label_TA_010V.Text = " "
        Label_TA_010V.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label_TA_V1.BackColor = System.Drawing.Color.White
        Label_TA_V1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label_TA_V1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TA_V1.Location = New System.Drawing.Point(447, 100)
        Label_TA_V1.Name = "Label_TA_V1"
        Label_TA_V1.Size = New System.Drawing.Size(44, 18)
        Label_TA_V1.TabIndex = 585
        Label_TA_V1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label52.AutoEllipsis = True
        Label52.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label52.Location = New System.Drawing.Point(399, 74)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(47, 25)
        Label52.TabIndex = 584
        Label52.Tag = "32"
        Label52.Text = "Setpoint"
        Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label_SP_420mA.BackColor = System.Drawing.Color.White
        Label_SP_420mA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label_SP_420mA.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_SP_420mA.Location = New System.Drawing.Point(401, 166)
        Label_SP_420mA.Name = "Label_SP_420mA"
        Label_SP_420mA.Size = New System.Drawing.Size(44, 18)
        Label_SP_420mA.TabIndex = 583
        Label_SP_420mA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label_SP_V2.BackColor = System.Drawing.Color.White
        Label_SP_V2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label_SP_V2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_SP_V2.Location = New System.Drawing.Point(401, 122)
        Label_SP_V2.Name = "Label_SP_V2"
        Label_SP_V2.Size = New System.Drawing.Size(44, 18)
        Label_SP_V2.TabIndex = 582
        Label_SP_V2.Text = " "
        Label_SP_V2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label_SP_010V.BackColor = System.Drawing.Color.White
        Label_SP_010V.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label_SP_010V.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_SP_010V.Location = New System.Drawing.Point(401, 144)
        Label_SP_010V.Name = "Label_SP_010V"
        Label_SP_010V.Size = New System.Drawing.Size(44, 18)
        Label_SP_010V.TabIndex = 581
        Label_SP_010V.Text = " "
        Label_SP_010V.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label_SP_V1.BackColor = System.Drawing.Color.White
        Label_SP_V1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label_SP_V1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_SP_V1.Location = New System.Drawing.Point(401, 100)
        Label_SP_V1.Name = "Label_SP_V1"
        Label_SP_V1.Size = New System.Drawing.Size(44, 18)
        Label_SP_V1.TabIndex = 580
        Label_SP_V1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label_Cont_V2.BackColor = System.Drawing.Color.White
        Label_Cont_V2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label_Cont_V2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Cont_V2.Location = New System.Drawing.Point(203, 122)
        Label_Cont_V2.Name = "Label_Cont_V2"
        Label_Cont_V2.Size = New System.Drawing.Size(84, 18)
        Label_Cont_V2.TabIndex = 579
        Label_Cont_V2.Text = " "
        Label_Cont_V2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label_Cont_PM.BackColor = System.Drawing.Color.White
        Label_Cont_PM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label_Cont_PM.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Cont_PM.Location = New System.Drawing.Point(203, 78)
        Label_Cont_PM.Name = "Label_Cont_PM"
        Label_Cont_PM.Size = New System.Drawing.Size(84, 18)
        Label_Cont_PM.TabIndex = 577
        Label_Cont_PM.Text = " "
        Label_Cont_PM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label_Cont_V1.BackColor = System.Drawing.Color.White
        Label_Cont_V1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label_Cont_V1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Cont_V1.Location = New System.Drawing.Point(203, 100)
        Label_Cont_V1.Name = "Label_Cont_V1"
        Label_Cont_V1.Size = New System.Drawing.Size(84, 18)
        Label_Cont_V1.TabIndex = 576
        Label_Cont_V1.Text = " "
        Label_Cont_V1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label_Cont_P1.BackColor = System.Drawing.Color.White
        Label_Cont_P1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label_Cont_P1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Cont_P1.Location = New System.Drawing.Point(203, 34)
        Label_Cont_P1.Name = "Label_Cont_P1"
        Label_Cont_P1.Size = New System.Drawing.Size(84, 18)
        Label_Cont_P1.TabIndex = 575
        Label_Cont_P1.Text = " "
        Label_Cont_P1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label12.AutoEllipsis = True
        Label12.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.Location = New System.Drawing.Point(203, 10)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(87, 25)
        Label12.TabIndex = 574
        Label12.Tag = "29"
        Label12.Text = "Contatori tempo attivazione (ore)"
        Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label_Cont_P2.BackColor = System.Drawing.Color.White
        Label_Cont_P2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label_Cont_P2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Cont_P2.Location = New System.Drawing.Point(203, 56)
        Label_Cont_P2.Name = "Label_Cont_P2"
        Label_Cont_P2.Size = New System.Drawing.Size(84, 18)
        Label_Cont_P2.TabIndex = 573
        Label_Cont_P2.Text = " "
        Label_Cont_P2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        GroupBox1.Controls.Add(Me.Label80)
        GroupBox1.Controls.Add(Me.Panel_Forz_OC1)
        GroupBox1.Controls.Add(Me.Label77)
        GroupBox1.Controls.Add(Me.Panel_Forz_OC2)
        GroupBox1.Controls.Add(Me.CB_F6)
        GroupBox1.Controls.Add(Me.CB_F7)
        GroupBox1.Controls.Add(Me.CB_F5)
        GroupBox1.Controls.Add(Me.CB_F4)
        GroupBox1.Controls.Add(Me.CB_F3)
        GroupBox1.Controls.Add(Me.CB_F2)
        GroupBox1.Controls.Add(Me.CB_F1)
        GroupBox1.Controls.Add(Me.DUD_Forz_PM)
        GroupBox1.Controls.Add(Me.DUD_Forz_P1)
        GroupBox1.Controls.Add(Me.DUD_Forz_P2)
        GroupBox1.Controls.Add(Me.DUD_Forz_V1)
        GroupBox1.Controls.Add(Me.NUD_Forz_0_10V)
        GroupBox1.Controls.Add(Me.NUD_Forz_4_20mA)
        GroupBox1.Controls.Add(Me.DUD_Forz_V2)
        GroupBox1.Controls.Add(Me.BF_OFF)
        GroupBox1.Controls.Add(Me.Label62)
        GroupBox1.Controls.Add(Me.BF_ON)
        GroupBox1.Controls.Add(Me.DTP_Timeout)
        GroupBox1.Location = New System.Drawing.Point(499, 14)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New System.Drawing.Size(168, 215)
        GroupBox1.TabIndex = 457
        GroupBox1.TabStop = False
        GroupBox1.Tag = "34"
        GroupBox1.Text = "FORZATURE"
        Label80.AutoSize = True
        Label80.BackColor = System.Drawing.Color.White
        Label80.Enabled = False
        Label80.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label80.Location = New System.Drawing.Point(97, 155)
        Label80.Name = "Label80"
        Label80.Size = New System.Drawing.Size(16, 12)
        Label80.TabIndex = 592
        Label80.Text = "%"
        Panel_Forz_OC1.BackColor = System.Drawing.Color.White
        Panel_Forz_OC1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel_Forz_OC1.Controls.Add(Me.Lab_closed_dx1)
        Panel_Forz_OC1.Controls.Add(Me.Lab_closed_sx1)
        Panel_Forz_OC1.Enabled = False
        Panel_Forz_OC1.Location = New System.Drawing.Point(114, 89)
        Panel_Forz_OC1.Name = "Panel_Forz_OC1"
        Panel_Forz_OC1.Size = New System.Drawing.Size(25, 14)
        Panel_Forz_OC1.TabIndex = 580
        Panel_Forz_OC1.Visible = False
        Lab_closed_dx1.BackColor = System.Drawing.Color.White
        Lab_closed_dx1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Lab_closed_dx1.Location = New System.Drawing.Point(12, 1)
        Lab_closed_dx1.Name = "Lab_closed_dx1"
        Lab_closed_dx1.Size = New System.Drawing.Size(10, 10)
        Lab_closed_dx1.TabIndex = 582
        Lab_closed_sx1.BackColor = System.Drawing.Color.Black
        Lab_closed_sx1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Lab_closed_sx1.Location = New System.Drawing.Point(1, 1)
        Lab_closed_sx1.Name = "Lab_closed_sx1"
        Lab_closed_sx1.Size = New System.Drawing.Size(10, 10)
        Lab_closed_sx1.TabIndex = 581
        Label77.AutoSize = True
        Label77.BackColor = System.Drawing.Color.White
        Label77.Enabled = False
        Label77.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label77.Location = New System.Drawing.Point(97, 133)
        Label77.Name = "Label77"
        Label77.Size = New System.Drawing.Size(16, 12)
        Label77.TabIndex = 591
        Label77.Text = "%"
        Panel_Forz_OC2.BackColor = System.Drawing.Color.White
        Panel_Forz_OC2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel_Forz_OC2.Controls.Add(Me.Lab_closed_dx2)
        Panel_Forz_OC2.Controls.Add(Me.Lab_closed_sx2)
        Panel_Forz_OC2.Location = New System.Drawing.Point(114, 111)
        Panel_Forz_OC2.Name = "Panel_Forz_OC2"
        Panel_Forz_OC2.Size = New System.Drawing.Size(25, 14)
        Panel_Forz_OC2.TabIndex = 581
        Panel_Forz_OC2.Visible = False
        Lab_closed_dx2.BackColor = System.Drawing.Color.White
        Lab_closed_dx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Lab_closed_dx2.Location = New System.Drawing.Point(12, 1)
        Lab_closed_dx2.Name = "Lab_closed_dx2"
        Lab_closed_dx2.Size = New System.Drawing.Size(10, 10)
        Lab_closed_dx2.TabIndex = 582
        Lab_closed_sx2.BackColor = System.Drawing.Color.Black
        Lab_closed_sx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Lab_closed_sx2.Location = New System.Drawing.Point(1, 1)
        Lab_closed_sx2.Name = "Lab_closed_sx2"
        Lab_closed_sx2.Size = New System.Drawing.Size(10, 10)
        Lab_closed_sx2.TabIndex = 581
        CB_F6.AutoSize = True
        CB_F6.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CB_F6.Location = New System.Drawing.Point(9, 133)
        CB_F6.Name = "CB_F6"
        CB_F6.Size = New System.Drawing.Size(15, 14)
        CB_F6.TabIndex = 593
        CB_F6.UseVisualStyleBackColor = True
        CB_F7.AutoSize = True
        CB_F7.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CB_F7.Location = New System.Drawing.Point(9, 155)
        CB_F7.Name = "CB_F7"
        CB_F7.Size = New System.Drawing.Size(15, 14)
        CB_F7.TabIndex = 592
        CB_F7.UseVisualStyleBackColor = True
        CB_F5.AutoSize = True
        CB_F5.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CB_F5.Location = New System.Drawing.Point(9, 111)
        CB_F5.Name = "CB_F5"
        CB_F5.Size = New System.Drawing.Size(15, 14)
        CB_F5.TabIndex = 591
        CB_F5.UseVisualStyleBackColor = True
        CB_F4.AutoSize = True
        CB_F4.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CB_F4.Location = New System.Drawing.Point(9, 89)
        CB_F4.Name = "CB_F4"
        CB_F4.Size = New System.Drawing.Size(15, 14)
        CB_F4.TabIndex = 590
        CB_F4.UseVisualStyleBackColor = True
        CB_F3.AutoSize = True
        CB_F3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CB_F3.Location = New System.Drawing.Point(9, 67)
        CB_F3.Name = "CB_F3"
        CB_F3.Size = New System.Drawing.Size(15, 14)
        CB_F3.TabIndex = 589
        CB_F3.UseVisualStyleBackColor = True
        CB_F2.AutoSize = True
        CB_F2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CB_F2.Location = New System.Drawing.Point(9, 45)
        CB_F2.Name = "CB_F2"
        CB_F2.Size = New System.Drawing.Size(15, 14)
        CB_F2.TabIndex = 588
        CB_F2.UseVisualStyleBackColor = True
        CB_F1.AutoSize = True
        CB_F1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CB_F1.Location = New System.Drawing.Point(9, 23)
        CB_F1.Name = "CB_F1"
        CB_F1.Size = New System.Drawing.Size(15, 14)
        CB_F1.TabIndex = 587
        CB_F1.UseVisualStyleBackColor = True
        DUD_Forz_PM.BackColor = System.Drawing.Color.White
        DUD_Forz_PM.Enabled = False
        DUD_Forz_PM.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DUD_Forz_PM.ForeColor = System.Drawing.Color.Black
        DUD_Forz_PM.Items.Add("CLOSED")
        DUD_Forz_PM.Items.Add("OPEN")
        DUD_Forz_PM.Location = New System.Drawing.Point(26, 65)
        DUD_Forz_PM.Name = "DUD_Forz_PM"
        DUD_Forz_PM.ReadOnly = True
        DUD_Forz_PM.Size = New System.Drawing.Size(134, 18)
        DUD_Forz_PM.TabIndex = 472
        DUD_Forz_PM.Text = "CLOSED"
        DUD_Forz_PM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        DUD_Forz_P1.BackColor = System.Drawing.Color.White
        DUD_Forz_P1.Enabled = False
        DUD_Forz_P1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DUD_Forz_P1.ForeColor = System.Drawing.Color.Black
        DUD_Forz_P1.Items.Add("CLOSED")
        DUD_Forz_P1.Items.Add("OPEN")
        DUD_Forz_P1.Location = New System.Drawing.Point(26, 21)
        DUD_Forz_P1.Name = "DUD_Forz_P1"
        DUD_Forz_P1.ReadOnly = True
        DUD_Forz_P1.Size = New System.Drawing.Size(134, 18)
        DUD_Forz_P1.TabIndex = 470
        DUD_Forz_P1.Text = "CLOSED"
        DUD_Forz_P1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        DUD_Forz_P2.BackColor = System.Drawing.Color.White
        DUD_Forz_P2.Enabled = False
        DUD_Forz_P2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DUD_Forz_P2.ForeColor = System.Drawing.Color.Black
        DUD_Forz_P2.Items.Add("CLOSED")
        DUD_Forz_P2.Items.Add("OPEN")
        DUD_Forz_P2.Location = New System.Drawing.Point(26, 43)
        DUD_Forz_P2.Name = "DUD_Forz_P2"
        DUD_Forz_P2.ReadOnly = True
        DUD_Forz_P2.Size = New System.Drawing.Size(134, 18)
        DUD_Forz_P2.TabIndex = 471
        DUD_Forz_P2.Text = "CLOSED"
        DUD_Forz_P2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        DUD_Forz_V1.BackColor = System.Drawing.Color.White
        DUD_Forz_V1.Enabled = False
        DUD_Forz_V1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DUD_Forz_V1.ForeColor = System.Drawing.Color.Black
        DUD_Forz_V1.Items.Add("CLOSED-OPEN")
        DUD_Forz_V1.Items.Add("OPEN-CLOSED")
        DUD_Forz_V1.Items.Add("OPEN-OPEN")
        DUD_Forz_V1.Location = New System.Drawing.Point(26, 87)
        DUD_Forz_V1.Name = "DUD_Forz_V1"
        DUD_Forz_V1.ReadOnly = True
        DUD_Forz_V1.Size = New System.Drawing.Size(134, 18)
        DUD_Forz_V1.TabIndex = 473
        DUD_Forz_V1.Text = "CLOSED-OPEN"
        DUD_Forz_V1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NUD_Forz_0_10V.BackColor = System.Drawing.Color.White
        NUD_Forz_0_10V.Enabled = False
        NUD_Forz_0_10V.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NUD_Forz_0_10V.ForeColor = System.Drawing.Color.Black
        NUD_Forz_0_10V.Location = New System.Drawing.Point(26, 131)
        NUD_Forz_0_10V.Name = "NUD_Forz_0_10V"
        NUD_Forz_0_10V.ReadOnly = True
        NUD_Forz_0_10V.Size = New System.Drawing.Size(134, 18)
        NUD_Forz_0_10V.TabIndex = 474
        NUD_Forz_0_10V.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NUD_Forz_4_20mA.BackColor = System.Drawing.Color.White
        NUD_Forz_4_20mA.Enabled = False
        NUD_Forz_4_20mA.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NUD_Forz_4_20mA.ForeColor = System.Drawing.Color.Black
        NUD_Forz_4_20mA.Location = New System.Drawing.Point(26, 153)
        NUD_Forz_4_20mA.Name = "NUD_Forz_4_20mA"
        NUD_Forz_4_20mA.ReadOnly = True
        NUD_Forz_4_20mA.Size = New System.Drawing.Size(134, 18)
        NUD_Forz_4_20mA.TabIndex = 475
        NUD_Forz_4_20mA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        DUD_Forz_V2.BackColor = System.Drawing.Color.White
        DUD_Forz_V2.Enabled = False
        DUD_Forz_V2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DUD_Forz_V2.ForeColor = System.Drawing.Color.Black
        DUD_Forz_V2.Items.Add("CLOSED-OPEN")
        DUD_Forz_V2.Items.Add("OPEN-CLOSED")
        DUD_Forz_V2.Items.Add("OPEN-OPEN")
        DUD_Forz_V2.Location = New System.Drawing.Point(26, 109)
        DUD_Forz_V2.Name = "DUD_Forz_V2"
        DUD_Forz_V2.ReadOnly = True
        DUD_Forz_V2.Size = New System.Drawing.Size(134, 18)
        DUD_Forz_V2.TabIndex = 476
        DUD_Forz_V2.Text = "CLOSED-OPEN"
        DUD_Forz_V2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        BF_OFF.BackColor = System.Drawing.Color.White
        BF_OFF.BackgroundImage = CType(resources.GetObject("BF_OFF.BackgroundImage"), System.Drawing.Image)
        BF_OFF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        BF_OFF.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BF_OFF.Location = New System.Drawing.Point(53, 183)
        BF_OFF.Name = "BF_OFF"
        BF_OFF.Size = New System.Drawing.Size(25, 25)
        BF_OFF.TabIndex = 480
        BF_OFF.UseVisualStyleBackColor = False
        Label62.AutoEllipsis = True
        Label62.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label62.Location = New System.Drawing.Point(82, 177)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(77, 13)
        Label62.TabIndex = 481
        Label62.Tag = "35"
        Label62.Text = "Timeout"
        Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        BF_ON.BackColor = System.Drawing.Color.White
        BF_ON.BackgroundImage = CType(resources.GetObject("BF_ON.BackgroundImage"), System.Drawing.Image)
        BF_ON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        BF_ON.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BF_ON.Location = New System.Drawing.Point(26, 183)
        BF_ON.Name = "BF_ON"
        BF_ON.Size = New System.Drawing.Size(25, 25)
        BF_ON.TabIndex = 479
        BF_ON.UseVisualStyleBackColor = False
        DTP_Timeout.CalendarFont = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DTP_Timeout.CustomFormat = "HH:mm:ss"
        DTP_Timeout.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DTP_Timeout.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        DTP_Timeout.Location = New System.Drawing.Point(84, 190)
        DTP_Timeout.Name = "DTP_Timeout"
        DTP_Timeout.ShowUpDown = True
        DTP_Timeout.Size = New System.Drawing.Size(76, 18)
        DTP_Timeout.TabIndex = 478
        DTP_Timeout.Value = New Date(2010, 4, 20, 0, 0, 0, 0)
        Label29.AutoEllipsis = True
        Label29.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label29.Location = New System.Drawing.Point(10, 38)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(54, 13)
        Label29.TabIndex = 427
        Label29.Text = "P1"
        TB_Descr_P2.BackColor = System.Drawing.Color.Lavender
        TB_Descr_P2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB_Descr_P2.ForeColor = System.Drawing.Color.Black
        TB_Descr_P2.Location = New System.Drawing.Point(66, 57)
        TB_Descr_P2.MaxLength = 14
        TB_Descr_P2.Name = "TB_Descr_P2"
        TB_Descr_P2.ReadOnly = True
        TB_Descr_P2.Size = New System.Drawing.Size(133, 18)
        TB_Descr_P2.TabIndex = 433
        TB_Descr_PM.BackColor = System.Drawing.Color.Lavender
        TB_Descr_PM.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB_Descr_PM.ForeColor = System.Drawing.Color.Black
        TB_Descr_PM.Location = New System.Drawing.Point(66, 79)
        TB_Descr_PM.MaxLength = 14
        TB_Descr_PM.Name = "TB_Descr_PM"
        TB_Descr_PM.ReadOnly = True
        TB_Descr_PM.Size = New System.Drawing.Size(133, 18)
        TB_Descr_PM.TabIndex = 434
        TB_Descr_V1.BackColor = System.Drawing.Color.Lavender
        TB_Descr_V1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB_Descr_V1.ForeColor = System.Drawing.Color.Black
        TB_Descr_V1.Location = New System.Drawing.Point(66, 101)
        TB_Descr_V1.MaxLength = 14
        TB_Descr_V1.Name = "TB_Descr_V1"
        TB_Descr_V1.ReadOnly = True
        TB_Descr_V1.Size = New System.Drawing.Size(133, 18)
        TB_Descr_V1.TabIndex = 435
        Label28.AutoEllipsis = True
        Label28.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label28.Location = New System.Drawing.Point(10, 60)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(54, 13)
        Label28.TabIndex = 440
        Label28.Text = "P2"
        TB_Descr_P1.BackColor = System.Drawing.Color.Lavender
        TB_Descr_P1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TB_Descr_P1.ForeColor = System.Drawing.Color.Black
        TB_Descr_P1.Location = New System.Drawing.Point(66, 35)
        TB_Descr_P1.MaxLength = 14
        TB_Descr_P1.Name = "TB_Descr_P1"
        TB_Descr_P1.ReadOnly = True

    End Sub

End Class
