Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart36()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmVaporeL1))
        Me.LabelT485.myDimValue = 2
        Me.LabelT485.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT485.myFloatingPoint = False
        Me.LabelT485.myFormat = "0.0"
        Me.LabelT485.myItemsCP = Nothing
        Me.LabelT485.myOffset = 0
        Me.LabelT485.myP = 0
        Me.LabelT485.myValue = ""
        Me.LabelT485.Name = "LabelT485"
        Me.LabelT485.Size = New System.Drawing.Size(100, 21)
        Me.LabelT485.TabIndex = 986
        Me.LabelT485.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT485, "28.06")
        '
        'LabelT486
        '
        Me.LabelT486.BackColor = System.Drawing.Color.White
        Me.LabelT486.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT486.Livello = 2
        Me.LabelT486.Location = New System.Drawing.Point(331, 126)
        Me.LabelT486.myB = 0
        Me.LabelT486.myComplemento2 = False
        Me.LabelT486.myDimValue = 2
        Me.LabelT486.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT486.myFloatingPoint = False
        Me.LabelT486.myFormat = "0.0"
        Me.LabelT486.myItemsCP = Nothing
        Me.LabelT486.myOffset = 0
        Me.LabelT486.myP = 0
        Me.LabelT486.myValue = ""
        Me.LabelT486.Name = "LabelT486"
        Me.LabelT486.Size = New System.Drawing.Size(100, 21)
        Me.LabelT486.TabIndex = 985
        Me.LabelT486.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT486, "28.05")
        '
        'LabelT487
        '
        Me.LabelT487.BackColor = System.Drawing.Color.White
        Me.LabelT487.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT487.Livello = 2
        Me.LabelT487.Location = New System.Drawing.Point(331, 102)
        Me.LabelT487.myB = 0
        Me.LabelT487.myComplemento2 = True
        Me.LabelT487.myDimValue = 2
        Me.LabelT487.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelT487.myFloatingPoint = False
        Me.LabelT487.myFormat = "0.0"
        Me.LabelT487.myItemsCP = New String(-1) {}
        Me.LabelT487.myOffset = 0
        Me.LabelT487.myP = 0
        Me.LabelT487.myValue = ""
        Me.LabelT487.Name = "LabelT487"
        Me.LabelT487.Size = New System.Drawing.Size(100, 21)
        Me.LabelT487.TabIndex = 984
        Me.LabelT487.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT487, "28.04")
        '
        'LabelT488
        '
        Me.LabelT488.BackColor = System.Drawing.Color.White
        Me.LabelT488.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT488.Livello = 2
        Me.LabelT488.Location = New System.Drawing.Point(331, 78)
        Me.LabelT488.myB = 0
        Me.LabelT488.myComplemento2 = True
        Me.LabelT488.myDimValue = 2
        Me.LabelT488.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT488.myFloatingPoint = False
        Me.LabelT488.myFormat = "0"
        Me.LabelT488.myItemsCP = New String(-1) {}
        Me.LabelT488.myOffset = 0
        Me.LabelT488.myP = 0
        Me.LabelT488.myValue = ""
        Me.LabelT488.Name = "LabelT488"
        Me.LabelT488.Size = New System.Drawing.Size(100, 21)
        Me.LabelT488.TabIndex = 983
        Me.LabelT488.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT488, "28.03")
        '
        'LabelT489
        '
        Me.LabelT489.BackColor = System.Drawing.Color.White
        Me.LabelT489.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT489.Livello = 2
        Me.LabelT489.Location = New System.Drawing.Point(331, 30)
        Me.LabelT489.myB = 0
        Me.LabelT489.myComplemento2 = False
        Me.LabelT489.myDimValue = 2
        Me.LabelT489.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT489.myFloatingPoint = False
        Me.LabelT489.myFormat = "0"
        Me.LabelT489.myItemsCP = Nothing
        Me.LabelT489.myOffset = 0
        Me.LabelT489.myP = 0
        Me.LabelT489.myValue = ""
        Me.LabelT489.Name = "LabelT489"
        Me.LabelT489.Size = New System.Drawing.Size(100, 21)
        Me.LabelT489.TabIndex = 982
        Me.LabelT489.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT489, "28.01")
        '
        'Label858
        '
        Me.Label858.AutoEllipsis = True
        Me.Label858.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label858.ForeColor = System.Drawing.Color.Black
        Me.Label858.Location = New System.Drawing.Point(30, 54)
        Me.Label858.Name = "Label858"
        Me.Label858.Size = New System.Drawing.Size(300, 21)
        Me.Label858.TabIndex = 981
        Me.Label858.Tag = "614"
        Me.Label858.Text = "Position of EGR actuator (°)"
        Me.Label858.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label858, "28.02")
        '
        'Label859
        '
        Me.Label859.AutoEllipsis = True
        Me.Label859.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label859.ForeColor = System.Drawing.Color.Black
        Me.Label859.Location = New System.Drawing.Point(30, 30)
        Me.Label859.Name = "Label859"
        Me.Label859.Size = New System.Drawing.Size(300, 21)
        Me.Label859.TabIndex = 972
        Me.Label859.Tag = "613"
        Me.Label859.Text = "Burner control phase"
        Me.Label859.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label859, "28.01")
        '
        'Label860
        '
        Me.Label860.AutoEllipsis = True
        Me.Label860.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label860.ForeColor = System.Drawing.Color.Black
        Me.Label860.Location = New System.Drawing.Point(30, 246)
        Me.Label860.Name = "Label860"
        Me.Label860.Size = New System.Drawing.Size(300, 21)
        Me.Label860.TabIndex = 980
        Me.Label860.Tag = "622"
        Me.Label860.Text = "Absolute fan speed"
        Me.Label860.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label860, "28.10")
        '
        'Label861
        '
        Me.Label861.AutoEllipsis = True
        Me.Label861.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label861.ForeColor = System.Drawing.Color.Black
        Me.Label861.Location = New System.Drawing.Point(30, 78)
        Me.Label861.Name = "Label861"
        Me.Label861.Size = New System.Drawing.Size(300, 21)
        Me.Label861.TabIndex = 973
        Me.Label861.Tag = "615"
        Me.Label861.Text = "Position of Air actuator (°)"
        Me.Label861.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label861, "28.03")
        '
        'Label862
        '
        Me.Label862.AutoEllipsis = True
        Me.Label862.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label862.ForeColor = System.Drawing.Color.Black
        Me.Label862.Location = New System.Drawing.Point(30, 222)
        Me.Label862.Name = "Label862"
        Me.Label862.Size = New System.Drawing.Size(300, 21)
        Me.Label862.TabIndex = 979
        Me.Label862.Tag = "621"
        Me.Label862.Text = "Lock phase"
        Me.Label862.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label862, "28.09")
        '
        'Label863
        '
        Me.Label863.AutoEllipsis = True
        Me.Label863.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label863.ForeColor = System.Drawing.Color.Black
        Me.Label863.Location = New System.Drawing.Point(30, 102)
        Me.Label863.Name = "Label863"
        Me.Label863.Size = New System.Drawing.Size(300, 21)
        Me.Label863.TabIndex = 974
        Me.Label863.Tag = "616"
        Me.Label863.Text = "Percentage of fan speed (%)"
        Me.Label863.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label863, "28.04")
        '
        'Label864
        '
        Me.Label864.AutoEllipsis = True
        Me.Label864.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label864.ForeColor = System.Drawing.Color.Black
        Me.Label864.Location = New System.Drawing.Point(30, 198)
        Me.Label864.Name = "Label864"
        Me.Label864.Size = New System.Drawing.Size(300, 21)
        Me.Label864.TabIndex = 978
        Me.Label864.Tag = "620"
        Me.Label864.Text = "Lock diagnostic code"
        Me.Label864.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label864, "28.08")
        '
        'Label865
        '
        Me.Label865.AutoEllipsis = True
        Me.Label865.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label865.ForeColor = System.Drawing.Color.Black
        Me.Label865.Location = New System.Drawing.Point(30, 126)
        Me.Label865.Name = "Label865"
        Me.Label865.Size = New System.Drawing.Size(300, 21)
        Me.Label865.TabIndex = 975
        Me.Label865.Tag = "617"
        Me.Label865.Text = "Current output (%)   "
        Me.Label865.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label865, "28.05")
        '
        'Label866
        '
        Me.Label866.AutoEllipsis = True
        Me.Label866.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label866.ForeColor = System.Drawing.Color.Black
        Me.Label866.Location = New System.Drawing.Point(30, 174)
        Me.Label866.Name = "Label866"
        Me.Label866.Size = New System.Drawing.Size(300, 21)
        Me.Label866.TabIndex = 977
        Me.Label866.Tag = "619"
        Me.Label866.Text = "Lock code"
        Me.Label866.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label866, "28.07")
        '
        'Label867
        '
        Me.Label867.AutoEllipsis = True
        Me.Label867.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label867.ForeColor = System.Drawing.Color.Black
        Me.Label867.Location = New System.Drawing.Point(30, 150)
        Me.Label867.Name = "Label867"
        Me.Label867.Size = New System.Drawing.Size(300, 21)
        Me.Label867.TabIndex = 976
        Me.Label867.Tag = "618"
        Me.Label867.Text = "Flame signal (%) "
        Me.Label867.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label867, "28.06")
        '
        'TP_LMV37_Allarmi
        '
        Me.TP_LMV37_Allarmi.BackColor = System.Drawing.Color.Lavender
        Me.TP_LMV37_Allarmi.Controls.Add(Me.ButtonAA)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.Label857)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.Label856)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.Label855)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.Label854)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.Label829)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.Label830)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.Label831)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.Label832)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.Label833)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.Label834)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.Label835)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.Label836)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.Label837)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.Label838)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.Label839)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.Label840)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.Label841)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.Label842)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.Label843)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.Label844)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.Label845)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.Label846)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.Label847)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.Label848)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.Label849)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.Label850)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.Label851)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.Label852)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.Label853)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT455)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT456)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT457)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT458)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT459)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT460)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT461)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT462)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT463)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT464)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT465)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT466)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT467)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT468)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT469)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT470)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT471)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT472)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT473)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT474)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT475)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT476)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT477)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT478)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT479)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT430)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT431)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT432)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT433)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT434)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT435)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT436)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT437)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT438)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT439)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT440)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT441)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT442)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT443)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT444)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT445)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT446)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT447)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT448)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT449)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT450)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT451)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT452)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT453)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT454)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT405)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT406)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT407)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT408)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT409)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT410)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT411)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT412)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT413)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT414)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT415)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT416)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT417)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT418)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT419)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT420)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT421)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT422)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT423)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT424)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT425)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT426)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT427)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT428)
        Me.TP_LMV37_Allarmi.Controls.Add(Me.LabelT429)
        Me.TP_LMV37_Allarmi.Location = New System.Drawing.Point(4, 22)
        Me.TP_LMV37_Allarmi.Name = "TP_LMV37_Allarmi"
        Me.TP_LMV37_Allarmi.Padding = New System.Windows.Forms.Padding(3)
        Me.TP_LMV37_Allarmi.Size = New System.Drawing.Size(1144, 525)
        Me.TP_LMV37_Allarmi.TabIndex = 1
        Me.TP_LMV37_Allarmi.Tag = "611"
        Me.TP_LMV37_Allarmi.Text = "ALLARMI"
        '
        'ButtonAA
        '
        Me.ButtonAA.AutoEllipsis = True
        Me.ButtonAA.BackColor = System.Drawing.Color.White
        Me.ButtonAA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonAA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAA.Image = CType(resources.GetObject("ButtonAA.Image"), System.Drawing.Image)
        Me.ButtonAA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonAA.Location = New System.Drawing.Point(930, 24)
        Me.ButtonAA.Name = "ButtonAA"
        Me.ButtonAA.Size = New System.Drawing.Size(160, 29)
        Me.ButtonAA.TabIndex = 1320
        Me.ButtonAA.Tag = "631"
        Me.ButtonAA.Text = "AGGIORNA ALLARMI"
        Me.ButtonAA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonAA.UseVisualStyleBackColor = False
        '
        'Label857
        '
        Me.Label857.AutoEllipsis = True
        Me.Label857.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label857.ForeColor = System.Drawing.Color.Blue
        Me.Label857.Location = New System.Drawing.Point(365, 24)
        Me.Label857.Name = "Label857"
        Me.Label857.Size = New System.Drawing.Size(100, 28)
        Me.Label857.TabIndex = 1318
        Me.Label857.Tag = "626"
        Me.Label857.Text = "Error phase"
        Me.Label857.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label856
        '
        Me.Label856.AutoEllipsis = True
        Me.Label856.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label856.ForeColor = System.Drawing.Color.Blue
        Me.Label856.Location = New System.Drawing.Point(255, 24)
        Me.Label856.Name = "Label856"
        Me.Label856.Size = New System.Drawing.Size(100, 28)
        Me.Label856.TabIndex = 1292
        Me.Label856.Tag = "625"
        Me.Label856.Text = "Diagnostic code"
        Me.Label856.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label855
        '
        Me.Label855.AutoEllipsis = True
        Me.Label855.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label855.ForeColor = System.Drawing.Color.Blue
        Me.Label855.Location = New System.Drawing.Point(145, 24)
        Me.Label855.Name = "Label855"
        Me.Label855.Size = New System.Drawing.Size(100, 28)
        Me.Label855.TabIndex = 1266
        Me.Label855.Tag = "624"
        Me.Label855.Text = "Error code"
        Me.Label855.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label854
        '
        Me.Label854.AutoEllipsis = True
        Me.Label854.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label854.ForeColor = System.Drawing.Color.Blue
        Me.Label854.Location = New System.Drawing.Point(35, 24)
        Me.Label854.Name = "Label854"
        Me.Label854.Size = New System.Drawing.Size(100, 28)
        Me.Label854.TabIndex = 1265
        Me.Label854.Tag = "623"
        Me.Label854.Text = "Current error"
        Me.Label854.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label829
        '
        Me.Label829.AutoEllipsis = True
        Me.Label829.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label829.ForeColor = System.Drawing.Color.Black
        Me.Label829.Location = New System.Drawing.Point(35, 486)
        Me.Label829.Name = "Label829"
        Me.Label829.Size = New System.Drawing.Size(100, 17)
        Me.Label829.TabIndex = 1254
        Me.Label829.Tag = ""
        Me.Label829.Text = "24"
        Me.Label829.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label830
        '
        Me.Label830.AutoEllipsis = True
        Me.Label830.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label830.ForeColor = System.Drawing.Color.Black
        Me.Label830.Location = New System.Drawing.Point(35, 468)
        Me.Label830.Name = "Label830"
        Me.Label830.Size = New System.Drawing.Size(100, 17)
        Me.Label830.TabIndex = 1253
        Me.Label830.Tag = ""
        Me.Label830.Text = "23"
        Me.Label830.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label831
        '
        Me.Label831.AutoEllipsis = True
        Me.Label831.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label831.ForeColor = System.Drawing.Color.Black
        Me.Label831.Location = New System.Drawing.Point(35, 450)
        Me.Label831.Name = "Label831"
        Me.Label831.Size = New System.Drawing.Size(100, 17)
        Me.Label831.TabIndex = 1252
        Me.Label831.Tag = ""
        Me.Label831.Text = "22"
        Me.Label831.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label832
        '
        Me.Label832.AutoEllipsis = True
        Me.Label832.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label832.ForeColor = System.Drawing.Color.Black
        Me.Label832.Location = New System.Drawing.Point(35, 432)
        Me.Label832.Name = "Label832"
        Me.Label832.Size = New System.Drawing.Size(100, 17)
        Me.Label832.TabIndex = 1251
        Me.Label832.Tag = ""
        Me.Label832.Text = "21"
        Me.Label832.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label833
        '
        Me.Label833.AutoEllipsis = True
        Me.Label833.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label833.ForeColor = System.Drawing.Color.Black
        Me.Label833.Location = New System.Drawing.Point(35, 414)
        Me.Label833.Name = "Label833"
        Me.Label833.Size = New System.Drawing.Size(100, 17)
        Me.Label833.TabIndex = 1250
        Me.Label833.Tag = ""
        Me.Label833.Text = "20"
        Me.Label833.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label834
        '
        Me.Label834.AutoEllipsis = True
        Me.Label834.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label834.ForeColor = System.Drawing.Color.Black
        Me.Label834.Location = New System.Drawing.Point(35, 396)
        Me.Label834.Name = "Label834"
        Me.Label834.Size = New System.Drawing.Size(100, 17)
        Me.Label834.TabIndex = 1249
        Me.Label834.Tag = ""
        Me.Label834.Text = "19"
        Me.Label834.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label835
        '
        Me.Label835.AutoEllipsis = True
        Me.Label835.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label835.ForeColor = System.Drawing.Color.Black
        Me.Label835.Location = New System.Drawing.Point(35, 378)
        Me.Label835.Name = "Label835"
        Me.Label835.Size = New System.Drawing.Size(100, 17)
        Me.Label835.TabIndex = 1248
        Me.Label835.Tag = ""
        Me.Label835.Text = "18"
        Me.Label835.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label836
        '
        Me.Label836.AutoEllipsis = True
        Me.Label836.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label836.ForeColor = System.Drawing.Color.Black
        Me.Label836.Location = New System.Drawing.Point(35, 270)
        Me.Label836.Name = "Label836"
        Me.Label836.Size = New System.Drawing.Size(100, 17)
        Me.Label836.TabIndex = 1242
        Me.Label836.Tag = ""
        Me.Label836.Text = "12"
        Me.Label836.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label837
        '
        Me.Label837.AutoEllipsis = True
        Me.Label837.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label837.ForeColor = System.Drawing.Color.Black
        Me.Label837.Location = New System.Drawing.Point(35, 252)
        Me.Label837.Name = "Label837"
        Me.Label837.Size = New System.Drawing.Size(100, 17)
        Me.Label837.TabIndex = 1241
        Me.Label837.Tag = ""
        Me.Label837.Text = "11"
        Me.Label837.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label838
        '
        Me.Label838.AutoEllipsis = True
        Me.Label838.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label838.ForeColor = System.Drawing.Color.Black
        Me.Label838.Location = New System.Drawing.Point(35, 54)
        Me.Label838.Name = "Label838"
        Me.Label838.Size = New System.Drawing.Size(100, 17)
        Me.Label838.TabIndex = 1230
        Me.Label838.Tag = ""
        Me.Label838.Text = "0"
        Me.Label838.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label839
        '
        Me.Label839.AutoEllipsis = True
        Me.Label839.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label839.ForeColor = System.Drawing.Color.Black
        Me.Label839.Location = New System.Drawing.Point(35, 288)
        Me.Label839.Name = "Label839"
        Me.Label839.Size = New System.Drawing.Size(100, 17)
        Me.Label839.TabIndex = 1243
        Me.Label839.Tag = ""
        Me.Label839.Text = "13"
        Me.Label839.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label840
        '
        Me.Label840.AutoEllipsis = True
        Me.Label840.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label840.ForeColor = System.Drawing.Color.Black
        Me.Label840.Location = New System.Drawing.Point(35, 234)
        Me.Label840.Name = "Label840"
        Me.Label840.Size = New System.Drawing.Size(100, 17)
        Me.Label840.TabIndex = 1240
        Me.Label840.Tag = ""
        Me.Label840.Text = "10"
        Me.Label840.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label841
        '
        Me.Label841.AutoEllipsis = True
        Me.Label841.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label841.ForeColor = System.Drawing.Color.Black
        Me.Label841.Location = New System.Drawing.Point(35, 72)
        Me.Label841.Name = "Label841"
        Me.Label841.Size = New System.Drawing.Size(100, 17)
        Me.Label841.TabIndex = 1231
        Me.Label841.Tag = ""
        Me.Label841.Text = "1"
        Me.Label841.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label842
        '
        Me.Label842.AutoEllipsis = True
        Me.Label842.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label842.ForeColor = System.Drawing.Color.Black
        Me.Label842.Location = New System.Drawing.Point(35, 306)
        Me.Label842.Name = "Label842"
        Me.Label842.Size = New System.Drawing.Size(100, 17)
        Me.Label842.TabIndex = 1244
        Me.Label842.Tag = ""
        Me.Label842.Text = "14"
        Me.Label842.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label843
        '
        Me.Label843.AutoEllipsis = True
        Me.Label843.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label843.ForeColor = System.Drawing.Color.Black
        Me.Label843.Location = New System.Drawing.Point(35, 216)
        Me.Label843.Name = "Label843"
        Me.Label843.Size = New System.Drawing.Size(100, 17)
        Me.Label843.TabIndex = 1239
        Me.Label843.Tag = ""
        Me.Label843.Text = "9"
        Me.Label843.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label844
        '
        Me.Label844.AutoEllipsis = True
        Me.Label844.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label844.ForeColor = System.Drawing.Color.Black
        Me.Label844.Location = New System.Drawing.Point(35, 90)
        Me.Label844.Name = "Label844"
        Me.Label844.Size = New System.Drawing.Size(100, 17)
        Me.Label844.TabIndex = 1232
        Me.Label844.Tag = ""
        Me.Label844.Text = "2"
        Me.Label844.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label845
        '
        Me.Label845.AutoEllipsis = True
        Me.Label845.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label845.ForeColor = System.Drawing.Color.Black
        Me.Label845.Location = New System.Drawing.Point(35, 324)
        Me.Label845.Name = "Label845"
        Me.Label845.Size = New System.Drawing.Size(100, 17)
        Me.Label845.TabIndex = 1245
        Me.Label845.Tag = ""
        Me.Label845.Text = "15"
        Me.Label845.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label846
        '
        Me.Label846.AutoEllipsis = True
        Me.Label846.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label846.ForeColor = System.Drawing.Color.Black
        Me.Label846.Location = New System.Drawing.Point(35, 198)
        Me.Label846.Name = "Label846"
        Me.Label846.Size = New System.Drawing.Size(100, 17)
        Me.Label846.TabIndex = 1238
        Me.Label846.Tag = ""
        Me.Label846.Text = "8"
        Me.Label846.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label847
        '
        Me.Label847.AutoEllipsis = True
        Me.Label847.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label847.ForeColor = System.Drawing.Color.Black
        Me.Label847.Location = New System.Drawing.Point(35, 108)
        Me.Label847.Name = "Label847"
        Me.Label847.Size = New System.Drawing.Size(100, 17)
        Me.Label847.TabIndex = 1233
        Me.Label847.Tag = ""
        Me.Label847.Text = "3"
        Me.Label847.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label848
        '
        Me.Label848.AutoEllipsis = True
        Me.Label848.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label848.ForeColor = System.Drawing.Color.Black
        Me.Label848.Location = New System.Drawing.Point(35, 342)
        Me.Label848.Name = "Label848"
        Me.Label848.Size = New System.Drawing.Size(100, 17)
        Me.Label848.TabIndex = 1246
        Me.Label848.Tag = ""
        Me.Label848.Text = "16"
        Me.Label848.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label849
        '
        Me.Label849.AutoEllipsis = True
        Me.Label849.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label849.ForeColor = System.Drawing.Color.Black
        Me.Label849.Location = New System.Drawing.Point(35, 180)
        Me.Label849.Name = "Label849"
        Me.Label849.Size = New System.Drawing.Size(100, 17)
        Me.Label849.TabIndex = 1237
        Me.Label849.Tag = ""
        Me.Label849.Text = "7"
        Me.Label849.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label850
        '
        Me.Label850.AutoEllipsis = True
        Me.Label850.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label850.ForeColor = System.Drawing.Color.Black
        Me.Label850.Location = New System.Drawing.Point(35, 126)
        Me.Label850.Name = "Label850"
        Me.Label850.Size = New System.Drawing.Size(100, 17)
        Me.Label850.TabIndex = 1234
        Me.Label850.Tag = ""
        Me.Label850.Text = "4"
        Me.Label850.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label851
        '
        Me.Label851.AutoEllipsis = True
        Me.Label851.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label851.ForeColor = System.Drawing.Color.Black
        Me.Label851.Location = New System.Drawing.Point(35, 360)
        Me.Label851.Name = "Label851"
        Me.Label851.Size = New System.Drawing.Size(100, 17)
        Me.Label851.TabIndex = 1247
        Me.Label851.Tag = ""
        Me.Label851.Text = "17"
        Me.Label851.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label852
        '
        Me.Label852.AutoEllipsis = True
        Me.Label852.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label852.ForeColor = System.Drawing.Color.Black
        Me.Label852.Location = New System.Drawing.Point(35, 162)
        Me.Label852.Name = "Label852"
        Me.Label852.Size = New System.Drawing.Size(100, 17)
        Me.Label852.TabIndex = 1236
        Me.Label852.Tag = ""
        Me.Label852.Text = "6"
        Me.Label852.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label853
        '
        Me.Label853.AutoEllipsis = True
        Me.Label853.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label853.ForeColor = System.Drawing.Color.Black
        Me.Label853.Location = New System.Drawing.Point(35, 144)
        Me.Label853.Name = "Label853"
        Me.Label853.Size = New System.Drawing.Size(100, 17)
        Me.Label853.TabIndex = 1235
        Me.Label853.Tag = ""
        Me.Label853.Text = "5"
        Me.Label853.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelT455
        '
        Me.LabelT455.BackColor = System.Drawing.Color.White
        Me.LabelT455.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT455.Livello = 2
        Me.LabelT455.Location = New System.Drawing.Point(365, 486)
        Me.LabelT455.myB = 0
        Me.LabelT455.myComplemento2 = False
        Me.LabelT455.myDimValue = 2
        Me.LabelT455.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT455.myFloatingPoint = False
        Me.LabelT455.myFormat = "0"
        Me.LabelT455.myItemsCP = New String(-1) {}
        Me.LabelT455.myOffset = 0
        Me.LabelT455.myP = 0
        Me.LabelT455.myValue = ""
        Me.LabelT455.Name = "LabelT455"
        Me.LabelT455.Size = New System.Drawing.Size(100, 17)
        Me.LabelT455.TabIndex = 1317
        Me.LabelT455.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT455, "29.75")
        '
        'LabelT456
        '
        Me.LabelT456.BackColor = System.Drawing.Color.White
        Me.LabelT456.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT456.Livello = 2
        Me.LabelT456.Location = New System.Drawing.Point(365, 468)
        Me.LabelT456.myB = 0
        Me.LabelT456.myComplemento2 = False
        Me.LabelT456.myDimValue = 2
        Me.LabelT456.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT456.myFloatingPoint = False
        Me.LabelT456.myFormat = "0"
        Me.LabelT456.myItemsCP = New String(-1) {}
        Me.LabelT456.myOffset = 0
        Me.LabelT456.myP = 0
        Me.LabelT456.myValue = ""
        Me.LabelT456.Name = "LabelT456"
        Me.LabelT456.Size = New System.Drawing.Size(100, 17)
        Me.LabelT456.TabIndex = 1316
        Me.LabelT456.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT456, "29.72")
        '
        'LabelT457
        '
        Me.LabelT457.BackColor = System.Drawing.Color.White
        Me.LabelT457.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT457.Livello = 2
        Me.LabelT457.Location = New System.Drawing.Point(365, 450)
        Me.LabelT457.myB = 0
        Me.LabelT457.myComplemento2 = False
        Me.LabelT457.myDimValue = 2
        Me.LabelT457.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT457.myFloatingPoint = False
        Me.LabelT457.myFormat = "0"
        Me.LabelT457.myItemsCP = New String(-1) {}
        Me.LabelT457.myOffset = 0
        Me.LabelT457.myP = 0
        Me.LabelT457.myValue = ""
        Me.LabelT457.Name = "LabelT457"
        Me.LabelT457.Size = New System.Drawing.Size(100, 17)
        Me.LabelT457.TabIndex = 1315
        Me.LabelT457.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT457, "29.69")
        '
        'LabelT458
        '
        Me.LabelT458.BackColor = System.Drawing.Color.White
        Me.LabelT458.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT458.Livello = 2
        Me.LabelT458.Location = New System.Drawing.Point(365, 432)
        Me.LabelT458.myB = 0
        Me.LabelT458.myComplemento2 = False
        Me.LabelT458.myDimValue = 2
        Me.LabelT458.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT458.myFloatingPoint = False
        Me.LabelT458.myFormat = "0"
        Me.LabelT458.myItemsCP = New String(-1) {}
        Me.LabelT458.myOffset = 0
        Me.LabelT458.myP = 0
        Me.LabelT458.myValue = ""
        Me.LabelT458.Name = "LabelT458"
        Me.LabelT458.Size = New System.Drawing.Size(100, 17)
        Me.LabelT458.TabIndex = 1314
        Me.LabelT458.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT458, "29.66")
        '
        'LabelT459
        '
        Me.LabelT459.BackColor = System.Drawing.Color.White
        Me.LabelT459.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT459.Livello = 2
        Me.LabelT459.Location = New System.Drawing.Point(365, 414)
        Me.LabelT459.myB = 0
        Me.LabelT459.myComplemento2 = False
        Me.LabelT459.myDimValue = 2
        Me.LabelT459.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT459.myFloatingPoint = False
        Me.LabelT459.myFormat = "0"
        Me.LabelT459.myItemsCP = New String(-1) {}
        Me.LabelT459.myOffset = 0
        Me.LabelT459.myP = 0
        Me.LabelT459.myValue = ""
        Me.LabelT459.Name = "LabelT459"
        Me.LabelT459.Size = New System.Drawing.Size(100, 17)
        Me.LabelT459.TabIndex = 1313
        Me.LabelT459.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT459, "29.63")
        '
        'LabelT460
        '
        Me.LabelT460.BackColor = System.Drawing.Color.White
        Me.LabelT460.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT460.Livello = 2
        Me.LabelT460.Location = New System.Drawing.Point(365, 396)
        Me.LabelT460.myB = 0
        Me.LabelT460.myComplemento2 = False
        Me.LabelT460.myDimValue = 2
        Me.LabelT460.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT460.myFloatingPoint = False
        Me.LabelT460.myFormat = "0"
        Me.LabelT460.myItemsCP = New String(-1) {}
        Me.LabelT460.myOffset = 0
        Me.LabelT460.myP = 0
        Me.LabelT460.myValue = ""
        Me.LabelT460.Name = "LabelT460"
        Me.LabelT460.Size = New System.Drawing.Size(100, 17)
        Me.LabelT460.TabIndex = 1312
        Me.LabelT460.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT460, "29.60")
        '
        'LabelT461
        '
        Me.LabelT461.BackColor = System.Drawing.Color.White
        Me.LabelT461.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT461.Livello = 2
        Me.LabelT461.Location = New System.Drawing.Point(365, 378)
        Me.LabelT461.myB = 0
        Me.LabelT461.myComplemento2 = False
        Me.LabelT461.myDimValue = 2
        Me.LabelT461.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT461.myFloatingPoint = False
        Me.LabelT461.myFormat = "0"
        Me.LabelT461.myItemsCP = New String(-1) {}
        Me.LabelT461.myOffset = 0
        Me.LabelT461.myP = 0
        Me.LabelT461.myValue = ""
        Me.LabelT461.Name = "LabelT461"
        Me.LabelT461.Size = New System.Drawing.Size(100, 17)
        Me.LabelT461.TabIndex = 1311
        Me.LabelT461.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT461, "29.57")
        '
        'LabelT462
        '
        Me.LabelT462.BackColor = System.Drawing.Color.White
        Me.LabelT462.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT462.Livello = 2
        Me.LabelT462.Location = New System.Drawing.Point(365, 360)
        Me.LabelT462.myB = 0
        Me.LabelT462.myComplemento2 = False
        Me.LabelT462.myDimValue = 2
        Me.LabelT462.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT462.myFloatingPoint = False
        Me.LabelT462.myFormat = "0"
        Me.LabelT462.myItemsCP = New String(-1) {}
        Me.LabelT462.myOffset = 0
        Me.LabelT462.myP = 0
        Me.LabelT462.myValue = ""
        Me.LabelT462.Name = "LabelT462"
        Me.LabelT462.Size = New System.Drawing.Size(100, 17)
        Me.LabelT462.TabIndex = 1310
        Me.LabelT462.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT462, "29.54")
        '
        'LabelT463
        '
        Me.LabelT463.BackColor = System.Drawing.Color.White
        Me.LabelT463.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT463.Livello = 2
        Me.LabelT463.Location = New System.Drawing.Point(365, 342)
        Me.LabelT463.myB = 0
        Me.LabelT463.myComplemento2 = False
        Me.LabelT463.myDimValue = 2
        Me.LabelT463.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT463.myFloatingPoint = False
        Me.LabelT463.myFormat = "0"
        Me.LabelT463.myItemsCP = New String(-1) {}
        Me.LabelT463.myOffset = 0
        Me.LabelT463.myP = 0
        Me.LabelT463.myValue = ""
        Me.LabelT463.Name = "LabelT463"
        Me.LabelT463.Size = New System.Drawing.Size(100, 17)
        Me.LabelT463.TabIndex = 1309
        Me.LabelT463.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT463, "29.51")
        '
        'LabelT464
        '
        Me.LabelT464.BackColor = System.Drawing.Color.White
        Me.LabelT464.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT464.Livello = 2
        Me.LabelT464.Location = New System.Drawing.Point(365, 324)
        Me.LabelT464.myB = 0
        Me.LabelT464.myComplemento2 = False
        Me.LabelT464.myDimValue = 2
        Me.LabelT464.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT464.myFloatingPoint = False
        Me.LabelT464.myFormat = "0"
        Me.LabelT464.myItemsCP = New String(-1) {}
        Me.LabelT464.myOffset = 0
        Me.LabelT464.myP = 0
        Me.LabelT464.myValue = ""
        Me.LabelT464.Name = "LabelT464"
        Me.LabelT464.Size = New System.Drawing.Size(100, 17)
        Me.LabelT464.TabIndex = 1308
        Me.LabelT464.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT464, "29.48")
        '
        'LabelT465
        '
        Me.LabelT465.BackColor = System.Drawing.Color.White
        Me.LabelT465.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT465.Livello = 2
        Me.LabelT465.Location = New System.Drawing.Point(365, 306)
        Me.LabelT465.myB = 0
        Me.LabelT465.myComplemento2 = False
        Me.LabelT465.myDimValue = 2
        Me.LabelT465.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT465.myFloatingPoint = False
        Me.LabelT465.myFormat = "0"
        Me.LabelT465.myItemsCP = New String(-1) {}
        Me.LabelT465.myOffset = 0
        Me.LabelT465.myP = 0
        Me.LabelT465.myValue = ""
        Me.LabelT465.Name = "LabelT465"
        Me.LabelT465.Size = New System.Drawing.Size(100, 17)
        Me.LabelT465.TabIndex = 1307
        Me.LabelT465.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT465, "29.45")
        '
        'LabelT466
        '
        Me.LabelT466.BackColor = System.Drawing.Color.White
        Me.LabelT466.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT466.Livello = 2
        Me.LabelT466.Location = New System.Drawing.Point(365, 288)
        Me.LabelT466.myB = 0
        Me.LabelT466.myComplemento2 = False
        Me.LabelT466.myDimValue = 2
        Me.LabelT466.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT466.myFloatingPoint = False
        Me.LabelT466.myFormat = "0"
        Me.LabelT466.myItemsCP = New String(-1) {}
        Me.LabelT466.myOffset = 0
        Me.LabelT466.myP = 0
        Me.LabelT466.myValue = ""
        Me.LabelT466.Name = "LabelT466"
        Me.LabelT466.Size = New System.Drawing.Size(100, 17)
        Me.LabelT466.TabIndex = 1306
        Me.LabelT466.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT466, "29.42")
        '
        'LabelT467
        '
        Me.LabelT467.BackColor = System.Drawing.Color.White
        Me.LabelT467.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT467.Livello = 2
        Me.LabelT467.Location = New System.Drawing.Point(365, 270)
        Me.LabelT467.myB = 0
        Me.LabelT467.myComplemento2 = False
        Me.LabelT467.myDimValue = 2
        Me.LabelT467.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT467.myFloatingPoint = False
        Me.LabelT467.myFormat = "0"
        Me.LabelT467.myItemsCP = New String(-1) {}
        Me.LabelT467.myOffset = 0
        Me.LabelT467.myP = 0
        Me.LabelT467.myValue = ""
        Me.LabelT467.Name = "LabelT467"
        Me.LabelT467.Size = New System.Drawing.Size(100, 17)
        Me.LabelT467.TabIndex = 1305
        Me.LabelT467.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTipPar.SetToolTip(Me.LabelT467, "29.39")
        '
        'LabelT468
        '
        Me.LabelT468.BackColor = System.Drawing.Color.White
        Me.LabelT468.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelT468.Livello = 2
        Me.LabelT468.Location = New System.Drawing.Point(365, 252)
        Me.LabelT468.myB = 0
        Me.LabelT468.myComplemento2 = False
        Me.LabelT468.myDimValue = 2
        Me.LabelT468.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelT468.myFloatingPoint = False
        Me.LabelT468.myFormat = "0"
        Me.LabelT468.myItemsCP = New String(-1) {}
        Me.LabelT468.myOffset = 0
        Me.LabelT468.myP = 0
        Me.LabelT468.myValue = ""
        Me.LabelT468.Name = "LabelT468"
    End Sub

End Class
