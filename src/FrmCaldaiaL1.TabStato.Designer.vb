Partial Class FrmCaldaiaL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    '
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCaldaiaL1))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'B__LR_Stop
        '
        Me.B__LR_Stop.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B__LR_Stop.Image = CType(resources.GetObject("B__LR_Stop.Image"), System.Drawing.Image)
        Me.B__LR_Stop.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B__LR_Stop.Location = New System.Drawing.Point(38, 53)
        Me.B__LR_Stop.Name = "B__LR_Stop"
        Me.B__LR_Stop.Size = New System.Drawing.Size(81, 21)
        Me.B__LR_Stop.TabIndex = 614
        Me.B__LR_Stop.Tag = "35"
        Me.B__LR_Stop.Text = "ANNULLA"
        Me.B__LR_Stop.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B__LR_Stop.UseVisualStyleBackColor = False
        Me.B__LR_Stop.Visible = False
        '
        'B__LR
        '
        Me.B__LR.BackColor = System.Drawing.Color.White
        Me.B__LR.BackgroundImage = CType(resources.GetObject("B__LR.BackgroundImage"), System.Drawing.Image)
        Me.B__LR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.B__LR.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B__LR.Location = New System.Drawing.Point(6, 17)
        Me.B__LR.Name = "B__LR"
        Me.B__LR.Size = New System.Drawing.Size(32, 32)
        Me.B__LR.TabIndex = 402
        Me.B__LR.UseVisualStyleBackColor = False
        '
        'B_Excel
        '
        Me.B_Excel.BackColor = System.Drawing.Color.White
        Me.B_Excel.BackgroundImage = CType(resources.GetObject("B_Excel.BackgroundImage"), System.Drawing.Image)
        Me.B_Excel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.B_Excel.Enabled = False
        Me.B_Excel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Excel.Location = New System.Drawing.Point(118, 420)
        Me.B_Excel.Name = "B_Excel"
        Me.B_Excel.Size = New System.Drawing.Size(32, 32)
        Me.B_Excel.TabIndex = 613
        Me.B_Excel.UseVisualStyleBackColor = False
        '
        'Button_Esci
        '
        Me.Button_Esci.BackColor = System.Drawing.Color.White
        Me.Button_Esci.BackgroundImage = CType(resources.GetObject("Button_Esci.BackgroundImage"), System.Drawing.Image)
        Me.Button_Esci.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button_Esci.Enabled = False
        Me.Button_Esci.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Esci.Location = New System.Drawing.Point(7, 420)
        Me.Button_Esci.Name = "Button_Esci"
        Me.Button_Esci.Size = New System.Drawing.Size(32, 32)
        Me.Button_Esci.TabIndex = 611
        Me.Button_Esci.Tag = ""
        Me.Button_Esci.UseVisualStyleBackColor = False
        '
        'B_Delete
        '
        Me.B_Delete.BackColor = System.Drawing.Color.White
        Me.B_Delete.BackgroundImage = CType(resources.GetObject("B_Delete.BackgroundImage"), System.Drawing.Image)
        Me.B_Delete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.B_Delete.Enabled = False
        Me.B_Delete.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Delete.Location = New System.Drawing.Point(81, 420)
        Me.B_Delete.Name = "B_Delete"
        Me.B_Delete.Size = New System.Drawing.Size(32, 32)
        Me.B_Delete.TabIndex = 405
        Me.B_Delete.UseVisualStyleBackColor = False
        '
        'DGV_R
        '
        Me.DGV_R.AllowUserToAddRows = False
        Me.DGV_R.AllowUserToDeleteRows = False
        Me.DGV_R.AllowUserToResizeRows = False
        Me.DGV_R.AutoGenerateColumns = False
        Me.DGV_R.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV_R.BackgroundColor = System.Drawing.Color.White
        Me.DGV_R.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DGV_R.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_R.ColumnHeadersVisible = False
        Me.DGV_R.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataOraDGV, Me.AllarmiDGV})
        Me.DGV_R.DataSource = Me.TabStatoCaldaiaBindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.HotTrack
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_R.DefaultCellStyle = DataGridViewCellStyle4
        Me.DGV_R.Location = New System.Drawing.Point(7, 17)
        Me.DGV_R.Name = "DGV_R"
        Me.DGV_R.ReadOnly = True
        Me.DGV_R.RowHeadersVisible = False
        Me.DGV_R.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_R.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_R.Size = New System.Drawing.Size(144, 399)
        Me.DGV_R.TabIndex = 404
        '
        'DataOraDGV
        '
        Me.DataOraDGV.DataPropertyName = "DataOra"
        DataGridViewCellStyle5.Format = "G"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataOraDGV.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataOraDGV.HeaderText = "DataOra"
        Me.DataOraDGV.Name = "DataOraDGV"
        Me.DataOraDGV.ReadOnly = True
        '
        'AllarmiDGV
        '
        Me.AllarmiDGV.DataPropertyName = "Allarmi"
        Me.AllarmiDGV.HeaderText = "Allarmi"
        Me.AllarmiDGV.Name = "AllarmiDGV"
        Me.AllarmiDGV.ReadOnly = True
        Me.AllarmiDGV.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AllarmiDGV.Visible = False
        '
        'TabStatoCaldaiaBindingSource
        '
        Me.TabStatoCaldaiaBindingSource.DataMember = "TabStatoCaldaia"
        Me.TabStatoCaldaiaBindingSource.DataSource = Me.DatabaseDataSet
        '
        'B__R
        '
        Me.B__R.BackColor = System.Drawing.Color.White
        Me.B__R.BackgroundImage = CType(resources.GetObject("B__R.BackgroundImage"), System.Drawing.Image)
        Me.B__R.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.B__R.Enabled = False
        Me.B__R.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B__R.Location = New System.Drawing.Point(44, 420)
        Me.B__R.Name = "B__R"
        Me.B__R.Size = New System.Drawing.Size(32, 32)
        Me.B__R.TabIndex = 397
        Me.B__R.UseVisualStyleBackColor = False
        '
        'GroupBoxS
        '
        Me.GroupBoxS.Controls.Add(Me.B_Restart)
        Me.GroupBoxS.Controls.Add(Me.Label277)
        Me.GroupBoxS.Controls.Add(Me.LabelCR_P)
        Me.GroupBoxS.Controls.Add(Me.Label279)
        Me.GroupBoxS.Controls.Add(Me.Label280)
        Me.GroupBoxS.Controls.Add(Me.LabelCR_T)
        Me.GroupBoxS.Controls.Add(Me.Label102)
        Me.GroupBoxS.Controls.Add(Me.Label_GSM)
        Me.GroupBoxS.Controls.Add(Me.Label_St)
        Me.GroupBoxS.Controls.Add(Me.Label129)
        Me.GroupBoxS.Controls.Add(Me.Label_F)
        Me.GroupBoxS.Controls.Add(Me.Label_F_SM)
        Me.GroupBoxS.Controls.Add(Me.Label62)
        Me.GroupBoxS.Controls.Add(Me.Label22)
        Me.GroupBoxS.Controls.Add(Me.GroupBox20)
        Me.GroupBoxS.Controls.Add(Me.GroupBox9)
        Me.GroupBoxS.Controls.Add(Me.Label247)
        Me.GroupBoxS.Controls.Add(Me.GroupBox12)
        Me.GroupBoxS.Controls.Add(Me.Label246)
        Me.GroupBoxS.Controls.Add(Me.GroupBox18)
        Me.GroupBoxS.Controls.Add(Me.LB_010V)
        Me.GroupBoxS.Controls.Add(Me.GroupBox19)
        Me.GroupBoxS.Controls.Add(Me.LB_PT3)
        Me.GroupBoxS.Controls.Add(Me.LB_R2)
        Me.GroupBoxS.Controls.Add(Me.LB_PT2)
        Me.GroupBoxS.Controls.Add(Me.LB_NTC)
        Me.GroupBoxS.Controls.Add(Me.LB_R1)
        Me.GroupBoxS.Controls.Add(Me.Label219)
        Me.GroupBoxS.Controls.Add(Me.Label_TE)
        Me.GroupBoxS.Controls.Add(Me.Label_P3)
        Me.GroupBoxS.Controls.Add(Me.LB_TipoBruciatore)
        Me.GroupBoxS.Controls.Add(Me.Label_P2)
        Me.GroupBoxS.Controls.Add(Me.Label105)
        Me.GroupBoxS.Controls.Add(Me.Label244)
        Me.GroupBoxS.Controls.Add(Me.Label_P1)
        Me.GroupBoxS.Controls.Add(Me.LabelS4)
        Me.GroupBoxS.Controls.Add(Me.Label_PF_2)
        Me.GroupBoxS.Controls.Add(Me.LabelS3)
        Me.GroupBoxS.Controls.Add(Me.GroupBox3)
        Me.GroupBoxS.Controls.Add(Me.Label218)
        Me.GroupBoxS.Controls.Add(Me.LabelS7)
        Me.GroupBoxS.Controls.Add(Me.Label232)
        Me.GroupBoxS.Controls.Add(Me.Label301)
        Me.GroupBoxS.Controls.Add(Me.Label_PF_1)
        Me.GroupBoxS.Controls.Add(Me.Label216)
        Me.GroupBoxS.Controls.Add(Me.Label300)
        Me.GroupBoxS.Controls.Add(Me.Label243)
        Me.GroupBoxS.Controls.Add(Me.LabelS6)
        Me.GroupBoxS.Controls.Add(Me.LabelS5)
        Me.GroupBoxS.Controls.Add(Me.Label195)
        Me.GroupBoxS.Controls.Add(Me.Label119)
        Me.GroupBoxS.Controls.Add(Me.PanelBlocks)
        Me.GroupBoxS.Controls.Add(Me.LabelS2)
        Me.GroupBoxS.Controls.Add(Me.Label118)
        Me.GroupBoxS.Controls.Add(Me.Label_Cont_R1)
        Me.GroupBoxS.Controls.Add(Me.LabelS1)
        Me.GroupBoxS.Controls.Add(Me.Label117)
        Me.GroupBoxS.Controls.Add(Me.Label223)
        Me.GroupBoxS.Controls.Add(Me.Label_Cont_R2)
        Me.GroupBoxS.Controls.Add(Me.Label_010V)
        Me.GroupBoxS.Controls.Add(Me.Label_R1)
        Me.GroupBoxS.Controls.Add(Me.Label_OutT6T8)
        Me.GroupBoxS.Controls.Add(Me.Label_R2)
        Me.GroupBoxS.Controls.Add(Me.Label_OutT6T7)
        Me.GroupBoxS.Controls.Add(Me.Label_Bruc)
        Me.GroupBoxS.Controls.Add(Me.Label_PSM)
        Me.GroupBoxS.Controls.Add(Me.Label224)
        Me.GroupBoxS.Controls.Add(Me.Label221)
        Me.GroupBoxS.Controls.Add(Me.Label53)
        Me.GroupBoxS.Controls.Add(Me.Label220)
        Me.GroupBoxS.Controls.Add(Me.Label222)
        Me.GroupBoxS.Controls.Add(Me.Label302)
        Me.GroupBoxS.Controls.Add(Me.Label_OF)
        Me.GroupBoxS.Controls.Add(Me.Label303)
        Me.GroupBoxS.Controls.Add(Me.Label229)
        Me.GroupBoxS.Controls.Add(Me.Label227)
        Me.GroupBoxS.Controls.Add(Me.Label_NS)
        Me.GroupBoxS.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxS.Location = New System.Drawing.Point(9, 6)
        Me.GroupBoxS.Name = "GroupBoxS"
        Me.GroupBoxS.Size = New System.Drawing.Size(965, 577)
        Me.GroupBoxS.TabIndex = 406
        Me.GroupBoxS.TabStop = False
        Me.GroupBoxS.Tag = ""
        '
        'B_Restart
        '
        Me.B_Restart.AutoEllipsis = True
        Me.B_Restart.BackColor = System.Drawing.Color.White
        Me.B_Restart.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Restart.Image = CType(resources.GetObject("B_Restart.Image"), System.Drawing.Image)
        Me.B_Restart.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B_Restart.Location = New System.Drawing.Point(861, 551)
        Me.B_Restart.Name = "B_Restart"
        Me.B_Restart.Size = New System.Drawing.Size(93, 22)
        Me.B_Restart.TabIndex = 648
        Me.B_Restart.Tag = ""
        Me.B_Restart.Text = "RESTART"
        Me.B_Restart.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_Restart.UseVisualStyleBackColor = False
        '
        'Label277
        '
        Me.Label277.AutoEllipsis = True
        Me.Label277.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label277.Location = New System.Drawing.Point(31, 553)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(350, 13)
        Me.Label277.TabIndex = 643
        Me.Label277.Tag = "242"
        Me.Label277.Text = "CONTATORE ACQUA REINTEGRO (Litri)"
        '
        'LabelCR_P
        '
        Me.LabelCR_P.BackColor = System.Drawing.Color.White
        Me.LabelCR_P.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelCR_P.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCR_P.Location = New System.Drawing.Point(473, 550)
        Me.LabelCR_P.Name = "LabelCR_P"
        Me.LabelCR_P.Size = New System.Drawing.Size(79, 19)
        Me.LabelCR_P.TabIndex = 647
        Me.LabelCR_P.Text = " "
        Me.LabelCR_P.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label279
        '
        Me.Label279.AutoEllipsis = True
        Me.Label279.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label279.Location = New System.Drawing.Point(395, 537)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(74, 13)
        Me.Label279.TabIndex = 646
        Me.Label279.Tag = "243"
        Me.Label279.Text = "Totale"
        Me.Label279.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label280
        '
        Me.Label280.AutoEllipsis = True
        Me.Label280.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label280.Location = New System.Drawing.Point(475, 537)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(74, 12)
        Me.Label280.TabIndex = 644
        Me.Label280.Tag = "244"
        Me.Label280.Text = "Parziale"
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCR_T
        '
        Me.LabelCR_T.BackColor = System.Drawing.Color.White
        Me.LabelCR_T.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelCR_T.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCR_T.Location = New System.Drawing.Point(391, 550)
        Me.LabelCR_T.Name = "LabelCR_T"
        Me.LabelCR_T.Size = New System.Drawing.Size(79, 19)
        Me.LabelCR_T.TabIndex = 645
        Me.LabelCR_T.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label102
        '
        Me.Label102.AutoEllipsis = True
        Me.Label102.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(736, 313)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(171, 12)
        Me.Label102.TabIndex = 642
        Me.Label102.Tag = "146"
        Me.Label102.Text = "Potenza segnale GSM (%)"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label102.Visible = False
        '
        'Label_GSM
        '
        Me.Label_GSM.BackColor = System.Drawing.Color.White
        Me.Label_GSM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_GSM.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_GSM.Location = New System.Drawing.Point(909, 309)
        Me.Label_GSM.Name = "Label_GSM"
        Me.Label_GSM.Size = New System.Drawing.Size(35, 19)
        Me.Label_GSM.TabIndex = 641
        Me.Label_GSM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_GSM.Visible = False
        '
        'Label_St
        '
        Me.Label_St.AutoEllipsis = True
        Me.Label_St.BackColor = System.Drawing.Color.White
        Me.Label_St.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_St.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_St.Location = New System.Drawing.Point(391, 381)
        Me.Label_St.Name = "Label_St"
        Me.Label_St.Size = New System.Drawing.Size(79, 19)
        Me.Label_St.TabIndex = 640
        Me.Label_St.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label129
        '
        Me.Label129.AutoEllipsis = True
        Me.Label129.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(31, 384)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(149, 13)
        Me.Label129.TabIndex = 639
        Me.Label129.Tag = "229"
        Me.Label129.Text = "STAGIONE"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_F
        '
        Me.Label_F.BackColor = System.Drawing.Color.White
        Me.Label_F.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_F.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_F.Location = New System.Drawing.Point(391, 361)
        Me.Label_F.Name = "Label_F"
        Me.Label_F.Size = New System.Drawing.Size(79, 19)
        Me.Label_F.TabIndex = 638
        Me.Label_F.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_F_SM
        '
        Me.Label_F_SM.BackColor = System.Drawing.Color.White
        Me.Label_F_SM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_F_SM.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_F_SM.Location = New System.Drawing.Point(473, 361)
        Me.Label_F_SM.Name = "Label_F_SM"
        Me.Label_F_SM.Size = New System.Drawing.Size(78, 19)
        Me.Label_F_SM.TabIndex = 637
        Me.Label_F_SM.Text = " "
        Me.Label_F_SM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.AutoEllipsis = True
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(476, 347)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(67, 12)
        Me.Label62.TabIndex = 636
        Me.Label62.Tag = "160"
        Me.Label62.Text = "Set manuale"
        '
        'Label22
        '
        Me.Label22.AutoEllipsis = True
        Me.Label22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(31, 364)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(149, 13)
        Me.Label22.TabIndex = 633
        Me.Label22.Tag = "165"
        Me.Label22.Text = "FUNZIONAMENTO"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Label_DO)
        Me.GroupBox20.Location = New System.Drawing.Point(760, 13)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(194, 57)
        Me.GroupBox20.TabIndex = 632
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Tag = "156"
        Me.GroupBox20.Text = "DATA/ORA"
        '
        'Label_DO
        '
        Me.Label_DO.BackColor = System.Drawing.Color.White
        Me.Label_DO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_DO.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DO.Location = New System.Drawing.Point(15, 30)
        Me.Label_DO.Name = "Label_DO"
        Me.Label_DO.Size = New System.Drawing.Size(162, 19)
        Me.Label_DO.TabIndex = 551
        Me.Label_DO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label_PF1)
        Me.GroupBox9.Controls.Add(Me.Label_0_10V)
        Me.GroupBox9.Controls.Add(Me.Label_C)
        Me.GroupBox9.Controls.Add(Me.Label_S)
        Me.GroupBox9.Controls.Add(Me.Label_PO)
        Me.GroupBox9.Controls.Add(Me.Label_PF2)
        Me.GroupBox9.Controls.Add(Me.Label_VM)
        Me.GroupBox9.Controls.Add(Me.Label204)
        Me.GroupBox9.Controls.Add(Me.Label201)
        Me.GroupBox9.Controls.Add(Me.Label200)
        Me.GroupBox9.Controls.Add(Me.Label199)
        Me.GroupBox9.Controls.Add(Me.Label215)
        Me.GroupBox9.Controls.Add(Me.Label214)
        Me.GroupBox9.Controls.Add(Me.Label213)
        Me.GroupBox9.Controls.Add(Me.Label_PC)
        Me.GroupBox9.Controls.Add(Me.Label61)
        Me.GroupBox9.Location = New System.Drawing.Point(11, 13)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(740, 57)
        Me.GroupBox9.TabIndex = 631
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Tag = "147"
        Me.GroupBox9.Text = "RICHIESTE"
        '
        'Label_PF1
        '
        Me.Label_PF1.BackColor = System.Drawing.Color.White
        Me.Label_PF1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PF1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PF1.Location = New System.Drawing.Point(23, 30)
        Me.Label_PF1.Name = "Label_PF1"
        Me.Label_PF1.Size = New System.Drawing.Size(79, 19)
        Me.Label_PF1.TabIndex = 508
        Me.Label_PF1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_0_10V
        '
        Me.Label_0_10V.BackColor = System.Drawing.Color.White
        Me.Label_0_10V.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_0_10V.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_0_10V.Location = New System.Drawing.Point(379, 30)
        Me.Label_0_10V.Name = "Label_0_10V"
        Me.Label_0_10V.Size = New System.Drawing.Size(79, 19)
        Me.Label_0_10V.TabIndex = 504
        Me.Label_0_10V.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_C
        '
        Me.Label_C.BackColor = System.Drawing.Color.White
        Me.Label_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_C.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_C.Location = New System.Drawing.Point(290, 30)
        Me.Label_C.Name = "Label_C"
        Me.Label_C.Size = New System.Drawing.Size(79, 19)
        Me.Label_C.TabIndex = 503
        Me.Label_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_S
        '
        Me.Label_S.BackColor = System.Drawing.Color.White
        Me.Label_S.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_S.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_S.Location = New System.Drawing.Point(468, 30)
        Me.Label_S.Name = "Label_S"
        Me.Label_S.Size = New System.Drawing.Size(79, 19)
        Me.Label_S.TabIndex = 505
        Me.Label_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_PO
        '
        Me.Label_PO.BackColor = System.Drawing.Color.White
        Me.Label_PO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PO.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PO.Location = New System.Drawing.Point(201, 30)
        Me.Label_PO.Name = "Label_PO"
        Me.Label_PO.Size = New System.Drawing.Size(79, 19)
        Me.Label_PO.TabIndex = 506
        Me.Label_PO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_PF2
        '
        Me.Label_PF2.BackColor = System.Drawing.Color.White
        Me.Label_PF2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PF2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PF2.Location = New System.Drawing.Point(112, 30)
        Me.Label_PF2.Name = "Label_PF2"
        Me.Label_PF2.Size = New System.Drawing.Size(79, 19)
        Me.Label_PF2.TabIndex = 507
        Me.Label_PF2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_VM
        '
        Me.Label_VM.BackColor = System.Drawing.Color.White
        Me.Label_VM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_VM.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_VM.Location = New System.Drawing.Point(557, 30)
        Me.Label_VM.Name = "Label_VM"
        Me.Label_VM.Size = New System.Drawing.Size(79, 19)
        Me.Label_VM.TabIndex = 509
        Me.Label_VM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label204
        '
        Me.Label204.AutoEllipsis = True
        Me.Label204.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.Location = New System.Drawing.Point(24, 17)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(78, 12)
        Me.Label204.TabIndex = 510
        Me.Label204.Tag = "148"
        Me.Label204.Text = "PF1"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label201
        '
        Me.Label201.AutoEllipsis = True
        Me.Label201.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.Location = New System.Drawing.Point(113, 17)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(78, 12)
        Me.Label201.TabIndex = 511
        Me.Label201.Tag = "149"
        Me.Label201.Text = "PF2"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label200
        '
        Me.Label200.AutoEllipsis = True
        Me.Label200.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.Location = New System.Drawing.Point(202, 17)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(78, 12)
        Me.Label200.TabIndex = 512
        Me.Label200.Tag = "150"
        Me.Label200.Text = "PROG. OR."
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label199
        '
        Me.Label199.AutoEllipsis = True
        Me.Label199.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.Location = New System.Drawing.Point(291, 17)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(78, 12)
        Me.Label199.TabIndex = 513
        Me.Label199.Tag = "151"
        Me.Label199.Text = "CLIMATICO"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label215
        '
        Me.Label215.AutoEllipsis = True
        Me.Label215.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.Location = New System.Drawing.Point(380, 17)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(78, 12)
        Me.Label215.TabIndex = 514
        Me.Label215.Tag = "152"
        Me.Label215.Text = "0 -10 V"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label214
        '
        Me.Label214.AutoEllipsis = True
        Me.Label214.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.Location = New System.Drawing.Point(469, 17)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(78, 12)
        Me.Label214.TabIndex = 515
        Me.Label214.Tag = "153"
        Me.Label214.Text = "SANITARIO"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label213
        '
        Me.Label213.AutoEllipsis = True
        Me.Label213.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.Location = New System.Drawing.Point(558, 17)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(78, 12)
        Me.Label213.TabIndex = 516
        Me.Label213.Tag = "154"
        Me.Label213.Text = "VALV. MIX"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_PC
        '
        Me.Label_PC.BackColor = System.Drawing.Color.White
        Me.Label_PC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PC.Location = New System.Drawing.Point(646, 30)
        Me.Label_PC.Name = "Label_PC"
        Me.Label_PC.Size = New System.Drawing.Size(79, 19)
        Me.Label_PC.TabIndex = 548
        Me.Label_PC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label61
        '
        Me.Label61.AutoEllipsis = True
        Me.Label61.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(647, 17)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(78, 12)
        Me.Label61.TabIndex = 549
        Me.Label61.Tag = "155"
        Me.Label61.Text = "CASCATA"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label247
        '
        Me.Label247.AutoEllipsis = True
        Me.Label247.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label247.Location = New System.Drawing.Point(31, 283)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(275, 13)
        Me.Label247.TabIndex = 620
        Me.Label247.Tag = "177"
        Me.Label247.Text = "PROGRAMMA ORARIO P3"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label_Mix_SP)
        Me.GroupBox12.Controls.Add(Me.Label253)
        Me.GroupBox12.Controls.Add(Me.Label_Mix_Ap)
        Me.GroupBox12.Controls.Add(Me.Label252)
        Me.GroupBox12.Controls.Add(Me.Label_Mix_TA)
        Me.GroupBox12.Controls.Add(Me.Label251)
        Me.GroupBox12.Location = New System.Drawing.Point(479, 75)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(475, 65)
        Me.GroupBox12.TabIndex = 630
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Tag = "161"
        Me.GroupBox12.Text = "VALVOLA MISCELATRICE"
        '
        'Label_Mix_SP
        '
        Me.Label_Mix_SP.BackColor = System.Drawing.Color.White
        Me.Label_Mix_SP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Mix_SP.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Mix_SP.Location = New System.Drawing.Point(89, 35)
        Me.Label_Mix_SP.Name = "Label_Mix_SP"
        Me.Label_Mix_SP.Size = New System.Drawing.Size(79, 19)
        Me.Label_Mix_SP.TabIndex = 622
        Me.Label_Mix_SP.Text = " "
        Me.Label_Mix_SP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label253
        '
        Me.Label253.AutoEllipsis = True
        Me.Label253.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label253.Location = New System.Drawing.Point(303, 21)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(113, 13)
        Me.Label253.TabIndex = 627
        Me.Label253.Tag = "164"
        Me.Label253.Text = "Temp. attuale (°C)"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Mix_Ap
        '
        Me.Label_Mix_Ap.BackColor = System.Drawing.Color.White
        Me.Label_Mix_Ap.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Mix_Ap.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Mix_Ap.Location = New System.Drawing.Point(204, 35)
        Me.Label_Mix_Ap.Name = "Label_Mix_Ap"
        Me.Label_Mix_Ap.Size = New System.Drawing.Size(79, 19)
        Me.Label_Mix_Ap.TabIndex = 623
        Me.Label_Mix_Ap.Text = " "
        Me.Label_Mix_Ap.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label252
        '
        Me.Label252.AutoEllipsis = True
        Me.Label252.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.Location = New System.Drawing.Point(188, 21)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(113, 13)
        Me.Label252.TabIndex = 626
        Me.Label252.Tag = "163"
        Me.Label252.Text = "Apertura (%)"
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Mix_TA
        '
        Me.Label_Mix_TA.BackColor = System.Drawing.Color.White
        Me.Label_Mix_TA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Mix_TA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Mix_TA.Location = New System.Drawing.Point(319, 35)
        Me.Label_Mix_TA.Name = "Label_Mix_TA"
        Me.Label_Mix_TA.Size = New System.Drawing.Size(79, 19)
        Me.Label_Mix_TA.TabIndex = 624
        Me.Label_Mix_TA.Text = " "
        Me.Label_Mix_TA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label251
        '
        Me.Label251.AutoEllipsis = True
        Me.Label251.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.Location = New System.Drawing.Point(72, 21)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(113, 13)
        Me.Label251.TabIndex = 625
        Me.Label251.Tag = "162"
        Me.Label251.Text = "Set Point (°C)"
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label246
        '
        Me.Label246.AutoEllipsis = True
        Me.Label246.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label246.Location = New System.Drawing.Point(31, 263)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(275, 13)
        Me.Label246.TabIndex = 619
        Me.Label246.Tag = "176"
        Me.Label246.Text = "PROGRAMMA ORARIO P2"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.TA)
        Me.GroupBox18.Location = New System.Drawing.Point(477, 145)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(477, 154)
        Me.GroupBox18.TabIndex = 629
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Tag = "144"
        Me.GroupBox18.Text = "ALLARMI"
        '
        'TA
        '
        Me.TA.BackColor = System.Drawing.Color.White
        Me.TA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TA.ForeColor = System.Drawing.Color.Red
        Me.TA.Location = New System.Drawing.Point(9, 19)
        Me.TA.Multiline = True
        Me.TA.Name = "TA"
        Me.TA.ReadOnly = True
        Me.TA.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TA.Size = New System.Drawing.Size(458, 127)
        Me.TA.TabIndex = 617
        '
        'LB_010V
        '
        Me.LB_010V.BackColor = System.Drawing.Color.Lavender
        Me.LB_010V.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_010V.FormattingEnabled = True
        Me.LB_010V.ItemHeight = 12
        Me.LB_010V.Location = New System.Drawing.Point(185, 181)
        Me.LB_010V.Name = "LB_010V"
        Me.LB_010V.Size = New System.Drawing.Size(196, 16)
        Me.LB_010V.TabIndex = 593
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.DUD_Funz)
        Me.GroupBox19.Controls.Add(Me.ButtonInviaFunz)
        Me.GroupBox19.Controls.Add(Me.NUD_MAN)
        Me.GroupBox19.Controls.Add(Me.Label194)
        Me.GroupBox19.Location = New System.Drawing.Point(644, 331)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(310, 58)
        Me.GroupBox19.TabIndex = 597
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Tag = "165"
        Me.GroupBox19.Text = "FUNZIONAMENTO"
        '
        'DUD_Funz
        '
        Me.DUD_Funz.BackColor = System.Drawing.Color.White
        Me.DUD_Funz.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_Funz.ForeColor = System.Drawing.Color.Black
        Me.DUD_Funz.Items.Add("OFF")
        Me.DUD_Funz.Items.Add("MAN")
        Me.DUD_Funz.Items.Add("AUTO")
        Me.DUD_Funz.Location = New System.Drawing.Point(50, 30)
        Me.DUD_Funz.Name = "DUD_Funz"
        Me.DUD_Funz.ReadOnly = True
        Me.DUD_Funz.Size = New System.Drawing.Size(75, 18)
        Me.DUD_Funz.TabIndex = 571
        Me.DUD_Funz.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonInviaFunz
        '
        Me.ButtonInviaFunz.AutoSize = True
        Me.ButtonInviaFunz.BackColor = System.Drawing.Color.White
        Me.ButtonInviaFunz.BackgroundImage = CType(resources.GetObject("ButtonInviaFunz.BackgroundImage"), System.Drawing.Image)
        Me.ButtonInviaFunz.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonInviaFunz.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInviaFunz.Location = New System.Drawing.Point(244, 27)
        Me.ButtonInviaFunz.Name = "ButtonInviaFunz"
        Me.ButtonInviaFunz.Size = New System.Drawing.Size(25, 25)
        Me.ButtonInviaFunz.TabIndex = 570
        Me.ButtonInviaFunz.UseVisualStyleBackColor = False
        '
        'NUD_MAN
        '
        Me.NUD_MAN.AutoSize = True
        Me.NUD_MAN.BackColor = System.Drawing.Color.White
        Me.NUD_MAN.Enabled = False
        Me.NUD_MAN.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_MAN.ForeColor = System.Drawing.Color.Black
        Me.NUD_MAN.Location = New System.Drawing.Point(152, 30)
        Me.NUD_MAN.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NUD_MAN.Name = "NUD_MAN"
        Me.NUD_MAN.Size = New System.Drawing.Size(69, 18)
        Me.NUD_MAN.TabIndex = 500
        Me.NUD_MAN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label194
        '
        Me.Label194.AutoEllipsis = True
        Me.Label194.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.Location = New System.Drawing.Point(132, 17)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(106, 12)
        Me.Label194.TabIndex = 502
        Me.Label194.Tag = "160"
        Me.Label194.Text = "Set manuale"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_PT3
        '
        Me.LB_PT3.BackColor = System.Drawing.Color.Lavender
        Me.LB_PT3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_PT3.FormattingEnabled = True
        Me.LB_PT3.ItemHeight = 12
        Me.LB_PT3.Location = New System.Drawing.Point(185, 161)
        Me.LB_PT3.Name = "LB_PT3"
        Me.LB_PT3.Size = New System.Drawing.Size(196, 16)
        Me.LB_PT3.TabIndex = 592
        '
        'LB_R2
        '
        Me.LB_R2.BackColor = System.Drawing.Color.Lavender
        Me.LB_R2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_R2.FormattingEnabled = True
        Me.LB_R2.ItemHeight = 12
        Me.LB_R2.Location = New System.Drawing.Point(185, 494)
        Me.LB_R2.Name = "LB_R2"
        Me.LB_R2.Size = New System.Drawing.Size(196, 16)
        Me.LB_R2.TabIndex = 596
        '
        'LB_PT2
        '
        Me.LB_PT2.BackColor = System.Drawing.Color.Lavender
        Me.LB_PT2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_PT2.FormattingEnabled = True
        Me.LB_PT2.ItemHeight = 12
        Me.LB_PT2.Location = New System.Drawing.Point(185, 141)
        Me.LB_PT2.Name = "LB_PT2"
        Me.LB_PT2.Size = New System.Drawing.Size(196, 16)
        Me.LB_PT2.TabIndex = 591
        '
        'LB_NTC
        '
        Me.LB_NTC.BackColor = System.Drawing.Color.Lavender
        Me.LB_NTC.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_NTC.FormattingEnabled = True
        Me.LB_NTC.ItemHeight = 12
        Me.LB_NTC.Location = New System.Drawing.Point(185, 121)
        Me.LB_NTC.Name = "LB_NTC"
        Me.LB_NTC.Size = New System.Drawing.Size(196, 16)
        Me.LB_NTC.TabIndex = 590
        '
        'LB_R1
        '
        Me.LB_R1.BackColor = System.Drawing.Color.Lavender
        Me.LB_R1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_R1.FormattingEnabled = True
        Me.LB_R1.ItemHeight = 12
        Me.LB_R1.Location = New System.Drawing.Point(185, 474)
        Me.LB_R1.Name = "LB_R1"
        Me.LB_R1.Size = New System.Drawing.Size(196, 16)
        Me.LB_R1.TabIndex = 595
        '
        'Label219
        '
        Me.Label219.AutoEllipsis = True
        Me.Label219.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label219.Location = New System.Drawing.Point(31, 83)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(275, 13)
        Me.Label219.TabIndex = 571
        Me.Label219.Tag = "167"
        Me.Label219.Text = "TEMPERATURA ESTERNA"
        '
        'Label_TE
        '
        Me.Label_TE.BackColor = System.Drawing.Color.White
        Me.Label_TE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TE.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TE.Location = New System.Drawing.Point(391, 80)
        Me.Label_TE.Name = "Label_TE"
        Me.Label_TE.Size = New System.Drawing.Size(79, 19)
        Me.Label_TE.TabIndex = 570
        Me.Label_TE.Text = " "
        Me.Label_TE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_P3
        '
        Me.Label_P3.BackColor = System.Drawing.Color.White
        Me.Label_P3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_P3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P3.Location = New System.Drawing.Point(391, 280)
        Me.Label_P3.Name = "Label_P3"
        Me.Label_P3.Size = New System.Drawing.Size(79, 19)
        Me.Label_P3.TabIndex = 565
        Me.Label_P3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_TipoBruciatore
        '
        Me.LB_TipoBruciatore.BackColor = System.Drawing.Color.Lavender
        Me.LB_TipoBruciatore.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_TipoBruciatore.FormattingEnabled = True
        Me.LB_TipoBruciatore.ItemHeight = 12
        Me.LB_TipoBruciatore.Location = New System.Drawing.Point(185, 342)
        Me.LB_TipoBruciatore.Name = "LB_TipoBruciatore"
        Me.LB_TipoBruciatore.Size = New System.Drawing.Size(164, 16)
        Me.LB_TipoBruciatore.TabIndex = 594
        '
        'Label_P2
        '
        Me.Label_P2.BackColor = System.Drawing.Color.White
        Me.Label_P2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_P2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P2.Location = New System.Drawing.Point(391, 260)
        Me.Label_P2.Name = "Label_P2"
        Me.Label_P2.Size = New System.Drawing.Size(79, 19)
        Me.Label_P2.TabIndex = 564
        Me.Label_P2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label105
        '
        Me.Label105.AutoEllipsis = True
        Me.Label105.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(31, 243)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(275, 13)
        Me.Label105.TabIndex = 562
        Me.Label105.Tag = "175"
        Me.Label105.Text = "PROGRAMMA ORARIO P1"
        '
        'Label244
        '
        Me.Label244.AutoEllipsis = True
        Me.Label244.AutoSize = True
        Me.Label244.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.Location = New System.Drawing.Point(186, 330)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(82, 12)
        Me.Label244.TabIndex = 582
        Me.Label244.Tag = "195"
        Me.Label244.Text = "Tipo Bruciatore"
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_P1
        '
        Me.Label_P1.BackColor = System.Drawing.Color.White
        Me.Label_P1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_P1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_P1.Location = New System.Drawing.Point(391, 240)
        Me.Label_P1.Name = "Label_P1"
        Me.Label_P1.Size = New System.Drawing.Size(79, 19)
        Me.Label_P1.TabIndex = 563
        Me.Label_P1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelS4
        '
        Me.LabelS4.BackColor = System.Drawing.Color.White
    End Sub
End Class
