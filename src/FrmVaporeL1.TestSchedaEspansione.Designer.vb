Partial Public Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart45()
        Me.NumericUpDownT406.Location = New System.Drawing.Point(499, 160)
        Me.NumericUpDownT406.Maximum = New Decimal(New Integer() {-1, 0, 0, 196608})
        Me.NumericUpDownT406.myB = 0
        Me.NumericUpDownT406.myDimValue = 4
        Me.NumericUpDownT406.myEnabled = True
        Me.NumericUpDownT406.myOffset = 0
        Me.NumericUpDownT406.myP = 0
        Me.NumericUpDownT406.Name = "NumericUpDownT406"
        Me.NumericUpDownT406.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT406.TabIndex = 1237
        Me.NumericUpDownT406.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownT406.Visible = False
        '
        'NumericUpDownT405
        '
        Me.NumericUpDownT405.AccessibleDescription = ""
        Me.NumericUpDownT405.AccessibleName = ""
        Me.NumericUpDownT405.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT405.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT405.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT405.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT405.ItemsCP = Nothing
        Me.NumericUpDownT405.Livello = 2
        Me.NumericUpDownT405.Location = New System.Drawing.Point(388, 113)
        Me.NumericUpDownT405.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.NumericUpDownT405.myB = 0
        Me.NumericUpDownT405.myDimValue = 4
        Me.NumericUpDownT405.myEnabled = True
        Me.NumericUpDownT405.myOffset = 0
        Me.NumericUpDownT405.myP = 0
        Me.NumericUpDownT405.Name = "NumericUpDownT405"
        Me.NumericUpDownT405.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT405.TabIndex = 1236
        Me.NumericUpDownT405.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT405, "14.28")
        '
        'NumericUpDownT404
        '
        Me.NumericUpDownT404.AccessibleDescription = ""
        Me.NumericUpDownT404.AccessibleName = ""
        Me.NumericUpDownT404.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT404.DecimalPlaces = 2
        Me.NumericUpDownT404.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT404.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT404.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT404.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDownT404.ItemsCP = Nothing
        Me.NumericUpDownT404.Livello = 2
        Me.NumericUpDownT404.Location = New System.Drawing.Point(388, 21)
        Me.NumericUpDownT404.Maximum = New Decimal(New Integer() {-1, 0, 0, 131072})
        Me.NumericUpDownT404.myB = 0
        Me.NumericUpDownT404.myDimValue = 4
        Me.NumericUpDownT404.myEnabled = True
        Me.NumericUpDownT404.myOffset = 0
        Me.NumericUpDownT404.myP = 0
        Me.NumericUpDownT404.Name = "NumericUpDownT404"
        Me.NumericUpDownT404.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT404.TabIndex = 1235
        Me.NumericUpDownT404.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT404, "14.26")
        '
        'NumericUpDownT392
        '
        Me.NumericUpDownT392.AccessibleDescription = ""
        Me.NumericUpDownT392.AccessibleName = "EX 14.25"
        Me.NumericUpDownT392.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT392.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT392.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT392.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT392.ItemsCP = Nothing
        Me.NumericUpDownT392.Livello = 2
        Me.NumericUpDownT392.Location = New System.Drawing.Point(499, 93)
        Me.NumericUpDownT392.Maximum = New Decimal(New Integer() {16777215, 0, 0, 0})
        Me.NumericUpDownT392.myB = 0
        Me.NumericUpDownT392.myDimValue = 3
        Me.NumericUpDownT392.myEnabled = True
        Me.NumericUpDownT392.myOffset = 0
        Me.NumericUpDownT392.myP = 0
        Me.NumericUpDownT392.Name = "NumericUpDownT392"
        Me.NumericUpDownT392.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT392.TabIndex = 1234
        Me.NumericUpDownT392.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownT392.Visible = False
        '
        'NumericUpDownT396
        '
        Me.NumericUpDownT396.AccessibleDescription = ""
        Me.NumericUpDownT396.AccessibleName = ""
        Me.NumericUpDownT396.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT396.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT396.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT396.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT396.ItemsCP = Nothing
        Me.NumericUpDownT396.Livello = 2
        Me.NumericUpDownT396.Location = New System.Drawing.Point(388, 67)
        Me.NumericUpDownT396.Maximum = New Decimal(New Integer() {16777215, 0, 0, 0})
        Me.NumericUpDownT396.myB = 0
        Me.NumericUpDownT396.myDimValue = 3
        Me.NumericUpDownT396.myEnabled = True
        Me.NumericUpDownT396.myOffset = 0
        Me.NumericUpDownT396.myP = 0
        Me.NumericUpDownT396.Name = "NumericUpDownT396"
        Me.NumericUpDownT396.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT396.TabIndex = 1233
        Me.NumericUpDownT396.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT396, "14.24")
        '
        'LabelT509
        '
        Me.LabelT509.BackColor = System.Drawing.Color.White
        Me.LabelT509.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT509.Livello = 2
        Me.LabelT509.Location = New System.Drawing.Point(388, 320)
        Me.LabelT509.myB = 0
        Me.LabelT509.myComplemento2 = False
        Me.LabelT509.myDimValue = 1
        Me.LabelT509.myDivisor = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.LabelT509.myFloatingPoint = False
        Me.LabelT509.myFormat = "0.000"
        Me.LabelT509.myItemsCP = Nothing
        Me.LabelT509.myOffset = 0
        Me.LabelT509.myP = 0
        Me.LabelT509.myValue = ""
        Me.LabelT509.Name = "LabelT509"
        Me.LabelT509.Size = New System.Drawing.Size(100, 21)
        Me.LabelT509.TabIndex = 1232
        Me.LabelT509.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT509, "14.40")
        '
        'LabelT508
        '
        Me.LabelT508.BackColor = System.Drawing.Color.White
        Me.LabelT508.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT508.Livello = 2
        Me.LabelT508.Location = New System.Drawing.Point(388, 412)
        Me.LabelT508.myB = 0
        Me.LabelT508.myComplemento2 = False
        Me.LabelT508.myDimValue = 4
        Me.LabelT508.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT508.myFloatingPoint = False
        Me.LabelT508.myFormat = "0"
        Me.LabelT508.myItemsCP = Nothing
        Me.LabelT508.myOffset = 0
        Me.LabelT508.myP = 0
        Me.LabelT508.myValue = ""
        Me.LabelT508.Name = "LabelT508"
        Me.LabelT508.Size = New System.Drawing.Size(100, 21)
        Me.LabelT508.TabIndex = 1230
        Me.LabelT508.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT508, "14.49")
        '
        'LabelT507
        '
        Me.LabelT507.BackColor = System.Drawing.Color.White
        Me.LabelT507.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT507.Livello = 2
        Me.LabelT507.Location = New System.Drawing.Point(388, 297)
        Me.LabelT507.myB = 0
        Me.LabelT507.myComplemento2 = False
        Me.LabelT507.myDimValue = 2
        Me.LabelT507.myDivisor = New Decimal(New Integer() {100, 0, 0, 0})
        Me.LabelT507.myFloatingPoint = False
        Me.LabelT507.myFormat = "0.00"
        Me.LabelT507.myItemsCP = Nothing
        Me.LabelT507.myOffset = 0
        Me.LabelT507.myP = 0
        Me.LabelT507.myValue = ""
        Me.LabelT507.Name = "LabelT507"
        Me.LabelT507.Size = New System.Drawing.Size(100, 21)
        Me.LabelT507.TabIndex = 1228
        Me.LabelT507.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT507, "14.37")
        '
        'LabelT148
        '
        Me.LabelT148.BackColor = System.Drawing.Color.White
        Me.LabelT148.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT148.Livello = 2
        Me.LabelT148.Location = New System.Drawing.Point(388, 274)
        Me.LabelT148.myB = 0
        Me.LabelT148.myComplemento2 = False
        Me.LabelT148.myDimValue = 4
        Me.LabelT148.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT148.myFloatingPoint = False
        Me.LabelT148.myFormat = "0"
        Me.LabelT148.myItemsCP = Nothing
        Me.LabelT148.myOffset = 0
        Me.LabelT148.myP = 0
        Me.LabelT148.myValue = ""
        Me.LabelT148.Name = "LabelT148"
        Me.LabelT148.Size = New System.Drawing.Size(100, 21)
        Me.LabelT148.TabIndex = 1224
        Me.LabelT148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT148, "14.35")
        '
        'LabelT150
        '
        Me.LabelT150.BackColor = System.Drawing.Color.White
        Me.LabelT150.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT150.Livello = 2
        Me.LabelT150.Location = New System.Drawing.Point(388, 228)
        Me.LabelT150.myB = 0
        Me.LabelT150.myComplemento2 = False
        Me.LabelT150.myDimValue = 4
        Me.LabelT150.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT150.myFloatingPoint = False
        Me.LabelT150.myFormat = "0"
        Me.LabelT150.myItemsCP = Nothing
        Me.LabelT150.myOffset = 0
        Me.LabelT150.myP = 0
        Me.LabelT150.myValue = ""
        Me.LabelT150.Name = "LabelT150"
        Me.LabelT150.Size = New System.Drawing.Size(100, 21)
        Me.LabelT150.TabIndex = 1223
        Me.LabelT150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT150, "14.33")
        '
        'LabelT152
        '
        Me.LabelT152.BackColor = System.Drawing.Color.White
        Me.LabelT152.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT152.Livello = 2
        Me.LabelT152.Location = New System.Drawing.Point(388, 182)
        Me.LabelT152.myB = 0
        Me.LabelT152.myComplemento2 = False
        Me.LabelT152.myDimValue = 4
        Me.LabelT152.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT152.myFloatingPoint = False
        Me.LabelT152.myFormat = "0"
        Me.LabelT152.myItemsCP = Nothing
        Me.LabelT152.myOffset = 0
        Me.LabelT152.myP = 0
        Me.LabelT152.myValue = ""
        Me.LabelT152.Name = "LabelT152"
        Me.LabelT152.Size = New System.Drawing.Size(100, 21)
        Me.LabelT152.TabIndex = 1222
        Me.LabelT152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT152, "14.31")
        '
        'LabelT119
        '
        Me.LabelT119.BackColor = System.Drawing.Color.White
        Me.LabelT119.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT119.Livello = 2
        Me.LabelT119.Location = New System.Drawing.Point(388, 136)
        Me.LabelT119.myB = 0
        Me.LabelT119.myComplemento2 = False
        Me.LabelT119.myDimValue = 4
        Me.LabelT119.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT119.myFloatingPoint = False
        Me.LabelT119.myFormat = "0"
        Me.LabelT119.myItemsCP = Nothing
        Me.LabelT119.myOffset = 0
        Me.LabelT119.myP = 0
        Me.LabelT119.myValue = ""
        Me.LabelT119.Name = "LabelT119"
        Me.LabelT119.Size = New System.Drawing.Size(100, 21)
        Me.LabelT119.TabIndex = 1221
        Me.LabelT119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT119, "14.29")
        '
        'LabelT121
        '
        Me.LabelT121.BackColor = System.Drawing.Color.White
        Me.LabelT121.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT121.Livello = 2
        Me.LabelT121.Location = New System.Drawing.Point(388, 44)
        Me.LabelT121.myB = 0
        Me.LabelT121.myComplemento2 = False
        Me.LabelT121.myDimValue = 4
        Me.LabelT121.myDivisor = New Decimal(New Integer() {100, 0, 0, 0})
        Me.LabelT121.myFloatingPoint = False
        Me.LabelT121.myFormat = "0.00"
        Me.LabelT121.myItemsCP = Nothing
        Me.LabelT121.myOffset = 0
        Me.LabelT121.myP = 0
        Me.LabelT121.myValue = ""
        Me.LabelT121.Name = "LabelT121"
        Me.LabelT121.Size = New System.Drawing.Size(100, 21)
        Me.LabelT121.TabIndex = 1220
        Me.LabelT121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT121, "14.27")
        '
        'LabelT223
        '
        Me.LabelT223.BackColor = System.Drawing.Color.Yellow
        Me.LabelT223.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT223.Enabled = False
        Me.LabelT223.Livello = 2
        Me.LabelT223.Location = New System.Drawing.Point(388, 534)
        Me.LabelT223.myB = 0
        Me.LabelT223.myComplemento2 = False
        Me.LabelT223.myDimValue = 1
        Me.LabelT223.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT223.myFloatingPoint = False
        Me.LabelT223.myFormat = "0"
        Me.LabelT223.myItemsCP = Nothing
        Me.LabelT223.myOffset = 0
        Me.LabelT223.myP = 0
        Me.LabelT223.myValue = ""
        Me.LabelT223.Name = "LabelT223"
        Me.LabelT223.Size = New System.Drawing.Size(100, 21)
        Me.LabelT223.TabIndex = 1226
        Me.LabelT223.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT223, "14.36")
        Me.LabelT223.Visible = False
        '
        'NumericUpDownT434
        '
        Me.NumericUpDownT434.AccessibleDescription = ""
        Me.NumericUpDownT434.AccessibleName = "PREV 14.38"
        Me.NumericUpDownT434.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT434.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT434.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT434.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT434.ItemsCP = Nothing
        Me.NumericUpDownT434.Livello = 2
        Me.NumericUpDownT434.Location = New System.Drawing.Point(499, 344)
        Me.NumericUpDownT434.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.NumericUpDownT434.myB = 0
        Me.NumericUpDownT434.myDimValue = 4
        Me.NumericUpDownT434.myEnabled = True
        Me.NumericUpDownT434.myOffset = 0
        Me.NumericUpDownT434.myP = 0
        Me.NumericUpDownT434.Name = "NumericUpDownT434"
        Me.NumericUpDownT434.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT434.TabIndex = 1263
        Me.NumericUpDownT434.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownT434.Visible = False
        '
        'NumericUpDownT435
        '
        Me.NumericUpDownT435.AccessibleDescription = ""
        Me.NumericUpDownT435.AccessibleName = "PREV 14.48"
        Me.NumericUpDownT435.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT435.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT435.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT435.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT435.ItemsCP = Nothing
        Me.NumericUpDownT435.Livello = 2
        Me.NumericUpDownT435.Location = New System.Drawing.Point(499, 390)
        Me.NumericUpDownT435.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.NumericUpDownT435.myB = 0
        Me.NumericUpDownT435.myDimValue = 4
        Me.NumericUpDownT435.myEnabled = True
        Me.NumericUpDownT435.myOffset = 0
        Me.NumericUpDownT435.myP = 0
        Me.NumericUpDownT435.Name = "NumericUpDownT435"
        Me.NumericUpDownT435.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT435.TabIndex = 1264
        Me.NumericUpDownT435.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownT435.Visible = False
        '
        'TP_LAN
        '
        Me.TP_LAN.BackColor = System.Drawing.Color.Lavender
        Me.TP_LAN.Location = New System.Drawing.Point(4, 22)
        Me.TP_LAN.Name = "TP_LAN"
        Me.TP_LAN.Size = New System.Drawing.Size(1166, 619)
        Me.TP_LAN.TabIndex = 10
        Me.TP_LAN.Text = "LAN - WIFI"
        Me.TP_LAN.UseVisualStyleBackColor = True
        '
        'TP_Test
        '
        Me.TP_Test.BackColor = System.Drawing.Color.Lavender
        Me.TP_Test.Controls.Add(Me.GroupBox12)
        Me.TP_Test.Controls.Add(Me.GroupBox3)
        Me.TP_Test.Controls.Add(Me.Label280)
        Me.TP_Test.Controls.Add(Me.Label_GSM)
        Me.TP_Test.Controls.Add(Me.Label154)
        Me.TP_Test.Controls.Add(Me.CB_Auto)
        Me.TP_Test.Controls.Add(Me.Label161)
        Me.TP_Test.Controls.Add(Me.Label_DO)
        Me.TP_Test.Controls.Add(Me.DTP_T)
        Me.TP_Test.Controls.Add(Me.BF_end)
        Me.TP_Test.Controls.Add(Me.B__L)
        Me.TP_Test.Controls.Add(Me.BF_start)
        Me.TP_Test.Location = New System.Drawing.Point(4, 22)
        Me.TP_Test.Name = "TP_Test"
        Me.TP_Test.Padding = New System.Windows.Forms.Padding(3)
        Me.TP_Test.Size = New System.Drawing.Size(1166, 619)
        Me.TP_Test.TabIndex = 9
        Me.TP_Test.Tag = "477"
        Me.TP_Test.Text = "TEST"
        Me.TP_Test.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label268)
        Me.GroupBox12.Controls.Add(Me.Label247)
        Me.GroupBox12.Controls.Add(Me.Label273)
        Me.GroupBox12.Controls.Add(Me.DUD_11)
        Me.GroupBox12.Controls.Add(Me.Label265)
        Me.GroupBox12.Controls.Add(Me.LabelF_11)
        Me.GroupBox12.Controls.Add(Me.Label257)
        Me.GroupBox12.Controls.Add(Me.Label248)
        Me.GroupBox12.Controls.Add(Me.Label261)
        Me.GroupBox12.Controls.Add(Me.CB_F11)
        Me.GroupBox12.Controls.Add(Me.CB_F13)
        Me.GroupBox12.Controls.Add(Me.Label293)
        Me.GroupBox12.Controls.Add(Me.Label250)
        Me.GroupBox12.Controls.Add(Me.Label292)
        Me.GroupBox12.Controls.Add(Me.DUD_10)
        Me.GroupBox12.Controls.Add(Me.Label291)
        Me.GroupBox12.Controls.Add(Me.CB_F14)
        Me.GroupBox12.Controls.Add(Me.Label290)
        Me.GroupBox12.Controls.Add(Me.Label251)
        Me.GroupBox12.Controls.Add(Me.Label289)
        Me.GroupBox12.Controls.Add(Me.NUD_14)
        Me.GroupBox12.Controls.Add(Me.Label288)
        Me.GroupBox12.Controls.Add(Me.CB_F10)
        Me.GroupBox12.Controls.Add(Me.Label287)
        Me.GroupBox12.Controls.Add(Me.Label246)
        Me.GroupBox12.Controls.Add(Me.Label286)
        Me.GroupBox12.Controls.Add(Me.DUD_9)
        Me.GroupBox12.Controls.Add(Me.Label285)
        Me.GroupBox12.Controls.Add(Me.Label276)
        Me.GroupBox12.Controls.Add(Me.Label283)
        Me.GroupBox12.Controls.Add(Me.LabelF_10)
        Me.GroupBox12.Controls.Add(Me.Label282)
        Me.GroupBox12.Controls.Add(Me.Label275)
        Me.GroupBox12.Controls.Add(Me.Label281)
        Me.GroupBox12.Controls.Add(Me.CB_F9)
        Me.GroupBox12.Controls.Add(Me.NUD_15)
        Me.GroupBox12.Controls.Add(Me.Label271)
        Me.GroupBox12.Controls.Add(Me.LabelF_13)
        Me.GroupBox12.Controls.Add(Me.Label254)
        Me.GroupBox12.Controls.Add(Me.Label279)
        Me.GroupBox12.Controls.Add(Me.Label266)
        Me.GroupBox12.Controls.Add(Me.CB_F15)
        Me.GroupBox12.Controls.Add(Me.DUD_8)
        Me.GroupBox12.Controls.Add(Me.Label277)
        Me.GroupBox12.Controls.Add(Me.Label262)
        Me.GroupBox12.Controls.Add(Me.LabelF_15)
        Me.GroupBox12.Controls.Add(Me.Label255)
        Me.GroupBox12.Controls.Add(Me.Label274)
        Me.GroupBox12.Controls.Add(Me.Label258)
        Me.GroupBox12.Controls.Add(Me.LabelF_14)
        Me.GroupBox12.Controls.Add(Me.CB_F8)
        Me.GroupBox12.Controls.Add(Me.Label270)
        Me.GroupBox12.Controls.Add(Me.Label299)
        Me.GroupBox12.Controls.Add(Me.Label272)
        Me.GroupBox12.Controls.Add(Me.NUD_13)
        Me.GroupBox12.Controls.Add(Me.DUD_12)
        Me.GroupBox12.Controls.Add(Me.Label298)
        Me.GroupBox12.Controls.Add(Me.Label267)
        Me.GroupBox12.Controls.Add(Me.LabelF_9)
        Me.GroupBox12.Controls.Add(Me.LabelF_12)
        Me.GroupBox12.Controls.Add(Me.Label297)
        Me.GroupBox12.Controls.Add(Me.LabelF_7)
        Me.GroupBox12.Controls.Add(Me.DUD_7)
        Me.GroupBox12.Controls.Add(Me.CB_F12)
        Me.GroupBox12.Controls.Add(Me.Label296)
        Me.GroupBox12.Controls.Add(Me.Label264)
        Me.GroupBox12.Controls.Add(Me.CB_F7)
        Me.GroupBox12.Controls.Add(Me.Label256)
        Me.GroupBox12.Controls.Add(Me.Label295)
        Me.GroupBox12.Controls.Add(Me.Label263)
        Me.GroupBox12.Controls.Add(Me.Label259)
        Me.GroupBox12.Controls.Add(Me.Label278)
        Me.GroupBox12.Controls.Add(Me.Label294)
        Me.GroupBox12.Controls.Add(Me.LabelF_8)
        Me.GroupBox12.Controls.Add(Me.Label260)
        Me.GroupBox12.Controls.Add(Me.Label284)
        Me.GroupBox12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.Location = New System.Drawing.Point(507, 20)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(516, 549)
        Me.GroupBox12.TabIndex = 784
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Tag = "506"
        Me.GroupBox12.Text = "SCHEDA ESPANSIONE"
        '
        'Label268
        '
        Me.Label268.AutoEllipsis = True
        Me.Label268.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label268.Location = New System.Drawing.Point(6, 326)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(330, 13)
        Me.Label268.TabIndex = 774
        Me.Label268.Tag = "524"
        Me.Label268.Text = "Mancato collegamento con display "
        '
        'Label247
        '
        Me.Label247.AutoEllipsis = True
        Me.Label247.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label247.Location = New System.Drawing.Point(6, 20)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(330, 13)
        Me.Label247.TabIndex = 747
        Me.Label247.Tag = "507"
        Me.Label247.Text = "Stato ingressi analogici"
        '
        'Label273
        '
        Me.Label273.BackColor = System.Drawing.Color.White
        Me.Label273.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label273.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label273.Location = New System.Drawing.Point(338, 323)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(60, 19)
        Me.Label273.TabIndex = 775
        Me.Label273.Text = " "
        Me.Label273.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DUD_11
        '
        Me.DUD_11.BackColor = System.Drawing.Color.White
        Me.DUD_11.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_11.ForeColor = System.Drawing.Color.Blue
        Me.DUD_11.Items.Add("CLOSED")
        Me.DUD_11.Items.Add("OPEN")
        Me.DUD_11.Location = New System.Drawing.Point(424, 432)
        Me.DUD_11.Name = "DUD_11"
        Me.DUD_11.ReadOnly = True
        Me.DUD_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DUD_11.Size = New System.Drawing.Size(70, 18)
        Me.DUD_11.TabIndex = 732
        Me.DUD_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label265
        '
        Me.Label265.AutoEllipsis = True
        Me.Label265.AutoSize = True
        Me.Label265.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label265.ForeColor = System.Drawing.Color.Blue
        Me.Label265.Location = New System.Drawing.Point(496, 525)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(19, 13)
        Me.Label265.TabIndex = 773
        Me.Label265.Text = "%"
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelF_11
        '
        Me.LabelF_11.BackColor = System.Drawing.Color.White
        Me.LabelF_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelF_11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_11.Location = New System.Drawing.Point(338, 431)
        Me.LabelF_11.Name = "LabelF_11"
        Me.LabelF_11.Size = New System.Drawing.Size(60, 19)
        Me.LabelF_11.TabIndex = 725
        Me.LabelF_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label257
        '
        Me.Label257.AutoEllipsis = True
        Me.Label257.AutoSize = True
        Me.Label257.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label257.ForeColor = System.Drawing.Color.Blue
        Me.Label257.Location = New System.Drawing.Point(496, 507)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(19, 13)
        Me.Label257.TabIndex = 772
        Me.Label257.Text = "%"
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label248
        '
        Me.Label248.AutoEllipsis = True
        Me.Label248.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label248.Location = New System.Drawing.Point(6, 470)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(330, 13)
        Me.Label248.TabIndex = 746
        Me.Label248.Tag = "532"
        Me.Label248.Text = "Stato uscite analogiche"
        '
        'Label261
        '
        Me.Label261.AutoEllipsis = True
        Me.Label261.AutoSize = True
        Me.Label261.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.ForeColor = System.Drawing.Color.Blue
        Me.Label261.Location = New System.Drawing.Point(496, 489)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(19, 13)
        Me.Label261.TabIndex = 771
        Me.Label261.Text = "%"
        Me.Label261.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CB_F11
        '
        Me.CB_F11.AutoSize = True
        Me.CB_F11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_F11.ForeColor = System.Drawing.Color.Black
        Me.CB_F11.Location = New System.Drawing.Point(405, 434)
        Me.CB_F11.Name = "CB_F11"
        Me.CB_F11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_F11.Size = New System.Drawing.Size(15, 14)
        Me.CB_F11.TabIndex = 733
        Me.CB_F11.UseVisualStyleBackColor = True
        '
        'CB_F13
        '
        Me.CB_F13.AutoSize = True
        Me.CB_F13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_F13.ForeColor = System.Drawing.Color.Black
        Me.CB_F13.Location = New System.Drawing.Point(405, 506)
        Me.CB_F13.Name = "CB_F13"
        Me.CB_F13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_F13.Size = New System.Drawing.Size(15, 14)
        Me.CB_F13.TabIndex = 734
        Me.CB_F13.UseVisualStyleBackColor = True
        '
        'Label293
        '
        Me.Label293.AutoEllipsis = True
        Me.Label293.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label293.Location = New System.Drawing.Point(6, 56)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(330, 13)
        Me.Label293.TabIndex = 699
        Me.Label293.Tag = "509"
        Me.Label293.Text = "In IC2 4-20mA (Trasduttore di livello)"
        '
        'Label250
        '
        Me.Label250.AutoEllipsis = True
        Me.Label250.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label250.Location = New System.Drawing.Point(6, 344)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(330, 13)
        Me.Label250.TabIndex = 745
        Me.Label250.Tag = "525"
        Me.Label250.Text = "Stato uscite digitali"
        '
        'Label292
        '
        Me.Label292.BackColor = System.Drawing.Color.White
        Me.Label292.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label292.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label292.Location = New System.Drawing.Point(338, 89)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(60, 19)
        Me.Label292.TabIndex = 696
        Me.Label292.Text = " "
        Me.Label292.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DUD_10
        '
        Me.DUD_10.BackColor = System.Drawing.Color.White
        Me.DUD_10.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_10.ForeColor = System.Drawing.Color.Blue
        Me.DUD_10.Items.Add("CLOSED")
        Me.DUD_10.Items.Add("OPEN")
        Me.DUD_10.Location = New System.Drawing.Point(424, 414)
        Me.DUD_10.Name = "DUD_10"
        Me.DUD_10.ReadOnly = True
        Me.DUD_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DUD_10.Size = New System.Drawing.Size(70, 18)
        Me.DUD_10.TabIndex = 730
        Me.DUD_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label291
        '
        Me.Label291.BackColor = System.Drawing.Color.White
        Me.Label291.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label291.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label291.Location = New System.Drawing.Point(338, 53)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(60, 19)
        Me.Label291.TabIndex = 698
        Me.Label291.Text = " "
        Me.Label291.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_F14
        '
        Me.CB_F14.AutoSize = True
        Me.CB_F14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_F14.ForeColor = System.Drawing.Color.Black
        Me.CB_F14.Location = New System.Drawing.Point(405, 524)
        Me.CB_F14.Name = "CB_F14"
        Me.CB_F14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_F14.Size = New System.Drawing.Size(15, 14)
        Me.CB_F14.TabIndex = 735
        Me.CB_F14.UseVisualStyleBackColor = True
        '
        'Label290
        '
        Me.Label290.BackColor = System.Drawing.Color.White
        Me.Label290.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label290.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label290.Location = New System.Drawing.Point(338, 107)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(60, 19)
        Me.Label290.TabIndex = 697
        Me.Label290.Text = " "
        Me.Label290.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label251
        '
        Me.Label251.AutoEllipsis = True
        Me.Label251.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.Location = New System.Drawing.Point(6, 434)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(330, 13)
        Me.Label251.TabIndex = 723
        Me.Label251.Tag = "530"
        Me.Label251.Text = "V3-A (Disponibile)"
        '
        'Label289
        '
        Me.Label289.AutoEllipsis = True
        Me.Label289.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label289.Location = New System.Drawing.Point(6, 74)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(330, 13)
        Me.Label289.TabIndex = 690
        Me.Label289.Tag = "510"
        Me.Label289.Text = "In IC3 4-20mA (Trasduttore TDS)"
        '
        'NUD_14
        '
        Me.NUD_14.BackColor = System.Drawing.Color.White
        Me.NUD_14.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NUD_14.ForeColor_OOR = System.Drawing.Color.Red
        Me.NUD_14.ItemsCP = Nothing
        Me.NUD_14.Livello = 2
        Me.NUD_14.Location = New System.Drawing.Point(424, 522)
        Me.NUD_14.myB = 0
        Me.NUD_14.myDimValue = 1
        Me.NUD_14.myEnabled = True
        Me.NUD_14.myOffset = 0
        Me.NUD_14.myP = 0
        Me.NUD_14.Name = "NUD_14"
        Me.NUD_14.ReadOnly = True
        Me.NUD_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NUD_14.Size = New System.Drawing.Size(70, 18)
        Me.NUD_14.TabIndex = 736
        Me.NUD_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label288
        '
        Me.Label288.BackColor = System.Drawing.Color.White
        Me.Label288.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label288.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label288.Location = New System.Drawing.Point(338, 35)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(60, 19)
        Me.Label288.TabIndex = 722
        Me.Label288.Text = " "
        Me.Label288.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_F10
        '
        Me.CB_F10.AutoSize = True
        Me.CB_F10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_F10.ForeColor = System.Drawing.Color.Black
        Me.CB_F10.Location = New System.Drawing.Point(405, 416)
        Me.CB_F10.Name = "CB_F10"
        Me.CB_F10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_F10.Size = New System.Drawing.Size(15, 14)
        Me.CB_F10.TabIndex = 731
        Me.CB_F10.UseVisualStyleBackColor = True
        '
        'Label287
        '
        Me.Label287.AutoEllipsis = True
        Me.Label287.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label287.Location = New System.Drawing.Point(6, 110)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(330, 13)
        Me.Label287.TabIndex = 695
        Me.Label287.Tag = "512"
        Me.Label287.Text = "In PT2/DGT2 (Circuiti di sicurezza ok) "
        '
        'Label246
        '
        Me.Label246.AutoEllipsis = True
        Me.Label246.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label246.ForeColor = System.Drawing.Color.Blue
        Me.Label246.Location = New System.Drawing.Point(402, 344)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(89, 13)
        Me.Label246.TabIndex = 748
        Me.Label246.Tag = "505"
        Me.Label246.Text = "FORZATURE"
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label286
        '
        Me.Label286.BackColor = System.Drawing.Color.White
        Me.Label286.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label286.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label286.Location = New System.Drawing.Point(338, 71)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(60, 19)
        Me.Label286.TabIndex = 692
        Me.Label286.Text = " "
        Me.Label286.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DUD_9
        '
        Me.DUD_9.BackColor = System.Drawing.Color.White
        Me.DUD_9.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_9.ForeColor = System.Drawing.Color.Blue
        Me.DUD_9.Items.Add("CLOSED")
        Me.DUD_9.Items.Add("OPEN")
        Me.DUD_9.Location = New System.Drawing.Point(424, 396)
        Me.DUD_9.Name = "DUD_9"
        Me.DUD_9.ReadOnly = True
        Me.DUD_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DUD_9.Size = New System.Drawing.Size(70, 18)
        Me.DUD_9.TabIndex = 728
        Me.DUD_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label285
        '
        Me.Label285.AutoEllipsis = True
        Me.Label285.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label285.Location = New System.Drawing.Point(6, 128)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(330, 13)
        Me.Label285.TabIndex = 691
        Me.Label285.Tag = "513"
        Me.Label285.Text = "In PT3/DGT3 (Alimentazione elettrica non corretta) "
        '
        'Label276
        '
        Me.Label276.BackColor = System.Drawing.Color.White
        Me.Label276.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label276.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label276.Location = New System.Drawing.Point(338, 143)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(60, 19)
        Me.Label276.TabIndex = 753
        Me.Label276.Text = " "
        Me.Label276.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label283
        '
        Me.Label283.AutoEllipsis = True
        Me.Label283.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label283.Location = New System.Drawing.Point(6, 92)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(330, 13)
        Me.Label283.TabIndex = 694
        Me.Label283.Tag = "511"
        Me.Label283.Text = "In PT1/DGT1 (Consenso pompa/e da controllo di livello)"
        '
        'LabelF_10
        '
        Me.LabelF_10.BackColor = System.Drawing.Color.White
        Me.LabelF_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelF_10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_10.Location = New System.Drawing.Point(338, 413)
        Me.LabelF_10.Name = "LabelF_10"
        Me.LabelF_10.Size = New System.Drawing.Size(60, 19)
        Me.LabelF_10.TabIndex = 720
        Me.LabelF_10.Text = " "
        Me.LabelF_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label282
        '
        Me.Label282.BackColor = System.Drawing.Color.White
        Me.Label282.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label282.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label282.Location = New System.Drawing.Point(338, 125)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(60, 19)
        Me.Label282.TabIndex = 693
        Me.Label282.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label275
        '
        Me.Label275.BackColor = System.Drawing.Color.White
        Me.Label275.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label275.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label275.Location = New System.Drawing.Point(338, 161)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(60, 19)
        Me.Label275.TabIndex = 754
        Me.Label275.Text = " "
        Me.Label275.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label281
        '
        Me.Label281.AutoEllipsis = True
        Me.Label281.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label281.Location = New System.Drawing.Point(6, 38)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(330, 13)
        Me.Label281.TabIndex = 724
        Me.Label281.Tag = "508"
        Me.Label281.Text = "In IC1 4-20mA (Modulazione bruciatore)"
        '
        'CB_F9
        '
        Me.CB_F9.AutoSize = True
        Me.CB_F9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_F9.ForeColor = System.Drawing.Color.Black
        Me.CB_F9.Location = New System.Drawing.Point(405, 398)
        Me.CB_F9.Name = "CB_F9"
        Me.CB_F9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_F9.Size = New System.Drawing.Size(15, 14)
        Me.CB_F9.TabIndex = 729
        Me.CB_F9.UseVisualStyleBackColor = True
        '
        'NUD_15
        '
        Me.NUD_15.BackColor = System.Drawing.Color.White
        Me.NUD_15.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NUD_15.ForeColor_OOR = System.Drawing.Color.Red
        Me.NUD_15.ItemsCP = Nothing
        Me.NUD_15.Livello = 2
        Me.NUD_15.Location = New System.Drawing.Point(424, 486)
        Me.NUD_15.myB = 0
        Me.NUD_15.myDimValue = 1
        Me.NUD_15.myEnabled = True
        Me.NUD_15.myOffset = 0
        Me.NUD_15.myP = 0
        Me.NUD_15.Name = "NUD_15"
        Me.NUD_15.ReadOnly = True
        Me.NUD_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NUD_15.Size = New System.Drawing.Size(70, 18)
        Me.NUD_15.TabIndex = 768
        Me.NUD_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label271
        '
        Me.Label271.AutoEllipsis = True
        Me.Label271.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label271.Location = New System.Drawing.Point(6, 164)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(330, 13)
        Me.Label271.TabIndex = 752
        Me.Label271.Tag = "515"
        Me.Label271.Text = "In PT5/DGT5 (Intervento protezione motore pompa 1) "
        '
        'LabelF_13
        '
        Me.LabelF_13.BackColor = System.Drawing.Color.White
        Me.LabelF_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelF_13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF_13.Location = New System.Drawing.Point(338, 503)
        Me.LabelF_13.Name = "LabelF_13"
        Me.LabelF_13.Size = New System.Drawing.Size(60, 19)
        Me.LabelF_13.TabIndex = 740
        Me.LabelF_13.Text = " "
        Me.LabelF_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label254
        '
        Me.Label254.AutoEllipsis = True
        Me.Label254.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label254.Location = New System.Drawing.Point(6, 272)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(330, 13)
        Me.Label254.TabIndex = 744
        Me.Label254.Tag = "521"
        Me.Label254.Text = "Allarmi comunicazioni seriali"
        '
        'Label279
        '
        Me.Label279.AutoEllipsis = True
        Me.Label279.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label279.Location = New System.Drawing.Point(6, 506)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(330, 13)
        Me.Label279.TabIndex = 739
        Me.Label279.Tag = "534"
        Me.Label279.Text = "Out OC1 4-20mA (Modulazione pompa/valvola 1)"
        '
        'Label266
        '
        Me.Label266.AutoEllipsis = True
        Me.Label266.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label266.Location = New System.Drawing.Point(6, 182)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(330, 13)
        Me.Label266.TabIndex = 749
        Me.Label266.Tag = "516"
        Me.Label266.Text = "In PT6/DGT6 (Intervento protezione motore pompa 2) "
        '
        'CB_F15
        '
        Me.CB_F15.AutoSize = True
        Me.CB_F15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_F15.ForeColor = System.Drawing.Color.Black
        Me.CB_F15.Location = New System.Drawing.Point(405, 488)
        Me.CB_F15.Name = "CB_F15"
        Me.CB_F15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_F15.Size = New System.Drawing.Size(15, 14)
        Me.CB_F15.TabIndex = 767
        Me.CB_F15.UseVisualStyleBackColor = True
        '
        'DUD_8
        '
        Me.DUD_8.BackColor = System.Drawing.Color.White
        Me.DUD_8.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_8.ForeColor = System.Drawing.Color.Blue
        Me.DUD_8.Items.Add("CLOSED")
        Me.DUD_8.Items.Add("OPEN")
        Me.DUD_8.Location = New System.Drawing.Point(424, 378)
        Me.DUD_8.Name = "DUD_8"
        Me.DUD_8.ReadOnly = True
        Me.DUD_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DUD_8.Size = New System.Drawing.Size(70, 18)
        Me.DUD_8.TabIndex = 726
        Me.DUD_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label277
        '
        Me.Label277.AutoEllipsis = True
        Me.Label277.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label277.Location = New System.Drawing.Point(6, 524)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(330, 13)
        Me.Label277.TabIndex = 737
        Me.Label277.Tag = "535"
        Me.Label277.Text = "Out OC2 4-20mA (Modulazione pompa/valvola 2)"
        '
        'Label262
        '
        Me.Label262.AutoEllipsis = True
        Me.Label262.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label262.Location = New System.Drawing.Point(6, 146)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(330, 13)
        Me.Label262.TabIndex = 751
        Me.Label262.Tag = "514"
        Me.Label262.Text = "In PT4/DGT4 (Guasto circuiti di sicurezza)"
        '
        'LabelF_15
        '
        Me.LabelF_15.BackColor = System.Drawing.Color.White
    End Sub

End Class
