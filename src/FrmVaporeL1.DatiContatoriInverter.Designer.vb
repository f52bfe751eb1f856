Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart43()
        '
        'Label162
        '
        Me.Label162.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.ForeColor = System.Drawing.Color.Black
        Me.Label162.Location = New System.Drawing.Point(15, 113)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(319, 13)
        Me.Label162.TabIndex = 625
        Me.Label162.Tag = "452"
        Me.Label162.Text = "Stato del consenso digitale di marcia"
        '
        'Label481
        '
        Me.Label481.AutoEllipsis = True
        Me.Label481.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label481.ForeColor = System.Drawing.Color.Black
        Me.Label481.Location = New System.Drawing.Point(15, 205)
        Me.Label481.Name = "Label481"
        Me.Label481.Size = New System.Drawing.Size(319, 13)
        Me.Label481.TabIndex = 664
        Me.Label481.Tag = "456"
        Me.Label481.Text = "Temperatura inverter (°C)"
        '
        'Label160
        '
        Me.Label160.AutoEllipsis = True
        Me.Label160.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.ForeColor = System.Drawing.Color.Black
        Me.Label160.Location = New System.Drawing.Point(15, 136)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(319, 13)
        Me.Label160.TabIndex = 626
        Me.Label160.Tag = "453"
        Me.Label160.Text = "Assorbimento (A) "
        '
        'Label480
        '
        Me.Label480.AutoEllipsis = True
        Me.Label480.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label480.ForeColor = System.Drawing.Color.Black
        Me.Label480.Location = New System.Drawing.Point(15, 228)
        Me.Label480.Name = "Label480"
        Me.Label480.Size = New System.Drawing.Size(319, 13)
        Me.Label480.TabIndex = 665
        Me.Label480.Tag = "457"
        Me.Label480.Text = "Consenso pompa "
        '
        'Label626
        '
        Me.Label626.BackColor = System.Drawing.Color.Lavender
        Me.Label626.Location = New System.Drawing.Point(432, 276)
        Me.Label626.Name = "Label626"
        Me.Label626.Size = New System.Drawing.Size(10, 19)
        Me.Label626.TabIndex = 1207
        Me.Label626.Text = ":"
        Me.Label626.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label508
        '
        Me.Label508.AutoEllipsis = True
        Me.Label508.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label508.ForeColor = System.Drawing.Color.Black
        Me.Label508.Location = New System.Drawing.Point(27, 369)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(355, 13)
        Me.Label508.TabIndex = 1204
        Me.Label508.Tag = "359"
        Me.Label508.Text = "Tempo totale di presenza del segnale F2 (ore)"
        Me.ToolTipPar.SetToolTip(Me.Label508, "14.21")
        '
        'Label510
        '
        Me.Label510.AutoEllipsis = True
        Me.Label510.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label510.ForeColor = System.Drawing.Color.Black
        Me.Label510.Location = New System.Drawing.Point(27, 346)
        Me.Label510.Name = "Label510"
        Me.Label510.Size = New System.Drawing.Size(355, 13)
        Me.Label510.TabIndex = 1203
        Me.Label510.Tag = "358"
        Me.Label510.Text = "Numero progressivo dei fronti di salita del segnale F2"
        Me.ToolTipPar.SetToolTip(Me.Label510, "14.20")
        '
        'Label195
        '
        Me.Label195.AutoEllipsis = True
        Me.Label195.BackColor = System.Drawing.Color.Lavender
        Me.Label195.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.ForeColor = System.Drawing.Color.Black
        Me.Label195.Location = New System.Drawing.Point(27, 415)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(355, 13)
        Me.Label195.TabIndex = 1202
        Me.Label195.Tag = "361"
        Me.Label195.Text = "Tempo totale di presenza del segnale F3 (ore)"
        Me.ToolTipPar.SetToolTip(Me.Label195, "14.23")
        '
        'Label197
        '
        Me.Label197.AutoEllipsis = True
        Me.Label197.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.ForeColor = System.Drawing.Color.Black
        Me.Label197.Location = New System.Drawing.Point(27, 392)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(355, 13)
        Me.Label197.TabIndex = 1201
        Me.Label197.Tag = "360"
        Me.Label197.Text = "Numero progressivo dei fronti di salita del segnale F3"
        Me.ToolTipPar.SetToolTip(Me.Label197, "14.22")
        '
        'Label199
        '
        Me.Label199.AutoEllipsis = True
        Me.Label199.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.ForeColor = System.Drawing.Color.Black
        Me.Label199.Location = New System.Drawing.Point(27, 323)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(355, 13)
        Me.Label199.TabIndex = 1200
        Me.Label199.Tag = "357"
        Me.Label199.Text = "Tempo totale di presenza del segnale F1 (ore)"
        Me.ToolTipPar.SetToolTip(Me.Label199, "14.19")
        '
        'Label130
        '
        Me.Label130.AutoEllipsis = True
        Me.Label130.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.Black
        Me.Label130.Location = New System.Drawing.Point(27, 300)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(355, 13)
        Me.Label130.TabIndex = 1199
        Me.Label130.Tag = "356"
        Me.Label130.Text = "Numero progressivo dei fronti di salita del segnale F1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTipPar.SetToolTip(Me.Label130, "14.18")
        '
        'Label134
        '
        Me.Label134.AutoEllipsis = True
        Me.Label134.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.Black
        Me.Label134.Location = New System.Drawing.Point(27, 277)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(355, 13)
        Me.Label134.TabIndex = 1198
        Me.Label134.Tag = "355"
        Me.Label134.Text = "Timer tempo esonero (ore:min)"
        Me.ToolTipPar.SetToolTip(Me.Label134, "14.16")
        '
        'NumericUpDownT397
        '
        Me.NumericUpDownT397.AccessibleDescription = ""
        Me.NumericUpDownT397.AccessibleName = ""
        Me.NumericUpDownT397.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT397.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT397.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT397.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT397.ItemsCP = Nothing
        Me.NumericUpDownT397.Livello = 2
        Me.NumericUpDownT397.Location = New System.Drawing.Point(388, 413)
        Me.NumericUpDownT397.Maximum = New Decimal(New Integer() {16777215, 0, 0, 0})
        Me.NumericUpDownT397.myB = 0
        Me.NumericUpDownT397.myDimValue = 3
        Me.NumericUpDownT397.myEnabled = True
        Me.NumericUpDownT397.myOffset = 0
        Me.NumericUpDownT397.myP = 0
        Me.NumericUpDownT397.Name = "NumericUpDownT397"
        Me.NumericUpDownT397.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT397.TabIndex = 1213
        Me.NumericUpDownT397.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT397, "14.23")
        '
        'NumericUpDownT398
        '
        Me.NumericUpDownT398.AccessibleDescription = ""
        Me.NumericUpDownT398.AccessibleName = ""
        Me.NumericUpDownT398.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT398.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT398.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT398.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT398.ItemsCP = Nothing
        Me.NumericUpDownT398.Livello = 2
        Me.NumericUpDownT398.Location = New System.Drawing.Point(388, 390)
        Me.NumericUpDownT398.Maximum = New Decimal(New Integer() {16777215, 0, 0, 0})
        Me.NumericUpDownT398.myB = 0
        Me.NumericUpDownT398.myDimValue = 3
        Me.NumericUpDownT398.myEnabled = True
        Me.NumericUpDownT398.myOffset = 0
        Me.NumericUpDownT398.myP = 0
        Me.NumericUpDownT398.Name = "NumericUpDownT398"
        Me.NumericUpDownT398.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT398.TabIndex = 1212
        Me.NumericUpDownT398.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT398, "14.22")
        '
        'NumericUpDownT388
        '
        Me.NumericUpDownT388.AccessibleDescription = ""
        Me.NumericUpDownT388.AccessibleName = ""
        Me.NumericUpDownT388.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT388.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT388.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT388.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT388.ItemsCP = Nothing
        Me.NumericUpDownT388.Livello = 2
        Me.NumericUpDownT388.Location = New System.Drawing.Point(388, 367)
        Me.NumericUpDownT388.Maximum = New Decimal(New Integer() {16777215, 0, 0, 0})
        Me.NumericUpDownT388.myB = 0
        Me.NumericUpDownT388.myDimValue = 3
        Me.NumericUpDownT388.myEnabled = True
        Me.NumericUpDownT388.myOffset = 0
        Me.NumericUpDownT388.myP = 0
        Me.NumericUpDownT388.Name = "NumericUpDownT388"
        Me.NumericUpDownT388.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT388.TabIndex = 1211
        Me.NumericUpDownT388.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT388, "14.21")
        '
        'NumericUpDownT389
        '
        Me.NumericUpDownT389.AccessibleDescription = ""
        Me.NumericUpDownT389.AccessibleName = ""
        Me.NumericUpDownT389.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT389.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT389.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT389.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT389.ItemsCP = Nothing
        Me.NumericUpDownT389.Livello = 2
        Me.NumericUpDownT389.Location = New System.Drawing.Point(388, 344)
        Me.NumericUpDownT389.Maximum = New Decimal(New Integer() {16777215, 0, 0, 0})
        Me.NumericUpDownT389.myB = 0
        Me.NumericUpDownT389.myDimValue = 3
        Me.NumericUpDownT389.myEnabled = True
        Me.NumericUpDownT389.myOffset = 0
        Me.NumericUpDownT389.myP = 0
        Me.NumericUpDownT389.Name = "NumericUpDownT389"
        Me.NumericUpDownT389.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT389.TabIndex = 1210
        Me.NumericUpDownT389.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT389, "14.20")
        '
        'NumericUpDownT390
        '
        Me.NumericUpDownT390.AccessibleDescription = ""
        Me.NumericUpDownT390.AccessibleName = ""
        Me.NumericUpDownT390.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT390.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT390.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT390.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT390.ItemsCP = Nothing
        Me.NumericUpDownT390.Livello = 2
        Me.NumericUpDownT390.Location = New System.Drawing.Point(388, 321)
        Me.NumericUpDownT390.Maximum = New Decimal(New Integer() {16777215, 0, 0, 0})
        Me.NumericUpDownT390.myB = 0
        Me.NumericUpDownT390.myDimValue = 3
        Me.NumericUpDownT390.myEnabled = True
        Me.NumericUpDownT390.myOffset = 0
        Me.NumericUpDownT390.myP = 0
        Me.NumericUpDownT390.Name = "NumericUpDownT390"
        Me.NumericUpDownT390.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT390.TabIndex = 1209
        Me.NumericUpDownT390.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT390, "14.19")
        '
        'NumericUpDownT391
        '
        Me.NumericUpDownT391.AccessibleDescription = ""
        Me.NumericUpDownT391.AccessibleName = ""
        Me.NumericUpDownT391.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT391.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT391.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT391.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT391.ItemsCP = Nothing
        Me.NumericUpDownT391.Livello = 2
        Me.NumericUpDownT391.Location = New System.Drawing.Point(388, 298)
        Me.NumericUpDownT391.Maximum = New Decimal(New Integer() {16777215, 0, 0, 0})
        Me.NumericUpDownT391.myB = 0
        Me.NumericUpDownT391.myDimValue = 3
        Me.NumericUpDownT391.myEnabled = True
        Me.NumericUpDownT391.myOffset = 0
        Me.NumericUpDownT391.myP = 0
        Me.NumericUpDownT391.Name = "NumericUpDownT391"
        Me.NumericUpDownT391.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT391.TabIndex = 1208
        Me.NumericUpDownT391.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT391, "14.18")
        '
        'LabelT131
        '
        Me.LabelT131.BackColor = System.Drawing.Color.White
        Me.LabelT131.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT131.Livello = 2
        Me.LabelT131.Location = New System.Drawing.Point(441, 275)
        Me.LabelT131.myB = 0
        Me.LabelT131.myComplemento2 = False
        Me.LabelT131.myDimValue = 1
        Me.LabelT131.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT131.myFloatingPoint = False
        Me.LabelT131.myFormat = "0"
        Me.LabelT131.myItemsCP = Nothing
        Me.LabelT131.myOffset = 0
        Me.LabelT131.myP = 0
        Me.LabelT131.myValue = ""
        Me.LabelT131.Name = "LabelT131"
        Me.LabelT131.Size = New System.Drawing.Size(46, 21)
        Me.LabelT131.TabIndex = 1206
        Me.LabelT131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT131, "14.17")
        '
        'LabelT133
        '
        Me.LabelT133.BackColor = System.Drawing.Color.White
        Me.LabelT133.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT133.Livello = 2
        Me.LabelT133.Location = New System.Drawing.Point(388, 275)
        Me.LabelT133.myB = 0
        Me.LabelT133.myComplemento2 = False
        Me.LabelT133.myDimValue = 1
        Me.LabelT133.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT133.myFloatingPoint = False
        Me.LabelT133.myFormat = "0"
        Me.LabelT133.myItemsCP = Nothing
        Me.LabelT133.myOffset = 0
        Me.LabelT133.myP = 0
        Me.LabelT133.myValue = ""
        Me.LabelT133.Name = "LabelT133"
        Me.LabelT133.Size = New System.Drawing.Size(46, 21)
        Me.LabelT133.TabIndex = 1205
        Me.LabelT133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT133, "14.16")
        '
        'Label120
        '
        Me.Label120.AutoEllipsis = True
        Me.Label120.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.Black
        Me.Label120.Location = New System.Drawing.Point(27, 253)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(355, 13)
        Me.Label120.TabIndex = 1186
        Me.Label120.Tag = "350"
        Me.Label120.Text = "Tempo aperture valvola TDS (min)"
        Me.ToolTipPar.SetToolTip(Me.Label120, "14.11")
        '
        'Label118
        '
        Me.Label118.AutoEllipsis = True
        Me.Label118.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.Black
        Me.Label118.Location = New System.Drawing.Point(27, 230)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(355, 13)
        Me.Label118.TabIndex = 1185
        Me.Label118.Tag = "349"
        Me.Label118.Text = "Numero aperture valvola TDS"
        Me.ToolTipPar.SetToolTip(Me.Label118, "14.10")
        '
        'Label116
        '
        Me.Label116.AutoEllipsis = True
        Me.Label116.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.Black
        Me.Label116.Location = New System.Drawing.Point(27, 207)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(355, 13)
        Me.Label116.TabIndex = 1184
        Me.Label116.Tag = "348"
        Me.Label116.Text = "Tempo aperture valvola di scarico (min)"
        Me.ToolTipPar.SetToolTip(Me.Label116, "14.09")
        '
        'Label114
        '
        Me.Label114.AutoEllipsis = True
        Me.Label114.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.Black
        Me.Label114.Location = New System.Drawing.Point(27, 184)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(355, 13)
        Me.Label114.TabIndex = 1183
        Me.Label114.Tag = "347"
        Me.Label114.Text = "Numero aperture valvola di scarico"
        Me.ToolTipPar.SetToolTip(Me.Label114, "14.08")
        '
        'Label112
        '
        Me.Label112.AutoEllipsis = True
        Me.Label112.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.Black
        Me.Label112.Location = New System.Drawing.Point(27, 161)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(355, 13)
        Me.Label112.TabIndex = 1182
        Me.Label112.Tag = "346"
        Me.Label112.Text = "Stima rendimento di combustibile (%)"
        Me.ToolTipPar.SetToolTip(Me.Label112, "14.07")
        '
        'Label110
        '
        Me.Label110.AutoEllipsis = True
        Me.Label110.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Black
        Me.Label110.Location = New System.Drawing.Point(27, 138)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(355, 13)
        Me.Label110.TabIndex = 1181
        Me.Label110.Tag = "345"
        Me.Label110.Text = "Stima energia totale erogata dal bruciatore (MWh)"
        Me.ToolTipPar.SetToolTip(Me.Label110, "14.06")
        '
        'Label108
        '
        Me.Label108.AutoEllipsis = True
        Me.Label108.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.Black
        Me.Label108.Location = New System.Drawing.Point(27, 115)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(355, 13)
        Me.Label108.TabIndex = 1180
        Me.Label108.Tag = "344"
        Me.Label108.Text = "Stima potenza erogata dal bruciatore (KW)"
        Me.ToolTipPar.SetToolTip(Me.Label108, "14.05")
        '
        'Label106
        '
        Me.Label106.AutoEllipsis = True
        Me.Label106.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Black
        Me.Label106.Location = New System.Drawing.Point(27, 92)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(355, 13)
        Me.Label106.TabIndex = 1179
        Me.Label106.Tag = "343"
        Me.Label106.Text = "Tempo lavoro bruciatore in terzo stadio (ore)"
        Me.ToolTipPar.SetToolTip(Me.Label106, "14.04")
        '
        'Label102
        '
        Me.Label102.AutoEllipsis = True
        Me.Label102.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.Black
        Me.Label102.Location = New System.Drawing.Point(27, 69)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(355, 13)
        Me.Label102.TabIndex = 1178
        Me.Label102.Tag = "342"
        Me.Label102.Text = "Tempo lavoro bruciatore in secondo stadio (ore)"
        Me.ToolTipPar.SetToolTip(Me.Label102, "14.03")
        '
        'Label22
        '
        Me.Label22.AutoEllipsis = True
        Me.Label22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(27, 46)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(355, 13)
        Me.Label22.TabIndex = 1177
        Me.Label22.Tag = "341"
        Me.Label22.Text = "Tempo lavoro bruciatore (ore)"
        Me.ToolTipPar.SetToolTip(Me.Label22, "14.02")
        '
        'Label61
        '
        Me.Label61.AutoEllipsis = True
        Me.Label61.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(27, 23)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(355, 13)
        Me.Label61.TabIndex = 1176
        Me.Label61.Tag = "340"
        Me.Label61.Text = "Numero partenze bruciatore"
        Me.ToolTipPar.SetToolTip(Me.Label61, "14.01")
        '
        'NumericUpDownT382
        '
        Me.NumericUpDownT382.AccessibleDescription = ""
        Me.NumericUpDownT382.AccessibleName = ""
        Me.NumericUpDownT382.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT382.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT382.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT382.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT382.ItemsCP = Nothing
        Me.NumericUpDownT382.Livello = 2
        Me.NumericUpDownT382.Location = New System.Drawing.Point(388, 251)
        Me.NumericUpDownT382.Maximum = New Decimal(New Integer() {16777215, 0, 0, 0})
        Me.NumericUpDownT382.myB = 0
        Me.NumericUpDownT382.myDimValue = 3
        Me.NumericUpDownT382.myEnabled = True
        Me.NumericUpDownT382.myOffset = 0
        Me.NumericUpDownT382.myP = 0
        Me.NumericUpDownT382.Name = "NumericUpDownT382"
        Me.NumericUpDownT382.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT382.TabIndex = 1197
        Me.NumericUpDownT382.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT382, "14.11")
        '
        'NumericUpDownT383
        '
        Me.NumericUpDownT383.AccessibleDescription = ""
        Me.NumericUpDownT383.AccessibleName = ""
        Me.NumericUpDownT383.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT383.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT383.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT383.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT383.ItemsCP = Nothing
        Me.NumericUpDownT383.Livello = 2
        Me.NumericUpDownT383.Location = New System.Drawing.Point(388, 228)
        Me.NumericUpDownT383.Maximum = New Decimal(New Integer() {16777215, 0, 0, 0})
        Me.NumericUpDownT383.myB = 0
        Me.NumericUpDownT383.myDimValue = 3
        Me.NumericUpDownT383.myEnabled = True
        Me.NumericUpDownT383.myOffset = 0
        Me.NumericUpDownT383.myP = 0
        Me.NumericUpDownT383.Name = "NumericUpDownT383"
        Me.NumericUpDownT383.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT383.TabIndex = 1196
        Me.NumericUpDownT383.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT383, "14.10")
        '
        'NumericUpDownT384
        '
        Me.NumericUpDownT384.AccessibleDescription = ""
        Me.NumericUpDownT384.AccessibleName = ""
        Me.NumericUpDownT384.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT384.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT384.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT384.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT384.ItemsCP = Nothing
        Me.NumericUpDownT384.Livello = 2
        Me.NumericUpDownT384.Location = New System.Drawing.Point(388, 205)
        Me.NumericUpDownT384.Maximum = New Decimal(New Integer() {16777215, 0, 0, 0})
        Me.NumericUpDownT384.myB = 0
        Me.NumericUpDownT384.myDimValue = 3
        Me.NumericUpDownT384.myEnabled = True
        Me.NumericUpDownT384.myOffset = 0
        Me.NumericUpDownT384.myP = 0
        Me.NumericUpDownT384.Name = "NumericUpDownT384"
        Me.NumericUpDownT384.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT384.TabIndex = 1195
        Me.NumericUpDownT384.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT384, "14.09")
        '
        'NumericUpDownT380
        '
        Me.NumericUpDownT380.AccessibleDescription = ""
        Me.NumericUpDownT380.AccessibleName = ""
        Me.NumericUpDownT380.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT380.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT380.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT380.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT380.ItemsCP = Nothing
        Me.NumericUpDownT380.Livello = 2
        Me.NumericUpDownT380.Location = New System.Drawing.Point(388, 182)
        Me.NumericUpDownT380.Maximum = New Decimal(New Integer() {16777215, 0, 0, 0})
        Me.NumericUpDownT380.myB = 0
        Me.NumericUpDownT380.myDimValue = 3
        Me.NumericUpDownT380.myEnabled = True
        Me.NumericUpDownT380.myOffset = 0
        Me.NumericUpDownT380.myP = 0
        Me.NumericUpDownT380.Name = "NumericUpDownT380"
        Me.NumericUpDownT380.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT380.TabIndex = 1194
        Me.NumericUpDownT380.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT380, "14.08")
        '
        'NumericUpDownT379
        '
        Me.NumericUpDownT379.AccessibleDescription = ""
        Me.NumericUpDownT379.AccessibleName = ""
        Me.NumericUpDownT379.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT379.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT379.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT379.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT379.ItemsCP = Nothing
        Me.NumericUpDownT379.Livello = 2
        Me.NumericUpDownT379.Location = New System.Drawing.Point(388, 136)
        Me.NumericUpDownT379.Maximum = New Decimal(New Integer() {16777215, 0, 0, 0})
        Me.NumericUpDownT379.myB = 0
        Me.NumericUpDownT379.myDimValue = 3
        Me.NumericUpDownT379.myEnabled = True
        Me.NumericUpDownT379.myOffset = 0
        Me.NumericUpDownT379.myP = 0
        Me.NumericUpDownT379.Name = "NumericUpDownT379"
        Me.NumericUpDownT379.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT379.TabIndex = 1193
        Me.NumericUpDownT379.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT379, "14.06")
        '
        'NumericUpDownT359
        '
        Me.NumericUpDownT359.AccessibleDescription = ""
        Me.NumericUpDownT359.AccessibleName = ""
        Me.NumericUpDownT359.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT359.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT359.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT359.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT359.ItemsCP = Nothing
        Me.NumericUpDownT359.Livello = 2
        Me.NumericUpDownT359.Location = New System.Drawing.Point(388, 90)
        Me.NumericUpDownT359.Maximum = New Decimal(New Integer() {16777215, 0, 0, 0})
        Me.NumericUpDownT359.myB = 0
        Me.NumericUpDownT359.myDimValue = 3
        Me.NumericUpDownT359.myEnabled = True
        Me.NumericUpDownT359.myOffset = 0
        Me.NumericUpDownT359.myP = 0
        Me.NumericUpDownT359.Name = "NumericUpDownT359"
        Me.NumericUpDownT359.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT359.TabIndex = 1192
        Me.NumericUpDownT359.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT359, "14.04")
        '
        'NumericUpDownT349
        '
        Me.NumericUpDownT349.AccessibleDescription = ""
        Me.NumericUpDownT349.AccessibleName = ""
        Me.NumericUpDownT349.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT349.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT349.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT349.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT349.ItemsCP = Nothing
        Me.NumericUpDownT349.Livello = 2
        Me.NumericUpDownT349.Location = New System.Drawing.Point(388, 67)
        Me.NumericUpDownT349.Maximum = New Decimal(New Integer() {16777215, 0, 0, 0})
        Me.NumericUpDownT349.myB = 0
        Me.NumericUpDownT349.myDimValue = 3
        Me.NumericUpDownT349.myEnabled = True
        Me.NumericUpDownT349.myOffset = 0
        Me.NumericUpDownT349.myP = 0
        Me.NumericUpDownT349.Name = "NumericUpDownT349"
        Me.NumericUpDownT349.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT349.TabIndex = 1191
        Me.NumericUpDownT349.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT349, "14.03")
        '
        'NumericUpDownT348
        '
        Me.NumericUpDownT348.AccessibleDescription = ""
        Me.NumericUpDownT348.AccessibleName = ""
        Me.NumericUpDownT348.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT348.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT348.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT348.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT348.ItemsCP = Nothing
        Me.NumericUpDownT348.Livello = 2
        Me.NumericUpDownT348.Location = New System.Drawing.Point(388, 44)
        Me.NumericUpDownT348.Maximum = New Decimal(New Integer() {16777215, 0, 0, 0})
        Me.NumericUpDownT348.myB = 0
        Me.NumericUpDownT348.myDimValue = 3
        Me.NumericUpDownT348.myEnabled = True
        Me.NumericUpDownT348.myOffset = 0
        Me.NumericUpDownT348.myP = 0
        Me.NumericUpDownT348.Name = "NumericUpDownT348"
        Me.NumericUpDownT348.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT348.TabIndex = 1190
        Me.NumericUpDownT348.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT348, "14.02")
        '
        'NumericUpDownT347
        '
        Me.NumericUpDownT347.AccessibleDescription = ""
        Me.NumericUpDownT347.AccessibleName = ""
        Me.NumericUpDownT347.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT347.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT347.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT347.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT347.ItemsCP = Nothing
        Me.NumericUpDownT347.Livello = 2
        Me.NumericUpDownT347.Location = New System.Drawing.Point(388, 21)
        Me.NumericUpDownT347.Maximum = New Decimal(New Integer() {16777215, 0, 0, 0})
        Me.NumericUpDownT347.myB = 0
        Me.NumericUpDownT347.myDimValue = 3
        Me.NumericUpDownT347.myEnabled = True
        Me.NumericUpDownT347.myOffset = 0
        Me.NumericUpDownT347.myP = 0
        Me.NumericUpDownT347.Name = "NumericUpDownT347"
        Me.NumericUpDownT347.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT347.TabIndex = 1189
        Me.NumericUpDownT347.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT347, "14.01")
        '
        'LabelT141
        '
        Me.LabelT141.BackColor = System.Drawing.Color.White
        Me.LabelT141.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT141.Livello = 2
        Me.LabelT141.Location = New System.Drawing.Point(388, 159)
        Me.LabelT141.myB = 0
        Me.LabelT141.myComplemento2 = False
        Me.LabelT141.myDimValue = 2
        Me.LabelT141.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT141.myFloatingPoint = False
        Me.LabelT141.myFormat = "0.0"
        Me.LabelT141.myItemsCP = Nothing
        Me.LabelT141.myOffset = 0
        Me.LabelT141.myP = 0
        Me.LabelT141.myValue = ""
        Me.LabelT141.Name = "LabelT141"
        Me.LabelT141.Size = New System.Drawing.Size(100, 21)
        Me.LabelT141.TabIndex = 1188
        Me.LabelT141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT141, "14.07")
        '
        'LabelT143
        '
        Me.LabelT143.BackColor = System.Drawing.Color.White
        Me.LabelT143.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT143.Livello = 2
        Me.LabelT143.Location = New System.Drawing.Point(388, 113)
        Me.LabelT143.myB = 0
        Me.LabelT143.myComplemento2 = False
        Me.LabelT143.myDimValue = 2
        Me.LabelT143.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT143.myFloatingPoint = False
        Me.LabelT143.myFormat = "0"
        Me.LabelT143.myItemsCP = Nothing
        Me.LabelT143.myOffset = 0
        Me.LabelT143.myP = 0
        Me.LabelT143.myValue = ""
        Me.LabelT143.Name = "LabelT143"
        Me.LabelT143.Size = New System.Drawing.Size(100, 21)
        Me.LabelT143.TabIndex = 1187
        Me.LabelT143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT143, "14.05")
        '
        'TP_DatCont_Misu
        '
        Me.TP_DatCont_Misu.BackColor = System.Drawing.Color.Lavender
        Me.TP_DatCont_Misu.Controls.Add(Me.LabelT551)
        Me.TP_DatCont_Misu.Controls.Add(Me.LabelT550)
        Me.TP_DatCont_Misu.Controls.Add(Me.Label1007)
        Me.TP_DatCont_Misu.Controls.Add(Me.Label1008)
        Me.TP_DatCont_Misu.Controls.Add(Me.GroupBox26)
        Me.TP_DatCont_Misu.Controls.Add(Me.Label983)
        Me.TP_DatCont_Misu.Controls.Add(Me.GroupBox2)
        Me.TP_DatCont_Misu.Controls.Add(Me.GroupBox5)
        Me.TP_DatCont_Misu.Controls.Add(Me.Label982)
        Me.TP_DatCont_Misu.Controls.Add(Me.Label981)
        Me.TP_DatCont_Misu.Controls.Add(Me.Label980)
        Me.TP_DatCont_Misu.Controls.Add(Me.Label952)
        Me.TP_DatCont_Misu.Controls.Add(Me.Label935)
        Me.TP_DatCont_Misu.Controls.Add(Me.Label934)
        Me.TP_DatCont_Misu.Controls.Add(Me.Label933)
        Me.TP_DatCont_Misu.Controls.Add(Me.Label180)
        Me.TP_DatCont_Misu.Controls.Add(Me.Label140)
        Me.TP_DatCont_Misu.Controls.Add(Me.Label142)
        Me.TP_DatCont_Misu.Controls.Add(Me.Label148)
        Me.TP_DatCont_Misu.Controls.Add(Me.Label174)
        Me.TP_DatCont_Misu.Controls.Add(Me.Label176)
        Me.TP_DatCont_Misu.Controls.Add(Me.Label178)
        Me.TP_DatCont_Misu.Controls.Add(Me.Label182)
        Me.TP_DatCont_Misu.Controls.Add(Me.Label186)
        Me.TP_DatCont_Misu.Controls.Add(Me.Label189)
        Me.TP_DatCont_Misu.Controls.Add(Me.Label191)
        Me.TP_DatCont_Misu.Controls.Add(Me.Label193)
        Me.TP_DatCont_Misu.Controls.Add(Me.Label360)
        Me.TP_DatCont_Misu.Controls.Add(Me.LabelT534)
        Me.TP_DatCont_Misu.Controls.Add(Me.LabelT539)
        Me.TP_DatCont_Misu.Controls.Add(Me.LabelT538)
        Me.TP_DatCont_Misu.Controls.Add(Me.LabelT537)
        Me.TP_DatCont_Misu.Controls.Add(Me.LabelT149)
        Me.TP_DatCont_Misu.Controls.Add(Me.LabelT147)
        Me.TP_DatCont_Misu.Controls.Add(Me.LabelT146)
        Me.TP_DatCont_Misu.Controls.Add(Me.LabelT145)
        Me.TP_DatCont_Misu.Controls.Add(Me.LabelT122)
        Me.TP_DatCont_Misu.Controls.Add(Me.NumericUpDownT408)
        Me.TP_DatCont_Misu.Controls.Add(Me.NumericUpDownT407)
        Me.TP_DatCont_Misu.Controls.Add(Me.NumericUpDownT406)
        Me.TP_DatCont_Misu.Controls.Add(Me.NumericUpDownT405)
        Me.TP_DatCont_Misu.Controls.Add(Me.NumericUpDownT404)
        Me.TP_DatCont_Misu.Controls.Add(Me.NumericUpDownT392)
        Me.TP_DatCont_Misu.Controls.Add(Me.NumericUpDownT396)
        Me.TP_DatCont_Misu.Controls.Add(Me.LabelT509)
        Me.TP_DatCont_Misu.Controls.Add(Me.LabelT508)
        Me.TP_DatCont_Misu.Controls.Add(Me.LabelT507)
        Me.TP_DatCont_Misu.Controls.Add(Me.LabelT148)
        Me.TP_DatCont_Misu.Controls.Add(Me.LabelT150)
        Me.TP_DatCont_Misu.Controls.Add(Me.LabelT152)
        Me.TP_DatCont_Misu.Controls.Add(Me.LabelT119)
        Me.TP_DatCont_Misu.Controls.Add(Me.LabelT121)
        Me.TP_DatCont_Misu.Controls.Add(Me.LabelT223)
        Me.TP_DatCont_Misu.Controls.Add(Me.NumericUpDownT434)
        Me.TP_DatCont_Misu.Controls.Add(Me.NumericUpDownT435)
        Me.TP_DatCont_Misu.Location = New System.Drawing.Point(4, 22)
        Me.TP_DatCont_Misu.Name = "TP_DatCont_Misu"
        Me.TP_DatCont_Misu.Padding = New System.Windows.Forms.Padding(3)
        Me.TP_DatCont_Misu.Size = New System.Drawing.Size(1148, 548)
        Me.TP_DatCont_Misu.TabIndex = 1
        Me.TP_DatCont_Misu.Tag = "762"
        Me.TP_DatCont_Misu.Text = "MISURATORI"
        '
        'LabelT551
        '
        Me.LabelT551.BackColor = System.Drawing.Color.White
        Me.LabelT551.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT551.Livello = 2
        Me.LabelT551.Location = New System.Drawing.Point(388, 251)
        Me.LabelT551.myB = 0
        Me.LabelT551.myComplemento2 = False
        Me.LabelT551.myDimValue = 4
        Me.LabelT551.myDivisor = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.LabelT551.myFloatingPoint = False
        Me.LabelT551.myFormat = "0.000"
        Me.LabelT551.myItemsCP = Nothing
        Me.LabelT551.myOffset = 0
        Me.LabelT551.myP = 0
        Me.LabelT551.myValue = ""
        Me.LabelT551.Name = "LabelT551"
        Me.LabelT551.Size = New System.Drawing.Size(100, 21)
        Me.LabelT551.TabIndex = 1262
        Me.LabelT551.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT551, "14.34")
        '
        'LabelT550
        '
        Me.LabelT550.BackColor = System.Drawing.Color.White
        Me.LabelT550.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT550.Livello = 2
        Me.LabelT550.Location = New System.Drawing.Point(388, 159)
        Me.LabelT550.myB = 0
        Me.LabelT550.myComplemento2 = False
        Me.LabelT550.myDimValue = 4
        Me.LabelT550.myDivisor = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.LabelT550.myFloatingPoint = False
        Me.LabelT550.myFormat = "0.000"
        Me.LabelT550.myItemsCP = Nothing
        Me.LabelT550.myOffset = 0
        Me.LabelT550.myP = 0
        Me.LabelT550.myValue = ""
        Me.LabelT550.Name = "LabelT550"
        Me.LabelT550.Size = New System.Drawing.Size(100, 21)
        Me.LabelT550.TabIndex = 1261
        Me.LabelT550.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT550, "14.30")
        '
        'Label1007
        '
        Me.Label1007.AutoEllipsis = True
        Me.Label1007.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1007.ForeColor = System.Drawing.Color.Black
        Me.Label1007.Location = New System.Drawing.Point(27, 346)
        Me.Label1007.Name = "Label1007"
        Me.Label1007.Size = New System.Drawing.Size(355, 15)
        Me.Label1007.TabIndex = 1259
        Me.Label1007.Tag = "682"
        Me.Label1007.Text = "Portata totale condensa (m3)"
        Me.ToolTipPar.SetToolTip(Me.Label1007, "14.38")
        '
        'Label1008
        '
        Me.Label1008.AutoEllipsis = True
        Me.Label1008.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1008.ForeColor = System.Drawing.Color.Black
        Me.Label1008.Location = New System.Drawing.Point(27, 369)
        Me.Label1008.Name = "Label1008"
        Me.Label1008.Size = New System.Drawing.Size(355, 15)
        Me.Label1008.TabIndex = 1257
        Me.Label1008.Tag = "694"
        Me.Label1008.Text = "Portata condensa (l/h)"
        Me.ToolTipPar.SetToolTip(Me.Label1008, "14.39")
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.LabelT532)
        Me.GroupBox26.Controls.Add(Me.LabelT533)
        Me.GroupBox26.Controls.Add(Me.LabelT535)
        Me.GroupBox26.Controls.Add(Me.LabelT536)
        Me.GroupBox26.Controls.Add(Me.Label1002)
        Me.GroupBox26.Controls.Add(Me.Label1003)
        Me.GroupBox26.Controls.Add(Me.Label1004)
        Me.GroupBox26.Controls.Add(Me.Label1005)
        Me.GroupBox26.Controls.Add(Me.LabelT531)
        Me.GroupBox26.Controls.Add(Me.Label965)
        Me.GroupBox26.Controls.Add(Me.Label966)
        Me.GroupBox26.Controls.Add(Me.LabelT126)
        Me.GroupBox26.Location = New System.Drawing.Point(570, 231)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(518, 168)
        Me.GroupBox26.TabIndex = 1254
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Tag = "754"
        Me.GroupBox26.Text = "Contatore vapore degasatore"
        '
        'LabelT532
        '
        Me.LabelT532.AutoEllipsis = True
        Me.LabelT532.BackColor = System.Drawing.Color.White
        Me.LabelT532.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT532.Livello = 2
        Me.LabelT532.Location = New System.Drawing.Point(338, 136)
        Me.LabelT532.myB = 0
        Me.LabelT532.myComplemento2 = False
        Me.LabelT532.myDimValue = 4
        Me.LabelT532.myDivisor = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.LabelT532.myFloatingPoint = False
        Me.LabelT532.myFormat = "0.000"
        Me.LabelT532.myItemsCP = Nothing
        Me.LabelT532.myOffset = 0
        Me.LabelT532.myP = 0
        Me.LabelT532.myValue = ""
        Me.LabelT532.Name = "LabelT532"
        Me.LabelT532.Size = New System.Drawing.Size(100, 21)
        Me.LabelT532.TabIndex = 1256
        Me.LabelT532.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT532, "20.13")
        '
        'LabelT533
        '
        Me.LabelT533.AutoEllipsis = True
        Me.LabelT533.BackColor = System.Drawing.Color.White
        Me.LabelT533.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT533.Livello = 2
        Me.LabelT533.Location = New System.Drawing.Point(338, 113)
        Me.LabelT533.myB = 0
        Me.LabelT533.myComplemento2 = False
        Me.LabelT533.myDimValue = 2
        Me.LabelT533.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT533.myFloatingPoint = False
        Me.LabelT533.myFormat = "0"
        Me.LabelT533.myItemsCP = Nothing
        Me.LabelT533.myOffset = 0
        Me.LabelT533.myP = 0
        Me.LabelT533.myValue = ""
        Me.LabelT533.Name = "LabelT533"
        Me.LabelT533.Size = New System.Drawing.Size(100, 21)
        Me.LabelT533.TabIndex = 1255
        Me.LabelT533.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT533, "20.12")
        '
        'LabelT535
        '
        Me.LabelT535.AutoEllipsis = True
        Me.LabelT535.BackColor = System.Drawing.Color.White
        Me.LabelT535.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT535.Livello = 2
        Me.LabelT535.Location = New System.Drawing.Point(338, 90)
        Me.LabelT535.myB = 0
        Me.LabelT535.myComplemento2 = True
        Me.LabelT535.myDimValue = 2
        Me.LabelT535.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT535.myFloatingPoint = False
        Me.LabelT535.myFormat = "0"
        Me.LabelT535.myItemsCP = Nothing
        Me.LabelT535.myOffset = 0
        Me.LabelT535.myP = 0
        Me.LabelT535.myValue = ""
        Me.LabelT535.Name = "LabelT535"
        Me.LabelT535.Size = New System.Drawing.Size(100, 21)
        Me.LabelT535.TabIndex = 1253
        Me.LabelT535.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT535, "20.11")
        '
        'LabelT536
        '
        Me.LabelT536.AutoEllipsis = True
        Me.LabelT536.BackColor = System.Drawing.Color.White
        Me.LabelT536.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT536.Livello = 2
        Me.LabelT536.Location = New System.Drawing.Point(338, 67)
        Me.LabelT536.myB = 0
        Me.LabelT536.myComplemento2 = True
        Me.LabelT536.myDimValue = 2
        Me.LabelT536.myDivisor = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.LabelT536.myFloatingPoint = False
        Me.LabelT536.myFormat = "00.00"
        Me.LabelT536.myItemsCP = Nothing
        Me.LabelT536.myOffset = 0
        Me.LabelT536.myP = 0
        Me.LabelT536.myValue = ""
        Me.LabelT536.Name = "LabelT536"
        Me.LabelT536.Size = New System.Drawing.Size(100, 21)
        Me.LabelT536.TabIndex = 1252
        Me.LabelT536.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT536, "20.10")
        '
        'Label1002
        '
        Me.Label1002.AutoEllipsis = True
        Me.Label1002.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1002.ForeColor = System.Drawing.Color.Black
        Me.Label1002.Location = New System.Drawing.Point(15, 140)
        Me.Label1002.Name = "Label1002"
        Me.Label1002.Size = New System.Drawing.Size(320, 15)
        Me.Label1002.TabIndex = 1251
        Me.Label1002.Tag = "760"
        Me.Label1002.Text = "Energia (MWh)"
        Me.ToolTipPar.SetToolTip(Me.Label1002, "20.13")
    End Sub
End Class
