Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla con l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart46()
        '
        'LabelF_15
        '
        Me.LabelF_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelF_15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_15.Location = New System.Drawing.Point(338, 485)
        Me.LabelF_15.Name = "LabelF_15"
        Me.LabelF_15.Size = New System.Drawing.Size(60, 19)
        Me.LabelF_15.TabIndex = 770
        Me.LabelF_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label255
        '
        Me.Label255.AutoEllipsis = True
        Me.Label255.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label255.Location = New System.Drawing.Point(6, 416)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(330, 13)
        Me.Label255.TabIndex = 719
        Me.Label255.Tag = "529"
        Me.Label255.Text = "V2-B (Allarme acustico)"
        '
        'Label274
        '
        Me.Label274.AutoEllipsis = True
        Me.Label274.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label274.Location = New System.Drawing.Point(6, 308)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(330, 13)
        Me.Label274.TabIndex = 700
        Me.Label274.Tag = "523"
        Me.Label274.Text = "Mancato collegamento con master jalnelor (RS1)"
        '
        'Label258
        '
        Me.Label258.BackColor = System.Drawing.Color.White
        Me.Label258.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label258.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label258.Location = New System.Drawing.Point(338, 179)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(60, 19)
        Me.Label258.TabIndex = 750
        Me.Label258.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelF_14
        '
        Me.LabelF_14.BackColor = System.Drawing.Color.White
        Me.LabelF_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelF_14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_14.Location = New System.Drawing.Point(338, 521)
        Me.LabelF_14.Name = "LabelF_14"
        Me.LabelF_14.Size = New System.Drawing.Size(60, 19)
        Me.LabelF_14.TabIndex = 738
        Me.LabelF_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_F8
        '
        Me.CB_F8.AutoSize = True
        Me.CB_F8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_F8.ForeColor = System.Drawing.Color.Black
        Me.CB_F8.Location = New System.Drawing.Point(405, 380)
        Me.CB_F8.Name = "CB_F8"
        Me.CB_F8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_F8.Size = New System.Drawing.Size(15, 14)
        Me.CB_F8.TabIndex = 727
        Me.CB_F8.UseVisualStyleBackColor = True
        '
        'Label270
        '
        Me.Label270.AutoEllipsis = True
        Me.Label270.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label270.Location = New System.Drawing.Point(6, 488)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(330, 13)
        Me.Label270.TabIndex = 769
        Me.Label270.Tag = "533"
        Me.Label270.Text = "Out OT 0-10V (Disponibile)"
        '
        'Label299
        '
        Me.Label299.AutoEllipsis = True
        Me.Label299.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label299.Location = New System.Drawing.Point(6, 200)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(330, 13)
        Me.Label299.TabIndex = 755
        Me.Label299.Tag = "517"
        Me.Label299.Text = "In PT7/DGT7 (Allarme da degasatore) "
        '
        'Label272
        '
        Me.Label272.BackColor = System.Drawing.Color.White
        Me.Label272.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label272.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label272.Location = New System.Drawing.Point(338, 305)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(60, 19)
        Me.Label272.TabIndex = 704
        Me.Label272.Text = " "
        Me.Label272.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NUD_13
        '
        Me.NUD_13.BackColor = System.Drawing.Color.White
        Me.NUD_13.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NUD_13, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NUD_13.ForeColor_OOR = System.Drawing.Color.Red
        Me.NUD_13.ItemsCP = Nothing
        Me.NUD_13.Livello = 2
        Me.NUD_13.Location = New System.Drawing.Point(424, 504)
        Me.NUD_13.myB = 0
        Me.NUD_13.myDimValue = 1
        Me.NUD_13.myEnabled = True
        Me.NUD_13.myOffset = 0
        Me.NUD_13.myP = 0
        Me.NUD_13.Name = "NUD_13"
        Me.NUD_13.ReadOnly = True
        Me.NUD_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NUD_13.Size = New System.Drawing.Size(70, 18)
        Me.NUD_13.TabIndex = 689
        Me.NUD_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DUD_12
        '
        Me.DUD_12.BackColor = System.Drawing.Color.White
        Me.DUD_12.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_12.ForeColor = System.Drawing.Color.Blue
        Me.DUD_12.Items.Add("CLOSED")
        Me.DUD_12.Items.Add("OPEN")
        Me.DUD_12.Location = New System.Drawing.Point(424, 450)
        Me.DUD_12.Name = "DUD_12"
        Me.DUD_12.ReadOnly = True
        Me.DUD_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DUD_12.Size = New System.Drawing.Size(70, 18)
        Me.DUD_12.TabIndex = 765
        Me.DUD_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label298
        '
        Me.Label298.BackColor = System.Drawing.Color.White
        Me.Label298.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label298.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label298.Location = New System.Drawing.Point(338, 197)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(60, 19)
        Me.Label298.TabIndex = 756
        Me.Label298.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label267
        '
        Me.Label267.AutoEllipsis = True
        Me.Label267.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label267.Location = New System.Drawing.Point(6, 362)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(330, 13)
        Me.Label267.TabIndex = 701
        Me.Label267.Tag = "526"
        Me.Label267.Text = "V1-A (Consenso pompa 1)"
        '
        'LabelF_9
        '
        Me.LabelF_9.BackColor = System.Drawing.Color.White
        Me.LabelF_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelF_9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_9.Location = New System.Drawing.Point(338, 395)
        Me.LabelF_9.Name = "LabelF_9"
        Me.LabelF_9.Size = New System.Drawing.Size(60, 19)
        Me.LabelF_9.TabIndex = 715
        Me.LabelF_9.Text = " "
        Me.LabelF_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelF_12
        '
        Me.LabelF_12.BackColor = System.Drawing.Color.White
        Me.LabelF_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelF_12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_12.Location = New System.Drawing.Point(338, 449)
        Me.LabelF_12.Name = "LabelF_12"
        Me.LabelF_12.Size = New System.Drawing.Size(60, 19)
        Me.LabelF_12.TabIndex = 764
        Me.LabelF_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label297
        '
        Me.Label297.BackColor = System.Drawing.Color.White
        Me.Label297.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label297.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label297.Location = New System.Drawing.Point(338, 215)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(60, 19)
        Me.Label297.TabIndex = 761
        Me.Label297.Text = " "
        Me.Label297.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelF_7
        '
        Me.LabelF_7.BackColor = System.Drawing.Color.White
        Me.LabelF_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelF_7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_7.Location = New System.Drawing.Point(338, 359)
        Me.LabelF_7.Name = "LabelF_7"
        Me.LabelF_7.Size = New System.Drawing.Size(60, 19)
        Me.LabelF_7.TabIndex = 703
        Me.LabelF_7.Text = " "
        Me.LabelF_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DUD_7
        '
        Me.DUD_7.BackColor = System.Drawing.Color.White
        Me.DUD_7.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_7.ForeColor = System.Drawing.Color.Blue
        Me.DUD_7.Items.Add("CLOSED")
        Me.DUD_7.Items.Add("OPEN")
        Me.DUD_7.Location = New System.Drawing.Point(424, 360)
        Me.DUD_7.Name = "DUD_7"
        Me.DUD_7.ReadOnly = True
        Me.DUD_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DUD_7.Size = New System.Drawing.Size(70, 18)
        Me.DUD_7.TabIndex = 687
        Me.DUD_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CB_F12
        '
        Me.CB_F12.AutoSize = True
        Me.CB_F12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_F12.ForeColor = System.Drawing.Color.Black
        Me.CB_F12.Location = New System.Drawing.Point(405, 452)
        Me.CB_F12.Name = "CB_F12"
        Me.CB_F12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_F12.Size = New System.Drawing.Size(15, 14)
        Me.CB_F12.TabIndex = 766
        Me.CB_F12.UseVisualStyleBackColor = True
        '
        'Label296
        '
        Me.Label296.BackColor = System.Drawing.Color.White
        Me.Label296.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label296.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label296.Location = New System.Drawing.Point(338, 233)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(60, 19)
        Me.Label296.TabIndex = 762
        Me.Label296.Text = " "
        Me.Label296.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label264
        '
        Me.Label264.AutoEllipsis = True
        Me.Label264.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label264.Location = New System.Drawing.Point(6, 290)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(330, 13)
        Me.Label264.TabIndex = 712
        Me.Label264.Tag = "522"
        Me.Label264.Text = "Mancato collegamento con scheda base (RS3)"
        '
        'CB_F7
        '
        Me.CB_F7.AutoSize = True
        Me.CB_F7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_F7.ForeColor = System.Drawing.Color.Black
        Me.CB_F7.Location = New System.Drawing.Point(405, 362)
        Me.CB_F7.Name = "CB_F7"
        Me.CB_F7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_F7.Size = New System.Drawing.Size(15, 14)
        Me.CB_F7.TabIndex = 688
        Me.CB_F7.UseVisualStyleBackColor = True
        '
        'Label256
        '
        Me.Label256.AutoEllipsis = True
        Me.Label256.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.Location = New System.Drawing.Point(6, 452)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(330, 13)
        Me.Label256.TabIndex = 763
        Me.Label256.Tag = "531"
        Me.Label256.Text = "V3-B (Disponibile)"
        '
        'Label295
        '
        Me.Label295.AutoEllipsis = True
        Me.Label295.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label295.Location = New System.Drawing.Point(6, 236)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(330, 13)
        Me.Label295.TabIndex = 760
        Me.Label295.Tag = "519"
        Me.Label295.Text = "In PT9/DGT9 (Temperatura fumi) "
        '
        'Label263
        '
        Me.Label263.AutoEllipsis = True
        Me.Label263.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label263.Location = New System.Drawing.Point(6, 380)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(330, 13)
        Me.Label263.TabIndex = 706
        Me.Label263.Tag = "527"
        Me.Label263.Text = "V1-B (Consenso pompa 2)"
        '
        'Label259
        '
        Me.Label259.AutoEllipsis = True
        Me.Label259.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label259.Location = New System.Drawing.Point(6, 398)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(330, 13)
        Me.Label259.TabIndex = 713
        Me.Label259.Tag = "528"
        Me.Label259.Text = "V2-A (Comando valvola TDS)"
        '
        'Label278
        '
        Me.Label278.BackColor = System.Drawing.Color.White
        Me.Label278.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label278.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label278.Location = New System.Drawing.Point(338, 251)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(60, 19)
        Me.Label278.TabIndex = 758
        Me.Label278.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label294
        '
        Me.Label294.AutoEllipsis = True
        Me.Label294.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label294.Location = New System.Drawing.Point(6, 254)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(330, 13)
        Me.Label294.TabIndex = 757
        Me.Label294.Tag = "520"
        Me.Label294.Text = "In PT10/DGT10 (Pulsante di emergenza premuto) "
        '
        'LabelF_8
        '
        Me.LabelF_8.BackColor = System.Drawing.Color.White
        Me.LabelF_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelF_8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_8.Location = New System.Drawing.Point(338, 377)
        Me.LabelF_8.Name = "LabelF_8"
        Me.LabelF_8.Size = New System.Drawing.Size(60, 19)
        Me.LabelF_8.TabIndex = 709
        Me.LabelF_8.Text = " "
        Me.LabelF_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label260
        '
        Me.Label260.BackColor = System.Drawing.Color.White
        Me.Label260.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label260.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label260.Location = New System.Drawing.Point(338, 287)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(60, 19)
        Me.Label260.TabIndex = 717
        Me.Label260.Text = " "
        Me.Label260.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label284
        '
        Me.Label284.AutoEllipsis = True
        Me.Label284.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label284.Location = New System.Drawing.Point(6, 218)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(330, 13)
        Me.Label284.TabIndex = 759
        Me.Label284.Tag = "518"
        Me.Label284.Text = "In PT8/DGT8 (Reset allarmi)"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label253)
        Me.GroupBox3.Controls.Add(Me.Label240)
        Me.GroupBox3.Controls.Add(Me.Label244)
        Me.GroupBox3.Controls.Add(Me.DUD_0)
        Me.GroupBox3.Controls.Add(Me.Label249)
        Me.GroupBox3.Controls.Add(Me.Label226)
        Me.GroupBox3.Controls.Add(Me.Label252)
        Me.GroupBox3.Controls.Add(Me.LabelF_2)
        Me.GroupBox3.Controls.Add(Me.CB_F0)
        Me.GroupBox3.Controls.Add(Me.Label223)
        Me.GroupBox3.Controls.Add(Me.NUD_5)
        Me.GroupBox3.Controls.Add(Me.Label171)
        Me.GroupBox3.Controls.Add(Me.Label239)
        Me.GroupBox3.Controls.Add(Me.Label222)
        Me.GroupBox3.Controls.Add(Me.Label235)
        Me.GroupBox3.Controls.Add(Me.Label170)
        Me.GroupBox3.Controls.Add(Me.Label228)
        Me.GroupBox3.Controls.Add(Me.Label221)
        Me.GroupBox3.Controls.Add(Me.CB_F1)
        Me.GroupBox3.Controls.Add(Me.Label155)
        Me.GroupBox3.Controls.Add(Me.LabelF_1)
        Me.GroupBox3.Controls.Add(Me.Label213)
        Me.GroupBox3.Controls.Add(Me.Label237)
        Me.GroupBox3.Controls.Add(Me.Label220)
        Me.GroupBox3.Controls.Add(Me.Label159)
        Me.GroupBox3.Controls.Add(Me.Label219)
        Me.GroupBox3.Controls.Add(Me.DUD_1)
        Me.GroupBox3.Controls.Add(Me.Label215)
        Me.GroupBox3.Controls.Add(Me.Label241)
        Me.GroupBox3.Controls.Add(Me.Label218)
        Me.GroupBox3.Controls.Add(Me.Label173)
        Me.GroupBox3.Controls.Add(Me.Label242)
        Me.GroupBox3.Controls.Add(Me.Label229)
        Me.GroupBox3.Controls.Add(Me.Label145)
        Me.GroupBox3.Controls.Add(Me.CB_F2)
        Me.GroupBox3.Controls.Add(Me.NUD_6)
        Me.GroupBox3.Controls.Add(Me.LabelF_0)
        Me.GroupBox3.Controls.Add(Me.LabelF_5)
        Me.GroupBox3.Controls.Add(Me.LabelF_3)
        Me.GroupBox3.Controls.Add(Me.CB_F6)
        Me.GroupBox3.Controls.Add(Me.Label227)
        Me.GroupBox3.Controls.Add(Me.Label163)
        Me.GroupBox3.Controls.Add(Me.DUD_2)
        Me.GroupBox3.Controls.Add(Me.Label214)
        Me.GroupBox3.Controls.Add(Me.Label243)
        Me.GroupBox3.Controls.Add(Me.CB_F5)
        Me.GroupBox3.Controls.Add(Me.Label234)
        Me.GroupBox3.Controls.Add(Me.Label172)
        Me.GroupBox3.Controls.Add(Me.Label230)
        Me.GroupBox3.Controls.Add(Me.Label238)
        Me.GroupBox3.Controls.Add(Me.CB_F3)
        Me.GroupBox3.Controls.Add(Me.Label216)
        Me.GroupBox3.Controls.Add(Me.Label231)
        Me.GroupBox3.Controls.Add(Me.DUD_4)
        Me.GroupBox3.Controls.Add(Me.Label158)
        Me.GroupBox3.Controls.Add(Me.Label225)
        Me.GroupBox3.Controls.Add(Me.Label224)
        Me.GroupBox3.Controls.Add(Me.LabelF_4)
        Me.GroupBox3.Controls.Add(Me.DUD_3)
        Me.GroupBox3.Controls.Add(Me.Label233)
        Me.GroupBox3.Controls.Add(Me.Label232)
        Me.GroupBox3.Controls.Add(Me.CB_F4)
        Me.GroupBox3.Controls.Add(Me.Label236)
        Me.GroupBox3.Controls.Add(Me.LabelF_6)
        Me.GroupBox3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(5, 20)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(496, 549)
        Me.GroupBox3.TabIndex = 783
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Tag = "478"
        Me.GroupBox3.Text = "SCHEDA BASE"
        '
        'Label253
        '
        Me.Label253.AutoEllipsis = True
        Me.Label253.AutoSize = True
        Me.Label253.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label253.ForeColor = System.Drawing.Color.Blue
        Me.Label253.Location = New System.Drawing.Point(476, 470)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(19, 13)
        Me.Label253.TabIndex = 690
        Me.Label253.Text = "%"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label240
        '
        Me.Label240.AutoEllipsis = True
        Me.Label240.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.Location = New System.Drawing.Point(6, 20)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(310, 13)
        Me.Label240.TabIndex = 685
        Me.Label240.Tag = "479"
        Me.Label240.Text = "Stato ingressi analogici"
        '
        'Label244
        '
        Me.Label244.AutoEllipsis = True
        Me.Label244.AutoSize = True
        Me.Label244.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.ForeColor = System.Drawing.Color.Blue
        Me.Label244.Location = New System.Drawing.Point(476, 452)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(19, 13)
        Me.Label244.TabIndex = 689
        Me.Label244.Text = "%"
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DUD_0
        '
        Me.DUD_0.BackColor = System.Drawing.Color.White
        Me.DUD_0.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_0.ForeColor = System.Drawing.Color.Blue
        Me.DUD_0.Items.Add("CLOSED")
        Me.DUD_0.Items.Add("OPEN")
        Me.DUD_0.Location = New System.Drawing.Point(404, 341)
        Me.DUD_0.Name = "DUD_0"
        Me.DUD_0.ReadOnly = True
        Me.DUD_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DUD_0.Size = New System.Drawing.Size(70, 18)
        Me.DUD_0.TabIndex = 527
        Me.DUD_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label249
        '
        Me.Label249.BackColor = System.Drawing.Color.White
        Me.Label249.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label249.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label249.Location = New System.Drawing.Point(318, 304)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(60, 19)
        Me.Label249.TabIndex = 688
        Me.Label249.Text = " "
        Me.Label249.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label226
        '
        Me.Label226.BackColor = System.Drawing.Color.White
        Me.Label226.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label226.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.Location = New System.Drawing.Point(318, 197)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(60, 19)
        Me.Label226.TabIndex = 636
        Me.Label226.Text = " "
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label252
        '
        Me.Label252.AutoEllipsis = True
        Me.Label252.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.Location = New System.Drawing.Point(6, 307)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(310, 13)
        Me.Label252.TabIndex = 687
        Me.Label252.Tag = "495"
        Me.Label252.Text = "Collegamento in corso con display"
        '
        'LabelF_2
        '
        Me.LabelF_2.BackColor = System.Drawing.Color.White
        Me.LabelF_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelF_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_2.Location = New System.Drawing.Point(318, 376)
        Me.LabelF_2.Name = "LabelF_2"
        Me.LabelF_2.Size = New System.Drawing.Size(60, 19)
        Me.LabelF_2.TabIndex = 636
        Me.LabelF_2.Text = " "
        Me.LabelF_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_F0
        '
        Me.CB_F0.AutoSize = True
        Me.CB_F0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_F0.ForeColor = System.Drawing.Color.Black
        Me.CB_F0.Location = New System.Drawing.Point(385, 343)
        Me.CB_F0.Name = "CB_F0"
        Me.CB_F0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_F0.Size = New System.Drawing.Size(15, 14)
        Me.CB_F0.TabIndex = 549
        Me.CB_F0.UseVisualStyleBackColor = True
        '
        'Label223
        '
        Me.Label223.AutoEllipsis = True
        Me.Label223.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.Location = New System.Drawing.Point(6, 56)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(310, 13)
        Me.Label223.TabIndex = 630
        Me.Label223.Tag = "481"
        Me.Label223.Text = "In PT2/DGT2 (Minimo livello 2)"
        '
        'NUD_5
        '
        Me.NUD_5.BackColor = System.Drawing.Color.White
        Me.NUD_5.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NUD_5, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NUD_5.ForeColor_OOR = System.Drawing.Color.Red
        Me.NUD_5.ItemsCP = Nothing
        Me.NUD_5.Livello = 2
        Me.NUD_5.Location = New System.Drawing.Point(404, 449)
        Me.NUD_5.myB = 0
        Me.NUD_5.myDimValue = 1
        Me.NUD_5.myEnabled = True
        Me.NUD_5.myOffset = 0
        Me.NUD_5.myP = 0
        Me.NUD_5.Name = "NUD_5"
        Me.NUD_5.ReadOnly = True
        Me.NUD_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NUD_5.Size = New System.Drawing.Size(70, 18)
        Me.NUD_5.TabIndex = 561
        Me.NUD_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label171
        '
        Me.Label171.BackColor = System.Drawing.Color.White
        Me.Label171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label171.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(318, 89)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(60, 19)
        Me.Label171.TabIndex = 627
        Me.Label171.Text = " "
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label239
        '
        Me.Label239.AutoEllipsis = True
        Me.Label239.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.Location = New System.Drawing.Point(6, 379)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(310, 13)
        Me.Label239.TabIndex = 635
        Me.Label239.Tag = "499"
        Me.Label239.Text = "Contatto T6-T8 (Modulazione bruciatore a salire)"
        '
        'Label222
        '
        Me.Label222.BackColor = System.Drawing.Color.White
        Me.Label222.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label222.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.Location = New System.Drawing.Point(318, 53)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(60, 19)
        Me.Label222.TabIndex = 629
        Me.Label222.Text = " "
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label235
        '
        Me.Label235.AutoEllipsis = True
        Me.Label235.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.Location = New System.Drawing.Point(6, 289)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(310, 13)
        Me.Label235.TabIndex = 637
        Me.Label235.Tag = "494"
        Me.Label235.Text = "Collegamento in corso con dispositivi Modbus (RS4)"
        '
        'Label170
        '
        Me.Label170.BackColor = System.Drawing.Color.White
        Me.Label170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label170.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.Location = New System.Drawing.Point(318, 107)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(60, 19)
        Me.Label170.TabIndex = 628
        Me.Label170.Text = " "
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label228
        '
        Me.Label228.BackColor = System.Drawing.Color.White
        Me.Label228.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label228.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.Location = New System.Drawing.Point(318, 268)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(60, 19)
        Me.Label228.TabIndex = 636
        Me.Label228.Text = " "
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label221
        '
        Me.Label221.AutoEllipsis = True
        Me.Label221.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.Location = New System.Drawing.Point(6, 74)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(310, 13)
        Me.Label221.TabIndex = 621
        Me.Label221.Tag = "482"
        Me.Label221.Text = "In PT3/DGT3 (Massimo livello 3)"
        '
        'CB_F1
        '
        Me.CB_F1.AutoSize = True
        Me.CB_F1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_F1.ForeColor = System.Drawing.Color.Black
        Me.CB_F1.Location = New System.Drawing.Point(385, 361)
        Me.CB_F1.Name = "CB_F1"
        Me.CB_F1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_F1.Size = New System.Drawing.Size(15, 14)
        Me.CB_F1.TabIndex = 662
        Me.CB_F1.UseVisualStyleBackColor = True
        '
        'Label155
        '
        Me.Label155.BackColor = System.Drawing.Color.White
        Me.Label155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label155.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(318, 35)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(60, 19)
        Me.Label155.TabIndex = 639
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelF_1
        '
        Me.LabelF_1.BackColor = System.Drawing.Color.White
        Me.LabelF_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelF_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_1.Location = New System.Drawing.Point(318, 358)
        Me.LabelF_1.Name = "LabelF_1"
        Me.LabelF_1.Size = New System.Drawing.Size(60, 19)
        Me.LabelF_1.TabIndex = 634
        Me.LabelF_1.Text = " "
        Me.LabelF_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label213
        '
        Me.Label213.AutoEllipsis = True
        Me.Label213.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.Location = New System.Drawing.Point(6, 110)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(310, 13)
        Me.Label213.TabIndex = 626
        Me.Label213.Tag = "484"
        Me.Label213.Text = "In 0-10V/DGT5 (Pressostato limite)"
        '
        'Label237
        '
        Me.Label237.AutoEllipsis = True
        Me.Label237.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.Location = New System.Drawing.Point(6, 397)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(310, 13)
        Me.Label237.TabIndex = 637
        Me.Label237.Tag = "500"
        Me.Label237.Text = "Contatto R1 (Segnale cumulativo di allarme) "
        '
        'Label220
        '
        Me.Label220.BackColor = System.Drawing.Color.White
        Me.Label220.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label220.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.Location = New System.Drawing.Point(318, 71)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(60, 19)
        Me.Label220.TabIndex = 623
        Me.Label220.Text = " "
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label159
        '
        Me.Label159.AutoEllipsis = True
        Me.Label159.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(6, 146)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(310, 13)
        Me.Label159.TabIndex = 681
        Me.Label159.Tag = "486"
        Me.Label159.Text = "Stato ingressi digitali"
        '
        'Label219
        '
        Me.Label219.AutoEllipsis = True
        Me.Label219.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label219.Location = New System.Drawing.Point(6, 128)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(310, 13)
        Me.Label219.TabIndex = 622
        Me.Label219.Tag = "485"
        Me.Label219.Text = "In 4-20mA (Sonda di pressione)"
        '
        'DUD_1
        '
        Me.DUD_1.BackColor = System.Drawing.Color.White
        Me.DUD_1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_1.ForeColor = System.Drawing.Color.Blue
        Me.DUD_1.Items.Add("CLOSED")
        Me.DUD_1.Items.Add("OPEN")
        Me.DUD_1.Location = New System.Drawing.Point(404, 359)
        Me.DUD_1.Name = "DUD_1"
        Me.DUD_1.ReadOnly = True
        Me.DUD_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DUD_1.Size = New System.Drawing.Size(70, 18)
        Me.DUD_1.TabIndex = 661
        Me.DUD_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label215
        '
        Me.Label215.AutoEllipsis = True
        Me.Label215.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.Location = New System.Drawing.Point(6, 92)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(310, 13)
        Me.Label215.TabIndex = 625
        Me.Label215.Tag = "483"
        Me.Label215.Text = "In PT4/DGT4 (Temperatura ambiente)"
        '
        'Label241
        '
        Me.Label241.AutoEllipsis = True
        Me.Label241.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.Location = New System.Drawing.Point(6, 361)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(310, 13)
        Me.Label241.TabIndex = 633
        Me.Label241.Tag = "498"
        Me.Label241.Text = "Contatto T6-T7 (Modulazione bruciatore a scendere)"
        '
        'Label218
        '
        Me.Label218.BackColor = System.Drawing.Color.White
        Me.Label218.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label218.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.Location = New System.Drawing.Point(318, 125)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(60, 19)
        Me.Label218.TabIndex = 624
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label173
        '
        Me.Label173.AutoEllipsis = True
        Me.Label173.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.Location = New System.Drawing.Point(6, 218)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(310, 13)
        Me.Label173.TabIndex = 682
        Me.Label173.Tag = "490"
        Me.Label173.Text = "Stato comunicazioni seriali"
        '
        'Label242
        '
        Me.Label242.AutoEllipsis = True
        Me.Label242.BackColor = System.Drawing.Color.Lavender
        Me.Label242.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.ForeColor = System.Drawing.Color.Blue
        Me.Label242.Location = New System.Drawing.Point(382, 325)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(89, 13)
        Me.Label242.TabIndex = 686
        Me.Label242.Tag = "505"
        Me.Label242.Text = "FORZATURE"
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label229
        '
        Me.Label229.AutoEllipsis = True
        Me.Label229.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.Location = New System.Drawing.Point(6, 271)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(310, 13)
        Me.Label229.TabIndex = 635
        Me.Label229.Tag = "493"
        Me.Label229.Text = "Collegamento in corso con scheda espansione (RS3)"
        '
        'Label145
        '
        Me.Label145.AutoEllipsis = True
        Me.Label145.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(6, 38)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(310, 13)
        Me.Label145.TabIndex = 640
        Me.Label145.Tag = "480"
        Me.Label145.Text = "In PT1/DGT1 (Minimo livello 1)"
        '
        'CB_F2
        '
        Me.CB_F2.AutoSize = True
        Me.CB_F2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_F2.ForeColor = System.Drawing.Color.Black
        Me.CB_F2.Location = New System.Drawing.Point(385, 379)
        Me.CB_F2.Name = "CB_F2"
        Me.CB_F2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_F2.Size = New System.Drawing.Size(15, 14)
        Me.CB_F2.TabIndex = 664
        Me.CB_F2.UseVisualStyleBackColor = True
        '
        'NUD_6
        '
        Me.NUD_6.BackColor = System.Drawing.Color.White
        Me.NUD_6.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NUD_6, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NUD_6.ForeColor_OOR = System.Drawing.Color.Red
        Me.NUD_6.ItemsCP = Nothing
        Me.NUD_6.Livello = 2
        Me.NUD_6.Location = New System.Drawing.Point(404, 467)
        Me.NUD_6.myB = 0
        Me.NUD_6.myDimValue = 1
        Me.NUD_6.myEnabled = True
        Me.NUD_6.myOffset = 0
        Me.NUD_6.myP = 0
        Me.NUD_6.Name = "NUD_6"
        Me.NUD_6.ReadOnly = True
        Me.NUD_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NUD_6.Size = New System.Drawing.Size(70, 18)
        Me.NUD_6.TabIndex = 673
        Me.NUD_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelF_0
        '
        Me.LabelF_0.BackColor = System.Drawing.Color.White
        Me.LabelF_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelF_0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_0.Location = New System.Drawing.Point(318, 340)
        Me.LabelF_0.Name = "LabelF_0"
        Me.LabelF_0.Size = New System.Drawing.Size(60, 19)
        Me.LabelF_0.TabIndex = 632
        Me.LabelF_0.Text = " "
        Me.LabelF_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelF_5
        '
        Me.LabelF_5.BackColor = System.Drawing.Color.White
        Me.LabelF_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelF_5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_5.Location = New System.Drawing.Point(318, 448)
        Me.LabelF_5.Name = "LabelF_5"
        Me.LabelF_5.Size = New System.Drawing.Size(60, 19)
        Me.LabelF_5.TabIndex = 676
        Me.LabelF_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelF_3
        '
        Me.LabelF_3.BackColor = System.Drawing.Color.White
        Me.LabelF_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelF_3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_3.Location = New System.Drawing.Point(318, 394)
        Me.LabelF_3.Name = "LabelF_3"
        Me.LabelF_3.Size = New System.Drawing.Size(60, 19)
        Me.LabelF_3.TabIndex = 638
        Me.LabelF_3.Text = " "
        Me.LabelF_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_F6
        '
        Me.CB_F6.AutoSize = True
        Me.CB_F6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_F6.ForeColor = System.Drawing.Color.Black
        Me.CB_F6.Location = New System.Drawing.Point(385, 469)
        Me.CB_F6.Name = "CB_F6"
        Me.CB_F6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_F6.Size = New System.Drawing.Size(15, 14)
        Me.CB_F6.TabIndex = 672
        Me.CB_F6.UseVisualStyleBackColor = True
        '
        'Label227
        '
        Me.Label227.AutoEllipsis = True
        Me.Label227.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.Location = New System.Drawing.Point(6, 200)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(310, 13)
        Me.Label227.TabIndex = 635
        Me.Label227.Tag = "489"
        Me.Label227.Text = "F3 (Blocco bruciatore)"
        '
        'Label163
        '
        Me.Label163.AutoEllipsis = True
        Me.Label163.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(6, 451)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(310, 13)
        Me.Label163.TabIndex = 675
        Me.Label163.Tag = "503"
        Me.Label163.Text = "Out OT 0-10V (Modulazione analogica bruciatore)"
        '
        'DUD_2
        '
        Me.DUD_2.BackColor = System.Drawing.Color.White
        Me.DUD_2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_2.ForeColor = System.Drawing.Color.Blue
        Me.DUD_2.Items.Add("CLOSED")
        Me.DUD_2.Items.Add("OPEN")
        Me.DUD_2.Location = New System.Drawing.Point(404, 377)
        Me.DUD_2.Name = "DUD_2"
        Me.DUD_2.ReadOnly = True
        Me.DUD_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DUD_2.Size = New System.Drawing.Size(70, 18)
        Me.DUD_2.TabIndex = 663
        Me.DUD_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label214
        '
        Me.Label214.AutoEllipsis = True
        Me.Label214.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.Location = New System.Drawing.Point(6, 164)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(310, 13)
        Me.Label214.TabIndex = 631
        Me.Label214.Tag = "487"
        Me.Label214.Text = "F1 (Alimentazione bruciatore presente)"
        '
        'Label243
        '
        Me.Label243.AutoEllipsis = True
        Me.Label243.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.Location = New System.Drawing.Point(6, 343)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(310, 13)
        Me.Label243.TabIndex = 631
        Me.Label243.Tag = "497"
        Me.Label243.Text = "Contatto T1-T2 (Consenso bruciatore)"
        '
        'CB_F5
        '
        Me.CB_F5.AutoSize = True
        Me.CB_F5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_F5.ForeColor = System.Drawing.Color.Black
        Me.CB_F5.Location = New System.Drawing.Point(385, 451)
        Me.CB_F5.Name = "CB_F5"
        Me.CB_F5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_F5.Size = New System.Drawing.Size(15, 14)
        Me.CB_F5.TabIndex = 670
        Me.CB_F5.UseVisualStyleBackColor = True
        '
        'Label234
        '
        Me.Label234.BackColor = System.Drawing.Color.White
        Me.Label234.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label234.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label234.Location = New System.Drawing.Point(318, 286)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(60, 19)
        Me.Label234.TabIndex = 638
        Me.Label234.Text = " "
        Me.Label234.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label172
        '
        Me.Label172.AutoEllipsis = True
        Me.Label172.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.Location = New System.Drawing.Point(6, 469)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(310, 13)
        Me.Label172.TabIndex = 673
        Me.Label172.Tag = "504"
        Me.Label172.Text = "Out OC 4-20mA (Modulazione analogica bruciatore)"
        '
        'Label230
        '
        Me.Label230.BackColor = System.Drawing.Color.White
        Me.Label230.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label230.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.Location = New System.Drawing.Point(318, 250)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(60, 19)
        Me.Label230.TabIndex = 634
        Me.Label230.Text = " "
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label238
        '
        Me.Label238.AutoEllipsis = True
        Me.Label238.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.Location = New System.Drawing.Point(6, 433)
        Me.Label238.Name = "Label238"
    End Sub

End Class
