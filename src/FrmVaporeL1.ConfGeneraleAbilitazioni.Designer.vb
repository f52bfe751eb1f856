Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmVaporeL1))
        '
        'NumericUpDownT219
        '
        Me.NumericUpDownT219.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT219.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT219.Livello = 2
        Me.NumericUpDownT219.Location = New System.Drawing.Point(343, 294)
        Me.NumericUpDownT219.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT219.myB = 0
        Me.NumericUpDownT219.myDimValue = 1
        Me.NumericUpDownT219.myEnabled = True
        Me.NumericUpDownT219.myOffset = 0
        Me.NumericUpDownT219.myP = 0
        Me.NumericUpDownT219.Name = "NumericUpDownT219"
        Me.NumericUpDownT219.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDownT219.TabIndex = 650
        Me.NumericUpDownT219.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT219, "15.17")
        Me.NumericUpDownT219.Visible = False
        '
        'NumericUpDownT220
        '
        Me.NumericUpDownT220.AccessibleDescription = ""
        Me.NumericUpDownT220.AccessibleName = ""
        Me.NumericUpDownT220.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDownT220.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT220.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT220.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT220.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT220.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT220.Livello = 2
        Me.NumericUpDownT220.Location = New System.Drawing.Point(343, 315)
        Me.NumericUpDownT220.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT220.myB = 0
        Me.NumericUpDownT220.myDimValue = 1
        Me.NumericUpDownT220.myEnabled = True
        Me.NumericUpDownT220.myOffset = 0
        Me.NumericUpDownT220.myP = 0
        Me.NumericUpDownT220.Name = "NumericUpDownT220"
        Me.NumericUpDownT220.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDownT220.TabIndex = 651
        Me.NumericUpDownT220.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT220, "15.18")
        Me.NumericUpDownT220.Visible = False
        '
        'NumericUpDownT232
        '
        Me.NumericUpDownT232.AccessibleDescription = ""
        Me.NumericUpDownT232.AccessibleName = ""
        Me.NumericUpDownT232.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDownT232.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT232.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT232.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT232.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT232.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT232.Livello = 2
        Me.NumericUpDownT232.Location = New System.Drawing.Point(748, 23)
        Me.NumericUpDownT232.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT232.myB = 0
        Me.NumericUpDownT232.myDimValue = 1
        Me.NumericUpDownT232.myEnabled = True
        Me.NumericUpDownT232.myOffset = 0
        Me.NumericUpDownT232.myP = 0
        Me.NumericUpDownT232.Name = "NumericUpDownT232"
        Me.NumericUpDownT232.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDownT232.TabIndex = 652
        Me.NumericUpDownT232.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT232, "15.19")
        Me.NumericUpDownT232.Visible = False
        '
        'Label363
        '
        Me.Label363.AutoEllipsis = True
        Me.Label363.BackColor = System.Drawing.Color.Lavender
        Me.Label363.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label363.ForeColor = System.Drawing.Color.Black
        Me.Label363.Location = New System.Drawing.Point(14, 44)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(300, 15)
        Me.Label363.TabIndex = 617
        Me.Label363.Tag = "45"
        Me.Label363.Text = "Abilitazione sensore ambiente"
        Me.ToolTipPar.SetToolTip(Me.Label363, "15.03")
        Me.Label363.Visible = False
        '
        'Label364
        '
        Me.Label364.AutoEllipsis = True
        Me.Label364.BackColor = System.Drawing.Color.Lavender
        Me.Label364.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label364.ForeColor = System.Drawing.Color.Black
        Me.Label364.Location = New System.Drawing.Point(14, 65)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(300, 15)
        Me.Label364.TabIndex = 618
        Me.Label364.Tag = "46"
        Me.Label364.Text = "Abilitazione  trasduttore di livello"
        Me.ToolTipPar.SetToolTip(Me.Label364, "15.04")
        Me.Label364.Visible = False
        '
        'Label365
        '
        Me.Label365.AutoEllipsis = True
        Me.Label365.BackColor = System.Drawing.Color.Lavender
        Me.Label365.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label365.ForeColor = System.Drawing.Color.Black
        Me.Label365.Location = New System.Drawing.Point(14, 86)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(300, 15)
        Me.Label365.TabIndex = 619
        Me.Label365.Tag = "47"
        Me.Label365.Text = "Abilitazione valvola spurgo"
        Me.ToolTipPar.SetToolTip(Me.Label365, "15.05")
        Me.Label365.Visible = False
        '
        'Label366
        '
        Me.Label366.AutoEllipsis = True
        Me.Label366.BackColor = System.Drawing.Color.Lavender
        Me.Label366.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label366.ForeColor = System.Drawing.Color.Black
        Me.Label366.Location = New System.Drawing.Point(14, 107)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(300, 15)
        Me.Label366.TabIndex = 620
        Me.Label366.Tag = "48"
        Me.Label366.Text = "Abilitazione TDS"
        Me.ToolTipPar.SetToolTip(Me.Label366, "15.06")
        Me.Label366.Visible = False
        '
        'Label367
        '
        Me.Label367.AutoEllipsis = True
        Me.Label367.BackColor = System.Drawing.Color.Lavender
        Me.Label367.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label367.ForeColor = System.Drawing.Color.Black
        Me.Label367.Location = New System.Drawing.Point(14, 128)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(300, 15)
        Me.Label367.TabIndex = 621
        Me.Label367.Tag = "49"
        Me.Label367.Text = "Abilitazione seconda pompa"
        Me.ToolTipPar.SetToolTip(Me.Label367, "15.07")
        Me.Label367.Visible = False
        '
        'Label368
        '
        Me.Label368.AutoEllipsis = True
        Me.Label368.BackColor = System.Drawing.Color.Lavender
        Me.Label368.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label368.ForeColor = System.Drawing.Color.Black
        Me.Label368.Location = New System.Drawing.Point(14, 149)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(300, 15)
        Me.Label368.TabIndex = 622
        Me.Label368.Tag = "50"
        Me.Label368.Text = "Abilitazione valvola carico modulante"
        Me.ToolTipPar.SetToolTip(Me.Label368, "15.08")
        Me.Label368.Visible = False
        '
        'Label370
        '
        Me.Label370.AutoEllipsis = True
        Me.Label370.BackColor = System.Drawing.Color.Lavender
        Me.Label370.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label370.ForeColor = System.Drawing.Color.Black
        Me.Label370.Location = New System.Drawing.Point(14, 170)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(300, 15)
        Me.Label370.TabIndex = 624
        Me.Label370.Tag = "52"
        Me.Label370.Text = "Impostazione ingresso IC1E1"
        Me.ToolTipPar.SetToolTip(Me.Label370, "15.10")
        Me.Label370.Visible = False
        '
        'Label379
        '
        Me.Label379.AutoEllipsis = True
        Me.Label379.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label379.ForeColor = System.Drawing.Color.Black
        Me.Label379.Location = New System.Drawing.Point(14, 191)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(300, 15)
        Me.Label379.TabIndex = 626
        Me.Label379.Tag = "54"
        Me.Label379.Text = "Abilitazione valvola regolazione vapore e relativa sonda di pressione"
        Me.ToolTipPar.SetToolTip(Me.Label379, "15.12")
        Me.Label379.Visible = False
        '
        'Label377
        '
        Me.Label377.AutoEllipsis = True
        Me.Label377.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label377.ForeColor = System.Drawing.Color.Black
        Me.Label377.Location = New System.Drawing.Point(14, 233)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(300, 15)
        Me.Label377.TabIndex = 628
        Me.Label377.Tag = "56"
        Me.Label377.Text = "Abilitazione Temperatura ingresso acqua economizzatore 1"
        Me.ToolTipPar.SetToolTip(Me.Label377, "15.14")
        Me.Label377.Visible = False
        '
        'Label376
        '
        Me.Label376.AutoEllipsis = True
        Me.Label376.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label376.ForeColor = System.Drawing.Color.Black
        Me.Label376.Location = New System.Drawing.Point(14, 254)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(300, 15)
        Me.Label376.TabIndex = 630
        Me.Label376.Tag = "57"
        Me.Label376.Text = "Abilitazione Temperatura uscita acqua economizzatore 1"
        Me.ToolTipPar.SetToolTip(Me.Label376, "15.15")
        Me.Label376.Visible = False
        '
        'Label375
        '
        Me.Label375.AutoEllipsis = True
        Me.Label375.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label375.ForeColor = System.Drawing.Color.Black
        Me.Label375.Location = New System.Drawing.Point(14, 275)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(300, 15)
        Me.Label375.TabIndex = 631
        Me.Label375.Tag = "58"
        Me.Label375.Text = "Abilitazione Impulsi da contatore acqua economizzatore 1"
        Me.ToolTipPar.SetToolTip(Me.Label375, "15.16")
        Me.Label375.Visible = False
        '
        'Label374
        '
        Me.Label374.AutoEllipsis = True
        Me.Label374.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label374.ForeColor = System.Drawing.Color.Black
        Me.Label374.Location = New System.Drawing.Point(13, 296)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(300, 15)
        Me.Label374.TabIndex = 632
        Me.Label374.Tag = "59"
        Me.Label374.Text = "Abilitazione Temperatura ingresso acqua economizzatore 2"
        Me.ToolTipPar.SetToolTip(Me.Label374, "15.17")
        Me.Label374.Visible = False
        '
        'Label373
        '
        Me.Label373.AutoEllipsis = True
        Me.Label373.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label373.ForeColor = System.Drawing.Color.Black
        Me.Label373.Location = New System.Drawing.Point(14, 317)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(300, 15)
        Me.Label373.TabIndex = 633
        Me.Label373.Tag = "60"
        Me.Label373.Text = "Abilitazione Temperatura uscita acqua economizzatore 2"
        Me.ToolTipPar.SetToolTip(Me.Label373, "15.18")
        Me.Label373.Visible = False
        '
        'Label372
        '
        Me.Label372.AutoEllipsis = True
        Me.Label372.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label372.ForeColor = System.Drawing.Color.Black
        Me.Label372.Location = New System.Drawing.Point(420, 25)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(300, 15)
        Me.Label372.TabIndex = 634
        Me.Label372.Tag = "61"
        Me.Label372.Text = "Abilitazione Impulsi da contatore acqua economizzatore 2"
        Me.ToolTipPar.SetToolTip(Me.Label372, "15.19")
        Me.Label372.Visible = False
        '
        'NumericUpDownT230
        '
        Me.NumericUpDownT230.AccessibleDescription = ""
        Me.NumericUpDownT230.AccessibleName = ""
        Me.NumericUpDownT230.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDownT230.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT230.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT230.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT230.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT230.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT230.Livello = 2
        Me.NumericUpDownT230.Location = New System.Drawing.Point(748, 44)
        Me.NumericUpDownT230.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT230.myB = 0
        Me.NumericUpDownT230.myDimValue = 1
        Me.NumericUpDownT230.myEnabled = True
        Me.NumericUpDownT230.myOffset = 0
        Me.NumericUpDownT230.myP = 0
        Me.NumericUpDownT230.Name = "NumericUpDownT230"
        Me.NumericUpDownT230.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDownT230.TabIndex = 657
        Me.NumericUpDownT230.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT230, "15.20")
        Me.NumericUpDownT230.Visible = False
        '
        'NumericUpDownT229
        '
        Me.NumericUpDownT229.AccessibleDescription = ""
        Me.NumericUpDownT229.AccessibleName = ""
        Me.NumericUpDownT229.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDownT229.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT229.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT229.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT229.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT229.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT229.Livello = 2
        Me.NumericUpDownT229.Location = New System.Drawing.Point(748, 65)
        Me.NumericUpDownT229.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT229.myB = 0
        Me.NumericUpDownT229.myDimValue = 1
        Me.NumericUpDownT229.myEnabled = True
        Me.NumericUpDownT229.myOffset = 0
        Me.NumericUpDownT229.myP = 0
        Me.NumericUpDownT229.Name = "NumericUpDownT229"
        Me.NumericUpDownT229.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDownT229.TabIndex = 658
        Me.NumericUpDownT229.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT229, "15.21")
        Me.NumericUpDownT229.Visible = False
        '
        'Label724
        '
        Me.Label724.AutoEllipsis = True
        Me.Label724.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label724.ForeColor = System.Drawing.Color.Black
        Me.Label724.Location = New System.Drawing.Point(422, 288)
        Me.Label724.Name = "Label724"
        Me.Label724.Size = New System.Drawing.Size(300, 15)
        Me.Label724.TabIndex = 691
        Me.Label724.Tag = "568"
        Me.Label724.Text = "Dosing pump modulation enabling"
        Me.ToolTipPar.SetToolTip(Me.Label724, "15.47")
        Me.Label724.Visible = False
        '
        'NumericUpDownT228
        '
        Me.NumericUpDownT228.AccessibleDescription = ""
        Me.NumericUpDownT228.AccessibleName = ""
        Me.NumericUpDownT228.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDownT228.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT228.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT228.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT228.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT228.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT228.Livello = 2
        Me.NumericUpDownT228.Location = New System.Drawing.Point(748, 86)
        Me.NumericUpDownT228.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT228.myB = 0
        Me.NumericUpDownT228.myDimValue = 1
        Me.NumericUpDownT228.myEnabled = True
        Me.NumericUpDownT228.myOffset = 0
        Me.NumericUpDownT228.myP = 0
        Me.NumericUpDownT228.Name = "NumericUpDownT228"
        Me.NumericUpDownT228.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDownT228.TabIndex = 659
        Me.NumericUpDownT228.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT228, "15.22")
        Me.NumericUpDownT228.Visible = False
        '
        'NumericUpDownT121
        '
        Me.NumericUpDownT121.AccessibleDescription = ""
        Me.NumericUpDownT121.AccessibleName = ""
        Me.NumericUpDownT121.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDownT121.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT121.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT121.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT121.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT121.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT121.Livello = 2
        Me.NumericUpDownT121.Location = New System.Drawing.Point(748, 286)
        Me.NumericUpDownT121.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT121.myB = 0
        Me.NumericUpDownT121.myDimValue = 1
        Me.NumericUpDownT121.myEnabled = True
        Me.NumericUpDownT121.myOffset = 0
        Me.NumericUpDownT121.myP = 0
        Me.NumericUpDownT121.Name = "NumericUpDownT121"
        Me.NumericUpDownT121.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDownT121.TabIndex = 692
        Me.NumericUpDownT121.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT121, "15.47")
        Me.NumericUpDownT121.Visible = False
        '
        'NumericUpDownT227
        '
        Me.NumericUpDownT227.AccessibleDescription = ""
        Me.NumericUpDownT227.AccessibleName = ""
        Me.NumericUpDownT227.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDownT227.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT227.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT227.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT227.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT227.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT227.Livello = 2
        Me.NumericUpDownT227.Location = New System.Drawing.Point(748, 107)
        Me.NumericUpDownT227.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT227.myB = 0
        Me.NumericUpDownT227.myDimValue = 1
        Me.NumericUpDownT227.myEnabled = True
        Me.NumericUpDownT227.myOffset = 0
        Me.NumericUpDownT227.myP = 0
        Me.NumericUpDownT227.Name = "NumericUpDownT227"
        Me.NumericUpDownT227.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDownT227.TabIndex = 660
        Me.NumericUpDownT227.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT227, "15.23")
        Me.NumericUpDownT227.Visible = False
        '
        'Label723
        '
        Me.Label723.AutoEllipsis = True
        Me.Label723.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label723.ForeColor = System.Drawing.Color.Black
        Me.Label723.Location = New System.Drawing.Point(422, 267)
        Me.Label723.Name = "Label723"
        Me.Label723.Size = New System.Drawing.Size(300, 15)
        Me.Label723.TabIndex = 689
        Me.Label723.Tag = "567"
        Me.Label723.Text = "Ecovapor Water treatment alarm enabling"
        Me.ToolTipPar.SetToolTip(Me.Label723, "15.46")
        Me.Label723.Visible = False
        '
        'Label371
        '
        Me.Label371.AutoEllipsis = True
        Me.Label371.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label371.ForeColor = System.Drawing.Color.Black
        Me.Label371.Location = New System.Drawing.Point(420, 46)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(300, 15)
        Me.Label371.TabIndex = 653
        Me.Label371.Tag = "62"
        Me.Label371.Text = "Abilitazione Temperatura ingresso fumi economizzatore 1"
        Me.ToolTipPar.SetToolTip(Me.Label371, "15.20")
        Me.Label371.Visible = False
        '
        'NumericUpDownT120
        '
        Me.NumericUpDownT120.AccessibleDescription = ""
        Me.NumericUpDownT120.AccessibleName = ""
        Me.NumericUpDownT120.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDownT120.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT120.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT120.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT120.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT120.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT120.Livello = 1
        Me.NumericUpDownT120.Location = New System.Drawing.Point(748, 265)
        Me.NumericUpDownT120.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT120.myB = 0
        Me.NumericUpDownT120.myDimValue = 1
        Me.NumericUpDownT120.myEnabled = True
        Me.NumericUpDownT120.myOffset = 0
        Me.NumericUpDownT120.myP = 0
        Me.NumericUpDownT120.Name = "NumericUpDownT120"
        Me.NumericUpDownT120.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDownT120.TabIndex = 690
        Me.NumericUpDownT120.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT120, "15.46")
        Me.NumericUpDownT120.Visible = False
        '
        'Label381
        '
        Me.Label381.AutoEllipsis = True
        Me.Label381.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label381.ForeColor = System.Drawing.Color.Black
        Me.Label381.Location = New System.Drawing.Point(420, 67)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(300, 15)
        Me.Label381.TabIndex = 654
        Me.Label381.Tag = "63"
        Me.Label381.Text = "Abilitazione Temperatura uscita fumi economizzatore 2"
        Me.ToolTipPar.SetToolTip(Me.Label381, "15.21")
        Me.Label381.Visible = False
        '
        'Label656
        '
        Me.Label656.AutoEllipsis = True
        Me.Label656.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label656.ForeColor = System.Drawing.Color.Black
        Me.Label656.Location = New System.Drawing.Point(420, 246)
        Me.Label656.Name = "Label656"
        Me.Label656.Size = New System.Drawing.Size(300, 15)
        Me.Label656.TabIndex = 687
        Me.Label656.Tag = "559"
        Me.Label656.Text = "Abilitazione allarme valvola sicurezza economizzatore (PT1E1)"
        Me.ToolTipPar.SetToolTip(Me.Label656, "15.45")
        Me.Label656.Visible = False
        '
        'Label382
        '
        Me.Label382.AutoEllipsis = True
        Me.Label382.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label382.ForeColor = System.Drawing.Color.Black
        Me.Label382.Location = New System.Drawing.Point(420, 88)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(300, 15)
        Me.Label382.TabIndex = 655
        Me.Label382.Tag = "64"
        Me.Label382.Text = "Abilitazione Impulsi contatore acqua reintegro"
        Me.ToolTipPar.SetToolTip(Me.Label382, "15.22")
        Me.Label382.Visible = False
        '
        'NumericUpDownT24
        '
        Me.NumericUpDownT24.AccessibleDescription = ""
        Me.NumericUpDownT24.AccessibleName = ""
        Me.NumericUpDownT24.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDownT24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT24.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT24.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT24.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT24.Livello = 2
        Me.NumericUpDownT24.Location = New System.Drawing.Point(748, 244)
        Me.NumericUpDownT24.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT24.myB = 0
        Me.NumericUpDownT24.myDimValue = 1
        Me.NumericUpDownT24.myEnabled = True
        Me.NumericUpDownT24.myOffset = 0
        Me.NumericUpDownT24.myP = 0
        Me.NumericUpDownT24.Name = "NumericUpDownT24"
        Me.NumericUpDownT24.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDownT24.TabIndex = 688
        Me.NumericUpDownT24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT24, "15.45")
        Me.NumericUpDownT24.Visible = False
        '
        'Label383
        '
        Me.Label383.AutoEllipsis = True
        Me.Label383.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label383.ForeColor = System.Drawing.Color.Black
        Me.Label383.Location = New System.Drawing.Point(420, 109)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(300, 15)
        Me.Label383.TabIndex = 656
        Me.Label383.Tag = "65"
        Me.Label383.Text = "Abilitazione Impulsi contatore gas"
        Me.ToolTipPar.SetToolTip(Me.Label383, "15.23")
        Me.Label383.Visible = False
        '
        'Label547
        '
        Me.Label547.AutoEllipsis = True
        Me.Label547.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label547.ForeColor = System.Drawing.Color.Black
        Me.Label547.Location = New System.Drawing.Point(420, 130)
        Me.Label547.Name = "Label547"
        Me.Label547.Size = New System.Drawing.Size(300, 15)
        Me.Label547.TabIndex = 661
        Me.Label547.Tag = "66"
        Me.Label547.Text = "Abilitazione valvola EGR [ex 15.36]"
        Me.Label547.Visible = False
        '
        'NumericUpDownT46
        '
        Me.NumericUpDownT46.AccessibleDescription = ""
        Me.NumericUpDownT46.AccessibleName = ""
        Me.NumericUpDownT46.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDownT46.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT46.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT46.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT46.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT46.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT46.Livello = 1
        Me.NumericUpDownT46.Location = New System.Drawing.Point(748, 128)
        Me.NumericUpDownT46.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT46.myB = 0
        Me.NumericUpDownT46.myDimValue = 1
        Me.NumericUpDownT46.myEnabled = True
        Me.NumericUpDownT46.myOffset = 0
        Me.NumericUpDownT46.myP = 0
        Me.NumericUpDownT46.Name = "NumericUpDownT46"
        Me.NumericUpDownT46.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDownT46.TabIndex = 662
        Me.NumericUpDownT46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownT46.Visible = False
        '
        'Label652
        '
        Me.Label652.AutoEllipsis = True
        Me.Label652.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label652.ForeColor = System.Drawing.Color.Black
        Me.Label652.Location = New System.Drawing.Point(420, 225)
        Me.Label652.Name = "Label652"
        Me.Label652.Size = New System.Drawing.Size(300, 15)
        Me.Label652.TabIndex = 683
        Me.Label652.Tag = "556"
        Me.Label652.Text = "Abilitazione pompa economizzatore"
        Me.ToolTipPar.SetToolTip(Me.Label652, "15.43")
        Me.Label652.Visible = False
        '
        'NumericUpDownT12
        '
        Me.NumericUpDownT12.AccessibleDescription = ""
        Me.NumericUpDownT12.AccessibleName = ""
        Me.NumericUpDownT12.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDownT12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT12.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT12.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT12.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT12.Livello = 2
        Me.NumericUpDownT12.Location = New System.Drawing.Point(748, 149)
        Me.NumericUpDownT12.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT12.myB = 0
        Me.NumericUpDownT12.myDimValue = 1
        Me.NumericUpDownT12.myEnabled = True
        Me.NumericUpDownT12.myOffset = 0
        Me.NumericUpDownT12.myP = 0
        Me.NumericUpDownT12.Name = "NumericUpDownT12"
        Me.NumericUpDownT12.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDownT12.TabIndex = 672
        Me.NumericUpDownT12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownT12.Visible = False
        '
        'NumericUpDownT21
        '
        Me.NumericUpDownT21.AccessibleDescription = ""
        Me.NumericUpDownT21.AccessibleName = ""
        Me.NumericUpDownT21.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDownT21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT21.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT21.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT21.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT21.Livello = 2
        Me.NumericUpDownT21.Location = New System.Drawing.Point(748, 223)
        Me.NumericUpDownT21.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT21.myB = 0
        Me.NumericUpDownT21.myDimValue = 1
        Me.NumericUpDownT21.myEnabled = True
        Me.NumericUpDownT21.myOffset = 0
        Me.NumericUpDownT21.myP = 0
        Me.NumericUpDownT21.Name = "NumericUpDownT21"
        Me.NumericUpDownT21.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDownT21.TabIndex = 684
        Me.NumericUpDownT21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT21, "15.43")
        Me.NumericUpDownT21.Visible = False
        '
        'Label636
        '
        Me.Label636.AutoEllipsis = True
        Me.Label636.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label636.ForeColor = System.Drawing.Color.Black
        Me.Label636.Location = New System.Drawing.Point(420, 151)
        Me.Label636.Name = "Label636"
        Me.Label636.Size = New System.Drawing.Size(300, 15)
        Me.Label636.TabIndex = 671
        Me.Label636.Tag = "67"
        Me.Label636.Text = "IC2E2 Cascade sensor Enabling [ex 15.37]"
        Me.Label636.Visible = False
        '
        'Label653
        '
        Me.Label653.AutoEllipsis = True
        Me.Label653.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label653.ForeColor = System.Drawing.Color.Black
        Me.Label653.Location = New System.Drawing.Point(420, 204)
        Me.Label653.Name = "Label653"
        Me.Label653.Size = New System.Drawing.Size(300, 15)
        Me.Label653.TabIndex = 681
        Me.Label653.Tag = "555"
        Me.Label653.Text = "Abilitazione allarme trattamento acqua (PT4E1)"
        Me.ToolTipPar.SetToolTip(Me.Label653, "15.42")
        Me.Label653.Visible = False
        '
        'Label635
        '
        Me.Label635.AutoEllipsis = True
        Me.Label635.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label635.ForeColor = System.Drawing.Color.Black
        Me.Label635.Location = New System.Drawing.Point(420, 172)
        Me.Label635.Name = "Label635"
        Me.Label635.Size = New System.Drawing.Size(300, 15)
        Me.Label635.TabIndex = 673
        Me.Label635.Tag = "68"
        Me.Label635.Text = "OT1E1 Cascade valve Enabling [ex 15.38]"
        Me.Label635.Visible = False
        '
        'NumericUpDownT22
        '
        Me.NumericUpDownT22.AccessibleDescription = ""
        Me.NumericUpDownT22.AccessibleName = ""
        Me.NumericUpDownT22.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDownT22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT22.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT22.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT22.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT22.Livello = 2
        Me.NumericUpDownT22.Location = New System.Drawing.Point(748, 202)
        Me.NumericUpDownT22.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT22.myB = 0
        Me.NumericUpDownT22.myDimValue = 1
        Me.NumericUpDownT22.myEnabled = True
        Me.NumericUpDownT22.myOffset = 0
        Me.NumericUpDownT22.myP = 0
        Me.NumericUpDownT22.Name = "NumericUpDownT22"
        Me.NumericUpDownT22.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDownT22.TabIndex = 682
        Me.NumericUpDownT22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT22, "15.42")
        Me.NumericUpDownT22.Visible = False
        '
        'NumericUpDownT11
        '
        Me.NumericUpDownT11.AccessibleDescription = ""
        Me.NumericUpDownT11.AccessibleName = ""
        Me.NumericUpDownT11.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDownT11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT11.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT11.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT11.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT11.Livello = 2
        Me.NumericUpDownT11.Location = New System.Drawing.Point(748, 170)
        Me.NumericUpDownT11.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT11.myB = 0
        Me.NumericUpDownT11.myDimValue = 1
        Me.NumericUpDownT11.myEnabled = True
        Me.NumericUpDownT11.myOffset = 0
        Me.NumericUpDownT11.myP = 0
        Me.NumericUpDownT11.Name = "NumericUpDownT11"
        Me.NumericUpDownT11.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDownT11.TabIndex = 674
        Me.NumericUpDownT11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownT11.Visible = False
        '
        'ButtonIdpct
        '
        Me.ButtonIdpct.AccessibleDescription = ""
        Me.ButtonIdpct.BackColor = System.Drawing.Color.Transparent
        Me.ButtonIdpct.BackgroundImage = CType(resources.GetObject("ButtonIdpct.BackgroundImage"), System.Drawing.Image)
        Me.ButtonIdpct.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonIdpct.ForeColor = System.Drawing.Color.Black
        Me.ButtonIdpct.Location = New System.Drawing.Point(434, 15)
        Me.ButtonIdpct.Name = "ButtonIdpct"
        Me.ButtonIdpct.Size = New System.Drawing.Size(36, 36)
        Me.ButtonIdpct.TabIndex = 960
        Me.ToolTip1.SetToolTip(Me.ButtonIdpct, "Send PC Time")
        Me.ButtonIdpct.UseVisualStyleBackColor = False
        '
        'Label1011
        '
        Me.Label1011.AutoEllipsis = True
        Me.Label1011.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1011.ForeColor = System.Drawing.Color.Black
        Me.Label1011.Location = New System.Drawing.Point(612, 306)
        Me.Label1011.Name = "Label1011"
        Me.Label1011.Size = New System.Drawing.Size(287, 15)
        Me.Label1011.TabIndex = 957
        Me.Label1011.Tag = "763"
        Me.Label1011.Text = "Orario dal server"
        Me.Label1011.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label1011, "01.34")
        '
        'NumericUpDownT428
        '
        Me.NumericUpDownT428.AccessibleDescription = ""
        Me.NumericUpDownT428.AccessibleName = ""
        Me.NumericUpDownT428.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT428.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT428.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT428.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT428.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT428.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT428.Livello = 2
        Me.NumericUpDownT428.Location = New System.Drawing.Point(902, 303)
        Me.NumericUpDownT428.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT428.myB = 0
        Me.NumericUpDownT428.myDimValue = 1
        Me.NumericUpDownT428.myEnabled = True
        Me.NumericUpDownT428.myOffset = 0
        Me.NumericUpDownT428.myP = 0
        Me.NumericUpDownT428.Name = "NumericUpDownT428"
        Me.NumericUpDownT428.Size = New System.Drawing.Size(99, 21)
        Me.NumericUpDownT428.TabIndex = 956
        Me.NumericUpDownT428.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT428, "01.34")
        '
        'LabelT541
        '
        Me.LabelT541.AccessibleName = ""
        Me.LabelT541.BackColor = System.Drawing.Color.White
        Me.LabelT541.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT541.Livello = 2
        Me.LabelT541.Location = New System.Drawing.Point(902, 281)
        Me.LabelT541.myB = 0
        Me.LabelT541.myComplemento2 = False
        Me.LabelT541.myDimValue = 3
        Me.LabelT541.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT541.myFloatingPoint = False
        Me.LabelT541.myFormat = "0"
        Me.LabelT541.myItemsCP = New String(-1) {}
        Me.LabelT541.myOffset = 0
        Me.LabelT541.myP = 0
        Me.LabelT541.myValue = ""
        Me.LabelT541.Name = "LabelT541"
        Me.LabelT541.Size = New System.Drawing.Size(99, 21)
        Me.LabelT541.TabIndex = 955
        Me.LabelT541.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT541, "14.47")
        '
        'Label1010
        '
        Me.Label1010.AutoEllipsis = True
        Me.Label1010.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1010.ForeColor = System.Drawing.Color.Black
        Me.Label1010.Location = New System.Drawing.Point(612, 284)
        Me.Label1010.Name = "Label1010"
        Me.Label1010.Size = New System.Drawing.Size(287, 15)
        Me.Label1010.TabIndex = 954
        Me.Label1010.Tag = "740"
        Me.Label1010.Text = "Numero reset HMI"
        Me.Label1010.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label1010, "14.47")
        '
        'LabelT540
        '
        Me.LabelT540.AccessibleName = ""
        Me.LabelT540.BackColor = System.Drawing.Color.White
        Me.LabelT540.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT540.Livello = 2
        Me.LabelT540.Location = New System.Drawing.Point(902, 259)
        Me.LabelT540.myB = 0
        Me.LabelT540.myComplemento2 = False
        Me.LabelT540.myDimValue = 1
        Me.LabelT540.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT540.myFloatingPoint = False
        Me.LabelT540.myFormat = "0"
        Me.LabelT540.myItemsCP = New String(-1) {}
        Me.LabelT540.myOffset = 0
        Me.LabelT540.myP = 0
        Me.LabelT540.myValue = ""
        Me.LabelT540.Name = "LabelT540"
        Me.LabelT540.Size = New System.Drawing.Size(99, 21)
        Me.LabelT540.TabIndex = 953
        Me.LabelT540.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT540, "01.33")
        '
        'Label1009
        '
        Me.Label1009.AutoEllipsis = True
        Me.Label1009.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1009.ForeColor = System.Drawing.Color.Black
        Me.Label1009.Location = New System.Drawing.Point(612, 263)
        Me.Label1009.Name = "Label1009"
        Me.Label1009.Size = New System.Drawing.Size(287, 15)
        Me.Label1009.TabIndex = 952
        Me.Label1009.Tag = "745"
        Me.Label1009.Text = "Modalità connessione"
        Me.Label1009.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label1009, "01.33")
        '
        'Label992
        '
        Me.Label992.AutoEllipsis = True
        Me.Label992.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label992.ForeColor = System.Drawing.Color.Black
        Me.Label992.Location = New System.Drawing.Point(612, 240)
        Me.Label992.Name = "Label992"
        Me.Label992.Size = New System.Drawing.Size(287, 15)
        Me.Label992.TabIndex = 951
        Me.Label992.Tag = "744"
        Me.Label992.Text = "Forza connessione 2G"
        Me.Label992.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label992, "01.32")
        '
        'NumericUpDownT421
        '
        Me.NumericUpDownT421.AccessibleDescription = ""
        Me.NumericUpDownT421.AccessibleName = ""
        Me.NumericUpDownT421.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT421.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT421.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT421.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT421.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT421.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT421.Livello = 2
        Me.NumericUpDownT421.Location = New System.Drawing.Point(902, 237)
        Me.NumericUpDownT421.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT421.myB = 0
        Me.NumericUpDownT421.myDimValue = 1
        Me.NumericUpDownT421.myEnabled = True
        Me.NumericUpDownT421.myOffset = 0
        Me.NumericUpDownT421.myP = 0
        Me.NumericUpDownT421.Name = "NumericUpDownT421"
        Me.NumericUpDownT421.Size = New System.Drawing.Size(99, 21)
        Me.NumericUpDownT421.TabIndex = 950
        Me.NumericUpDownT421.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT421, "01.32")
        '
        'Label991
        '
        Me.Label991.AutoEllipsis = True
        Me.Label991.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label991.ForeColor = System.Drawing.Color.Black
        Me.Label991.Location = New System.Drawing.Point(612, 196)
        Me.Label991.Name = "Label991"
        Me.Label991.Size = New System.Drawing.Size(287, 15)
        Me.Label991.TabIndex = 949
        Me.Label991.Tag = "742"
        Me.Label991.Text = "Restart automatico display"
        Me.Label991.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label991, "01.31")
        '
        'LabelT530
        '
        Me.LabelT530.AccessibleName = ""
        Me.LabelT530.BackColor = System.Drawing.Color.White
        Me.LabelT530.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT530.Livello = 2
        Me.LabelT530.Location = New System.Drawing.Point(902, 215)
        Me.LabelT530.myB = 0
        Me.LabelT530.myComplemento2 = False
        Me.LabelT530.myDimValue = 2
    End Sub

End Class
