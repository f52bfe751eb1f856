Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        Me.NumericUpDownT314.TabIndex = 514
        Me.NumericUpDownT314.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT314, "04.03")
        Me.NumericUpDownT314.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'NumericUpDownT316
        '
        Me.NumericUpDownT316.AccessibleDescription = ""
        Me.NumericUpDownT316.AccessibleName = ""
        Me.NumericUpDownT316.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT316.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT316.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT316.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT316.ItemsCP = Nothing
        Me.NumericUpDownT316.Livello = 2
        Me.NumericUpDownT316.Location = New System.Drawing.Point(375, 150)
        Me.NumericUpDownT316.myB = 0
        Me.NumericUpDownT316.myDimValue = 1
        Me.NumericUpDownT316.myEnabled = True
        Me.NumericUpDownT316.myOffset = 0
        Me.NumericUpDownT316.myP = 0
        Me.NumericUpDownT316.Name = "NumericUpDownT316"
        Me.NumericUpDownT316.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT316.TabIndex = 518
        Me.NumericUpDownT316.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT316, "04.05")
        Me.NumericUpDownT316.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'NumericUpDownT315
        '
        Me.NumericUpDownT315.AccessibleDescription = ""
        Me.NumericUpDownT315.AccessibleName = ""
        Me.NumericUpDownT315.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT315.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT315.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT315.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT315.ItemsCP = Nothing
        Me.NumericUpDownT315.Livello = 2
        Me.NumericUpDownT315.Location = New System.Drawing.Point(375, 125)
        Me.NumericUpDownT315.myB = 0
        Me.NumericUpDownT315.myDimValue = 1
        Me.NumericUpDownT315.myEnabled = True
        Me.NumericUpDownT315.myOffset = 0
        Me.NumericUpDownT315.myP = 0
        Me.NumericUpDownT315.Name = "NumericUpDownT315"
        Me.NumericUpDownT315.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT315.TabIndex = 516
        Me.NumericUpDownT315.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT315, "04.04")
        Me.NumericUpDownT315.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'TP_Gen_ValvolaCarico
        '
        Me.TP_Gen_ValvolaCarico.AccessibleDescription = ""
        Me.TP_Gen_ValvolaCarico.BackColor = System.Drawing.Color.Lavender
        Me.TP_Gen_ValvolaCarico.Controls.Add(Me.Label1031)
        Me.TP_Gen_ValvolaCarico.Controls.Add(Me.Label1030)
        Me.TP_Gen_ValvolaCarico.Controls.Add(Me.Label657)
        Me.TP_Gen_ValvolaCarico.Controls.Add(Me.Label658)
        Me.TP_Gen_ValvolaCarico.Controls.Add(Me.Label659)
        Me.TP_Gen_ValvolaCarico.Controls.Add(Me.Label42)
        Me.TP_Gen_ValvolaCarico.Controls.Add(Me.Label41)
        Me.TP_Gen_ValvolaCarico.Controls.Add(Me.Label40)
        Me.TP_Gen_ValvolaCarico.Controls.Add(Me.Label39)
        Me.TP_Gen_ValvolaCarico.Controls.Add(Me.Label35)
        Me.TP_Gen_ValvolaCarico.Controls.Add(Me.Label36)
        Me.TP_Gen_ValvolaCarico.Controls.Add(Me.Label38)
        Me.TP_Gen_ValvolaCarico.Controls.Add(Me.Label37)
        Me.TP_Gen_ValvolaCarico.Controls.Add(Me.NumericUpDownT455)
        Me.TP_Gen_ValvolaCarico.Controls.Add(Me.NumericUpDownT454)
        Me.TP_Gen_ValvolaCarico.Controls.Add(Me.NumericUpDownT25)
        Me.TP_Gen_ValvolaCarico.Controls.Add(Me.NumericUpDownT26)
        Me.TP_Gen_ValvolaCarico.Controls.Add(Me.NumericUpDownT31)
        Me.TP_Gen_ValvolaCarico.Controls.Add(Me.NumericUpDownT360)
        Me.TP_Gen_ValvolaCarico.Controls.Add(Me.NumericUpDownT361)
        Me.TP_Gen_ValvolaCarico.Controls.Add(Me.NumericUpDownT401)
        Me.TP_Gen_ValvolaCarico.Controls.Add(Me.NumericUpDownT400)
        Me.TP_Gen_ValvolaCarico.Controls.Add(Me.NumericUpDownT362)
        Me.TP_Gen_ValvolaCarico.Controls.Add(Me.NumericUpDownT366)
        Me.TP_Gen_ValvolaCarico.Controls.Add(Me.NumericUpDownT363)
        Me.TP_Gen_ValvolaCarico.Controls.Add(Me.NumericUpDownT364)
        Me.TP_Gen_ValvolaCarico.Location = New System.Drawing.Point(4, 22)
        Me.TP_Gen_ValvolaCarico.Name = "TP_Gen_ValvolaCarico"
        Me.TP_Gen_ValvolaCarico.Padding = New System.Windows.Forms.Padding(3)
        Me.TP_Gen_ValvolaCarico.Size = New System.Drawing.Size(1148, 548)
        Me.TP_Gen_ValvolaCarico.TabIndex = 14
        Me.TP_Gen_ValvolaCarico.Tag = "201"
        Me.TP_Gen_ValvolaCarico.Text = "VALVOLA CARICO MODULANTE"
        Me.TP_Gen_ValvolaCarico.UseVisualStyleBackColor = True
        '
        'Label1031
        '
        Me.Label1031.AutoEllipsis = True
        Me.Label1031.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1031.ForeColor = System.Drawing.Color.Black
        Me.Label1031.Location = New System.Drawing.Point(30, 354)
        Me.Label1031.Name = "Label1031"
        Me.Label1031.Size = New System.Drawing.Size(340, 15)
        Me.Label1031.TabIndex = 537
        Me.Label1031.Tag = "778"
        Me.Label1031.Text = "VALVE ERROR POSITION DELAY  (s)"
        Me.ToolTipPar.SetToolTip(Me.Label1031, "05.13")
        '
        'Label1030
        '
        Me.Label1030.AutoEllipsis = True
        Me.Label1030.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1030.ForeColor = System.Drawing.Color.Black
        Me.Label1030.Location = New System.Drawing.Point(30, 329)
        Me.Label1030.Name = "Label1030"
        Me.Label1030.Size = New System.Drawing.Size(340, 15)
        Me.Label1030.TabIndex = 535
        Me.Label1030.Tag = "777"
        Me.Label1030.Text = "VALVE POSITION ERROR LIMIT (%)"
        Me.ToolTipPar.SetToolTip(Me.Label1030, "05.12")
        '
        'Label657
        '
        Me.Label657.AutoEllipsis = True
        Me.Label657.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label657.ForeColor = System.Drawing.Color.Black
        Me.Label657.Location = New System.Drawing.Point(30, 304)
        Me.Label657.Name = "Label657"
        Me.Label657.Size = New System.Drawing.Size(340, 15)
        Me.Label657.TabIndex = 531
        Me.Label657.Tag = "560"
        Me.Label657.Text = "VALVE MODULATION LEVEL BEFORE OFF (%)"
        Me.ToolTipPar.SetToolTip(Me.Label657, "05.11")
        '
        'Label658
        '
        Me.Label658.AutoEllipsis = True
        Me.Label658.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label658.ForeColor = System.Drawing.Color.Black
        Me.Label658.Location = New System.Drawing.Point(30, 279)
        Me.Label658.Name = "Label658"
        Me.Label658.Size = New System.Drawing.Size(340, 15)
        Me.Label658.TabIndex = 530
        Me.Label658.Tag = "211"
        Me.Label658.Text = "PUMP MODULATION LEVEL BEFORE OFF (%)"
        Me.ToolTipPar.SetToolTip(Me.Label658, "05.10")
        '
        'Label659
        '
        Me.Label659.AutoEllipsis = True
        Me.Label659.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label659.ForeColor = System.Drawing.Color.Black
        Me.Label659.Location = New System.Drawing.Point(30, 254)
        Me.Label659.Name = "Label659"
        Me.Label659.Size = New System.Drawing.Size(340, 15)
        Me.Label659.TabIndex = 529
        Me.Label659.Tag = "210"
        Me.Label659.Text = "PUMP EXTRA-TIME BEFORE OFF (s)"
        Me.ToolTipPar.SetToolTip(Me.Label659, "05.09")
        '
        'Label42
        '
        Me.Label42.AutoEllipsis = True
        Me.Label42.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(30, 53)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(340, 15)
        Me.Label42.TabIndex = 513
        Me.Label42.Tag = "202"
        Me.Label42.Text = "VALVE LEVEL SETPOINT (%)"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label42, "05.01")
        '
        'Label41
        '
        Me.Label41.AutoEllipsis = True
        Me.Label41.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(30, 78)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(340, 15)
        Me.Label41.TabIndex = 515
        Me.Label41.Tag = "203"
        Me.Label41.Text = "VALVE SIMPLE PERIOD (s)"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label41, "05.02")
        '
        'Label40
        '
        Me.Label40.AutoEllipsis = True
        Me.Label40.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(30, 103)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(340, 15)
        Me.Label40.TabIndex = 517
        Me.Label40.Tag = "204"
        Me.Label40.Text = "VALVE SIMPLE PERIOD ADJUSTMENT (%)"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label40, "05.03")
        Me.Label40.Visible = False
        '
        'Label39
        '
        Me.Label39.AutoEllipsis = True
        Me.Label39.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(30, 128)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(340, 15)
        Me.Label39.TabIndex = 519
        Me.Label39.Tag = "205"
        Me.Label39.Text = "VALVE PROPORTIONAL FACTOR"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label39, "05.04")
        '
        'Label35
        '
        Me.Label35.AutoEllipsis = True
        Me.Label35.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(30, 228)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(340, 15)
        Me.Label35.TabIndex = 525
        Me.Label35.Tag = "209"
        Me.Label35.Text = "VALVE MINIMUM OPENING (%)"
        Me.ToolTipPar.SetToolTip(Me.Label35, "05.08")
        '
        'Label36
        '
        Me.Label36.AutoEllipsis = True
        Me.Label36.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(30, 203)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(340, 15)
        Me.Label36.TabIndex = 524
        Me.Label36.Tag = "208"
        Me.Label36.Text = "VALVE MAXIMUM VARIATION OF OPENING (%)"
        Me.ToolTipPar.SetToolTip(Me.Label36, "05.07")
        '
        'Label38
        '
        Me.Label38.AutoEllipsis = True
        Me.Label38.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(30, 153)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(340, 15)
        Me.Label38.TabIndex = 521
        Me.Label38.Tag = "206"
        Me.Label38.Text = "VALVE INTEGRAL FACTOR"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label38, "05.05")
        '
        'Label37
        '
        Me.Label37.AutoEllipsis = True
        Me.Label37.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(30, 178)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(340, 15)
        Me.Label37.TabIndex = 523
        Me.Label37.Tag = "207"
        Me.Label37.Text = "VALVE DERIVATIVE FACTOR"
        Me.ToolTipPar.SetToolTip(Me.Label37, "05.06")
        '
        'NumericUpDownT455
        '
        Me.NumericUpDownT455.AccessibleDescription = ""
        Me.NumericUpDownT455.AccessibleName = ""
        Me.NumericUpDownT455.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT455.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT455.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT455.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT455.ItemsCP = Nothing
        Me.NumericUpDownT455.Livello = 2
        Me.NumericUpDownT455.Location = New System.Drawing.Point(375, 351)
        Me.NumericUpDownT455.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumericUpDownT455.myB = 0
        Me.NumericUpDownT455.myDimValue = 1
        Me.NumericUpDownT455.myEnabled = True
        Me.NumericUpDownT455.myOffset = 0
        Me.NumericUpDownT455.myP = 0
        Me.NumericUpDownT455.Name = "NumericUpDownT455"
        Me.NumericUpDownT455.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT455.TabIndex = 538
        Me.NumericUpDownT455.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT455, "05.13")
        '
        'NumericUpDownT454
        '
        Me.NumericUpDownT454.AccessibleDescription = ""
        Me.NumericUpDownT454.AccessibleName = ""
        Me.NumericUpDownT454.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT454.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT454.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT454.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT454.ItemsCP = Nothing
        Me.NumericUpDownT454.Livello = 2
        Me.NumericUpDownT454.Location = New System.Drawing.Point(375, 326)
        Me.NumericUpDownT454.myB = 0
        Me.NumericUpDownT454.myDimValue = 1
        Me.NumericUpDownT454.myEnabled = True
        Me.NumericUpDownT454.myOffset = 0
        Me.NumericUpDownT454.myP = 0
        Me.NumericUpDownT454.Name = "NumericUpDownT454"
        Me.NumericUpDownT454.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT454.TabIndex = 536
        Me.NumericUpDownT454.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT454, "05.12")
        '
        'NumericUpDownT25
        '
        Me.NumericUpDownT25.AccessibleDescription = ""
        Me.NumericUpDownT25.AccessibleName = ""
        Me.NumericUpDownT25.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT25.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT25.ItemsCP = Nothing
        Me.NumericUpDownT25.Livello = 2
        Me.NumericUpDownT25.Location = New System.Drawing.Point(375, 301)
        Me.NumericUpDownT25.myB = 0
        Me.NumericUpDownT25.myDimValue = 1
        Me.NumericUpDownT25.myEnabled = True
        Me.NumericUpDownT25.myOffset = 0
        Me.NumericUpDownT25.myP = 0
        Me.NumericUpDownT25.Name = "NumericUpDownT25"
        Me.NumericUpDownT25.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT25.TabIndex = 534
        Me.NumericUpDownT25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT25, "05.11")
        '
        'NumericUpDownT26
        '
        Me.NumericUpDownT26.AccessibleDescription = ""
        Me.NumericUpDownT26.AccessibleName = ""
        Me.NumericUpDownT26.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT26.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT26.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT26.ItemsCP = Nothing
        Me.NumericUpDownT26.Livello = 2
        Me.NumericUpDownT26.Location = New System.Drawing.Point(375, 276)
        Me.NumericUpDownT26.myB = 0
        Me.NumericUpDownT26.myDimValue = 1
        Me.NumericUpDownT26.myEnabled = True
        Me.NumericUpDownT26.myOffset = 0
        Me.NumericUpDownT26.myP = 0
        Me.NumericUpDownT26.Name = "NumericUpDownT26"
        Me.NumericUpDownT26.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT26.TabIndex = 533
        Me.NumericUpDownT26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT26, "05.10")
        '
        'NumericUpDownT31
        '
        Me.NumericUpDownT31.AccessibleDescription = ""
        Me.NumericUpDownT31.AccessibleName = ""
        Me.NumericUpDownT31.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT31.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT31.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT31.ItemsCP = Nothing
        Me.NumericUpDownT31.Livello = 2
        Me.NumericUpDownT31.Location = New System.Drawing.Point(375, 251)
        Me.NumericUpDownT31.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDownT31.myB = 0
        Me.NumericUpDownT31.myDimValue = 1
        Me.NumericUpDownT31.myEnabled = True
        Me.NumericUpDownT31.myOffset = 0
        Me.NumericUpDownT31.myP = 0
        Me.NumericUpDownT31.Name = "NumericUpDownT31"
        Me.NumericUpDownT31.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT31.TabIndex = 532
        Me.NumericUpDownT31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT31, "05.09")
        '
        'NumericUpDownT360
        '
        Me.NumericUpDownT360.AccessibleDescription = ""
        Me.NumericUpDownT360.AccessibleName = ""
        Me.NumericUpDownT360.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT360.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT360.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT360.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT360.ItemsCP = Nothing
        Me.NumericUpDownT360.Livello = 2
        Me.NumericUpDownT360.Location = New System.Drawing.Point(375, 50)
        Me.NumericUpDownT360.myB = 0
        Me.NumericUpDownT360.myDimValue = 1
        Me.NumericUpDownT360.myEnabled = True
        Me.NumericUpDownT360.myOffset = 0
        Me.NumericUpDownT360.myP = 0
        Me.NumericUpDownT360.Name = "NumericUpDownT360"
        Me.NumericUpDownT360.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT360.TabIndex = 514
        Me.NumericUpDownT360.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT360, "05.01")
        '
        'NumericUpDownT361
        '
        Me.NumericUpDownT361.AccessibleDescription = ""
        Me.NumericUpDownT361.AccessibleName = ""
        Me.NumericUpDownT361.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT361.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT361.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT361.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT361.ItemsCP = Nothing
        Me.NumericUpDownT361.Livello = 2
        Me.NumericUpDownT361.Location = New System.Drawing.Point(375, 75)
        Me.NumericUpDownT361.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NumericUpDownT361.myB = 0
        Me.NumericUpDownT361.myDimValue = 1
        Me.NumericUpDownT361.myEnabled = True
        Me.NumericUpDownT361.myOffset = 0
        Me.NumericUpDownT361.myP = 0
        Me.NumericUpDownT361.Name = "NumericUpDownT361"
        Me.NumericUpDownT361.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT361.TabIndex = 516
        Me.NumericUpDownT361.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT361, "05.02")
        '
        'NumericUpDownT401
        '
        Me.NumericUpDownT401.AccessibleDescription = ""
        Me.NumericUpDownT401.AccessibleName = ""
        Me.NumericUpDownT401.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT401.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT401.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT401.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT401.ItemsCP = Nothing
        Me.NumericUpDownT401.Livello = 2
        Me.NumericUpDownT401.Location = New System.Drawing.Point(375, 225)
        Me.NumericUpDownT401.myB = 0
        Me.NumericUpDownT401.myDimValue = 1
        Me.NumericUpDownT401.myEnabled = True
        Me.NumericUpDownT401.myOffset = 0
        Me.NumericUpDownT401.myP = 0
        Me.NumericUpDownT401.Name = "NumericUpDownT401"
        Me.NumericUpDownT401.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT401.TabIndex = 528
        Me.NumericUpDownT401.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT401, "05.08")
        '
        'NumericUpDownT400
        '
        Me.NumericUpDownT400.AccessibleDescription = ""
        Me.NumericUpDownT400.AccessibleName = ""
        Me.NumericUpDownT400.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT400.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT400.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT400.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT400.ItemsCP = Nothing
        Me.NumericUpDownT400.Livello = 2
        Me.NumericUpDownT400.Location = New System.Drawing.Point(375, 200)
        Me.NumericUpDownT400.myB = 0
        Me.NumericUpDownT400.myDimValue = 1
        Me.NumericUpDownT400.myEnabled = True
        Me.NumericUpDownT400.myOffset = 0
        Me.NumericUpDownT400.myP = 0
        Me.NumericUpDownT400.Name = "NumericUpDownT400"
        Me.NumericUpDownT400.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT400.TabIndex = 527
        Me.NumericUpDownT400.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT400, "05.07")
        '
        'NumericUpDownT362
        '
        Me.NumericUpDownT362.AccessibleDescription = ""
        Me.NumericUpDownT362.AccessibleName = ""
        Me.NumericUpDownT362.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT362.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT362.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT362.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT362.ItemsCP = Nothing
        Me.NumericUpDownT362.Livello = 2
        Me.NumericUpDownT362.Location = New System.Drawing.Point(375, 100)
        Me.NumericUpDownT362.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDownT362.myB = 0
        Me.NumericUpDownT362.myDimValue = 2
        Me.NumericUpDownT362.myEnabled = True
        Me.NumericUpDownT362.myOffset = 0
        Me.NumericUpDownT362.myP = 0
        Me.NumericUpDownT362.Name = "NumericUpDownT362"
        Me.NumericUpDownT362.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT362.TabIndex = 518
        Me.NumericUpDownT362.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT362, "05.03")
        Me.NumericUpDownT362.Visible = False
        '
        'NumericUpDownT366
        '
        Me.NumericUpDownT366.AccessibleDescription = ""
        Me.NumericUpDownT366.AccessibleName = ""
        Me.NumericUpDownT366.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT366.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT366.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT366.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT366.ItemsCP = Nothing
        Me.NumericUpDownT366.Livello = 2
        Me.NumericUpDownT366.Location = New System.Drawing.Point(375, 175)
        Me.NumericUpDownT366.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDownT366.myB = 0
        Me.NumericUpDownT366.myDimValue = 1
        Me.NumericUpDownT366.myEnabled = True
        Me.NumericUpDownT366.myOffset = 0
        Me.NumericUpDownT366.myP = 0
        Me.NumericUpDownT366.Name = "NumericUpDownT366"
        Me.NumericUpDownT366.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT366.TabIndex = 526
        Me.NumericUpDownT366.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT366, "05.06")
        '
        'NumericUpDownT363
        '
        Me.NumericUpDownT363.AccessibleDescription = ""
        Me.NumericUpDownT363.AccessibleName = ""
        Me.NumericUpDownT363.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT363.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT363.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT363.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT363.ItemsCP = Nothing
        Me.NumericUpDownT363.Livello = 2
        Me.NumericUpDownT363.Location = New System.Drawing.Point(375, 125)
        Me.NumericUpDownT363.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDownT363.myB = 0
        Me.NumericUpDownT363.myDimValue = 1
        Me.NumericUpDownT363.myEnabled = True
        Me.NumericUpDownT363.myOffset = 0
        Me.NumericUpDownT363.myP = 0
        Me.NumericUpDownT363.Name = "NumericUpDownT363"
        Me.NumericUpDownT363.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT363.TabIndex = 520
        Me.NumericUpDownT363.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT363, "05.04")
        '
        'NumericUpDownT364
        '
        Me.NumericUpDownT364.AccessibleDescription = ""
        Me.NumericUpDownT364.AccessibleName = ""
        Me.NumericUpDownT364.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT364.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT364.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT364.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT364.ItemsCP = Nothing
        Me.NumericUpDownT364.Livello = 2
        Me.NumericUpDownT364.Location = New System.Drawing.Point(375, 150)
        Me.NumericUpDownT364.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDownT364.myB = 0
        Me.NumericUpDownT364.myDimValue = 1
        Me.NumericUpDownT364.myEnabled = True
        Me.NumericUpDownT364.myOffset = 0
        Me.NumericUpDownT364.myP = 0
        Me.NumericUpDownT364.Name = "NumericUpDownT364"
        Me.NumericUpDownT364.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT364.TabIndex = 522
        Me.NumericUpDownT364.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT364, "05.05")
        '
        'TP_Gen_ValvolaSpurgo
        '
        Me.TP_Gen_ValvolaSpurgo.AccessibleDescription = ""
        Me.TP_Gen_ValvolaSpurgo.BackColor = System.Drawing.Color.Lavender
        Me.TP_Gen_ValvolaSpurgo.Controls.Add(Me.NumericUpDownT402)
        Me.TP_Gen_ValvolaSpurgo.Controls.Add(Me.Label49)
        Me.TP_Gen_ValvolaSpurgo.Controls.Add(Me.Label45)
        Me.TP_Gen_ValvolaSpurgo.Controls.Add(Me.NumericUpDownT436)
        Me.TP_Gen_ValvolaSpurgo.Location = New System.Drawing.Point(4, 22)
        Me.TP_Gen_ValvolaSpurgo.Name = "TP_Gen_ValvolaSpurgo"
        Me.TP_Gen_ValvolaSpurgo.Padding = New System.Windows.Forms.Padding(3)
        Me.TP_Gen_ValvolaSpurgo.Size = New System.Drawing.Size(1148, 548)
        Me.TP_Gen_ValvolaSpurgo.TabIndex = 15
        Me.TP_Gen_ValvolaSpurgo.Tag = "212"
        Me.TP_Gen_ValvolaSpurgo.Text = "VALVOLA SPURGO"
        Me.TP_Gen_ValvolaSpurgo.UseVisualStyleBackColor = True
        '
        'NumericUpDownT402
        '
        Me.NumericUpDownT402.AccessibleDescription = ""
        Me.NumericUpDownT402.AccessibleName = ""
        Me.NumericUpDownT402.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT402.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT402.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT402.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT402.ItemsCP = New String() {"0=OFF"}
        Me.NumericUpDownT402.Livello = 2
        Me.NumericUpDownT402.Location = New System.Drawing.Point(375, 50)
        Me.NumericUpDownT402.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericUpDownT402.myB = 0
        Me.NumericUpDownT402.myDimValue = 2
        Me.NumericUpDownT402.myEnabled = True
        Me.NumericUpDownT402.myOffset = 0
        Me.NumericUpDownT402.myP = 0
        Me.NumericUpDownT402.Name = "NumericUpDownT402"
        Me.NumericUpDownT402.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT402.TabIndex = 537
        Me.NumericUpDownT402.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT402, "06.01")
        Me.NumericUpDownT402.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label49
        '
        Me.Label49.AutoEllipsis = True
        Me.Label49.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(30, 53)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(340, 15)
        Me.Label49.TabIndex = 485
        Me.Label49.Tag = "213"
        Me.Label49.Text = "TEMPO APERTURA VALVOLA SPURGO (sec)"
        Me.ToolTipPar.SetToolTip(Me.Label49, "06.01")
        '
        'Label45
        '
        Me.Label45.AutoEllipsis = True
        Me.Label45.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(30, 78)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(340, 15)
        Me.Label45.TabIndex = 487
        Me.Label45.Tag = "214"
        Me.Label45.Text = "TEMPO PAUSA VALVOLA SPURGO (min)"
        Me.ToolTipPar.SetToolTip(Me.Label45, "06.02")
        '
        'NumericUpDownT436
        '
        Me.NumericUpDownT436.AccessibleDescription = ""
        Me.NumericUpDownT436.AccessibleName = ""
        Me.NumericUpDownT436.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT436.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT436.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT436.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT436.ItemsCP = Nothing
        Me.NumericUpDownT436.Livello = 2
        Me.NumericUpDownT436.Location = New System.Drawing.Point(375, 75)
        Me.NumericUpDownT436.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericUpDownT436.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT436.myB = 0
        Me.NumericUpDownT436.myDimValue = 2
        Me.NumericUpDownT436.myEnabled = True
        Me.NumericUpDownT436.myOffset = 0
        Me.NumericUpDownT436.myP = 0
        Me.NumericUpDownT436.Name = "NumericUpDownT436"
        Me.NumericUpDownT436.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT436.TabIndex = 488
        Me.NumericUpDownT436.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT436, "06.02")
        Me.NumericUpDownT436.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'TP_Gen_TDS
        '
        Me.TP_Gen_TDS.AccessibleDescription = ""
        Me.TP_Gen_TDS.BackColor = System.Drawing.Color.Lavender
        Me.TP_Gen_TDS.Controls.Add(Me.Label1065)
        Me.TP_Gen_TDS.Controls.Add(Me.Label932)
        Me.TP_Gen_TDS.Controls.Add(Me.Label58)
        Me.TP_Gen_TDS.Controls.Add(Me.Label46)
        Me.TP_Gen_TDS.Controls.Add(Me.Label57)
        Me.TP_Gen_TDS.Controls.Add(Me.Label52)
        Me.TP_Gen_TDS.Controls.Add(Me.Label56)
        Me.TP_Gen_TDS.Controls.Add(Me.Label47)
        Me.TP_Gen_TDS.Controls.Add(Me.Label55)
        Me.TP_Gen_TDS.Controls.Add(Me.Label54)
        Me.TP_Gen_TDS.Controls.Add(Me.Label48)
        Me.TP_Gen_TDS.Controls.Add(Me.NumericUpDownT468)
        Me.TP_Gen_TDS.Controls.Add(Me.NumericUpDownT305)
        Me.TP_Gen_TDS.Controls.Add(Me.NumericUpDownT403)
        Me.TP_Gen_TDS.Controls.Add(Me.NumericUpDownT443)
        Me.TP_Gen_TDS.Controls.Add(Me.NumericUpDownT448)
        Me.TP_Gen_TDS.Controls.Add(Me.NumericUpDownT447)
        Me.TP_Gen_TDS.Controls.Add(Me.NumericUpDownT438)
        Me.TP_Gen_TDS.Controls.Add(Me.NumericUpDownT444)
        Me.TP_Gen_TDS.Controls.Add(Me.NumericUpDownT446)
        Me.TP_Gen_TDS.Controls.Add(Me.NumericUpDownT439)
        Me.TP_Gen_TDS.Controls.Add(Me.NumericUpDownT445)
        Me.TP_Gen_TDS.Location = New System.Drawing.Point(4, 22)
        Me.TP_Gen_TDS.Name = "TP_Gen_TDS"
        Me.TP_Gen_TDS.Padding = New System.Windows.Forms.Padding(3)
        Me.TP_Gen_TDS.Size = New System.Drawing.Size(1148, 548)
        Me.TP_Gen_TDS.TabIndex = 16
        Me.TP_Gen_TDS.Tag = "215"
        Me.TP_Gen_TDS.Text = "TDS"
        Me.TP_Gen_TDS.UseVisualStyleBackColor = True
        '
        'Label1065
        '
        Me.Label1065.AutoEllipsis = True
        Me.Label1065.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1065.ForeColor = System.Drawing.Color.Black
        Me.Label1065.Location = New System.Drawing.Point(30, 304)
        Me.Label1065.Name = "Label1065"
        Me.Label1065.Size = New System.Drawing.Size(340, 15)
        Me.Label1065.TabIndex = 530
        Me.Label1065.Tag = "795"
        Me.Label1065.Text = "TDS unità"
        Me.ToolTipPar.SetToolTip(Me.Label1065, "07.11")
        '
        'Label932
        '
        Me.Label932.AutoEllipsis = True
        Me.Label932.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label932.ForeColor = System.Drawing.Color.Black
        Me.Label932.Location = New System.Drawing.Point(30, 278)
        Me.Label932.Name = "Label932"
        Me.Label932.Size = New System.Drawing.Size(340, 15)
        Me.Label932.TabIndex = 528
        Me.Label932.Tag = "680"
        Me.Label932.Text = "TDS Limit Warning (µsec)"
        Me.ToolTipPar.SetToolTip(Me.Label932, "07.10")
        '
        'Label58
        '
        Me.Label58.AutoEllipsis = True
        Me.Label58.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(30, 78)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(340, 15)
        Me.Label58.TabIndex = 513
        Me.Label58.Tag = "217"
        Me.Label58.Text = "TEMPO LETTURA TDS (sec)"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label58, "07.01")
        '
        'Label46
        '
        Me.Label46.AutoEllipsis = True
        Me.Label46.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(30, 53)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(340, 15)
        Me.Label46.TabIndex = 399
        Me.Label46.Tag = "216"
        Me.Label46.Text = "ABILITAZIONE TDS"
        Me.ToolTipPar.SetToolTip(Me.Label46, "07.09")
        '
        'Label57
        '
        Me.Label57.AutoEllipsis = True
        Me.Label57.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(30, 103)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(340, 15)
        Me.Label57.TabIndex = 515
        Me.Label57.Tag = "218"
        Me.Label57.Text = "TEMPO PAUSA LETTURA TDS (min)"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label57, "07.02")
        '
        'Label52
        '
        Me.Label52.AutoEllipsis = True
        Me.Label52.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(30, 203)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(340, 15)
        Me.Label52.TabIndex = 523
        Me.Label52.Tag = "222"
        Me.Label52.Text = "ISTERESI APERTURA VALVOLA TDS (µsec)"
        Me.ToolTipPar.SetToolTip(Me.Label52, "07.06")
        '
        'Label56
        '
        Me.Label56.AutoEllipsis = True
        Me.Label56.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(30, 128)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(340, 15)
        Me.Label56.TabIndex = 517
        Me.Label56.Tag = "219"
        Me.Label56.Text = "SOGLIA ALLARME TDS (µsec)"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label56, "07.03")
        '
        'Label47
        '
        Me.Label47.AutoEllipsis = True
        Me.Label47.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(30, 253)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(340, 15)
        Me.Label47.TabIndex = 397
        Me.Label47.Tag = "224"
        Me.Label47.Text = "TEMPO PAUSA VALVOLA TDS (sec)"
        Me.ToolTipPar.SetToolTip(Me.Label47, "07.08")
        '
        'Label55
        '
        Me.Label55.AutoEllipsis = True
        Me.Label55.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(30, 153)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(340, 15)
        Me.Label55.TabIndex = 519
        Me.Label55.Tag = "220"
        Me.Label55.Text = "ISTERESI ALLARME TDS (µsec)"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label55, "07.04")
        '
        'Label54
        '
        Me.Label54.AutoEllipsis = True
        Me.Label54.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(30, 178)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(340, 15)
        Me.Label54.TabIndex = 521
        Me.Label54.Tag = "221"
        Me.Label54.Text = "SOGLIA APERTURA VALVOLA TDS (µsec)"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label54, "07.05")
        '
        'Label48
        '
        Me.Label48.AutoEllipsis = True
        Me.Label48.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(30, 228)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(340, 15)
        Me.Label48.TabIndex = 395
        Me.Label48.Tag = "223"
        Me.Label48.Text = "TEMPO APERTURA VALVOLA TDS (sec)"
        Me.ToolTipPar.SetToolTip(Me.Label48, "07.07")
        '
        'NumericUpDownT468
        '
        Me.NumericUpDownT468.AccessibleDescription = ""
        Me.NumericUpDownT468.AccessibleName = ""
        Me.NumericUpDownT468.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT468.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT468.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT468.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT468.ItemsCP = New String() {"0=µS/cm", "1=PPM"}
        Me.NumericUpDownT468.Livello = 2
        Me.NumericUpDownT468.Location = New System.Drawing.Point(375, 301)
        Me.NumericUpDownT468.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT468.myB = 0
        Me.NumericUpDownT468.myDimValue = 1
        Me.NumericUpDownT468.myEnabled = True
        Me.NumericUpDownT468.myOffset = 0
        Me.NumericUpDownT468.myP = 0
        Me.NumericUpDownT468.Name = "NumericUpDownT468"
        Me.NumericUpDownT468.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT468.TabIndex = 531
        Me.NumericUpDownT468.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT468, "07.11")
        '
        'NumericUpDownT305
        '
        Me.NumericUpDownT305.AccessibleDescription = ""
        Me.NumericUpDownT305.AccessibleName = ""
        Me.NumericUpDownT305.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT305.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT305.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT305.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT305.ItemsCP = Nothing
        Me.NumericUpDownT305.Livello = 2
        Me.NumericUpDownT305.Location = New System.Drawing.Point(375, 275)
        Me.NumericUpDownT305.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDownT305.myB = 0
        Me.NumericUpDownT305.myDimValue = 2
        Me.NumericUpDownT305.myEnabled = True
        Me.NumericUpDownT305.myOffset = 0
        Me.NumericUpDownT305.myP = 0
        Me.NumericUpDownT305.Name = "NumericUpDownT305"
        Me.NumericUpDownT305.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT305.TabIndex = 529
        Me.NumericUpDownT305.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT305, "07.10")
        '
        'NumericUpDownT403
        '
        Me.NumericUpDownT403.AccessibleDescription = ""
        Me.NumericUpDownT403.AccessibleName = ""
        Me.NumericUpDownT403.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT403.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT403.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT403.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT403.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT403.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT403.Livello = 2
        Me.NumericUpDownT403.Location = New System.Drawing.Point(375, 50)
        Me.NumericUpDownT403.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT403.myB = 0
        Me.NumericUpDownT403.myDimValue = 1
        Me.NumericUpDownT403.myEnabled = True
        Me.NumericUpDownT403.myOffset = 0
        Me.NumericUpDownT403.myP = 0
        Me.NumericUpDownT403.Name = "NumericUpDownT403"
        Me.NumericUpDownT403.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT403.TabIndex = 527
        Me.NumericUpDownT403.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT403, "07.09")
        '
        'NumericUpDownT443
        '
        Me.NumericUpDownT443.AccessibleDescription = ""
        Me.NumericUpDownT443.AccessibleName = ""
        Me.NumericUpDownT443.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT443.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT443.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT443.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT443.ItemsCP = Nothing
        Me.NumericUpDownT443.Livello = 2
        Me.NumericUpDownT443.Location = New System.Drawing.Point(375, 200)
        Me.NumericUpDownT443.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericUpDownT443.myB = 0
        Me.NumericUpDownT443.myDimValue = 2
        Me.NumericUpDownT443.myEnabled = True
        Me.NumericUpDownT443.myOffset = 0
        Me.NumericUpDownT443.myP = 0
        Me.NumericUpDownT443.Name = "NumericUpDownT443"
        Me.NumericUpDownT443.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT443.TabIndex = 526
        Me.NumericUpDownT443.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT443, "07.06")
        Me.NumericUpDownT443.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDownT448
        '
        Me.NumericUpDownT448.AccessibleDescription = ""
        Me.NumericUpDownT448.AccessibleName = ""
        Me.NumericUpDownT448.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT448.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT448.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT448.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT448.ItemsCP = Nothing
        Me.NumericUpDownT448.Livello = 2
        Me.NumericUpDownT448.Location = New System.Drawing.Point(375, 75)
    End Sub

End Class
