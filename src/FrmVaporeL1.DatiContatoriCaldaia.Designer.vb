Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart42()

        Me.TP_DatCont_Cal.Controls.Add(Me.Label61)
        Me.TP_DatCont_Cal.Controls.Add(Me.NumericUpDownT382)
        Me.TP_DatCont_Cal.Controls.Add(Me.NumericUpDownT383)
        Me.TP_DatCont_Cal.Controls.Add(Me.NumericUpDownT384)
        Me.TP_DatCont_Cal.Controls.Add(Me.NumericUpDownT380)
        Me.TP_DatCont_Cal.Controls.Add(Me.NumericUpDownT379)
        Me.TP_DatCont_Cal.Controls.Add(Me.NumericUpDownT359)
        Me.TP_DatCont_Cal.Controls.Add(Me.NumericUpDownT349)
        Me.TP_DatCont_Cal.Controls.Add(Me.NumericUpDownT348)
        Me.TP_DatCont_Cal.Controls.Add(Me.NumericUpDownT347)
        Me.TP_DatCont_Cal.Controls.Add(Me.LabelT141)
        Me.TP_DatCont_Cal.Controls.Add(Me.LabelT143)
        Me.TP_DatCont_Cal.Location = New System.Drawing.Point(4, 22)
        Me.TP_DatCont_Cal.Name = "TP_DatCont_Cal"
        Me.TP_DatCont_Cal.Padding = New System.Windows.Forms.Padding(3)
        Me.TP_DatCont_Cal.Size = New System.Drawing.Size(1148, 548)
        Me.TP_DatCont_Cal.TabIndex = 0
        Me.TP_DatCont_Cal.Tag = "761"
        Me.TP_DatCont_Cal.Text = "CALDAIA"
        Me.TP_DatCont_Cal.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label122)
        Me.Panel2.Controls.Add(Me.NumericUpDownT442)
        Me.Panel2.Controls.Add(Me.Label124)
        Me.Panel2.Controls.Add(Me.NumericUpDownT441)
        Me.Panel2.Controls.Add(Me.Label126)
        Me.Panel2.Controls.Add(Me.NumericUpDownT440)
        Me.Panel2.Controls.Add(Me.Label128)
        Me.Panel2.Controls.Add(Me.NumericUpDownT437)
        Me.Panel2.Location = New System.Drawing.Point(1047, 508)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(80, 21)
        Me.Panel2.TabIndex = 1227
        Me.Panel2.Visible = False
        '
        'Label122
        '
        Me.Label122.AutoEllipsis = True
        Me.Label122.BackColor = System.Drawing.Color.Lavender
        Me.Label122.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.Black
        Me.Label122.Location = New System.Drawing.Point(22, 15)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(355, 13)
        Me.Label122.TabIndex = 1215
        Me.Label122.Tag = "351"
        Me.Label122.Text = "Numero partenze pompa 1"
        Me.ToolTipPar.SetToolTip(Me.Label122, "14.12")
        '
        'NumericUpDownT442
        '
        Me.NumericUpDownT442.AccessibleDescription = ""
        Me.NumericUpDownT442.AccessibleName = ""
        Me.NumericUpDownT442.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT442.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT442.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT442.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT442.ItemsCP = Nothing
        Me.NumericUpDownT442.Livello = 2
        Me.NumericUpDownT442.Location = New System.Drawing.Point(383, 82)
        Me.NumericUpDownT442.Maximum = New Decimal(New Integer() {16777215, 0, 0, 0})
        Me.NumericUpDownT442.myB = 0
        Me.NumericUpDownT442.myDimValue = 3
        Me.NumericUpDownT442.myEnabled = True
        Me.NumericUpDownT442.myOffset = 0
        Me.NumericUpDownT442.myP = 0
        Me.NumericUpDownT442.Name = "NumericUpDownT442"
        Me.NumericUpDownT442.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT442.TabIndex = 1226
        Me.NumericUpDownT442.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT442, "14.15")
        '
        'Label124
        '
        Me.Label124.AutoEllipsis = True
        Me.Label124.BackColor = System.Drawing.Color.Lavender
        Me.Label124.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.Black
        Me.Label124.Location = New System.Drawing.Point(22, 38)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(355, 13)
        Me.Label124.TabIndex = 1216
        Me.Label124.Tag = "352"
        Me.Label124.Text = "Tempo lavoro pompa 1 (ore)"
        Me.ToolTipPar.SetToolTip(Me.Label124, "14.13")
        Me.Label124.Visible = False
        '
        'NumericUpDownT441
        '
        Me.NumericUpDownT441.AccessibleDescription = ""
        Me.NumericUpDownT441.AccessibleName = ""
        Me.NumericUpDownT441.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT441.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT441.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT441.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT441.ItemsCP = Nothing
        Me.NumericUpDownT441.Livello = 2
        Me.NumericUpDownT441.Location = New System.Drawing.Point(383, 59)
        Me.NumericUpDownT441.Maximum = New Decimal(New Integer() {16777215, 0, 0, 0})
        Me.NumericUpDownT441.myB = 0
        Me.NumericUpDownT441.myDimValue = 3
        Me.NumericUpDownT441.myEnabled = True
        Me.NumericUpDownT441.myOffset = 0
        Me.NumericUpDownT441.myP = 0
        Me.NumericUpDownT441.Name = "NumericUpDownT441"
        Me.NumericUpDownT441.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT441.TabIndex = 1225
        Me.NumericUpDownT441.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT441, "14.14")
        '
        'Label126
        '
        Me.Label126.AutoEllipsis = True
        Me.Label126.BackColor = System.Drawing.Color.Lavender
        Me.Label126.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.Black
        Me.Label126.Location = New System.Drawing.Point(22, 61)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(355, 13)
        Me.Label126.TabIndex = 1217
        Me.Label126.Tag = "353"
        Me.Label126.Text = "Numero partenze pompa 2"
        Me.ToolTipPar.SetToolTip(Me.Label126, "14.14")
        Me.Label126.Visible = False
        '
        'NumericUpDownT440
        '
        Me.NumericUpDownT440.AccessibleDescription = ""
        Me.NumericUpDownT440.AccessibleName = ""
        Me.NumericUpDownT440.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT440.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT440.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT440.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT440.ItemsCP = Nothing
        Me.NumericUpDownT440.Livello = 2
        Me.NumericUpDownT440.Location = New System.Drawing.Point(383, 36)
        Me.NumericUpDownT440.Maximum = New Decimal(New Integer() {16777215, 0, 0, 0})
        Me.NumericUpDownT440.myB = 0
        Me.NumericUpDownT440.myDimValue = 3
        Me.NumericUpDownT440.myEnabled = True
        Me.NumericUpDownT440.myOffset = 0
        Me.NumericUpDownT440.myP = 0
        Me.NumericUpDownT440.Name = "NumericUpDownT440"
        Me.NumericUpDownT440.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT440.TabIndex = 1224
        Me.NumericUpDownT440.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT440, "14.13")
        '
        'Label128
        '
        Me.Label128.AutoEllipsis = True
        Me.Label128.BackColor = System.Drawing.Color.Lavender
        Me.Label128.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.Black
        Me.Label128.Location = New System.Drawing.Point(22, 84)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(355, 13)
        Me.Label128.TabIndex = 1218
        Me.Label128.Tag = "354"
        Me.Label128.Text = "Tempo lavoro pompa 2 (ore)"
        Me.ToolTipPar.SetToolTip(Me.Label128, "14.15")
        Me.Label128.Visible = False
        '
        'NumericUpDownT437
        '
        Me.NumericUpDownT437.AccessibleDescription = ""
        Me.NumericUpDownT437.AccessibleName = ""
        Me.NumericUpDownT437.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT437.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT437.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT437.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT437.ItemsCP = Nothing
        Me.NumericUpDownT437.Livello = 2
        Me.NumericUpDownT437.Location = New System.Drawing.Point(383, 13)
        Me.NumericUpDownT437.Maximum = New Decimal(New Integer() {16777215, 0, 0, 0})
        Me.NumericUpDownT437.myB = 0
        Me.NumericUpDownT437.myDimValue = 3
        Me.NumericUpDownT437.myEnabled = True
        Me.NumericUpDownT437.myOffset = 0
        Me.NumericUpDownT437.myP = 0
        Me.NumericUpDownT437.Name = "NumericUpDownT437"
        Me.NumericUpDownT437.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT437.TabIndex = 1223
        Me.NumericUpDownT437.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT437, "14.12")
        '
        'Label937
        '
        Me.Label937.AutoEllipsis = True
        Me.Label937.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label937.ForeColor = System.Drawing.Color.Black
        Me.Label937.Location = New System.Drawing.Point(564, 416)
        Me.Label937.Name = "Label937"
        Me.Label937.Size = New System.Drawing.Size(355, 13)
        Me.Label937.TabIndex = 1221
        Me.Label937.Tag = "685"
        Me.Label937.Text = "Timer allarme 2 manutenzione caldaia (h)"
        Me.ToolTipPar.SetToolTip(Me.Label937, "14.42")
        '
        'Label936
        '
        Me.Label936.AutoEllipsis = True
        Me.Label936.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label936.ForeColor = System.Drawing.Color.Black
        Me.Label936.Location = New System.Drawing.Point(564, 392)
        Me.Label936.Name = "Label936"
        Me.Label936.Size = New System.Drawing.Size(355, 13)
        Me.Label936.TabIndex = 1219
        Me.Label936.Tag = "684"
        Me.Label936.Text = "Timer allarme 1 manutenzione caldaia (h)"
        Me.ToolTipPar.SetToolTip(Me.Label936, "14.41")
        '
        'LabelT512
        '
        Me.LabelT512.BackColor = System.Drawing.Color.White
        Me.LabelT512.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT512.Livello = 2
        Me.LabelT512.Location = New System.Drawing.Point(925, 413)
        Me.LabelT512.myB = 0
        Me.LabelT512.myComplemento2 = False
        Me.LabelT512.myDimValue = 2
        Me.LabelT512.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT512.myFloatingPoint = False
        Me.LabelT512.myFormat = "0"
        Me.LabelT512.myItemsCP = Nothing
        Me.LabelT512.myOffset = 0
        Me.LabelT512.myP = 0
        Me.LabelT512.myValue = ""
        Me.LabelT512.Name = "LabelT512"
        Me.LabelT512.Size = New System.Drawing.Size(100, 21)
        Me.LabelT512.TabIndex = 1222
        Me.LabelT512.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT512, "14.42")
        '
        'LabelT511
        '
        Me.LabelT511.BackColor = System.Drawing.Color.White
        Me.LabelT511.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT511.Livello = 2
        Me.LabelT511.Location = New System.Drawing.Point(925, 390)
        Me.LabelT511.myB = 0
        Me.LabelT511.myComplemento2 = False
        Me.LabelT511.myDimValue = 2
        Me.LabelT511.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT511.myFloatingPoint = False
        Me.LabelT511.myFormat = "0"
        Me.LabelT511.myItemsCP = Nothing
        Me.LabelT511.myOffset = 0
        Me.LabelT511.myP = 0
        Me.LabelT511.myValue = ""
        Me.LabelT511.Name = "LabelT511"
        Me.LabelT511.Size = New System.Drawing.Size(100, 21)
        Me.LabelT511.TabIndex = 1220
        Me.LabelT511.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT511, "14.41")
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label996)
        Me.GroupBox4.Controls.Add(Me.Label995)
        Me.GroupBox4.Controls.Add(Me.LabelT189)
        Me.GroupBox4.Controls.Add(Me.LabelT190)
        Me.GroupBox4.Controls.Add(Me.LabelT191)
        Me.GroupBox4.Controls.Add(Me.LabelT192)
        Me.GroupBox4.Controls.Add(Me.NumericUpDownT385)
        Me.GroupBox4.Controls.Add(Me.LabelT193)
        Me.GroupBox4.Controls.Add(Me.NumericUpDownT387)
        Me.GroupBox4.Controls.Add(Me.NumericUpDownT386)
        Me.GroupBox4.Controls.Add(Me.LabelT194)
        Me.GroupBox4.Controls.Add(Me.LabelT195)
        Me.GroupBox4.Controls.Add(Me.NumericUpDownT381)
        Me.GroupBox4.Controls.Add(Me.LabelT196)
        Me.GroupBox4.Controls.Add(Me.LabelT197)
        Me.GroupBox4.Controls.Add(Me.LabelT198)
        Me.GroupBox4.Controls.Add(Me.LabelT179)
        Me.GroupBox4.Controls.Add(Me.LabelT180)
        Me.GroupBox4.Controls.Add(Me.LabelT181)
        Me.GroupBox4.Controls.Add(Me.LabelT182)
        Me.GroupBox4.Controls.Add(Me.LabelT183)
        Me.GroupBox4.Controls.Add(Me.LabelT184)
        Me.GroupBox4.Controls.Add(Me.LabelT185)
        Me.GroupBox4.Controls.Add(Me.LabelT186)
        Me.GroupBox4.Controls.Add(Me.LabelT187)
        Me.GroupBox4.Controls.Add(Me.LabelT188)
        Me.GroupBox4.Controls.Add(Me.LabelT177)
        Me.GroupBox4.Controls.Add(Me.LabelT178)
        Me.GroupBox4.Controls.Add(Me.Label151)
        Me.GroupBox4.Controls.Add(Me.Label169)
        Me.GroupBox4.Controls.Add(Me.Label150)
        Me.GroupBox4.Controls.Add(Me.Label488)
        Me.GroupBox4.Controls.Add(Me.Label153)
        Me.GroupBox4.Controls.Add(Me.Label167)
        Me.GroupBox4.Controls.Add(Me.Label485)
        Me.GroupBox4.Controls.Add(Me.Label165)
        Me.GroupBox4.Controls.Add(Me.Label483)
        Me.GroupBox4.Controls.Add(Me.Label162)
        Me.GroupBox4.Controls.Add(Me.Label481)
        Me.GroupBox4.Controls.Add(Me.Label160)
        Me.GroupBox4.Controls.Add(Me.Label480)
        Me.GroupBox4.Location = New System.Drawing.Point(550, 26)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(560, 352)
        Me.GroupBox4.TabIndex = 1214
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Tag = "446"
        Me.GroupBox4.Text = "Pompe"
        '
        'Label996
        '
        Me.Label996.AutoEllipsis = True
        Me.Label996.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label996.ForeColor = System.Drawing.Color.Black
        Me.Label996.Location = New System.Drawing.Point(15, 322)
        Me.Label996.Name = "Label996"
        Me.Label996.Size = New System.Drawing.Size(319, 13)
        Me.Label996.TabIndex = 1224
        Me.Label996.Tag = ""
        Me.Label996.Text = "Tempo lavoro (h)"
        '
        'Label995
        '
        Me.Label995.AutoEllipsis = True
        Me.Label995.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label995.ForeColor = System.Drawing.Color.Black
        Me.Label995.Location = New System.Drawing.Point(15, 300)
        Me.Label995.Name = "Label995"
        Me.Label995.Size = New System.Drawing.Size(317, 13)
        Me.Label995.TabIndex = 1223
        Me.Label995.Tag = ""
        Me.Label995.Text = "Numero partenze"
        '
        'LabelT189
        '
        Me.LabelT189.AutoEllipsis = True
        Me.LabelT189.BackColor = System.Drawing.Color.White
        Me.LabelT189.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT189.Livello = 2
        Me.LabelT189.Location = New System.Drawing.Point(442, 247)
        Me.LabelT189.myB = 0
        Me.LabelT189.myComplemento2 = False
        Me.LabelT189.myDimValue = 1
        Me.LabelT189.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT189.myFloatingPoint = False
        Me.LabelT189.myFormat = "0"
        Me.LabelT189.myItemsCP = New String() {"0=OFF", "255=WARNING"}
        Me.LabelT189.myOffset = 0
        Me.LabelT189.myP = 0
        Me.LabelT189.myValue = ""
        Me.LabelT189.Name = "LabelT189"
        Me.LabelT189.Size = New System.Drawing.Size(100, 21)
        Me.LabelT189.TabIndex = 1158
        Me.LabelT189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT189, "19.10")
        '
        'LabelT190
        '
        Me.LabelT190.AutoEllipsis = True
        Me.LabelT190.BackColor = System.Drawing.Color.White
        Me.LabelT190.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT190.Livello = 2
        Me.LabelT190.Location = New System.Drawing.Point(442, 224)
        Me.LabelT190.myB = 0
        Me.LabelT190.myComplemento2 = False
        Me.LabelT190.myDimValue = 1
        Me.LabelT190.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT190.myFloatingPoint = False
        Me.LabelT190.myFormat = "0"
        Me.LabelT190.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT190.myOffset = 0
        Me.LabelT190.myP = 0
        Me.LabelT190.myValue = ""
        Me.LabelT190.Name = "LabelT190"
        Me.LabelT190.Size = New System.Drawing.Size(100, 21)
        Me.LabelT190.TabIndex = 1157
        Me.LabelT190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT190, "19.09")
        '
        'LabelT191
        '
        Me.LabelT191.AutoEllipsis = True
        Me.LabelT191.BackColor = System.Drawing.Color.White
        Me.LabelT191.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT191.Livello = 2
        Me.LabelT191.Location = New System.Drawing.Point(442, 201)
        Me.LabelT191.myB = 0
        Me.LabelT191.myComplemento2 = True
        Me.LabelT191.myDimValue = 2
        Me.LabelT191.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT191.myFloatingPoint = False
        Me.LabelT191.myFormat = ""
        Me.LabelT191.myItemsCP = Nothing
        Me.LabelT191.myOffset = 0
        Me.LabelT191.myP = 0
        Me.LabelT191.myValue = ""
        Me.LabelT191.Name = "LabelT191"
        Me.LabelT191.Size = New System.Drawing.Size(100, 21)
        Me.LabelT191.TabIndex = 1156
        Me.LabelT191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT191, "19.08")
        '
        'LabelT192
        '
        Me.LabelT192.AutoEllipsis = True
        Me.LabelT192.BackColor = System.Drawing.Color.White
        Me.LabelT192.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT192.Livello = 2
        Me.LabelT192.Location = New System.Drawing.Point(442, 178)
        Me.LabelT192.myB = 0
        Me.LabelT192.myComplemento2 = False
        Me.LabelT192.myDimValue = 4
        Me.LabelT192.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT192.myFloatingPoint = False
        Me.LabelT192.myFormat = "0"
        Me.LabelT192.myItemsCP = Nothing
        Me.LabelT192.myOffset = 0
        Me.LabelT192.myP = 0
        Me.LabelT192.myValue = ""
        Me.LabelT192.Name = "LabelT192"
        Me.LabelT192.Size = New System.Drawing.Size(100, 21)
        Me.LabelT192.TabIndex = 1155
        Me.LabelT192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT192, "19.07")
        '
        'NumericUpDownT385
        '
        Me.NumericUpDownT385.AccessibleDescription = ""
        Me.NumericUpDownT385.AccessibleName = ""
        Me.NumericUpDownT385.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT385.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT385.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT385.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT385.ItemsCP = Nothing
        Me.NumericUpDownT385.Livello = 2
        Me.NumericUpDownT385.Location = New System.Drawing.Point(442, 319)
        Me.NumericUpDownT385.Maximum = New Decimal(New Integer() {16777215, 0, 0, 0})
        Me.NumericUpDownT385.myB = 0
        Me.NumericUpDownT385.myDimValue = 3
        Me.NumericUpDownT385.myEnabled = True
        Me.NumericUpDownT385.myOffset = 0
        Me.NumericUpDownT385.myP = 0
        Me.NumericUpDownT385.Name = "NumericUpDownT385"
        Me.NumericUpDownT385.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT385.TabIndex = 1222
        Me.NumericUpDownT385.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT385, "14.15")
        '
        'LabelT193
        '
        Me.LabelT193.AutoEllipsis = True
        Me.LabelT193.BackColor = System.Drawing.Color.White
        Me.LabelT193.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT193.Livello = 2
        Me.LabelT193.Location = New System.Drawing.Point(442, 155)
        Me.LabelT193.myB = 0
        Me.LabelT193.myComplemento2 = False
        Me.LabelT193.myDimValue = 4
        Me.LabelT193.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT193.myFloatingPoint = False
        Me.LabelT193.myFormat = "0"
        Me.LabelT193.myItemsCP = Nothing
        Me.LabelT193.myOffset = 0
        Me.LabelT193.myP = 0
        Me.LabelT193.myValue = ""
        Me.LabelT193.Name = "LabelT193"
        Me.LabelT193.Size = New System.Drawing.Size(100, 21)
        Me.LabelT193.TabIndex = 1154
        Me.LabelT193.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT193, "19.06")
        '
        'NumericUpDownT387
        '
        Me.NumericUpDownT387.AccessibleDescription = ""
        Me.NumericUpDownT387.AccessibleName = ""
        Me.NumericUpDownT387.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT387.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT387.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT387.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT387.ItemsCP = Nothing
        Me.NumericUpDownT387.Livello = 2
        Me.NumericUpDownT387.Location = New System.Drawing.Point(338, 319)
        Me.NumericUpDownT387.Maximum = New Decimal(New Integer() {16777215, 0, 0, 0})
        Me.NumericUpDownT387.myB = 0
        Me.NumericUpDownT387.myDimValue = 3
        Me.NumericUpDownT387.myEnabled = True
        Me.NumericUpDownT387.myOffset = 0
        Me.NumericUpDownT387.myP = 0
        Me.NumericUpDownT387.Name = "NumericUpDownT387"
        Me.NumericUpDownT387.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT387.TabIndex = 1220
        Me.NumericUpDownT387.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT387, "14.13")
        '
        'NumericUpDownT386
        '
        Me.NumericUpDownT386.AccessibleDescription = ""
        Me.NumericUpDownT386.AccessibleName = ""
        Me.NumericUpDownT386.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT386.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT386.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT386.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT386.ItemsCP = Nothing
        Me.NumericUpDownT386.Livello = 2
        Me.NumericUpDownT386.Location = New System.Drawing.Point(442, 296)
        Me.NumericUpDownT386.Maximum = New Decimal(New Integer() {16777215, 0, 0, 0})
        Me.NumericUpDownT386.myB = 0
        Me.NumericUpDownT386.myDimValue = 3
        Me.NumericUpDownT386.myEnabled = True
        Me.NumericUpDownT386.myOffset = 0
        Me.NumericUpDownT386.myP = 0
        Me.NumericUpDownT386.Name = "NumericUpDownT386"
        Me.NumericUpDownT386.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT386.TabIndex = 1221
        Me.NumericUpDownT386.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT386, "14.14")
        '
        'LabelT194
        '
        Me.LabelT194.AutoEllipsis = True
        Me.LabelT194.BackColor = System.Drawing.Color.White
        Me.LabelT194.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT194.Livello = 2
        Me.LabelT194.Location = New System.Drawing.Point(442, 132)
        Me.LabelT194.myB = 0
        Me.LabelT194.myComplemento2 = False
        Me.LabelT194.myDimValue = 2
        Me.LabelT194.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT194.myFloatingPoint = False
        Me.LabelT194.myFormat = "0.0"
        Me.LabelT194.myItemsCP = Nothing
        Me.LabelT194.myOffset = 0
        Me.LabelT194.myP = 0
        Me.LabelT194.myValue = ""
        Me.LabelT194.Name = "LabelT194"
        Me.LabelT194.Size = New System.Drawing.Size(100, 21)
        Me.LabelT194.TabIndex = 1153
        Me.LabelT194.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT194, "19.05")
        '
        'LabelT195
        '
        Me.LabelT195.AutoEllipsis = True
        Me.LabelT195.BackColor = System.Drawing.Color.White
        Me.LabelT195.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT195.Livello = 2
        Me.LabelT195.Location = New System.Drawing.Point(442, 109)
        Me.LabelT195.myB = 0
        Me.LabelT195.myComplemento2 = False
        Me.LabelT195.myDimValue = 1
        Me.LabelT195.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT195.myFloatingPoint = False
        Me.LabelT195.myFormat = "0"
        Me.LabelT195.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT195.myOffset = 0
        Me.LabelT195.myP = 0
        Me.LabelT195.myValue = ""
        Me.LabelT195.Name = "LabelT195"
        Me.LabelT195.Size = New System.Drawing.Size(100, 21)
        Me.LabelT195.TabIndex = 1152
        Me.LabelT195.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT195, "19.04")
        '
        'NumericUpDownT381
        '
        Me.NumericUpDownT381.AccessibleDescription = ""
        Me.NumericUpDownT381.AccessibleName = ""
        Me.NumericUpDownT381.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT381.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT381.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT381.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT381.ItemsCP = Nothing
        Me.NumericUpDownT381.Livello = 2
        Me.NumericUpDownT381.Location = New System.Drawing.Point(338, 296)
        Me.NumericUpDownT381.Maximum = New Decimal(New Integer() {16777215, 0, 0, 0})
        Me.NumericUpDownT381.myB = 0
        Me.NumericUpDownT381.myDimValue = 3
        Me.NumericUpDownT381.myEnabled = True
        Me.NumericUpDownT381.myOffset = 0
        Me.NumericUpDownT381.myP = 0
        Me.NumericUpDownT381.Name = "NumericUpDownT381"
        Me.NumericUpDownT381.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT381.TabIndex = 1219
        Me.NumericUpDownT381.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT381, "14.12")
        '
        'LabelT196
        '
        Me.LabelT196.AutoEllipsis = True
        Me.LabelT196.BackColor = System.Drawing.Color.White
        Me.LabelT196.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT196.Livello = 2
        Me.LabelT196.Location = New System.Drawing.Point(442, 86)
        Me.LabelT196.myB = 0
        Me.LabelT196.myComplemento2 = False
        Me.LabelT196.myDimValue = 2
        Me.LabelT196.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT196.myFloatingPoint = False
        Me.LabelT196.myFormat = "0.0"
        Me.LabelT196.myItemsCP = Nothing
        Me.LabelT196.myOffset = 0
        Me.LabelT196.myP = 0
        Me.LabelT196.myValue = ""
        Me.LabelT196.Name = "LabelT196"
        Me.LabelT196.Size = New System.Drawing.Size(100, 21)
        Me.LabelT196.TabIndex = 1151
        Me.LabelT196.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT196, "19.03")
        '
        'LabelT197
        '
        Me.LabelT197.AutoEllipsis = True
        Me.LabelT197.BackColor = System.Drawing.Color.White
        Me.LabelT197.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT197.Livello = 2
        Me.LabelT197.Location = New System.Drawing.Point(442, 63)
        Me.LabelT197.myB = 0
        Me.LabelT197.myComplemento2 = False
        Me.LabelT197.myDimValue = 2
        Me.LabelT197.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT197.myFloatingPoint = False
        Me.LabelT197.myFormat = "0"
        Me.LabelT197.myItemsCP = Nothing
        Me.LabelT197.myOffset = 0
        Me.LabelT197.myP = 0
        Me.LabelT197.myValue = ""
        Me.LabelT197.Name = "LabelT197"
        Me.LabelT197.Size = New System.Drawing.Size(100, 21)
        Me.LabelT197.TabIndex = 1150
        Me.LabelT197.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT197, "19.02")
        '
        'LabelT198
        '
        Me.LabelT198.AutoEllipsis = True
        Me.LabelT198.BackColor = System.Drawing.Color.White
        Me.LabelT198.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT198.Livello = 2
        Me.LabelT198.Location = New System.Drawing.Point(442, 40)
        Me.LabelT198.myB = 0
        Me.LabelT198.myComplemento2 = False
        Me.LabelT198.myDimValue = 2
        Me.LabelT198.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT198.myFloatingPoint = False
        Me.LabelT198.myFormat = "0"
        Me.LabelT198.myItemsCP = Nothing
        Me.LabelT198.myOffset = 0
        Me.LabelT198.myP = 0
        Me.LabelT198.myValue = ""
        Me.LabelT198.Name = "LabelT198"
        Me.LabelT198.Size = New System.Drawing.Size(100, 21)
        Me.LabelT198.TabIndex = 1149
        Me.LabelT198.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT198, "19.01")
        '
        'LabelT179
        '
        Me.LabelT179.AutoEllipsis = True
        Me.LabelT179.BackColor = System.Drawing.Color.White
        Me.LabelT179.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT179.Livello = 2
        Me.LabelT179.Location = New System.Drawing.Point(338, 247)
        Me.LabelT179.myB = 0
        Me.LabelT179.myComplemento2 = False
        Me.LabelT179.myDimValue = 1
        Me.LabelT179.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT179.myFloatingPoint = False
        Me.LabelT179.myFormat = "0"
        Me.LabelT179.myItemsCP = New String() {"0=OFF", "255=WARNING"}
        Me.LabelT179.myOffset = 0
        Me.LabelT179.myP = 0
        Me.LabelT179.myValue = ""
        Me.LabelT179.Name = "LabelT179"
        Me.LabelT179.Size = New System.Drawing.Size(100, 21)
        Me.LabelT179.TabIndex = 1148
        Me.LabelT179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT179, "18.10")
        '
        'LabelT180
        '
        Me.LabelT180.AutoEllipsis = True
        Me.LabelT180.BackColor = System.Drawing.Color.White
        Me.LabelT180.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT180.Livello = 2
        Me.LabelT180.Location = New System.Drawing.Point(338, 224)
        Me.LabelT180.myB = 0
        Me.LabelT180.myComplemento2 = False
        Me.LabelT180.myDimValue = 1
        Me.LabelT180.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT180.myFloatingPoint = False
        Me.LabelT180.myFormat = "0"
        Me.LabelT180.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT180.myOffset = 0
        Me.LabelT180.myP = 0
        Me.LabelT180.myValue = ""
        Me.LabelT180.Name = "LabelT180"
        Me.LabelT180.Size = New System.Drawing.Size(100, 21)
        Me.LabelT180.TabIndex = 1147
        Me.LabelT180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT180, "18.09")
        '
        'LabelT181
        '
        Me.LabelT181.AutoEllipsis = True
        Me.LabelT181.BackColor = System.Drawing.Color.White
        Me.LabelT181.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT181.Livello = 2
        Me.LabelT181.Location = New System.Drawing.Point(338, 201)
        Me.LabelT181.myB = 0
        Me.LabelT181.myComplemento2 = True
        Me.LabelT181.myDimValue = 2
        Me.LabelT181.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT181.myFloatingPoint = False
        Me.LabelT181.myFormat = ""
        Me.LabelT181.myItemsCP = Nothing
        Me.LabelT181.myOffset = 0
        Me.LabelT181.myP = 0
        Me.LabelT181.myValue = ""
        Me.LabelT181.Name = "LabelT181"
        Me.LabelT181.Size = New System.Drawing.Size(100, 21)
        Me.LabelT181.TabIndex = 1146
        Me.LabelT181.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT181, "18.08")
        '
        'LabelT182
        '
        Me.LabelT182.AutoEllipsis = True
        Me.LabelT182.BackColor = System.Drawing.Color.White
        Me.LabelT182.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT182.Livello = 2
        Me.LabelT182.Location = New System.Drawing.Point(338, 178)
        Me.LabelT182.myB = 0
        Me.LabelT182.myComplemento2 = False
        Me.LabelT182.myDimValue = 4
        Me.LabelT182.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT182.myFloatingPoint = False
        Me.LabelT182.myFormat = "0"
        Me.LabelT182.myItemsCP = Nothing
        Me.LabelT182.myOffset = 0
        Me.LabelT182.myP = 0
        Me.LabelT182.myValue = ""
        Me.LabelT182.Name = "LabelT182"
        Me.LabelT182.Size = New System.Drawing.Size(100, 21)
        Me.LabelT182.TabIndex = 1145
        Me.LabelT182.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT182, "18.07")
        '
        'LabelT183
        '
        Me.LabelT183.AutoEllipsis = True
        Me.LabelT183.BackColor = System.Drawing.Color.White
        Me.LabelT183.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT183.Livello = 2
        Me.LabelT183.Location = New System.Drawing.Point(338, 155)
        Me.LabelT183.myB = 0
        Me.LabelT183.myComplemento2 = False
        Me.LabelT183.myDimValue = 4
        Me.LabelT183.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT183.myFloatingPoint = False
        Me.LabelT183.myFormat = "0"
        Me.LabelT183.myItemsCP = Nothing
        Me.LabelT183.myOffset = 0
        Me.LabelT183.myP = 0
        Me.LabelT183.myValue = ""
        Me.LabelT183.Name = "LabelT183"
        Me.LabelT183.Size = New System.Drawing.Size(100, 21)
        Me.LabelT183.TabIndex = 1144
        Me.LabelT183.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT183, "18.06")
        '
        'LabelT184
        '
        Me.LabelT184.AutoEllipsis = True
        Me.LabelT184.BackColor = System.Drawing.Color.White
        Me.LabelT184.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT184.Livello = 2
        Me.LabelT184.Location = New System.Drawing.Point(338, 132)
        Me.LabelT184.myB = 0
        Me.LabelT184.myComplemento2 = False
        Me.LabelT184.myDimValue = 2
        Me.LabelT184.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT184.myFloatingPoint = False
        Me.LabelT184.myFormat = "0.0"
        Me.LabelT184.myItemsCP = Nothing
        Me.LabelT184.myOffset = 0
        Me.LabelT184.myP = 0
        Me.LabelT184.myValue = ""
        Me.LabelT184.Name = "LabelT184"
        Me.LabelT184.Size = New System.Drawing.Size(100, 21)
        Me.LabelT184.TabIndex = 1143
        Me.LabelT184.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT184, "18.05")
        '
        'LabelT185
        '
        Me.LabelT185.AutoEllipsis = True
        Me.LabelT185.BackColor = System.Drawing.Color.White
        Me.LabelT185.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT185.Livello = 2
        Me.LabelT185.Location = New System.Drawing.Point(338, 109)
        Me.LabelT185.myB = 0
        Me.LabelT185.myComplemento2 = False
        Me.LabelT185.myDimValue = 1
        Me.LabelT185.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT185.myFloatingPoint = False
        Me.LabelT185.myFormat = "0"
        Me.LabelT185.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT185.myOffset = 0
        Me.LabelT185.myP = 0
        Me.LabelT185.myValue = ""
        Me.LabelT185.Name = "LabelT185"
        Me.LabelT185.Size = New System.Drawing.Size(100, 21)
        Me.LabelT185.TabIndex = 1142
        Me.LabelT185.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT185, "18.04")
        '
        'LabelT186
        '
        Me.LabelT186.AutoEllipsis = True
        Me.LabelT186.BackColor = System.Drawing.Color.White
        Me.LabelT186.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT186.Livello = 2
        Me.LabelT186.Location = New System.Drawing.Point(338, 86)
        Me.LabelT186.myB = 0
        Me.LabelT186.myComplemento2 = False
        Me.LabelT186.myDimValue = 2
        Me.LabelT186.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT186.myFloatingPoint = False
        Me.LabelT186.myFormat = "0.0"
        Me.LabelT186.myItemsCP = Nothing
        Me.LabelT186.myOffset = 0
        Me.LabelT186.myP = 0
        Me.LabelT186.myValue = ""
        Me.LabelT186.Name = "LabelT186"
        Me.LabelT186.Size = New System.Drawing.Size(100, 21)
        Me.LabelT186.TabIndex = 1141
        Me.LabelT186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT186, "18.03")
        '
        'LabelT187
        '
        Me.LabelT187.AutoEllipsis = True
        Me.LabelT187.BackColor = System.Drawing.Color.White
        Me.LabelT187.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT187.Livello = 2
        Me.LabelT187.Location = New System.Drawing.Point(338, 63)
        Me.LabelT187.myB = 0
        Me.LabelT187.myComplemento2 = False
        Me.LabelT187.myDimValue = 2
        Me.LabelT187.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT187.myFloatingPoint = False
        Me.LabelT187.myFormat = "0"
        Me.LabelT187.myItemsCP = Nothing
        Me.LabelT187.myOffset = 0
        Me.LabelT187.myP = 0
        Me.LabelT187.myValue = ""
        Me.LabelT187.Name = "LabelT187"
        Me.LabelT187.Size = New System.Drawing.Size(100, 21)
        Me.LabelT187.TabIndex = 1140
        Me.LabelT187.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT187, "18.02")
        '
        'LabelT188
        '
        Me.LabelT188.AutoEllipsis = True
        Me.LabelT188.BackColor = System.Drawing.Color.White
        Me.LabelT188.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT188.Livello = 2
        Me.LabelT188.Location = New System.Drawing.Point(338, 40)
        Me.LabelT188.myB = 0
        Me.LabelT188.myComplemento2 = False
        Me.LabelT188.myDimValue = 2
        Me.LabelT188.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT188.myFloatingPoint = False
        Me.LabelT188.myFormat = "0"
        Me.LabelT188.myItemsCP = Nothing
        Me.LabelT188.myOffset = 0
        Me.LabelT188.myP = 0
        Me.LabelT188.myValue = ""
        Me.LabelT188.Name = "LabelT188"
        Me.LabelT188.Size = New System.Drawing.Size(100, 21)
        Me.LabelT188.TabIndex = 1139
        Me.LabelT188.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT188, "18.01")
        '
        'LabelT177
        '
        Me.LabelT177.AutoEllipsis = True
        Me.LabelT177.BackColor = System.Drawing.Color.White
        Me.LabelT177.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT177.Livello = 2
        Me.LabelT177.Location = New System.Drawing.Point(442, 270)
        Me.LabelT177.myB = 0
        Me.LabelT177.myComplemento2 = False
        Me.LabelT177.myDimValue = 1
        Me.LabelT177.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT177.myFloatingPoint = False
        Me.LabelT177.myFormat = "0"
        Me.LabelT177.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT177.myOffset = 0
        Me.LabelT177.myP = 0
        Me.LabelT177.myValue = ""
        Me.LabelT177.Name = "LabelT177"
        Me.LabelT177.Size = New System.Drawing.Size(100, 21)
        Me.LabelT177.TabIndex = 1101
        Me.LabelT177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT177, "12.11")
        '
        'LabelT178
        '
        Me.LabelT178.AutoEllipsis = True
        Me.LabelT178.BackColor = System.Drawing.Color.White
        Me.LabelT178.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT178.Livello = 2
        Me.LabelT178.Location = New System.Drawing.Point(338, 270)
        Me.LabelT178.myB = 0
        Me.LabelT178.myComplemento2 = False
        Me.LabelT178.myDimValue = 1
        Me.LabelT178.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT178.myFloatingPoint = False
        Me.LabelT178.myFormat = "0"
        Me.LabelT178.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT178.myOffset = 0
        Me.LabelT178.myP = 0
        Me.LabelT178.myValue = ""
        Me.LabelT178.Name = "LabelT178"
        Me.LabelT178.Size = New System.Drawing.Size(100, 21)
        Me.LabelT178.TabIndex = 1100
        Me.LabelT178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT178, "12.10")
        '
        'Label151
        '
        Me.Label151.AutoEllipsis = True
        Me.Label151.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.Black
        Me.Label151.Location = New System.Drawing.Point(15, 44)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(319, 13)
        Me.Label151.TabIndex = 640
        Me.Label151.Tag = "449"
        Me.Label151.Text = "Setpoint velocità sul campo di lavoro (%)"
        '
        'Label169
        '
        Me.Label169.AutoEllipsis = True
        Me.Label169.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.ForeColor = System.Drawing.Color.Black
        Me.Label169.Location = New System.Drawing.Point(15, 67)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(319, 13)
        Me.Label169.TabIndex = 630
        Me.Label169.Tag = "450"
        Me.Label169.Text = "Velocità pompa RPM (giri/minuto)"
        '
        'Label150
        '
        Me.Label150.AutoEllipsis = True
        Me.Label150.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.Black
        Me.Label150.Location = New System.Drawing.Point(336, 21)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(102, 11)
        Me.Label150.TabIndex = 656
        Me.Label150.Tag = "447"
        Me.Label150.Text = "POMPA 1"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label488
        '
        Me.Label488.AutoEllipsis = True
        Me.Label488.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label488.ForeColor = System.Drawing.Color.Black
        Me.Label488.Location = New System.Drawing.Point(15, 274)
        Me.Label488.Name = "Label488"
        Me.Label488.Size = New System.Drawing.Size(319, 13)
        Me.Label488.TabIndex = 672
        Me.Label488.Tag = "459"
        Me.Label488.Text = "Allarme pompa"
        '
        'Label153
        '
        Me.Label153.AutoEllipsis = True
        Me.Label153.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.Black
        Me.Label153.Location = New System.Drawing.Point(440, 21)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(100, 11)
        Me.Label153.TabIndex = 659
        Me.Label153.Tag = "448"
        Me.Label153.Text = "POMPA 2"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label167
        '
        Me.Label167.AutoEllipsis = True
        Me.Label167.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.ForeColor = System.Drawing.Color.Black
        Me.Label167.Location = New System.Drawing.Point(15, 90)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(319, 13)
        Me.Label167.TabIndex = 621
        Me.Label167.Tag = "451"
        Me.Label167.Text = "Frequenza di alimentazione del motore (Hertz)"
        '
        'Label485
        '
        Me.Label485.AutoEllipsis = True
        Me.Label485.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label485.ForeColor = System.Drawing.Color.Black
        Me.Label485.Location = New System.Drawing.Point(15, 182)
        Me.Label485.Name = "Label485"
        Me.Label485.Size = New System.Drawing.Size(319, 13)
        Me.Label485.TabIndex = 660
        Me.Label485.Tag = "455"
        Me.Label485.Text = "Energia totale assorbita (kWh)"
        '
        'Label165
        '
        Me.Label165.AutoEllipsis = True
        Me.Label165.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.ForeColor = System.Drawing.Color.Black
        Me.Label165.Location = New System.Drawing.Point(15, 159)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(319, 13)
        Me.Label165.TabIndex = 622
        Me.Label165.Tag = "454"
        Me.Label165.Text = "Potenza assorbita (W)"
        '
        'Label483
        '
        Me.Label483.AutoEllipsis = True
        Me.Label483.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label483.ForeColor = System.Drawing.Color.Black
        Me.Label483.Location = New System.Drawing.Point(15, 251)
        Me.Label483.Name = "Label483"
        Me.Label483.Size = New System.Drawing.Size(319, 13)
        Me.Label483.TabIndex = 661
        Me.Label483.Tag = "458"
        Me.Label483.Text = "Avviso  pompa"
        '
        'Label162
        '
        Me.Label162.AutoEllipsis = True
    End Sub

End Class
