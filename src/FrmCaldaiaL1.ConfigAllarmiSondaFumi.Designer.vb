Partial Class FrmCaldaiaL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.DUD_SondaFumiSoglia.Items.Add("217")
        Me.DUD_SondaFumiSoglia.Items.Add("216")
        Me.DUD_SondaFumiSoglia.Items.Add("215")
        Me.DUD_SondaFumiSoglia.Items.Add("214")
        Me.DUD_SondaFumiSoglia.Items.Add("213")
        Me.DUD_SondaFumiSoglia.Items.Add("212")
        Me.DUD_SondaFumiSoglia.Items.Add("211")
        Me.DUD_SondaFumiSoglia.Items.Add("210")
        Me.DUD_SondaFumiSoglia.Items.Add("209")
        Me.DUD_SondaFumiSoglia.Items.Add("208")
        Me.DUD_SondaFumiSoglia.Items.Add("207")
        Me.DUD_SondaFumiSoglia.Items.Add("206")
        Me.DUD_SondaFumiSoglia.Items.Add("205")
        Me.DUD_SondaFumiSoglia.Items.Add("204")
        Me.DUD_SondaFumiSoglia.Items.Add("203")
        Me.DUD_SondaFumiSoglia.Items.Add("202")
        Me.DUD_SondaFumiSoglia.Items.Add("201")
        Me.DUD_SondaFumiSoglia.Items.Add("200")
        Me.DUD_SondaFumiSoglia.Items.Add("199")
        Me.DUD_SondaFumiSoglia.Items.Add("198")
        Me.DUD_SondaFumiSoglia.Items.Add("197")
        Me.DUD_SondaFumiSoglia.Items.Add("196")
        Me.DUD_SondaFumiSoglia.Items.Add("195")
        Me.DUD_SondaFumiSoglia.Items.Add("194")
        Me.DUD_SondaFumiSoglia.Items.Add("193")
        Me.DUD_SondaFumiSoglia.Items.Add("192")
        Me.DUD_SondaFumiSoglia.Items.Add("191")
        Me.DUD_SondaFumiSoglia.Items.Add("190")
        Me.DUD_SondaFumiSoglia.Items.Add("189")
        Me.DUD_SondaFumiSoglia.Items.Add("188")
        Me.DUD_SondaFumiSoglia.Items.Add("187")
        Me.DUD_SondaFumiSoglia.Items.Add("186")
        Me.DUD_SondaFumiSoglia.Items.Add("185")
        Me.DUD_SondaFumiSoglia.Items.Add("184")
        Me.DUD_SondaFumiSoglia.Items.Add("183")
        Me.DUD_SondaFumiSoglia.Items.Add("182")
        Me.DUD_SondaFumiSoglia.Items.Add("181")
        Me.DUD_SondaFumiSoglia.Items.Add("180")
        Me.DUD_SondaFumiSoglia.Items.Add("179")
        Me.DUD_SondaFumiSoglia.Items.Add("178")
        Me.DUD_SondaFumiSoglia.Items.Add("177")
        Me.DUD_SondaFumiSoglia.Items.Add("176")
        Me.DUD_SondaFumiSoglia.Items.Add("175")
        Me.DUD_SondaFumiSoglia.Items.Add("174")
        Me.DUD_SondaFumiSoglia.Items.Add("173")
        Me.DUD_SondaFumiSoglia.Items.Add("172")
        Me.DUD_SondaFumiSoglia.Items.Add("171")
        Me.DUD_SondaFumiSoglia.Items.Add("170")
        Me.DUD_SondaFumiSoglia.Items.Add("169")
        Me.DUD_SondaFumiSoglia.Items.Add("168")
        Me.DUD_SondaFumiSoglia.Items.Add("167")
        Me.DUD_SondaFumiSoglia.Items.Add("166")
        Me.DUD_SondaFumiSoglia.Items.Add("165")
        Me.DUD_SondaFumiSoglia.Items.Add("164")
        Me.DUD_SondaFumiSoglia.Items.Add("163")
        Me.DUD_SondaFumiSoglia.Items.Add("162")
        Me.DUD_SondaFumiSoglia.Items.Add("161")
        Me.DUD_SondaFumiSoglia.Items.Add("160")
        Me.DUD_SondaFumiSoglia.Items.Add("159")
        Me.DUD_SondaFumiSoglia.Items.Add("158")
        Me.DUD_SondaFumiSoglia.Items.Add("157")
        Me.DUD_SondaFumiSoglia.Items.Add("156")
        Me.DUD_SondaFumiSoglia.Items.Add("155")
        Me.DUD_SondaFumiSoglia.Items.Add("154")
        Me.DUD_SondaFumiSoglia.Items.Add("153")
        Me.DUD_SondaFumiSoglia.Items.Add("152")
        Me.DUD_SondaFumiSoglia.Items.Add("151")
        Me.DUD_SondaFumiSoglia.Items.Add("150")
        Me.DUD_SondaFumiSoglia.Items.Add("149")
        Me.DUD_SondaFumiSoglia.Items.Add("148")
        Me.DUD_SondaFumiSoglia.Items.Add("147")
        Me.DUD_SondaFumiSoglia.Items.Add("146")
        Me.DUD_SondaFumiSoglia.Items.Add("145")
        Me.DUD_SondaFumiSoglia.Items.Add("144")
        Me.DUD_SondaFumiSoglia.Items.Add("143")
        Me.DUD_SondaFumiSoglia.Items.Add("142")
        Me.DUD_SondaFumiSoglia.Items.Add("141")
        Me.DUD_SondaFumiSoglia.Items.Add("140")
        Me.DUD_SondaFumiSoglia.Items.Add("139")
        Me.DUD_SondaFumiSoglia.Items.Add("138")
        Me.DUD_SondaFumiSoglia.Items.Add("137")
        Me.DUD_SondaFumiSoglia.Items.Add("136")
        Me.DUD_SondaFumiSoglia.Items.Add("135")
        Me.DUD_SondaFumiSoglia.Items.Add("134")
        Me.DUD_SondaFumiSoglia.Items.Add("133")
        Me.DUD_SondaFumiSoglia.Items.Add("132")
        Me.DUD_SondaFumiSoglia.Items.Add("131")
        Me.DUD_SondaFumiSoglia.Items.Add("130")
        Me.DUD_SondaFumiSoglia.Items.Add("129")
        Me.DUD_SondaFumiSoglia.Items.Add("128")
        Me.DUD_SondaFumiSoglia.Items.Add("127")
        Me.DUD_SondaFumiSoglia.Items.Add("126")
        Me.DUD_SondaFumiSoglia.Items.Add("125")
        Me.DUD_SondaFumiSoglia.Items.Add("124")
        Me.DUD_SondaFumiSoglia.Items.Add("123")
        Me.DUD_SondaFumiSoglia.Items.Add("122")
        Me.DUD_SondaFumiSoglia.Items.Add("121")
        Me.DUD_SondaFumiSoglia.Items.Add("120")
        Me.DUD_SondaFumiSoglia.Items.Add("119")
        Me.DUD_SondaFumiSoglia.Items.Add("118")
        Me.DUD_SondaFumiSoglia.Items.Add("117")
        Me.DUD_SondaFumiSoglia.Items.Add("116")
        Me.DUD_SondaFumiSoglia.Items.Add("115")
        Me.DUD_SondaFumiSoglia.Items.Add("114")
        Me.DUD_SondaFumiSoglia.Items.Add("113")
        Me.DUD_SondaFumiSoglia.Items.Add("112")
        Me.DUD_SondaFumiSoglia.Items.Add("111")
        Me.DUD_SondaFumiSoglia.Items.Add("110")
        Me.DUD_SondaFumiSoglia.Items.Add("109")
        Me.DUD_SondaFumiSoglia.Items.Add("108")
        Me.DUD_SondaFumiSoglia.Items.Add("107")
        Me.DUD_SondaFumiSoglia.Items.Add("106")
        Me.DUD_SondaFumiSoglia.Items.Add("105")
        Me.DUD_SondaFumiSoglia.Items.Add("104")
        Me.DUD_SondaFumiSoglia.Items.Add("103")
        Me.DUD_SondaFumiSoglia.Items.Add("102")
        Me.DUD_SondaFumiSoglia.Items.Add("101")
        Me.DUD_SondaFumiSoglia.Items.Add("100")
        Me.DUD_SondaFumiSoglia.Items.Add("99")
        Me.DUD_SondaFumiSoglia.Items.Add("98")
        Me.DUD_SondaFumiSoglia.Items.Add("97")
        Me.DUD_SondaFumiSoglia.Items.Add("96")
        Me.DUD_SondaFumiSoglia.Items.Add("95")
        Me.DUD_SondaFumiSoglia.Items.Add("94")
        Me.DUD_SondaFumiSoglia.Items.Add("93")
        Me.DUD_SondaFumiSoglia.Items.Add("92")
        Me.DUD_SondaFumiSoglia.Items.Add("91")
        Me.DUD_SondaFumiSoglia.Items.Add("90")
        Me.DUD_SondaFumiSoglia.Items.Add("89")
        Me.DUD_SondaFumiSoglia.Items.Add("88")
        Me.DUD_SondaFumiSoglia.Items.Add("87")
        Me.DUD_SondaFumiSoglia.Items.Add("86")
        Me.DUD_SondaFumiSoglia.Items.Add("85")
        Me.DUD_SondaFumiSoglia.Items.Add("84")
        Me.DUD_SondaFumiSoglia.Items.Add("83")
        Me.DUD_SondaFumiSoglia.Items.Add("82")
        Me.DUD_SondaFumiSoglia.Items.Add("81")
        Me.DUD_SondaFumiSoglia.Items.Add("80")
        Me.DUD_SondaFumiSoglia.Items.Add("79")
        Me.DUD_SondaFumiSoglia.Items.Add("78")
        Me.DUD_SondaFumiSoglia.Items.Add("77")
        Me.DUD_SondaFumiSoglia.Items.Add("76")
        Me.DUD_SondaFumiSoglia.Items.Add("75")
        Me.DUD_SondaFumiSoglia.Items.Add("74")
        Me.DUD_SondaFumiSoglia.Items.Add("73")
        Me.DUD_SondaFumiSoglia.Items.Add("72")
        Me.DUD_SondaFumiSoglia.Items.Add("71")
        Me.DUD_SondaFumiSoglia.Items.Add("70")
        Me.DUD_SondaFumiSoglia.Items.Add("69")
        Me.DUD_SondaFumiSoglia.Items.Add("68")
        Me.DUD_SondaFumiSoglia.Items.Add("67")
        Me.DUD_SondaFumiSoglia.Items.Add("66")
        Me.DUD_SondaFumiSoglia.Items.Add("65")
        Me.DUD_SondaFumiSoglia.Items.Add("64")
        Me.DUD_SondaFumiSoglia.Items.Add("63")
        Me.DUD_SondaFumiSoglia.Items.Add("62")
        Me.DUD_SondaFumiSoglia.Items.Add("61")
        Me.DUD_SondaFumiSoglia.Items.Add("60")
        Me.DUD_SondaFumiSoglia.Items.Add("59")
        Me.DUD_SondaFumiSoglia.Items.Add("58")
        Me.DUD_SondaFumiSoglia.Items.Add("57")
        Me.DUD_SondaFumiSoglia.Items.Add("56")
        Me.DUD_SondaFumiSoglia.Items.Add("55")
        Me.DUD_SondaFumiSoglia.Items.Add("54")
        Me.DUD_SondaFumiSoglia.Items.Add("53")
        Me.DUD_SondaFumiSoglia.Items.Add("52")
        Me.DUD_SondaFumiSoglia.Items.Add("51")
        Me.DUD_SondaFumiSoglia.Items.Add("50")
        Me.DUD_SondaFumiSoglia.Items.Add("49")
        Me.DUD_SondaFumiSoglia.Items.Add("48")
        Me.DUD_SondaFumiSoglia.Items.Add("47")
        Me.DUD_SondaFumiSoglia.Items.Add("46")
        Me.DUD_SondaFumiSoglia.Items.Add("45")
        Me.DUD_SondaFumiSoglia.Items.Add("44")
        Me.DUD_SondaFumiSoglia.Items.Add("43")
        Me.DUD_SondaFumiSoglia.Items.Add("42")
        Me.DUD_SondaFumiSoglia.Items.Add("41")
        Me.DUD_SondaFumiSoglia.Items.Add("40")
        Me.DUD_SondaFumiSoglia.Items.Add("39")
        Me.DUD_SondaFumiSoglia.Items.Add("38")
        Me.DUD_SondaFumiSoglia.Items.Add("37")
        Me.DUD_SondaFumiSoglia.Items.Add("36")
        Me.DUD_SondaFumiSoglia.Items.Add("35")
        Me.DUD_SondaFumiSoglia.Items.Add("34")
        Me.DUD_SondaFumiSoglia.Items.Add("33")
        Me.DUD_SondaFumiSoglia.Items.Add("32")
        Me.DUD_SondaFumiSoglia.Items.Add("31")
        Me.DUD_SondaFumiSoglia.Items.Add("30")
        Me.DUD_SondaFumiSoglia.Items.Add("29")
        Me.DUD_SondaFumiSoglia.Items.Add("28")
        Me.DUD_SondaFumiSoglia.Items.Add("27")
        Me.DUD_SondaFumiSoglia.Items.Add("26")
        Me.DUD_SondaFumiSoglia.Items.Add("25")
        Me.DUD_SondaFumiSoglia.Items.Add("24")
        Me.DUD_SondaFumiSoglia.Items.Add("23")
        Me.DUD_SondaFumiSoglia.Items.Add("22")
        Me.DUD_SondaFumiSoglia.Items.Add("21")
        Me.DUD_SondaFumiSoglia.Items.Add("20")
        Me.DUD_SondaFumiSoglia.Items.Add("19")
        Me.DUD_SondaFumiSoglia.Items.Add("18")
        Me.DUD_SondaFumiSoglia.Items.Add("17")
        Me.DUD_SondaFumiSoglia.Items.Add("16")
        Me.DUD_SondaFumiSoglia.Items.Add("15")
        Me.DUD_SondaFumiSoglia.Items.Add("14")
        Me.DUD_SondaFumiSoglia.Items.Add("13")
        Me.DUD_SondaFumiSoglia.Items.Add("12")
        Me.DUD_SondaFumiSoglia.Items.Add("11")
        Me.DUD_SondaFumiSoglia.Items.Add("10")
        Me.DUD_SondaFumiSoglia.Items.Add("9")
        Me.DUD_SondaFumiSoglia.Items.Add("8")
        Me.DUD_SondaFumiSoglia.Items.Add("7")
        Me.DUD_SondaFumiSoglia.Items.Add("6")
        Me.DUD_SondaFumiSoglia.Items.Add("5")
        Me.DUD_SondaFumiSoglia.Items.Add("4")
        Me.DUD_SondaFumiSoglia.Items.Add("3")
        Me.DUD_SondaFumiSoglia.Items.Add("2")
        Me.DUD_SondaFumiSoglia.Items.Add("1")
        Me.DUD_SondaFumiSoglia.Items.Add("0")
        Me.DUD_SondaFumiSoglia.Items.Add("-1")
        Me.DUD_SondaFumiSoglia.Items.Add("-2")
        Me.DUD_SondaFumiSoglia.Items.Add("-3")
        Me.DUD_SondaFumiSoglia.Items.Add("-4")
        Me.DUD_SondaFumiSoglia.Items.Add("-5")
        Me.DUD_SondaFumiSoglia.Items.Add("OFF")
        Me.DUD_SondaFumiSoglia.Location = New System.Drawing.Point(320, 338)
        Me.DUD_SondaFumiSoglia.Name = "DUD_SondaFumiSoglia"
        Me.DUD_SondaFumiSoglia.ReadOnly = True
        Me.DUD_SondaFumiSoglia.Size = New System.Drawing.Size(70, 18)
        Me.DUD_SondaFumiSoglia.TabIndex = 672
        Me.DUD_SondaFumiSoglia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label281
        '
        Me.Label281.AutoEllipsis = True
        Me.Label281.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label281.Location = New System.Drawing.Point(16, 384)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(267, 13)
        Me.Label281.TabIndex = 1000
        Me.Label281.Tag = "234"
        Me.Label281.Text = "CONTATORE REINTEGRO"
        '
        'Label263
        '
        Me.Label263.AutoEllipsis = True
        Me.Label263.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label263.Location = New System.Drawing.Point(16, 414)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(120, 13)
        Me.Label263.TabIndex = 1001
        Me.Label263.Tag = "235"
        Me.Label263.Text = "Peso impulso"
        '
        'DUD_CR_LI
        '
        Me.DUD_CR_LI.BackColor = System.Drawing.Color.White
        Me.DUD_CR_LI.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_CR_LI.ForeColor = System.Drawing.Color.Black
        Me.DUD_CR_LI.Items.Add("1")
        Me.DUD_CR_LI.Items.Add("10")
        Me.DUD_CR_LI.Items.Add("100")
        Me.DUD_CR_LI.Items.Add("1000")
        Me.DUD_CR_LI.Location = New System.Drawing.Point(140, 411)
        Me.DUD_CR_LI.Name = "DUD_CR_LI"
        Me.DUD_CR_LI.ReadOnly = True
        Me.DUD_CR_LI.Size = New System.Drawing.Size(70, 18)
        Me.DUD_CR_LI.TabIndex = 959
        Me.DUD_CR_LI.Text = "1"
        Me.DUD_CR_LI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label261
        '
        Me.Label261.AutoEllipsis = True
        Me.Label261.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.Location = New System.Drawing.Point(213, 414)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(78, 13)
        Me.Label261.TabIndex = 1002
        Me.Label261.Tag = "237"
        Me.Label261.Text = "(Litri/Imp.)"
        '
        'CB_A_P1_5
        '
        Me.CB_A_P1_5.AutoSize = True
        Me.CB_A_P1_5.Location = New System.Drawing.Point(632, 213)
        Me.CB_A_P1_5.Name = "CB_A_P1_5"
        Me.CB_A_P1_5.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_P1_5.TabIndex = 1003
        Me.CB_A_P1_5.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.CB_A_INDGT5_1)
        Me.Panel7.Controls.Add(Me.CB_A_INDGT5_2)
        Me.Panel7.Controls.Add(Me.CB_A_INDGT5_3)
        Me.Panel7.Controls.Add(Me.CB_A_INDGT5_4)
        Me.Panel7.Controls.Add(Me.CB_A_INDGT5_5)
        Me.Panel7.Location = New System.Drawing.Point(705, 209)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(92, 22)
        Me.Panel7.TabIndex = 1004
        '
        'CB_A_INDGT5_1
        '
        Me.CB_A_INDGT5_1.AutoSize = True
        Me.CB_A_INDGT5_1.Location = New System.Drawing.Point(0, 4)
        Me.CB_A_INDGT5_1.Name = "CB_A_INDGT5_1"
        Me.CB_A_INDGT5_1.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT5_1.TabIndex = 1005
        Me.CB_A_INDGT5_1.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT5_2
        '
        Me.CB_A_INDGT5_2.AutoSize = True
        Me.CB_A_INDGT5_2.Location = New System.Drawing.Point(18, 4)
        Me.CB_A_INDGT5_2.Name = "CB_A_INDGT5_2"
        Me.CB_A_INDGT5_2.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT5_2.TabIndex = 1006
        Me.CB_A_INDGT5_2.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT5_3
        '
        Me.CB_A_INDGT5_3.AutoSize = True
        Me.CB_A_INDGT5_3.Location = New System.Drawing.Point(36, 4)
        Me.CB_A_INDGT5_3.Name = "CB_A_INDGT5_3"
        Me.CB_A_INDGT5_3.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT5_3.TabIndex = 1007
        Me.CB_A_INDGT5_3.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT5_4
        '
        Me.CB_A_INDGT5_4.AutoSize = True
        Me.CB_A_INDGT5_4.Location = New System.Drawing.Point(54, 4)
        Me.CB_A_INDGT5_4.Name = "CB_A_INDGT5_4"
        Me.CB_A_INDGT5_4.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT5_4.TabIndex = 1008
        Me.CB_A_INDGT5_4.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT5_5
        '
        Me.CB_A_INDGT5_5.AutoSize = True
        Me.CB_A_INDGT5_5.Location = New System.Drawing.Point(72, 4)
        Me.CB_A_INDGT5_5.Name = "CB_A_INDGT5_5"
        Me.CB_A_INDGT5_5.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT5_5.TabIndex = 1009
        Me.CB_A_INDGT5_5.UseVisualStyleBackColor = True
        Me.CB_A_INDGT5_5.Visible = False
        '
        'CB_A_P2_5
        '
        Me.CB_A_P2_5.AutoSize = True
        Me.CB_A_P2_5.Location = New System.Drawing.Point(650, 213)
        Me.CB_A_P2_5.Name = "CB_A_P2_5"
        Me.CB_A_P2_5.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_P2_5.TabIndex = 1010
        Me.CB_A_P2_5.UseVisualStyleBackColor = True
        '
        'Label79
        '
        Me.Label79.AutoEllipsis = True
        Me.Label79.BackColor = System.Drawing.Color.Gainsboro
        Me.Label79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label79.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(97, 32)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(210, 36)
        Me.Label79.TabIndex = 1011
        Me.Label79.Tag = "184"
        Me.Label79.Text = "DESCRIZIONE"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_A_P3_5
        '
        Me.CB_A_P3_5.AutoSize = True
        Me.CB_A_P3_5.Location = New System.Drawing.Point(668, 213)
        Me.CB_A_P3_5.Name = "CB_A_P3_5"
        Me.CB_A_P3_5.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_P3_5.TabIndex = 1012
        Me.CB_A_P3_5.UseVisualStyleBackColor = True
        '
        'ListBox4
        '
        Me.ListBox4.BackColor = System.Drawing.Color.Lavender
        Me.ListBox4.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.ItemHeight = 12
        Me.ListBox4.Location = New System.Drawing.Point(98, 212)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(210, 16)
        Me.ListBox4.TabIndex = 1013
        '
        'ListBox3
        '
        Me.ListBox3.BackColor = System.Drawing.Color.Lavender
        Me.ListBox3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.ItemHeight = 12
        Me.ListBox3.Location = New System.Drawing.Point(98, 164)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(210, 16)
        Me.ListBox3.TabIndex = 1014
        '
        'ListBox2
        '
        Me.ListBox2.BackColor = System.Drawing.Color.Lavender
        Me.ListBox2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 12
        Me.ListBox2.Location = New System.Drawing.Point(98, 140)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(210, 16)
        Me.ListBox2.TabIndex = 1015
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.Lavender
        Me.ListBox1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 12
        Me.ListBox1.Location = New System.Drawing.Point(98, 188)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(210, 16)
        Me.ListBox1.TabIndex = 1016
        '
        'Label249
        '
        Me.Label249.AutoEllipsis = True
        Me.Label249.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label249.Location = New System.Drawing.Point(16, 118)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(267, 13)
        Me.Label249.TabIndex = 1017
        Me.Label249.Tag = "168"
        Me.Label249.Text = "TEMPERATURA CALDAIA (PT1)"
        '
        'CB_A_S5_1
        '
        Me.CB_A_S5_1.AutoSize = True
        Me.CB_A_S5_1.Location = New System.Drawing.Point(833, 213)
        Me.CB_A_S5_1.Name = "CB_A_S5_1"
        Me.CB_A_S5_1.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_S5_1.TabIndex = 1018
        Me.CB_A_S5_1.UseVisualStyleBackColor = True
        '
        'Label267
        '
        Me.Label267.AutoEllipsis = True
        Me.Label267.BackColor = System.Drawing.Color.Gainsboro
        Me.Label267.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label267.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label267.ForeColor = System.Drawing.Color.Black
        Me.Label267.Location = New System.Drawing.Point(535, 32)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(75, 36)
        Me.Label267.TabIndex = 1019
        Me.Label267.Tag = "180"
        Me.Label267.Text = "RICHIESTA IN CORSO"
        Me.Label267.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_A_S5_2
        '
        Me.CB_A_S5_2.AutoSize = True
        Me.CB_A_S5_2.Location = New System.Drawing.Point(910, 213)
        Me.CB_A_S5_2.Name = "CB_A_S5_2"
        Me.CB_A_S5_2.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_S5_2.TabIndex = 1020
        Me.CB_A_S5_2.UseVisualStyleBackColor = True
        '
        'CB_SMS12
        '
        Me.CB_SMS12.AutoSize = True
        Me.CB_SMS12.Location = New System.Drawing.Point(508, 213)
        Me.CB_SMS12.Name = "CB_SMS12"
        Me.CB_SMS12.Size = New System.Drawing.Size(15, 14)
        Me.CB_SMS12.TabIndex = 553
        Me.CB_SMS12.UseVisualStyleBackColor = True
        '
        'CB_A_S5_3
        '
        Me.CB_A_S5_3.AutoSize = True
        Me.CB_A_S5_3.Location = New System.Drawing.Point(987, 213)
        Me.CB_A_S5_3.Name = "CB_A_S5_3"
        Me.CB_A_S5_3.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_S5_3.TabIndex = 1021
        Me.CB_A_S5_3.UseVisualStyleBackColor = True
        '
        'Label268
        '
        Me.Label268.AutoEllipsis = True
        Me.Label268.BackColor = System.Drawing.Color.Gainsboro
        Me.Label268.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label268.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label268.ForeColor = System.Drawing.Color.Black
        Me.Label268.Location = New System.Drawing.Point(616, 32)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(83, 36)
        Me.Label268.TabIndex = 1022
        Me.Label268.Tag = "181"
        Me.Label268.Text = "PROGRAMMA"
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DUD_AlmAlimBruc
        '
        Me.DUD_AlmAlimBruc.BackColor = System.Drawing.Color.White
        Me.DUD_AlmAlimBruc.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_AlmAlimBruc.ForeColor = System.Drawing.Color.Black
        Me.DUD_AlmAlimBruc.Items.Add("OPEN")
        Me.DUD_AlmAlimBruc.Items.Add("CLOSED")
        Me.DUD_AlmAlimBruc.Location = New System.Drawing.Point(315, 285)
        Me.DUD_AlmAlimBruc.Name = "DUD_AlmAlimBruc"
        Me.DUD_AlmAlimBruc.ReadOnly = True
        Me.DUD_AlmAlimBruc.Size = New System.Drawing.Size(70, 18)
        Me.DUD_AlmAlimBruc.TabIndex = 1023
        Me.DUD_AlmAlimBruc.Text = "OPEN"
        Me.DUD_AlmAlimBruc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label269
        '
        Me.Label269.AutoEllipsis = True
        Me.Label269.BackColor = System.Drawing.Color.Gainsboro
        Me.Label269.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label269.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label269.ForeColor = System.Drawing.Color.Black
        Me.Label269.Location = New System.Drawing.Point(705, 32)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(88, 36)
        Me.Label269.TabIndex = 1024
        Me.Label269.Text = "IN DGT"
        Me.Label269.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label270
        '
        Me.Label270.AutoEllipsis = True
        Me.Label270.BackColor = System.Drawing.Color.Gainsboro
        Me.Label270.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label270.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label270.ForeColor = System.Drawing.Color.Black
        Me.Label270.Location = New System.Drawing.Point(799, 32)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(234, 36)
        Me.Label270.TabIndex = 1025
        Me.Label270.Tag = "182"
        Me.Label270.Text = "STAGIONE"
        Me.Label270.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label271
        '
        Me.Label271.AutoEllipsis = True
        Me.Label271.BackColor = System.Drawing.Color.Gainsboro
        Me.Label271.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label271.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label271.ForeColor = System.Drawing.Color.Black
        Me.Label271.Location = New System.Drawing.Point(1039, 32)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(80, 36)
        Me.Label271.TabIndex = 1026
        Me.Label271.Tag = "183"
        Me.Label271.Text = "RITARDO"
        Me.Label271.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_SMS11
        '
        Me.CB_SMS11.AutoSize = True
        Me.CB_SMS11.Location = New System.Drawing.Point(508, 165)
        Me.CB_SMS11.Name = "CB_SMS11"
        Me.CB_SMS11.Size = New System.Drawing.Size(15, 14)
        Me.CB_SMS11.TabIndex = 552
        Me.CB_SMS11.UseVisualStyleBackColor = True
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
        Me.PA4.Location = New System.Drawing.Point(535, 161)
        Me.PA4.Name = "PA4"
        Me.PA4.Size = New System.Drawing.Size(470, 22)
        Me.PA4.TabIndex = 1027
        '
        'CB_RIC_4
        '
        Me.CB_RIC_4.AutoSize = True
        Me.CB_RIC_4.Location = New System.Drawing.Point(30, 4)
        Me.CB_RIC_4.Name = "CB_RIC_4"
        Me.CB_RIC_4.Size = New System.Drawing.Size(15, 14)
        Me.CB_RIC_4.TabIndex = 1028
        Me.CB_RIC_4.UseVisualStyleBackColor = True
        '
        'CB_A_P1_4
        '
        Me.CB_A_P1_4.AutoSize = True
        Me.CB_A_P1_4.Location = New System.Drawing.Point(97, 4)
        Me.CB_A_P1_4.Name = "CB_A_P1_4"
        Me.CB_A_P1_4.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_P1_4.TabIndex = 1029
        Me.CB_A_P1_4.UseVisualStyleBackColor = True
        '
        'CB_A_P2_4
        '
        Me.CB_A_P2_4.AutoSize = True
        Me.CB_A_P2_4.Location = New System.Drawing.Point(115, 4)
        Me.CB_A_P2_4.Name = "CB_A_P2_4"
        Me.CB_A_P2_4.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_P2_4.TabIndex = 1030
        Me.CB_A_P2_4.UseVisualStyleBackColor = True
        '
        'CB_A_P3_4
        '
        Me.CB_A_P3_4.AutoSize = True
        Me.CB_A_P3_4.Location = New System.Drawing.Point(133, 4)
        Me.CB_A_P3_4.Name = "CB_A_P3_4"
        Me.CB_A_P3_4.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_P3_4.TabIndex = 1031
        Me.CB_A_P3_4.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT4_1
        '
        Me.CB_A_INDGT4_1.AutoSize = True
        Me.CB_A_INDGT4_1.Location = New System.Drawing.Point(170, 4)
        Me.CB_A_INDGT4_1.Name = "CB_A_INDGT4_1"
        Me.CB_A_INDGT4_1.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT4_1.TabIndex = 1032
        Me.CB_A_INDGT4_1.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT4_2
        '
        Me.CB_A_INDGT4_2.AutoSize = True
        Me.CB_A_INDGT4_2.Location = New System.Drawing.Point(188, 4)
        Me.CB_A_INDGT4_2.Name = "CB_A_INDGT4_2"
        Me.CB_A_INDGT4_2.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT4_2.TabIndex = 1033
        Me.CB_A_INDGT4_2.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT4_3
        '
        Me.CB_A_INDGT4_3.AutoSize = True
        Me.CB_A_INDGT4_3.Location = New System.Drawing.Point(206, 4)
        Me.CB_A_INDGT4_3.Name = "CB_A_INDGT4_3"
        Me.CB_A_INDGT4_3.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT4_3.TabIndex = 1034
        Me.CB_A_INDGT4_3.UseVisualStyleBackColor = True
        Me.CB_A_INDGT4_3.Visible = False
        '
        'CB_A_INDGT4_4
        '
        Me.CB_A_INDGT4_4.AutoSize = True
        Me.CB_A_INDGT4_4.Location = New System.Drawing.Point(224, 4)
        Me.CB_A_INDGT4_4.Name = "CB_A_INDGT4_4"
        Me.CB_A_INDGT4_4.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT4_4.TabIndex = 1035
        Me.CB_A_INDGT4_4.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT4_5
        '
        Me.CB_A_INDGT4_5.AutoSize = True
        Me.CB_A_INDGT4_5.Location = New System.Drawing.Point(242, 4)
        Me.CB_A_INDGT4_5.Name = "CB_A_INDGT4_5"
        Me.CB_A_INDGT4_5.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT4_5.TabIndex = 1036
        Me.CB_A_INDGT4_5.UseVisualStyleBackColor = True
        '
        'CB_A_S4_1
        '
        Me.CB_A_S4_1.AutoSize = True
        Me.CB_A_S4_1.Location = New System.Drawing.Point(298, 4)
        Me.CB_A_S4_1.Name = "CB_A_S4_1"
        Me.CB_A_S4_1.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_S4_1.TabIndex = 1037
        Me.CB_A_S4_1.UseVisualStyleBackColor = True
        '
        'CB_A_S4_2
        '
        Me.CB_A_S4_2.AutoSize = True
        Me.CB_A_S4_2.Location = New System.Drawing.Point(375, 4)
        Me.CB_A_S4_2.Name = "CB_A_S4_2"
        Me.CB_A_S4_2.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_S4_2.TabIndex = 1038
        Me.CB_A_S4_2.UseVisualStyleBackColor = True
        '
        'CB_A_S4_3
        '
        Me.CB_A_S4_3.AutoSize = True
        Me.CB_A_S4_3.Location = New System.Drawing.Point(452, 4)
        Me.CB_A_S4_3.Name = "CB_A_S4_3"
        Me.CB_A_S4_3.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_S4_3.TabIndex = 1039
        Me.CB_A_S4_3.UseVisualStyleBackColor = True
        '
        'Label225
        '
        Me.Label225.AutoEllipsis = True
        Me.Label225.BackColor = System.Drawing.Color.Gainsboro
        Me.Label225.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label225.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.ForeColor = System.Drawing.Color.Black
        Me.Label225.Location = New System.Drawing.Point(16, 32)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(79, 36)
        Me.Label225.TabIndex = 1040
        Me.Label225.Tag = "236"
        Me.Label225.Text = "INGRESSO"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.PA2.Location = New System.Drawing.Point(535, 185)
        Me.PA2.Name = "PA2"
        Me.PA2.Size = New System.Drawing.Size(470, 22)
        Me.PA2.TabIndex = 1041
        '
        'CB_RIC_2
        '
        Me.CB_RIC_2.AutoSize = True
        Me.CB_RIC_2.Location = New System.Drawing.Point(30, 4)
        Me.CB_RIC_2.Name = "CB_RIC_2"
        Me.CB_RIC_2.Size = New System.Drawing.Size(15, 14)
        Me.CB_RIC_2.TabIndex = 1042
        Me.CB_RIC_2.UseVisualStyleBackColor = True
        '
        'CB_A_P1_2
        '
        Me.CB_A_P1_2.AutoSize = True
        Me.CB_A_P1_2.Location = New System.Drawing.Point(97, 4)
        Me.CB_A_P1_2.Name = "CB_A_P1_2"
        Me.CB_A_P1_2.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_P1_2.TabIndex = 1043
        Me.CB_A_P1_2.UseVisualStyleBackColor = True
        '
        'CB_A_P2_2
        '
        Me.CB_A_P2_2.AutoSize = True
        Me.CB_A_P2_2.Location = New System.Drawing.Point(115, 4)
        Me.CB_A_P2_2.Name = "CB_A_P2_2"
        Me.CB_A_P2_2.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_P2_2.TabIndex = 1044
        Me.CB_A_P2_2.UseVisualStyleBackColor = True
        '
        'CB_A_P3_2
        '
        Me.CB_A_P3_2.AutoSize = True
        Me.CB_A_P3_2.Location = New System.Drawing.Point(133, 4)
        Me.CB_A_P3_2.Name = "CB_A_P3_2"
        Me.CB_A_P3_2.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_P3_2.TabIndex = 1045
        Me.CB_A_P3_2.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT2_1
        '
        Me.CB_A_INDGT2_1.AutoSize = True
        Me.CB_A_INDGT2_1.Location = New System.Drawing.Point(170, 4)
        Me.CB_A_INDGT2_1.Name = "CB_A_INDGT2_1"
        Me.CB_A_INDGT2_1.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT2_1.TabIndex = 1046
        Me.CB_A_INDGT2_1.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT2_2
        '
        Me.CB_A_INDGT2_2.AutoSize = True
        Me.CB_A_INDGT2_2.Location = New System.Drawing.Point(188, 4)
        Me.CB_A_INDGT2_2.Name = "CB_A_INDGT2_2"
        Me.CB_A_INDGT2_2.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT2_2.TabIndex = 1047
        Me.CB_A_INDGT2_2.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT2_3
        '
        Me.CB_A_INDGT2_3.AutoSize = True
        Me.CB_A_INDGT2_3.Location = New System.Drawing.Point(206, 4)
        Me.CB_A_INDGT2_3.Name = "CB_A_INDGT2_3"
        Me.CB_A_INDGT2_3.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT2_3.TabIndex = 1048
        Me.CB_A_INDGT2_3.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT2_4
        '
        Me.CB_A_INDGT2_4.AutoSize = True
        Me.CB_A_INDGT2_4.Location = New System.Drawing.Point(224, 4)
        Me.CB_A_INDGT2_4.Name = "CB_A_INDGT2_4"
        Me.CB_A_INDGT2_4.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT2_4.TabIndex = 1049
        Me.CB_A_INDGT2_4.UseVisualStyleBackColor = True
        Me.CB_A_INDGT2_4.Visible = False
        '
        'CB_A_INDGT2_5
        '
        Me.CB_A_INDGT2_5.AutoSize = True
        Me.CB_A_INDGT2_5.Location = New System.Drawing.Point(242, 4)
        Me.CB_A_INDGT2_5.Name = "CB_A_INDGT2_5"
        Me.CB_A_INDGT2_5.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT2_5.TabIndex = 1050
        Me.CB_A_INDGT2_5.UseVisualStyleBackColor = True
        '
        'CB_A_S2_1
        '
        Me.CB_A_S2_1.AutoSize = True
        Me.CB_A_S2_1.Location = New System.Drawing.Point(298, 4)
        Me.CB_A_S2_1.Name = "CB_A_S2_1"
        Me.CB_A_S2_1.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_S2_1.TabIndex = 1051
        Me.CB_A_S2_1.UseVisualStyleBackColor = True
        '
        'CB_A_S2_2
        '
        Me.CB_A_S2_2.AutoSize = True
        Me.CB_A_S2_2.Location = New System.Drawing.Point(375, 4)
        Me.CB_A_S2_2.Name = "CB_A_S2_2"
        Me.CB_A_S2_2.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_S2_2.TabIndex = 1052
        Me.CB_A_S2_2.UseVisualStyleBackColor = True
        '
        'CB_A_S2_3
        '
        Me.CB_A_S2_3.AutoSize = True
        Me.CB_A_S2_3.Location = New System.Drawing.Point(452, 4)
        Me.CB_A_S2_3.Name = "CB_A_S2_3"
        Me.CB_A_S2_3.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_S2_3.TabIndex = 1053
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
        Me.PA3.Location = New System.Drawing.Point(535, 137)
        Me.PA3.Name = "PA3"
        Me.PA3.Size = New System.Drawing.Size(470, 22)
        Me.PA3.TabIndex = 1054
        '
        'CB_RIC_3
        '
        Me.CB_RIC_3.AutoSize = True
        Me.CB_RIC_3.Location = New System.Drawing.Point(30, 4)
        Me.CB_RIC_3.Name = "CB_RIC_3"
        Me.CB_RIC_3.Size = New System.Drawing.Size(15, 14)
        Me.CB_RIC_3.TabIndex = 1055
        Me.CB_RIC_3.UseVisualStyleBackColor = True
        '
        'CB_A_S3_2
        '
        Me.CB_A_S3_2.AutoSize = True
        Me.CB_A_S3_2.Location = New System.Drawing.Point(375, 4)
        Me.CB_A_S3_2.Name = "CB_A_S3_2"
        Me.CB_A_S3_2.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_S3_2.TabIndex = 1056
        Me.CB_A_S3_2.UseVisualStyleBackColor = True
        '
        'CB_A_S3_1
        '
        Me.CB_A_S3_1.AutoSize = True
        Me.CB_A_S3_1.Location = New System.Drawing.Point(298, 4)
        Me.CB_A_S3_1.Name = "CB_A_S3_1"
        Me.CB_A_S3_1.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_S3_1.TabIndex = 1057
        Me.CB_A_S3_1.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT3_5
        '
        Me.CB_A_INDGT3_5.AutoSize = True
        Me.CB_A_INDGT3_5.Location = New System.Drawing.Point(242, 4)
        Me.CB_A_INDGT3_5.Name = "CB_A_INDGT3_5"
        Me.CB_A_INDGT3_5.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT3_5.TabIndex = 1058
        Me.CB_A_INDGT3_5.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT3_4
        '
        Me.CB_A_INDGT3_4.AutoSize = True
        Me.CB_A_INDGT3_4.Location = New System.Drawing.Point(224, 4)
        Me.CB_A_INDGT3_4.Name = "CB_A_INDGT3_4"
        Me.CB_A_INDGT3_4.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT3_4.TabIndex = 1059
        Me.CB_A_INDGT3_4.UseVisualStyleBackColor = True
        '
        'CB_A_P1_3
        '
        Me.CB_A_P1_3.AutoSize = True
        Me.CB_A_P1_3.Location = New System.Drawing.Point(97, 4)
        Me.CB_A_P1_3.Name = "CB_A_P1_3"
        Me.CB_A_P1_3.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_P1_3.TabIndex = 1060
        Me.CB_A_P1_3.UseVisualStyleBackColor = True
        '
        'CB_A_S3_3
        '
        Me.CB_A_S3_3.AutoSize = True
        Me.CB_A_S3_3.Location = New System.Drawing.Point(452, 4)
        Me.CB_A_S3_3.Name = "CB_A_S3_3"
        Me.CB_A_S3_3.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_S3_3.TabIndex = 1061
        Me.CB_A_S3_3.UseVisualStyleBackColor = True
        '
        'CB_A_P2_3
        '
        Me.CB_A_P2_3.AutoSize = True
        Me.CB_A_P2_3.Location = New System.Drawing.Point(115, 4)
        Me.CB_A_P2_3.Name = "CB_A_P2_3"
        Me.CB_A_P2_3.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_P2_3.TabIndex = 1062
        Me.CB_A_P2_3.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT3_3
        '
        Me.CB_A_INDGT3_3.AutoSize = True
        Me.CB_A_INDGT3_3.Location = New System.Drawing.Point(206, 4)
        Me.CB_A_INDGT3_3.Name = "CB_A_INDGT3_3"
        Me.CB_A_INDGT3_3.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT3_3.TabIndex = 1063
        Me.CB_A_INDGT3_3.UseVisualStyleBackColor = True
        '
        'CB_A_P3_3
        '
        Me.CB_A_P3_3.AutoSize = True
        Me.CB_A_P3_3.Location = New System.Drawing.Point(133, 4)
        Me.CB_A_P3_3.Name = "CB_A_P3_3"
        Me.CB_A_P3_3.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_P3_3.TabIndex = 1064
        Me.CB_A_P3_3.UseVisualStyleBackColor = True
        '
        'CB_A_INDGT3_2
        '
        Me.CB_A_INDGT3_2.AutoSize = True
        Me.CB_A_INDGT3_2.Location = New System.Drawing.Point(188, 4)
        Me.CB_A_INDGT3_2.Name = "CB_A_INDGT3_2"
        Me.CB_A_INDGT3_2.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT3_2.TabIndex = 1065
        Me.CB_A_INDGT3_2.UseVisualStyleBackColor = True
        Me.CB_A_INDGT3_2.Visible = False
        '
        'CB_A_INDGT3_1
        '
        Me.CB_A_INDGT3_1.AutoSize = True
        Me.CB_A_INDGT3_1.Location = New System.Drawing.Point(170, 4)
        Me.CB_A_INDGT3_1.Name = "CB_A_INDGT3_1"
        Me.CB_A_INDGT3_1.Size = New System.Drawing.Size(15, 14)
        Me.CB_A_INDGT3_1.TabIndex = 1066
        Me.CB_A_INDGT3_1.UseVisualStyleBackColor = True
    End Sub

End Class
