Partial Class FrmClima
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmClima))
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'TabControl1
        '
        Me.TabControl1.TabIndex = 425
        '
        'TP1
        '
        Me.TP1.BackColor = System.Drawing.Color.Lavender
        Me.TP1.Controls.Add(Me.P_SS)
        Me.TP1.Controls.Add(Me.GroupBox1)
        Me.TP1.Location = New System.Drawing.Point(4, 22)
        Me.TP1.Name = "TP1"
        Me.TP1.Padding = New System.Windows.Forms.Padding(3)
        Me.TP1.Size = New System.Drawing.Size(951, 605)
        Me.TP1.TabIndex = 0
        Me.TP1.Tag = "140"
        Me.TP1.Text = "CONFIGURAZIONE"
        '
        'P_SS
        '
        Me.P_SS.BackColor = System.Drawing.Color.Gold
        Me.P_SS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P_SS.Controls.Add(Me.Panel1)
        Me.P_SS.Location = New System.Drawing.Point(398, 480)
        Me.P_SS.Name = "P_SS"
        Me.P_SS.Size = New System.Drawing.Size(128, 235)
        Me.P_SS.TabIndex = 480
        Me.P_SS.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Lavender
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.DGV_SS)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(114, 221)
        Me.Panel1.TabIndex = 426
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(22, 12)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 21
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.AutoEllipsis = True
        Me.Button1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(38, 191)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(68, 23)
        Me.Button1.TabIndex = 15
        Me.Button1.Tag = "43"
        Me.Button1.Text = "INVIA"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DGV_SS
        '
        Me.DGV_SS.AllowUserToAddRows = False
        Me.DGV_SS.AllowUserToDeleteRows = False
        Me.DGV_SS.AllowUserToResizeColumns = False
        Me.DGV_SS.AllowUserToResizeRows = False
        Me.DGV_SS.AutoGenerateColumns = False
        Me.DGV_SS.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV_SS.BackgroundColor = System.Drawing.Color.Lavender
        Me.DGV_SS.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle41.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle41.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_SS.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle41
        Me.DGV_SS.ColumnHeadersHeight = 24
        Me.DGV_SS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_SS.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C_C, Me.CI})
        Me.DGV_SS.DataSource = Me.TabSlaveBririzoBindingSource
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle42.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle42.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle42.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle42.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle42.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle42.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_SS.DefaultCellStyle = DataGridViewCellStyle42
        Me.DGV_SS.EnableHeadersVisualStyles = False
        Me.DGV_SS.Location = New System.Drawing.Point(7, 6)
        Me.DGV_SS.Name = "DGV_SS"
        Me.DGV_SS.RowHeadersVisible = False
        Me.DGV_SS.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_SS.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_SS.Size = New System.Drawing.Size(99, 179)
        Me.DGV_SS.TabIndex = 0
        '
        'C_C
        '
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle37.NullValue = False
        Me.C_C.DefaultCellStyle = DataGridViewCellStyle37
        Me.C_C.FalseValue = "0"
        Me.C_C.FillWeight = 80.0!
        Me.C_C.HeaderText = " "
        Me.C_C.IndeterminateValue = "2"
        Me.C_C.Name = "C_C"
        Me.C_C.TrueValue = "1"
        '
        'CI
        '
        Me.CI.DataPropertyName = "IndSlave1"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle38.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.Color.Black
        Me.CI.DefaultCellStyle = DataGridViewCellStyle38
        Me.CI.FillWeight = 120.0!
        Me.CI.HeaderText = "slave"
        Me.CI.Name = "CI"
        Me.CI.ReadOnly = True
        Me.CI.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'TabSlaveBririzoBindingSource
        '
        Me.TabSlaveBririzoBindingSource.DataMember = "TabSlaveBririzo"
        Me.TabSlaveBririzoBindingSource.DataSource = Me.DatabaseDataSet
        '
        'DatabaseDataSet
        '
        Me.DatabaseDataSet.DataSetName = "DatabaseDataSet"
        Me.DatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button2
        '
        Me.Button2.AutoEllipsis = True
        Me.Button2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(7, 191)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(29, 23)
        Me.Button2.TabIndex = 17
        Me.Button2.Tag = ""
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TP2
        '
        Me.TP2.BackColor = System.Drawing.Color.Lavender
        Me.TP2.Controls.Add(Me.GroupBox8)
        Me.TP2.Location = New System.Drawing.Point(4, 22)
        Me.TP2.Name = "TP2"
        Me.TP2.Padding = New System.Windows.Forms.Padding(3)
        Me.TP2.Size = New System.Drawing.Size(951, 605)
        Me.TP2.TabIndex = 1
        Me.TP2.Tag = "141"
        Me.TP2.Text = "STATO - FORZATURE"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Button9)
        Me.GroupBox8.Controls.Add(Me.Button8)
        Me.GroupBox8.Controls.Add(Me.Button7)
        Me.GroupBox8.Controls.Add(Me.ButtonMC)
        Me.GroupBox8.Controls.Add(Me.LTS)
        Me.GroupBox8.Controls.Add(Me.Label76)
        Me.GroupBox8.Controls.Add(Me.LTR)
        Me.GroupBox8.Controls.Add(Me.Label115)
        Me.GroupBox8.Controls.Add(Me.L93)
        Me.GroupBox8.Controls.Add(Me.L92)
        Me.GroupBox8.Controls.Add(Me.L94)
        Me.GroupBox8.Controls.Add(Me.L96)
        Me.GroupBox8.Controls.Add(Me.L95)
        Me.GroupBox8.Controls.Add(Me.L91)
        Me.GroupBox8.Controls.Add(Me.L90)
        Me.GroupBox8.Controls.Add(Me.Label113)
        Me.GroupBox8.Controls.Add(Me.Label110)
        Me.GroupBox8.Controls.Add(Me.Label111)
        Me.GroupBox8.Controls.Add(Me.Label112)
        Me.GroupBox8.Controls.Add(Me.GroupBox3)
        Me.GroupBox8.Controls.Add(Me.TA)
        Me.GroupBox8.Controls.Add(Me.L34)
        Me.GroupBox8.Controls.Add(Me.L37)
        Me.GroupBox8.Controls.Add(Me.Label85)
        Me.GroupBox8.Controls.Add(Me.Label52)
        Me.GroupBox8.Controls.Add(Me.L36)
        Me.GroupBox8.Controls.Add(Me.Label53)
        Me.GroupBox8.Controls.Add(Me.Label55)
        Me.GroupBox8.Controls.Add(Me.Label57)
        Me.GroupBox8.Controls.Add(Me.Label70)
        Me.GroupBox8.Controls.Add(Me.ButtonLS)
        Me.GroupBox8.Controls.Add(Me.Label96)
        Me.GroupBox8.Controls.Add(Me.L22)
        Me.GroupBox8.Controls.Add(Me.Label98)
        Me.GroupBox8.Controls.Add(Me.Label99)
        Me.GroupBox8.Controls.Add(Me.Label100)
        Me.GroupBox8.Controls.Add(Me.L20)
        Me.GroupBox8.Controls.Add(Me.Label101)
        Me.GroupBox8.Controls.Add(Me.L19)
        Me.GroupBox8.Controls.Add(Me.Label102)
        Me.GroupBox8.Controls.Add(Me.L18)
        Me.GroupBox8.Controls.Add(Me.L28)
        Me.GroupBox8.Controls.Add(Me.L17)
        Me.GroupBox8.Controls.Add(Me.L27)
        Me.GroupBox8.Controls.Add(Me.L16)
        Me.GroupBox8.Controls.Add(Me.L26)
        Me.GroupBox8.Controls.Add(Me.L15)
        Me.GroupBox8.Controls.Add(Me.L25)
        Me.GroupBox8.Controls.Add(Me.L14)
        Me.GroupBox8.Controls.Add(Me.L24_1)
        Me.GroupBox8.Controls.Add(Me.L13)
        Me.GroupBox8.Controls.Add(Me.L33)
        Me.GroupBox8.Controls.Add(Me.Label41)
        Me.GroupBox8.Controls.Add(Me.L32)
        Me.GroupBox8.Controls.Add(Me.L31)
        Me.GroupBox8.Controls.Add(Me.L30)
        Me.GroupBox8.Controls.Add(Me.Label44)
        Me.GroupBox8.Controls.Add(Me.L29)
        Me.GroupBox8.Controls.Add(Me.Label45)
        Me.GroupBox8.Controls.Add(Me.Label107)
        Me.GroupBox8.Controls.Add(Me.Label46)
        Me.GroupBox8.Controls.Add(Me.Label47)
        Me.GroupBox8.Controls.Add(Me.Label48)
        Me.GroupBox8.Controls.Add(Me.Label49)
        Me.GroupBox8.Controls.Add(Me.Label50)
        Me.GroupBox8.Controls.Add(Me.Label26)
        Me.GroupBox8.Controls.Add(Me.Label28)
        Me.GroupBox8.Controls.Add(Me.Label32)
        Me.GroupBox8.Controls.Add(Me.Label33)
        Me.GroupBox8.Controls.Add(Me.Label34)
        Me.GroupBox8.Controls.Add(Me.Label35)
        Me.GroupBox8.Controls.Add(Me.Label36)
        Me.GroupBox8.Controls.Add(Me.Label37)
        Me.GroupBox8.Controls.Add(Me.Label72)
        Me.GroupBox8.Controls.Add(Me.Label73)
        Me.GroupBox8.Controls.Add(Me.Label74)
        Me.GroupBox8.Controls.Add(Me.Label38)
        Me.GroupBox8.Controls.Add(Me.L12)
        Me.GroupBox8.Controls.Add(Me.L11)
        Me.GroupBox8.Controls.Add(Me.L10)
        Me.GroupBox8.Controls.Add(Me.L9)
        Me.GroupBox8.Controls.Add(Me.L8)
        Me.GroupBox8.Controls.Add(Me.L7)
        Me.GroupBox8.Controls.Add(Me.L6)
        Me.GroupBox8.Controls.Add(Me.L5)
        Me.GroupBox8.Controls.Add(Me.L4)
        Me.GroupBox8.Controls.Add(Me.L3)
        Me.GroupBox8.Controls.Add(Me.L2)
        Me.GroupBox8.Controls.Add(Me.L1)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 5)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(939, 594)
        Me.GroupBox8.TabIndex = 409
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Tag = ""
        '
        'Button9
        '
        Me.Button9.AccessibleDescription = "254"
        Me.Button9.AutoEllipsis = True
        Me.Button9.Image = CType(resources.GetObject("Button9.Image"), System.Drawing.Image)
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.Location = New System.Drawing.Point(472, 536)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(181, 22)
        Me.Button9.TabIndex = 469
        Me.Button9.Tag = ""
        Me.Button9.Text = "RESET EMBEDDED METER"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.AccessibleDescription = "253"
        Me.Button8.AutoEllipsis = True
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.Location = New System.Drawing.Point(472, 509)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(181, 22)
        Me.Button8.TabIndex = 468
        Me.Button8.Tag = "112"
        Me.Button8.Text = "CALIBRAZIONE SONDE"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.AccessibleDescription = "255"
        Me.Button7.AutoEllipsis = True
        Me.Button7.Image = CType(resources.GetObject("Button7.Image"), System.Drawing.Image)
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button7.Location = New System.Drawing.Point(472, 563)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(181, 22)
        Me.Button7.TabIndex = 467
        Me.Button7.Tag = ""
        Me.Button7.Text = "RESTART"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = True
        '
        'ButtonMC
        '
        Me.ButtonMC.AutoEllipsis = True
        Me.ButtonMC.Image = CType(resources.GetObject("ButtonMC.Image"), System.Drawing.Image)
        Me.ButtonMC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonMC.Location = New System.Drawing.Point(740, 509)
        Me.ButtonMC.Name = "ButtonMC"
        Me.ButtonMC.Size = New System.Drawing.Size(152, 22)
        Me.ButtonMC.TabIndex = 466
        Me.ButtonMC.Tag = "39"
        Me.ButtonMC.Text = "MODIFICA"
        Me.ButtonMC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonMC.UseVisualStyleBackColor = True
        Me.ButtonMC.Visible = False
        '
        'LTS
        '
        Me.LTS.BackColor = System.Drawing.Color.White
        Me.LTS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LTS.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTS.Location = New System.Drawing.Point(255, 564)
        Me.LTS.Name = "LTS"
        Me.LTS.Size = New System.Drawing.Size(137, 19)
        Me.LTS.TabIndex = 465
        Me.LTS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label76
        '
        Me.Label76.AutoEllipsis = True
        Me.Label76.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(15, 566)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(237, 15)
        Me.Label76.TabIndex = 464
        Me.Label76.Tag = "65"
        Me.Label76.Text = "Tempo sanitario (hh:mm)"
        '
        'LTR
        '
        Me.LTR.BackColor = System.Drawing.Color.White
        Me.LTR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LTR.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTR.Location = New System.Drawing.Point(255, 543)
        Me.LTR.Name = "LTR"
        Me.LTR.Size = New System.Drawing.Size(137, 19)
        Me.LTR.TabIndex = 463
        Me.LTR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label115
        '
        Me.Label115.AutoEllipsis = True
        Me.Label115.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(15, 545)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(237, 15)
        Me.Label115.TabIndex = 462
        Me.Label115.Tag = "45"
        Me.Label115.Text = "Tempo richiesta (hh:mm)"
        '
        'L93
        '
        Me.L93.BackColor = System.Drawing.Color.White
        Me.L93.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L93.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L93.Location = New System.Drawing.Point(781, 129)
        Me.L93.Name = "L93"
        Me.L93.Size = New System.Drawing.Size(137, 21)
        Me.L93.TabIndex = 461
        Me.L93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L92
        '
        Me.L92.BackColor = System.Drawing.Color.White
        Me.L92.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L92.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L92.Location = New System.Drawing.Point(781, 106)
        Me.L92.Name = "L92"
        Me.L92.Size = New System.Drawing.Size(137, 21)
        Me.L92.TabIndex = 460
        Me.L92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L94
        '
        Me.L94.BackColor = System.Drawing.Color.White
        Me.L94.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L94.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L94.Location = New System.Drawing.Point(781, 152)
        Me.L94.Name = "L94"
        Me.L94.Size = New System.Drawing.Size(137, 21)
        Me.L94.TabIndex = 459
        Me.L94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L96
        '
        Me.L96.BackColor = System.Drawing.Color.White
        Me.L96.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L96.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L96.Location = New System.Drawing.Point(781, 198)
        Me.L96.Name = "L96"
        Me.L96.Size = New System.Drawing.Size(137, 21)
        Me.L96.TabIndex = 458
        Me.L96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L95
        '
        Me.L95.BackColor = System.Drawing.Color.White
        Me.L95.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L95.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L95.Location = New System.Drawing.Point(781, 175)
        Me.L95.Name = "L95"
        Me.L95.Size = New System.Drawing.Size(137, 21)
        Me.L95.TabIndex = 457
        Me.L95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L91
        '
        Me.L91.BackColor = System.Drawing.Color.White
        Me.L91.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L91.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L91.Location = New System.Drawing.Point(781, 83)
        Me.L91.Name = "L91"
        Me.L91.Size = New System.Drawing.Size(137, 21)
        Me.L91.TabIndex = 456
        Me.L91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L90
        '
        Me.L90.BackColor = System.Drawing.Color.White
        Me.L90.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L90.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L90.Location = New System.Drawing.Point(781, 60)
        Me.L90.Name = "L90"
        Me.L90.Size = New System.Drawing.Size(137, 21)
        Me.L90.TabIndex = 455
        Me.L90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label113
        '
        Me.Label113.AutoEllipsis = True
        Me.Label113.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.Blue
        Me.Label113.Location = New System.Drawing.Point(440, 232)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(359, 13)
        Me.Label113.TabIndex = 454
        Me.Label113.Tag = "102"
        Me.Label113.Text = "ALLARMI PRESENTI"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label110
        '
        Me.Label110.AutoEllipsis = True
        Me.Label110.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Blue
        Me.Label110.Location = New System.Drawing.Point(440, 18)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(105, 13)
        Me.Label110.TabIndex = 453
        Me.Label110.Tag = ""
        Me.Label110.Text = "Kronos"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label111
        '
        Me.Label111.AutoEllipsis = True
        Me.Label111.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.Blue
        Me.Label111.Location = New System.Drawing.Point(778, 18)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(140, 13)
        Me.Label111.TabIndex = 452
        Me.Label111.Tag = "104"
        Me.Label111.Text = "Zona 2"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label112
        '
        Me.Label112.AutoEllipsis = True
        Me.Label112.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.Blue
        Me.Label112.Location = New System.Drawing.Point(633, 18)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(139, 13)
        Me.Label112.TabIndex = 451
        Me.Label112.Tag = "103"
        Me.Label112.Text = "Zona 1"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.DUD15)
        Me.GroupBox3.Controls.Add(Me.Label75)
        Me.GroupBox3.Controls.Add(Me.NUD14)
        Me.GroupBox3.Controls.Add(Me.DTPF)
        Me.GroupBox3.Controls.Add(Me.BF_ON)
        Me.GroupBox3.Controls.Add(Me.DUD17)
        Me.GroupBox3.Controls.Add(Me.BF_OFF)
        Me.GroupBox3.Controls.Add(Me.CB6)
        Me.GroupBox3.Controls.Add(Me.CB7)
        Me.GroupBox3.Controls.Add(Me.DUD16)
        Me.GroupBox3.Controls.Add(Me.DUD14)
        Me.GroupBox3.Controls.Add(Me.CB8)
        Me.GroupBox3.Controls.Add(Me.CB10)
        Me.GroupBox3.Controls.Add(Me.CB9)
        Me.GroupBox3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(443, 331)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(475, 168)
        Me.GroupBox3.TabIndex = 410
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Tag = "84"
        Me.GroupBox3.Text = "FORZATURE"
        '
        'DUD15
        '
        Me.DUD15.BackColor = System.Drawing.Color.White
        Me.DUD15.Enabled = False
        Me.DUD15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD15.ForeColor = System.Drawing.Color.RoyalBlue
        Me.DUD15.Items.Add("OFF")
        Me.DUD15.Items.Add("ON")
        Me.DUD15.Location = New System.Drawing.Point(297, 39)
        Me.DUD15.Name = "DUD15"
        Me.DUD15.ReadOnly = True
        Me.DUD15.Size = New System.Drawing.Size(152, 21)
        Me.DUD15.TabIndex = 445
        Me.DUD15.Text = "OFF"
        Me.DUD15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label75
        '
        Me.Label75.AutoEllipsis = True
        Me.Label75.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label75.Location = New System.Drawing.Point(213, 141)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(78, 13)
        Me.Label75.TabIndex = 473
        Me.Label75.Tag = "90"
        Me.Label75.Text = "TIMEOUT"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NUD14
        '
        Me.NUD14.BackColor = System.Drawing.Color.White
        Me.NUD14.Enabled = False
        Me.NUD14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD14.ForeColor = System.Drawing.Color.RoyalBlue
        Me.NUD14.Location = New System.Drawing.Point(297, 105)
        Me.NUD14.Maximum = New Decimal(New Integer() {220, 0, 0, 0})
        Me.NUD14.Name = "NUD14"
        Me.NUD14.ReadOnly = True
        Me.NUD14.Size = New System.Drawing.Size(152, 21)
        Me.NUD14.TabIndex = 443
        Me.NUD14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DTPF
        '
        Me.DTPF.CalendarFont = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPF.CustomFormat = "hh:mm"
        Me.DTPF.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPF.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DTPF.Location = New System.Drawing.Point(297, 137)
        Me.DTPF.Name = "DTPF"
        Me.DTPF.ShowUpDown = True
        Me.DTPF.Size = New System.Drawing.Size(80, 21)
        Me.DTPF.TabIndex = 470
        Me.DTPF.Value = New Date(2010, 4, 20, 0, 0, 0, 0)
        '
        'BF_ON
        '
        Me.BF_ON.BackColor = System.Drawing.Color.White
        Me.BF_ON.BackgroundImage = CType(resources.GetObject("BF_ON.BackgroundImage"), System.Drawing.Image)
        Me.BF_ON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BF_ON.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BF_ON.Location = New System.Drawing.Point(383, 136)
        Me.BF_ON.Name = "BF_ON"
        Me.BF_ON.Size = New System.Drawing.Size(30, 23)
        Me.BF_ON.TabIndex = 471
        Me.BF_ON.UseVisualStyleBackColor = False
        '
        'DUD17
        '
        Me.DUD17.BackColor = System.Drawing.Color.White
        Me.DUD17.Enabled = False
        Me.DUD17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD17.ForeColor = System.Drawing.Color.RoyalBlue
        Me.DUD17.Items.Add("RISCALDAMENTO")
        Me.DUD17.Items.Add("SANITARIO")
        Me.DUD17.Location = New System.Drawing.Point(297, 83)
        Me.DUD17.Name = "DUD17"
        Me.DUD17.ReadOnly = True
        Me.DUD17.Size = New System.Drawing.Size(152, 21)
        Me.DUD17.TabIndex = 445
        Me.DUD17.Text = "RISCALDAMENTO"
        Me.DUD17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BF_OFF
        '
        Me.BF_OFF.BackColor = System.Drawing.Color.White
        Me.BF_OFF.BackgroundImage = CType(resources.GetObject("BF_OFF.BackgroundImage"), System.Drawing.Image)
        Me.BF_OFF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BF_OFF.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BF_OFF.Location = New System.Drawing.Point(419, 136)
        Me.BF_OFF.Name = "BF_OFF"
        Me.BF_OFF.Size = New System.Drawing.Size(30, 23)
        Me.BF_OFF.TabIndex = 472
        Me.BF_OFF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BF_OFF.UseVisualStyleBackColor = False
        '
        'CB6
        '
        Me.CB6.AutoEllipsis = True
        Me.CB6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB6.ForeColor = System.Drawing.Color.Black
        Me.CB6.Location = New System.Drawing.Point(29, 23)
        Me.CB6.Name = "CB6"
        Me.CB6.Size = New System.Drawing.Size(262, 17)
        Me.CB6.TabIndex = 291
        Me.CB6.Tag = "85"
        Me.CB6.Text = "Uscita program. F1"
        Me.CB6.UseVisualStyleBackColor = True
        '
        'CB7
        '
        Me.CB7.AutoEllipsis = True
        Me.CB7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB7.ForeColor = System.Drawing.Color.Black
        Me.CB7.Location = New System.Drawing.Point(29, 44)
        Me.CB7.Name = "CB7"
        Me.CB7.Size = New System.Drawing.Size(262, 17)
        Me.CB7.TabIndex = 291
        Me.CB7.Tag = "86"
        Me.CB7.Text = "Uscita program. F2"
        Me.CB7.UseVisualStyleBackColor = True
        '
        'DUD16
        '
        Me.DUD16.BackColor = System.Drawing.Color.White
        Me.DUD16.Enabled = False
        Me.DUD16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD16.ForeColor = System.Drawing.Color.RoyalBlue
        Me.DUD16.Items.Add("OFF")
        Me.DUD16.Items.Add("ON")
        Me.DUD16.Location = New System.Drawing.Point(297, 61)
        Me.DUD16.Name = "DUD16"
        Me.DUD16.ReadOnly = True
        Me.DUD16.Size = New System.Drawing.Size(152, 21)
        Me.DUD16.TabIndex = 427
        Me.DUD16.Text = "OFF"
        Me.DUD16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DUD14
        '
        Me.DUD14.BackColor = System.Drawing.Color.White
        Me.DUD14.Enabled = False
        Me.DUD14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD14.ForeColor = System.Drawing.Color.RoyalBlue
        Me.DUD14.Items.Add("OFF")
        Me.DUD14.Items.Add("ON")
        Me.DUD14.Location = New System.Drawing.Point(297, 17)
        Me.DUD14.Name = "DUD14"
        Me.DUD14.ReadOnly = True
        Me.DUD14.Size = New System.Drawing.Size(152, 21)
        Me.DUD14.TabIndex = 444
        Me.DUD14.Text = "OFF"
        Me.DUD14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CB8
        '
        Me.CB8.AutoEllipsis = True
        Me.CB8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB8.ForeColor = System.Drawing.Color.Black
        Me.CB8.Location = New System.Drawing.Point(29, 65)
        Me.CB8.Name = "CB8"
        Me.CB8.Size = New System.Drawing.Size(262, 17)
        Me.CB8.TabIndex = 291
        Me.CB8.Tag = "87"
        Me.CB8.Text = "Pompa"
        Me.CB8.UseVisualStyleBackColor = True
        '
        'CB10
        '
        Me.CB10.AutoEllipsis = True
        Me.CB10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB10.ForeColor = System.Drawing.Color.Black
        Me.CB10.Location = New System.Drawing.Point(29, 107)
        Me.CB10.Name = "CB10"
        Me.CB10.Size = New System.Drawing.Size(262, 17)
        Me.CB10.TabIndex = 291
        Me.CB10.Tag = "89"
        Me.CB10.Text = "Valvola miscelatrice (passi)"
        Me.CB10.UseVisualStyleBackColor = True
        '
        'CB9
        '
        Me.CB9.AutoEllipsis = True
        Me.CB9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB9.ForeColor = System.Drawing.Color.Black
        Me.CB9.Location = New System.Drawing.Point(29, 86)
        Me.CB9.Name = "CB9"
        Me.CB9.Size = New System.Drawing.Size(262, 17)
        Me.CB9.TabIndex = 291
        Me.CB9.Tag = "88"
        Me.CB9.Text = "Valvola deviatrice"
        Me.CB9.UseVisualStyleBackColor = True
        '
        'TA
        '
        Me.TA.BackColor = System.Drawing.Color.White
        Me.TA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TA.ForeColor = System.Drawing.Color.Red
        Me.TA.Location = New System.Drawing.Point(443, 246)
        Me.TA.Multiline = True
        Me.TA.Name = "TA"
        Me.TA.ReadOnly = True
        Me.TA.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TA.Size = New System.Drawing.Size(475, 74)
        Me.TA.TabIndex = 1
        '
        'L34
        '
        Me.L34.AutoEllipsis = True
        Me.L34.BackColor = System.Drawing.Color.White
        Me.L34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L34.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L34.Location = New System.Drawing.Point(636, 198)
        Me.L34.Name = "L34"
        Me.L34.Size = New System.Drawing.Size(137, 21)
        Me.L34.TabIndex = 405
        Me.L34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L37
        '
        Me.L37.BackColor = System.Drawing.Color.White
        Me.L37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L37.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L37.Location = New System.Drawing.Point(255, 522)
        Me.L37.Name = "L37"
        Me.L37.Size = New System.Drawing.Size(137, 19)
        Me.L37.TabIndex = 450
        Me.L37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.AutoEllipsis = True
        Me.Label85.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(15, 524)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(237, 15)
        Me.Label85.TabIndex = 449
        Me.Label85.Tag = "68"
        Me.Label85.Text = "Punto di rugiada (°C)"
        '
        'Label52
        '
        Me.Label52.AutoEllipsis = True
        Me.Label52.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(440, 156)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(192, 13)
        Me.Label52.TabIndex = 403
        Me.Label52.Tag = "77"
        Me.Label52.Text = "Ciclo impostato"
        '
        'L36
        '
        Me.L36.BackColor = System.Drawing.Color.White
        Me.L36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L36.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L36.Location = New System.Drawing.Point(255, 501)
        Me.L36.Name = "L36"
        Me.L36.Size = New System.Drawing.Size(137, 19)
        Me.L36.TabIndex = 448
        Me.L36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.AutoEllipsis = True
        Me.Label53.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(15, 272)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(237, 15)
        Me.Label53.TabIndex = 402
        Me.Label53.Tag = "78"
        Me.Label53.Text = "Ciclo antigelo"
        '
        'Label55
        '
        Me.Label55.AutoEllipsis = True
        Me.Label55.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(15, 503)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(237, 15)
        Me.Label55.TabIndex = 447
        Me.Label55.Tag = "67"
        Me.Label55.Text = "Umidità relativa (%)"
        '
        'Label57
        '
        Me.Label57.AutoEllipsis = True
        Me.Label57.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(440, 110)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(192, 13)
        Me.Label57.TabIndex = 401
        Me.Label57.Tag = "76"
        Me.Label57.Text = "Richiesta attivazione"
        '
        'Label70
        '
        Me.Label70.AutoEllipsis = True
        Me.Label70.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(440, 133)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(192, 13)
        Me.Label70.TabIndex = 397
        Me.Label70.Tag = "75"
        Me.Label70.Text = "Tipo funzionamento"
        '
        'ButtonLS
        '
        Me.ButtonLS.AutoEllipsis = True
        Me.ButtonLS.Image = CType(resources.GetObject("ButtonLS.Image"), System.Drawing.Image)
        Me.ButtonLS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonLS.Location = New System.Drawing.Point(740, 537)
        Me.ButtonLS.Name = "ButtonLS"
        Me.ButtonLS.Size = New System.Drawing.Size(152, 48)
        Me.ButtonLS.TabIndex = 386
        Me.ButtonLS.Tag = "42"
        Me.ButtonLS.Text = "LEGGI"
        Me.ButtonLS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonLS.UseVisualStyleBackColor = True
        '
        'Label96
        '
        Me.Label96.AutoEllipsis = True
        Me.Label96.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(15, 293)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(237, 15)
        Me.Label96.TabIndex = 400
        Me.Label96.Tag = "79"
        Me.Label96.Text = "Temp. ciclo Antigelo  (°C)"
        '
        'L22
        '
        Me.L22.AutoEllipsis = True
        Me.L22.BackColor = System.Drawing.Color.White
        Me.L22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L22.Location = New System.Drawing.Point(255, 480)
        Me.L22.Name = "L22"
        Me.L22.Size = New System.Drawing.Size(137, 19)
        Me.L22.TabIndex = 445
        Me.L22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label98
        '
        Me.Label98.AutoEllipsis = True
        Me.Label98.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(15, 251)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(237, 15)
        Me.Label98.TabIndex = 396
        Me.Label98.Tag = "74"
        Me.Label98.Text = "Stagione"
        '
        'Label99
        '
        Me.Label99.AutoEllipsis = True
        Me.Label99.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(440, 179)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(192, 13)
        Me.Label99.TabIndex = 399
        Me.Label99.Tag = "80"
        Me.Label99.Text = "Temp. ciclo Ridotto  (°C)"
        '
        'Label100
        '
        Me.Label100.AutoEllipsis = True
        Me.Label100.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(440, 87)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(192, 13)
        Me.Label100.TabIndex = 395
        Me.Label100.Tag = "73"
        Me.Label100.Text = "Temperatura attuale  (°C)"
        '
        'L20
        '
        Me.L20.AutoEllipsis = True
        Me.L20.BackColor = System.Drawing.Color.White
        Me.L20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L20.Location = New System.Drawing.Point(255, 438)
        Me.L20.Name = "L20"
        Me.L20.Size = New System.Drawing.Size(137, 19)
        Me.L20.TabIndex = 443
        Me.L20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label101
        '
        Me.Label101.AutoEllipsis = True
        Me.Label101.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(440, 202)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(192, 13)
        Me.Label101.TabIndex = 398
        Me.Label101.Tag = "81"
        Me.Label101.Text = "Temp. ciclo Comfort  (°C)"
        '
        'L19
        '
        Me.L19.AutoEllipsis = True
        Me.L19.BackColor = System.Drawing.Color.White
        Me.L19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L19.Location = New System.Drawing.Point(781, 37)
        Me.L19.Name = "L19"
        Me.L19.Size = New System.Drawing.Size(137, 21)
        Me.L19.TabIndex = 442
        Me.L19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label102
        '
        Me.Label102.AutoEllipsis = True
        Me.Label102.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(440, 64)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(192, 13)
        Me.Label102.TabIndex = 394
        Me.Label102.Tag = "72"
        Me.Label102.Text = "Temperatura impostata  (°C)"
        '
        'L18
        '
        Me.L18.AutoEllipsis = True
        Me.L18.BackColor = System.Drawing.Color.White
        Me.L18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L18.Location = New System.Drawing.Point(255, 417)
        Me.L18.Name = "L18"
        Me.L18.Size = New System.Drawing.Size(137, 19)
        Me.L18.TabIndex = 441
        Me.L18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L28
        '
        Me.L28.AutoEllipsis = True
        Me.L28.BackColor = System.Drawing.Color.White
        Me.L28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L28.Location = New System.Drawing.Point(636, 129)
        Me.L28.Name = "L28"
        Me.L28.Size = New System.Drawing.Size(137, 21)
        Me.L28.TabIndex = 390
        Me.L28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L17
        '
        Me.L17.AutoEllipsis = True
        Me.L17.BackColor = System.Drawing.Color.White
        Me.L17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L17.Location = New System.Drawing.Point(255, 396)
        Me.L17.Name = "L17"
        Me.L17.Size = New System.Drawing.Size(137, 19)
        Me.L17.TabIndex = 440
        Me.L17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L27
        '
        Me.L27.AutoEllipsis = True
        Me.L27.BackColor = System.Drawing.Color.White
        Me.L27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L27.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L27.Location = New System.Drawing.Point(255, 249)
        Me.L27.Name = "L27"
        Me.L27.Size = New System.Drawing.Size(137, 19)
        Me.L27.TabIndex = 389
        Me.L27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L16
        '
        Me.L16.AutoEllipsis = True
        Me.L16.BackColor = System.Drawing.Color.White
        Me.L16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L16.Location = New System.Drawing.Point(255, 375)
        Me.L16.Name = "L16"
        Me.L16.Size = New System.Drawing.Size(137, 19)
        Me.L16.TabIndex = 439
        Me.L16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L26
        '
        Me.L26.AutoEllipsis = True
        Me.L26.BackColor = System.Drawing.Color.White
        Me.L26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L26.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L26.Location = New System.Drawing.Point(636, 83)
        Me.L26.Name = "L26"
        Me.L26.Size = New System.Drawing.Size(137, 21)
        Me.L26.TabIndex = 388
        Me.L26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L15
        '
        Me.L15.AutoEllipsis = True
        Me.L15.BackColor = System.Drawing.Color.White
        Me.L15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L15.Location = New System.Drawing.Point(255, 354)
        Me.L15.Name = "L15"
        Me.L15.Size = New System.Drawing.Size(137, 19)
        Me.L15.TabIndex = 438
        Me.L15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L25
        '
        Me.L25.AutoEllipsis = True
        Me.L25.BackColor = System.Drawing.Color.White
        Me.L25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L25.Location = New System.Drawing.Point(636, 60)
        Me.L25.Name = "L25"
        Me.L25.Size = New System.Drawing.Size(137, 21)
        Me.L25.TabIndex = 387
        Me.L25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L14
        '
        Me.L14.AutoEllipsis = True
        Me.L14.BackColor = System.Drawing.Color.White
        Me.L14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L14.Location = New System.Drawing.Point(255, 333)
        Me.L14.Name = "L14"
        Me.L14.Size = New System.Drawing.Size(137, 19)
        Me.L14.TabIndex = 437
        Me.L14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L24_1
        '
        Me.L24_1.AutoEllipsis = True
        Me.L24_1.BackColor = System.Drawing.Color.White
        Me.L24_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L24_1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L24_1.Location = New System.Drawing.Point(255, 18)
        Me.L24_1.Name = "L24_1"
    End Sub
End Class
