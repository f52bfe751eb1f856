Partial Class FrmDegasatori
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        '
        'LabelT68
        '
        Me.LabelT68.myValue = ""
        Me.LabelT68.Name = "LabelT68"
        Me.LabelT68.Size = New System.Drawing.Size(43, 20)
        Me.LabelT68.TabIndex = 1153
        Me.LabelT68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT68, "14.02")
        '
        'LabelT67
        '
        Me.LabelT67.BackColor = System.Drawing.Color.White
        Me.LabelT67.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT67.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT67.ForeColor = System.Drawing.Color.Blue
        Me.LabelT67.Livello = 2
        Me.LabelT67.Location = New System.Drawing.Point(293, 128)
        Me.LabelT67.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT67.myB = 0
        Me.LabelT67.myComplemento2 = False
        Me.LabelT67.myDimValue = 1
        Me.LabelT67.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT67.myFloatingPoint = False
        Me.LabelT67.myFormat = "0"
        Me.LabelT67.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT67.myOffset = 0
        Me.LabelT67.myP = 0
        Me.LabelT67.myValue = ""
        Me.LabelT67.Name = "LabelT67"
        Me.LabelT67.Size = New System.Drawing.Size(43, 20)
        Me.LabelT67.TabIndex = 1152
        Me.LabelT67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT67, "14.01")
        '
        'LabelT66
        '
        Me.LabelT66.BackColor = System.Drawing.Color.White
        Me.LabelT66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT66.ForeColor = System.Drawing.Color.Blue
        Me.LabelT66.Livello = 2
        Me.LabelT66.Location = New System.Drawing.Point(342, 98)
        Me.LabelT66.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT66.myB = 0
        Me.LabelT66.myComplemento2 = False
        Me.LabelT66.myDimValue = 1
        Me.LabelT66.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT66.myFloatingPoint = False
        Me.LabelT66.myFormat = "0"
        Me.LabelT66.myItemsCP = New String() {"127=AUTO"}
        Me.LabelT66.myOffset = 0
        Me.LabelT66.myP = 0
        Me.LabelT66.myValue = ""
        Me.LabelT66.Name = "LabelT66"
        Me.LabelT66.Size = New System.Drawing.Size(43, 20)
        Me.LabelT66.TabIndex = 1151
        Me.LabelT66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT66, "02.11")
        '
        'LabelT65
        '
        Me.LabelT65.BackColor = System.Drawing.Color.White
        Me.LabelT65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT65.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT65.ForeColor = System.Drawing.Color.Blue
        Me.LabelT65.Livello = 2
        Me.LabelT65.Location = New System.Drawing.Point(342, 68)
        Me.LabelT65.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT65.myB = 0
        Me.LabelT65.myComplemento2 = False
        Me.LabelT65.myDimValue = 1
        Me.LabelT65.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT65.myFloatingPoint = False
        Me.LabelT65.myFormat = "0"
        Me.LabelT65.myItemsCP = New String() {"127=AUTO"}
        Me.LabelT65.myOffset = 0
        Me.LabelT65.myP = 0
        Me.LabelT65.myValue = ""
        Me.LabelT65.Name = "LabelT65"
        Me.LabelT65.Size = New System.Drawing.Size(43, 20)
        Me.LabelT65.TabIndex = 1128
        Me.LabelT65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT65, "02.10")
        '
        'LabelT64
        '
        Me.LabelT64.BackColor = System.Drawing.Color.White
        Me.LabelT64.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT64.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT64.ForeColor = System.Drawing.Color.Blue
        Me.LabelT64.Livello = 2
        Me.LabelT64.Location = New System.Drawing.Point(342, 38)
        Me.LabelT64.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT64.myB = 0
        Me.LabelT64.myComplemento2 = False
        Me.LabelT64.myDimValue = 1
        Me.LabelT64.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT64.myFloatingPoint = False
        Me.LabelT64.myFormat = "0"
        Me.LabelT64.myItemsCP = New String() {"127=AUTO"}
        Me.LabelT64.myOffset = 0
        Me.LabelT64.myP = 0
        Me.LabelT64.myValue = ""
        Me.LabelT64.Name = "LabelT64"
        Me.LabelT64.Size = New System.Drawing.Size(43, 20)
        Me.LabelT64.TabIndex = 1127
        Me.LabelT64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT64, "02.09")
        '
        'LabelT63
        '
        Me.LabelT63.BackColor = System.Drawing.Color.White
        Me.LabelT63.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT63.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT63.ForeColor = System.Drawing.Color.Blue
        Me.LabelT63.Livello = 2
        Me.LabelT63.Location = New System.Drawing.Point(342, 278)
        Me.LabelT63.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT63.myB = 0
        Me.LabelT63.myComplemento2 = False
        Me.LabelT63.myDimValue = 1
        Me.LabelT63.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT63.myFloatingPoint = False
        Me.LabelT63.myFormat = "0"
        Me.LabelT63.myItemsCP = New String() {"0=OFF", "1=ON", "2=AUTO"}
        Me.LabelT63.myOffset = 0
        Me.LabelT63.myP = 0
        Me.LabelT63.myValue = ""
        Me.LabelT63.Name = "LabelT63"
        Me.LabelT63.Size = New System.Drawing.Size(43, 20)
        Me.LabelT63.TabIndex = 1126
        Me.LabelT63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT63, "02.08")
        '
        'LabelT62
        '
        Me.LabelT62.BackColor = System.Drawing.Color.White
        Me.LabelT62.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT62.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT62.ForeColor = System.Drawing.Color.Blue
        Me.LabelT62.Livello = 2
        Me.LabelT62.Location = New System.Drawing.Point(342, 248)
        Me.LabelT62.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT62.myB = 0
        Me.LabelT62.myComplemento2 = False
        Me.LabelT62.myDimValue = 1
        Me.LabelT62.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT62.myFloatingPoint = False
        Me.LabelT62.myFormat = "0"
        Me.LabelT62.myItemsCP = New String() {"0=OFF", "1=ON", "2=AUTO"}
        Me.LabelT62.myOffset = 0
        Me.LabelT62.myP = 0
        Me.LabelT62.myValue = ""
        Me.LabelT62.Name = "LabelT62"
        Me.LabelT62.Size = New System.Drawing.Size(43, 20)
        Me.LabelT62.TabIndex = 1125
        Me.LabelT62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT62, "02.07")
        '
        'LabelT61
        '
        Me.LabelT61.BackColor = System.Drawing.Color.White
        Me.LabelT61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT61.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT61.ForeColor = System.Drawing.Color.Blue
        Me.LabelT61.Livello = 2
        Me.LabelT61.Location = New System.Drawing.Point(342, 218)
        Me.LabelT61.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT61.myB = 0
        Me.LabelT61.myComplemento2 = False
        Me.LabelT61.myDimValue = 1
        Me.LabelT61.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT61.myFloatingPoint = False
        Me.LabelT61.myFormat = "0"
        Me.LabelT61.myItemsCP = New String() {"0=OFF", "1=ON", "2=AUTO"}
        Me.LabelT61.myOffset = 0
        Me.LabelT61.myP = 0
        Me.LabelT61.myValue = ""
        Me.LabelT61.Name = "LabelT61"
        Me.LabelT61.Size = New System.Drawing.Size(43, 20)
        Me.LabelT61.TabIndex = 1124
        Me.LabelT61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT61, "02.06")
        '
        'LabelT60
        '
        Me.LabelT60.BackColor = System.Drawing.Color.White
        Me.LabelT60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT60.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT60.ForeColor = System.Drawing.Color.Blue
        Me.LabelT60.Livello = 2
        Me.LabelT60.Location = New System.Drawing.Point(342, 188)
        Me.LabelT60.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT60.myB = 0
        Me.LabelT60.myComplemento2 = False
        Me.LabelT60.myDimValue = 1
        Me.LabelT60.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT60.myFloatingPoint = False
        Me.LabelT60.myFormat = "0"
        Me.LabelT60.myItemsCP = New String() {"0=OFF", "1=ON", "2=AUTO"}
        Me.LabelT60.myOffset = 0
        Me.LabelT60.myP = 0
        Me.LabelT60.myValue = ""
        Me.LabelT60.Name = "LabelT60"
        Me.LabelT60.Size = New System.Drawing.Size(43, 20)
        Me.LabelT60.TabIndex = 1123
        Me.LabelT60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT60, "02.05")
        '
        'LabelT59
        '
        Me.LabelT59.BackColor = System.Drawing.Color.White
        Me.LabelT59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT59.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT59.ForeColor = System.Drawing.Color.Blue
        Me.LabelT59.Livello = 2
        Me.LabelT59.Location = New System.Drawing.Point(342, 158)
        Me.LabelT59.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT59.myB = 0
        Me.LabelT59.myComplemento2 = False
        Me.LabelT59.myDimValue = 1
        Me.LabelT59.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT59.myFloatingPoint = False
        Me.LabelT59.myFormat = "0"
        Me.LabelT59.myItemsCP = New String() {"0=OFF", "1=ON", "2=AUTO"}
        Me.LabelT59.myOffset = 0
        Me.LabelT59.myP = 0
        Me.LabelT59.myValue = ""
        Me.LabelT59.Name = "LabelT59"
        Me.LabelT59.Size = New System.Drawing.Size(43, 20)
        Me.LabelT59.TabIndex = 1122
        Me.LabelT59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT59, "02.04")
        '
        'LabelT58
        '
        Me.LabelT58.BackColor = System.Drawing.Color.White
        Me.LabelT58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT58.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelT58.ForeColor = System.Drawing.Color.Blue
        Me.LabelT58.Livello = 2
        Me.LabelT58.Location = New System.Drawing.Point(342, 128)
        Me.LabelT58.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT58.myB = 0
        Me.LabelT58.myComplemento2 = False
        Me.LabelT58.myDimValue = 1
        Me.LabelT58.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT58.myFloatingPoint = False
        Me.LabelT58.myFormat = "0"
        Me.LabelT58.myItemsCP = New String() {"0=OFF", "1=ON", "2=AUTO"}
        Me.LabelT58.myOffset = 0
        Me.LabelT58.myP = 0
        Me.LabelT58.myValue = ""
        Me.LabelT58.Name = "LabelT58"
        Me.LabelT58.Size = New System.Drawing.Size(43, 20)
        Me.LabelT58.TabIndex = 1121
        Me.LabelT58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT58, "02.03")
        '
        'NumericUpDownT2
        '
        Me.NumericUpDownT2.AccessibleDescription = ""
        Me.NumericUpDownT2.AccessibleName = ""
        Me.NumericUpDownT2.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT2, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT2.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT2.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT2.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT2.Livello = 2
        Me.NumericUpDownT2.Location = New System.Drawing.Point(424, 345)
        Me.NumericUpDownT2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT2.myB = 0
        Me.NumericUpDownT2.myDimValue = 1
        Me.NumericUpDownT2.myEnabled = True
        Me.NumericUpDownT2.myOffset = 0
        Me.NumericUpDownT2.myP = 0
        Me.NumericUpDownT2.Name = "NumericUpDownT2"
        Me.NumericUpDownT2.Size = New System.Drawing.Size(54, 20)
        Me.NumericUpDownT2.TabIndex = 926
        Me.NumericUpDownT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT2, "02.02")
        Me.NumericUpDownT2.Visible = False
        '
        'NumericUpDownT24
        '
        Me.NumericUpDownT24.AccessibleDescription = ""
        Me.NumericUpDownT24.AccessibleName = ""
        Me.NumericUpDownT24.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT24, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT24.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT24.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT24.ItemsCP = New String() {"0=OFF", "255=Temperatura serbatoio condense"}
        Me.NumericUpDownT24.Livello = 1
        Me.NumericUpDownT24.Location = New System.Drawing.Point(66, 350)
        Me.NumericUpDownT24.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT24.myB = 0
        Me.NumericUpDownT24.myDimValue = 1
        Me.NumericUpDownT24.myEnabled = True
        Me.NumericUpDownT24.myOffset = 0
        Me.NumericUpDownT24.myP = 0
        Me.NumericUpDownT24.Name = "NumericUpDownT24"
        Me.NumericUpDownT24.Size = New System.Drawing.Size(250, 20)
        Me.NumericUpDownT24.TabIndex = 1100
        Me.NumericUpDownT24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT24, "03.05")
        Me.NumericUpDownT24.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'NumericUpDownT23
        '
        Me.NumericUpDownT23.AccessibleDescription = ""
        Me.NumericUpDownT23.AccessibleName = ""
        Me.NumericUpDownT23.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT23, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT23.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT23.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT23.ItemsCP = New String() {"0=OFF", "255=Allarme pompa carico degasatore"}
        Me.NumericUpDownT23.Livello = 1
        Me.NumericUpDownT23.Location = New System.Drawing.Point(66, 324)
        Me.NumericUpDownT23.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT23.myB = 0
        Me.NumericUpDownT23.myDimValue = 1
        Me.NumericUpDownT23.myEnabled = True
        Me.NumericUpDownT23.myOffset = 0
        Me.NumericUpDownT23.myP = 0
        Me.NumericUpDownT23.Name = "NumericUpDownT23"
        Me.NumericUpDownT23.Size = New System.Drawing.Size(250, 20)
        Me.NumericUpDownT23.TabIndex = 1098
        Me.NumericUpDownT23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT23, "03.04")
        Me.NumericUpDownT23.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'NumericUpDownT22
        '
        Me.NumericUpDownT22.AccessibleDescription = ""
        Me.NumericUpDownT22.AccessibleName = ""
        Me.NumericUpDownT22.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT22, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT22.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT22.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT22.ItemsCP = New String() {"0=OFF", "255=Minimo livello vaso condense"}
        Me.NumericUpDownT22.Livello = 1
        Me.NumericUpDownT22.Location = New System.Drawing.Point(66, 298)
        Me.NumericUpDownT22.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT22.myB = 0
        Me.NumericUpDownT22.myDimValue = 1
        Me.NumericUpDownT22.myEnabled = True
        Me.NumericUpDownT22.myOffset = 0
        Me.NumericUpDownT22.myP = 0
        Me.NumericUpDownT22.Name = "NumericUpDownT22"
        Me.NumericUpDownT22.Size = New System.Drawing.Size(250, 20)
        Me.NumericUpDownT22.TabIndex = 1096
        Me.NumericUpDownT22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT22, "03.03")
        Me.NumericUpDownT22.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'NumericUpDownT21
        '
        Me.NumericUpDownT21.AccessibleDescription = ""
        Me.NumericUpDownT21.AccessibleName = ""
        Me.NumericUpDownT21.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT21, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT21.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT21.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT21.ItemsCP = New String() {"0=OFF", "255=Abilitazione esterna degasatore"}
        Me.NumericUpDownT21.Livello = 1
        Me.NumericUpDownT21.Location = New System.Drawing.Point(66, 272)
        Me.NumericUpDownT21.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT21.myB = 0
        Me.NumericUpDownT21.myDimValue = 1
        Me.NumericUpDownT21.myEnabled = True
        Me.NumericUpDownT21.myOffset = 0
        Me.NumericUpDownT21.myP = 0
        Me.NumericUpDownT21.Name = "NumericUpDownT21"
        Me.NumericUpDownT21.Size = New System.Drawing.Size(250, 20)
        Me.NumericUpDownT21.TabIndex = 1094
        Me.NumericUpDownT21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT21, "03.02")
        Me.NumericUpDownT21.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'NumericUpDownT14
        '
        Me.NumericUpDownT14.AccessibleDescription = ""
        Me.NumericUpDownT14.AccessibleName = ""
        Me.NumericUpDownT14.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT14, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT14.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT14.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT14.ItemsCP = New String() {"0=OFF", "255=Livello vaso raccolta condense"}
        Me.NumericUpDownT14.Livello = 1
        Me.NumericUpDownT14.Location = New System.Drawing.Point(66, 90)
        Me.NumericUpDownT14.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT14.myB = 0
        Me.NumericUpDownT14.myDimValue = 1
        Me.NumericUpDownT14.myEnabled = True
        Me.NumericUpDownT14.myOffset = 0
        Me.NumericUpDownT14.myP = 0
        Me.NumericUpDownT14.Name = "NumericUpDownT14"
        Me.NumericUpDownT14.Size = New System.Drawing.Size(250, 20)
        Me.NumericUpDownT14.TabIndex = 1080
        Me.NumericUpDownT14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT14, "03.01")
        Me.NumericUpDownT14.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'NumericUpDownT234
        '
        Me.NumericUpDownT234.AccessibleDescription = ""
        Me.NumericUpDownT234.AccessibleName = ""
        Me.NumericUpDownT234.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT234.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT234, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT234.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT234.ItemsCP = New String() {"0=NO", "1=EVEN", "2=ODD", "3=MARK", "4=SPACE"}
        Me.NumericUpDownT234.Livello = 2
        Me.NumericUpDownT234.Location = New System.Drawing.Point(116, 142)
        Me.NumericUpDownT234.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDownT234.myB = 0
        Me.NumericUpDownT234.myDimValue = 1
        Me.NumericUpDownT234.myEnabled = True
        Me.NumericUpDownT234.myOffset = 0
        Me.NumericUpDownT234.myP = 0
        Me.NumericUpDownT234.Name = "NumericUpDownT234"
        Me.NumericUpDownT234.Size = New System.Drawing.Size(80, 20)
        Me.NumericUpDownT234.TabIndex = 1091
        Me.NumericUpDownT234.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT234, "04.05")
        '
        'NumericUpDownT233
        '
        Me.NumericUpDownT233.AccessibleDescription = ""
        Me.NumericUpDownT233.AccessibleName = ""
        Me.NumericUpDownT233.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT233.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT233, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT233.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT233.ItemsCP = New String() {"1=2400", "2=4800", "3=9600", "4=19200", "5=38400", "6=57600", "7=115200"}
        Me.NumericUpDownT233.Livello = 2
        Me.NumericUpDownT233.Location = New System.Drawing.Point(116, 90)
        Me.NumericUpDownT233.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NumericUpDownT233.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT233.myB = 0
        Me.NumericUpDownT233.myDimValue = 1
        Me.NumericUpDownT233.myEnabled = True
        Me.NumericUpDownT233.myOffset = 0
        Me.NumericUpDownT233.myP = 0
        Me.NumericUpDownT233.Name = "NumericUpDownT233"
        Me.NumericUpDownT233.Size = New System.Drawing.Size(80, 20)
        Me.NumericUpDownT233.TabIndex = 1090
        Me.NumericUpDownT233.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT233, "04.03")
        Me.NumericUpDownT233.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'NumericUpDownT192
        '
        Me.NumericUpDownT192.AccessibleDescription = ""
        Me.NumericUpDownT192.AccessibleName = ""
        Me.NumericUpDownT192.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT192.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT192, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT192.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT192.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT192.ItemsCP = New String() {"0=1", "255=2"}
        Me.NumericUpDownT192.Livello = 2
        Me.NumericUpDownT192.Location = New System.Drawing.Point(116, 168)
        Me.NumericUpDownT192.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT192.myB = 0
        Me.NumericUpDownT192.myDimValue = 1
        Me.NumericUpDownT192.myEnabled = True
        Me.NumericUpDownT192.myOffset = 0
        Me.NumericUpDownT192.myP = 0
        Me.NumericUpDownT192.Name = "NumericUpDownT192"
        Me.NumericUpDownT192.Size = New System.Drawing.Size(80, 20)
        Me.NumericUpDownT192.TabIndex = 1089
        Me.NumericUpDownT192.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT192, "04.06")
        Me.NumericUpDownT192.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownT191
        '
        Me.NumericUpDownT191.AccessibleDescription = ""
        Me.NumericUpDownT191.AccessibleName = ""
        Me.NumericUpDownT191.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT191.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT191, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT191.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT191.ItemsCP = Nothing
        Me.NumericUpDownT191.Livello = 2
        Me.NumericUpDownT191.Location = New System.Drawing.Point(116, 64)
        Me.NumericUpDownT191.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDownT191.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT191.myB = 0
        Me.NumericUpDownT191.myDimValue = 1
        Me.NumericUpDownT191.myEnabled = True
        Me.NumericUpDownT191.myOffset = 0
        Me.NumericUpDownT191.myP = 0
        Me.NumericUpDownT191.Name = "NumericUpDownT191"
        Me.NumericUpDownT191.Size = New System.Drawing.Size(80, 20)
        Me.NumericUpDownT191.TabIndex = 1088
        Me.NumericUpDownT191.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT191, "04.02")
        Me.NumericUpDownT191.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownT190
        '
        Me.NumericUpDownT190.AccessibleDescription = ""
        Me.NumericUpDownT190.AccessibleName = ""
        Me.NumericUpDownT190.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT190.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT190, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT190.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT190.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT190.ItemsCP = New String() {"0=8", "255=7"}
        Me.NumericUpDownT190.Livello = 2
        Me.NumericUpDownT190.Location = New System.Drawing.Point(116, 116)
        Me.NumericUpDownT190.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT190.myB = 0
        Me.NumericUpDownT190.myDimValue = 1
        Me.NumericUpDownT190.myEnabled = True
        Me.NumericUpDownT190.myOffset = 0
        Me.NumericUpDownT190.myP = 0
        Me.NumericUpDownT190.Name = "NumericUpDownT190"
        Me.NumericUpDownT190.Size = New System.Drawing.Size(80, 20)
        Me.NumericUpDownT190.TabIndex = 1087
        Me.NumericUpDownT190.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT190, "04.04")
        Me.NumericUpDownT190.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'NumericUpDownT145
        '
        Me.NumericUpDownT145.AccessibleDescription = ""
        Me.NumericUpDownT145.AccessibleName = ""
        Me.NumericUpDownT145.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT145.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT145, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT145.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT145.ItemsCP = New String() {"0=OFF", "1=ModB-S", "2=etB-S"}
        Me.NumericUpDownT145.Livello = 1
        Me.NumericUpDownT145.Location = New System.Drawing.Point(116, 38)
        Me.NumericUpDownT145.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT145.myB = 0
        Me.NumericUpDownT145.myDimValue = 1
        Me.NumericUpDownT145.myEnabled = True
        Me.NumericUpDownT145.myOffset = 0
        Me.NumericUpDownT145.myP = 0
        Me.NumericUpDownT145.Name = "NumericUpDownT145"
        Me.NumericUpDownT145.Size = New System.Drawing.Size(80, 20)
        Me.NumericUpDownT145.TabIndex = 1086
        Me.NumericUpDownT145.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT145, "04.01")
        '
        'NumericUpDownT39
        '
        Me.NumericUpDownT39.AccessibleDescription = ""
        Me.NumericUpDownT39.AccessibleName = ""
        Me.NumericUpDownT39.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT39, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT39.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT39.ItemsCP = Nothing
        Me.NumericUpDownT39.Livello = 2
        Me.NumericUpDownT39.Location = New System.Drawing.Point(336, 168)
        Me.NumericUpDownT39.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDownT39.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDownT39.myB = 0
        Me.NumericUpDownT39.myDimValue = 2
        Me.NumericUpDownT39.myEnabled = True
        Me.NumericUpDownT39.myOffset = 0
        Me.NumericUpDownT39.myP = 0
        Me.NumericUpDownT39.Name = "NumericUpDownT39"
        Me.NumericUpDownT39.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownT39.TabIndex = 519
        Me.NumericUpDownT39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT39, "05.06")
        '
        'NumericUpDownT38
        '
        Me.NumericUpDownT38.AccessibleDescription = ""
        Me.NumericUpDownT38.AccessibleName = ""
        Me.NumericUpDownT38.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT38, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT38.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT38.ItemsCP = Nothing
        Me.NumericUpDownT38.Livello = 2
        Me.NumericUpDownT38.Location = New System.Drawing.Point(336, 142)
        Me.NumericUpDownT38.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDownT38.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDownT38.myB = 0
        Me.NumericUpDownT38.myDimValue = 2
        Me.NumericUpDownT38.myEnabled = True
        Me.NumericUpDownT38.myOffset = 0
        Me.NumericUpDownT38.myP = 0
        Me.NumericUpDownT38.Name = "NumericUpDownT38"
        Me.NumericUpDownT38.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownT38.TabIndex = 517
        Me.NumericUpDownT38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT38, "05.05")
        '
        'NumericUpDownT37
        '
        Me.NumericUpDownT37.AccessibleDescription = ""
        Me.NumericUpDownT37.AccessibleName = ""
        Me.NumericUpDownT37.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT37.DecimalPlaces = 1
        Me.NumericUpDownT37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT37, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT37.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT37.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT37.ItemsCP = Nothing
        Me.NumericUpDownT37.Livello = 2
        Me.NumericUpDownT37.Location = New System.Drawing.Point(336, 116)
        Me.NumericUpDownT37.Maximum = New Decimal(New Integer() {50, 0, 0, 65536})
        Me.NumericUpDownT37.Minimum = New Decimal(New Integer() {50, 0, 0, -2147418112})
        Me.NumericUpDownT37.myB = 0
        Me.NumericUpDownT37.myDimValue = 1
        Me.NumericUpDownT37.myEnabled = True
        Me.NumericUpDownT37.myOffset = 0
        Me.NumericUpDownT37.myP = 0
        Me.NumericUpDownT37.Name = "NumericUpDownT37"
        Me.NumericUpDownT37.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownT37.TabIndex = 515
        Me.NumericUpDownT37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT37, "05.04")
        '
        'NumericUpDownT36
        '
        Me.NumericUpDownT36.AccessibleDescription = ""
        Me.NumericUpDownT36.AccessibleName = ""
        Me.NumericUpDownT36.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT36.DecimalPlaces = 1
        Me.NumericUpDownT36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT36, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT36.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT36.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT36.ItemsCP = Nothing
        Me.NumericUpDownT36.Livello = 2
        Me.NumericUpDownT36.Location = New System.Drawing.Point(336, 90)
        Me.NumericUpDownT36.Maximum = New Decimal(New Integer() {50, 0, 0, 65536})
        Me.NumericUpDownT36.Minimum = New Decimal(New Integer() {50, 0, 0, -2147418112})
        Me.NumericUpDownT36.myB = 0
        Me.NumericUpDownT36.myDimValue = 1
        Me.NumericUpDownT36.myEnabled = True
        Me.NumericUpDownT36.myOffset = 0
        Me.NumericUpDownT36.myP = 0
        Me.NumericUpDownT36.Name = "NumericUpDownT36"
        Me.NumericUpDownT36.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownT36.TabIndex = 513
        Me.NumericUpDownT36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT36, "05.03")
        '
        'NumericUpDownT35
        '
        Me.NumericUpDownT35.AccessibleDescription = ""
        Me.NumericUpDownT35.AccessibleName = ""
        Me.NumericUpDownT35.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT35.DecimalPlaces = 1
        Me.NumericUpDownT35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT35, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT35.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT35.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT35.ItemsCP = Nothing
        Me.NumericUpDownT35.Livello = 2
        Me.NumericUpDownT35.Location = New System.Drawing.Point(336, 64)
        Me.NumericUpDownT35.Maximum = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.NumericUpDownT35.Minimum = New Decimal(New Integer() {99, 0, 0, -2147418112})
        Me.NumericUpDownT35.myB = 0
        Me.NumericUpDownT35.myDimValue = 1
        Me.NumericUpDownT35.myEnabled = True
        Me.NumericUpDownT35.myOffset = 0
        Me.NumericUpDownT35.myP = 0
        Me.NumericUpDownT35.Name = "NumericUpDownT35"
        Me.NumericUpDownT35.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownT35.TabIndex = 511
        Me.NumericUpDownT35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT35, "05.02")
        '
        'NumericUpDownT251
        '
        Me.NumericUpDownT251.AccessibleDescription = ""
        Me.NumericUpDownT251.AccessibleName = ""
        Me.NumericUpDownT251.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT251.DecimalPlaces = 1
        Me.NumericUpDownT251.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT251, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT251.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT251.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT251.ItemsCP = Nothing
        Me.NumericUpDownT251.Livello = 2
        Me.NumericUpDownT251.Location = New System.Drawing.Point(336, 38)
        Me.NumericUpDownT251.Maximum = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.NumericUpDownT251.Minimum = New Decimal(New Integer() {99, 0, 0, -2147418112})
        Me.NumericUpDownT251.myB = 0
        Me.NumericUpDownT251.myDimValue = 1
        Me.NumericUpDownT251.myEnabled = True
        Me.NumericUpDownT251.myOffset = 0
        Me.NumericUpDownT251.myP = 0
        Me.NumericUpDownT251.Name = "NumericUpDownT251"
        Me.NumericUpDownT251.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownT251.TabIndex = 509
        Me.NumericUpDownT251.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT251, "05.01")
        '
        'LabelT92
        '
        Me.LabelT92.BackColor = System.Drawing.Color.White
        Me.LabelT92.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT92.Livello = 2
        Me.LabelT92.Location = New System.Drawing.Point(356, 454)
        Me.LabelT92.Margin = New System.Windows.Forms.Padding(3)
        Me.LabelT92.myB = 0
        Me.LabelT92.myComplemento2 = False
        Me.LabelT92.myDimValue = 1
        Me.LabelT92.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT92.myFloatingPoint = False
        Me.LabelT92.myFormat = "0"
        Me.LabelT92.myItemsCP = New String() {"0=OFF", "255=ON"}
        Me.LabelT92.myOffset = 0
        Me.LabelT92.myP = 0
        Me.LabelT92.myValue = ""
        Me.LabelT92.Name = "LabelT92"
        Me.LabelT92.Size = New System.Drawing.Size(56, 20)
        Me.LabelT92.TabIndex = 973
        Me.LabelT92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT92, "06.17")
        '
        'NumericUpDownT55
        '
        Me.NumericUpDownT55.AccessibleDescription = ""
        Me.NumericUpDownT55.AccessibleName = ""
        Me.NumericUpDownT55.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT55, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT55.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT55.ItemsCP = New String() {"127=AUTO"}
        Me.NumericUpDownT55.Livello = 2
        Me.NumericUpDownT55.Location = New System.Drawing.Point(356, 428)
        Me.NumericUpDownT55.myB = 0
        Me.NumericUpDownT55.myDimValue = 1
        Me.NumericUpDownT55.myEnabled = True
        Me.NumericUpDownT55.myOffset = 0
        Me.NumericUpDownT55.myP = 0
        Me.NumericUpDownT55.Name = "NumericUpDownT55"
        Me.NumericUpDownT55.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownT55.TabIndex = 970
        Me.NumericUpDownT55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT55, "06.16")
        '
        'NumericUpDownT54
        '
        Me.NumericUpDownT54.AccessibleDescription = ""
        Me.NumericUpDownT54.AccessibleName = ""
        Me.NumericUpDownT54.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT54, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT54.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT54.ItemsCP = New String() {"127=AUTO"}
        Me.NumericUpDownT54.Livello = 2
        Me.NumericUpDownT54.Location = New System.Drawing.Point(356, 402)
        Me.NumericUpDownT54.myB = 0
        Me.NumericUpDownT54.myDimValue = 1
        Me.NumericUpDownT54.myEnabled = True
        Me.NumericUpDownT54.myOffset = 0
        Me.NumericUpDownT54.myP = 0
        Me.NumericUpDownT54.Name = "NumericUpDownT54"
        Me.NumericUpDownT54.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownT54.TabIndex = 968
        Me.NumericUpDownT54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT54, "06.15")
        '
        'NumericUpDownT53
        '
        Me.NumericUpDownT53.AccessibleDescription = ""
        Me.NumericUpDownT53.AccessibleName = ""
        Me.NumericUpDownT53.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT53, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT53.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT53.ItemsCP = New String() {"127=AUTO"}
        Me.NumericUpDownT53.Livello = 2
        Me.NumericUpDownT53.Location = New System.Drawing.Point(356, 376)
        Me.NumericUpDownT53.myB = 0
        Me.NumericUpDownT53.myDimValue = 1
        Me.NumericUpDownT53.myEnabled = True
        Me.NumericUpDownT53.myOffset = 0
        Me.NumericUpDownT53.myP = 0
        Me.NumericUpDownT53.Name = "NumericUpDownT53"
        Me.NumericUpDownT53.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownT53.TabIndex = 966
        Me.NumericUpDownT53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT53, "06.14")
        '
        'NumericUpDownT52
        '
        Me.NumericUpDownT52.AccessibleDescription = ""
        Me.NumericUpDownT52.AccessibleName = ""
        Me.NumericUpDownT52.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT52, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT52.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT52.ItemsCP = New String() {"127=AUTO"}
        Me.NumericUpDownT52.Livello = 2
        Me.NumericUpDownT52.Location = New System.Drawing.Point(356, 350)
        Me.NumericUpDownT52.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDownT52.myB = 0
        Me.NumericUpDownT52.myDimValue = 2
        Me.NumericUpDownT52.myEnabled = True
        Me.NumericUpDownT52.myOffset = 0
        Me.NumericUpDownT52.myP = 0
        Me.NumericUpDownT52.Name = "NumericUpDownT52"
        Me.NumericUpDownT52.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownT52.TabIndex = 964
        Me.NumericUpDownT52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT52, "06.13")
        '
        'NumericUpDownT51
        '
        Me.NumericUpDownT51.AccessibleDescription = ""
        Me.NumericUpDownT51.AccessibleName = ""
        Me.NumericUpDownT51.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CType(Me.NumericUpDownT51, System.Windows.Forms.UpDownBase).ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT51.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT51.ItemsCP = New String() {"127=AUTO"}
        Me.NumericUpDownT51.Livello = 2
        Me.NumericUpDownT51.Location = New System.Drawing.Point(356, 324)
        Me.NumericUpDownT51.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDownT51.myB = 0
        Me.NumericUpDownT51.myDimValue = 2
        Me.NumericUpDownT51.myEnabled = True
        Me.NumericUpDownT51.myOffset = 0
        Me.NumericUpDownT51.myP = 0
        Me.NumericUpDownT51.Name = "NumericUpDownT51"
    End Sub

End Class
