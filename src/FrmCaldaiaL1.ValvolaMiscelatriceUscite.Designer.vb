Partial Class FrmCaldaiaL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form.
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Label8
        '
        Me.Label8.Size = New System.Drawing.Size(256, 11)
        Me.Label8.TabIndex = 366
        Me.Label8.Tag = "99"
        Me.Label8.Text = "TEMPO INVERSIONE CASCATA (ore)"
        '
        'Label7
        '
        Me.Label7.AutoEllipsis = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 36)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(256, 11)
        Me.Label7.TabIndex = 365
        Me.Label7.Tag = "98"
        Me.Label7.Text = "DIFFERENZ. MAX CALDAIE/COLLETTORE (K)"
        '
        'NUD2
        '
        Me.NUD2.BackColor = System.Drawing.Color.White
        Me.NUD2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD2.ForeColor = System.Drawing.Color.Black
        Me.NUD2.Location = New System.Drawing.Point(265, 13)
        Me.NUD2.Name = "NUD2"
        Me.NUD2.Size = New System.Drawing.Size(65, 18)
        Me.NUD2.TabIndex = 378
        Me.NUD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD2.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'NUD3
        '
        Me.NUD3.BackColor = System.Drawing.Color.White
        Me.NUD3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD3.ForeColor = System.Drawing.Color.Black
        Me.NUD3.Location = New System.Drawing.Point(265, 70)
        Me.NUD3.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.NUD3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD3.Name = "NUD3"
        Me.NUD3.Size = New System.Drawing.Size(65, 18)
        Me.NUD3.TabIndex = 380
        Me.NUD3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD3.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'DUD4
        '
        Me.DUD4.BackColor = System.Drawing.Color.White
        Me.DUD4.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD4.Items.Add("30")
        Me.DUD4.Items.Add("29")
        Me.DUD4.Items.Add("28")
        Me.DUD4.Items.Add("27")
        Me.DUD4.Items.Add("26")
        Me.DUD4.Items.Add("25")
        Me.DUD4.Items.Add("24")
        Me.DUD4.Items.Add("23")
        Me.DUD4.Items.Add("22")
        Me.DUD4.Items.Add("21")
        Me.DUD4.Items.Add("20")
        Me.DUD4.Items.Add("19")
        Me.DUD4.Items.Add("18")
        Me.DUD4.Items.Add("17")
        Me.DUD4.Items.Add("16")
        Me.DUD4.Items.Add("15")
        Me.DUD4.Items.Add("14")
        Me.DUD4.Items.Add("13")
        Me.DUD4.Items.Add("12")
        Me.DUD4.Items.Add("11")
        Me.DUD4.Items.Add("10")
        Me.DUD4.Items.Add("9")
        Me.DUD4.Items.Add("8")
        Me.DUD4.Items.Add("7")
        Me.DUD4.Items.Add("6")
        Me.DUD4.Items.Add("5")
        Me.DUD4.Items.Add("4")
        Me.DUD4.Items.Add("3")
        Me.DUD4.Items.Add("2")
        Me.DUD4.Items.Add("1")
        Me.DUD4.Items.Add("0")
        Me.DUD4.Items.Add("OFF")
        Me.DUD4.Location = New System.Drawing.Point(265, 32)
        Me.DUD4.Name = "DUD4"
        Me.DUD4.ReadOnly = True
        Me.DUD4.Size = New System.Drawing.Size(65, 18)
        Me.DUD4.TabIndex = 446
        Me.DUD4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DUD5
        '
        Me.DUD5.BackColor = System.Drawing.Color.White
        Me.DUD5.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD5.Items.Add("120")
        Me.DUD5.Items.Add("119")
        Me.DUD5.Items.Add("118")
        Me.DUD5.Items.Add("117")
        Me.DUD5.Items.Add("116")
        Me.DUD5.Items.Add("115")
        Me.DUD5.Items.Add("114")
        Me.DUD5.Items.Add("113")
        Me.DUD5.Items.Add("112")
        Me.DUD5.Items.Add("111")
        Me.DUD5.Items.Add("110")
        Me.DUD5.Items.Add("109")
        Me.DUD5.Items.Add("108")
        Me.DUD5.Items.Add("107")
        Me.DUD5.Items.Add("106")
        Me.DUD5.Items.Add("105")
        Me.DUD5.Items.Add("104")
        Me.DUD5.Items.Add("103")
        Me.DUD5.Items.Add("102")
        Me.DUD5.Items.Add("101")
        Me.DUD5.Items.Add("100")
        Me.DUD5.Items.Add("99")
        Me.DUD5.Items.Add("98")
        Me.DUD5.Items.Add("97")
        Me.DUD5.Items.Add("96")
        Me.DUD5.Items.Add("95")
        Me.DUD5.Items.Add("94")
        Me.DUD5.Items.Add("93")
        Me.DUD5.Items.Add("92")
        Me.DUD5.Items.Add("91")
        Me.DUD5.Items.Add("90")
        Me.DUD5.Items.Add("89")
        Me.DUD5.Items.Add("88")
        Me.DUD5.Items.Add("87")
        Me.DUD5.Items.Add("86")
        Me.DUD5.Items.Add("85")
        Me.DUD5.Items.Add("84")
        Me.DUD5.Items.Add("83")
        Me.DUD5.Items.Add("82")
        Me.DUD5.Items.Add("81")
        Me.DUD5.Items.Add("80")
        Me.DUD5.Items.Add("79")
        Me.DUD5.Items.Add("78")
        Me.DUD5.Items.Add("77")
        Me.DUD5.Items.Add("76")
        Me.DUD5.Items.Add("75")
        Me.DUD5.Items.Add("74")
        Me.DUD5.Items.Add("73")
        Me.DUD5.Items.Add("72")
        Me.DUD5.Items.Add("71")
        Me.DUD5.Items.Add("70")
        Me.DUD5.Items.Add("69")
        Me.DUD5.Items.Add("68")
        Me.DUD5.Items.Add("67")
        Me.DUD5.Items.Add("66")
        Me.DUD5.Items.Add("65")
        Me.DUD5.Items.Add("64")
        Me.DUD5.Items.Add("63")
        Me.DUD5.Items.Add("62")
        Me.DUD5.Items.Add("61")
        Me.DUD5.Items.Add("60")
        Me.DUD5.Items.Add("59")
        Me.DUD5.Items.Add("58")
        Me.DUD5.Items.Add("57")
        Me.DUD5.Items.Add("56")
        Me.DUD5.Items.Add("55")
        Me.DUD5.Items.Add("54")
        Me.DUD5.Items.Add("53")
        Me.DUD5.Items.Add("52")
        Me.DUD5.Items.Add("51")
        Me.DUD5.Items.Add("50")
        Me.DUD5.Items.Add("49")
        Me.DUD5.Items.Add("48")
        Me.DUD5.Items.Add("47")
        Me.DUD5.Items.Add("46")
        Me.DUD5.Items.Add("45")
        Me.DUD5.Items.Add("44")
        Me.DUD5.Items.Add("43")
        Me.DUD5.Items.Add("42")
        Me.DUD5.Items.Add("41")
        Me.DUD5.Items.Add("40")
        Me.DUD5.Items.Add("39")
        Me.DUD5.Items.Add("38")
        Me.DUD5.Items.Add("37")
        Me.DUD5.Items.Add("36")
        Me.DUD5.Items.Add("35")
        Me.DUD5.Items.Add("34")
        Me.DUD5.Items.Add("33")
        Me.DUD5.Items.Add("32")
        Me.DUD5.Items.Add("31")
        Me.DUD5.Items.Add("30")
        Me.DUD5.Items.Add("29")
        Me.DUD5.Items.Add("28")
        Me.DUD5.Items.Add("27")
        Me.DUD5.Items.Add("26")
        Me.DUD5.Items.Add("25")
        Me.DUD5.Items.Add("24")
        Me.DUD5.Items.Add("23")
        Me.DUD5.Items.Add("22")
        Me.DUD5.Items.Add("21")
        Me.DUD5.Items.Add("20")
        Me.DUD5.Items.Add("19")
        Me.DUD5.Items.Add("18")
        Me.DUD5.Items.Add("17")
        Me.DUD5.Items.Add("16")
        Me.DUD5.Items.Add("15")
        Me.DUD5.Items.Add("14")
        Me.DUD5.Items.Add("13")
        Me.DUD5.Items.Add("12")
        Me.DUD5.Items.Add("11")
        Me.DUD5.Items.Add("10")
        Me.DUD5.Items.Add("9")
        Me.DUD5.Items.Add("8")
        Me.DUD5.Items.Add("7")
        Me.DUD5.Items.Add("6")
        Me.DUD5.Items.Add("5")
        Me.DUD5.Items.Add("4")
        Me.DUD5.Items.Add("3")
        Me.DUD5.Items.Add("2")
        Me.DUD5.Items.Add("1")
        Me.DUD5.Items.Add("0")
        Me.DUD5.Items.Add("OFF")
        Me.DUD5.Location = New System.Drawing.Point(265, 51)
        Me.DUD5.Name = "DUD5"
        Me.DUD5.ReadOnly = True
        Me.DUD5.Size = New System.Drawing.Size(65, 18)
        Me.DUD5.TabIndex = 447
        Me.DUD5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.DUD23)
        Me.GroupBox7.Controls.Add(Me.DUD20)
        Me.GroupBox7.Controls.Add(Me.NUD9)
        Me.GroupBox7.Controls.Add(Me.Label210)
        Me.GroupBox7.Controls.Add(Me.NUD7)
        Me.GroupBox7.Controls.Add(Me.Label189)
        Me.GroupBox7.Controls.Add(Me.Label187)
        Me.GroupBox7.Controls.Add(Me.DUD17)
        Me.GroupBox7.Controls.Add(Me.Label49)
        Me.GroupBox7.Controls.Add(Me.DUD19)
        Me.GroupBox7.Controls.Add(Me.Label48)
        Me.GroupBox7.Controls.Add(Me.Label190)
        Me.GroupBox7.Controls.Add(Me.DUD22)
        Me.GroupBox7.Controls.Add(Me.DUD21)
        Me.GroupBox7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(671, 188)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(477, 100)
        Me.GroupBox7.TabIndex = 461
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Tag = "118"
        Me.GroupBox7.Text = "CONFIGURAZIONE USCITE"
        '
        'DUD23
        '
        Me.DUD23.BackColor = System.Drawing.Color.White
        Me.DUD23.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD23.Items.Add("OFF")
        Me.DUD23.Items.Add("ON")
        Me.DUD23.Location = New System.Drawing.Point(425, 41)
        Me.DUD23.Name = "DUD23"
        Me.DUD23.ReadOnly = True
        Me.DUD23.Size = New System.Drawing.Size(43, 18)
        Me.DUD23.TabIndex = 467
        Me.DUD23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DUD20
        '
        Me.DUD20.BackColor = System.Drawing.Color.White
        Me.DUD20.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD20.Items.Add("OFF")
        Me.DUD20.Items.Add("ON")
        Me.DUD20.Location = New System.Drawing.Point(425, 22)
        Me.DUD20.Name = "DUD20"
        Me.DUD20.ReadOnly = True
        Me.DUD20.Size = New System.Drawing.Size(43, 18)
        Me.DUD20.TabIndex = 466
        Me.DUD20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUD9
        '
        Me.NUD9.BackColor = System.Drawing.Color.White
        Me.NUD9.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD9.ForeColor = System.Drawing.Color.Black
        Me.NUD9.Location = New System.Drawing.Point(284, 77)
        Me.NUD9.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.NUD9.Name = "NUD9"
        Me.NUD9.Size = New System.Drawing.Size(55, 18)
        Me.NUD9.TabIndex = 463
        Me.NUD9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD9.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Label210
        '
        Me.Label210.AutoEllipsis = True
        Me.Label210.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.Location = New System.Drawing.Point(10, 81)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(271, 11)
        Me.Label210.TabIndex = 462
        Me.Label210.Tag = "123"
        Me.Label210.Text = "LIMITE SCARICO TEMP. PUFFER SOLARE  (°C)"
        '
        'NUD7
        '
        Me.NUD7.BackColor = System.Drawing.Color.White
        Me.NUD7.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD7.ForeColor = System.Drawing.Color.Black
        Me.NUD7.Location = New System.Drawing.Point(284, 58)
        Me.NUD7.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.NUD7.Name = "NUD7"
        Me.NUD7.Size = New System.Drawing.Size(55, 18)
        Me.NUD7.TabIndex = 461
        Me.NUD7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD7.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label189
        '
        Me.Label189.AutoEllipsis = True
        Me.Label189.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.Location = New System.Drawing.Point(10, 62)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(271, 11)
        Me.Label189.TabIndex = 460
        Me.Label189.Tag = "122"
        Me.Label189.Text = "DIFFERENZIALE POMPA SOLARE (K)"
        '
        'Label187
        '
        Me.Label187.AutoEllipsis = True
        Me.Label187.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.Location = New System.Drawing.Point(10, 24)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(46, 11)
        Me.Label187.TabIndex = 444
        Me.Label187.Tag = "119"
        Me.Label187.Text = "OUT R1"
        '
        'DUD17
        '
        Me.DUD17.BackColor = System.Drawing.Color.White
        Me.DUD17.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD17.Items.Add("OFF")
        Me.DUD17.Items.Add("POMPA CALDAIA")
        Me.DUD17.Items.Add("POMPA IMPIANTO")
        Me.DUD17.Items.Add("POMPA CASCATA")
        Me.DUD17.Items.Add("POMPA SOLARE")
        Me.DUD17.Items.Add("PER ALLARME")
        Me.DUD17.Items.Add("POMPA ANTICOND.")
        Me.DUD17.Location = New System.Drawing.Point(60, 20)
        Me.DUD17.Name = "DUD17"
        Me.DUD17.ReadOnly = True
        Me.DUD17.Size = New System.Drawing.Size(124, 18)
        Me.DUD17.TabIndex = 446
        Me.DUD17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label49
        '
        Me.Label49.AutoEllipsis = True
        Me.Label49.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(348, 43)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(74, 11)
        Me.Label49.TabIndex = 457
        Me.Label49.Tag = "121"
        Me.Label49.Text = "ANTIBLOCC."
        '
        'DUD19
        '
        Me.DUD19.BackColor = System.Drawing.Color.White
        Me.DUD19.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD19.Items.Add("PUNTO FISSO 1")
        Me.DUD19.Items.Add("PUNTO FISSO 2")
        Me.DUD19.Items.Add("PROGRAMMA ORARIO 1")
        Me.DUD19.Items.Add("PROGRAMMA ORARIO 2")
        Me.DUD19.Items.Add("PROGRAMMA ORARIO 3")
        Me.DUD19.Items.Add("CLIMATICO CALDAIA")
        Me.DUD19.Items.Add("CLIMATICO VALV. MIX")
        Me.DUD19.Location = New System.Drawing.Point(186, 20)
        Me.DUD19.Name = "DUD19"
        Me.DUD19.ReadOnly = True
        Me.DUD19.Size = New System.Drawing.Size(153, 18)
        Me.DUD19.TabIndex = 448
        Me.DUD19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.AutoEllipsis = True
        Me.Label48.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(348, 24)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(74, 11)
        Me.Label48.TabIndex = 455
        Me.Label48.Tag = "121"
        Me.Label48.Text = "ANTIBLOCC."
        '
        'Label190
        '
        Me.Label190.AutoEllipsis = True
        Me.Label190.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.Location = New System.Drawing.Point(10, 43)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(46, 11)
        Me.Label190.TabIndex = 450
        Me.Label190.Tag = "120"
        Me.Label190.Text = "OUT R2"
        '
        'DUD22
        '
        Me.DUD22.BackColor = System.Drawing.Color.White
        Me.DUD22.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD22.Items.Add("PUNTO FISSO 1")
        Me.DUD22.Items.Add("PUNTO FISSO 2")
        Me.DUD22.Items.Add("PROGRAMMA ORARIO 1")
        Me.DUD22.Items.Add("PROGRAMMA ORARIO 2")
        Me.DUD22.Items.Add("PROGRAMMA ORARIO 3")
        Me.DUD22.Items.Add("CLIMATICO CALDAIA")
        Me.DUD22.Items.Add("CLIMATICO VALV. MIX")
        Me.DUD22.Location = New System.Drawing.Point(186, 39)
        Me.DUD22.Name = "DUD22"
        Me.DUD22.ReadOnly = True
        Me.DUD22.Size = New System.Drawing.Size(153, 18)
        Me.DUD22.TabIndex = 454
        Me.DUD22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DUD21
        '
        Me.DUD21.BackColor = System.Drawing.Color.White
        Me.DUD21.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD21.Items.Add("OFF")
        Me.DUD21.Items.Add("POMPA BOLLITORE")
        Me.DUD21.Items.Add("POMPA IMPIANTO")
        Me.DUD21.Items.Add("POMPA CASCATA")
        Me.DUD21.Items.Add("POMPA SOLARE")
        Me.DUD21.Items.Add("PER ALLARME")
        Me.DUD21.Items.Add("POMPA ANTICOND.")
        Me.DUD21.Location = New System.Drawing.Point(60, 39)
        Me.DUD21.Name = "DUD21"
        Me.DUD21.ReadOnly = True
        Me.DUD21.Size = New System.Drawing.Size(124, 18)
        Me.DUD21.TabIndex = 452
        Me.DUD21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.NUD56)
        Me.GroupBox13.Controls.Add(Me.NUD55)
        Me.GroupBox13.Controls.Add(Me.NUD36)
        Me.GroupBox13.Controls.Add(Me.DUD61)
        Me.GroupBox13.Controls.Add(Me.Label98)
        Me.GroupBox13.Controls.Add(Me.DUD_CDVM)
        Me.GroupBox13.Controls.Add(Me.DUD_P6)
        Me.GroupBox13.Controls.Add(Me.NUD58)
        Me.GroupBox13.Controls.Add(Me.Label211)
        Me.GroupBox13.Controls.Add(Me.Label55)
        Me.GroupBox13.Controls.Add(Me.NUD42)
        Me.GroupBox13.Controls.Add(Me.Label106)
        Me.GroupBox13.Controls.Add(Me.Label209)
        Me.GroupBox13.Controls.Add(Me.Label208)
        Me.GroupBox13.Controls.Add(Me.Label207)
        Me.GroupBox13.Controls.Add(Me.Label19)
        Me.GroupBox13.Controls.Add(Me.DUD2)
        Me.GroupBox13.Controls.Add(Me.Label197)
        Me.GroupBox13.Controls.Add(Me.Label196)
        Me.GroupBox13.Controls.Add(Me.NUD60)
        Me.GroupBox13.Controls.Add(Me.NUD59)
        Me.GroupBox13.Controls.Add(Me.Label193)
        Me.GroupBox13.Controls.Add(Me.NUD33)
        Me.GroupBox13.Controls.Add(Me.Label54)
        Me.GroupBox13.Controls.Add(Me.NUD57)
        Me.GroupBox13.Controls.Add(Me.Label192)
        Me.GroupBox13.Controls.Add(Me.DUD1)
        Me.GroupBox13.Controls.Add(Me.Label52)
        Me.GroupBox13.Controls.Add(Me.Label100)
        Me.GroupBox13.Controls.Add(Me.NUD35)
        Me.GroupBox13.Controls.Add(Me.DUD24)
        Me.GroupBox13.Controls.Add(Me.Label101)
        Me.GroupBox13.Controls.Add(Me.Label99)
        Me.GroupBox13.Controls.Add(Me.Label56)
        Me.GroupBox13.Controls.Add(Me.NUD37)
        Me.GroupBox13.Controls.Add(Me.Label107)
        Me.GroupBox13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(670, 290)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(477, 261)
        Me.GroupBox13.TabIndex = 449
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Tag = "125"
        Me.GroupBox13.Text = "VALVOLA MISCELATRICE"
        '
        'NUD56
        '
        Me.NUD56.BackColor = System.Drawing.Color.White
        Me.NUD56.DecimalPlaces = 1
        Me.NUD56.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD56.ForeColor = System.Drawing.Color.Black
        Me.NUD56.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD56.Location = New System.Drawing.Point(327, 142)
        Me.NUD56.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NUD56.Name = "NUD56"
        Me.NUD56.Size = New System.Drawing.Size(67, 18)
        Me.NUD56.TabIndex = 486
        Me.NUD56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD56.Value = New Decimal(New Integer() {25, 0, 0, 65536})
        '
        'NUD55
        '
        Me.NUD55.BackColor = System.Drawing.Color.White
        Me.NUD55.DecimalPlaces = 1
        Me.NUD55.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD55.ForeColor = System.Drawing.Color.Black
        Me.NUD55.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD55.Location = New System.Drawing.Point(252, 142)
        Me.NUD55.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NUD55.Name = "NUD55"
        Me.NUD55.Size = New System.Drawing.Size(67, 18)
        Me.NUD55.TabIndex = 485
        Me.NUD55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD55.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NUD36
        '
        Me.NUD36.BackColor = System.Drawing.Color.White
        Me.NUD36.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD36.ForeColor = System.Drawing.Color.Black
        Me.NUD36.Location = New System.Drawing.Point(325, 71)
        Me.NUD36.Name = "NUD36"
        Me.NUD36.Size = New System.Drawing.Size(66, 18)
        Me.NUD36.TabIndex = 484
        Me.NUD36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DUD61
        '
        Me.DUD61.BackColor = System.Drawing.Color.White
        Me.DUD61.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD61.Items.Add("30")
        Me.DUD61.Items.Add("29")
        Me.DUD61.Items.Add("28")
        Me.DUD61.Items.Add("27")
        Me.DUD61.Items.Add("26")
        Me.DUD61.Items.Add("25")
        Me.DUD61.Items.Add("24")
        Me.DUD61.Items.Add("23")
        Me.DUD61.Items.Add("22")
        Me.DUD61.Items.Add("21")
        Me.DUD61.Items.Add("20")
        Me.DUD61.Items.Add("19")
        Me.DUD61.Items.Add("18")
        Me.DUD61.Items.Add("17")
        Me.DUD61.Items.Add("16")
        Me.DUD61.Items.Add("15")
        Me.DUD61.Items.Add("14")
        Me.DUD61.Items.Add("13")
        Me.DUD61.Items.Add("12")
        Me.DUD61.Items.Add("11")
        Me.DUD61.Items.Add("10")
        Me.DUD61.Items.Add("9")
        Me.DUD61.Items.Add("8")
        Me.DUD61.Items.Add("7")
        Me.DUD61.Items.Add("6")
        Me.DUD61.Items.Add("5")
        Me.DUD61.Items.Add("4")
        Me.DUD61.Items.Add("3")
        Me.DUD61.Items.Add("2")
        Me.DUD61.Items.Add("1")
        Me.DUD61.Items.Add("0")
        Me.DUD61.Items.Add("OFF")
        Me.DUD61.Location = New System.Drawing.Point(252, 237)
        Me.DUD61.Name = "DUD61"
        Me.DUD61.ReadOnly = True
        Me.DUD61.Size = New System.Drawing.Size(67, 18)
        Me.DUD61.TabIndex = 483
        Me.DUD61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label98
        '
        Me.Label98.AutoEllipsis = True
        Me.Label98.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(8, 43)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(234, 11)
        Me.Label98.TabIndex = 482
        Me.Label98.Tag = "37"
        Me.Label98.Text = "CONSENSI"
        '
        'DUD_CDVM
        '
        Me.DUD_CDVM.BackColor = System.Drawing.Color.White
        Me.DUD_CDVM.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_CDVM.Items.Add("OFF")
        Me.DUD_CDVM.Items.Add("NTC")
        Me.DUD_CDVM.Items.Add("PT2")
        Me.DUD_CDVM.Items.Add("PT3")
        Me.DUD_CDVM.Items.Add("0-10V")
        Me.DUD_CDVM.Location = New System.Drawing.Point(253, 39)
        Me.DUD_CDVM.Name = "DUD_CDVM"
        Me.DUD_CDVM.ReadOnly = True
        Me.DUD_CDVM.Size = New System.Drawing.Size(66, 18)
        Me.DUD_CDVM.TabIndex = 481
        Me.DUD_CDVM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DUD_P6
        '
        Me.DUD_P6.BackColor = System.Drawing.Color.White
        Me.DUD_P6.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_P6.Items.Add("OFF")
        Me.DUD_P6.Items.Add("1")
        Me.DUD_P6.Items.Add("2")
        Me.DUD_P6.Items.Add("3")
        Me.DUD_P6.Location = New System.Drawing.Point(325, 39)
        Me.DUD_P6.Name = "DUD_P6"
        Me.DUD_P6.ReadOnly = True
        Me.DUD_P6.Size = New System.Drawing.Size(68, 18)
        Me.DUD_P6.TabIndex = 479
        Me.DUD_P6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUD58
        '
        Me.NUD58.BackColor = System.Drawing.Color.White
        Me.NUD58.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD58.ForeColor = System.Drawing.Color.Black
        Me.NUD58.Location = New System.Drawing.Point(252, 161)
        Me.NUD58.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.NUD58.Name = "NUD58"
        Me.NUD58.Size = New System.Drawing.Size(67, 18)
        Me.NUD58.TabIndex = 478
        Me.NUD58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD58.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Label211
        '
        Me.Label211.AutoEllipsis = True
        Me.Label211.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.Location = New System.Drawing.Point(253, 29)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(62, 11)
        Me.Label211.TabIndex = 464
        Me.Label211.Tag = "124"
        Me.Label211.Text = "DIGITALE"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label211.UseCompatibleTextRendering = True
        '
        'Label55
        '
        Me.Label55.AutoEllipsis = True
        Me.Label55.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(8, 165)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(234, 11)
        Me.Label55.TabIndex = 477
        Me.Label55.Tag = "131"
        Me.Label55.Text = "TEMP. MAX SET POINT (°C)"
        '
        'NUD42
        '
        Me.NUD42.BackColor = System.Drawing.Color.White
        Me.NUD42.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD42.ForeColor = System.Drawing.Color.Black
        Me.NUD42.Location = New System.Drawing.Point(252, 180)
        Me.NUD42.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.NUD42.Name = "NUD42"
        Me.NUD42.Size = New System.Drawing.Size(67, 18)
        Me.NUD42.TabIndex = 476
        Me.NUD42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label106
        '
        Me.Label106.AutoEllipsis = True
        Me.Label106.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(8, 184)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(234, 11)
        Me.Label106.TabIndex = 475
        Me.Label106.Tag = "132"
        Me.Label106.Text = "TEMP. MIN SET POINT (°C)"
        '
        'Label209
        '
        Me.Label209.AutoEllipsis = True
        Me.Label209.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.ForeColor = System.Drawing.Color.Black
        Me.Label209.Location = New System.Drawing.Point(399, 132)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(59, 9)
        Me.Label209.TabIndex = 474
        Me.Label209.Tag = "140"
        Me.Label209.Text = "FATT. DERIV."
        Me.Label209.UseCompatibleTextRendering = True
        '
        'Label208
        '
        Me.Label208.AutoEllipsis = True
        Me.Label208.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.ForeColor = System.Drawing.Color.Black
        Me.Label208.Location = New System.Drawing.Point(327, 132)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(68, 11)
        Me.Label208.TabIndex = 473
        Me.Label208.Tag = "139"
        Me.Label208.Text = "FATT. INT."
        Me.Label208.UseCompatibleTextRendering = True
        '
        'Label207
        '
        Me.Label207.AutoEllipsis = True
        Me.Label207.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.ForeColor = System.Drawing.Color.Black
        Me.Label207.Location = New System.Drawing.Point(252, 132)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(68, 11)
        Me.Label207.TabIndex = 472
        Me.Label207.Tag = "138"
        Me.Label207.Text = "FATT. PROP."
        Me.Label207.UseCompatibleTextRendering = True
        '
        'Label19
        '
        Me.Label19.AutoEllipsis = True
        Me.Label19.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(8, 74)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(115, 11)
        Me.Label19.TabIndex = 471
        Me.Label19.Tag = "127"
        Me.Label19.Text = "TIPO FUNZION."
        '
        'DUD2
        '
        Me.DUD2.BackColor = System.Drawing.Color.White
        Me.DUD2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD2.Items.Add("P.TO FISSO")
        Me.DUD2.Items.Add("CLIMATICO")
        Me.DUD2.Items.Add("P.TO FISSO STAG.")
        Me.DUD2.Location = New System.Drawing.Point(126, 71)
        Me.DUD2.Name = "DUD2"
        Me.DUD2.ReadOnly = True
        Me.DUD2.Size = New System.Drawing.Size(119, 18)
        Me.DUD2.TabIndex = 470
        Me.DUD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label197
        '
        Me.Label197.AutoEllipsis = True
        Me.Label197.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.Location = New System.Drawing.Point(8, 241)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(234, 11)
        Me.Label197.TabIndex = 468
        Me.Label197.Tag = "135"
        Me.Label197.Text = "DIFFERENZ. CALDAIA/MIX (K)"
        '
        'Label196
        '
        Me.Label196.AutoEllipsis = True
        Me.Label196.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.Location = New System.Drawing.Point(8, 222)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(234, 11)
        Me.Label196.TabIndex = 467
        Me.Label196.Tag = "134"
        Me.Label196.Text = "IMPULSO MINIMO 3 pt (sec)"
        '
        'NUD60
        '
        Me.NUD60.BackColor = System.Drawing.Color.White
        Me.NUD60.DecimalPlaces = 1
        Me.NUD60.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD60.ForeColor = System.Drawing.Color.Black
        Me.NUD60.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD60.Location = New System.Drawing.Point(252, 218)
        Me.NUD60.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NUD60.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD60.Name = "NUD60"
        Me.NUD60.Size = New System.Drawing.Size(67, 18)
        Me.NUD60.TabIndex = 466
        Me.NUD60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD60.Value = New Decimal(New Integer() {2, 0, 0, 65536})
        '
        'NUD59
        '
        Me.NUD59.BackColor = System.Drawing.Color.White
        Me.NUD59.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD59.ForeColor = System.Drawing.Color.Black
        Me.NUD59.Location = New System.Drawing.Point(252, 199)
        Me.NUD59.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NUD59.Name = "NUD59"
        Me.NUD59.Size = New System.Drawing.Size(67, 18)
        Me.NUD59.TabIndex = 462
        Me.NUD59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD59.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label193
        '
        Me.Label193.AutoEllipsis = True
        Me.Label193.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.Location = New System.Drawing.Point(8, 203)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(234, 11)
        Me.Label193.TabIndex = 461
        Me.Label193.Tag = "133"
        Me.Label193.Text = "TEMPO APERTURA (sec)"
        '
        'NUD33
        '
        Me.NUD33.BackColor = System.Drawing.Color.White
        Me.NUD33.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD33.ForeColor = System.Drawing.Color.Black
        Me.NUD33.Location = New System.Drawing.Point(252, 109)
        Me.NUD33.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NUD33.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD33.Name = "NUD33"
        Me.NUD33.Size = New System.Drawing.Size(67, 18)
        Me.NUD33.TabIndex = 460
        Me.NUD33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD33.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label54
        '
        Me.Label54.AutoEllipsis = True
        Me.Label54.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(8, 111)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(234, 11)
        Me.Label54.TabIndex = 459
        Me.Label54.Tag = "129"
        Me.Label54.Text = "PERIODO DI CAMPIONAM. (sec)"
        '
        'NUD57
        '
        Me.NUD57.BackColor = System.Drawing.Color.White
        Me.NUD57.DecimalPlaces = 1
        Me.NUD57.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD57.ForeColor = System.Drawing.Color.Black
        Me.NUD57.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD57.Location = New System.Drawing.Point(399, 142)
        Me.NUD57.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NUD57.Name = "NUD57"
        Me.NUD57.Size = New System.Drawing.Size(67, 18)
        Me.NUD57.TabIndex = 458
        Me.NUD57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD57.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label192
        '
        Me.Label192.AutoEllipsis = True
        Me.Label192.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.Location = New System.Drawing.Point(8, 146)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(234, 11)
        Me.Label192.TabIndex = 452
        Me.Label192.Tag = "130"
        Me.Label192.Text = "PID"
        '
        'DUD1
        '
        Me.DUD1.BackColor = System.Drawing.Color.White
        Me.DUD1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD1.Items.Add("OFF")
        Me.DUD1.Items.Add("0-10 V")
        Me.DUD1.Items.Add("3 PUNTI")
        Me.DUD1.Location = New System.Drawing.Point(126, 19)
        Me.DUD1.Name = "DUD1"
        Me.DUD1.ReadOnly = True
        Me.DUD1.Size = New System.Drawing.Size(120, 18)
        Me.DUD1.TabIndex = 446
        Me.DUD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label52
        '
        Me.Label52.AutoEllipsis = True
        Me.Label52.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(8, 22)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(115, 11)
        Me.Label52.TabIndex = 445
        Me.Label52.Tag = "126"
        Me.Label52.Text = "TIPO VALVOLA MIX"
        '
        'Label100
        '
        Me.Label100.AutoEllipsis = True
        Me.Label100.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.Black
        Me.Label100.Location = New System.Drawing.Point(327, 61)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(69, 11)
        Me.Label100.TabIndex = 432
        Me.Label100.Tag = "137"
        Me.Label100.Text = "TEMP. RIDOTTA"
        Me.Label100.UseCompatibleTextRendering = True
        '
        'NUD35
        '
        Me.NUD35.BackColor = System.Drawing.Color.White
        Me.NUD35.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD35.ForeColor = System.Drawing.Color.Black
        Me.NUD35.Location = New System.Drawing.Point(252, 71)
        Me.NUD35.Name = "NUD35"
        Me.NUD35.Size = New System.Drawing.Size(67, 18)
        Me.NUD35.TabIndex = 431
        Me.NUD35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DUD24
        '
        Me.DUD24.BackColor = System.Drawing.Color.White
        Me.DUD24.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD24.Items.Add("NTC")
        Me.DUD24.Items.Add("PT2")
        Me.DUD24.Items.Add("PT3")
        Me.DUD24.Location = New System.Drawing.Point(252, 90)
        Me.DUD24.Name = "DUD24"
        Me.DUD24.ReadOnly = True
        Me.DUD24.Size = New System.Drawing.Size(67, 18)
        Me.DUD24.TabIndex = 443
        Me.DUD24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label101
        '
        Me.Label101.AutoEllipsis = True
        Me.Label101.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Black
        Me.Label101.Location = New System.Drawing.Point(250, 61)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(74, 11)
        Me.Label101.TabIndex = 430
        Me.Label101.Tag = "136"
        Me.Label101.Text = "TEMP. COMFORT"
        Me.Label101.UseCompatibleTextRendering = True
        '
        'Label99
        '
        Me.Label99.AutoEllipsis = True
        Me.Label99.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Black
        Me.Label99.Location = New System.Drawing.Point(324, 29)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(68, 11)
        Me.Label99.TabIndex = 434
        Me.Label99.Tag = "91"
        Me.Label99.Text = "PROG. ORARIO"
        Me.Label99.UseCompatibleTextRendering = True
        '
        'Label56
        '
        Me.Label56.AutoEllipsis = True
        Me.Label56.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(8, 92)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(234, 11)
        Me.Label56.TabIndex = 16
        Me.Label56.Tag = "128"
        Me.Label56.Text = "SONDA VALVOLA MIX"
        '
        'NUD37
        '
        Me.NUD37.BackColor = System.Drawing.Color.White
        Me.NUD37.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD37.ForeColor = System.Drawing.Color.Black
        Me.NUD37.Location = New System.Drawing.Point(399, 71)
        Me.NUD37.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NUD37.Name = "NUD37"
        Me.NUD37.Size = New System.Drawing.Size(67, 18)
        Me.NUD37.TabIndex = 421
        Me.NUD37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label107
        '
        Me.Label107.AutoEllipsis = True
        Me.Label107.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.Black
        Me.Label107.Location = New System.Drawing.Point(399, 61)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(68, 11)
        Me.Label107.TabIndex = 420
        Me.Label107.Tag = "93"
        Me.Label107.Text = "CURVA"
        Me.Label107.UseCompatibleTextRendering = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DUD_Excluse)
        Me.GroupBox1.Controls.Add(Me.Label83)
        Me.GroupBox1.Controls.Add(Me.L_Matricola)
        Me.GroupBox1.Controls.Add(Me.Label245)
        Me.GroupBox1.Controls.Add(Me.L_FW)
        Me.GroupBox1.Controls.Add(Me.L_IB2)
        Me.GroupBox1.Controls.Add(Me.L_IB1)
        Me.GroupBox1.Controls.Add(Me.Label188)
        Me.GroupBox1.Controls.Add(Me.Label50)
        Me.GroupBox1.Controls.Add(Me.DUD_CALD)
        Me.GroupBox1.Controls.Add(Me.DUD_Lingua)
        Me.GroupBox1.Controls.Add(Me.Label212)
        Me.GroupBox1.Controls.Add(Me.Label77)
        Me.GroupBox1.Controls.Add(Me.DUD_SONDAEXT)
        Me.GroupBox1.Controls.Add(Me.TB_LOC)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
    End Sub

End Class
