Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart29()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmVaporeL1))
        Label800.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label800, "27.13")
        Label801.AutoEllipsis = True
        Label801.BackColor = System.Drawing.Color.Lavender
        Label801.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label801.ForeColor = System.Drawing.Color.Black
        Label801.Location = New System.Drawing.Point(10, 72)
        Label801.Name = "Label801"
        Label801.Size = New System.Drawing.Size(91, 43)
        Label801.TabIndex = 1065
        Label801.Tag = ""
        Label801.Text = "OC2"
        Label801.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label801, "27.09")
        Label802.AutoEllipsis = True
        Label802.BackColor = System.Drawing.Color.Lavender
        Label802.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label802.ForeColor = System.Drawing.Color.Black
        Label802.Location = New System.Drawing.Point(10, 213)
        Label802.Name = "Label802"
        Label802.Size = New System.Drawing.Size(91, 43)
        Label802.TabIndex = 1071
        Label802.Tag = ""
        Label802.Text = "V1B"
        Label802.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label802, "27.12")
        Label803.AutoEllipsis = True
        Label803.BackColor = System.Drawing.Color.Lavender
        Label803.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label803.ForeColor = System.Drawing.Color.Black
        Label803.Location = New System.Drawing.Point(10, 119)
        Label803.Name = "Label803"
        Label803.Size = New System.Drawing.Size(91, 43)
        Label803.TabIndex = 1067
        Label803.Tag = ""
        Label803.Text = "OT1"
        Label803.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label803, "27.10")
        Label804.AutoEllipsis = True
        Label804.BackColor = System.Drawing.Color.Lavender
        Label804.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label804.ForeColor = System.Drawing.Color.Black
        Label804.Location = New System.Drawing.Point(10, 166)
        Label804.Name = "Label804"
        Label804.Size = New System.Drawing.Size(91, 43)
        Label804.TabIndex = 1069
        Label804.Tag = ""
        Label804.Text = "V1A"
        Label804.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label804, "27.11")
        GroupBox25.Controls.Add(Me.Label1023)
        GroupBox25.Controls.Add(Me.Label1022)
        GroupBox25.Controls.Add(Me.Label1021)
        GroupBox25.Controls.Add(Me.Label1020)
        GroupBox25.Controls.Add(Me.LabelT553)
        GroupBox25.Controls.Add(Me.LabelT353)
        GroupBox25.Controls.Add(Me.LabelT352)
        GroupBox25.Controls.Add(Me.LabelT350)
        GroupBox25.Controls.Add(Me.LabelT351)
        GroupBox25.Controls.Add(Me.LabelT552)
        GroupBox25.Controls.Add(Me.LabelT354)
        GroupBox25.Controls.Add(Me.LabelT355)
        GroupBox25.Controls.Add(Me.LabelT356)
        GroupBox25.Controls.Add(Me.NumericUpDown19)
        GroupBox25.Controls.Add(Me.LabelT549)
        GroupBox25.Controls.Add(Me.NumericUpDown18)
        GroupBox25.Controls.Add(Me.DomainUpDown5)
        GroupBox25.Controls.Add(Me.DomainUpDown4)
        GroupBox25.Controls.Add(Me.DomainUpDown3)
        GroupBox25.Controls.Add(Me.LabelT548)
        GroupBox25.Controls.Add(Me.DomainUpDown2)
        GroupBox25.Controls.Add(Me.DomainUpDown1)
        GroupBox25.Controls.Add(Me.CheckBox19)
        GroupBox25.Controls.Add(Me.CheckBox20)
        GroupBox25.Controls.Add(Me.CheckBox21)
        GroupBox25.Controls.Add(Me.CheckBox22)
        GroupBox25.Controls.Add(Me.CheckBox23)
        GroupBox25.Controls.Add(Me.CheckBox24)
        GroupBox25.Controls.Add(Me.CheckBox51)
        GroupBox25.Controls.Add(Me.LabelT242)
        GroupBox25.Controls.Add(Me.LabelT243)
        GroupBox25.Controls.Add(Me.LabelT244)
        GroupBox25.Controls.Add(Me.LabelT245)
        GroupBox25.Controls.Add(Me.LabelT246)
        GroupBox25.Controls.Add(Me.LabelT247)
        GroupBox25.Controls.Add(Me.LabelT248)
        GroupBox25.Controls.Add(Me.Label805)
        GroupBox25.Controls.Add(Me.Label806)
        GroupBox25.Controls.Add(Me.Label807)
        GroupBox25.Controls.Add(Me.Label808)
        GroupBox25.Controls.Add(Me.Label809)
        GroupBox25.Controls.Add(Me.Label810)
        GroupBox25.Controls.Add(Me.Label811)
        GroupBox25.Location = New System.Drawing.Point(10, 15)
        GroupBox25.Name = "GroupBox25"
        GroupBox25.Size = New System.Drawing.Size(274, 356)
        GroupBox25.TabIndex = 1083
        GroupBox25.TabStop = False
        GroupBox25.Tag = "31"
        GroupBox25.Text = "BASE"
        Label1023.AutoEllipsis = True
        Label1023.BackColor = System.Drawing.Color.Lavender
        Label1023.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1023.ForeColor = System.Drawing.Color.Black
        Label1023.Location = New System.Drawing.Point(10, 427)
        Label1023.Name = "Label1023"
        Label1023.Size = New System.Drawing.Size(136, 13)
        Label1023.TabIndex = 1159
        Label1023.Tag = ""
        Label1023.Text = "High pressure test"
        Label1023.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label1023, "10.38")
        Label1022.AutoEllipsis = True
        Label1022.BackColor = System.Drawing.Color.Lavender
        Label1022.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1022.ForeColor = System.Drawing.Color.Black
        Label1022.Location = New System.Drawing.Point(10, 405)
        Label1022.Name = "Label1022"
        Label1022.Size = New System.Drawing.Size(136, 13)
        Label1022.TabIndex = 1158
        Label1022.Tag = ""
        Label1022.Text = "Override active"
        Label1022.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label1022, "10.37")
        Label1021.AutoEllipsis = True
        Label1021.BackColor = System.Drawing.Color.Lavender
        Label1021.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1021.ForeColor = System.Drawing.Color.Black
        Label1021.Location = New System.Drawing.Point(10, 382)
        Label1021.Name = "Label1021"
        Label1021.Size = New System.Drawing.Size(136, 13)
        Label1021.TabIndex = 1157
        Label1021.Tag = ""
        Label1021.Text = "Override enabling"
        Label1021.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label1021, "10.36")
        Label1020.AutoEllipsis = True
        Label1020.BackColor = System.Drawing.Color.Lavender
        Label1020.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1020.ForeColor = System.Drawing.Color.Black
        Label1020.Location = New System.Drawing.Point(10, 360)
        Label1020.Name = "Label1020"
        Label1020.Size = New System.Drawing.Size(136, 13)
        Label1020.TabIndex = 1156
        Label1020.Tag = ""
        Label1020.Text = "Override time"
        Label1020.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label1020, "10.35")
        LabelT553.BackColor = System.Drawing.Color.White
        LabelT553.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelT553.ForeColor = System.Drawing.Color.Blue
        LabelT553.Livello = 2
        LabelT553.Location = New System.Drawing.Point(150, 423)
        LabelT553.myB = 0
        LabelT553.myComplemento2 = False
        LabelT553.myDimValue = 1
        LabelT553.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        LabelT553.myFloatingPoint = False
        LabelT553.myFormat = "0"
        LabelT553.myItemsCP = New String() {"0=OFF", "255=ON"}
        LabelT553.myOffset = 0
        LabelT553.myP = 0
        LabelT553.myValue = ""
        LabelT553.Name = "LabelT553"
        LabelT553.Size = New System.Drawing.Size(43, 21)
        LabelT553.TabIndex = 1155
        LabelT553.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT553, "10.38")
        LabelT353.BackColor = System.Drawing.Color.White
        LabelT353.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelT353.Livello = 2
        LabelT353.Location = New System.Drawing.Point(103, 224)
        LabelT353.myB = 0
        LabelT353.myComplemento2 = False
        LabelT353.myDimValue = 2
        LabelT353.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        LabelT353.myFloatingPoint = False
        LabelT353.myFormat = "0.0"
        LabelT353.myItemsCP = New String(-1) {}
        LabelT353.myOffset = 0
        LabelT353.myP = 0
        LabelT353.myValue = ""
        LabelT353.Name = "LabelT353"
        LabelT353.Size = New System.Drawing.Size(43, 21)
        LabelT353.TabIndex = 1139
        LabelT353.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT353, "27.05")
        LabelT352.BackColor = System.Drawing.Color.White
        LabelT352.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelT352.Livello = 2
        LabelT352.Location = New System.Drawing.Point(103, 177)
        LabelT352.myB = 0
        LabelT352.myComplemento2 = False
        LabelT352.myDimValue = 2
        LabelT352.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        LabelT352.myFloatingPoint = False
        LabelT352.myFormat = "0.0"
        LabelT352.myItemsCP = New String(-1) {}
        LabelT352.myOffset = 0
        LabelT352.myP = 0
        LabelT352.myValue = ""
        LabelT352.Name = "LabelT352"
        LabelT352.Size = New System.Drawing.Size(43, 21)
        LabelT352.TabIndex = 1138
        LabelT352.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT352, "27.04")
        LabelT350.BackColor = System.Drawing.Color.White
        LabelT350.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelT350.Livello = 2
        LabelT350.Location = New System.Drawing.Point(103, 318)
        LabelT350.myB = 0
        LabelT350.myComplemento2 = False
        LabelT350.myDimValue = 1
        LabelT350.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        LabelT350.myFloatingPoint = False
        LabelT350.myFormat = "0"
        LabelT350.myItemsCP = New String() {"0=OFF", "255=ON"}
        LabelT350.myOffset = 0
        LabelT350.myP = 0
        LabelT350.myValue = ""
        LabelT350.Name = "LabelT350"
        LabelT350.Size = New System.Drawing.Size(43, 21)
        LabelT350.TabIndex = 1125
        LabelT350.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT350, "27.07")
        LabelT351.BackColor = System.Drawing.Color.White
        LabelT351.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelT351.Livello = 2
        LabelT351.Location = New System.Drawing.Point(103, 271)
        LabelT351.myB = 0
        LabelT351.myComplemento2 = False
        LabelT351.myDimValue = 1
        LabelT351.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        LabelT351.myFloatingPoint = False
        LabelT351.myFormat = "0"
        LabelT351.myItemsCP = New String() {"0=OFF", "255=ON"}
        LabelT351.myOffset = 0
        LabelT351.myP = 0
        LabelT351.myValue = ""
        LabelT351.Name = "LabelT351"
        LabelT351.Size = New System.Drawing.Size(43, 21)
        LabelT351.TabIndex = 1124
        LabelT351.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT351, "27.06")
        LabelT552.BackColor = System.Drawing.Color.White
        LabelT552.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelT552.ForeColor = System.Drawing.Color.Blue
        LabelT552.Livello = 2
        LabelT552.Location = New System.Drawing.Point(150, 401)
        LabelT552.myB = 0
        LabelT552.myComplemento2 = False
        LabelT552.myDimValue = 1
        LabelT552.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        LabelT552.myFloatingPoint = False
        LabelT552.myFormat = "0"
        LabelT552.myItemsCP = New String() {"0=OFF", "255=ON"}
        LabelT552.myOffset = 0
        LabelT552.myP = 0
        LabelT552.myValue = ""
        LabelT552.Name = "LabelT552"
        LabelT552.Size = New System.Drawing.Size(43, 21)
        LabelT552.TabIndex = 1154
        LabelT552.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT552, "10.37")
        LabelT354.BackColor = System.Drawing.Color.White
        LabelT354.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelT354.Livello = 2
        LabelT354.Location = New System.Drawing.Point(103, 130)
        LabelT354.myB = 0
        LabelT354.myComplemento2 = False
        LabelT354.myDimValue = 1
        LabelT354.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        LabelT354.myFloatingPoint = False
        LabelT354.myFormat = "0"
        LabelT354.myItemsCP = New String() {"0=OFF", "255=ON"}
        LabelT354.myOffset = 0
        LabelT354.myP = 0
        LabelT354.myValue = ""
        LabelT354.Name = "LabelT354"
        LabelT354.Size = New System.Drawing.Size(43, 21)
        LabelT354.TabIndex = 1121
        LabelT354.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT354, "27.03")
        LabelT355.BackColor = System.Drawing.Color.White
        LabelT355.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelT355.Livello = 2
        LabelT355.Location = New System.Drawing.Point(103, 83)
        LabelT355.myB = 0
        LabelT355.myComplemento2 = False
        LabelT355.myDimValue = 1
        LabelT355.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        LabelT355.myFloatingPoint = False
        LabelT355.myFormat = "0"
        LabelT355.myItemsCP = New String() {"0=OFF", "255=ON"}
        LabelT355.myOffset = 0
        LabelT355.myP = 0
        LabelT355.myValue = ""
        LabelT355.Name = "LabelT355"
        LabelT355.Size = New System.Drawing.Size(43, 21)
        LabelT355.TabIndex = 1120
        LabelT355.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT355, "27.02")
        LabelT356.BackColor = System.Drawing.Color.White
        LabelT356.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelT356.Livello = 2
        LabelT356.Location = New System.Drawing.Point(103, 36)
        LabelT356.myB = 0
        LabelT356.myComplemento2 = False
        LabelT356.myDimValue = 1
        LabelT356.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        LabelT356.myFloatingPoint = False
        LabelT356.myFormat = "0"
        LabelT356.myItemsCP = New String() {"0=OFF", "255=ON"}
        LabelT356.myOffset = 0
        LabelT356.myP = 0
        LabelT356.myValue = ""
        LabelT356.Name = "LabelT356"
        LabelT356.Size = New System.Drawing.Size(43, 21)
        LabelT356.TabIndex = 1119
        LabelT356.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT356, "27.01")
        NumericUpDown19.ForeColor = System.Drawing.Color.Blue
        NumericUpDown19.Location = New System.Drawing.Point(214, 224)
        NumericUpDown19.Name = "NumericUpDown19"
        NumericUpDown19.Size = New System.Drawing.Size(54, 21)
        NumericUpDown19.TabIndex = 1118
        NumericUpDown19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDown19, "10.05")
        LabelT549.BackColor = System.Drawing.Color.White
        LabelT549.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelT549.ForeColor = System.Drawing.Color.Blue
        LabelT549.Livello = 2
        LabelT549.Location = New System.Drawing.Point(150, 378)
        LabelT549.myB = 0
        LabelT549.myComplemento2 = False
        LabelT549.myDimValue = 1
        LabelT549.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        LabelT549.myFloatingPoint = False
        LabelT549.myFormat = "0"
        LabelT549.myItemsCP = New String() {"0=OFF", "255=ON"}
        LabelT549.myOffset = 0
        LabelT549.myP = 0
        LabelT549.myValue = ""
        LabelT549.Name = "LabelT549"
        LabelT549.Size = New System.Drawing.Size(43, 21)
        LabelT549.TabIndex = 1153
        LabelT549.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT549, "10.36")
        NumericUpDown18.ForeColor = System.Drawing.Color.Blue
        NumericUpDown18.Location = New System.Drawing.Point(214, 177)
        NumericUpDown18.Name = "NumericUpDown18"
        NumericUpDown18.Size = New System.Drawing.Size(54, 21)
        NumericUpDown18.TabIndex = 1117
        NumericUpDown18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDown18, "10.04")
        DomainUpDown5.BackColor = System.Drawing.Color.White
        DomainUpDown5.ForeColor = System.Drawing.Color.Blue
        DomainUpDown5.Items.Add("ON")
        DomainUpDown5.Items.Add("OFF")
        DomainUpDown5.Location = New System.Drawing.Point(214, 318)
        DomainUpDown5.Name = "DomainUpDown5"
        DomainUpDown5.ReadOnly = True
        DomainUpDown5.Size = New System.Drawing.Size(54, 21)
        DomainUpDown5.TabIndex = 1116
        DomainUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.DomainUpDown5, "10.07")
        DomainUpDown4.BackColor = System.Drawing.Color.White
        DomainUpDown4.ForeColor = System.Drawing.Color.Blue
        DomainUpDown4.Items.Add("ON")
        DomainUpDown4.Items.Add("OFF")
        DomainUpDown4.Location = New System.Drawing.Point(214, 271)
        DomainUpDown4.Name = "DomainUpDown4"
        DomainUpDown4.ReadOnly = True
        DomainUpDown4.Size = New System.Drawing.Size(54, 21)
        DomainUpDown4.TabIndex = 1115
        DomainUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.DomainUpDown4, "10.06")
        DomainUpDown3.BackColor = System.Drawing.Color.White
        DomainUpDown3.ForeColor = System.Drawing.Color.Blue
        DomainUpDown3.Items.Add("ON")
        DomainUpDown3.Items.Add("OFF")
        DomainUpDown3.Location = New System.Drawing.Point(214, 130)
        DomainUpDown3.Name = "DomainUpDown3"
        DomainUpDown3.ReadOnly = True
        DomainUpDown3.Size = New System.Drawing.Size(54, 21)
        DomainUpDown3.TabIndex = 1114
        DomainUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.DomainUpDown3, "10.03")
        LabelT548.BackColor = System.Drawing.Color.White
        LabelT548.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelT548.ForeColor = System.Drawing.Color.Blue
        LabelT548.Livello = 2
        LabelT548.Location = New System.Drawing.Point(150, 356)
        LabelT548.myB = 0
        LabelT548.myComplemento2 = False
        LabelT548.myDimValue = 2
        LabelT548.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        LabelT548.myFloatingPoint = False
        LabelT548.myFormat = "0"
        LabelT548.myItemsCP = New String(-1) {}
        LabelT548.myOffset = 0
        LabelT548.myP = 0
        LabelT548.myValue = ""
        LabelT548.Name = "LabelT548"
        LabelT548.Size = New System.Drawing.Size(52, 21)
        LabelT548.TabIndex = 1152
        LabelT548.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT548, "10.35")
        DomainUpDown2.BackColor = System.Drawing.Color.White
        DomainUpDown2.ForeColor = System.Drawing.Color.Blue
        DomainUpDown2.Items.Add("ON")
        DomainUpDown2.Items.Add("OFF")
        DomainUpDown2.Location = New System.Drawing.Point(214, 83)
        DomainUpDown2.Name = "DomainUpDown2"
        DomainUpDown2.ReadOnly = True
        DomainUpDown2.Size = New System.Drawing.Size(54, 21)
        DomainUpDown2.TabIndex = 1113
        DomainUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.DomainUpDown2, "10.02")
        DomainUpDown1.BackColor = System.Drawing.Color.White
        DomainUpDown1.ForeColor = System.Drawing.Color.Blue
        DomainUpDown1.Items.Add("ON")
        DomainUpDown1.Items.Add("OFF")
        DomainUpDown1.Location = New System.Drawing.Point(214, 36)
        DomainUpDown1.Name = "DomainUpDown1"
        DomainUpDown1.ReadOnly = True
        DomainUpDown1.Size = New System.Drawing.Size(54, 21)
        DomainUpDown1.TabIndex = 1112
        DomainUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.DomainUpDown1, "10.01")
        CheckBox19.AccessibleName = "7"
        CheckBox19.AutoSize = True
        CheckBox19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBox19.ForeColor = System.Drawing.Color.Blue
        CheckBox19.Location = New System.Drawing.Point(198, 321)
        CheckBox19.Name = "CheckBox19"
        CheckBox19.RightToLeft = System.Windows.Forms.RightToLeft.No
        CheckBox19.Size = New System.Drawing.Size(15, 14)
        CheckBox19.TabIndex = 1104
        Me.ToolTipPar.SetToolTip(Me.CheckBox19, "10.07")
        CheckBox19.UseVisualStyleBackColor = True
        CheckBox20.AccessibleName = "6"
        CheckBox20.AutoSize = True
        CheckBox20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBox20.ForeColor = System.Drawing.Color.Blue
        CheckBox20.Location = New System.Drawing.Point(198, 274)
        CheckBox20.Name = "CheckBox20"
        CheckBox20.RightToLeft = System.Windows.Forms.RightToLeft.No
        CheckBox20.Size = New System.Drawing.Size(15, 14)
        CheckBox20.TabIndex = 1103
        Me.ToolTipPar.SetToolTip(Me.CheckBox20, "10.06")
        CheckBox20.UseVisualStyleBackColor = True
        CheckBox21.AccessibleName = "5"
        CheckBox21.AutoSize = True
        CheckBox21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBox21.ForeColor = System.Drawing.Color.Blue
        CheckBox21.Location = New System.Drawing.Point(198, 227)
        CheckBox21.Name = "CheckBox21"
        CheckBox21.RightToLeft = System.Windows.Forms.RightToLeft.No
        CheckBox21.Size = New System.Drawing.Size(15, 14)
        CheckBox21.TabIndex = 1102
        Me.ToolTipPar.SetToolTip(Me.CheckBox21, "10.05")
        CheckBox21.UseVisualStyleBackColor = True
        CheckBox22.AccessibleName = "4"
        CheckBox22.AutoSize = True
        CheckBox22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBox22.ForeColor = System.Drawing.Color.Blue
        CheckBox22.Location = New System.Drawing.Point(198, 180)
        CheckBox22.Name = "CheckBox22"
        CheckBox22.RightToLeft = System.Windows.Forms.RightToLeft.No
        CheckBox22.Size = New System.Drawing.Size(15, 14)
        CheckBox22.TabIndex = 1101
        Me.ToolTipPar.SetToolTip(Me.CheckBox22, "10.04")
        CheckBox22.UseVisualStyleBackColor = True
        CheckBox23.AccessibleName = "3"
        CheckBox23.AutoSize = True
        CheckBox23.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBox23.ForeColor = System.Drawing.Color.Blue
        CheckBox23.Location = New System.Drawing.Point(198, 133)
        CheckBox23.Name = "CheckBox23"
        CheckBox23.RightToLeft = System.Windows.Forms.RightToLeft.No
        CheckBox23.Size = New System.Drawing.Size(15, 14)
        CheckBox23.TabIndex = 1100
        Me.ToolTipPar.SetToolTip(Me.CheckBox23, "10.03")
        CheckBox23.UseVisualStyleBackColor = True
        CheckBox24.AccessibleName = "2"
        CheckBox24.AutoSize = True
        CheckBox24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBox24.ForeColor = System.Drawing.Color.Blue
        CheckBox24.Location = New System.Drawing.Point(198, 86)
        CheckBox24.Name = "CheckBox24"
        CheckBox24.RightToLeft = System.Windows.Forms.RightToLeft.No
        CheckBox24.Size = New System.Drawing.Size(15, 14)
        CheckBox24.TabIndex = 1099
        Me.ToolTipPar.SetToolTip(Me.CheckBox24, "10.02")
        CheckBox24.UseVisualStyleBackColor = True
        CheckBox51.AccessibleName = "1"
        CheckBox51.AutoSize = True
        CheckBox51.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBox51.ForeColor = System.Drawing.Color.Blue
        CheckBox51.Location = New System.Drawing.Point(198, 39)
        CheckBox51.Name = "CheckBox51"
        CheckBox51.RightToLeft = System.Windows.Forms.RightToLeft.No
        CheckBox51.Size = New System.Drawing.Size(15, 14)
        CheckBox51.TabIndex = 1098
        Me.ToolTipPar.SetToolTip(Me.CheckBox51, "10.01")
        CheckBox51.UseVisualStyleBackColor = True
        LabelT242.BackColor = System.Drawing.Color.White
        LabelT242.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelT242.ForeColor = System.Drawing.Color.Blue
        LabelT242.Livello = 2
        LabelT242.Location = New System.Drawing.Point(150, 318)
        LabelT242.myB = 0
        LabelT242.myComplemento2 = False
        LabelT242.myDimValue = 1
        LabelT242.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        LabelT242.myFloatingPoint = False
        LabelT242.myFormat = "0"
        LabelT242.myItemsCP = New String() {"0=OFF", "1=ON", "2=AUTO"}
        LabelT242.myOffset = 0
        LabelT242.myP = 0
        LabelT242.myValue = ""
        LabelT242.Name = "LabelT242"
        LabelT242.Size = New System.Drawing.Size(43, 21)
        LabelT242.TabIndex = 1111
        LabelT242.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT242, "10.07")
        LabelT243.BackColor = System.Drawing.Color.White
        LabelT243.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelT243.ForeColor = System.Drawing.Color.Blue
        LabelT243.Livello = 2
        LabelT243.Location = New System.Drawing.Point(150, 271)
        LabelT243.myB = 0
        LabelT243.myComplemento2 = False
        LabelT243.myDimValue = 1
        LabelT243.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        LabelT243.myFloatingPoint = False
        LabelT243.myFormat = "0"
        LabelT243.myItemsCP = New String() {"0=OFF", "1=ON", "2=AUTO"}
        LabelT243.myOffset = 0
        LabelT243.myP = 0
        LabelT243.myValue = ""
        LabelT243.Name = "LabelT243"
        LabelT243.Size = New System.Drawing.Size(43, 21)
        LabelT243.TabIndex = 1110
        LabelT243.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT243, "10.06")
        LabelT244.BackColor = System.Drawing.Color.White
        LabelT244.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelT244.ForeColor = System.Drawing.Color.Blue
        LabelT244.Livello = 2
        LabelT244.Location = New System.Drawing.Point(150, 224)
        LabelT244.myB = 0
        LabelT244.myComplemento2 = False
        LabelT244.myDimValue = 1
        LabelT244.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        LabelT244.myFloatingPoint = False
        LabelT244.myFormat = "0"
        LabelT244.myItemsCP = New String() {"127=AUTO"}
        LabelT244.myOffset = 0
        LabelT244.myP = 0
        LabelT244.myValue = ""
        LabelT244.Name = "LabelT244"
        LabelT244.Size = New System.Drawing.Size(43, 21)
        LabelT244.TabIndex = 1109
        LabelT244.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT244, "10.05")
        LabelT245.BackColor = System.Drawing.Color.White
        LabelT245.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelT245.ForeColor = System.Drawing.Color.Blue
        LabelT245.Livello = 2
        LabelT245.Location = New System.Drawing.Point(150, 177)
        LabelT245.myB = 0
        LabelT245.myComplemento2 = False
        LabelT245.myDimValue = 1
        LabelT245.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        LabelT245.myFloatingPoint = False
        LabelT245.myFormat = "0"
        LabelT245.myItemsCP = New String() {"127=AUTO"}
        LabelT245.myOffset = 0
        LabelT245.myP = 0
        LabelT245.myValue = ""
        LabelT245.Name = "LabelT245"
        LabelT245.Size = New System.Drawing.Size(43, 21)
        LabelT245.TabIndex = 1108
        LabelT245.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT245, "10.04")
        LabelT246.BackColor = System.Drawing.Color.White
        LabelT246.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelT246.ForeColor = System.Drawing.Color.Blue
        LabelT246.Livello = 2
        LabelT246.Location = New System.Drawing.Point(150, 130)
        LabelT246.myB = 0
        LabelT246.myComplemento2 = False
        LabelT246.myDimValue = 1
        LabelT246.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        LabelT246.myFloatingPoint = False
        LabelT246.myFormat = "0"
        LabelT246.myItemsCP = New String() {"0=OFF", "1=ON", "2=AUTO"}
        LabelT246.myOffset = 0
        LabelT246.myP = 0
        LabelT246.myValue = ""
        LabelT246.Name = "LabelT246"
        LabelT246.Size = New System.Drawing.Size(43, 21)
        LabelT246.TabIndex = 1107
        LabelT246.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT246, "10.03")
        LabelT247.BackColor = System.Drawing.Color.White
        LabelT247.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelT247.ForeColor = System.Drawing.Color.Blue
        LabelT247.Livello = 2
        LabelT247.Location = New System.Drawing.Point(150, 83)
        LabelT247.myB = 0
        LabelT247.myComplemento2 = False
        LabelT247.myDimValue = 1
        LabelT247.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        LabelT247.myFloatingPoint = False
        LabelT247.myFormat = "0"
        LabelT247.myItemsCP = New String() {"0=OFF", "1=ON", "2=AUTO"}
        LabelT247.myOffset = 0
        LabelT247.myP = 0
        LabelT247.myValue = ""
        LabelT247.Name = "LabelT247"
        LabelT247.Size = New System.Drawing.Size(43, 21)
        LabelT247.TabIndex = 1106
        LabelT247.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT247, "10.02")
        LabelT248.BackColor = System.Drawing.Color.White
        LabelT248.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        LabelT248.ForeColor = System.Drawing.Color.Blue
        LabelT248.Livello = 2
        LabelT248.Location = New System.Drawing.Point(150, 36)
        LabelT248.myB = 0
        LabelT248.myComplemento2 = False
        LabelT248.myDimValue = 1
        LabelT248.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        LabelT248.myFloatingPoint = False
        LabelT248.myFormat = "0"
        LabelT248.myItemsCP = New String() {"0=OFF", "1=ON", "2=AUTO"}
        LabelT248.myOffset = 0
        LabelT248.myP = 0
        LabelT248.myValue = ""
        LabelT248.Name = "LabelT248"
        LabelT248.Size = New System.Drawing.Size(43, 21)
        LabelT248.TabIndex = 1105
        LabelT248.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT248, "10.01")
        Label805.AutoEllipsis = True
        Label805.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label805.ForeColor = System.Drawing.Color.Black
        Label805.Location = New System.Drawing.Point(10, 307)
        Label805.Name = "Label805"
        Label805.Size = New System.Drawing.Size(91, 43)
        Label805.TabIndex = 1091
        Label805.Tag = ""
        Label805.Text = "R2"
        Label805.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label805, "27.07")
        Label806.AutoEllipsis = True
        Label806.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label806.ForeColor = System.Drawing.Color.Black
        Label806.Location = New System.Drawing.Point(10, 25)
        Label806.Name = "Label806"
        Label806.Size = New System.Drawing.Size(91, 43)
        Label806.TabIndex = 916
        Label806.Tag = ""
        Label806.Text = "T1-2"
        Label806.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label806, "27.01")
        Label807.AutoEllipsis = True
        Label807.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label807.ForeColor = System.Drawing.Color.Black
        Label807.Location = New System.Drawing.Point(10, 260)
        Label807.Name = "Label807"
        Label807.Size = New System.Drawing.Size(91, 43)
        Label807.TabIndex = 1073
        Label807.Tag = ""
        Label807.Text = "R1"
        Label807.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label807, "27.06")
        Label808.AutoEllipsis = True
        Label808.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label808.ForeColor = System.Drawing.Color.Black
        Label808.Location = New System.Drawing.Point(10, 72)
        Label808.Name = "Label808"
        Label808.Size = New System.Drawing.Size(91, 43)
        Label808.TabIndex = 1065
        Label808.Tag = ""
        Label808.Text = "T6-7"
        Label808.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label808, "27.02")
        Label809.AutoEllipsis = True
        Label809.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label809.ForeColor = System.Drawing.Color.Black
        Label809.Location = New System.Drawing.Point(10, 213)
        Label809.Name = "Label809"
        Label809.Size = New System.Drawing.Size(91, 43)
        Label809.TabIndex = 1071
        Label809.Tag = ""
        Label809.Text = "OC1"
        Label809.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label809, "27.05")
        Label810.AutoEllipsis = True
        Label810.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label810.ForeColor = System.Drawing.Color.Black
        Label810.Location = New System.Drawing.Point(10, 119)
        Label810.Name = "Label810"
        Label810.Size = New System.Drawing.Size(91, 43)
        Label810.TabIndex = 1067
        Label810.Tag = ""
        Label810.Text = "T6-8"
        Label810.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label810, "27.03")
        Label811.AutoEllipsis = True
        Label811.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label811.ForeColor = System.Drawing.Color.Black
        Label811.Location = New System.Drawing.Point(10, 166)
        Label811.Name = "Label811"
        Label811.Size = New System.Drawing.Size(91, 43)
        Label811.TabIndex = 1069
        Label811.Tag = ""
        Label811.Text = "OT1"
        Label811.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label811, "27.04")
        BFstop.BackColor = System.Drawing.Color.White
        BFstop.BackgroundImage = CType(resources.GetObject("BFstop.BackgroundImage"), System.Drawing.Image)
        BFstop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        BFstop.Enabled = False
        BFstop.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BFstop.Location = New System.Drawing.Point(206, 419)
        BFstop.Name = "BFstop"
        BFstop.Size = New System.Drawing.Size(30, 30)
        BFstop.TabIndex = 1089
        Me.ToolTipPar.SetToolTip(Me.BFstop, "Disattiva forzature")
        BFstop.UseVisualStyleBackColor = False
        BFstart.BackColor = System.Drawing.Color.White
        BFstart.BackgroundImage = CType(resources.GetObject("BFstart.BackgroundImage"), System.Drawing.Image)
        BFstart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        BFstart.Enabled = False
        BFstart.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BFstart.Location = New System.Drawing.Point(244, 419)
        BFstart.Name = "BFstart"
        BFstart.Size = New System.Drawing.Size(30, 30)
        BFstart.TabIndex = 1088
        Me.ToolTipPar.SetToolTip(Me.BFstart, "Attiva forzature")
        BFstart.UseVisualStyleBackColor = False
        TP_Stato_Alm.BackColor = System.Drawing.Color.Lavender
        TP_Stato_Alm.Controls.Add(Me.Label1063)
        TP_Stato_Alm.Controls.Add(Me.Label1049)
        TP_Stato_Alm.Controls.Add(Me.Label1048)
        TP_Stato_Alm.Controls.Add(Me.Label1047)
        TP_Stato_Alm.Controls.Add(Me.Label1046)
        TP_Stato_Alm.Controls.Add(Me.Label1045)
        TP_Stato_Alm.Controls.Add(Me.Label1044)
        TP_Stato_Alm.Controls.Add(Me.Label1043)
        TP_Stato_Alm.Controls.Add(Me.Label1042)
        TP_Stato_Alm.Controls.Add(Me.Label1041)
        TP_Stato_Alm.Controls.Add(Me.Label1040)
        TP_Stato_Alm.Controls.Add(Me.Label1039)
        TP_Stato_Alm.Controls.Add(Me.Label1038)
        TP_Stato_Alm.Controls.Add(Me.Label1024)
        TP_Stato_Alm.Controls.Add(Me.Label899)
        TP_Stato_Alm.Controls.Add(Me.Label1019)
        TP_Stato_Alm.Controls.Add(Me.Label1018)
        TP_Stato_Alm.Controls.Add(Me.Label1013)
        TP_Stato_Alm.Controls.Add(Me.Label1012)
        TP_Stato_Alm.Controls.Add(Me.Label979)
        TP_Stato_Alm.Controls.Add(Me.Label978)
        TP_Stato_Alm.Controls.Add(Me.Label977)
        TP_Stato_Alm.Controls.Add(Me.Label976)
        TP_Stato_Alm.Controls.Add(Me.Label975)
        TP_Stato_Alm.Controls.Add(Me.Label947)
        TP_Stato_Alm.Controls.Add(Me.Label953)
        TP_Stato_Alm.Controls.Add(Me.Label954)
        TP_Stato_Alm.Controls.Add(Me.Label955)
        TP_Stato_Alm.Controls.Add(Me.Label956)
        TP_Stato_Alm.Controls.Add(Me.Label957)
        TP_Stato_Alm.Controls.Add(Me.Label958)
        TP_Stato_Alm.Controls.Add(Me.Label959)
        TP_Stato_Alm.Controls.Add(Me.Label960)
        TP_Stato_Alm.Controls.Add(Me.Label900)
        TP_Stato_Alm.Controls.Add(Me.Label886)
        TP_Stato_Alm.Controls.Add(Me.Label887)
        TP_Stato_Alm.Controls.Add(Me.Label826)
        TP_Stato_Alm.Controls.Add(Me.Label827)
        TP_Stato_Alm.Controls.Add(Me.Label819)
        TP_Stato_Alm.Controls.Add(Me.Label818)
        TP_Stato_Alm.Controls.Add(Me.Label487)
        TP_Stato_Alm.Controls.Add(Me.Label755)
        TP_Stato_Alm.Controls.Add(Me.Label654)
        TP_Stato_Alm.Controls.Add(Me.Label651)
        TP_Stato_Alm.Controls.Add(Me.Label650)
        TP_Stato_Alm.Controls.Add(Me.Label34)
        TP_Stato_Alm.Controls.Add(Me.Label643)
        TP_Stato_Alm.Controls.Add(Me.Label642)
        TP_Stato_Alm.Controls.Add(Me.Label641)
        TP_Stato_Alm.Controls.Add(Me.Label443)
        TP_Stato_Alm.Controls.Add(Me.Label496)
        TP_Stato_Alm.Controls.Add(Me.Label498)
        TP_Stato_Alm.Controls.Add(Me.Label509)
        TP_Stato_Alm.Controls.Add(Me.Label511)
        TP_Stato_Alm.Controls.Add(Me.Label550)
        TP_Stato_Alm.Controls.Add(Me.Label551)
        TP_Stato_Alm.Controls.Add(Me.Label555)
        TP_Stato_Alm.Controls.Add(Me.Label435)
        TP_Stato_Alm.Controls.Add(Me.Label415)
        TP_Stato_Alm.Controls.Add(Me.Label417)
        TP_Stato_Alm.Controls.Add(Me.Label419)
        TP_Stato_Alm.Controls.Add(Me.Label421)
        TP_Stato_Alm.Controls.Add(Me.Label423)
        TP_Stato_Alm.Controls.Add(Me.Label425)
        TP_Stato_Alm.Controls.Add(Me.Label427)
        TP_Stato_Alm.Controls.Add(Me.Label429)
        TP_Stato_Alm.Controls.Add(Me.Label431)
        TP_Stato_Alm.Controls.Add(Me.Label433)
        TP_Stato_Alm.Controls.Add(Me.Label74)
        TP_Stato_Alm.Controls.Add(Me.Label75)
        TP_Stato_Alm.Controls.Add(Me.Label78)
        TP_Stato_Alm.Controls.Add(Me.Label79)
        TP_Stato_Alm.Controls.Add(Me.Label347)
        TP_Stato_Alm.Controls.Add(Me.Label348)
        TP_Stato_Alm.Controls.Add(Me.Label349)
        TP_Stato_Alm.Controls.Add(Me.Label353)
        TP_Stato_Alm.Controls.Add(Me.Label355)
        TP_Stato_Alm.Controls.Add(Me.Label356)
        TP_Stato_Alm.Controls.Add(Me.Label397)
        TP_Stato_Alm.Controls.Add(Me.Label399)
        TP_Stato_Alm.Controls.Add(Me.Label401)
        TP_Stato_Alm.Controls.Add(Me.Label403)
        TP_Stato_Alm.Controls.Add(Me.Label405)
        TP_Stato_Alm.Controls.Add(Me.Label407)
        TP_Stato_Alm.Controls.Add(Me.Label409)
        TP_Stato_Alm.Controls.Add(Me.Label411)
        TP_Stato_Alm.Controls.Add(Me.Label413)
        TP_Stato_Alm.Controls.Add(Me.LabelT610)
        TP_Stato_Alm.Controls.Add(Me.LabelT609)
        TP_Stato_Alm.Controls.Add(Me.LabelT584)
        TP_Stato_Alm.Controls.Add(Me.LabelT585)
        TP_Stato_Alm.Controls.Add(Me.LabelT582)
        TP_Stato_Alm.Controls.Add(Me.LabelT583)
        TP_Stato_Alm.Controls.Add(Me.LabelT580)
        TP_Stato_Alm.Controls.Add(Me.LabelT581)
        TP_Stato_Alm.Controls.Add(Me.LabelT578)
        TP_Stato_Alm.Controls.Add(Me.LabelT579)
        TP_Stato_Alm.Controls.Add(Me.LabelT576)
        TP_Stato_Alm.Controls.Add(Me.LabelT577)
        TP_Stato_Alm.Controls.Add(Me.LabelT574)
        TP_Stato_Alm.Controls.Add(Me.LabelT575)
        TP_Stato_Alm.Controls.Add(Me.LabelT572)
        TP_Stato_Alm.Controls.Add(Me.LabelT573)
        TP_Stato_Alm.Controls.Add(Me.LabelT570)
        TP_Stato_Alm.Controls.Add(Me.LabelT571)
        TP_Stato_Alm.Controls.Add(Me.LabelT568)
    End Sub

End Class
