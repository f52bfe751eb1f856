Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmVaporeL1))
        Me.NumericUpDownT448.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT448.myB = 0
        Me.NumericUpDownT448.myDimValue = 1
        Me.NumericUpDownT448.myEnabled = True
        Me.NumericUpDownT448.myOffset = 0
        Me.NumericUpDownT448.myP = 0
        Me.NumericUpDownT448.Name = "NumericUpDownT448"
        Me.NumericUpDownT448.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT448.TabIndex = 514
        Me.NumericUpDownT448.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT448, "07.01")
        Me.NumericUpDownT448.Value = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDownT447.AccessibleDescription = ""
        Me.NumericUpDownT447.AccessibleName = ""
        Me.NumericUpDownT447.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT447.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT447.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT447.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT447.ItemsCP = Nothing
        Me.NumericUpDownT447.Livello = 2
        Me.NumericUpDownT447.Location = New System.Drawing.Point(375, 100)
        Me.NumericUpDownT447.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT447.myB = 0
        Me.NumericUpDownT447.myDimValue = 1
        Me.NumericUpDownT447.myEnabled = True
        Me.NumericUpDownT447.myOffset = 0
        Me.NumericUpDownT447.myP = 0
        Me.NumericUpDownT447.Name = "NumericUpDownT447"
        Me.NumericUpDownT447.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT447.TabIndex = 516
        Me.NumericUpDownT447.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT447, "07.02")
        Me.NumericUpDownT447.Value = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDownT438.AccessibleDescription = ""
        Me.NumericUpDownT438.AccessibleName = ""
        Me.NumericUpDownT438.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT438.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT438.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT438.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT438.ItemsCP = Nothing
        Me.NumericUpDownT438.Livello = 2
        Me.NumericUpDownT438.Location = New System.Drawing.Point(375, 250)
        Me.NumericUpDownT438.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDownT438.myB = 0
        Me.NumericUpDownT438.myDimValue = 2
        Me.NumericUpDownT438.myEnabled = True
        Me.NumericUpDownT438.myOffset = 0
        Me.NumericUpDownT438.myP = 0
        Me.NumericUpDownT438.Name = "NumericUpDownT438"
        Me.NumericUpDownT438.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT438.TabIndex = 398
        Me.NumericUpDownT438.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT438, "07.08")
        Me.NumericUpDownT438.Value = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDownT444.AccessibleDescription = ""
        Me.NumericUpDownT444.AccessibleName = ""
        Me.NumericUpDownT444.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT444.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT444.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT444.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT444.ItemsCP = Nothing
        Me.NumericUpDownT444.Livello = 2
        Me.NumericUpDownT444.Location = New System.Drawing.Point(375, 175)
        Me.NumericUpDownT444.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDownT444.myB = 0
        Me.NumericUpDownT444.myDimValue = 2
        Me.NumericUpDownT444.myEnabled = True
        Me.NumericUpDownT444.myOffset = 0
        Me.NumericUpDownT444.myP = 0
        Me.NumericUpDownT444.Name = "NumericUpDownT444"
        Me.NumericUpDownT444.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT444.TabIndex = 522
        Me.NumericUpDownT444.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT444, "07.05")
        Me.NumericUpDownT444.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.NumericUpDownT446.AccessibleDescription = ""
        Me.NumericUpDownT446.AccessibleName = ""
        Me.NumericUpDownT446.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT446.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT446.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT446.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT446.ItemsCP = Nothing
        Me.NumericUpDownT446.Livello = 2
        Me.NumericUpDownT446.Location = New System.Drawing.Point(375, 125)
        Me.NumericUpDownT446.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDownT446.myB = 0
        Me.NumericUpDownT446.myDimValue = 2
        Me.NumericUpDownT446.myEnabled = True
        Me.NumericUpDownT446.myOffset = 0
        Me.NumericUpDownT446.myP = 0
        Me.NumericUpDownT446.Name = "NumericUpDownT446"
        Me.NumericUpDownT446.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT446.TabIndex = 518
        Me.NumericUpDownT446.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT446, "07.03")
        Me.NumericUpDownT446.Value = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.NumericUpDownT439.AccessibleDescription = ""
        Me.NumericUpDownT439.AccessibleName = ""
        Me.NumericUpDownT439.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT439.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT439.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT439.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT439.ItemsCP = Nothing
        Me.NumericUpDownT439.Livello = 2
        Me.NumericUpDownT439.Location = New System.Drawing.Point(375, 225)
        Me.NumericUpDownT439.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericUpDownT439.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT439.myB = 0
        Me.NumericUpDownT439.myDimValue = 2
        Me.NumericUpDownT439.myEnabled = True
        Me.NumericUpDownT439.myOffset = 0
        Me.NumericUpDownT439.myP = 0
        Me.NumericUpDownT439.Name = "NumericUpDownT439"
        Me.NumericUpDownT439.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT439.TabIndex = 396
        Me.NumericUpDownT439.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT439, "07.07")
        Me.NumericUpDownT439.Value = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDownT445.AccessibleDescription = ""
        Me.NumericUpDownT445.AccessibleName = ""
        Me.NumericUpDownT445.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT445.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT445.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT445.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT445.ItemsCP = Nothing
        Me.NumericUpDownT445.Livello = 2
        Me.NumericUpDownT445.Location = New System.Drawing.Point(375, 150)
        Me.NumericUpDownT445.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericUpDownT445.myB = 0
        Me.NumericUpDownT445.myDimValue = 2
        Me.NumericUpDownT445.myEnabled = True
        Me.NumericUpDownT445.myOffset = 0
        Me.NumericUpDownT445.myP = 0
        Me.NumericUpDownT445.Name = "NumericUpDownT445"
        Me.NumericUpDownT445.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT445.TabIndex = 520
        Me.NumericUpDownT445.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT445, "07.04")
        Me.NumericUpDownT445.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.TP_Gen_PO.AccessibleDescription = ""
        Me.TP_Gen_PO.BackColor = System.Drawing.Color.Lavender
        Me.TP_Gen_PO.Controls.Add(Me.PanelCP)
        Me.TP_Gen_PO.Controls.Add(Me.PanelPO)
        Me.TP_Gen_PO.Controls.Add(Me.PictureBox1)
        Me.TP_Gen_PO.Location = New System.Drawing.Point(4, 22)
        Me.TP_Gen_PO.Name = "TP_Gen_PO"
        Me.TP_Gen_PO.Padding = New System.Windows.Forms.Padding(3)
        Me.TP_Gen_PO.Size = New System.Drawing.Size(1148, 548)
        Me.TP_Gen_PO.TabIndex = 10
        Me.TP_Gen_PO.Tag = "225"
        Me.TP_Gen_PO.Text = "PROGRAMMA ORARIO"
        Me.TP_Gen_PO.UseVisualStyleBackColor = True
        Me.PanelCP.Controls.Add(Me.LabelCP7)
        Me.PanelCP.Controls.Add(Me.LabelCP6)
        Me.PanelCP.Controls.Add(Me.LabelCP5)
        Me.PanelCP.Controls.Add(Me.LabelCP4)
        Me.PanelCP.Controls.Add(Me.LabelCP3)
        Me.PanelCP.Controls.Add(Me.LabelCP2)
        Me.PanelCP.Controls.Add(Me.LabelCP1)
        Me.PanelCP.Location = New System.Drawing.Point(121, 166)
        Me.PanelCP.Name = "PanelCP"
        Me.PanelCP.Size = New System.Drawing.Size(99, 156)
        Me.PanelCP.TabIndex = 576
        Me.LabelCP7.AutoEllipsis = True
        Me.LabelCP7.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP7.ForeColor = System.Drawing.Color.Black
        Me.LabelCP7.Location = New System.Drawing.Point(1, 133)
        Me.LabelCP7.Name = "LabelCP7"
        Me.LabelCP7.Size = New System.Drawing.Size(96, 22)
        Me.LabelCP7.TabIndex = 573
        Me.LabelCP7.Tag = "232"
        Me.LabelCP7.Text = "Domenica"
        Me.LabelCP7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelCP6.AutoEllipsis = True
        Me.LabelCP6.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP6.ForeColor = System.Drawing.Color.Black
        Me.LabelCP6.Location = New System.Drawing.Point(1, 111)
        Me.LabelCP6.Name = "LabelCP6"
        Me.LabelCP6.Size = New System.Drawing.Size(96, 22)
        Me.LabelCP6.TabIndex = 572
        Me.LabelCP6.Tag = "231"
        Me.LabelCP6.Text = "Sabato"
        Me.LabelCP6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelCP5.AutoEllipsis = True
        Me.LabelCP5.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP5.ForeColor = System.Drawing.Color.Black
        Me.LabelCP5.Location = New System.Drawing.Point(1, 89)
        Me.LabelCP5.Name = "LabelCP5"
        Me.LabelCP5.Size = New System.Drawing.Size(96, 22)
        Me.LabelCP5.TabIndex = 571
        Me.LabelCP5.Tag = "230"
        Me.LabelCP5.Text = "Venerdì"
        Me.LabelCP5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelCP4.AutoEllipsis = True
        Me.LabelCP4.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP4.ForeColor = System.Drawing.Color.Black
        Me.LabelCP4.Location = New System.Drawing.Point(1, 67)
        Me.LabelCP4.Name = "LabelCP4"
        Me.LabelCP4.Size = New System.Drawing.Size(96, 22)
        Me.LabelCP4.TabIndex = 570
        Me.LabelCP4.Tag = "229"
        Me.LabelCP4.Text = "Giovedì"
        Me.LabelCP4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelCP3.AutoEllipsis = True
        Me.LabelCP3.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP3.ForeColor = System.Drawing.Color.Black
        Me.LabelCP3.Location = New System.Drawing.Point(1, 45)
        Me.LabelCP3.Name = "LabelCP3"
        Me.LabelCP3.Size = New System.Drawing.Size(96, 22)
        Me.LabelCP3.TabIndex = 569
        Me.LabelCP3.Tag = "228"
        Me.LabelCP3.Text = "Mercoledì"
        Me.LabelCP3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelCP2.AutoEllipsis = True
        Me.LabelCP2.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP2.ForeColor = System.Drawing.Color.Black
        Me.LabelCP2.Location = New System.Drawing.Point(1, 23)
        Me.LabelCP2.Name = "LabelCP2"
        Me.LabelCP2.Size = New System.Drawing.Size(96, 22)
        Me.LabelCP2.TabIndex = 568
        Me.LabelCP2.Tag = "227"
        Me.LabelCP2.Text = "Martedì"
        Me.LabelCP2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelCP1.AutoEllipsis = True
        Me.LabelCP1.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP1.ForeColor = System.Drawing.Color.Black
        Me.LabelCP1.Location = New System.Drawing.Point(1, 1)
        Me.LabelCP1.Name = "LabelCP1"
        Me.LabelCP1.Size = New System.Drawing.Size(96, 22)
        Me.LabelCP1.TabIndex = 567
        Me.LabelCP1.Tag = "226"
        Me.LabelCP1.Text = "Lunedì"
        Me.LabelCP1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PanelPO.BackColor = System.Drawing.Color.Lavender
        Me.PanelPO.Controls.Add(Me.P7)
        Me.PanelPO.Controls.Add(Me.P1)
        Me.PanelPO.Controls.Add(Me.P2)
        Me.PanelPO.Controls.Add(Me.P6)
        Me.PanelPO.Controls.Add(Me.P3)
        Me.PanelPO.Controls.Add(Me.P5)
        Me.PanelPO.Controls.Add(Me.P4)
        Me.PanelPO.Enabled = False
        Me.PanelPO.ForeColor = System.Drawing.Color.Black
        Me.PanelPO.Location = New System.Drawing.Point(221, 166)
        Me.PanelPO.Name = "PanelPO"
        Me.PanelPO.Size = New System.Drawing.Size(725, 158)
        Me.PanelPO.TabIndex = 557
        Me.ToolTipPar.SetToolTip(Me.PanelPO, "02.29")
        Me.P7.BackColor = System.Drawing.Color.LightGreen
        Me.P7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P7.Location = New System.Drawing.Point(2, 135)
        Me.P7.Name = "P7"
        Me.P7.Size = New System.Drawing.Size(720, 20)
        Me.P7.TabIndex = 434
        Me.P1.BackColor = System.Drawing.Color.LightGreen
        Me.P1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1.Location = New System.Drawing.Point(2, 3)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(720, 20)
        Me.P1.TabIndex = 3
        Me.P2.BackColor = System.Drawing.Color.LightGreen
        Me.P2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P2.Location = New System.Drawing.Point(2, 25)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(720, 20)
        Me.P2.TabIndex = 4
        Me.P6.BackColor = System.Drawing.Color.LightGreen
        Me.P6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P6.Location = New System.Drawing.Point(2, 113)
        Me.P6.Name = "P6"
        Me.P6.Size = New System.Drawing.Size(720, 20)
        Me.P6.TabIndex = 411
        Me.P3.BackColor = System.Drawing.Color.LightGreen
        Me.P3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P3.Location = New System.Drawing.Point(2, 47)
        Me.P3.Name = "P3"
        Me.P3.Size = New System.Drawing.Size(720, 20)
        Me.P3.TabIndex = 408
        Me.P5.BackColor = System.Drawing.Color.LightGreen
        Me.P5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P5.Location = New System.Drawing.Point(2, 91)
        Me.P5.Name = "P5"
        Me.P5.Size = New System.Drawing.Size(720, 20)
        Me.P5.TabIndex = 410
        Me.P4.BackColor = System.Drawing.Color.LightGreen
        Me.P4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P4.Location = New System.Drawing.Point(2, 69)
        Me.P4.Name = "P4"
        Me.P4.Size = New System.Drawing.Size(720, 20)
        Me.P4.TabIndex = 409
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(220, 153)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(726, 13)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 556
        Me.PictureBox1.TabStop = False
        Me.TP_Gen_AcquaAlimento.BackColor = System.Drawing.Color.Lavender
        Me.TP_Gen_AcquaAlimento.Controls.Add(Me.Label948)
        Me.TP_Gen_AcquaAlimento.Controls.Add(Me.Label949)
        Me.TP_Gen_AcquaAlimento.Controls.Add(Me.Label950)
        Me.TP_Gen_AcquaAlimento.Controls.Add(Me.Label951)
        Me.TP_Gen_AcquaAlimento.Controls.Add(Me.Label946)
        Me.TP_Gen_AcquaAlimento.Controls.Add(Me.Label945)
        Me.TP_Gen_AcquaAlimento.Controls.Add(Me.Label944)
        Me.TP_Gen_AcquaAlimento.Controls.Add(Me.Label943)
        Me.TP_Gen_AcquaAlimento.Controls.Add(Me.NumericUpDownT342)
        Me.TP_Gen_AcquaAlimento.Controls.Add(Me.NumericUpDownT343)
        Me.TP_Gen_AcquaAlimento.Controls.Add(Me.NumericUpDownT344)
        Me.TP_Gen_AcquaAlimento.Controls.Add(Me.NumericUpDownT345)
        Me.TP_Gen_AcquaAlimento.Controls.Add(Me.NumericUpDownT329)
        Me.TP_Gen_AcquaAlimento.Controls.Add(Me.NumericUpDownT328)
        Me.TP_Gen_AcquaAlimento.Controls.Add(Me.NumericUpDownT327)
        Me.TP_Gen_AcquaAlimento.Controls.Add(Me.NumericUpDownT320)
        Me.TP_Gen_AcquaAlimento.Location = New System.Drawing.Point(4, 22)
        Me.TP_Gen_AcquaAlimento.Name = "TP_Gen_AcquaAlimento"
        Me.TP_Gen_AcquaAlimento.Padding = New System.Windows.Forms.Padding(3)
        Me.TP_Gen_AcquaAlimento.Size = New System.Drawing.Size(1148, 548)
        Me.TP_Gen_AcquaAlimento.TabIndex = 17
        Me.TP_Gen_AcquaAlimento.Tag = "699"
        Me.TP_Gen_AcquaAlimento.Text = "ACQUA DI ALIMENTO"
        Me.TP_Gen_AcquaAlimento.UseVisualStyleBackColor = True
        Me.Label948.AutoEllipsis = True
        Me.Label948.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label948.ForeColor = System.Drawing.Color.Black
        Me.Label948.Location = New System.Drawing.Point(30, 242)
        Me.Label948.Name = "Label948"
        Me.Label948.Size = New System.Drawing.Size(400, 15)
        Me.Label948.TabIndex = 533
        Me.Label948.Tag = "698"
        Me.Label948.Text = "Durezza acqua 20mA"
        Me.Label948.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label948, "33.08")
        Me.Label949.AutoEllipsis = True
        Me.Label949.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label949.ForeColor = System.Drawing.Color.Black
        Me.Label949.Location = New System.Drawing.Point(30, 215)
        Me.Label949.Name = "Label949"
        Me.Label949.Size = New System.Drawing.Size(400, 15)
        Me.Label949.TabIndex = 531
        Me.Label949.Tag = "697"
        Me.Label949.Text = "Durezza acqua 4mA"
        Me.Label949.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label949, "33.07")
        Me.Label950.AutoEllipsis = True
        Me.Label950.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label950.ForeColor = System.Drawing.Color.Black
        Me.Label950.Location = New System.Drawing.Point(30, 188)
        Me.Label950.Name = "Label950"
        Me.Label950.Size = New System.Drawing.Size(400, 15)
        Me.Label950.TabIndex = 529
        Me.Label950.Tag = "696"
        Me.Label950.Text = "Soglia allarme Durezza acqua"
        Me.Label950.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label950, "33.06")
        Me.Label951.AutoEllipsis = True
        Me.Label951.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label951.ForeColor = System.Drawing.Color.Black
        Me.Label951.Location = New System.Drawing.Point(30, 161)
        Me.Label951.Name = "Label951"
        Me.Label951.Size = New System.Drawing.Size(400, 15)
        Me.Label951.TabIndex = 527
        Me.Label951.Tag = "695"
        Me.Label951.Text = "Soglia preallarme Durezza acqua"
        Me.Label951.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label951, "33.05")
        Me.Label946.AutoEllipsis = True
        Me.Label946.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label946.ForeColor = System.Drawing.Color.Black
        Me.Label946.Location = New System.Drawing.Point(30, 134)
        Me.Label946.Name = "Label946"
        Me.Label946.Size = New System.Drawing.Size(400, 15)
        Me.Label946.TabIndex = 521
        Me.Label946.Tag = "692"
        Me.Label946.Text = "Ossigeno disciolto in acqua 20mA"
        Me.Label946.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label946, "33.04")
        Me.Label945.AutoEllipsis = True
        Me.Label945.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label945.ForeColor = System.Drawing.Color.Black
        Me.Label945.Location = New System.Drawing.Point(30, 107)
        Me.Label945.Name = "Label945"
        Me.Label945.Size = New System.Drawing.Size(400, 15)
        Me.Label945.TabIndex = 519
        Me.Label945.Tag = "691"
        Me.Label945.Text = "Ossigeno disciolto in acqua 4mA"
        Me.Label945.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label945, "33.03")
        Me.Label944.AutoEllipsis = True
        Me.Label944.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label944.ForeColor = System.Drawing.Color.Black
        Me.Label944.Location = New System.Drawing.Point(30, 80)
        Me.Label944.Name = "Label944"
        Me.Label944.Size = New System.Drawing.Size(400, 15)
        Me.Label944.TabIndex = 517
        Me.Label944.Tag = "690"
        Me.Label944.Text = "Isteresi allarme ossigeno disciolto in acqua"
        Me.Label944.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label944, "33.02")
        Me.Label943.AutoEllipsis = True
        Me.Label943.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label943.ForeColor = System.Drawing.Color.Black
        Me.Label943.Location = New System.Drawing.Point(30, 53)
        Me.Label943.Name = "Label943"
        Me.Label943.Size = New System.Drawing.Size(400, 15)
        Me.Label943.TabIndex = 515
        Me.Label943.Tag = "689"
        Me.Label943.Text = "Soglia allarme ossigeno disciolto in acqua"
        Me.Label943.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label943, "33.01")
        Me.NumericUpDownT342.AccessibleDescription = ""
        Me.NumericUpDownT342.AccessibleName = ""
        Me.NumericUpDownT342.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT342.DecimalPlaces = 3
        Me.NumericUpDownT342.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT342.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT342.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT342.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDownT342.ItemsCP = Nothing
        Me.NumericUpDownT342.Livello = 2
        Me.NumericUpDownT342.Location = New System.Drawing.Point(436, 239)
        Me.NumericUpDownT342.Maximum = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.NumericUpDownT342.myB = 0
        Me.NumericUpDownT342.myDimValue = 1
        Me.NumericUpDownT342.myEnabled = True
        Me.NumericUpDownT342.myOffset = 0
        Me.NumericUpDownT342.myP = 0
        Me.NumericUpDownT342.Name = "NumericUpDownT342"
        Me.NumericUpDownT342.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT342.TabIndex = 534
        Me.NumericUpDownT342.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT342, "33.08")
        Me.NumericUpDownT343.AccessibleDescription = ""
        Me.NumericUpDownT343.AccessibleName = ""
        Me.NumericUpDownT343.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT343.DecimalPlaces = 3
        Me.NumericUpDownT343.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT343.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT343.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT343.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDownT343.ItemsCP = Nothing
        Me.NumericUpDownT343.Livello = 2
        Me.NumericUpDownT343.Location = New System.Drawing.Point(436, 212)
        Me.NumericUpDownT343.Maximum = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.NumericUpDownT343.myB = 0
        Me.NumericUpDownT343.myDimValue = 1
        Me.NumericUpDownT343.myEnabled = True
        Me.NumericUpDownT343.myOffset = 0
        Me.NumericUpDownT343.myP = 0
        Me.NumericUpDownT343.Name = "NumericUpDownT343"
        Me.NumericUpDownT343.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT343.TabIndex = 532
        Me.NumericUpDownT343.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT343, "33.07")
        Me.NumericUpDownT344.AccessibleDescription = ""
        Me.NumericUpDownT344.AccessibleName = ""
        Me.NumericUpDownT344.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT344.DecimalPlaces = 3
        Me.NumericUpDownT344.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT344.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT344.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT344.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDownT344.ItemsCP = Nothing
        Me.NumericUpDownT344.Livello = 2
        Me.NumericUpDownT344.Location = New System.Drawing.Point(436, 185)
        Me.NumericUpDownT344.Maximum = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.NumericUpDownT344.myB = 0
        Me.NumericUpDownT344.myDimValue = 1
        Me.NumericUpDownT344.myEnabled = True
        Me.NumericUpDownT344.myOffset = 0
        Me.NumericUpDownT344.myP = 0
        Me.NumericUpDownT344.Name = "NumericUpDownT344"
        Me.NumericUpDownT344.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT344.TabIndex = 530
        Me.NumericUpDownT344.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT344, "33.06")
        Me.NumericUpDownT345.AccessibleDescription = ""
        Me.NumericUpDownT345.AccessibleName = ""
        Me.NumericUpDownT345.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT345.DecimalPlaces = 3
        Me.NumericUpDownT345.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT345.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT345.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT345.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDownT345.ItemsCP = Nothing
        Me.NumericUpDownT345.Livello = 2
        Me.NumericUpDownT345.Location = New System.Drawing.Point(436, 158)
        Me.NumericUpDownT345.Maximum = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.NumericUpDownT345.myB = 0
        Me.NumericUpDownT345.myDimValue = 1
        Me.NumericUpDownT345.myEnabled = True
        Me.NumericUpDownT345.myOffset = 0
        Me.NumericUpDownT345.myP = 0
        Me.NumericUpDownT345.Name = "NumericUpDownT345"
        Me.NumericUpDownT345.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT345.TabIndex = 528
        Me.NumericUpDownT345.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT345, "33.05")
        Me.NumericUpDownT329.AccessibleDescription = ""
        Me.NumericUpDownT329.AccessibleName = ""
        Me.NumericUpDownT329.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT329.DecimalPlaces = 2
        Me.NumericUpDownT329.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT329.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT329.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT329.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDownT329.ItemsCP = Nothing
        Me.NumericUpDownT329.Livello = 2
        Me.NumericUpDownT329.Location = New System.Drawing.Point(436, 131)
        Me.NumericUpDownT329.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.NumericUpDownT329.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147352576})
        Me.NumericUpDownT329.myB = 0
        Me.NumericUpDownT329.myDimValue = 2
        Me.NumericUpDownT329.myEnabled = True
        Me.NumericUpDownT329.myOffset = 0
        Me.NumericUpDownT329.myP = 0
        Me.NumericUpDownT329.Name = "NumericUpDownT329"
        Me.NumericUpDownT329.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT329.TabIndex = 522
        Me.NumericUpDownT329.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT329, "33.04")
        Me.NumericUpDownT328.AccessibleDescription = ""
        Me.NumericUpDownT328.AccessibleName = ""
        Me.NumericUpDownT328.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT328.DecimalPlaces = 2
        Me.NumericUpDownT328.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT328.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT328.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT328.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDownT328.ItemsCP = Nothing
        Me.NumericUpDownT328.Livello = 2
        Me.NumericUpDownT328.Location = New System.Drawing.Point(436, 104)
        Me.NumericUpDownT328.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.NumericUpDownT328.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147352576})
        Me.NumericUpDownT328.myB = 0
        Me.NumericUpDownT328.myDimValue = 2
        Me.NumericUpDownT328.myEnabled = True
        Me.NumericUpDownT328.myOffset = 0
        Me.NumericUpDownT328.myP = 0
        Me.NumericUpDownT328.Name = "NumericUpDownT328"
        Me.NumericUpDownT328.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT328.TabIndex = 520
        Me.NumericUpDownT328.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT328, "33.03")
        Me.NumericUpDownT327.AccessibleDescription = ""
        Me.NumericUpDownT327.AccessibleName = ""
        Me.NumericUpDownT327.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT327.DecimalPlaces = 2
        Me.NumericUpDownT327.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT327.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT327.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT327.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDownT327.ItemsCP = Nothing
        Me.NumericUpDownT327.Livello = 2
        Me.NumericUpDownT327.Location = New System.Drawing.Point(436, 77)
        Me.NumericUpDownT327.Maximum = New Decimal(New Integer() {250, 0, 0, 131072})
        Me.NumericUpDownT327.myB = 0
        Me.NumericUpDownT327.myDimValue = 1
        Me.NumericUpDownT327.myEnabled = True
        Me.NumericUpDownT327.myOffset = 0
        Me.NumericUpDownT327.myP = 0
        Me.NumericUpDownT327.Name = "NumericUpDownT327"
        Me.NumericUpDownT327.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT327.TabIndex = 518
        Me.NumericUpDownT327.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT327, "33.02")
        Me.NumericUpDownT320.AccessibleDescription = ""
        Me.NumericUpDownT320.AccessibleName = ""
        Me.NumericUpDownT320.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT320.DecimalPlaces = 2
        Me.NumericUpDownT320.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT320.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT320.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT320.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDownT320.ItemsCP = Nothing
        Me.NumericUpDownT320.Livello = 2
        Me.NumericUpDownT320.Location = New System.Drawing.Point(436, 50)
        Me.NumericUpDownT320.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.NumericUpDownT320.myB = 0
        Me.NumericUpDownT320.myDimValue = 2
        Me.NumericUpDownT320.myEnabled = True
        Me.NumericUpDownT320.myOffset = 0
        Me.NumericUpDownT320.myP = 0
        Me.NumericUpDownT320.Name = "NumericUpDownT320"
        Me.NumericUpDownT320.Size = New System.Drawing.Size(161, 21)
        Me.NumericUpDownT320.TabIndex = 516
        Me.NumericUpDownT320.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT320, "33.01")
        Me.TP_ValvolaVapore.BackColor = System.Drawing.Color.Lavender
        Me.TP_ValvolaVapore.Controls.Add(Me.Label1015)
        Me.TP_ValvolaVapore.Controls.Add(Me.Label1014)
        Me.TP_ValvolaVapore.Controls.Add(Me.Label1001)
        Me.TP_ValvolaVapore.Controls.Add(Me.Label1000)
        Me.TP_ValvolaVapore.Controls.Add(Me.Label999)
        Me.TP_ValvolaVapore.Controls.Add(Me.Label988)
        Me.TP_ValvolaVapore.Controls.Add(Me.Label987)
        Me.TP_ValvolaVapore.Controls.Add(Me.Label986)
        Me.TP_ValvolaVapore.Controls.Add(Me.Label985)
        Me.TP_ValvolaVapore.Controls.Add(Me.Label984)
        Me.TP_ValvolaVapore.Controls.Add(Me.Label931)
        Me.TP_ValvolaVapore.Controls.Add(Me.Label930)
        Me.TP_ValvolaVapore.Controls.Add(Me.Label894)
        Me.TP_ValvolaVapore.Controls.Add(Me.Label893)
        Me.TP_ValvolaVapore.Controls.Add(Me.Label892)
        Me.TP_ValvolaVapore.Controls.Add(Me.NumericUpDownT430)
        Me.TP_ValvolaVapore.Controls.Add(Me.NumericUpDownT429)
        Me.TP_ValvolaVapore.Controls.Add(Me.NumericUpDownT426)
        Me.TP_ValvolaVapore.Controls.Add(Me.NumericUpDownT425)
        Me.TP_ValvolaVapore.Controls.Add(Me.NumericUpDownT424)
        Me.TP_ValvolaVapore.Controls.Add(Me.NumericUpDownT418)
        Me.TP_ValvolaVapore.Controls.Add(Me.NumericUpDownT417)
        Me.TP_ValvolaVapore.Controls.Add(Me.NumericUpDownT416)
        Me.TP_ValvolaVapore.Controls.Add(Me.NumericUpDownT415)
        Me.TP_ValvolaVapore.Controls.Add(Me.NumericUpDownT414)
        Me.TP_ValvolaVapore.Controls.Add(Me.NumericUpDownT304)
        Me.TP_ValvolaVapore.Controls.Add(Me.NumericUpDownT303)
        Me.TP_ValvolaVapore.Controls.Add(Me.NumericUpDownT269)
        Me.TP_ValvolaVapore.Controls.Add(Me.NumericUpDownT268)
        Me.TP_ValvolaVapore.Controls.Add(Me.NumericUpDownT267)
        Me.TP_ValvolaVapore.Location = New System.Drawing.Point(4, 22)
        Me.TP_ValvolaVapore.Name = "TP_ValvolaVapore"
        Me.TP_ValvolaVapore.Padding = New System.Windows.Forms.Padding(3)
        Me.TP_ValvolaVapore.Size = New System.Drawing.Size(1148, 548)
        Me.TP_ValvolaVapore.TabIndex = 18
        Me.TP_ValvolaVapore.Tag = "642"
        Me.TP_ValvolaVapore.Text = "VALVOLA VAPORE"
        Me.TP_ValvolaVapore.UseVisualStyleBackColor = True
        Me.Label1015.AutoEllipsis = True
        Me.Label1015.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1015.ForeColor = System.Drawing.Color.Black
        Me.Label1015.Location = New System.Drawing.Point(30, 488)
        Me.Label1015.Name = "Label1015"
        Me.Label1015.Size = New System.Drawing.Size(330, 21)
        Me.Label1015.TabIndex = 1095
        Me.Label1015.Tag = "767"
        Me.Label1015.Text = "Tempo di tolleranza (s)"
        Me.Label1015.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label1015, "31.15")
        Me.Label1014.AutoEllipsis = True
        Me.Label1014.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1014.ForeColor = System.Drawing.Color.Black
        Me.Label1014.Location = New System.Drawing.Point(30, 457)
        Me.Label1014.Name = "Label1014"
        Me.Label1014.Size = New System.Drawing.Size(330, 21)
        Me.Label1014.TabIndex = 1093
        Me.Label1014.Tag = "766"
        Me.Label1014.Text = "Banda di tolleranza (%) "
        Me.Label1014.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label1014, "31.14")
        Me.Label1001.AutoEllipsis = True
        Me.Label1001.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1001.ForeColor = System.Drawing.Color.Black
        Me.Label1001.Location = New System.Drawing.Point(30, 302)
        Me.Label1001.Name = "Label1001"
        Me.Label1001.Size = New System.Drawing.Size(330, 21)
        Me.Label1001.TabIndex = 1091
        Me.Label1001.Tag = "751"
        Me.Label1001.Text = "Setpoint pressione L3 (bar)"
        Me.Label1001.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label1001, "31.13")
        Me.Label1000.AutoEllipsis = True
        Me.Label1000.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1000.ForeColor = System.Drawing.Color.Black
        Me.Label1000.Location = New System.Drawing.Point(30, 271)
        Me.Label1000.Name = "Label1000"
        Me.Label1000.Size = New System.Drawing.Size(330, 21)
        Me.Label1000.TabIndex = 1089
        Me.Label1000.Tag = "750"
        Me.Label1000.Text = "Setpoint pressione L2 (bar)"
        Me.Label1000.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label1000, "31.12")
        Me.Label999.AutoEllipsis = True
        Me.Label999.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label999.ForeColor = System.Drawing.Color.Black
        Me.Label999.Location = New System.Drawing.Point(30, 240)
        Me.Label999.Name = "Label999"
        Me.Label999.Size = New System.Drawing.Size(330, 21)
        Me.Label999.TabIndex = 1087
        Me.Label999.Tag = "749"
        Me.Label999.Text = "Setpoint pressione L1 (bar)"
        Me.Label999.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label999, "31.11")
        Me.Label988.AutoEllipsis = True
        Me.Label988.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label988.ForeColor = System.Drawing.Color.Black
        Me.Label988.Location = New System.Drawing.Point(30, 426)
        Me.Label988.Name = "Label988"
        Me.Label988.Size = New System.Drawing.Size(330, 21)
        Me.Label988.TabIndex = 1085
        Me.Label988.Tag = "739"
        Me.Label988.Text = "Fattore derivativo PID (secondi)"
        Me.Label988.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label988, "31.10")
        Me.Label987.AutoEllipsis = True
        Me.Label987.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label987.ForeColor = System.Drawing.Color.Black
        Me.Label987.Location = New System.Drawing.Point(30, 395)
        Me.Label987.Name = "Label987"
        Me.Label987.Size = New System.Drawing.Size(330, 21)
        Me.Label987.TabIndex = 1083
        Me.Label987.Tag = "738"
        Me.Label987.Text = "Fattore integrale PID (secondi)"
        Me.Label987.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label987, "31.09")
        Me.Label986.AutoEllipsis = True
        Me.Label986.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label986.ForeColor = System.Drawing.Color.Black
        Me.Label986.Location = New System.Drawing.Point(30, 364)
        Me.Label986.Name = "Label986"
        Me.Label986.Size = New System.Drawing.Size(330, 21)
        Me.Label986.TabIndex = 1081
        Me.Label986.Tag = "737"
        Me.Label986.Text = "Fattore proporzionale PID (secondi)"
        Me.Label986.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label986, "31.08")
        Me.Label985.AutoEllipsis = True
        Me.Label985.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label985.ForeColor = System.Drawing.Color.Black
        Me.Label985.Location = New System.Drawing.Point(30, 333)
        Me.Label985.Name = "Label985"
        Me.Label985.Size = New System.Drawing.Size(330, 21)
        Me.Label985.TabIndex = 1079
        Me.Label985.Tag = "736"
        Me.Label985.Text = "Periodo di campionamento (secondi)"
        Me.Label985.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label985, "31.07")
        Me.Label984.AutoEllipsis = True
        Me.Label984.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label984.ForeColor = System.Drawing.Color.Black
        Me.Label984.Location = New System.Drawing.Point(30, 209)
        Me.Label984.Name = "Label984"
        Me.Label984.Size = New System.Drawing.Size(330, 21)
        Me.Label984.TabIndex = 1077
        Me.Label984.Tag = "735"
        Me.Label984.Text = "Setpoint pressione (bar)"
        Me.Label984.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label984, "31.06")
        Me.Label931.AutoEllipsis = True
        Me.Label931.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label931.ForeColor = System.Drawing.Color.Black
        Me.Label931.Location = New System.Drawing.Point(30, 178)
        Me.Label931.Name = "Label931"
        Me.Label931.Size = New System.Drawing.Size(330, 21)
        Me.Label931.TabIndex = 1075
        Me.Label931.Tag = "679"
        Me.Label931.Text = "Tempo impulso comando valvola vapore (secondi)"
        Me.Label931.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label931, "31.05")
        Me.Label930.AutoEllipsis = True
        Me.Label930.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label930.ForeColor = System.Drawing.Color.Black
        Me.Label930.Location = New System.Drawing.Point(30, 147)
        Me.Label930.Name = "Label930"
        Me.Label930.Size = New System.Drawing.Size(330, 21)
        Me.Label930.TabIndex = 1073
        Me.Label930.Tag = "678"
        Me.Label930.Text = "Tempo corsa valvola a tre punti (secondi)"
    End Sub
End Class
