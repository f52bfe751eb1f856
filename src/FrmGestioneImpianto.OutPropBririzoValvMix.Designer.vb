Partial Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'DUD_C_Out_Prop_Bririzo
        '
        Me.DUD_C_Out_Prop_Bririzo.Location = New System.Drawing.Point(5, 6)
        Me.DUD_C_Out_Prop_Bririzo.Name = "DUD_C_Out_Prop_Bririzo"
        Me.DUD_C_Out_Prop_Bririzo.ReadOnly = True
        Me.DUD_C_Out_Prop_Bririzo.Size = New System.Drawing.Size(61, 18)
        Me.DUD_C_Out_Prop_Bririzo.TabIndex = 633
        Me.DUD_C_Out_Prop_Bririzo.Text = "OFF"
        Me.DUD_C_Out_Prop_Bririzo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pnl_Out_Prop_Bririzo
        '
        Me.Pnl_Out_Prop_Bririzo.BackColor = System.Drawing.Color.Lavender
        Me.Pnl_Out_Prop_Bririzo.Controls.Add(Me.Label98)
        Me.Pnl_Out_Prop_Bririzo.Controls.Add(Me.Label99)
        Me.Pnl_Out_Prop_Bririzo.Controls.Add(Me.NUD_Out_Prop_Bririzo_ModMax)
        Me.Pnl_Out_Prop_Bririzo.Controls.Add(Me.Label58)
        Me.Pnl_Out_Prop_Bririzo.Controls.Add(Me.Label59)
        Me.Pnl_Out_Prop_Bririzo.Controls.Add(Me.Label97)
        Me.Pnl_Out_Prop_Bririzo.Controls.Add(Me.NUD_Out_Prop_Bririzo_ModMin)
        Me.Pnl_Out_Prop_Bririzo.Controls.Add(Me.NUD_Out_Prop_Bririzo_OutMax)
        Me.Pnl_Out_Prop_Bririzo.Controls.Add(Me.NUD_Out_Prop_Bririzo_OutMin)
        Me.Pnl_Out_Prop_Bririzo.Controls.Add(Me.Label60)
        Me.Pnl_Out_Prop_Bririzo.Enabled = False
        Me.Pnl_Out_Prop_Bririzo.Location = New System.Drawing.Point(6, 28)
        Me.Pnl_Out_Prop_Bririzo.Name = "Pnl_Out_Prop_Bririzo"
        Me.Pnl_Out_Prop_Bririzo.Size = New System.Drawing.Size(353, 113)
        Me.Pnl_Out_Prop_Bririzo.TabIndex = 631
        '
        'Label98
        '
        Me.Label98.AutoEllipsis = True
        Me.Label98.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(185, 54)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(58, 13)
        Me.Label98.TabIndex = 635
        Me.Label98.Tag = "43"
        Me.Label98.Text = "MAX"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label99
        '
        Me.Label99.AutoEllipsis = True
        Me.Label99.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(96, 54)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(58, 13)
        Me.Label99.TabIndex = 634
        Me.Label99.Tag = "42"
        Me.Label99.Text = "MIN"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NUD_Out_Prop_Bririzo_ModMax
        '
        Me.NUD_Out_Prop_Bririzo_ModMax.BackColor = System.Drawing.Color.White
        Me.NUD_Out_Prop_Bririzo_ModMax.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_Out_Prop_Bririzo_ModMax.ForeColor = System.Drawing.Color.Black
        Me.NUD_Out_Prop_Bririzo_ModMax.Location = New System.Drawing.Point(184, 29)
        Me.NUD_Out_Prop_Bririzo_ModMax.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NUD_Out_Prop_Bririzo_ModMax.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Out_Prop_Bririzo_ModMax.Name = "NUD_Out_Prop_Bririzo_ModMax"
        Me.NUD_Out_Prop_Bririzo_ModMax.ReadOnly = True
        Me.NUD_Out_Prop_Bririzo_ModMax.Size = New System.Drawing.Size(61, 18)
        Me.NUD_Out_Prop_Bririzo_ModMax.TabIndex = 632
        Me.NUD_Out_Prop_Bririzo_ModMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_Out_Prop_Bririzo_ModMax.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label58
        '
        Me.Label58.AutoEllipsis = True
        Me.Label58.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(13, 33)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(79, 11)
        Me.Label58.TabIndex = 633
        Me.Label58.Tag = "69"
        Me.Label58.Text = "MODULI"
        '
        'Label59
        '
        Me.Label59.AutoEllipsis = True
        Me.Label59.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(181, 15)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(64, 13)
        Me.Label59.TabIndex = 630
        Me.Label59.Tag = "71"
        Me.Label59.Text = "A"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Me.Label97.AutoEllipsis = True
        Me.Label97.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(92, 15)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(64, 13)
        Me.Label97.TabIndex = 629
        Me.Label97.Tag = "70"
        Me.Label97.Text = "DA"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NUD_Out_Prop_Bririzo_ModMin
        '
        Me.NUD_Out_Prop_Bririzo_ModMin.BackColor = System.Drawing.Color.White
        Me.NUD_Out_Prop_Bririzo_ModMin.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_Out_Prop_Bririzo_ModMin.ForeColor = System.Drawing.Color.Black
        Me.NUD_Out_Prop_Bririzo_ModMin.Location = New System.Drawing.Point(95, 29)
        Me.NUD_Out_Prop_Bririzo_ModMin.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NUD_Out_Prop_Bririzo_ModMin.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Out_Prop_Bririzo_ModMin.Name = "NUD_Out_Prop_Bririzo_ModMin"
        Me.NUD_Out_Prop_Bririzo_ModMin.ReadOnly = True
        Me.NUD_Out_Prop_Bririzo_ModMin.Size = New System.Drawing.Size(61, 18)
        Me.NUD_Out_Prop_Bririzo_ModMin.TabIndex = 631
        Me.NUD_Out_Prop_Bririzo_ModMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_Out_Prop_Bririzo_ModMin.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_Out_Prop_Bririzo_OutMax
        '
        Me.NUD_Out_Prop_Bririzo_OutMax.BackColor = System.Drawing.Color.White
        Me.NUD_Out_Prop_Bririzo_OutMax.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_Out_Prop_Bririzo_OutMax.ForeColor = System.Drawing.Color.Black
        Me.NUD_Out_Prop_Bririzo_OutMax.Location = New System.Drawing.Point(184, 68)
        Me.NUD_Out_Prop_Bririzo_OutMax.Name = "NUD_Out_Prop_Bririzo_OutMax"
        Me.NUD_Out_Prop_Bririzo_OutMax.ReadOnly = True
        Me.NUD_Out_Prop_Bririzo_OutMax.Size = New System.Drawing.Size(61, 18)
        Me.NUD_Out_Prop_Bririzo_OutMax.TabIndex = 628
        Me.NUD_Out_Prop_Bririzo_OutMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUD_Out_Prop_Bririzo_OutMin
        '
        Me.NUD_Out_Prop_Bririzo_OutMin.BackColor = System.Drawing.Color.White
        Me.NUD_Out_Prop_Bririzo_OutMin.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_Out_Prop_Bririzo_OutMin.ForeColor = System.Drawing.Color.Black
        Me.NUD_Out_Prop_Bririzo_OutMin.Location = New System.Drawing.Point(95, 68)
        Me.NUD_Out_Prop_Bririzo_OutMin.Name = "NUD_Out_Prop_Bririzo_OutMin"
        Me.NUD_Out_Prop_Bririzo_OutMin.ReadOnly = True
        Me.NUD_Out_Prop_Bririzo_OutMin.Size = New System.Drawing.Size(61, 18)
        Me.NUD_Out_Prop_Bririzo_OutMin.TabIndex = 626
        Me.NUD_Out_Prop_Bririzo_OutMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label60
        '
        Me.Label60.AutoEllipsis = True
        Me.Label60.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(13, 72)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(79, 11)
        Me.Label60.TabIndex = 625
        Me.Label60.Tag = "47"
        Me.Label60.Text = "USCITE"
        '
        'Panel_Cons_Mod
        '
        Me.Panel_Cons_Mod.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel_Cons_Mod.Controls.Add(Me.Label_OutMod)
        Me.Panel_Cons_Mod.Controls.Add(Me.DUD_C_OutMod)
        Me.Panel_Cons_Mod.Controls.Add(Me.Pnl_OutMod)
        Me.Panel_Cons_Mod.Enabled = False
        Me.Panel_Cons_Mod.Location = New System.Drawing.Point(1170, 364)
        Me.Panel_Cons_Mod.Name = "Panel_Cons_Mod"
        Me.Panel_Cons_Mod.Size = New System.Drawing.Size(365, 167)
        Me.Panel_Cons_Mod.TabIndex = 729
        Me.Panel_Cons_Mod.Visible = False
        '
        'Label_OutMod
        '
        Me.Label_OutMod.AutoEllipsis = True
        Me.Label_OutMod.AutoSize = True
        Me.Label_OutMod.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_OutMod.Location = New System.Drawing.Point(74, 7)
        Me.Label_OutMod.Name = "Label_OutMod"
        Me.Label_OutMod.Size = New System.Drawing.Size(121, 12)
        Me.Label_OutMod.TabIndex = 632
        Me.Label_OutMod.Tag = "108"
        Me.Label_OutMod.Text = "USCITA MODULANTE"
        '
        'DUD_C_OutMod
        '
        Me.DUD_C_OutMod.BackColor = System.Drawing.Color.White
        Me.DUD_C_OutMod.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_C_OutMod.ForeColor = System.Drawing.Color.Black
        Me.DUD_C_OutMod.Items.Add("OFF")
        Me.DUD_C_OutMod.Items.Add("ON")
        Me.DUD_C_OutMod.Location = New System.Drawing.Point(5, 5)
        Me.DUD_C_OutMod.Name = "DUD_C_OutMod"
        Me.DUD_C_OutMod.ReadOnly = True
        Me.DUD_C_OutMod.Size = New System.Drawing.Size(65, 18)
        Me.DUD_C_OutMod.TabIndex = 633
        Me.DUD_C_OutMod.Text = "OFF"
        Me.DUD_C_OutMod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pnl_OutMod
        '
        Me.Pnl_OutMod.BackColor = System.Drawing.Color.Lavender
        Me.Pnl_OutMod.Controls.Add(Me.Label108)
        Me.Pnl_OutMod.Controls.Add(Me.DUD_OutMod_IndRif)
        Me.Pnl_OutMod.Controls.Add(Me.NUD_OutMod_ModStart)
        Me.Pnl_OutMod.Controls.Add(Me.Label223)
        Me.Pnl_OutMod.Controls.Add(Me.DUD_OutMod_SondaA)
        Me.Pnl_OutMod.Controls.Add(Me.DUD_OutMod_SondaB)
        Me.Pnl_OutMod.Controls.Add(Me.Label226)
        Me.Pnl_OutMod.Controls.Add(Me.NUD_OutMod_DiffMax)
        Me.Pnl_OutMod.Controls.Add(Me.Label246)
        Me.Pnl_OutMod.Controls.Add(Me.Label247)
        Me.Pnl_OutMod.Controls.Add(Me.Label248)
        Me.Pnl_OutMod.Controls.Add(Me.NUD_OutMod_DiffMin)
        Me.Pnl_OutMod.Enabled = False
        Me.Pnl_OutMod.Location = New System.Drawing.Point(6, 28)
        Me.Pnl_OutMod.Name = "Pnl_OutMod"
        Me.Pnl_OutMod.Size = New System.Drawing.Size(353, 134)
        Me.Pnl_OutMod.TabIndex = 631
        '
        'Label108
        '
        Me.Label108.AutoEllipsis = True
        Me.Label108.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(10, 13)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(197, 13)
        Me.Label108.TabIndex = 632
        Me.Label108.Tag = "58"
        Me.Label108.Text = "SCHEDA DI RIFERIMENTO"
        '
        'DUD_OutMod_IndRif
        '
        Me.DUD_OutMod_IndRif.BackColor = System.Drawing.Color.White
        Me.DUD_OutMod_IndRif.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_OutMod_IndRif.Items.Add("STESSA SCHEDA")
        Me.DUD_OutMod_IndRif.Items.Add("0")
        Me.DUD_OutMod_IndRif.Items.Add("1")
        Me.DUD_OutMod_IndRif.Items.Add("2")
        Me.DUD_OutMod_IndRif.Items.Add("3")
        Me.DUD_OutMod_IndRif.Items.Add("4")
        Me.DUD_OutMod_IndRif.Items.Add("5")
        Me.DUD_OutMod_IndRif.Items.Add("6")
        Me.DUD_OutMod_IndRif.Items.Add("7")
        Me.DUD_OutMod_IndRif.Items.Add("8")
        Me.DUD_OutMod_IndRif.Items.Add("9")
        Me.DUD_OutMod_IndRif.Items.Add("10")
        Me.DUD_OutMod_IndRif.Items.Add("11")
        Me.DUD_OutMod_IndRif.Items.Add("12")
        Me.DUD_OutMod_IndRif.Items.Add("13")
        Me.DUD_OutMod_IndRif.Items.Add("14")
        Me.DUD_OutMod_IndRif.Items.Add("15")
        Me.DUD_OutMod_IndRif.Location = New System.Drawing.Point(211, 11)
        Me.DUD_OutMod_IndRif.Name = "DUD_OutMod_IndRif"
        Me.DUD_OutMod_IndRif.ReadOnly = True
        Me.DUD_OutMod_IndRif.Size = New System.Drawing.Size(131, 18)
        Me.DUD_OutMod_IndRif.TabIndex = 633
        Me.DUD_OutMod_IndRif.Text = "STESSA SCHEDA"
        Me.DUD_OutMod_IndRif.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUD_OutMod_ModStart
        '
        Me.NUD_OutMod_ModStart.BackColor = System.Drawing.Color.White
        Me.NUD_OutMod_ModStart.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_OutMod_ModStart.ForeColor = System.Drawing.Color.Black
        Me.NUD_OutMod_ModStart.Location = New System.Drawing.Point(211, 106)
        Me.NUD_OutMod_ModStart.Name = "NUD_OutMod_ModStart"
        Me.NUD_OutMod_ModStart.ReadOnly = True
        Me.NUD_OutMod_ModStart.Size = New System.Drawing.Size(131, 18)
        Me.NUD_OutMod_ModStart.TabIndex = 631
        Me.NUD_OutMod_ModStart.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label223
        '
        Me.Label223.AutoEllipsis = True
        Me.Label223.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.Location = New System.Drawing.Point(10, 32)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(197, 13)
        Me.Label223.TabIndex = 629
        Me.Label223.Tag = "59"
        Me.Label223.Text = "SONDA A"
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DUD_OutMod_SondaA
        '
        Me.DUD_OutMod_SondaA.BackColor = System.Drawing.Color.White
        Me.DUD_OutMod_SondaA.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_OutMod_SondaA.Items.Add("PT1")
        Me.DUD_OutMod_SondaA.Items.Add("PT2")
        Me.DUD_OutMod_SondaA.Items.Add("PT3")
        Me.DUD_OutMod_SondaA.Items.Add("NTC")
        Me.DUD_OutMod_SondaA.Items.Add("EXT")
        Me.DUD_OutMod_SondaA.Location = New System.Drawing.Point(211, 30)
        Me.DUD_OutMod_SondaA.Name = "DUD_OutMod_SondaA"
        Me.DUD_OutMod_SondaA.ReadOnly = True
        Me.DUD_OutMod_SondaA.Size = New System.Drawing.Size(131, 18)
        Me.DUD_OutMod_SondaA.TabIndex = 627
        Me.DUD_OutMod_SondaA.Text = "PT1"
        Me.DUD_OutMod_SondaA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DUD_OutMod_SondaB
        '
        Me.DUD_OutMod_SondaB.BackColor = System.Drawing.Color.White
        Me.DUD_OutMod_SondaB.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_OutMod_SondaB.Items.Add("PT1")
        Me.DUD_OutMod_SondaB.Items.Add("PT2")
        Me.DUD_OutMod_SondaB.Items.Add("PT3")
        Me.DUD_OutMod_SondaB.Items.Add("NTC")
        Me.DUD_OutMod_SondaB.Items.Add("EXT")
        Me.DUD_OutMod_SondaB.Items.Add("OFF")
        Me.DUD_OutMod_SondaB.Location = New System.Drawing.Point(211, 49)
        Me.DUD_OutMod_SondaB.Name = "DUD_OutMod_SondaB"
        Me.DUD_OutMod_SondaB.ReadOnly = True
        Me.DUD_OutMod_SondaB.Size = New System.Drawing.Size(131, 18)
        Me.DUD_OutMod_SondaB.TabIndex = 628
        Me.DUD_OutMod_SondaB.Text = "PT1"
        Me.DUD_OutMod_SondaB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label226
        '
        Me.Label226.AutoEllipsis = True
        Me.Label226.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.Location = New System.Drawing.Point(10, 51)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(197, 13)
        Me.Label226.TabIndex = 630
        Me.Label226.Tag = "60"
        Me.Label226.Text = "SONDA B"
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NUD_OutMod_DiffMax
        '
        Me.NUD_OutMod_DiffMax.BackColor = System.Drawing.Color.White
        Me.NUD_OutMod_DiffMax.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_OutMod_DiffMax.ForeColor = System.Drawing.Color.Black
        Me.NUD_OutMod_DiffMax.Location = New System.Drawing.Point(211, 87)
        Me.NUD_OutMod_DiffMax.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.NUD_OutMod_DiffMax.Name = "NUD_OutMod_DiffMax"
        Me.NUD_OutMod_DiffMax.ReadOnly = True
        Me.NUD_OutMod_DiffMax.Size = New System.Drawing.Size(131, 18)
        Me.NUD_OutMod_DiffMax.TabIndex = 623
        Me.NUD_OutMod_DiffMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_OutMod_DiffMax.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label246
        '
        Me.Label246.AutoEllipsis = True
        Me.Label246.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label246.Location = New System.Drawing.Point(10, 90)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(197, 13)
        Me.Label246.TabIndex = 624
        Me.Label246.Tag = "106"
        Me.Label246.Text = "DIFFERENZIALE MAX (°C)"
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label247
        '
        Me.Label247.AutoEllipsis = True
        Me.Label247.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label247.Location = New System.Drawing.Point(10, 108)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(197, 13)
        Me.Label247.TabIndex = 621
        Me.Label247.Tag = "109"
        Me.Label247.Text = "MODULAZIONE DI START (%)"
        Me.Label247.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label248
        '
        Me.Label248.AutoEllipsis = True
        Me.Label248.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label248.Location = New System.Drawing.Point(10, 70)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(197, 13)
        Me.Label248.TabIndex = 620
        Me.Label248.Tag = "105"
        Me.Label248.Text = "DIFFERENZIALE MIN (°C)"
        Me.Label248.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NUD_OutMod_DiffMin
        '
        Me.NUD_OutMod_DiffMin.BackColor = System.Drawing.Color.White
        Me.NUD_OutMod_DiffMin.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_OutMod_DiffMin.ForeColor = System.Drawing.Color.Black
        Me.NUD_OutMod_DiffMin.Location = New System.Drawing.Point(211, 68)
        Me.NUD_OutMod_DiffMin.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.NUD_OutMod_DiffMin.Name = "NUD_OutMod_DiffMin"
        Me.NUD_OutMod_DiffMin.ReadOnly = True
        Me.NUD_OutMod_DiffMin.Size = New System.Drawing.Size(131, 18)
        Me.NUD_OutMod_DiffMin.TabIndex = 622
        Me.NUD_OutMod_DiffMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_OutMod_DiffMin.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Panel_Cons_ValvMix
        '
        Me.Panel_Cons_ValvMix.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel_Cons_ValvMix.Controls.Add(Me.Label_OutValvMix)
        Me.Panel_Cons_ValvMix.Controls.Add(Me.DUD_C_OutValvMix)
        Me.Panel_Cons_ValvMix.Controls.Add(Me.Pnl_OutValvMix)
        Me.Panel_Cons_ValvMix.Enabled = False
        Me.Panel_Cons_ValvMix.Location = New System.Drawing.Point(799, 28)
        Me.Panel_Cons_ValvMix.Name = "Panel_Cons_ValvMix"
        Me.Panel_Cons_ValvMix.Size = New System.Drawing.Size(365, 460)
        Me.Panel_Cons_ValvMix.TabIndex = 728
        Me.Panel_Cons_ValvMix.Visible = False
        '
        'Label_OutValvMix
        '
        Me.Label_OutValvMix.AutoEllipsis = True
        Me.Label_OutValvMix.AutoSize = True
        Me.Label_OutValvMix.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_OutValvMix.Location = New System.Drawing.Point(172, 9)
        Me.Label_OutValvMix.Name = "Label_OutValvMix"
        Me.Label_OutValvMix.Size = New System.Drawing.Size(171, 12)
        Me.Label_OutValvMix.TabIndex = 632
        Me.Label_OutValvMix.Tag = "81"
        Me.Label_OutValvMix.Text = "USCITA VALV. MISCELATRICE"
        '
        'DUD_C_OutValvMix
        '
        Me.DUD_C_OutValvMix.BackColor = System.Drawing.Color.White
        Me.DUD_C_OutValvMix.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_C_OutValvMix.ForeColor = System.Drawing.Color.Black
        Me.DUD_C_OutValvMix.Items.Add("OFF")
        Me.DUD_C_OutValvMix.Items.Add("P.TO FISSO - CLIMATICO")
        Me.DUD_C_OutValvMix.Items.Add("0-10 V")
        Me.DUD_C_OutValvMix.Items.Add("4-20 mA")
        Me.DUD_C_OutValvMix.Location = New System.Drawing.Point(5, 6)
        Me.DUD_C_OutValvMix.Name = "DUD_C_OutValvMix"
        Me.DUD_C_OutValvMix.ReadOnly = True
        Me.DUD_C_OutValvMix.Size = New System.Drawing.Size(160, 18)
        Me.DUD_C_OutValvMix.TabIndex = 633
        Me.DUD_C_OutValvMix.Tag = ""
        Me.DUD_C_OutValvMix.Text = "OFF"
        Me.DUD_C_OutValvMix.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pnl_OutValvMix
        '
        Me.Pnl_OutValvMix.BackColor = System.Drawing.Color.Lavender
        Me.Pnl_OutValvMix.Controls.Add(Me.DUD_OutValvMix_IndSondaRif)
        Me.Pnl_OutValvMix.Controls.Add(Me.Label90)
        Me.Pnl_OutValvMix.Controls.Add(Me.DUD__OutValvMix_F_CurvaClimatica)
        Me.Pnl_OutValvMix.Controls.Add(Me.DUD__OutValvMix_C_CurvaClimatica)
        Me.Pnl_OutValvMix.Controls.Add(Me.Label45)
        Me.Pnl_OutValvMix.Controls.Add(Me.NUD__OutValvMix_C_TCR)
        Me.Pnl_OutValvMix.Controls.Add(Me.NUD__OutValvMix_C_TCC)
        Me.Pnl_OutValvMix.Controls.Add(Me.NUD__OutValvMix_F_TCC)
        Me.Pnl_OutValvMix.Controls.Add(Me.NUD__OutValvMix_F_TCR)
        Me.Pnl_OutValvMix.Controls.Add(Me.Label43)
        Me.Pnl_OutValvMix.Controls.Add(Me.DUD_OutValvMix_Consensi_PS)
        Me.Pnl_OutValvMix.Controls.Add(Me.DUD_OutValvMix_InputDGT)
        Me.Pnl_OutValvMix.Controls.Add(Me.Label44)
        Me.Pnl_OutValvMix.Controls.Add(Me.Label19)
        Me.Pnl_OutValvMix.Controls.Add(Me.DUD_OutValvMix_ProgrOrario)
        Me.Pnl_OutValvMix.Controls.Add(Me.Label70)
        Me.Pnl_OutValvMix.Controls.Add(Me.Label71)
        Me.Pnl_OutValvMix.Controls.Add(Me.NUD__OutValvMix_C_PFR)
        Me.Pnl_OutValvMix.Controls.Add(Me.Label72)
        Me.Pnl_OutValvMix.Controls.Add(Me.Label73)
        Me.Pnl_OutValvMix.Controls.Add(Me.Label100)
        Me.Pnl_OutValvMix.Controls.Add(Me.Label106)
        Me.Pnl_OutValvMix.Controls.Add(Me.Label155)
        Me.Pnl_OutValvMix.Controls.Add(Me.DUD_OutValvMix_RichCald)
        Me.Pnl_OutValvMix.Controls.Add(Me.NUD_OutValvMix_PerCamp)
        Me.Pnl_OutValvMix.Controls.Add(Me.NUD__OutValvMix_F_LMinC)
        Me.Pnl_OutValvMix.Controls.Add(Me.Label156)
        Me.Pnl_OutValvMix.Controls.Add(Me.Label157)
        Me.Pnl_OutValvMix.Controls.Add(Me.Label158)
        Me.Pnl_OutValvMix.Controls.Add(Me.Label159)
        Me.Pnl_OutValvMix.Controls.Add(Me.NUD_OutValvMix_DiffCald)
        Me.Pnl_OutValvMix.Controls.Add(Me.NUD__OutValvMix_F_PFR)
        Me.Pnl_OutValvMix.Controls.Add(Me.NUD_OutValvMix_PidD)
        Me.Pnl_OutValvMix.Controls.Add(Me.NUD__OutValvMix_C_PFC)
        Me.Pnl_OutValvMix.Controls.Add(Me.DUD_OutValvMix_TipoFunz)
        Me.Pnl_OutValvMix.Controls.Add(Me.NUD__OutValvMix_C_LMaxC)
        Me.Pnl_OutValvMix.Controls.Add(Me.Label160)
        Me.Pnl_OutValvMix.Controls.Add(Me.NUD__OutValvMix_F_LMaxC)
        Me.Pnl_OutValvMix.Controls.Add(Me.Label161)
        Me.Pnl_OutValvMix.Controls.Add(Me.Label162)
        Me.Pnl_OutValvMix.Controls.Add(Me.NUD_OutValvMix_PidI)
        Me.Pnl_OutValvMix.Controls.Add(Me.Label163)
        Me.Pnl_OutValvMix.Controls.Add(Me.Label164)
        Me.Pnl_OutValvMix.Controls.Add(Me.NUD__OutValvMix_F_PFC)
        Me.Pnl_OutValvMix.Controls.Add(Me.NUD_OutValvMix_3pt)
        Me.Pnl_OutValvMix.Controls.Add(Me.NUD__OutValvMix_C_LMinC)
        Me.Pnl_OutValvMix.Controls.Add(Me.DUD_OutValvMix_SondaRif)
        Me.Pnl_OutValvMix.Controls.Add(Me.Label165)
        Me.Pnl_OutValvMix.Controls.Add(Me.NUD_OutValvMix_PidP)
        Me.Pnl_OutValvMix.Controls.Add(Me.Label166)
        Me.Pnl_OutValvMix.Controls.Add(Me.NUD_OutValvMix_Corsa)
        Me.Pnl_OutValvMix.Enabled = False
        Me.Pnl_OutValvMix.Location = New System.Drawing.Point(6, 28)
        Me.Pnl_OutValvMix.Name = "Pnl_OutValvMix"
        Me.Pnl_OutValvMix.Size = New System.Drawing.Size(353, 426)
        Me.Pnl_OutValvMix.TabIndex = 631
        '
        'DUD_OutValvMix_IndSondaRif
        '
        Me.DUD_OutValvMix_IndSondaRif.BackColor = System.Drawing.Color.White
        Me.DUD_OutValvMix_IndSondaRif.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_OutValvMix_IndSondaRif.Items.Add("STESSA SCHEDA")
        Me.DUD_OutValvMix_IndSondaRif.Items.Add("0")
        Me.DUD_OutValvMix_IndSondaRif.Items.Add("1")
        Me.DUD_OutValvMix_IndSondaRif.Items.Add("2")
        Me.DUD_OutValvMix_IndSondaRif.Items.Add("3")
        Me.DUD_OutValvMix_IndSondaRif.Items.Add("4")
        Me.DUD_OutValvMix_IndSondaRif.Items.Add("5")
        Me.DUD_OutValvMix_IndSondaRif.Items.Add("6")
        Me.DUD_OutValvMix_IndSondaRif.Items.Add("7")
        Me.DUD_OutValvMix_IndSondaRif.Items.Add("8")
        Me.DUD_OutValvMix_IndSondaRif.Items.Add("9")
        Me.DUD_OutValvMix_IndSondaRif.Items.Add("10")
        Me.DUD_OutValvMix_IndSondaRif.Items.Add("11")
        Me.DUD_OutValvMix_IndSondaRif.Items.Add("12")
        Me.DUD_OutValvMix_IndSondaRif.Items.Add("13")
        Me.DUD_OutValvMix_IndSondaRif.Items.Add("14")
        Me.DUD_OutValvMix_IndSondaRif.Items.Add("15")
        Me.DUD_OutValvMix_IndSondaRif.Location = New System.Drawing.Point(227, 101)
        Me.DUD_OutValvMix_IndSondaRif.Name = "DUD_OutValvMix_IndSondaRif"
        Me.DUD_OutValvMix_IndSondaRif.ReadOnly = True
        Me.DUD_OutValvMix_IndSondaRif.Size = New System.Drawing.Size(114, 18)
        Me.DUD_OutValvMix_IndSondaRif.TabIndex = 682
        Me.DUD_OutValvMix_IndSondaRif.Text = "STESSA SCHEDA"
        Me.DUD_OutValvMix_IndSondaRif.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label90
        '
        Me.Label90.AutoEllipsis = True
        Me.Label90.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(11, 104)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(213, 11)
        Me.Label90.TabIndex = 681
        Me.Label90.Tag = "121"
        Me.Label90.Text = "INDIRIZZO SONDA DI RIFERIMENTO"
        '
        'DUD__OutValvMix_F_CurvaClimatica
        '
        Me.DUD__OutValvMix_F_CurvaClimatica.BackColor = System.Drawing.Color.White
        Me.DUD__OutValvMix_F_CurvaClimatica.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD__OutValvMix_F_CurvaClimatica.Items.Add("30")
        Me.DUD__OutValvMix_F_CurvaClimatica.Items.Add("29")
        Me.DUD__OutValvMix_F_CurvaClimatica.Items.Add("28")
        Me.DUD__OutValvMix_F_CurvaClimatica.Items.Add("27")
        Me.DUD__OutValvMix_F_CurvaClimatica.Items.Add("26")
        Me.DUD__OutValvMix_F_CurvaClimatica.Items.Add("25")
        Me.DUD__OutValvMix_F_CurvaClimatica.Items.Add("24")
        Me.DUD__OutValvMix_F_CurvaClimatica.Items.Add("23")
        Me.DUD__OutValvMix_F_CurvaClimatica.Items.Add("22")
        Me.DUD__OutValvMix_F_CurvaClimatica.Items.Add("21")
        Me.DUD__OutValvMix_F_CurvaClimatica.Items.Add("20")
        Me.DUD__OutValvMix_F_CurvaClimatica.Items.Add("19")
        Me.DUD__OutValvMix_F_CurvaClimatica.Items.Add("18")
        Me.DUD__OutValvMix_F_CurvaClimatica.Items.Add("17")
        Me.DUD__OutValvMix_F_CurvaClimatica.Items.Add("16")
        Me.DUD__OutValvMix_F_CurvaClimatica.Items.Add("15")
        Me.DUD__OutValvMix_F_CurvaClimatica.Items.Add("14")
        Me.DUD__OutValvMix_F_CurvaClimatica.Items.Add("13")
        Me.DUD__OutValvMix_F_CurvaClimatica.Items.Add("12")
        Me.DUD__OutValvMix_F_CurvaClimatica.Items.Add("11")
        Me.DUD__OutValvMix_F_CurvaClimatica.Items.Add("10")
        Me.DUD__OutValvMix_F_CurvaClimatica.Items.Add("9")
        Me.DUD__OutValvMix_F_CurvaClimatica.Items.Add("8")
        Me.DUD__OutValvMix_F_CurvaClimatica.Items.Add("7")
        Me.DUD__OutValvMix_F_CurvaClimatica.Items.Add("6")
        Me.DUD__OutValvMix_F_CurvaClimatica.Items.Add("5")
        Me.DUD__OutValvMix_F_CurvaClimatica.Items.Add("4")
        Me.DUD__OutValvMix_F_CurvaClimatica.Items.Add("3")
        Me.DUD__OutValvMix_F_CurvaClimatica.Items.Add("2")
        Me.DUD__OutValvMix_F_CurvaClimatica.Items.Add("1")
        Me.DUD__OutValvMix_F_CurvaClimatica.Items.Add("0")
        Me.DUD__OutValvMix_F_CurvaClimatica.Items.Add("OFF")
        Me.DUD__OutValvMix_F_CurvaClimatica.Location = New System.Drawing.Point(287, 325)
        Me.DUD__OutValvMix_F_CurvaClimatica.Name = "DUD__OutValvMix_F_CurvaClimatica"
        Me.DUD__OutValvMix_F_CurvaClimatica.ReadOnly = True
        Me.DUD__OutValvMix_F_CurvaClimatica.Size = New System.Drawing.Size(54, 18)
        Me.DUD__OutValvMix_F_CurvaClimatica.TabIndex = 679
        Me.DUD__OutValvMix_F_CurvaClimatica.Text = "0"
        Me.DUD__OutValvMix_F_CurvaClimatica.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DUD__OutValvMix_F_CurvaClimatica.Visible = False
        '
        'DUD__OutValvMix_C_CurvaClimatica
        '
        Me.DUD__OutValvMix_C_CurvaClimatica.BackColor = System.Drawing.Color.White
        Me.DUD__OutValvMix_C_CurvaClimatica.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD__OutValvMix_C_CurvaClimatica.Items.Add("30")
        Me.DUD__OutValvMix_C_CurvaClimatica.Items.Add("29")
        Me.DUD__OutValvMix_C_CurvaClimatica.Items.Add("28")
        Me.DUD__OutValvMix_C_CurvaClimatica.Items.Add("27")
        Me.DUD__OutValvMix_C_CurvaClimatica.Items.Add("26")
        Me.DUD__OutValvMix_C_CurvaClimatica.Items.Add("25")
        Me.DUD__OutValvMix_C_CurvaClimatica.Items.Add("24")
        Me.DUD__OutValvMix_C_CurvaClimatica.Items.Add("23")
        Me.DUD__OutValvMix_C_CurvaClimatica.Items.Add("22")
        Me.DUD__OutValvMix_C_CurvaClimatica.Items.Add("21")
        Me.DUD__OutValvMix_C_CurvaClimatica.Items.Add("20")
        Me.DUD__OutValvMix_C_CurvaClimatica.Items.Add("19")
        Me.DUD__OutValvMix_C_CurvaClimatica.Items.Add("18")
        Me.DUD__OutValvMix_C_CurvaClimatica.Items.Add("17")
        Me.DUD__OutValvMix_C_CurvaClimatica.Items.Add("16")
        Me.DUD__OutValvMix_C_CurvaClimatica.Items.Add("15")
        Me.DUD__OutValvMix_C_CurvaClimatica.Items.Add("14")
        Me.DUD__OutValvMix_C_CurvaClimatica.Items.Add("13")
        Me.DUD__OutValvMix_C_CurvaClimatica.Items.Add("12")
        Me.DUD__OutValvMix_C_CurvaClimatica.Items.Add("11")
        Me.DUD__OutValvMix_C_CurvaClimatica.Items.Add("10")
        Me.DUD__OutValvMix_C_CurvaClimatica.Items.Add("9")
        Me.DUD__OutValvMix_C_CurvaClimatica.Items.Add("8")
        Me.DUD__OutValvMix_C_CurvaClimatica.Items.Add("7")
        Me.DUD__OutValvMix_C_CurvaClimatica.Items.Add("6")
        Me.DUD__OutValvMix_C_CurvaClimatica.Items.Add("5")
        Me.DUD__OutValvMix_C_CurvaClimatica.Items.Add("4")
        Me.DUD__OutValvMix_C_CurvaClimatica.Items.Add("3")
        Me.DUD__OutValvMix_C_CurvaClimatica.Items.Add("2")
        Me.DUD__OutValvMix_C_CurvaClimatica.Items.Add("1")
        Me.DUD__OutValvMix_C_CurvaClimatica.Items.Add("0")
        Me.DUD__OutValvMix_C_CurvaClimatica.Items.Add("OFF")
        Me.DUD__OutValvMix_C_CurvaClimatica.Location = New System.Drawing.Point(227, 325)
        Me.DUD__OutValvMix_C_CurvaClimatica.Name = "DUD__OutValvMix_C_CurvaClimatica"
        Me.DUD__OutValvMix_C_CurvaClimatica.ReadOnly = True
        Me.DUD__OutValvMix_C_CurvaClimatica.Size = New System.Drawing.Size(54, 18)
        Me.DUD__OutValvMix_C_CurvaClimatica.TabIndex = 678
        Me.DUD__OutValvMix_C_CurvaClimatica.Text = "OFF"
        Me.DUD__OutValvMix_C_CurvaClimatica.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Me.Label45.AutoEllipsis = True
        Me.Label45.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(11, 327)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(212, 13)
        Me.Label45.TabIndex = 677
        Me.Label45.Tag = "99"
        Me.Label45.Text = "CURVA CLIMATICA"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NUD__OutValvMix_C_TCR
        '
        Me.NUD__OutValvMix_C_TCR.BackColor = System.Drawing.Color.White
        Me.NUD__OutValvMix_C_TCR.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD__OutValvMix_C_TCR.ForeColor = System.Drawing.Color.Black
        Me.NUD__OutValvMix_C_TCR.Location = New System.Drawing.Point(227, 344)
        Me.NUD__OutValvMix_C_TCR.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.NUD__OutValvMix_C_TCR.Name = "NUD__OutValvMix_C_TCR"
        Me.NUD__OutValvMix_C_TCR.ReadOnly = True
        Me.NUD__OutValvMix_C_TCR.Size = New System.Drawing.Size(54, 18)
        Me.NUD__OutValvMix_C_TCR.TabIndex = 673
        Me.NUD__OutValvMix_C_TCR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD__OutValvMix_C_TCR.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'NUD__OutValvMix_C_TCC
        '
        Me.NUD__OutValvMix_C_TCC.BackColor = System.Drawing.Color.White
        Me.NUD__OutValvMix_C_TCC.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD__OutValvMix_C_TCC.ForeColor = System.Drawing.Color.Black
        Me.NUD__OutValvMix_C_TCC.Location = New System.Drawing.Point(227, 363)
        Me.NUD__OutValvMix_C_TCC.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.NUD__OutValvMix_C_TCC.Name = "NUD__OutValvMix_C_TCC"
        Me.NUD__OutValvMix_C_TCC.ReadOnly = True
        Me.NUD__OutValvMix_C_TCC.Size = New System.Drawing.Size(54, 18)
        Me.NUD__OutValvMix_C_TCC.TabIndex = 674
        Me.NUD__OutValvMix_C_TCC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD__OutValvMix_C_TCC.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NUD__OutValvMix_F_TCC
        '
        Me.NUD__OutValvMix_F_TCC.BackColor = System.Drawing.Color.White
        Me.NUD__OutValvMix_F_TCC.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD__OutValvMix_F_TCC.ForeColor = System.Drawing.Color.Black
        Me.NUD__OutValvMix_F_TCC.Location = New System.Drawing.Point(287, 363)
        Me.NUD__OutValvMix_F_TCC.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.NUD__OutValvMix_F_TCC.Name = "NUD__OutValvMix_F_TCC"
        Me.NUD__OutValvMix_F_TCC.ReadOnly = True
        Me.NUD__OutValvMix_F_TCC.Size = New System.Drawing.Size(54, 18)
        Me.NUD__OutValvMix_F_TCC.TabIndex = 676
        Me.NUD__OutValvMix_F_TCC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD__OutValvMix_F_TCC.Visible = False
        '
        'NUD__OutValvMix_F_TCR
        '
        Me.NUD__OutValvMix_F_TCR.BackColor = System.Drawing.Color.White
        Me.NUD__OutValvMix_F_TCR.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD__OutValvMix_F_TCR.ForeColor = System.Drawing.Color.Black
        Me.NUD__OutValvMix_F_TCR.Location = New System.Drawing.Point(287, 344)
        Me.NUD__OutValvMix_F_TCR.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.NUD__OutValvMix_F_TCR.Name = "NUD__OutValvMix_F_TCR"
        Me.NUD__OutValvMix_F_TCR.ReadOnly = True
        Me.NUD__OutValvMix_F_TCR.Size = New System.Drawing.Size(54, 18)
        Me.NUD__OutValvMix_F_TCR.TabIndex = 675
        Me.NUD__OutValvMix_F_TCR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD__OutValvMix_F_TCR.Visible = False
        '
        'Label43
        '
        Me.Label43.AutoEllipsis = True
        Me.Label43.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(11, 9)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(213, 11)
        Me.Label43.TabIndex = 671
        Me.Label43.Tag = "82"
        Me.Label43.Text = "CONSENSI MISCELATRICE"
        '
        'DUD_OutValvMix_Consensi_PS
        '
        Me.DUD_OutValvMix_Consensi_PS.BackColor = System.Drawing.Color.White
        Me.DUD_OutValvMix_Consensi_PS.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_OutValvMix_Consensi_PS.Items.Add("PARALLELO")
        Me.DUD_OutValvMix_Consensi_PS.Items.Add("SERIE")
        Me.DUD_OutValvMix_Consensi_PS.Location = New System.Drawing.Point(227, 6)
        Me.DUD_OutValvMix_Consensi_PS.Name = "DUD_OutValvMix_Consensi_PS"
        Me.DUD_OutValvMix_Consensi_PS.ReadOnly = True
        Me.DUD_OutValvMix_Consensi_PS.Size = New System.Drawing.Size(114, 18)
        Me.DUD_OutValvMix_Consensi_PS.TabIndex = 672
        Me.DUD_OutValvMix_Consensi_PS.Text = "PARALLELO"
        Me.DUD_OutValvMix_Consensi_PS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DUD_OutValvMix_InputDGT
        '
        Me.DUD_OutValvMix_InputDGT.BackColor = System.Drawing.Color.White
        Me.DUD_OutValvMix_InputDGT.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_OutValvMix_InputDGT.ForeColor = System.Drawing.Color.Black
        Me.DUD_OutValvMix_InputDGT.Items.Add("OFF")
        Me.DUD_OutValvMix_InputDGT.Items.Add("1")
        Me.DUD_OutValvMix_InputDGT.Items.Add("2")
        Me.DUD_OutValvMix_InputDGT.Items.Add("3")
        Me.DUD_OutValvMix_InputDGT.Items.Add("4")
        Me.DUD_OutValvMix_InputDGT.Items.Add("5")
        Me.DUD_OutValvMix_InputDGT.Location = New System.Drawing.Point(227, 25)
        Me.DUD_OutValvMix_InputDGT.Name = "DUD_OutValvMix_InputDGT"
        Me.DUD_OutValvMix_InputDGT.ReadOnly = True
        Me.DUD_OutValvMix_InputDGT.Size = New System.Drawing.Size(114, 18)
        Me.DUD_OutValvMix_InputDGT.TabIndex = 670
        Me.DUD_OutValvMix_InputDGT.Text = "OFF"
        Me.DUD_OutValvMix_InputDGT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.AutoEllipsis = True
        Me.Label44.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(11, 28)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(213, 11)
        Me.Label44.TabIndex = 669
        Me.Label44.Tag = "83"
        Me.Label44.Text = "CONSENSO DA INPUT DGT"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.AutoEllipsis = True
        Me.Label19.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(11, 47)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(213, 11)
        Me.Label19.TabIndex = 667
        Me.Label19.Tag = "84"
        Me.Label19.Text = "PROGRAMMA ORARIO"
        '
        'DUD_OutValvMix_ProgrOrario
        '
        Me.DUD_OutValvMix_ProgrOrario.BackColor = System.Drawing.Color.White
        Me.DUD_OutValvMix_ProgrOrario.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_OutValvMix_ProgrOrario.Items.Add("NO")
        Me.DUD_OutValvMix_ProgrOrario.Items.Add("1")
        Me.DUD_OutValvMix_ProgrOrario.Items.Add("2")
        Me.DUD_OutValvMix_ProgrOrario.Items.Add("3")
        Me.DUD_OutValvMix_ProgrOrario.Location = New System.Drawing.Point(227, 44)
        Me.DUD_OutValvMix_ProgrOrario.Name = "DUD_OutValvMix_ProgrOrario"
        Me.DUD_OutValvMix_ProgrOrario.ReadOnly = True
        Me.DUD_OutValvMix_ProgrOrario.Size = New System.Drawing.Size(114, 18)
        Me.DUD_OutValvMix_ProgrOrario.TabIndex = 668
        Me.DUD_OutValvMix_ProgrOrario.Text = "NO"
        Me.DUD_OutValvMix_ProgrOrario.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label70
        '
        Me.Label70.AutoEllipsis = True
        Me.Label70.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(283, 274)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(60, 13)
        Me.Label70.TabIndex = 655
        Me.Label70.Tag = ""
        Me.Label70.Text = "FREDDO"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.AutoEllipsis = True
        Me.Label71.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(11, 161)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(213, 11)
        Me.Label71.TabIndex = 659
        Me.Label71.Tag = "89"
        Me.Label71.Text = "PERIODO DI CAMPIONAMENTO (sec)"
        '
        'NUD__OutValvMix_C_PFR
        '
        Me.NUD__OutValvMix_C_PFR.BackColor = System.Drawing.Color.White
        Me.NUD__OutValvMix_C_PFR.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD__OutValvMix_C_PFR.ForeColor = System.Drawing.Color.Black
        Me.NUD__OutValvMix_C_PFR.Location = New System.Drawing.Point(227, 287)
        Me.NUD__OutValvMix_C_PFR.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.NUD__OutValvMix_C_PFR.Name = "NUD__OutValvMix_C_PFR"
        Me.NUD__OutValvMix_C_PFR.ReadOnly = True
        Me.NUD__OutValvMix_C_PFR.Size = New System.Drawing.Size(54, 18)
        Me.NUD__OutValvMix_C_PFR.TabIndex = 637
        Me.NUD__OutValvMix_C_PFR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label72
        '
        Me.Label72.AutoEllipsis = True
        Me.Label72.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(11, 256)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(213, 11)
        Me.Label72.TabIndex = 661
        Me.Label72.Tag = "94"
        Me.Label72.Text = "IMPULSO MINIMO 3 pt (sec)"
        '
        'Label73
        '
        Me.Label73.AutoEllipsis = True
        Me.Label73.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(11, 365)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(212, 13)
        Me.Label73.TabIndex = 642
        Me.Label73.Tag = "101"
        Me.Label73.Text = "TEMPERATURA CLIMAT.  COMFORT"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    End Sub

End Class
