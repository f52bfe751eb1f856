Partial Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(12, 11)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(156, 13)
        Me.Label79.TabIndex = 625
        Me.Label79.Tag = "58"
        Me.Label79.Text = "SCHEDA DI RIFERIMENTO"
        '
        'DUD_Out_Prop_In_An_IndRif
        '
        Me.DUD_Out_Prop_In_An_IndRif.BackColor = System.Drawing.Color.White
        Me.DUD_Out_Prop_In_An_IndRif.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_Out_Prop_In_An_IndRif.Items.Add("STESSA SCHEDA")
        Me.DUD_Out_Prop_In_An_IndRif.Items.Add("0")
        Me.DUD_Out_Prop_In_An_IndRif.Items.Add("1")
        Me.DUD_Out_Prop_In_An_IndRif.Items.Add("2")
        Me.DUD_Out_Prop_In_An_IndRif.Items.Add("3")
        Me.DUD_Out_Prop_In_An_IndRif.Items.Add("4")
        Me.DUD_Out_Prop_In_An_IndRif.Items.Add("5")
        Me.DUD_Out_Prop_In_An_IndRif.Items.Add("6")
        Me.DUD_Out_Prop_In_An_IndRif.Items.Add("7")
        Me.DUD_Out_Prop_In_An_IndRif.Items.Add("8")
        Me.DUD_Out_Prop_In_An_IndRif.Items.Add("9")
        Me.DUD_Out_Prop_In_An_IndRif.Items.Add("10")
        Me.DUD_Out_Prop_In_An_IndRif.Items.Add("11")
        Me.DUD_Out_Prop_In_An_IndRif.Items.Add("12")
        Me.DUD_Out_Prop_In_An_IndRif.Items.Add("13")
        Me.DUD_Out_Prop_In_An_IndRif.Items.Add("14")
        Me.DUD_Out_Prop_In_An_IndRif.Items.Add("15")
        Me.DUD_Out_Prop_In_An_IndRif.Location = New System.Drawing.Point(14, 25)
        Me.DUD_Out_Prop_In_An_IndRif.Name = "DUD_Out_Prop_In_An_IndRif"
        Me.DUD_Out_Prop_In_An_IndRif.ReadOnly = True
        Me.DUD_Out_Prop_In_An_IndRif.Size = New System.Drawing.Size(131, 18)
        Me.DUD_Out_Prop_In_An_IndRif.TabIndex = 626
        Me.DUD_Out_Prop_In_An_IndRif.Text = "STESSA SCHEDA"
        Me.DUD_Out_Prop_In_An_IndRif.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUD_Out_Prop_In_An_DeltaMax
        '
        Me.NUD_Out_Prop_In_An_DeltaMax.BackColor = System.Drawing.Color.White
        Me.NUD_Out_Prop_In_An_DeltaMax.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_Out_Prop_In_An_DeltaMax.ForeColor = System.Drawing.Color.Black
        Me.NUD_Out_Prop_In_An_DeltaMax.Location = New System.Drawing.Point(217, 77)
        Me.NUD_Out_Prop_In_An_DeltaMax.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NUD_Out_Prop_In_An_DeltaMax.Name = "NUD_Out_Prop_In_An_DeltaMax"
        Me.NUD_Out_Prop_In_An_DeltaMax.ReadOnly = True
        Me.NUD_Out_Prop_In_An_DeltaMax.Size = New System.Drawing.Size(72, 18)
        Me.NUD_Out_Prop_In_An_DeltaMax.TabIndex = 623
        Me.NUD_Out_Prop_In_An_DeltaMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUD_Out_Prop_In_An_DeltaMin
        '
        Me.NUD_Out_Prop_In_An_DeltaMin.BackColor = System.Drawing.Color.White
        Me.NUD_Out_Prop_In_An_DeltaMin.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_Out_Prop_In_An_DeltaMin.ForeColor = System.Drawing.Color.Black
        Me.NUD_Out_Prop_In_An_DeltaMin.Location = New System.Drawing.Point(217, 58)
        Me.NUD_Out_Prop_In_An_DeltaMin.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NUD_Out_Prop_In_An_DeltaMin.Name = "NUD_Out_Prop_In_An_DeltaMin"
        Me.NUD_Out_Prop_In_An_DeltaMin.ReadOnly = True
        Me.NUD_Out_Prop_In_An_DeltaMin.Size = New System.Drawing.Size(72, 18)
        Me.NUD_Out_Prop_In_An_DeltaMin.TabIndex = 622
        Me.NUD_Out_Prop_In_An_DeltaMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label85
        '
        Me.Label85.AutoEllipsis = True
        Me.Label85.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(12, 61)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(201, 13)
        Me.Label85.TabIndex = 620
        Me.Label85.Tag = "105"
        Me.Label85.Text = "DIFFERENZIALE MIN (°C)"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label83
        '
        Me.Label83.AutoEllipsis = True
        Me.Label83.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(12, 81)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(201, 11)
        Me.Label83.TabIndex = 624
        Me.Label83.Tag = "106"
        Me.Label83.Text = "DIFFERENZIALE MAX (°C)"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_Cons_Gen
        '
        Me.Panel_Cons_Gen.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel_Cons_Gen.Controls.Add(Me.Panel69)
        Me.Panel_Cons_Gen.Enabled = False
        Me.Panel_Cons_Gen.Location = New System.Drawing.Point(467, 495)
        Me.Panel_Cons_Gen.Name = "Panel_Cons_Gen"
        Me.Panel_Cons_Gen.Size = New System.Drawing.Size(697, 81)
        Me.Panel_Cons_Gen.TabIndex = 726
        '
        'Panel69
        '
        Me.Panel69.BackColor = System.Drawing.Color.Lavender
        Me.Panel69.Controls.Add(Me.NUD_CG_IstDisatt)
        Me.Panel69.Controls.Add(Me.Label32)
        Me.Panel69.Controls.Add(Me.NUD_CG_IstAtt)
        Me.Panel69.Controls.Add(Me.Label30)
        Me.Panel69.Controls.Add(Me.CB_CG_PO1)
        Me.Panel69.Controls.Add(Me.CB_CG_PO3)
        Me.Panel69.Controls.Add(Me.DUD_CG_Funz)
        Me.Panel69.Controls.Add(Me.CB_CG_PO2)
        Me.Panel69.Controls.Add(Me.Label176)
        Me.Panel69.Controls.Add(Me.CB_CG_St_Est)
        Me.Panel69.Controls.Add(Me.CB_CG_St_Inv)
        Me.Panel69.Controls.Add(Me.CB_CG_St_Int)
        Me.Panel69.Location = New System.Drawing.Point(6, 5)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(685, 71)
        Me.Panel69.TabIndex = 631
        '
        'NUD_CG_IstDisatt
        '
        Me.NUD_CG_IstDisatt.BackColor = System.Drawing.Color.White
        Me.NUD_CG_IstDisatt.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_CG_IstDisatt.ForeColor = System.Drawing.Color.Black
        Me.NUD_CG_IstDisatt.Location = New System.Drawing.Point(619, 45)
        Me.NUD_CG_IstDisatt.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NUD_CG_IstDisatt.Name = "NUD_CG_IstDisatt"
        Me.NUD_CG_IstDisatt.Size = New System.Drawing.Size(54, 18)
        Me.NUD_CG_IstDisatt.TabIndex = 641
        Me.NUD_CG_IstDisatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.AutoEllipsis = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(375, 49)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(241, 13)
        Me.Label32.TabIndex = 640
        Me.Label32.Tag = "80"
        Me.Label32.Text = "ISTERESI TEMPO DISATTIVAZIONE (sec)"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NUD_CG_IstAtt
        '
        Me.NUD_CG_IstAtt.BackColor = System.Drawing.Color.White
        Me.NUD_CG_IstAtt.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_CG_IstAtt.ForeColor = System.Drawing.Color.Black
        Me.NUD_CG_IstAtt.Location = New System.Drawing.Point(619, 26)
        Me.NUD_CG_IstAtt.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NUD_CG_IstAtt.Name = "NUD_CG_IstAtt"
        Me.NUD_CG_IstAtt.Size = New System.Drawing.Size(54, 18)
        Me.NUD_CG_IstAtt.TabIndex = 639
        Me.NUD_CG_IstAtt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.AutoEllipsis = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(375, 30)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(241, 13)
        Me.Label30.TabIndex = 638
        Me.Label30.Tag = "79"
        Me.Label30.Text = "ISTERESI TEMPO ATTIVAZIONE (sec)"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CB_CG_PO1
        '
        Me.CB_CG_PO1.AutoEllipsis = True
        Me.CB_CG_PO1.BackColor = System.Drawing.Color.Transparent
        Me.CB_CG_PO1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_CG_PO1.ForeColor = System.Drawing.Color.Black
        Me.CB_CG_PO1.Location = New System.Drawing.Point(188, 9)
        Me.CB_CG_PO1.Name = "CB_CG_PO1"
        Me.CB_CG_PO1.Size = New System.Drawing.Size(179, 16)
        Me.CB_CG_PO1.TabIndex = 574
        Me.CB_CG_PO1.Tag = "75"
        Me.CB_CG_PO1.Text = "PROGRAMMA ORARIO 1"
        Me.CB_CG_PO1.UseVisualStyleBackColor = False
        '
        'CB_CG_PO3
        '
        Me.CB_CG_PO3.AutoEllipsis = True
        Me.CB_CG_PO3.BackColor = System.Drawing.Color.Transparent
        Me.CB_CG_PO3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_CG_PO3.ForeColor = System.Drawing.Color.Black
        Me.CB_CG_PO3.Location = New System.Drawing.Point(188, 47)
        Me.CB_CG_PO3.Name = "CB_CG_PO3"
        Me.CB_CG_PO3.Size = New System.Drawing.Size(179, 16)
        Me.CB_CG_PO3.TabIndex = 612
        Me.CB_CG_PO3.Tag = "77"
        Me.CB_CG_PO3.Text = "PROGRAMMA ORARIO 3"
        Me.CB_CG_PO3.UseVisualStyleBackColor = False
        '
        'DUD_CG_Funz
        '
        Me.DUD_CG_Funz.BackColor = System.Drawing.Color.White
        Me.DUD_CG_Funz.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_CG_Funz.Items.Add("PARALLELO")
        Me.DUD_CG_Funz.Items.Add("SERIE")
        Me.DUD_CG_Funz.Location = New System.Drawing.Point(559, 7)
        Me.DUD_CG_Funz.Name = "DUD_CG_Funz"
        Me.DUD_CG_Funz.ReadOnly = True
        Me.DUD_CG_Funz.Size = New System.Drawing.Size(114, 18)
        Me.DUD_CG_Funz.TabIndex = 521
        Me.DUD_CG_Funz.Text = "PARALLELO"
        Me.DUD_CG_Funz.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CB_CG_PO2
        '
        Me.CB_CG_PO2.AutoEllipsis = True
        Me.CB_CG_PO2.BackColor = System.Drawing.Color.Transparent
        Me.CB_CG_PO2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_CG_PO2.ForeColor = System.Drawing.Color.Black
        Me.CB_CG_PO2.Location = New System.Drawing.Point(188, 28)
        Me.CB_CG_PO2.Name = "CB_CG_PO2"
        Me.CB_CG_PO2.Size = New System.Drawing.Size(179, 16)
        Me.CB_CG_PO2.TabIndex = 611
        Me.CB_CG_PO2.Tag = "76"
        Me.CB_CG_PO2.Text = "PROGRAMMA ORARIO 2"
        Me.CB_CG_PO2.UseVisualStyleBackColor = False
        '
        'Label176
        '
        Me.Label176.AutoEllipsis = True
        Me.Label176.BackColor = System.Drawing.Color.Transparent
        Me.Label176.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.Black
        Me.Label176.Location = New System.Drawing.Point(375, 11)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(178, 13)
        Me.Label176.TabIndex = 522
        Me.Label176.Tag = "78"
        Me.Label176.Text = "FUNZIONI"
        '
        'CB_CG_St_Est
        '
        Me.CB_CG_St_Est.BackColor = System.Drawing.Color.Transparent
        Me.CB_CG_St_Est.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_CG_St_Est.ForeColor = System.Drawing.Color.Black
        Me.CB_CG_St_Est.Location = New System.Drawing.Point(9, 9)
        Me.CB_CG_St_Est.Name = "CB_CG_St_Est"
        Me.CB_CG_St_Est.Size = New System.Drawing.Size(171, 16)
        Me.CB_CG_St_Est.TabIndex = 613
        Me.CB_CG_St_Est.Tag = "72"
        Me.CB_CG_St_Est.Text = "STAGIONE ESTATE"
        Me.CB_CG_St_Est.UseVisualStyleBackColor = False
        '
        'CB_CG_St_Inv
        '
        Me.CB_CG_St_Inv.BackColor = System.Drawing.Color.Transparent
        Me.CB_CG_St_Inv.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_CG_St_Inv.ForeColor = System.Drawing.Color.Black
        Me.CB_CG_St_Inv.Location = New System.Drawing.Point(9, 28)
        Me.CB_CG_St_Inv.Name = "CB_CG_St_Inv"
        Me.CB_CG_St_Inv.Size = New System.Drawing.Size(171, 16)
        Me.CB_CG_St_Inv.TabIndex = 614
        Me.CB_CG_St_Inv.Tag = "73"
        Me.CB_CG_St_Inv.Text = "STAGIONE INVERNO"
        Me.CB_CG_St_Inv.UseVisualStyleBackColor = False
        '
        'CB_CG_St_Int
        '
        Me.CB_CG_St_Int.BackColor = System.Drawing.Color.Transparent
        Me.CB_CG_St_Int.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_CG_St_Int.ForeColor = System.Drawing.Color.Black
        Me.CB_CG_St_Int.Location = New System.Drawing.Point(9, 47)
        Me.CB_CG_St_Int.Name = "CB_CG_St_Int"
        Me.CB_CG_St_Int.Size = New System.Drawing.Size(171, 16)
        Me.CB_CG_St_Int.TabIndex = 615
        Me.CB_CG_St_Int.Tag = "74"
        Me.CB_CG_St_Int.Text = "STAGIONE INTERMEDIA"
        Me.CB_CG_St_Int.UseVisualStyleBackColor = False
        '
        'Panel_Cons_SogliaAn
        '
        Me.Panel_Cons_SogliaAn.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel_Cons_SogliaAn.Controls.Add(Me.DUD_C_SogliaSgnAn)
        Me.Panel_Cons_SogliaAn.Controls.Add(Me.Pnl_SogliaSgnAn)
        Me.Panel_Cons_SogliaAn.Controls.Add(Me.Label_SogliaAn)
        Me.Panel_Cons_SogliaAn.Enabled = False
        Me.Panel_Cons_SogliaAn.Location = New System.Drawing.Point(110, 374)
        Me.Panel_Cons_SogliaAn.Name = "Panel_Cons_SogliaAn"
        Me.Panel_Cons_SogliaAn.Size = New System.Drawing.Size(348, 161)
        Me.Panel_Cons_SogliaAn.TabIndex = 725
        '
        'DUD_C_SogliaSgnAn
        '
        Me.DUD_C_SogliaSgnAn.BackColor = System.Drawing.Color.White
        Me.DUD_C_SogliaSgnAn.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_C_SogliaSgnAn.ForeColor = System.Drawing.Color.Black
        Me.DUD_C_SogliaSgnAn.Items.Add("OFF")
        Me.DUD_C_SogliaSgnAn.Items.Add("ON")
        Me.DUD_C_SogliaSgnAn.Location = New System.Drawing.Point(6, 6)
        Me.DUD_C_SogliaSgnAn.Name = "DUD_C_SogliaSgnAn"
        Me.DUD_C_SogliaSgnAn.ReadOnly = True
        Me.DUD_C_SogliaSgnAn.Size = New System.Drawing.Size(65, 18)
        Me.DUD_C_SogliaSgnAn.TabIndex = 577
        Me.DUD_C_SogliaSgnAn.Text = "OFF"
        Me.DUD_C_SogliaSgnAn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pnl_SogliaSgnAn
        '
        Me.Pnl_SogliaSgnAn.BackColor = System.Drawing.Color.Lavender
        Me.Pnl_SogliaSgnAn.Controls.Add(Me.DUD_SogliaSgnAn_In)
        Me.Pnl_SogliaSgnAn.Controls.Add(Me.Label177)
        Me.Pnl_SogliaSgnAn.Controls.Add(Me.GroupBox7)
        Me.Pnl_SogliaSgnAn.Controls.Add(Me.Label178)
        Me.Pnl_SogliaSgnAn.Controls.Add(Me.NUD_SogliaSgnAn_Isteresi)
        Me.Pnl_SogliaSgnAn.Controls.Add(Me.Label179)
        Me.Pnl_SogliaSgnAn.Controls.Add(Me.DUD_SogliaSgnAn_IndRif)
        Me.Pnl_SogliaSgnAn.Enabled = False
        Me.Pnl_SogliaSgnAn.Location = New System.Drawing.Point(6, 27)
        Me.Pnl_SogliaSgnAn.Name = "Pnl_SogliaSgnAn"
        Me.Pnl_SogliaSgnAn.Size = New System.Drawing.Size(336, 128)
        Me.Pnl_SogliaSgnAn.TabIndex = 631
        '
        'DUD_SogliaSgnAn_In
        '
        Me.DUD_SogliaSgnAn_In.BackColor = System.Drawing.Color.White
        Me.DUD_SogliaSgnAn_In.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_SogliaSgnAn_In.ForeColor = System.Drawing.Color.Black
        Me.DUD_SogliaSgnAn_In.Items.Add("0-10 V")
        Me.DUD_SogliaSgnAn_In.Items.Add("4-20 mA")
        Me.DUD_SogliaSgnAn_In.Location = New System.Drawing.Point(180, 24)
        Me.DUD_SogliaSgnAn_In.Name = "DUD_SogliaSgnAn_In"
        Me.DUD_SogliaSgnAn_In.ReadOnly = True
        Me.DUD_SogliaSgnAn_In.Size = New System.Drawing.Size(80, 18)
        Me.DUD_SogliaSgnAn_In.TabIndex = 620
        Me.DUD_SogliaSgnAn_In.Text = "0-10 V"
        Me.DUD_SogliaSgnAn_In.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label177
        '
        Me.Label177.AutoEllipsis = True
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(180, 10)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(63, 12)
        Me.Label177.TabIndex = 619
        Me.Label177.Tag = "64"
        Me.Label177.Text = "INGRESSO"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.NUD_SogliaSgnAn_ValLim)
        Me.GroupBox7.Controls.Add(Me.RB_SogliaSgnAn_Inf)
        Me.GroupBox7.Controls.Add(Me.RB_SogliaSgnAn_Sup)
        Me.GroupBox7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(15, 57)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(145, 59)
        Me.GroupBox7.TabIndex = 637
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Tag = "65"
        Me.GroupBox7.Text = "VALORE LIMITE (%)"
        '
        'NUD_SogliaSgnAn_ValLim
        '
        Me.NUD_SogliaSgnAn_ValLim.BackColor = System.Drawing.Color.White
        Me.NUD_SogliaSgnAn_ValLim.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_SogliaSgnAn_ValLim.ForeColor = System.Drawing.Color.Black
        Me.NUD_SogliaSgnAn_ValLim.Location = New System.Drawing.Point(51, 27)
        Me.NUD_SogliaSgnAn_ValLim.Name = "NUD_SogliaSgnAn_ValLim"
        Me.NUD_SogliaSgnAn_ValLim.ReadOnly = True
        Me.NUD_SogliaSgnAn_ValLim.Size = New System.Drawing.Size(80, 18)
        Me.NUD_SogliaSgnAn_ValLim.TabIndex = 617
        Me.NUD_SogliaSgnAn_ValLim.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_SogliaSgnAn_ValLim.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'RB_SogliaSgnAn_Inf
        '
        Me.RB_SogliaSgnAn_Inf.AutoSize = True
        Me.RB_SogliaSgnAn_Inf.Location = New System.Drawing.Point(11, 36)
        Me.RB_SogliaSgnAn_Inf.Name = "RB_SogliaSgnAn_Inf"
        Me.RB_SogliaSgnAn_Inf.Size = New System.Drawing.Size(34, 17)
        Me.RB_SogliaSgnAn_Inf.TabIndex = 622
        Me.RB_SogliaSgnAn_Inf.Text = "<"
        Me.RB_SogliaSgnAn_Inf.UseVisualStyleBackColor = True
        '
        'RB_SogliaSgnAn_Sup
        '
        Me.RB_SogliaSgnAn_Sup.AutoSize = True
        Me.RB_SogliaSgnAn_Sup.Checked = True
        Me.RB_SogliaSgnAn_Sup.Location = New System.Drawing.Point(11, 19)
        Me.RB_SogliaSgnAn_Sup.Name = "RB_SogliaSgnAn_Sup"
        Me.RB_SogliaSgnAn_Sup.Size = New System.Drawing.Size(34, 17)
        Me.RB_SogliaSgnAn_Sup.TabIndex = 621
        Me.RB_SogliaSgnAn_Sup.TabStop = True
        Me.RB_SogliaSgnAn_Sup.Text = ">"
        Me.RB_SogliaSgnAn_Sup.UseVisualStyleBackColor = True
        '
        'Label178
        '
        Me.Label178.AutoEllipsis = True
        Me.Label178.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.Location = New System.Drawing.Point(13, 10)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(161, 13)
        Me.Label178.TabIndex = 631
        Me.Label178.Tag = "58"
        Me.Label178.Text = "SCHEDA DI RIFERIMENTO"
        '
        'NUD_SogliaSgnAn_Isteresi
        '
        Me.NUD_SogliaSgnAn_Isteresi.BackColor = System.Drawing.Color.White
        Me.NUD_SogliaSgnAn_Isteresi.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_SogliaSgnAn_Isteresi.ForeColor = System.Drawing.Color.Black
        Me.NUD_SogliaSgnAn_Isteresi.Location = New System.Drawing.Point(180, 84)
        Me.NUD_SogliaSgnAn_Isteresi.Name = "NUD_SogliaSgnAn_Isteresi"
        Me.NUD_SogliaSgnAn_Isteresi.ReadOnly = True
        Me.NUD_SogliaSgnAn_Isteresi.Size = New System.Drawing.Size(80, 18)
        Me.NUD_SogliaSgnAn_Isteresi.TabIndex = 555
        Me.NUD_SogliaSgnAn_Isteresi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_SogliaSgnAn_Isteresi.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label179
        '
        Me.Label179.AutoEllipsis = True
        Me.Label179.AutoSize = True
        Me.Label179.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.Location = New System.Drawing.Point(180, 70)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(79, 12)
        Me.Label179.TabIndex = 556
        Me.Label179.Tag = "66"
        Me.Label179.Text = "ISTERESI (%)"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DUD_SogliaSgnAn_IndRif
        '
        Me.DUD_SogliaSgnAn_IndRif.BackColor = System.Drawing.Color.White
        Me.DUD_SogliaSgnAn_IndRif.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_SogliaSgnAn_IndRif.Items.Add("STESSA SCHEDA")
        Me.DUD_SogliaSgnAn_IndRif.Items.Add("0")
        Me.DUD_SogliaSgnAn_IndRif.Items.Add("1")
        Me.DUD_SogliaSgnAn_IndRif.Items.Add("2")
        Me.DUD_SogliaSgnAn_IndRif.Items.Add("3")
        Me.DUD_SogliaSgnAn_IndRif.Items.Add("4")
        Me.DUD_SogliaSgnAn_IndRif.Items.Add("5")
        Me.DUD_SogliaSgnAn_IndRif.Items.Add("6")
        Me.DUD_SogliaSgnAn_IndRif.Items.Add("7")
        Me.DUD_SogliaSgnAn_IndRif.Items.Add("8")
        Me.DUD_SogliaSgnAn_IndRif.Items.Add("9")
        Me.DUD_SogliaSgnAn_IndRif.Items.Add("10")
        Me.DUD_SogliaSgnAn_IndRif.Items.Add("11")
        Me.DUD_SogliaSgnAn_IndRif.Items.Add("12")
        Me.DUD_SogliaSgnAn_IndRif.Items.Add("13")
        Me.DUD_SogliaSgnAn_IndRif.Items.Add("14")
        Me.DUD_SogliaSgnAn_IndRif.Items.Add("15")
        Me.DUD_SogliaSgnAn_IndRif.Location = New System.Drawing.Point(15, 24)
        Me.DUD_SogliaSgnAn_IndRif.Name = "DUD_SogliaSgnAn_IndRif"
        Me.DUD_SogliaSgnAn_IndRif.ReadOnly = True
        Me.DUD_SogliaSgnAn_IndRif.Size = New System.Drawing.Size(131, 18)
        Me.DUD_SogliaSgnAn_IndRif.TabIndex = 632
        Me.DUD_SogliaSgnAn_IndRif.Text = "STESSA SCHEDA"
        Me.DUD_SogliaSgnAn_IndRif.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_SogliaAn
        '
        Me.Label_SogliaAn.AutoEllipsis = True
        Me.Label_SogliaAn.AutoSize = True
        Me.Label_SogliaAn.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SogliaAn.Location = New System.Drawing.Point(77, 8)
        Me.Label_SogliaAn.Name = "Label_SogliaAn"
        Me.Label_SogliaAn.Size = New System.Drawing.Size(190, 12)
        Me.Label_SogliaAn.TabIndex = 481
        Me.Label_SogliaAn.Tag = "63"
        Me.Label_SogliaAn.Text = "SOGLIA DI SEGNALE ANALOGICO"
        '
        'Panel_Cons_RichiestaN
        '
        Me.Panel_Cons_RichiestaN.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel_Cons_RichiestaN.Controls.Add(Me.Label_OutRichBririzo)
        Me.Panel_Cons_RichiestaN.Controls.Add(Me.DUD_C_OutBririzo)
        Me.Panel_Cons_RichiestaN.Controls.Add(Me.Pnl_OutBririzo)
        Me.Panel_Cons_RichiestaN.Enabled = False
        Me.Panel_Cons_RichiestaN.Location = New System.Drawing.Point(467, 374)
        Me.Panel_Cons_RichiestaN.Name = "Panel_Cons_RichiestaN"
        Me.Panel_Cons_RichiestaN.Size = New System.Drawing.Size(323, 114)
        Me.Panel_Cons_RichiestaN.TabIndex = 724
        '
        'Label_OutRichBririzo
        '
        Me.Label_OutRichBririzo.AutoEllipsis = True
        Me.Label_OutRichBririzo.AutoSize = True
        Me.Label_OutRichBririzo.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label_OutRichBririzo.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_OutRichBririzo.Location = New System.Drawing.Point(74, 8)
        Me.Label_OutRichBririzo.Name = "Label_OutRichBririzo"
        Me.Label_OutRichBririzo.Size = New System.Drawing.Size(175, 12)
        Me.Label_OutRichBririzo.TabIndex = 632
        Me.Label_OutRichBririzo.Tag = "68"
        Me.Label_OutRichBririzo.Text = "USCITA SU RICHIESTA BRIRIZO"
        '
        'DUD_C_OutBririzo
        '
        Me.DUD_C_OutBririzo.BackColor = System.Drawing.Color.White
        Me.DUD_C_OutBririzo.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_C_OutBririzo.ForeColor = System.Drawing.Color.Black
        Me.DUD_C_OutBririzo.Items.Add("OFF")
        Me.DUD_C_OutBririzo.Items.Add("ON")
        Me.DUD_C_OutBririzo.Location = New System.Drawing.Point(5, 6)
        Me.DUD_C_OutBririzo.Name = "DUD_C_OutBririzo"
        Me.DUD_C_OutBririzo.ReadOnly = True
        Me.DUD_C_OutBririzo.Size = New System.Drawing.Size(65, 18)
        Me.DUD_C_OutBririzo.TabIndex = 633
        Me.DUD_C_OutBririzo.Text = "OFF"
        Me.DUD_C_OutBririzo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pnl_OutBririzo
        '
        Me.Pnl_OutBririzo.BackColor = System.Drawing.Color.Lavender
        Me.Pnl_OutBririzo.Controls.Add(Me.NUD_OutBririzo_max)
        Me.Pnl_OutBririzo.Controls.Add(Me.Label182)
        Me.Pnl_OutBririzo.Controls.Add(Me.Label185)
        Me.Pnl_OutBririzo.Controls.Add(Me.Label186)
        Me.Pnl_OutBririzo.Controls.Add(Me.NUD_OutBririzo_min)
        Me.Pnl_OutBririzo.Enabled = False
        Me.Pnl_OutBririzo.Location = New System.Drawing.Point(6, 28)
        Me.Pnl_OutBririzo.Name = "Pnl_OutBririzo"
        Me.Pnl_OutBririzo.Size = New System.Drawing.Size(311, 80)
        Me.Pnl_OutBririzo.TabIndex = 631
        '
        'NUD_OutBririzo_max
        '
        Me.NUD_OutBririzo_max.BackColor = System.Drawing.Color.White
        Me.NUD_OutBririzo_max.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_OutBririzo_max.ForeColor = System.Drawing.Color.Black
        Me.NUD_OutBririzo_max.Location = New System.Drawing.Point(185, 34)
        Me.NUD_OutBririzo_max.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NUD_OutBririzo_max.Name = "NUD_OutBririzo_max"
        Me.NUD_OutBririzo_max.ReadOnly = True
        Me.NUD_OutBririzo_max.Size = New System.Drawing.Size(72, 18)
        Me.NUD_OutBririzo_max.TabIndex = 623
        Me.NUD_OutBririzo_max.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_OutBririzo_max.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        'Label182
        '
        Me.Label182.AutoEllipsis = True
        Me.Label182.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.Location = New System.Drawing.Point(12, 38)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(82, 11)
        Me.Label182.TabIndex = 624
        Me.Label182.Tag = "69"
        Me.Label182.Text = "MODULI"
        '
        'Label185
        '
        Me.Label185.AutoEllipsis = True
        Me.Label185.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.Location = New System.Drawing.Point(180, 20)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(65, 13)
        Me.Label185.TabIndex = 621
        Me.Label185.Tag = "71"
        Me.Label185.Text = "A"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label186
        '
        Me.Label186.AutoEllipsis = True
        Me.Label186.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(91, 20)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(65, 13)
        Me.Label186.TabIndex = 620
        Me.Label186.Tag = "70"
        Me.Label186.Text = "DA"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NUD_OutBririzo_min
        '
        Me.NUD_OutBririzo_min.BackColor = System.Drawing.Color.White
        Me.NUD_OutBririzo_min.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_OutBririzo_min.ForeColor = System.Drawing.Color.Black
        Me.NUD_OutBririzo_min.Location = New System.Drawing.Point(96, 34)
        Me.NUD_OutBririzo_min.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NUD_OutBririzo_min.Name = "NUD_OutBririzo_min"
        Me.NUD_OutBririzo_min.ReadOnly = True
        Me.NUD_OutBririzo_min.Size = New System.Drawing.Size(72, 18)
        Me.NUD_OutBririzo_min.TabIndex = 622
        Me.NUD_OutBririzo_min.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_OutBririzo_min.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Panel_Cons_DeltaT
        '
        Me.Panel_Cons_DeltaT.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel_Cons_DeltaT.Controls.Add(Me.Label_DiffTemp)
        Me.Panel_Cons_DeltaT.Controls.Add(Me.DUD_C_DeltaT)
        Me.Panel_Cons_DeltaT.Controls.Add(Me.Pnl_DeltaT)
        Me.Panel_Cons_DeltaT.Enabled = False
        Me.Panel_Cons_DeltaT.Location = New System.Drawing.Point(110, 206)
        Me.Panel_Cons_DeltaT.Name = "Panel_Cons_DeltaT"
        Me.Panel_Cons_DeltaT.Size = New System.Drawing.Size(348, 161)
        Me.Panel_Cons_DeltaT.TabIndex = 723
        '
        'Label_DiffTemp
        '
        Me.Label_DiffTemp.AutoEllipsis = True
        Me.Label_DiffTemp.AutoSize = True
        Me.Label_DiffTemp.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DiffTemp.Location = New System.Drawing.Point(81, 9)
        Me.Label_DiffTemp.Name = "Label_DiffTemp"
        Me.Label_DiffTemp.Size = New System.Drawing.Size(193, 12)
        Me.Label_DiffTemp.TabIndex = 632
        Me.Label_DiffTemp.Tag = "57"
        Me.Label_DiffTemp.Text = "DIFFERENZIALE DI TEMPERATURA"
        '
        'DUD_C_DeltaT
        '
        Me.DUD_C_DeltaT.BackColor = System.Drawing.Color.White
        Me.DUD_C_DeltaT.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_C_DeltaT.ForeColor = System.Drawing.Color.Black
        Me.DUD_C_DeltaT.Items.Add("OFF")
        Me.DUD_C_DeltaT.Items.Add("ON")
        Me.DUD_C_DeltaT.Location = New System.Drawing.Point(6, 6)
        Me.DUD_C_DeltaT.Name = "DUD_C_DeltaT"
        Me.DUD_C_DeltaT.ReadOnly = True
        Me.DUD_C_DeltaT.Size = New System.Drawing.Size(65, 18)
        Me.DUD_C_DeltaT.TabIndex = 577
        Me.DUD_C_DeltaT.Text = "OFF"
        Me.DUD_C_DeltaT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pnl_DeltaT
        '
        Me.Pnl_DeltaT.BackColor = System.Drawing.Color.Lavender
        Me.Pnl_DeltaT.Controls.Add(Me.GroupBox8)
        Me.Pnl_DeltaT.Controls.Add(Me.NUD_DeT_Isteresi)
        Me.Pnl_DeltaT.Controls.Add(Me.Label188)
        Me.Pnl_DeltaT.Controls.Add(Me.Label189)
        Me.Pnl_DeltaT.Controls.Add(Me.DUD_DeT_SondaA)
        Me.Pnl_DeltaT.Controls.Add(Me.DUD_DeT_SondaB)
        Me.Pnl_DeltaT.Controls.Add(Me.Label190)
        Me.Pnl_DeltaT.Controls.Add(Me.Label191)
        Me.Pnl_DeltaT.Controls.Add(Me.DUD_DeT_IndRif)
        Me.Pnl_DeltaT.Enabled = False
        Me.Pnl_DeltaT.Location = New System.Drawing.Point(6, 28)
        Me.Pnl_DeltaT.Name = "Pnl_DeltaT"
        Me.Pnl_DeltaT.Size = New System.Drawing.Size(336, 128)
        Me.Pnl_DeltaT.TabIndex = 631
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.NUD_DeT_Diff)
        Me.GroupBox8.Controls.Add(Me.RB_DeT_Inf)
        Me.GroupBox8.Controls.Add(Me.RB_DeT_Sup)
        Me.GroupBox8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(15, 57)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(145, 59)
        Me.GroupBox8.TabIndex = 637
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Tag = "61"
        Me.GroupBox8.Text = "DIFFERENZIALE (°C)"
        '
        'NUD_DeT_Diff
        '
        Me.NUD_DeT_Diff.BackColor = System.Drawing.Color.White
        Me.NUD_DeT_Diff.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_DeT_Diff.ForeColor = System.Drawing.Color.Black
        Me.NUD_DeT_Diff.Location = New System.Drawing.Point(51, 27)
        Me.NUD_DeT_Diff.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.NUD_DeT_Diff.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_DeT_Diff.Name = "NUD_DeT_Diff"
        Me.NUD_DeT_Diff.ReadOnly = True
        Me.NUD_DeT_Diff.Size = New System.Drawing.Size(80, 18)
        Me.NUD_DeT_Diff.TabIndex = 617
        Me.NUD_DeT_Diff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_DeT_Diff.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'RB_DeT_Inf
        '
        Me.RB_DeT_Inf.AutoSize = True
        Me.RB_DeT_Inf.Location = New System.Drawing.Point(11, 36)
        Me.RB_DeT_Inf.Name = "RB_DeT_Inf"
        Me.RB_DeT_Inf.Size = New System.Drawing.Size(34, 17)
        Me.RB_DeT_Inf.TabIndex = 622
        Me.RB_DeT_Inf.Text = "<"
        Me.RB_DeT_Inf.UseVisualStyleBackColor = True
        '
        'RB_DeT_Sup
        '
        Me.RB_DeT_Sup.AutoSize = True
        Me.RB_DeT_Sup.Checked = True
        Me.RB_DeT_Sup.Location = New System.Drawing.Point(11, 19)
        Me.RB_DeT_Sup.Name = "RB_DeT_Sup"
        Me.RB_DeT_Sup.Size = New System.Drawing.Size(34, 17)
        Me.RB_DeT_Sup.TabIndex = 621
        Me.RB_DeT_Sup.TabStop = True
        Me.RB_DeT_Sup.Text = ">"
        Me.RB_DeT_Sup.UseVisualStyleBackColor = True
        '
        'NUD_DeT_Isteresi
        '
        Me.NUD_DeT_Isteresi.BackColor = System.Drawing.Color.White
        Me.NUD_DeT_Isteresi.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_DeT_Isteresi.ForeColor = System.Drawing.Color.Black
        Me.NUD_DeT_Isteresi.Location = New System.Drawing.Point(173, 84)
        Me.NUD_DeT_Isteresi.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NUD_DeT_Isteresi.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_DeT_Isteresi.Name = "NUD_DeT_Isteresi"
        Me.NUD_DeT_Isteresi.ReadOnly = True
        Me.NUD_DeT_Isteresi.Size = New System.Drawing.Size(72, 18)
        Me.NUD_DeT_Isteresi.TabIndex = 580
        Me.NUD_DeT_Isteresi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_DeT_Isteresi.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label188
        '
        Me.Label188.AutoEllipsis = True
        Me.Label188.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.Location = New System.Drawing.Point(171, 70)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(74, 13)
        Me.Label188.TabIndex = 581
        Me.Label188.Tag = "62"
        Me.Label188.Text = "ISTERESI"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label189
        '
        Me.Label189.AutoEllipsis = True
        Me.Label189.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.Location = New System.Drawing.Point(171, 10)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(74, 13)
        Me.Label189.TabIndex = 635
        Me.Label189.Tag = "59"
        Me.Label189.Text = "SONDA A"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DUD_DeT_SondaA
        '
        Me.DUD_DeT_SondaA.BackColor = System.Drawing.Color.White
        Me.DUD_DeT_SondaA.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_DeT_SondaA.Items.Add("PT1")
        Me.DUD_DeT_SondaA.Items.Add("PT2")
        Me.DUD_DeT_SondaA.Items.Add("PT3")
        Me.DUD_DeT_SondaA.Items.Add("NTC")
        Me.DUD_DeT_SondaA.Items.Add("EXT")
        Me.DUD_DeT_SondaA.Location = New System.Drawing.Point(173, 24)
        Me.DUD_DeT_SondaA.Name = "DUD_DeT_SondaA"
        Me.DUD_DeT_SondaA.ReadOnly = True
        Me.DUD_DeT_SondaA.Size = New System.Drawing.Size(72, 18)
        Me.DUD_DeT_SondaA.TabIndex = 633
        Me.DUD_DeT_SondaA.Text = "PT1"
        Me.DUD_DeT_SondaA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DUD_DeT_SondaB
        '
        Me.DUD_DeT_SondaB.BackColor = System.Drawing.Color.White
        Me.DUD_DeT_SondaB.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_DeT_SondaB.Items.Add("PT1")
        Me.DUD_DeT_SondaB.Items.Add("PT2")
        Me.DUD_DeT_SondaB.Items.Add("PT3")
        Me.DUD_DeT_SondaB.Items.Add("NTC")
        Me.DUD_DeT_SondaB.Items.Add("EXT")
        Me.DUD_DeT_SondaB.Items.Add("OFF")
        Me.DUD_DeT_SondaB.Location = New System.Drawing.Point(251, 24)
        Me.DUD_DeT_SondaB.Name = "DUD_DeT_SondaB"
        Me.DUD_DeT_SondaB.ReadOnly = True
        Me.DUD_DeT_SondaB.Size = New System.Drawing.Size(72, 18)
        Me.DUD_DeT_SondaB.TabIndex = 634
        Me.DUD_DeT_SondaB.Text = "PT1"
        Me.DUD_DeT_SondaB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label190
        '
        Me.Label190.AutoEllipsis = True
        Me.Label190.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.Location = New System.Drawing.Point(251, 10)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(72, 13)
        Me.Label190.TabIndex = 636
        Me.Label190.Tag = "60"
        Me.Label190.Text = "SONDA B"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label191
        '
        Me.Label191.AutoEllipsis = True
        Me.Label191.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.Location = New System.Drawing.Point(13, 10)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(149, 13)
        Me.Label191.TabIndex = 631
        Me.Label191.Tag = "58"
        Me.Label191.Text = "SCHEDA DI RIFERIMENTO"
        '
        'DUD_DeT_IndRif
        '
        Me.DUD_DeT_IndRif.BackColor = System.Drawing.Color.White
        Me.DUD_DeT_IndRif.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_DeT_IndRif.Items.Add("STESSA SCHEDA")
        Me.DUD_DeT_IndRif.Items.Add("0")
        Me.DUD_DeT_IndRif.Items.Add("1")
        Me.DUD_DeT_IndRif.Items.Add("2")
        Me.DUD_DeT_IndRif.Items.Add("3")
        Me.DUD_DeT_IndRif.Items.Add("4")
        Me.DUD_DeT_IndRif.Items.Add("5")
        Me.DUD_DeT_IndRif.Items.Add("6")
        Me.DUD_DeT_IndRif.Items.Add("7")
        Me.DUD_DeT_IndRif.Items.Add("8")
        Me.DUD_DeT_IndRif.Items.Add("9")
        Me.DUD_DeT_IndRif.Items.Add("10")
        Me.DUD_DeT_IndRif.Items.Add("11")
        Me.DUD_DeT_IndRif.Items.Add("12")
        Me.DUD_DeT_IndRif.Items.Add("13")
        Me.DUD_DeT_IndRif.Items.Add("14")
        Me.DUD_DeT_IndRif.Items.Add("15")
        Me.DUD_DeT_IndRif.Location = New System.Drawing.Point(15, 24)
        Me.DUD_DeT_IndRif.Name = "DUD_DeT_IndRif"
        Me.DUD_DeT_IndRif.ReadOnly = True
        Me.DUD_DeT_IndRif.Size = New System.Drawing.Size(131, 18)
        Me.DUD_DeT_IndRif.TabIndex = 632
        Me.DUD_DeT_IndRif.Text = "STESSA SCHEDA"
        Me.DUD_DeT_IndRif.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel_Cons_SogliaT
        '
        Me.Panel_Cons_SogliaT.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel_Cons_SogliaT.Controls.Add(Me.Pnl_SogliaT)
        Me.Panel_Cons_SogliaT.Controls.Add(Me.Label_SogliaTemp)
        Me.Panel_Cons_SogliaT.Controls.Add(Me.DUD_C_SogliaT)
        Me.Panel_Cons_SogliaT.Enabled = False
        Me.Panel_Cons_SogliaT.Location = New System.Drawing.Point(467, 28)
        Me.Panel_Cons_SogliaT.Name = "Panel_Cons_SogliaT"
        Me.Panel_Cons_SogliaT.Size = New System.Drawing.Size(323, 339)
        Me.Panel_Cons_SogliaT.TabIndex = 722
        '
        'Pnl_SogliaT
        '
        Me.Pnl_SogliaT.BackColor = System.Drawing.Color.Lavender
        Me.Pnl_SogliaT.Controls.Add(Me.CB_SogliaT_EXT)
        Me.Pnl_SogliaT.Controls.Add(Me.Panel_ST_EXT)
        Me.Pnl_SogliaT.Controls.Add(Me.GroupBox3)
        Me.Pnl_SogliaT.Controls.Add(Me.GroupBox2)
        Me.Pnl_SogliaT.Controls.Add(Me.NUD_SogliaT_IndRif)
        Me.Pnl_SogliaT.Controls.Add(Me.Label24)
        Me.Pnl_SogliaT.Controls.Add(Me.NUD_SogliaT_Isteresi)
        Me.Pnl_SogliaT.Controls.Add(Me.Label193)
        Me.Pnl_SogliaT.Enabled = False
        Me.Pnl_SogliaT.Location = New System.Drawing.Point(6, 28)
        Me.Pnl_SogliaT.Name = "Pnl_SogliaT"
        Me.Pnl_SogliaT.Size = New System.Drawing.Size(311, 306)
        Me.Pnl_SogliaT.TabIndex = 631
        '
        'CB_SogliaT_EXT
        '
        Me.CB_SogliaT_EXT.AutoSize = True
        Me.CB_SogliaT_EXT.BackColor = System.Drawing.Color.Transparent
        Me.CB_SogliaT_EXT.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_SogliaT_EXT.ForeColor = System.Drawing.Color.Black
        Me.CB_SogliaT_EXT.Location = New System.Drawing.Point(80, 267)
        Me.CB_SogliaT_EXT.Name = "CB_SogliaT_EXT"
        Me.CB_SogliaT_EXT.Size = New System.Drawing.Size(45, 16)
        Me.CB_SogliaT_EXT.TabIndex = 662
        Me.CB_SogliaT_EXT.Text = "EXT"
        Me.CB_SogliaT_EXT.UseVisualStyleBackColor = False
        '
        'Panel_ST_EXT
        '
        Me.Panel_ST_EXT.Controls.Add(Me.RB_SogliaT_EXT_Sup)
        Me.Panel_ST_EXT.Controls.Add(Me.RB_SogliaT_EXT_Inf)
        Me.Panel_ST_EXT.Controls.Add(Me.NUD_SogliaT_Temp_EXT)
        Me.Panel_ST_EXT.Enabled = False
        Me.Panel_ST_EXT.Location = New System.Drawing.Point(127, 255)
        Me.Panel_ST_EXT.Name = "Panel_ST_EXT"
        Me.Panel_ST_EXT.Size = New System.Drawing.Size(89, 38)
        Me.Panel_ST_EXT.TabIndex = 663
        '
        'RB_SogliaT_EXT_Sup
        '
        Me.RB_SogliaT_EXT_Sup.AutoSize = True
        Me.RB_SogliaT_EXT_Sup.Location = New System.Drawing.Point(3, 3)
        Me.RB_SogliaT_EXT_Sup.Name = "RB_SogliaT_EXT_Sup"
        Me.RB_SogliaT_EXT_Sup.Size = New System.Drawing.Size(34, 17)
    End Sub

End Class
