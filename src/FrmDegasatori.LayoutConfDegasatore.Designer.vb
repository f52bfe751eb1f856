Partial Class FrmDegasatori
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'NumericUpDownT51
        '
        Me.NumericUpDownT51.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownT51.TabIndex = 962
        Me.NumericUpDownT51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT51, "06.12")
        '
        'NumericUpDownT50
        '
        Me.NumericUpDownT50.AccessibleDescription = ""
        Me.NumericUpDownT50.AccessibleName = ""
        Me.NumericUpDownT50.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT50, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT50.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT50.ItemsCP = New String() {"127=AUTO"}
        Me.NumericUpDownT50.Livello = 2
        Me.NumericUpDownT50.Location = New System.Drawing.Point(356, 298)
        Me.NumericUpDownT50.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDownT50.myB = 0
        Me.NumericUpDownT50.myDimValue = 2
        Me.NumericUpDownT50.myEnabled = True
        Me.NumericUpDownT50.myOffset = 0
        Me.NumericUpDownT50.myP = 0
        Me.NumericUpDownT50.Name = "NumericUpDownT50"
        Me.NumericUpDownT50.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownT50.TabIndex = 960
        Me.NumericUpDownT50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT50, "06.11")
        '
        'NumericUpDownT49
        '
        Me.NumericUpDownT49.AccessibleDescription = ""
        Me.NumericUpDownT49.AccessibleName = ""
        Me.NumericUpDownT49.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT49.DecimalPlaces = 2
        Me.NumericUpDownT49.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT49, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT49.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT49.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDownT49.ItemsCP = New String() {"127=AUTO"}
        Me.NumericUpDownT49.Livello = 2
        Me.NumericUpDownT49.Location = New System.Drawing.Point(356, 272)
        Me.NumericUpDownT49.Maximum = New Decimal(New Integer() {999, 0, 0, 131072})
        Me.NumericUpDownT49.myB = 0
        Me.NumericUpDownT49.myDimValue = 2
        Me.NumericUpDownT49.myEnabled = True
        Me.NumericUpDownT49.myOffset = 0
        Me.NumericUpDownT49.myP = 0
        Me.NumericUpDownT49.Name = "NumericUpDownT49"
        Me.NumericUpDownT49.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownT49.TabIndex = 958
        Me.NumericUpDownT49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT49, "06.10")
        '
        'NumericUpDownT48
        '
        Me.NumericUpDownT48.AccessibleDescription = ""
        Me.NumericUpDownT48.AccessibleName = ""
        Me.NumericUpDownT48.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT48.DecimalPlaces = 2
        Me.NumericUpDownT48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT48, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT48.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT48.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDownT48.ItemsCP = New String() {"127=AUTO"}
        Me.NumericUpDownT48.Livello = 2
        Me.NumericUpDownT48.Location = New System.Drawing.Point(356, 246)
        Me.NumericUpDownT48.Maximum = New Decimal(New Integer() {999, 0, 0, 131072})
        Me.NumericUpDownT48.myB = 0
        Me.NumericUpDownT48.myDimValue = 2
        Me.NumericUpDownT48.myEnabled = True
        Me.NumericUpDownT48.myOffset = 0
        Me.NumericUpDownT48.myP = 0
        Me.NumericUpDownT48.Name = "NumericUpDownT48"
        Me.NumericUpDownT48.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownT48.TabIndex = 956
        Me.NumericUpDownT48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT48, "06.09")
        '
        'NumericUpDownT47
        '
        Me.NumericUpDownT47.AccessibleDescription = ""
        Me.NumericUpDownT47.AccessibleName = ""
        Me.NumericUpDownT47.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT47.DecimalPlaces = 2
        Me.NumericUpDownT47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT47, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT47.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT47.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDownT47.ItemsCP = New String() {"127=AUTO"}
        Me.NumericUpDownT47.Livello = 2
        Me.NumericUpDownT47.Location = New System.Drawing.Point(356, 220)
        Me.NumericUpDownT47.Maximum = New Decimal(New Integer() {999, 0, 0, 131072})
        Me.NumericUpDownT47.myB = 0
        Me.NumericUpDownT47.myDimValue = 2
        Me.NumericUpDownT47.myEnabled = True
        Me.NumericUpDownT47.myOffset = 0
        Me.NumericUpDownT47.myP = 0
        Me.NumericUpDownT47.Name = "NumericUpDownT47"
        Me.NumericUpDownT47.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownT47.TabIndex = 954
        Me.NumericUpDownT47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT47, "06.08")
        '
        'NumericUpDownT46
        '
        Me.NumericUpDownT46.AccessibleDescription = ""
        Me.NumericUpDownT46.AccessibleName = ""
        Me.NumericUpDownT46.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT46, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT46.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT46.ItemsCP = New String() {"127=AUTO"}
        Me.NumericUpDownT46.Livello = 2
        Me.NumericUpDownT46.Location = New System.Drawing.Point(356, 194)
        Me.NumericUpDownT46.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDownT46.myB = 0
        Me.NumericUpDownT46.myDimValue = 2
        Me.NumericUpDownT46.myEnabled = True
        Me.NumericUpDownT46.myOffset = 0
        Me.NumericUpDownT46.myP = 0
        Me.NumericUpDownT46.Name = "NumericUpDownT46"
        Me.NumericUpDownT46.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownT46.TabIndex = 952
        Me.NumericUpDownT46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT46, "06.07")
        '
        'NumericUpDownT45
        '
        Me.NumericUpDownT45.AccessibleDescription = ""
        Me.NumericUpDownT45.AccessibleName = ""
        Me.NumericUpDownT45.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT45, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT45.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT45.ItemsCP = New String() {"127=AUTO"}
        Me.NumericUpDownT45.Livello = 2
        Me.NumericUpDownT45.Location = New System.Drawing.Point(356, 168)
        Me.NumericUpDownT45.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDownT45.myB = 0
        Me.NumericUpDownT45.myDimValue = 2
        Me.NumericUpDownT45.myEnabled = True
        Me.NumericUpDownT45.myOffset = 0
        Me.NumericUpDownT45.myP = 0
        Me.NumericUpDownT45.Name = "NumericUpDownT45"
        Me.NumericUpDownT45.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownT45.TabIndex = 950
        Me.NumericUpDownT45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT45, "06.06")
        '
        'NumericUpDownT44
        '
        Me.NumericUpDownT44.AccessibleDescription = ""
        Me.NumericUpDownT44.AccessibleName = ""
        Me.NumericUpDownT44.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT44, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT44.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT44.ItemsCP = New String() {"127=AUTO"}
        Me.NumericUpDownT44.Livello = 2
        Me.NumericUpDownT44.Location = New System.Drawing.Point(356, 142)
        Me.NumericUpDownT44.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDownT44.myB = 0
        Me.NumericUpDownT44.myDimValue = 2
        Me.NumericUpDownT44.myEnabled = True
        Me.NumericUpDownT44.myOffset = 0
        Me.NumericUpDownT44.myP = 0
        Me.NumericUpDownT44.Name = "NumericUpDownT44"
        Me.NumericUpDownT44.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownT44.TabIndex = 948
        Me.NumericUpDownT44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT44, "06.05")
        '
        'NumericUpDownT43
        '
        Me.NumericUpDownT43.AccessibleDescription = ""
        Me.NumericUpDownT43.AccessibleName = ""
        Me.NumericUpDownT43.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT43, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT43.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT43.ItemsCP = New String() {"127=AUTO"}
        Me.NumericUpDownT43.Livello = 2
        Me.NumericUpDownT43.Location = New System.Drawing.Point(356, 116)
        Me.NumericUpDownT43.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDownT43.myB = 0
        Me.NumericUpDownT43.myDimValue = 2
        Me.NumericUpDownT43.myEnabled = True
        Me.NumericUpDownT43.myOffset = 0
        Me.NumericUpDownT43.myP = 0
        Me.NumericUpDownT43.Name = "NumericUpDownT43"
        Me.NumericUpDownT43.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownT43.TabIndex = 946
        Me.NumericUpDownT43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT43, "06.04")
        '
        'NumericUpDownT42
        '
        Me.NumericUpDownT42.AccessibleDescription = ""
        Me.NumericUpDownT42.AccessibleName = ""
        Me.NumericUpDownT42.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT42.DecimalPlaces = 2
        Me.NumericUpDownT42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT42, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT42.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT42.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDownT42.ItemsCP = New String() {"127=AUTO"}
        Me.NumericUpDownT42.Livello = 2
        Me.NumericUpDownT42.Location = New System.Drawing.Point(356, 90)
        Me.NumericUpDownT42.Maximum = New Decimal(New Integer() {999, 0, 0, 131072})
        Me.NumericUpDownT42.myB = 0
        Me.NumericUpDownT42.myDimValue = 2
        Me.NumericUpDownT42.myEnabled = True
        Me.NumericUpDownT42.myOffset = 0
        Me.NumericUpDownT42.myP = 0
        Me.NumericUpDownT42.Name = "NumericUpDownT42"
        Me.NumericUpDownT42.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownT42.TabIndex = 944
        Me.NumericUpDownT42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT42, "06.03")
        '
        'NumericUpDownT41
        '
        Me.NumericUpDownT41.AccessibleDescription = ""
        Me.NumericUpDownT41.AccessibleName = ""
        Me.NumericUpDownT41.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT41, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT41.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT41.ItemsCP = New String() {"127=AUTO"}
        Me.NumericUpDownT41.Livello = 2
        Me.NumericUpDownT41.Location = New System.Drawing.Point(356, 64)
        Me.NumericUpDownT41.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDownT41.myB = 0
        Me.NumericUpDownT41.myDimValue = 2
        Me.NumericUpDownT41.myEnabled = True
        Me.NumericUpDownT41.myOffset = 0
        Me.NumericUpDownT41.myP = 0
        Me.NumericUpDownT41.Name = "NumericUpDownT41"
        Me.NumericUpDownT41.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownT41.TabIndex = 941
        Me.NumericUpDownT41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT41, "06.02")
        '
        'NumericUpDownT40
        '
        Me.NumericUpDownT40.AccessibleDescription = ""
        Me.NumericUpDownT40.AccessibleName = ""
        Me.NumericUpDownT40.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT40, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT40.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT40.ItemsCP = New String() {"0=OFF", "1=ON", "2=PROG"}
        Me.NumericUpDownT40.Livello = 2
        Me.NumericUpDownT40.Location = New System.Drawing.Point(356, 38)
        Me.NumericUpDownT40.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT40.myB = 0
        Me.NumericUpDownT40.myDimValue = 1
        Me.NumericUpDownT40.myEnabled = True
        Me.NumericUpDownT40.myOffset = 0
        Me.NumericUpDownT40.myP = 0
        Me.NumericUpDownT40.Name = "NumericUpDownT40"
        Me.NumericUpDownT40.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownT40.TabIndex = 927
        Me.NumericUpDownT40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT40, "06.01")
        '
        'NumericUpDownT65
        '
        Me.NumericUpDownT65.AccessibleDescription = ""
        Me.NumericUpDownT65.AccessibleName = ""
        Me.NumericUpDownT65.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT65, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT65.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT65.ItemsCP = New String() {"127=AUTO"}
        Me.NumericUpDownT65.Livello = 2
        Me.NumericUpDownT65.Location = New System.Drawing.Point(356, 246)
        Me.NumericUpDownT65.myB = 0
        Me.NumericUpDownT65.myDimValue = 1
        Me.NumericUpDownT65.myEnabled = True
        Me.NumericUpDownT65.myOffset = 0
        Me.NumericUpDownT65.myP = 0
        Me.NumericUpDownT65.Name = "NumericUpDownT65"
        Me.NumericUpDownT65.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownT65.TabIndex = 960
        Me.NumericUpDownT65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT65, "07.09")
        '
        'NumericUpDownT64
        '
        Me.NumericUpDownT64.AccessibleDescription = ""
        Me.NumericUpDownT64.AccessibleName = ""
        Me.NumericUpDownT64.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT64, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT64.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT64.ItemsCP = New String() {"127=AUTO"}
        Me.NumericUpDownT64.Livello = 2
        Me.NumericUpDownT64.Location = New System.Drawing.Point(356, 220)
        Me.NumericUpDownT64.myB = 0
        Me.NumericUpDownT64.myDimValue = 1
        Me.NumericUpDownT64.myEnabled = True
        Me.NumericUpDownT64.myOffset = 0
        Me.NumericUpDownT64.myP = 0
        Me.NumericUpDownT64.Name = "NumericUpDownT64"
        Me.NumericUpDownT64.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownT64.TabIndex = 958
        Me.NumericUpDownT64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT64, "07.08")
        '
        'NumericUpDownT63
        '
        Me.NumericUpDownT63.AccessibleDescription = ""
        Me.NumericUpDownT63.AccessibleName = ""
        Me.NumericUpDownT63.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT63, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT63.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT63.ItemsCP = New String() {"127=AUTO"}
        Me.NumericUpDownT63.Livello = 2
        Me.NumericUpDownT63.Location = New System.Drawing.Point(356, 194)
        Me.NumericUpDownT63.myB = 0
        Me.NumericUpDownT63.myDimValue = 1
        Me.NumericUpDownT63.myEnabled = True
        Me.NumericUpDownT63.myOffset = 0
        Me.NumericUpDownT63.myP = 0
        Me.NumericUpDownT63.Name = "NumericUpDownT63"
        Me.NumericUpDownT63.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownT63.TabIndex = 956
        Me.NumericUpDownT63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT63, "07.07")
        '
        'NumericUpDownT62
        '
        Me.NumericUpDownT62.AccessibleDescription = ""
        Me.NumericUpDownT62.AccessibleName = ""
        Me.NumericUpDownT62.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT62.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT62, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT62.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT62.ItemsCP = New String() {"127=AUTO"}
        Me.NumericUpDownT62.Livello = 2
        Me.NumericUpDownT62.Location = New System.Drawing.Point(356, 168)
        Me.NumericUpDownT62.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDownT62.myB = 0
        Me.NumericUpDownT62.myDimValue = 2
        Me.NumericUpDownT62.myEnabled = True
        Me.NumericUpDownT62.myOffset = 0
        Me.NumericUpDownT62.myP = 0
        Me.NumericUpDownT62.Name = "NumericUpDownT62"
        Me.NumericUpDownT62.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownT62.TabIndex = 954
        Me.NumericUpDownT62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT62, "07.06")
        '
        'NumericUpDownT61
        '
        Me.NumericUpDownT61.AccessibleDescription = ""
        Me.NumericUpDownT61.AccessibleName = ""
        Me.NumericUpDownT61.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT61.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT61, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT61.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT61.ItemsCP = New String() {"127=AUTO"}
        Me.NumericUpDownT61.Livello = 2
        Me.NumericUpDownT61.Location = New System.Drawing.Point(356, 142)
        Me.NumericUpDownT61.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDownT61.myB = 0
        Me.NumericUpDownT61.myDimValue = 2
        Me.NumericUpDownT61.myEnabled = True
        Me.NumericUpDownT61.myOffset = 0
        Me.NumericUpDownT61.myP = 0
        Me.NumericUpDownT61.Name = "NumericUpDownT61"
        Me.NumericUpDownT61.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownT61.TabIndex = 952
        Me.NumericUpDownT61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT61, "07.05")
        '
        'NumericUpDownT60
        '
        Me.NumericUpDownT60.AccessibleDescription = ""
        Me.NumericUpDownT60.AccessibleName = ""
        Me.NumericUpDownT60.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT60.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT60, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT60.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT60.ItemsCP = New String() {"127=AUTO"}
        Me.NumericUpDownT60.Livello = 2
        Me.NumericUpDownT60.Location = New System.Drawing.Point(356, 116)
        Me.NumericUpDownT60.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDownT60.myB = 0
        Me.NumericUpDownT60.myDimValue = 2
        Me.NumericUpDownT60.myEnabled = True
        Me.NumericUpDownT60.myOffset = 0
        Me.NumericUpDownT60.myP = 0
        Me.NumericUpDownT60.Name = "NumericUpDownT60"
        Me.NumericUpDownT60.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownT60.TabIndex = 950
        Me.NumericUpDownT60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT60, "07.04")
        '
        'NumericUpDownT59
        '
        Me.NumericUpDownT59.AccessibleDescription = ""
        Me.NumericUpDownT59.AccessibleName = ""
        Me.NumericUpDownT59.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT59.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT59, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT59.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT59.ItemsCP = New String() {"127=AUTO"}
        Me.NumericUpDownT59.Livello = 2
        Me.NumericUpDownT59.Location = New System.Drawing.Point(356, 90)
        Me.NumericUpDownT59.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDownT59.myB = 0
        Me.NumericUpDownT59.myDimValue = 2
        Me.NumericUpDownT59.myEnabled = True
        Me.NumericUpDownT59.myOffset = 0
        Me.NumericUpDownT59.myP = 0
        Me.NumericUpDownT59.Name = "NumericUpDownT59"
        Me.NumericUpDownT59.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownT59.TabIndex = 948
        Me.NumericUpDownT59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT59, "07.03")
        '
        'NumericUpDownT58
        '
        Me.NumericUpDownT58.AccessibleDescription = ""
        Me.NumericUpDownT58.AccessibleName = ""
        Me.NumericUpDownT58.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT58, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT58.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT58.ItemsCP = New String() {"127=AUTO"}
        Me.NumericUpDownT58.Livello = 2
        Me.NumericUpDownT58.Location = New System.Drawing.Point(356, 64)
        Me.NumericUpDownT58.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDownT58.myB = 0
        Me.NumericUpDownT58.myDimValue = 2
        Me.NumericUpDownT58.myEnabled = True
        Me.NumericUpDownT58.myOffset = 0
        Me.NumericUpDownT58.myP = 0
        Me.NumericUpDownT58.Name = "NumericUpDownT58"
        Me.NumericUpDownT58.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownT58.TabIndex = 946
        Me.NumericUpDownT58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT58, "07.02")
        '
        'NumericUpDownT57
        '
        Me.NumericUpDownT57.AccessibleDescription = ""
        Me.NumericUpDownT57.AccessibleName = ""
        Me.NumericUpDownT57.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT57, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT57.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT57.ItemsCP = New String() {"127=AUTO"}
        Me.NumericUpDownT57.Livello = 2
        Me.NumericUpDownT57.Location = New System.Drawing.Point(356, 38)
        Me.NumericUpDownT57.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDownT57.myB = 0
        Me.NumericUpDownT57.myDimValue = 2
        Me.NumericUpDownT57.myEnabled = True
        Me.NumericUpDownT57.myOffset = 0
        Me.NumericUpDownT57.myP = 0
        Me.NumericUpDownT57.Name = "NumericUpDownT57"
        Me.NumericUpDownT57.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownT57.TabIndex = 944
        Me.NumericUpDownT57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT57, "07.01")
        '
        'LabelT93
        '
        Me.LabelT93.BackColor = System.Drawing.Color.White
        Me.LabelT93.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT93.Livello = 2
        Me.LabelT93.Location = New System.Drawing.Point(356, 194)
        Me.LabelT93.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT93.myB = 0
        Me.LabelT93.myComplemento2 = True
        Me.LabelT93.myDimValue = 2
        Me.LabelT93.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT93.myFloatingPoint = False
        Me.LabelT93.myFormat = "0"
        Me.LabelT93.myItemsCP = Nothing
        Me.LabelT93.myOffset = 0
        Me.LabelT93.myP = 0
        Me.LabelT93.myValue = ""
        Me.LabelT93.Name = "LabelT93"
        Me.LabelT93.Size = New System.Drawing.Size(100, 20)
        Me.LabelT93.TabIndex = 981
        Me.LabelT93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT93, "08.07")
        '
        'LabelT5
        '
        Me.LabelT5.BackColor = System.Drawing.Color.White
        Me.LabelT5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT5.Livello = 2
        Me.LabelT5.Location = New System.Drawing.Point(356, 142)
        Me.LabelT5.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT5.myB = 0
        Me.LabelT5.myComplemento2 = True
        Me.LabelT5.myDimValue = 2
        Me.LabelT5.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT5.myFloatingPoint = False
        Me.LabelT5.myFormat = "0.0"
        Me.LabelT5.myItemsCP = New String() {"32765=OPEN", "32766=CLOSED"}
        Me.LabelT5.myOffset = 0
        Me.LabelT5.myP = 0
        Me.LabelT5.myValue = ""
        Me.LabelT5.Name = "LabelT5"
        Me.LabelT5.Size = New System.Drawing.Size(100, 20)
        Me.LabelT5.TabIndex = 979
        Me.LabelT5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT5, "08.05")
        '
        'LabelT2
        '
        Me.LabelT2.BackColor = System.Drawing.Color.White
        Me.LabelT2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT2.Livello = 2
        Me.LabelT2.Location = New System.Drawing.Point(356, 168)
        Me.LabelT2.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT2.myB = 0
        Me.LabelT2.myComplemento2 = False
        Me.LabelT2.myDimValue = 1
        Me.LabelT2.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT2.myFloatingPoint = False
        Me.LabelT2.myFormat = "0"
        Me.LabelT2.myItemsCP = Nothing
        Me.LabelT2.myOffset = 0
        Me.LabelT2.myP = 0
        Me.LabelT2.myValue = ""
        Me.LabelT2.Name = "LabelT2"
        Me.LabelT2.Size = New System.Drawing.Size(100, 20)
        Me.LabelT2.TabIndex = 977
        Me.LabelT2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT2, "08.06")
        '
        'LabelT4
        '
        Me.LabelT4.BackColor = System.Drawing.Color.White
        Me.LabelT4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT4.Livello = 2
        Me.LabelT4.Location = New System.Drawing.Point(356, 116)
        Me.LabelT4.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT4.myB = 0
        Me.LabelT4.myComplemento2 = False
        Me.LabelT4.myDimValue = 1
        Me.LabelT4.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT4.myFloatingPoint = False
        Me.LabelT4.myFormat = "0"
        Me.LabelT4.myItemsCP = Nothing
        Me.LabelT4.myOffset = 0
        Me.LabelT4.myP = 0
        Me.LabelT4.myValue = ""
        Me.LabelT4.Name = "LabelT4"
        Me.LabelT4.Size = New System.Drawing.Size(100, 20)
        Me.LabelT4.TabIndex = 974
        Me.LabelT4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT4, "08.04")
        '
        'LabelT21
        '
        Me.LabelT21.BackColor = System.Drawing.Color.White
        Me.LabelT21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT21.Livello = 2
        Me.LabelT21.Location = New System.Drawing.Point(356, 90)
        Me.LabelT21.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT21.myB = 0
        Me.LabelT21.myComplemento2 = True
        Me.LabelT21.myDimValue = 2
        Me.LabelT21.myDivisor = New Decimal(New Integer() {100, 0, 0, 0})
        Me.LabelT21.myFloatingPoint = False
        Me.LabelT21.myFormat = "0.00"
        Me.LabelT21.myItemsCP = Nothing
        Me.LabelT21.myOffset = 0
        Me.LabelT21.myP = 0
        Me.LabelT21.myValue = ""
        Me.LabelT21.Name = "LabelT21"
        Me.LabelT21.Size = New System.Drawing.Size(100, 20)
        Me.LabelT21.TabIndex = 972
        Me.LabelT21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT21, "08.03")
        '
        'LabelT1
        '
        Me.LabelT1.BackColor = System.Drawing.Color.White
        Me.LabelT1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT1.Livello = 2
        Me.LabelT1.Location = New System.Drawing.Point(356, 64)
        Me.LabelT1.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT1.myB = 0
        Me.LabelT1.myComplemento2 = True
        Me.LabelT1.myDimValue = 2
        Me.LabelT1.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT1.myFloatingPoint = False
        Me.LabelT1.myFormat = "0.0"
        Me.LabelT1.myItemsCP = New String() {"32765=OPEN", "32766=CLOSED"}
        Me.LabelT1.myOffset = 0
        Me.LabelT1.myP = 0
        Me.LabelT1.myValue = ""
        Me.LabelT1.Name = "LabelT1"
        Me.LabelT1.Size = New System.Drawing.Size(100, 20)
        Me.LabelT1.TabIndex = 948
        Me.LabelT1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT1, "08.02")
        '
        'LabelT3
        '
        Me.LabelT3.BackColor = System.Drawing.Color.White
        Me.LabelT3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT3.Livello = 2
        Me.LabelT3.Location = New System.Drawing.Point(356, 38)
        Me.LabelT3.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT3.myB = 0
        Me.LabelT3.myComplemento2 = False
        Me.LabelT3.myDimValue = 1
        Me.LabelT3.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT3.myFloatingPoint = False
        Me.LabelT3.myFormat = "0"
        Me.LabelT3.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT3.myOffset = 0
        Me.LabelT3.myP = 0
        Me.LabelT3.myValue = ""
        Me.LabelT3.Name = "LabelT3"
        Me.LabelT3.Size = New System.Drawing.Size(100, 20)
        Me.LabelT3.TabIndex = 945
        Me.LabelT3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT3, "08.01")
        '
        'LabelT10
        '
        Me.LabelT10.BackColor = System.Drawing.Color.White
        Me.LabelT10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT10.Livello = 2
        Me.LabelT10.Location = New System.Drawing.Point(356, 194)
        Me.LabelT10.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT10.myB = 0
        Me.LabelT10.myComplemento2 = False
        Me.LabelT10.myDimValue = 1
        Me.LabelT10.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT10.myFloatingPoint = False
        Me.LabelT10.myFormat = "0"
        Me.LabelT10.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT10.myOffset = 0
        Me.LabelT10.myP = 0
        Me.LabelT10.myValue = ""
        Me.LabelT10.Name = "LabelT10"
        Me.LabelT10.Size = New System.Drawing.Size(100, 20)
        Me.LabelT10.TabIndex = 1110
        Me.LabelT10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT10, "09.07")
        '
        'LabelT9
        '
        Me.LabelT9.BackColor = System.Drawing.Color.White
        Me.LabelT9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT9.Livello = 2
        Me.LabelT9.Location = New System.Drawing.Point(356, 168)
        Me.LabelT9.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT9.myB = 0
        Me.LabelT9.myComplemento2 = False
        Me.LabelT9.myDimValue = 2
        Me.LabelT9.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT9.myFloatingPoint = False
        Me.LabelT9.myFormat = "0.0"
        Me.LabelT9.myItemsCP = New String(-1) {}
        Me.LabelT9.myOffset = 0
        Me.LabelT9.myP = 0
        Me.LabelT9.myValue = ""
        Me.LabelT9.Name = "LabelT9"
        Me.LabelT9.Size = New System.Drawing.Size(100, 20)
        Me.LabelT9.TabIndex = 1108
        Me.LabelT9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT9, "09.06")
        '
        'LabelT8
        '
        Me.LabelT8.BackColor = System.Drawing.Color.White
        Me.LabelT8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT8.Livello = 2
        Me.LabelT8.Location = New System.Drawing.Point(356, 142)
        Me.LabelT8.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT8.myB = 0
        Me.LabelT8.myComplemento2 = False
        Me.LabelT8.myDimValue = 1
        Me.LabelT8.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT8.myFloatingPoint = False
        Me.LabelT8.myFormat = "0"
        Me.LabelT8.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT8.myOffset = 0
        Me.LabelT8.myP = 0
        Me.LabelT8.myValue = ""
        Me.LabelT8.Name = "LabelT8"
        Me.LabelT8.Size = New System.Drawing.Size(100, 20)
        Me.LabelT8.TabIndex = 1106
        Me.LabelT8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT8, "09.05")
        '
        'LabelT7
        '
        Me.LabelT7.BackColor = System.Drawing.Color.White
        Me.LabelT7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT7.Livello = 2
        Me.LabelT7.Location = New System.Drawing.Point(356, 116)
        Me.LabelT7.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT7.myB = 0
        Me.LabelT7.myComplemento2 = False
        Me.LabelT7.myDimValue = 2
        Me.LabelT7.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT7.myFloatingPoint = False
        Me.LabelT7.myFormat = "0.0"
        Me.LabelT7.myItemsCP = New String(-1) {}
        Me.LabelT7.myOffset = 0
        Me.LabelT7.myP = 0
        Me.LabelT7.myValue = ""
        Me.LabelT7.Name = "LabelT7"
        Me.LabelT7.Size = New System.Drawing.Size(100, 20)
        Me.LabelT7.TabIndex = 1104
        Me.LabelT7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT7, "09.04")
        '
        'LabelT6
        '
        Me.LabelT6.BackColor = System.Drawing.Color.White
        Me.LabelT6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT6.Livello = 2
        Me.LabelT6.Location = New System.Drawing.Point(356, 90)
        Me.LabelT6.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT6.myB = 0
        Me.LabelT6.myComplemento2 = False
        Me.LabelT6.myDimValue = 1
        Me.LabelT6.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT6.myFloatingPoint = False
        Me.LabelT6.myFormat = "0"
        Me.LabelT6.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT6.myOffset = 0
        Me.LabelT6.myP = 0
        Me.LabelT6.myValue = ""
        Me.LabelT6.Name = "LabelT6"
        Me.LabelT6.Size = New System.Drawing.Size(100, 20)
        Me.LabelT6.TabIndex = 1102
        Me.LabelT6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT6, "09.03")
        '
        'LabelT32
        '
        Me.LabelT32.BackColor = System.Drawing.Color.White
        Me.LabelT32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT32.Livello = 2
        Me.LabelT32.Location = New System.Drawing.Point(356, 64)
        Me.LabelT32.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT32.myB = 0
        Me.LabelT32.myComplemento2 = False
        Me.LabelT32.myDimValue = 2
        Me.LabelT32.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT32.myFloatingPoint = False
        Me.LabelT32.myFormat = "0.0"
        Me.LabelT32.myItemsCP = New String(-1) {}
        Me.LabelT32.myOffset = 0
        Me.LabelT32.myP = 0
        Me.LabelT32.myValue = ""
        Me.LabelT32.Name = "LabelT32"
        Me.LabelT32.Size = New System.Drawing.Size(100, 20)
        Me.LabelT32.TabIndex = 1100
        Me.LabelT32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT32, "09.02")
        '
        'LabelT47
        '
        Me.LabelT47.BackColor = System.Drawing.Color.White
        Me.LabelT47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT47.Livello = 2
        Me.LabelT47.Location = New System.Drawing.Point(356, 38)
        Me.LabelT47.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT47.myB = 0
        Me.LabelT47.myComplemento2 = False
        Me.LabelT47.myDimValue = 1
        Me.LabelT47.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT47.myFloatingPoint = False
        Me.LabelT47.myFormat = "0"
        Me.LabelT47.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT47.myOffset = 0
        Me.LabelT47.myP = 0
        Me.LabelT47.myValue = ""
        Me.LabelT47.Name = "LabelT47"
        Me.LabelT47.Size = New System.Drawing.Size(100, 20)
        Me.LabelT47.TabIndex = 1098
        Me.LabelT47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT47, "09.01")
        '
        'LabelT43
        '
        Me.LabelT43.BackColor = System.Drawing.Color.White
        Me.LabelT43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT43.ForeColor = System.Drawing.Color.Blue
        Me.LabelT43.Livello = 2
        Me.LabelT43.Location = New System.Drawing.Point(388, 454)
        Me.LabelT43.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT43.myB = 0
        Me.LabelT43.myComplemento2 = False
        Me.LabelT43.myDimValue = 2
        Me.LabelT43.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT43.myFloatingPoint = False
        Me.LabelT43.myFormat = "0"
        Me.LabelT43.myItemsCP = New String(-1) {}
        Me.LabelT43.myOffset = 0
        Me.LabelT43.myP = 0
        Me.LabelT43.myValue = ""
        Me.LabelT43.Name = "LabelT43"
        Me.LabelT43.Size = New System.Drawing.Size(46, 20)
        Me.LabelT43.TabIndex = 1313
        Me.LabelT43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT43, "11.17")
        '
        'LabelT44
        '
        Me.LabelT44.BackColor = System.Drawing.Color.White
        Me.LabelT44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT44.Livello = 2
        Me.LabelT44.Location = New System.Drawing.Point(336, 454)
        Me.LabelT44.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT44.myB = 0
        Me.LabelT44.myComplemento2 = False
        Me.LabelT44.myDimValue = 1
        Me.LabelT44.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT44.myFloatingPoint = False
        Me.LabelT44.myFormat = "0"
        Me.LabelT44.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT44.myOffset = 0
        Me.LabelT44.myP = 0
        Me.LabelT44.myValue = ""
        Me.LabelT44.Name = "LabelT44"
        Me.LabelT44.Size = New System.Drawing.Size(46, 20)
        Me.LabelT44.TabIndex = 1312
        Me.LabelT44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT44, "10.17")
        '
        'LabelT41
        '
        Me.LabelT41.BackColor = System.Drawing.Color.White
        Me.LabelT41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT41.ForeColor = System.Drawing.Color.Blue
        Me.LabelT41.Livello = 2
        Me.LabelT41.Location = New System.Drawing.Point(388, 428)
        Me.LabelT41.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT41.myB = 0
        Me.LabelT41.myComplemento2 = False
        Me.LabelT41.myDimValue = 2
        Me.LabelT41.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT41.myFloatingPoint = False
        Me.LabelT41.myFormat = "0"
        Me.LabelT41.myItemsCP = New String(-1) {}
        Me.LabelT41.myOffset = 0
        Me.LabelT41.myP = 0
        Me.LabelT41.myValue = ""
        Me.LabelT41.Name = "LabelT41"
        Me.LabelT41.Size = New System.Drawing.Size(46, 20)
        Me.LabelT41.TabIndex = 1310
        Me.LabelT41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT41, "11.16")
        '
        'LabelT42
        '
        Me.LabelT42.BackColor = System.Drawing.Color.White
        Me.LabelT42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT42.Livello = 2
        Me.LabelT42.Location = New System.Drawing.Point(336, 428)
        Me.LabelT42.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT42.myB = 0
        Me.LabelT42.myComplemento2 = False
        Me.LabelT42.myDimValue = 1
        Me.LabelT42.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT42.myFloatingPoint = False
        Me.LabelT42.myFormat = "0"
        Me.LabelT42.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT42.myOffset = 0
        Me.LabelT42.myP = 0
        Me.LabelT42.myValue = ""
        Me.LabelT42.Name = "LabelT42"
        Me.LabelT42.Size = New System.Drawing.Size(46, 20)
        Me.LabelT42.TabIndex = 1309
        Me.LabelT42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT42, "10.16")
        '
        'LabelT39
        '
        Me.LabelT39.BackColor = System.Drawing.Color.White
        Me.LabelT39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT39.ForeColor = System.Drawing.Color.Blue
        Me.LabelT39.Livello = 2
        Me.LabelT39.Location = New System.Drawing.Point(388, 402)
        Me.LabelT39.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT39.myB = 0
        Me.LabelT39.myComplemento2 = False
        Me.LabelT39.myDimValue = 2
        Me.LabelT39.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT39.myFloatingPoint = False
        Me.LabelT39.myFormat = "0"
        Me.LabelT39.myItemsCP = New String(-1) {}
        Me.LabelT39.myOffset = 0
        Me.LabelT39.myP = 0
        Me.LabelT39.myValue = ""
        Me.LabelT39.Name = "LabelT39"
        Me.LabelT39.Size = New System.Drawing.Size(46, 20)
        Me.LabelT39.TabIndex = 1307
        Me.LabelT39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT39, "11.15")
        '
        'LabelT40
        '
        Me.LabelT40.BackColor = System.Drawing.Color.White
        Me.LabelT40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT40.Livello = 2
        Me.LabelT40.Location = New System.Drawing.Point(336, 402)
        Me.LabelT40.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT40.myB = 0
        Me.LabelT40.myComplemento2 = False
        Me.LabelT40.myDimValue = 1
        Me.LabelT40.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT40.myFloatingPoint = False
        Me.LabelT40.myFormat = "0"
        Me.LabelT40.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT40.myOffset = 0
        Me.LabelT40.myP = 0
        Me.LabelT40.myValue = ""
        Me.LabelT40.Name = "LabelT40"
        Me.LabelT40.Size = New System.Drawing.Size(46, 20)
        Me.LabelT40.TabIndex = 1306
        Me.LabelT40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT40, "10.15")
        '
        'LabelT37
        '
        Me.LabelT37.BackColor = System.Drawing.Color.White
        Me.LabelT37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT37.ForeColor = System.Drawing.Color.Blue
        Me.LabelT37.Livello = 2
        Me.LabelT37.Location = New System.Drawing.Point(388, 376)
        Me.LabelT37.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT37.myB = 0
        Me.LabelT37.myComplemento2 = False
        Me.LabelT37.myDimValue = 2
        Me.LabelT37.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT37.myFloatingPoint = False
        Me.LabelT37.myFormat = "0"
        Me.LabelT37.myItemsCP = New String(-1) {}
        Me.LabelT37.myOffset = 0
        Me.LabelT37.myP = 0
        Me.LabelT37.myValue = ""
        Me.LabelT37.Name = "LabelT37"
    End Sub

End Class
