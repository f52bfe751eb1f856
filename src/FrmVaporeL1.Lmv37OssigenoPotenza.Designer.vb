Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart38()
        '
        'LabelT420
        '
        Me.LabelT420.myFloatingPoint = False
        Me.LabelT420.myFormat = "0"
        Me.LabelT420.myItemsCP = New String(-1) {}
        Me.LabelT420.myOffset = 0
        Me.LabelT420.myP = 0
        Me.LabelT420.myValue = ""
        Me.LabelT420.Name = "LabelT420"
        Me.LabelT420.Size = New System.Drawing.Size(100, 17)
        Me.LabelT420.TabIndex = 1214
        Me.LabelT420.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT420, "29.28")
        '
        'LabelT421
        '
        Me.LabelT421.BackColor = System.Drawing.Color.White
        Me.LabelT421.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT421.Livello = 2
        Me.LabelT421.Location = New System.Drawing.Point(145, 198)
        Me.LabelT421.myB = 0
        Me.LabelT421.myComplemento2 = False
        Me.LabelT421.myDimValue = 2
        Me.LabelT421.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT421.myFloatingPoint = False
        Me.LabelT421.myFormat = "0"
        Me.LabelT421.myItemsCP = New String(-1) {}
        Me.LabelT421.myOffset = 0
        Me.LabelT421.myP = 0
        Me.LabelT421.myValue = ""
        Me.LabelT421.Name = "LabelT421"
        Me.LabelT421.Size = New System.Drawing.Size(100, 17)
        Me.LabelT421.TabIndex = 1213
        Me.LabelT421.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT421, "29.25")
        '
        'LabelT422
        '
        Me.LabelT422.BackColor = System.Drawing.Color.White
        Me.LabelT422.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT422.Livello = 2
        Me.LabelT422.Location = New System.Drawing.Point(145, 180)
        Me.LabelT422.myB = 0
        Me.LabelT422.myComplemento2 = False
        Me.LabelT422.myDimValue = 2
        Me.LabelT422.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT422.myFloatingPoint = False
        Me.LabelT422.myFormat = "0"
        Me.LabelT422.myItemsCP = New String(-1) {}
        Me.LabelT422.myOffset = 0
        Me.LabelT422.myP = 0
        Me.LabelT422.myValue = ""
        Me.LabelT422.Name = "LabelT422"
        Me.LabelT422.Size = New System.Drawing.Size(100, 17)
        Me.LabelT422.TabIndex = 1212
        Me.LabelT422.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT422, "29.22")
        '
        'LabelT423
        '
        Me.LabelT423.BackColor = System.Drawing.Color.White
        Me.LabelT423.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT423.Livello = 2
        Me.LabelT423.Location = New System.Drawing.Point(145, 162)
        Me.LabelT423.myB = 0
        Me.LabelT423.myComplemento2 = False
        Me.LabelT423.myDimValue = 2
        Me.LabelT423.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT423.myFloatingPoint = False
        Me.LabelT423.myFormat = "0"
        Me.LabelT423.myItemsCP = New String(-1) {}
        Me.LabelT423.myOffset = 0
        Me.LabelT423.myP = 0
        Me.LabelT423.myValue = ""
        Me.LabelT423.Name = "LabelT423"
        Me.LabelT423.Size = New System.Drawing.Size(100, 17)
        Me.LabelT423.TabIndex = 1211
        Me.LabelT423.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT423, "29.19")
        '
        'LabelT424
        '
        Me.LabelT424.BackColor = System.Drawing.Color.White
        Me.LabelT424.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT424.Livello = 2
        Me.LabelT424.Location = New System.Drawing.Point(145, 144)
        Me.LabelT424.myB = 0
        Me.LabelT424.myComplemento2 = False
        Me.LabelT424.myDimValue = 2
        Me.LabelT424.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT424.myFloatingPoint = False
        Me.LabelT424.myFormat = "0"
        Me.LabelT424.myItemsCP = New String(-1) {}
        Me.LabelT424.myOffset = 0
        Me.LabelT424.myP = 0
        Me.LabelT424.myValue = ""
        Me.LabelT424.Name = "LabelT424"
        Me.LabelT424.Size = New System.Drawing.Size(100, 17)
        Me.LabelT424.TabIndex = 1210
        Me.LabelT424.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT424, "29.16")
        '
        'LabelT425
        '
        Me.LabelT425.BackColor = System.Drawing.Color.White
        Me.LabelT425.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT425.Livello = 2
        Me.LabelT425.Location = New System.Drawing.Point(145, 126)
        Me.LabelT425.myB = 0
        Me.LabelT425.myComplemento2 = False
        Me.LabelT425.myDimValue = 2
        Me.LabelT425.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT425.myFloatingPoint = False
        Me.LabelT425.myFormat = "0"
        Me.LabelT425.myItemsCP = New String(-1) {}
        Me.LabelT425.myOffset = 0
        Me.LabelT425.myP = 0
        Me.LabelT425.myValue = ""
        Me.LabelT425.Name = "LabelT425"
        Me.LabelT425.Size = New System.Drawing.Size(100, 17)
        Me.LabelT425.TabIndex = 1209
        Me.LabelT425.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT425, "29.13")
        '
        'LabelT426
        '
        Me.LabelT426.BackColor = System.Drawing.Color.White
        Me.LabelT426.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT426.Livello = 2
        Me.LabelT426.Location = New System.Drawing.Point(145, 108)
        Me.LabelT426.myB = 0
        Me.LabelT426.myComplemento2 = False
        Me.LabelT426.myDimValue = 2
        Me.LabelT426.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT426.myFloatingPoint = False
        Me.LabelT426.myFormat = "0"
        Me.LabelT426.myItemsCP = New String(-1) {}
        Me.LabelT426.myOffset = 0
        Me.LabelT426.myP = 0
        Me.LabelT426.myValue = ""
        Me.LabelT426.Name = "LabelT426"
        Me.LabelT426.Size = New System.Drawing.Size(100, 17)
        Me.LabelT426.TabIndex = 1208
        Me.LabelT426.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT426, "29.10")
        '
        'LabelT427
        '
        Me.LabelT427.BackColor = System.Drawing.Color.White
        Me.LabelT427.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT427.Livello = 2
        Me.LabelT427.Location = New System.Drawing.Point(145, 90)
        Me.LabelT427.myB = 0
        Me.LabelT427.myComplemento2 = False
        Me.LabelT427.myDimValue = 2
        Me.LabelT427.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT427.myFloatingPoint = False
        Me.LabelT427.myFormat = "0"
        Me.LabelT427.myItemsCP = New String(-1) {}
        Me.LabelT427.myOffset = 0
        Me.LabelT427.myP = 0
        Me.LabelT427.myValue = ""
        Me.LabelT427.Name = "LabelT427"
        Me.LabelT427.Size = New System.Drawing.Size(100, 17)
        Me.LabelT427.TabIndex = 1207
        Me.LabelT427.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT427, "29.07")
        '
        'LabelT428
        '
        Me.LabelT428.BackColor = System.Drawing.Color.White
        Me.LabelT428.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT428.Livello = 2
        Me.LabelT428.Location = New System.Drawing.Point(145, 72)
        Me.LabelT428.myB = 0
        Me.LabelT428.myComplemento2 = False
        Me.LabelT428.myDimValue = 2
        Me.LabelT428.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT428.myFloatingPoint = False
        Me.LabelT428.myFormat = "0"
        Me.LabelT428.myItemsCP = New String(-1) {}
        Me.LabelT428.myOffset = 0
        Me.LabelT428.myP = 0
        Me.LabelT428.myValue = ""
        Me.LabelT428.Name = "LabelT428"
        Me.LabelT428.Size = New System.Drawing.Size(100, 17)
        Me.LabelT428.TabIndex = 1206
        Me.LabelT428.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT428, "29.04")
        '
        'LabelT429
        '
        Me.LabelT429.BackColor = System.Drawing.Color.White
        Me.LabelT429.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT429.Livello = 2
        Me.LabelT429.Location = New System.Drawing.Point(145, 54)
        Me.LabelT429.myB = 0
        Me.LabelT429.myComplemento2 = False
        Me.LabelT429.myDimValue = 2
        Me.LabelT429.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT429.myFloatingPoint = False
        Me.LabelT429.myFormat = "0"
        Me.LabelT429.myItemsCP = New String(-1) {}
        Me.LabelT429.myOffset = 0
        Me.LabelT429.myP = 0
        Me.LabelT429.myValue = ""
        Me.LabelT429.Name = "LabelT429"
        Me.LabelT429.Size = New System.Drawing.Size(100, 17)
        Me.LabelT429.TabIndex = 1205
        Me.LabelT429.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT429, "29.01")
        '
        'TP_LMV37_OssigenoPotenza
        '
        Me.TP_LMV37_OssigenoPotenza.BackColor = System.Drawing.Color.Lavender
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.Label895)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.Label888)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.Label889)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.Label878)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.Label879)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.Label868)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.Label869)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.Label870)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.Label871)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.Label872)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.Label873)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.Label874)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.Label875)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.Label876)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.Label877)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.LabelT498)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.NumericUpDownT244)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.NumericUpDownT195)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.NumericUpDownT196)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.NumericUpDownT197)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.NumericUpDownT198)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.NumericUpDownT199)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.NumericUpDownT200)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.NumericUpDownT201)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.NumericUpDownT202)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.NumericUpDownT203)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.NumericUpDownT243)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.NumericUpDownT186)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.NumericUpDownT187)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.NumericUpDownT188)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.NumericUpDownT193)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.NumericUpDownT194)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.NumericUpDownT185)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.NumericUpDownT184)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.NumericUpDownT183)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.NumericUpDownT182)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.NumericUpDownT181)
        Me.TP_LMV37_OssigenoPotenza.Controls.Add(Me.LabelT510)
        Me.TP_LMV37_OssigenoPotenza.Location = New System.Drawing.Point(4, 22)
        Me.TP_LMV37_OssigenoPotenza.Name = "TP_LMV37_OssigenoPotenza"
        Me.TP_LMV37_OssigenoPotenza.Padding = New System.Windows.Forms.Padding(3)
        Me.TP_LMV37_OssigenoPotenza.Size = New System.Drawing.Size(1144, 525)
        Me.TP_LMV37_OssigenoPotenza.TabIndex = 2
        Me.TP_LMV37_OssigenoPotenza.Tag = "612"
        Me.TP_LMV37_OssigenoPotenza.Text = "OSSIGENO - POTENZA"
        '
        'Label895
        '
        Me.Label895.AutoEllipsis = True
        Me.Label895.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label895.ForeColor = System.Drawing.Color.Black
        Me.Label895.Location = New System.Drawing.Point(500, 102)
        Me.Label895.Name = "Label895"
        Me.Label895.Size = New System.Drawing.Size(190, 21)
        Me.Label895.TabIndex = 1057
        Me.Label895.Tag = "262"
        Me.Label895.Text = "Valore O2 (%)"
        Me.Label895.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label895, "11.27")
        '
        'Label888
        '
        Me.Label888.AutoEllipsis = True
        Me.Label888.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label888.ForeColor = System.Drawing.Color.Black
        Me.Label888.Location = New System.Drawing.Point(500, 76)
        Me.Label888.Name = "Label888"
        Me.Label888.Size = New System.Drawing.Size(190, 21)
        Me.Label888.TabIndex = 1033
        Me.Label888.Tag = "630"
        Me.Label888.Text = "Valore ipotetico O2 (%)"
        Me.Label888.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label888, "30.22")
        '
        'Label889
        '
        Me.Label889.AutoEllipsis = True
        Me.Label889.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label889.ForeColor = System.Drawing.Color.Black
        Me.Label889.Location = New System.Drawing.Point(500, 50)
        Me.Label889.Name = "Label889"
        Me.Label889.Size = New System.Drawing.Size(190, 21)
        Me.Label889.TabIndex = 1032
        Me.Label889.Tag = "629"
        Me.Label889.Text = "Delta Max O2 (%)"
        Me.Label889.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label889, "30.21")
        '
        'Label878
        '
        Me.Label878.AutoEllipsis = True
        Me.Label878.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label878.ForeColor = System.Drawing.Color.Black
        Me.Label878.Location = New System.Drawing.Point(38, 279)
        Me.Label878.Name = "Label878"
        Me.Label878.Size = New System.Drawing.Size(70, 21)
        Me.Label878.TabIndex = 1021
        Me.Label878.Tag = ""
        Me.Label878.Text = "P9"
        Me.Label878.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label879
        '
        Me.Label879.AutoEllipsis = True
        Me.Label879.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label879.ForeColor = System.Drawing.Color.Black
        Me.Label879.Location = New System.Drawing.Point(38, 253)
        Me.Label879.Name = "Label879"
        Me.Label879.Size = New System.Drawing.Size(70, 21)
        Me.Label879.TabIndex = 1012
        Me.Label879.Tag = ""
        Me.Label879.Text = "P8"
        Me.Label879.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label868
        '
        Me.Label868.AutoEllipsis = True
        Me.Label868.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label868.ForeColor = System.Drawing.Color.Black
        Me.Label868.Location = New System.Drawing.Point(38, 26)
        Me.Label868.Name = "Label868"
        Me.Label868.Size = New System.Drawing.Size(70, 21)
        Me.Label868.TabIndex = 1001
        Me.Label868.Tag = ""
        Me.Label868.Text = "P0"
        Me.Label868.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label868.Visible = False
        '
        'Label869
        '
        Me.Label869.AutoEllipsis = True
        Me.Label869.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label869.ForeColor = System.Drawing.Color.Black
        Me.Label869.Location = New System.Drawing.Point(115, 48)
        Me.Label869.Name = "Label869"
        Me.Label869.Size = New System.Drawing.Size(103, 21)
        Me.Label869.TabIndex = 992
        Me.Label869.Tag = "627"
        Me.Label869.Text = "O2 (%)"
        Me.Label869.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label870
        '
        Me.Label870.AutoEllipsis = True
        Me.Label870.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label870.ForeColor = System.Drawing.Color.Black
        Me.Label870.Location = New System.Drawing.Point(38, 227)
        Me.Label870.Name = "Label870"
        Me.Label870.Size = New System.Drawing.Size(70, 21)
        Me.Label870.TabIndex = 1000
        Me.Label870.Tag = ""
        Me.Label870.Text = "P7"
        Me.Label870.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label871
        '
        Me.Label871.AutoEllipsis = True
        Me.Label871.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label871.ForeColor = System.Drawing.Color.Black
        Me.Label871.Location = New System.Drawing.Point(225, 48)
        Me.Label871.Name = "Label871"
        Me.Label871.Size = New System.Drawing.Size(103, 21)
        Me.Label871.TabIndex = 993
        Me.Label871.Tag = "628"
        Me.Label871.Text = "Power (%)"
        Me.Label871.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label872
        '
        Me.Label872.AutoEllipsis = True
        Me.Label872.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label872.ForeColor = System.Drawing.Color.Black
        Me.Label872.Location = New System.Drawing.Point(38, 201)
        Me.Label872.Name = "Label872"
        Me.Label872.Size = New System.Drawing.Size(70, 21)
        Me.Label872.TabIndex = 999
        Me.Label872.Tag = ""
        Me.Label872.Text = "P6"
        Me.Label872.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label873
        '
        Me.Label873.AutoEllipsis = True
        Me.Label873.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label873.ForeColor = System.Drawing.Color.Black
        Me.Label873.Location = New System.Drawing.Point(38, 71)
        Me.Label873.Name = "Label873"
        Me.Label873.Size = New System.Drawing.Size(70, 21)
        Me.Label873.TabIndex = 994
        Me.Label873.Tag = ""
        Me.Label873.Text = "P1"
        Me.Label873.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label874
        '
        Me.Label874.AutoEllipsis = True
        Me.Label874.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label874.ForeColor = System.Drawing.Color.Black
        Me.Label874.Location = New System.Drawing.Point(38, 175)
        Me.Label874.Name = "Label874"
        Me.Label874.Size = New System.Drawing.Size(70, 21)
        Me.Label874.TabIndex = 998
        Me.Label874.Tag = ""
        Me.Label874.Text = "P5"
        Me.Label874.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label875
        '
        Me.Label875.AutoEllipsis = True
        Me.Label875.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label875.ForeColor = System.Drawing.Color.Black
        Me.Label875.Location = New System.Drawing.Point(38, 97)
        Me.Label875.Name = "Label875"
        Me.Label875.Size = New System.Drawing.Size(70, 21)
        Me.Label875.TabIndex = 995
        Me.Label875.Tag = ""
        Me.Label875.Text = "P2"
        Me.Label875.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label876
        '
        Me.Label876.AutoEllipsis = True
        Me.Label876.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label876.ForeColor = System.Drawing.Color.Black
        Me.Label876.Location = New System.Drawing.Point(38, 149)
        Me.Label876.Name = "Label876"
        Me.Label876.Size = New System.Drawing.Size(70, 21)
        Me.Label876.TabIndex = 997
        Me.Label876.Tag = ""
        Me.Label876.Text = "P4"
        Me.Label876.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label877
        '
        Me.Label877.AutoEllipsis = True
        Me.Label877.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label877.ForeColor = System.Drawing.Color.Black
        Me.Label877.Location = New System.Drawing.Point(38, 123)
        Me.Label877.Name = "Label877"
        Me.Label877.Size = New System.Drawing.Size(70, 21)
        Me.Label877.TabIndex = 996
        Me.Label877.Tag = ""
        Me.Label877.Text = "P3"
        Me.Label877.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelT498
        '
        Me.LabelT498.BackColor = System.Drawing.Color.White
        Me.LabelT498.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT498.Livello = 2
        Me.LabelT498.Location = New System.Drawing.Point(696, 102)
        Me.LabelT498.myB = 0
        Me.LabelT498.myComplemento2 = False
        Me.LabelT498.myDimValue = 1
        Me.LabelT498.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT498.myFloatingPoint = False
        Me.LabelT498.myFormat = "0.0"
        Me.LabelT498.myItemsCP = Nothing
        Me.LabelT498.myOffset = 0
        Me.LabelT498.myP = 0
        Me.LabelT498.myValue = ""
        Me.LabelT498.Name = "LabelT498"
        Me.LabelT498.Size = New System.Drawing.Size(100, 21)
        Me.LabelT498.TabIndex = 1058
        Me.LabelT498.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT498, "11.27")
        '
        'NumericUpDownT244
        '
        Me.NumericUpDownT244.AccessibleDescription = ""
        Me.NumericUpDownT244.AccessibleName = ""
        Me.NumericUpDownT244.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT244.DecimalPlaces = 1
        Me.NumericUpDownT244.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT244.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT244.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT244.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT244.ItemsCP = New String() {"0=OFF"}
        Me.NumericUpDownT244.Livello = 2
        Me.NumericUpDownT244.Location = New System.Drawing.Point(696, 50)
        Me.NumericUpDownT244.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownT244.myB = 0
        Me.NumericUpDownT244.myDimValue = 1
        Me.NumericUpDownT244.myEnabled = True
        Me.NumericUpDownT244.myOffset = 0
        Me.NumericUpDownT244.myP = 0
        Me.NumericUpDownT244.Name = "NumericUpDownT244"
        Me.NumericUpDownT244.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT244.TabIndex = 1056
        Me.NumericUpDownT244.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT244, "30.21")
        '
        'NumericUpDownT195
        '
        Me.NumericUpDownT195.AccessibleDescription = ""
        Me.NumericUpDownT195.AccessibleName = ""
        Me.NumericUpDownT195.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT195.DecimalPlaces = 1
        Me.NumericUpDownT195.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT195.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT195.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT195.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT195.ItemsCP = Nothing
        Me.NumericUpDownT195.Livello = 2
        Me.NumericUpDownT195.Location = New System.Drawing.Point(228, 279)
        Me.NumericUpDownT195.myB = 0
        Me.NumericUpDownT195.myDimValue = 2
        Me.NumericUpDownT195.myEnabled = True
        Me.NumericUpDownT195.myOffset = 0
        Me.NumericUpDownT195.myP = 0
        Me.NumericUpDownT195.Name = "NumericUpDownT195"
        Me.NumericUpDownT195.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT195.TabIndex = 1055
        Me.NumericUpDownT195.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT195, "30.20")
        '
        'NumericUpDownT196
        '
        Me.NumericUpDownT196.AccessibleDescription = ""
        Me.NumericUpDownT196.AccessibleName = ""
        Me.NumericUpDownT196.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT196.DecimalPlaces = 1
        Me.NumericUpDownT196.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT196.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT196.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT196.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT196.ItemsCP = Nothing
        Me.NumericUpDownT196.Livello = 2
        Me.NumericUpDownT196.Location = New System.Drawing.Point(228, 253)
        Me.NumericUpDownT196.myB = 0
        Me.NumericUpDownT196.myDimValue = 2
        Me.NumericUpDownT196.myEnabled = True
        Me.NumericUpDownT196.myOffset = 0
        Me.NumericUpDownT196.myP = 0
        Me.NumericUpDownT196.Name = "NumericUpDownT196"
        Me.NumericUpDownT196.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT196.TabIndex = 1054
        Me.NumericUpDownT196.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT196, "30.18")
        '
        'NumericUpDownT197
        '
        Me.NumericUpDownT197.AccessibleDescription = ""
        Me.NumericUpDownT197.AccessibleName = ""
        Me.NumericUpDownT197.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT197.DecimalPlaces = 1
        Me.NumericUpDownT197.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT197.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT197.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT197.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT197.ItemsCP = Nothing
        Me.NumericUpDownT197.Livello = 2
        Me.NumericUpDownT197.Location = New System.Drawing.Point(228, 227)
        Me.NumericUpDownT197.myB = 0
        Me.NumericUpDownT197.myDimValue = 2
        Me.NumericUpDownT197.myEnabled = True
        Me.NumericUpDownT197.myOffset = 0
        Me.NumericUpDownT197.myP = 0
        Me.NumericUpDownT197.Name = "NumericUpDownT197"
        Me.NumericUpDownT197.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT197.TabIndex = 1053
        Me.NumericUpDownT197.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT197, "30.16")
        '
        'NumericUpDownT198
        '
        Me.NumericUpDownT198.AccessibleDescription = ""
        Me.NumericUpDownT198.AccessibleName = ""
        Me.NumericUpDownT198.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT198.DecimalPlaces = 1
        Me.NumericUpDownT198.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT198.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT198.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT198.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT198.ItemsCP = Nothing
        Me.NumericUpDownT198.Livello = 2
        Me.NumericUpDownT198.Location = New System.Drawing.Point(228, 201)
        Me.NumericUpDownT198.myB = 0
        Me.NumericUpDownT198.myDimValue = 2
        Me.NumericUpDownT198.myEnabled = True
        Me.NumericUpDownT198.myOffset = 0
        Me.NumericUpDownT198.myP = 0
        Me.NumericUpDownT198.Name = "NumericUpDownT198"
        Me.NumericUpDownT198.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT198.TabIndex = 1052
        Me.NumericUpDownT198.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT198, "30.14")
        '
        'NumericUpDownT199
        '
        Me.NumericUpDownT199.AccessibleDescription = ""
        Me.NumericUpDownT199.AccessibleName = ""
        Me.NumericUpDownT199.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT199.DecimalPlaces = 1
        Me.NumericUpDownT199.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT199.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT199.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT199.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT199.ItemsCP = Nothing
        Me.NumericUpDownT199.Livello = 2
        Me.NumericUpDownT199.Location = New System.Drawing.Point(228, 175)
        Me.NumericUpDownT199.myB = 0
        Me.NumericUpDownT199.myDimValue = 2
        Me.NumericUpDownT199.myEnabled = True
        Me.NumericUpDownT199.myOffset = 0
        Me.NumericUpDownT199.myP = 0
        Me.NumericUpDownT199.Name = "NumericUpDownT199"
        Me.NumericUpDownT199.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT199.TabIndex = 1051
        Me.NumericUpDownT199.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT199, "30.12")
        '
        'NumericUpDownT200
        '
        Me.NumericUpDownT200.AccessibleDescription = ""
        Me.NumericUpDownT200.AccessibleName = ""
        Me.NumericUpDownT200.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT200.DecimalPlaces = 1
        Me.NumericUpDownT200.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT200.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT200.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT200.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT200.ItemsCP = Nothing
        Me.NumericUpDownT200.Livello = 2
        Me.NumericUpDownT200.Location = New System.Drawing.Point(228, 149)
        Me.NumericUpDownT200.myB = 0
        Me.NumericUpDownT200.myDimValue = 2
        Me.NumericUpDownT200.myEnabled = True
        Me.NumericUpDownT200.myOffset = 0
        Me.NumericUpDownT200.myP = 0
        Me.NumericUpDownT200.Name = "NumericUpDownT200"
        Me.NumericUpDownT200.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT200.TabIndex = 1050
        Me.NumericUpDownT200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT200, "30.10")
        '
        'NumericUpDownT201
        '
        Me.NumericUpDownT201.AccessibleDescription = ""
        Me.NumericUpDownT201.AccessibleName = ""
        Me.NumericUpDownT201.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT201.DecimalPlaces = 1
        Me.NumericUpDownT201.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT201.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT201.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT201.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT201.ItemsCP = Nothing
        Me.NumericUpDownT201.Livello = 2
        Me.NumericUpDownT201.Location = New System.Drawing.Point(228, 123)
        Me.NumericUpDownT201.myB = 0
        Me.NumericUpDownT201.myDimValue = 2
        Me.NumericUpDownT201.myEnabled = True
        Me.NumericUpDownT201.myOffset = 0
        Me.NumericUpDownT201.myP = 0
        Me.NumericUpDownT201.Name = "NumericUpDownT201"
        Me.NumericUpDownT201.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT201.TabIndex = 1049
        Me.NumericUpDownT201.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT201, "30.08")
        '
        'NumericUpDownT202
        '
        Me.NumericUpDownT202.AccessibleDescription = ""
        Me.NumericUpDownT202.AccessibleName = ""
        Me.NumericUpDownT202.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT202.DecimalPlaces = 1
        Me.NumericUpDownT202.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT202.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT202.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT202.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT202.ItemsCP = Nothing
        Me.NumericUpDownT202.Livello = 2
        Me.NumericUpDownT202.Location = New System.Drawing.Point(228, 97)
        Me.NumericUpDownT202.myB = 0
        Me.NumericUpDownT202.myDimValue = 2
        Me.NumericUpDownT202.myEnabled = True
        Me.NumericUpDownT202.myOffset = 0
        Me.NumericUpDownT202.myP = 0
        Me.NumericUpDownT202.Name = "NumericUpDownT202"
        Me.NumericUpDownT202.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT202.TabIndex = 1048
        Me.NumericUpDownT202.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT202, "30.06")
        '
        'NumericUpDownT203
        '
        Me.NumericUpDownT203.AccessibleDescription = ""
        Me.NumericUpDownT203.AccessibleName = ""
        Me.NumericUpDownT203.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT203.DecimalPlaces = 1
        Me.NumericUpDownT203.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT203.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT203.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT203.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT203.ItemsCP = Nothing
        Me.NumericUpDownT203.Livello = 2
        Me.NumericUpDownT203.Location = New System.Drawing.Point(228, 71)
        Me.NumericUpDownT203.myB = 0
        Me.NumericUpDownT203.myDimValue = 2
        Me.NumericUpDownT203.myEnabled = True
        Me.NumericUpDownT203.myOffset = 0
        Me.NumericUpDownT203.myP = 0
        Me.NumericUpDownT203.Name = "NumericUpDownT203"
        Me.NumericUpDownT203.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT203.TabIndex = 1047
        Me.NumericUpDownT203.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT203, "30.04")
        '
        'NumericUpDownT243
        '
        Me.NumericUpDownT243.AccessibleDescription = ""
        Me.NumericUpDownT243.AccessibleName = ""
        Me.NumericUpDownT243.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT243.DecimalPlaces = 1
        Me.NumericUpDownT243.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT243.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT243.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT243.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT243.ItemsCP = Nothing
        Me.NumericUpDownT243.Livello = 2
        Me.NumericUpDownT243.Location = New System.Drawing.Point(228, 26)
        Me.NumericUpDownT243.myB = 0
        Me.NumericUpDownT243.myDimValue = 2
        Me.NumericUpDownT243.myEnabled = True
        Me.NumericUpDownT243.myOffset = 0
        Me.NumericUpDownT243.myP = 0
        Me.NumericUpDownT243.Name = "NumericUpDownT243"
        Me.NumericUpDownT243.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT243.TabIndex = 1046
        Me.NumericUpDownT243.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT243, "30.02")
        Me.NumericUpDownT243.Visible = False
        '
        'NumericUpDownT186
        '
        Me.NumericUpDownT186.AccessibleDescription = ""
        Me.NumericUpDownT186.AccessibleName = ""
        Me.NumericUpDownT186.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT186.DecimalPlaces = 1
        Me.NumericUpDownT186.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT186.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT186.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT186.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT186.ItemsCP = Nothing
        Me.NumericUpDownT186.Livello = 2
        Me.NumericUpDownT186.Location = New System.Drawing.Point(118, 279)
        Me.NumericUpDownT186.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownT186.myB = 0
        Me.NumericUpDownT186.myDimValue = 2
        Me.NumericUpDownT186.myEnabled = True
        Me.NumericUpDownT186.myOffset = 0
        Me.NumericUpDownT186.myP = 0
        Me.NumericUpDownT186.Name = "NumericUpDownT186"
        Me.NumericUpDownT186.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT186.TabIndex = 1045
        Me.NumericUpDownT186.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT186, "30.19")
        '
        'NumericUpDownT187
        '
        Me.NumericUpDownT187.AccessibleDescription = ""
        Me.NumericUpDownT187.AccessibleName = ""
        Me.NumericUpDownT187.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT187.DecimalPlaces = 1
        Me.NumericUpDownT187.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT187.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT187.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT187.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT187.ItemsCP = Nothing
        Me.NumericUpDownT187.Livello = 2
        Me.NumericUpDownT187.Location = New System.Drawing.Point(118, 253)
        Me.NumericUpDownT187.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownT187.myB = 0
        Me.NumericUpDownT187.myDimValue = 2
        Me.NumericUpDownT187.myEnabled = True
        Me.NumericUpDownT187.myOffset = 0
        Me.NumericUpDownT187.myP = 0
        Me.NumericUpDownT187.Name = "NumericUpDownT187"
        Me.NumericUpDownT187.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT187.TabIndex = 1044
        Me.NumericUpDownT187.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT187, "30.17")
        '
        'NumericUpDownT188
        '
        Me.NumericUpDownT188.AccessibleDescription = ""
        Me.NumericUpDownT188.AccessibleName = ""
        Me.NumericUpDownT188.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT188.DecimalPlaces = 1
        Me.NumericUpDownT188.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT188.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT188.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT188.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT188.ItemsCP = Nothing
        Me.NumericUpDownT188.Livello = 2
        Me.NumericUpDownT188.Location = New System.Drawing.Point(118, 227)
        Me.NumericUpDownT188.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownT188.myB = 0
        Me.NumericUpDownT188.myDimValue = 2
        Me.NumericUpDownT188.myEnabled = True
        Me.NumericUpDownT188.myOffset = 0
        Me.NumericUpDownT188.myP = 0
        Me.NumericUpDownT188.Name = "NumericUpDownT188"
        Me.NumericUpDownT188.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT188.TabIndex = 1043
        Me.NumericUpDownT188.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT188, "30.15")
        '
        'NumericUpDownT193
        '
        Me.NumericUpDownT193.AccessibleDescription = ""
        Me.NumericUpDownT193.AccessibleName = ""
        Me.NumericUpDownT193.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT193.DecimalPlaces = 1
        Me.NumericUpDownT193.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT193.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT193.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT193.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT193.ItemsCP = Nothing
        Me.NumericUpDownT193.Livello = 2
        Me.NumericUpDownT193.Location = New System.Drawing.Point(118, 201)
        Me.NumericUpDownT193.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownT193.myB = 0
        Me.NumericUpDownT193.myDimValue = 2
        Me.NumericUpDownT193.myEnabled = True
        Me.NumericUpDownT193.myOffset = 0
        Me.NumericUpDownT193.myP = 0
        Me.NumericUpDownT193.Name = "NumericUpDownT193"
        Me.NumericUpDownT193.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT193.TabIndex = 1042
        Me.NumericUpDownT193.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT193, "30.13")
        '
        'NumericUpDownT194
        '
        Me.NumericUpDownT194.AccessibleDescription = ""
        Me.NumericUpDownT194.AccessibleName = ""
        Me.NumericUpDownT194.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT194.DecimalPlaces = 1
        Me.NumericUpDownT194.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT194.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT194.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT194.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT194.ItemsCP = Nothing
        Me.NumericUpDownT194.Livello = 2
        Me.NumericUpDownT194.Location = New System.Drawing.Point(118, 175)
        Me.NumericUpDownT194.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownT194.myB = 0
        Me.NumericUpDownT194.myDimValue = 2
        Me.NumericUpDownT194.myEnabled = True
        Me.NumericUpDownT194.myOffset = 0
        Me.NumericUpDownT194.myP = 0
        Me.NumericUpDownT194.Name = "NumericUpDownT194"
        Me.NumericUpDownT194.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT194.TabIndex = 1041
        Me.NumericUpDownT194.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT194, "30.11")
        '
        'NumericUpDownT185
        '
        Me.NumericUpDownT185.AccessibleDescription = ""
        Me.NumericUpDownT185.AccessibleName = ""
        Me.NumericUpDownT185.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT185.DecimalPlaces = 1
        Me.NumericUpDownT185.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT185.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT185.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT185.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT185.ItemsCP = Nothing
        Me.NumericUpDownT185.Livello = 2
        Me.NumericUpDownT185.Location = New System.Drawing.Point(118, 149)
        Me.NumericUpDownT185.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownT185.myB = 0
        Me.NumericUpDownT185.myDimValue = 2
        Me.NumericUpDownT185.myEnabled = True
        Me.NumericUpDownT185.myOffset = 0
        Me.NumericUpDownT185.myP = 0
        Me.NumericUpDownT185.Name = "NumericUpDownT185"
        Me.NumericUpDownT185.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT185.TabIndex = 1040
        Me.NumericUpDownT185.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT185, "30.09")
        '
        'NumericUpDownT184
        '
        Me.NumericUpDownT184.AccessibleDescription = ""
        Me.NumericUpDownT184.AccessibleName = ""
        Me.NumericUpDownT184.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT184.DecimalPlaces = 1
        Me.NumericUpDownT184.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT184.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT184.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT184.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT184.ItemsCP = Nothing
        Me.NumericUpDownT184.Livello = 2
        Me.NumericUpDownT184.Location = New System.Drawing.Point(118, 123)
        Me.NumericUpDownT184.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownT184.myB = 0
        Me.NumericUpDownT184.myDimValue = 2
        Me.NumericUpDownT184.myEnabled = True
        Me.NumericUpDownT184.myOffset = 0
        Me.NumericUpDownT184.myP = 0
        Me.NumericUpDownT184.Name = "NumericUpDownT184"
        Me.NumericUpDownT184.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT184.TabIndex = 1039
        Me.NumericUpDownT184.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT184, "30.07")
        '
        'NumericUpDownT183
        '
        Me.NumericUpDownT183.AccessibleDescription = ""
        Me.NumericUpDownT183.AccessibleName = ""
        Me.NumericUpDownT183.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT183.DecimalPlaces = 1
        Me.NumericUpDownT183.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT183.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT183.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT183.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownT183.ItemsCP = Nothing
        Me.NumericUpDownT183.Livello = 2
        Me.NumericUpDownT183.Location = New System.Drawing.Point(118, 97)
        Me.NumericUpDownT183.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownT183.myB = 0
        Me.NumericUpDownT183.myDimValue = 2
        Me.NumericUpDownT183.myEnabled = True
        Me.NumericUpDownT183.myOffset = 0
        Me.NumericUpDownT183.myP = 0
        Me.NumericUpDownT183.Name = "NumericUpDownT183"
        Me.NumericUpDownT183.Size = New System.Drawing.Size(100, 21)
        Me.NumericUpDownT183.TabIndex = 1038
        Me.NumericUpDownT183.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT183, "30.05")
        '
        'NumericUpDownT182
        '
        Me.NumericUpDownT182.AccessibleDescription = ""
        Me.NumericUpDownT182.AccessibleName = ""
        Me.NumericUpDownT182.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT182.DecimalPlaces = 1
        Me.NumericUpDownT182.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT182.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT182.ForeColor_OOR = System.Drawing.Color.Red
    End Sub

End Class
