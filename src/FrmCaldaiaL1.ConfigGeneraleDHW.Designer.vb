Partial Class FrmCaldaiaL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'GroupBox1
        '
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(7, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(309, 178)
        Me.GroupBox1.TabIndex = 383
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = "41"
        Me.GroupBox1.Text = "CONFIGURAZIONE GENERALE"
        '
        'DUD_Excluse
        '
        Me.DUD_Excluse.BackColor = System.Drawing.Color.White
        Me.DUD_Excluse.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_Excluse.Items.Add("OFF")
        Me.DUD_Excluse.Items.Add("ON")
        Me.DUD_Excluse.Location = New System.Drawing.Point(220, 154)
        Me.DUD_Excluse.Name = "DUD_Excluse"
        Me.DUD_Excluse.ReadOnly = True
        Me.DUD_Excluse.Size = New System.Drawing.Size(80, 18)
        Me.DUD_Excluse.TabIndex = 468
        Me.DUD_Excluse.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label83
        '
        Me.Label83.AutoEllipsis = True
        Me.Label83.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(6, 157)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(207, 11)
        Me.Label83.TabIndex = 467
        Me.Label83.Tag = "253"
        Me.Label83.Text = "ESCLUSO SEQUENZA DI CASCATA"
        '
        'L_Matricola
        '
        Me.L_Matricola.BackColor = System.Drawing.Color.Lavender
        Me.L_Matricola.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_Matricola.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Matricola.ForeColor = System.Drawing.Color.Black
        Me.L_Matricola.Location = New System.Drawing.Point(162, 61)
        Me.L_Matricola.Name = "L_Matricola"
        Me.L_Matricola.Size = New System.Drawing.Size(138, 16)
        Me.L_Matricola.TabIndex = 461
        Me.L_Matricola.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label245
        '
        Me.Label245.AutoEllipsis = True
        Me.Label245.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.Location = New System.Drawing.Point(6, 66)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(152, 11)
        Me.Label245.TabIndex = 460
        Me.Label245.Tag = "46"
        Me.Label245.Text = "MATRICOLA"
        '
        'L_FW
        '
        Me.L_FW.BackColor = System.Drawing.Color.Lavender
        Me.L_FW.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_FW.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_FW.ForeColor = System.Drawing.Color.Black
        Me.L_FW.Location = New System.Drawing.Point(162, 44)
        Me.L_FW.Name = "L_FW"
        Me.L_FW.Size = New System.Drawing.Size(138, 16)
        Me.L_FW.TabIndex = 459
        Me.L_FW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_IB2
        '
        Me.L_IB2.BackColor = System.Drawing.Color.Lavender
        Me.L_IB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_IB2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_IB2.ForeColor = System.Drawing.Color.Black
        Me.L_IB2.Location = New System.Drawing.Point(232, 27)
        Me.L_IB2.Name = "L_IB2"
        Me.L_IB2.Size = New System.Drawing.Size(68, 16)
        Me.L_IB2.TabIndex = 458
        Me.L_IB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_IB1
        '
        Me.L_IB1.BackColor = System.Drawing.Color.Lavender
        Me.L_IB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_IB1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_IB1.ForeColor = System.Drawing.Color.Black
        Me.L_IB1.Location = New System.Drawing.Point(162, 27)
        Me.L_IB1.Name = "L_IB1"
        Me.L_IB1.Size = New System.Drawing.Size(68, 16)
        Me.L_IB1.TabIndex = 457
        Me.L_IB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label188
        '
        Me.Label188.AutoEllipsis = True
        Me.Label188.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.ForeColor = System.Drawing.Color.Black
        Me.Label188.Location = New System.Drawing.Point(232, 17)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(67, 11)
        Me.Label188.TabIndex = 456
        Me.Label188.Tag = "43"
        Me.Label188.Text = "SECONDARIO"
        Me.Label188.UseCompatibleTextRendering = True
        '
        'Label50
        '
        Me.Label50.AutoEllipsis = True
        Me.Label50.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(162, 17)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(67, 11)
        Me.Label50.TabIndex = 455
        Me.Label50.Tag = "42"
        Me.Label50.Text = "PRIMARIO"
        Me.Label50.UseCompatibleTextRendering = True
        '
        'DUD_CALD
        '
        Me.DUD_CALD.BackColor = System.Drawing.Color.White
        Me.DUD_CALD.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_CALD.Items.Add("SINGOLA")
        Me.DUD_CALD.Items.Add("DISP. DI CASCATA")
        Me.DUD_CALD.Location = New System.Drawing.Point(162, 116)
        Me.DUD_CALD.Name = "DUD_CALD"
        Me.DUD_CALD.ReadOnly = True
        Me.DUD_CALD.Size = New System.Drawing.Size(138, 18)
        Me.DUD_CALD.TabIndex = 454
        Me.DUD_CALD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DUD_Lingua
        '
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
        Me.DUD_Lingua.Location = New System.Drawing.Point(162, 97)
        Me.DUD_Lingua.Name = "DUD_Lingua"
        Me.DUD_Lingua.ReadOnly = True
        Me.DUD_Lingua.Size = New System.Drawing.Size(138, 18)
        Me.DUD_Lingua.TabIndex = 452
        Me.DUD_Lingua.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label212
        '
        Me.Label212.AutoEllipsis = True
        Me.Label212.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.Location = New System.Drawing.Point(6, 84)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(152, 11)
        Me.Label212.TabIndex = 451
        Me.Label212.Tag = "47"
        Me.Label212.Text = "LOCAZIONE"
        '
        'Label77
        '
        Me.Label77.AutoEllipsis = True
        Me.Label77.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(6, 48)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(152, 11)
        Me.Label77.TabIndex = 449
        Me.Label77.Tag = "45"
        Me.Label77.Text = "REVISIONE FIRMWARE"
        '
        'DUD_SONDAEXT
        '
        Me.DUD_SONDAEXT.BackColor = System.Drawing.Color.White
        Me.DUD_SONDAEXT.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_SONDAEXT.Items.Add("NESSUNA")
        Me.DUD_SONDAEXT.Items.Add("NTC")
        Me.DUD_SONDAEXT.Items.Add("DA SISTEMA")
        Me.DUD_SONDAEXT.Location = New System.Drawing.Point(162, 135)
        Me.DUD_SONDAEXT.Name = "DUD_SONDAEXT"
        Me.DUD_SONDAEXT.ReadOnly = True
        Me.DUD_SONDAEXT.Size = New System.Drawing.Size(138, 18)
        Me.DUD_SONDAEXT.TabIndex = 392
        Me.DUD_SONDAEXT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_LOC
        '
        Me.TB_LOC.BackColor = System.Drawing.Color.Lavender
        Me.TB_LOC.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_LOC.Location = New System.Drawing.Point(162, 78)
        Me.TB_LOC.MaxLength = 15
        Me.TB_LOC.Name = "TB_LOC"
        Me.TB_LOC.Size = New System.Drawing.Size(138, 18)
        Me.TB_LOC.TabIndex = 423
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 102)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(152, 11)
        Me.Label1.TabIndex = 0
        Me.Label1.Tag = "48"
        Me.Label1.Text = "LINGUA"
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(152, 11)
        Me.Label2.TabIndex = 1
        Me.Label2.Tag = "49"
        Me.Label2.Text = "CALDAIA"
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(152, 11)
        Me.Label3.TabIndex = 2
        Me.Label3.Tag = "44"
        Me.Label3.Text = "INDIRIZZO BUS"
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 138)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(152, 11)
        Me.Label4.TabIndex = 377
        Me.Label4.Tag = "50"
        Me.Label4.Text = "SONDA ESTERNA"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.NUD34)
        Me.GroupBox6.Controls.Add(Me.DUD_OraA)
        Me.GroupBox6.Controls.Add(Me.DUD11)
        Me.GroupBox6.Controls.Add(Me.DUD3)
        Me.GroupBox6.Controls.Add(Me.Label51)
        Me.GroupBox6.Controls.Add(Me.NUD4)
        Me.GroupBox6.Controls.Add(Me.Label44)
        Me.GroupBox6.Controls.Add(Me.DUD14)
        Me.GroupBox6.Controls.Add(Me.DUD10)
        Me.GroupBox6.Controls.Add(Me.DUD8)
        Me.GroupBox6.Controls.Add(Me.DUD6)
        Me.GroupBox6.Controls.Add(Me.Label95)
        Me.GroupBox6.Controls.Add(Me.Label94)
        Me.GroupBox6.Controls.Add(Me.NUD32)
        Me.GroupBox6.Controls.Add(Me.Label92)
        Me.GroupBox6.Controls.Add(Me.NUD31)
        Me.GroupBox6.Controls.Add(Me.Label93)
        Me.GroupBox6.Controls.Add(Me.Label45)
        Me.GroupBox6.Controls.Add(Me.Label46)
        Me.GroupBox6.Controls.Add(Me.Label47)
        Me.GroupBox6.Controls.Add(Me.Label33)
        Me.GroupBox6.Controls.Add(Me.Label34)
        Me.GroupBox6.Controls.Add(Me.Label42)
        Me.GroupBox6.Controls.Add(Me.Label43)
        Me.GroupBox6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(670, 7)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(477, 179)
        Me.GroupBox6.TabIndex = 330
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Tag = "107"
        Me.GroupBox6.Text = "DHW"
        '
        'NUD34
        '
        Me.NUD34.BackColor = System.Drawing.Color.White
        Me.NUD34.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD34.ForeColor = System.Drawing.Color.Black
        Me.NUD34.Location = New System.Drawing.Point(275, 154)
        Me.NUD34.Name = "NUD34"
        Me.NUD34.Size = New System.Drawing.Size(60, 18)
        Me.NUD34.TabIndex = 463
        Me.NUD34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD34.Value = New Decimal(New Integer() {65, 0, 0, 0})
        '
        'DUD_OraA
        '
        Me.DUD_OraA.BackColor = System.Drawing.Color.White
        Me.DUD_OraA.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_OraA.Items.Add("23:30")
        Me.DUD_OraA.Items.Add("23:00")
        Me.DUD_OraA.Items.Add("22:30")
        Me.DUD_OraA.Items.Add("22:00")
        Me.DUD_OraA.Items.Add("21:30")
        Me.DUD_OraA.Items.Add("21:00")
        Me.DUD_OraA.Items.Add("20:30")
        Me.DUD_OraA.Items.Add("20:00")
        Me.DUD_OraA.Items.Add("19:30")
        Me.DUD_OraA.Items.Add("19:00")
        Me.DUD_OraA.Items.Add("18:30")
        Me.DUD_OraA.Items.Add("18:00")
        Me.DUD_OraA.Items.Add("17:30")
        Me.DUD_OraA.Items.Add("17:00")
        Me.DUD_OraA.Items.Add("16:30")
        Me.DUD_OraA.Items.Add("16:00")
        Me.DUD_OraA.Items.Add("15:30")
        Me.DUD_OraA.Items.Add("15:00")
        Me.DUD_OraA.Items.Add("14:30")
        Me.DUD_OraA.Items.Add("14:00")
        Me.DUD_OraA.Items.Add("13:30")
        Me.DUD_OraA.Items.Add("13:00")
        Me.DUD_OraA.Items.Add("12:30")
        Me.DUD_OraA.Items.Add("12:00")
        Me.DUD_OraA.Items.Add("11:30")
        Me.DUD_OraA.Items.Add("11:00")
        Me.DUD_OraA.Items.Add("10:30")
        Me.DUD_OraA.Items.Add("10:00")
        Me.DUD_OraA.Items.Add("09:30")
        Me.DUD_OraA.Items.Add("09:00")
        Me.DUD_OraA.Items.Add("08:30")
        Me.DUD_OraA.Items.Add("08:00")
        Me.DUD_OraA.Items.Add("07:30")
        Me.DUD_OraA.Items.Add("07:00")
        Me.DUD_OraA.Items.Add("06:30")
        Me.DUD_OraA.Items.Add("06:00")
        Me.DUD_OraA.Items.Add("05:30")
        Me.DUD_OraA.Items.Add("05:00")
        Me.DUD_OraA.Items.Add("04:30")
        Me.DUD_OraA.Items.Add("04:00")
        Me.DUD_OraA.Items.Add("03:30")
        Me.DUD_OraA.Items.Add("03:00")
        Me.DUD_OraA.Items.Add("02:30")
        Me.DUD_OraA.Items.Add("02:00")
        Me.DUD_OraA.Items.Add("01:30")
        Me.DUD_OraA.Items.Add("01:00")
        Me.DUD_OraA.Items.Add("00:30")
        Me.DUD_OraA.Items.Add("00:00")
        Me.DUD_OraA.Location = New System.Drawing.Point(341, 154)
        Me.DUD_OraA.Name = "DUD_OraA"
        Me.DUD_OraA.ReadOnly = True
        Me.DUD_OraA.Size = New System.Drawing.Size(60, 18)
        Me.DUD_OraA.TabIndex = 462
        Me.DUD_OraA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DUD11
        '
        Me.DUD11.BackColor = System.Drawing.Color.White
        Me.DUD11.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD11.Items.Add("NO")
        Me.DUD11.Items.Add("SI")
        Me.DUD11.Location = New System.Drawing.Point(208, 123)
        Me.DUD11.Name = "DUD11"
        Me.DUD11.ReadOnly = True
        Me.DUD11.Size = New System.Drawing.Size(61, 18)
        Me.DUD11.TabIndex = 457
        Me.DUD11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DUD3
        '
        Me.DUD3.BackColor = System.Drawing.Color.White
        Me.DUD3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD3.Items.Add("OFF")
        Me.DUD3.Items.Add("1")
        Me.DUD3.Items.Add("2")
        Me.DUD3.Items.Add("3")
        Me.DUD3.Location = New System.Drawing.Point(275, 66)
        Me.DUD3.Name = "DUD3"
        Me.DUD3.ReadOnly = True
        Me.DUD3.Size = New System.Drawing.Size(61, 18)
        Me.DUD3.TabIndex = 456
        Me.DUD3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label51
        '
        Me.Label51.AutoEllipsis = True
        Me.Label51.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(341, 144)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(58, 11)
        Me.Label51.TabIndex = 448
        Me.Label51.Tag = "116"
        Me.Label51.Text = "ORA"
        Me.Label51.UseCompatibleTextRendering = True
        '
        'NUD4
        '
        Me.NUD4.BackColor = System.Drawing.Color.White
        Me.NUD4.DecimalPlaces = 1
        Me.NUD4.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD4.ForeColor = System.Drawing.Color.Black
        Me.NUD4.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NUD4.Location = New System.Drawing.Point(407, 154)
        Me.NUD4.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.NUD4.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NUD4.Name = "NUD4"
        Me.NUD4.Size = New System.Drawing.Size(60, 18)
        Me.NUD4.TabIndex = 447
        Me.NUD4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD4.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label44
        '
        Me.Label44.AutoEllipsis = True
        Me.Label44.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(274, 144)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(60, 11)
        Me.Label44.TabIndex = 444
        Me.Label44.Tag = "90"
        Me.Label44.Text = "TEMP. (°C)"
        Me.Label44.UseCompatibleTextRendering = True
        '
        'DUD14
        '
        Me.DUD14.BackColor = System.Drawing.Color.White
        Me.DUD14.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD14.Items.Add("OFF")
        Me.DUD14.Items.Add("LUN")
        Me.DUD14.Items.Add("MAR")
        Me.DUD14.Items.Add("MER")
        Me.DUD14.Items.Add("GIO")
        Me.DUD14.Items.Add("VEN")
        Me.DUD14.Items.Add("SAB")
        Me.DUD14.Items.Add("DOM")
        Me.DUD14.Items.Add("TUTTI")
        Me.DUD14.Location = New System.Drawing.Point(209, 154)
        Me.DUD14.Name = "DUD14"
        Me.DUD14.ReadOnly = True
        Me.DUD14.Size = New System.Drawing.Size(60, 18)
        Me.DUD14.TabIndex = 441
        Me.DUD14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DUD10
        '
        Me.DUD10.BackColor = System.Drawing.Color.White
        Me.DUD10.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD10.Items.Add("NESSUNA")
        Me.DUD10.Items.Add("ASSOLUTA")
        Me.DUD10.Items.Add("AUTOMATICA")
        Me.DUD10.Location = New System.Drawing.Point(208, 104)
        Me.DUD10.Name = "DUD10"
        Me.DUD10.ReadOnly = True
        Me.DUD10.Size = New System.Drawing.Size(127, 18)
        Me.DUD10.TabIndex = 440
        Me.DUD10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DUD8
        '
        Me.DUD8.BackColor = System.Drawing.Color.White
        Me.DUD8.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD8.Items.Add("NTC")
        Me.DUD8.Items.Add("PT2")
        Me.DUD8.Items.Add("PT3")
        Me.DUD8.Items.Add("0-10V")
        Me.DUD8.Location = New System.Drawing.Point(208, 34)
        Me.DUD8.Name = "DUD8"
        Me.DUD8.ReadOnly = True
        Me.DUD8.Size = New System.Drawing.Size(61, 18)
        Me.DUD8.TabIndex = 439
        Me.DUD8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DUD6
        '
        Me.DUD6.BackColor = System.Drawing.Color.White
        Me.DUD6.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD6.Items.Add("OFF")
        Me.DUD6.Items.Add("SONDA TEMP.")
        Me.DUD6.Items.Add("TERMOSTATO")
        Me.DUD6.Location = New System.Drawing.Point(208, 15)
        Me.DUD6.Name = "DUD6"
        Me.DUD6.ReadOnly = True
        Me.DUD6.Size = New System.Drawing.Size(127, 18)
        Me.DUD6.TabIndex = 438
        Me.DUD6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label95
        '
        Me.Label95.AutoEllipsis = True
        Me.Label95.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(406, 144)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(68, 11)
        Me.Label95.TabIndex = 401
        Me.Label95.Tag = "117"
        Me.Label95.Text = "DURATA (ore)"
        Me.Label95.UseCompatibleTextRendering = True
        '
        'Label94
        '
        Me.Label94.AutoEllipsis = True
        Me.Label94.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(208, 144)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(60, 11)
        Me.Label94.TabIndex = 400
        Me.Label94.Tag = "115"
        Me.Label94.Text = "GIORNO"
        Me.Label94.UseCompatibleTextRendering = True
        '
        'NUD32
        '
        Me.NUD32.BackColor = System.Drawing.Color.White
        Me.NUD32.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD32.ForeColor = System.Drawing.Color.Black
        Me.NUD32.Location = New System.Drawing.Point(208, 85)
        Me.NUD32.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NUD32.Name = "NUD32"
        Me.NUD32.Size = New System.Drawing.Size(61, 18)
        Me.NUD32.TabIndex = 393
        Me.NUD32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD32.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label92
        '
        Me.Label92.AutoEllipsis = True
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.Location = New System.Drawing.Point(271, 56)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(66, 14)
        Me.Label92.TabIndex = 388
        Me.Label92.Tag = "91"
        Me.Label92.Text = "PROG. ORARIO"
        Me.Label92.UseCompatibleTextRendering = True
        '
        'NUD31
        '
        Me.NUD31.BackColor = System.Drawing.Color.White
        Me.NUD31.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD31.ForeColor = System.Drawing.Color.Black
        Me.NUD31.Location = New System.Drawing.Point(208, 66)
        Me.NUD31.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.NUD31.Name = "NUD31"
        Me.NUD31.Size = New System.Drawing.Size(61, 18)
        Me.NUD31.TabIndex = 387
        Me.NUD31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD31.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label93
        '
        Me.Label93.AutoEllipsis = True
        Me.Label93.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Location = New System.Drawing.Point(208, 55)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(58, 11)
        Me.Label93.TabIndex = 386
        Me.Label93.Tag = "90"
        Me.Label93.Text = "TEMP. (°C)"
        Me.Label93.UseCompatibleTextRendering = True
        '
        'Label45
        '
        Me.Label45.AutoEllipsis = True
        Me.Label45.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(8, 130)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(193, 11)
        Me.Label45.TabIndex = 11
        Me.Label45.Tag = "113"
        Me.Label45.Text = "SMALT. INERZIA SU BOLLITORE"
        '
        'Label46
        '
        Me.Label46.AutoEllipsis = True
        Me.Label46.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(8, 88)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(193, 11)
        Me.Label46.TabIndex = 8
        Me.Label46.Tag = "111"
        Me.Label46.Text = "DIFFERENZ. CALDAIA-BOLLITORE"
        '
        'Label47
        '
        Me.Label47.AutoEllipsis = True
        Me.Label47.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(8, 156)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(193, 11)
        Me.Label47.TabIndex = 10
        Me.Label47.Tag = "114"
        Me.Label47.Text = "ANTILEGIONELLA (°C)"
        '
        'Label33
        '
        Me.Label33.AutoEllipsis = True
        Me.Label33.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(8, 37)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(193, 11)
        Me.Label33.TabIndex = 5
        Me.Label33.Tag = "109"
        Me.Label33.Text = "SENSORE BOLLITORE"
        '
        'Label34
        '
        Me.Label34.AutoEllipsis = True
        Me.Label34.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(8, 107)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(193, 11)
        Me.Label34.TabIndex = 7
        Me.Label34.Tag = "112"
        Me.Label34.Text = "PRECEDENZA SANITARIO"
        '
        'Label42
        '
        Me.Label42.AutoEllipsis = True
        Me.Label42.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(8, 18)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(193, 11)
        Me.Label42.TabIndex = 4
        Me.Label42.Tag = "108"
        Me.Label42.Text = "RICHIESTA SANITARIO"
        '
        'Label43
        '
        Me.Label43.AutoEllipsis = True
        Me.Label43.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(8, 69)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(193, 11)
        Me.Label43.TabIndex = 6
        Me.Label43.Tag = "110"
        Me.Label43.Text = "SET POINT BOLLITORE"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.NUD69)
        Me.GroupBox5.Controls.Add(Me.Label78)
        Me.GroupBox5.Controls.Add(Me.NUD68)
        Me.GroupBox5.Controls.Add(Me.Label75)
        Me.GroupBox5.Controls.Add(Me.LabelOff)
        Me.GroupBox5.Controls.Add(Me.Label260)
        Me.GroupBox5.Controls.Add(Me.DUD25)
        Me.GroupBox5.Controls.Add(Me.NUD_OFFSET_PT3)
        Me.GroupBox5.Controls.Add(Me.NUD_OFFSET_PT2)
        Me.GroupBox5.Controls.Add(Me.NUD_OFFSET_PT1)
        Me.GroupBox5.Controls.Add(Me.NUD_OFFSET_NTC)
        Me.GroupBox5.Controls.Add(Me.Label236)
        Me.GroupBox5.Controls.Add(Me.Label237)
        Me.GroupBox5.Controls.Add(Me.Label238)
        Me.GroupBox5.Controls.Add(Me.Label239)
        Me.GroupBox5.Controls.Add(Me.DUD40)
        Me.GroupBox5.Controls.Add(Me.NUD39)
        Me.GroupBox5.Controls.Add(Me.Label186)
        Me.GroupBox5.Controls.Add(Me.NUD30)
        Me.GroupBox5.Controls.Add(Me.NUD29)
        Me.GroupBox5.Controls.Add(Me.NUD28)
        Me.GroupBox5.Controls.Add(Me.NUD27)
        Me.GroupBox5.Controls.Add(Me.NUD25)
        Me.GroupBox5.Controls.Add(Me.NUD24)
        Me.GroupBox5.Controls.Add(Me.Label35)
        Me.GroupBox5.Controls.Add(Me.Label36)
        Me.GroupBox5.Controls.Add(Me.Label37)
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Controls.Add(Me.Label39)
        Me.GroupBox5.Controls.Add(Me.Label40)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(7, 498)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(657, 114)
        Me.GroupBox5.TabIndex = 329
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Tag = "66"
        Me.GroupBox5.Text = "TEMPI E TEMPERATURE"
        '
        'NUD69
        '
        Me.NUD69.BackColor = System.Drawing.Color.White
        Me.NUD69.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD69.ForeColor = System.Drawing.Color.Black
        Me.NUD69.Location = New System.Drawing.Point(592, 90)
        Me.NUD69.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD69.Name = "NUD69"
        Me.NUD69.Size = New System.Drawing.Size(54, 18)
        Me.NUD69.TabIndex = 463
        Me.NUD69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label78
        '
        Me.Label78.AutoEllipsis = True
        Me.Label78.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(472, 94)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(119, 11)
        Me.Label78.TabIndex = 462
        Me.Label78.Tag = "251"
        Me.Label78.Text = "SETPOINT 10 V (°C)"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NUD68
        '
        Me.NUD68.BackColor = System.Drawing.Color.White
        Me.NUD68.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD68.ForeColor = System.Drawing.Color.Black
        Me.NUD68.Location = New System.Drawing.Point(417, 90)
        Me.NUD68.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD68.Name = "NUD68"
        Me.NUD68.Size = New System.Drawing.Size(54, 18)
        Me.NUD68.TabIndex = 461
        Me.NUD68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label75
        '
        Me.Label75.AutoEllipsis = True
        Me.Label75.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(244, 94)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(172, 11)
        Me.Label75.TabIndex = 460
        Me.Label75.Tag = "250"
        Me.Label75.Text = "SETPOINT 0 V (°C)"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelOff
        '
        Me.LabelOff.BackColor = System.Drawing.Color.White
        Me.LabelOff.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOff.ForeColor = System.Drawing.Color.Gray
        Me.LabelOff.Location = New System.Drawing.Point(419, 16)
        Me.LabelOff.Name = "LabelOff"
        Me.LabelOff.Size = New System.Drawing.Size(35, 14)
        Me.LabelOff.TabIndex = 459
        Me.LabelOff.Text = "OFF"
        Me.LabelOff.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label260
        '
        Me.Label260.AutoEllipsis = True
        Me.Label260.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label260.Location = New System.Drawing.Point(5, 94)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(182, 11)
        Me.Label260.TabIndex = 456
        Me.Label260.Tag = "225"
        Me.Label260.Text = "TEMP. POMPA ANTICOND. (°C)"
        Me.Label260.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DUD25
        '
        Me.DUD25.BackColor = System.Drawing.Color.White
        Me.DUD25.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD25.Items.Add("200")
        Me.DUD25.Items.Add("199")
        Me.DUD25.Items.Add("198")
        Me.DUD25.Items.Add("197")
        Me.DUD25.Items.Add("196")
        Me.DUD25.Items.Add("195")
        Me.DUD25.Items.Add("194")
        Me.DUD25.Items.Add("193")
        Me.DUD25.Items.Add("192")
        Me.DUD25.Items.Add("191")
        Me.DUD25.Items.Add("190")
        Me.DUD25.Items.Add("189")
        Me.DUD25.Items.Add("188")
        Me.DUD25.Items.Add("187")
        Me.DUD25.Items.Add("186")
        Me.DUD25.Items.Add("185")
        Me.DUD25.Items.Add("184")
        Me.DUD25.Items.Add("183")
        Me.DUD25.Items.Add("182")
        Me.DUD25.Items.Add("181")
        Me.DUD25.Items.Add("180")
        Me.DUD25.Items.Add("179")
        Me.DUD25.Items.Add("178")
        Me.DUD25.Items.Add("177")
        Me.DUD25.Items.Add("176")
        Me.DUD25.Items.Add("175")
        Me.DUD25.Items.Add("174")
        Me.DUD25.Items.Add("173")
        Me.DUD25.Items.Add("172")
        Me.DUD25.Items.Add("171")
        Me.DUD25.Items.Add("170")
        Me.DUD25.Items.Add("169")
        Me.DUD25.Items.Add("168")
        Me.DUD25.Items.Add("167")
        Me.DUD25.Items.Add("166")
        Me.DUD25.Items.Add("165")
        Me.DUD25.Items.Add("164")
        Me.DUD25.Items.Add("163")
        Me.DUD25.Items.Add("162")
        Me.DUD25.Items.Add("161")
        Me.DUD25.Items.Add("160")
        Me.DUD25.Items.Add("159")
        Me.DUD25.Items.Add("158")
        Me.DUD25.Items.Add("157")
        Me.DUD25.Items.Add("156")
        Me.DUD25.Items.Add("155")
        Me.DUD25.Items.Add("154")
        Me.DUD25.Items.Add("153")
        Me.DUD25.Items.Add("152")
        Me.DUD25.Items.Add("151")
        Me.DUD25.Items.Add("150")
        Me.DUD25.Items.Add("149")
        Me.DUD25.Items.Add("148")
        Me.DUD25.Items.Add("147")
        Me.DUD25.Items.Add("146")
        Me.DUD25.Items.Add("145")
        Me.DUD25.Items.Add("144")
        Me.DUD25.Items.Add("143")
        Me.DUD25.Items.Add("142")
        Me.DUD25.Items.Add("141")
        Me.DUD25.Items.Add("140")
        Me.DUD25.Items.Add("139")
        Me.DUD25.Items.Add("138")
        Me.DUD25.Items.Add("137")
        Me.DUD25.Items.Add("136")
        Me.DUD25.Items.Add("135")
        Me.DUD25.Items.Add("134")
        Me.DUD25.Items.Add("133")
        Me.DUD25.Items.Add("132")
        Me.DUD25.Items.Add("131")
        Me.DUD25.Items.Add("130")
        Me.DUD25.Items.Add("129")
        Me.DUD25.Items.Add("128")
        Me.DUD25.Items.Add("127")
        Me.DUD25.Items.Add("126")
        Me.DUD25.Items.Add("125")
        Me.DUD25.Items.Add("124")
        Me.DUD25.Items.Add("123")
        Me.DUD25.Items.Add("122")
        Me.DUD25.Items.Add("121")
        Me.DUD25.Items.Add("120")
        Me.DUD25.Items.Add("119")
        Me.DUD25.Items.Add("118")
        Me.DUD25.Items.Add("117")
        Me.DUD25.Items.Add("116")
        Me.DUD25.Items.Add("115")
        Me.DUD25.Items.Add("114")
        Me.DUD25.Items.Add("113")
        Me.DUD25.Items.Add("112")
        Me.DUD25.Items.Add("111")
        Me.DUD25.Items.Add("110")
        Me.DUD25.Items.Add("109")
        Me.DUD25.Items.Add("108")
        Me.DUD25.Items.Add("107")
        Me.DUD25.Items.Add("106")
        Me.DUD25.Items.Add("105")
        Me.DUD25.Items.Add("104")
        Me.DUD25.Items.Add("103")
        Me.DUD25.Items.Add("102")
        Me.DUD25.Items.Add("101")
        Me.DUD25.Items.Add("100")
        Me.DUD25.Items.Add("99")
        Me.DUD25.Items.Add("98")
        Me.DUD25.Items.Add("97")
        Me.DUD25.Items.Add("96")
        Me.DUD25.Items.Add("95")
        Me.DUD25.Items.Add("94")
        Me.DUD25.Items.Add("93")
        Me.DUD25.Items.Add("92")
        Me.DUD25.Items.Add("91")
        Me.DUD25.Items.Add("90")
        Me.DUD25.Items.Add("89")
        Me.DUD25.Items.Add("88")
        Me.DUD25.Items.Add("87")
        Me.DUD25.Items.Add("86")
        Me.DUD25.Items.Add("85")
        Me.DUD25.Items.Add("84")
        Me.DUD25.Items.Add("83")
        Me.DUD25.Items.Add("82")
        Me.DUD25.Items.Add("81")
        Me.DUD25.Items.Add("80")
        Me.DUD25.Items.Add("79")
        Me.DUD25.Items.Add("78")
        Me.DUD25.Items.Add("77")
        Me.DUD25.Items.Add("76")
        Me.DUD25.Items.Add("75")
        Me.DUD25.Items.Add("74")
        Me.DUD25.Items.Add("73")
        Me.DUD25.Items.Add("72")
        Me.DUD25.Items.Add("71")
        Me.DUD25.Items.Add("70")
        Me.DUD25.Items.Add("69")
        Me.DUD25.Items.Add("68")
        Me.DUD25.Items.Add("67")
        Me.DUD25.Items.Add("66")
        Me.DUD25.Items.Add("65")
        Me.DUD25.Items.Add("64")
        Me.DUD25.Items.Add("63")
        Me.DUD25.Items.Add("62")
        Me.DUD25.Items.Add("61")
        Me.DUD25.Items.Add("60")
        Me.DUD25.Items.Add("59")
        Me.DUD25.Items.Add("58")
        Me.DUD25.Items.Add("57")
        Me.DUD25.Items.Add("56")
        Me.DUD25.Items.Add("55")
        Me.DUD25.Items.Add("54")
        Me.DUD25.Items.Add("53")
        Me.DUD25.Items.Add("52")
        Me.DUD25.Items.Add("51")
        Me.DUD25.Items.Add("50")
        Me.DUD25.Items.Add("49")
        Me.DUD25.Items.Add("48")
        Me.DUD25.Items.Add("47")
        Me.DUD25.Items.Add("46")
        Me.DUD25.Items.Add("45")
        Me.DUD25.Items.Add("44")
        Me.DUD25.Items.Add("43")
        Me.DUD25.Items.Add("42")
        Me.DUD25.Items.Add("41")
        Me.DUD25.Items.Add("40")
        Me.DUD25.Items.Add("39")
        Me.DUD25.Items.Add("38")
        Me.DUD25.Items.Add("37")
        Me.DUD25.Items.Add("36")
        Me.DUD25.Items.Add("35")
        Me.DUD25.Items.Add("34")
        Me.DUD25.Items.Add("33")
        Me.DUD25.Items.Add("32")
        Me.DUD25.Items.Add("31")
        Me.DUD25.Items.Add("30")
        Me.DUD25.Items.Add("29")
        Me.DUD25.Items.Add("28")
        Me.DUD25.Items.Add("27")
        Me.DUD25.Items.Add("26")
        Me.DUD25.Items.Add("25")
        Me.DUD25.Items.Add("24")
        Me.DUD25.Items.Add("23")
        Me.DUD25.Items.Add("22")
        Me.DUD25.Items.Add("21")
        Me.DUD25.Items.Add("20")
        Me.DUD25.Items.Add("19")
        Me.DUD25.Items.Add("18")
        Me.DUD25.Items.Add("17")
        Me.DUD25.Items.Add("16")
        Me.DUD25.Items.Add("15")
        Me.DUD25.Items.Add("14")
        Me.DUD25.Items.Add("13")
        Me.DUD25.Items.Add("12")
        Me.DUD25.Items.Add("11")
        Me.DUD25.Items.Add("10")
        Me.DUD25.Items.Add("9")
        Me.DUD25.Items.Add("8")
        Me.DUD25.Items.Add("7")
        Me.DUD25.Items.Add("6")
        Me.DUD25.Items.Add("5")
        Me.DUD25.Items.Add("4")
        Me.DUD25.Items.Add("3")
        Me.DUD25.Items.Add("2")
        Me.DUD25.Items.Add("1")
        Me.DUD25.Items.Add("0")
        Me.DUD25.Items.Add("OFF")
        Me.DUD25.Location = New System.Drawing.Point(189, 90)
        Me.DUD25.Name = "DUD25"
        Me.DUD25.ReadOnly = True
        Me.DUD25.Size = New System.Drawing.Size(54, 18)
        Me.DUD25.TabIndex = 457
        Me.DUD25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUD_OFFSET_PT3
        '
        Me.NUD_OFFSET_PT3.BackColor = System.Drawing.Color.White
        Me.NUD_OFFSET_PT3.DecimalPlaces = 1
        Me.NUD_OFFSET_PT3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_OFFSET_PT3.ForeColor = System.Drawing.Color.Black
        Me.NUD_OFFSET_PT3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_OFFSET_PT3.Location = New System.Drawing.Point(592, 71)
        Me.NUD_OFFSET_PT3.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUD_OFFSET_PT3.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.NUD_OFFSET_PT3.Name = "NUD_OFFSET_PT3"
        Me.NUD_OFFSET_PT3.Size = New System.Drawing.Size(54, 18)
        Me.NUD_OFFSET_PT3.TabIndex = 455
        Me.NUD_OFFSET_PT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUD_OFFSET_PT2
        '
        Me.NUD_OFFSET_PT2.BackColor = System.Drawing.Color.White
        Me.NUD_OFFSET_PT2.DecimalPlaces = 1
        Me.NUD_OFFSET_PT2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_OFFSET_PT2.ForeColor = System.Drawing.Color.Black
        Me.NUD_OFFSET_PT2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_OFFSET_PT2.Location = New System.Drawing.Point(592, 52)
        Me.NUD_OFFSET_PT2.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUD_OFFSET_PT2.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.NUD_OFFSET_PT2.Name = "NUD_OFFSET_PT2"
        Me.NUD_OFFSET_PT2.Size = New System.Drawing.Size(54, 18)
        Me.NUD_OFFSET_PT2.TabIndex = 454
        Me.NUD_OFFSET_PT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUD_OFFSET_PT1
        '
        Me.NUD_OFFSET_PT1.BackColor = System.Drawing.Color.White
        Me.NUD_OFFSET_PT1.DecimalPlaces = 1
        Me.NUD_OFFSET_PT1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_OFFSET_PT1.ForeColor = System.Drawing.Color.Black
        Me.NUD_OFFSET_PT1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_OFFSET_PT1.Location = New System.Drawing.Point(592, 33)
        Me.NUD_OFFSET_PT1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUD_OFFSET_PT1.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.NUD_OFFSET_PT1.Name = "NUD_OFFSET_PT1"
        Me.NUD_OFFSET_PT1.Size = New System.Drawing.Size(54, 18)
        Me.NUD_OFFSET_PT1.TabIndex = 453
        Me.NUD_OFFSET_PT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUD_OFFSET_NTC
        '
        Me.NUD_OFFSET_NTC.BackColor = System.Drawing.Color.White
        Me.NUD_OFFSET_NTC.DecimalPlaces = 1
        Me.NUD_OFFSET_NTC.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_OFFSET_NTC.ForeColor = System.Drawing.Color.Black
        Me.NUD_OFFSET_NTC.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_OFFSET_NTC.Location = New System.Drawing.Point(592, 14)
        Me.NUD_OFFSET_NTC.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
    End Sub

End Class
