Partial Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGestioneImpianto))
        '
        'GB1
        '
        Me.GB1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB1.Location = New System.Drawing.Point(880, 20)
        Me.GB1.Name = "GB1"
        Me.GB1.Size = New System.Drawing.Size(233, 363)
        Me.GB1.TabIndex = 488
        Me.GB1.TabStop = False
        '
        'GroupBox_SetDataOra
        '
        Me.GroupBox_SetDataOra.Controls.Add(Me.Label284)
        Me.GroupBox_SetDataOra.Controls.Add(Me.Label283)
        Me.GroupBox_SetDataOra.Controls.Add(Me.CB_Ora)
        Me.GroupBox_SetDataOra.Controls.Add(Me.Label66)
        Me.GroupBox_SetDataOra.Controls.Add(Me.Button_Refresh)
        Me.GroupBox_SetDataOra.Controls.Add(Me.Label_H_IE)
        Me.GroupBox_SetDataOra.Controls.Add(Me.Label33)
        Me.GroupBox_SetDataOra.Controls.Add(Me.Label65)
        Me.GroupBox_SetDataOra.Controls.Add(Me.DUD_Stagione)
        Me.GroupBox_SetDataOra.Controls.Add(Me.Label34)
        Me.GroupBox_SetDataOra.Controls.Add(Me.Label_H_FI)
        Me.GroupBox_SetDataOra.Controls.Add(Me.CB_Stagione)
        Me.GroupBox_SetDataOra.Controls.Add(Me.Label_H_FE)
        Me.GroupBox_SetDataOra.Controls.Add(Me.Label39)
        Me.GroupBox_SetDataOra.Controls.Add(Me.DTP_DataOra_PC)
        Me.GroupBox_SetDataOra.Controls.Add(Me.Label63)
        Me.GroupBox_SetDataOra.Controls.Add(Me.Label_H_II)
        Me.GroupBox_SetDataOra.Controls.Add(Me.Label41)
        Me.GroupBox_SetDataOra.Controls.Add(Me.DTP_IE)
        Me.GroupBox_SetDataOra.Controls.Add(Me.DTP_II)
        Me.GroupBox_SetDataOra.Controls.Add(Me.DTP_FI)
        Me.GroupBox_SetDataOra.Controls.Add(Me.DTP_FE)
        Me.GroupBox_SetDataOra.Enabled = False
        Me.GroupBox_SetDataOra.Location = New System.Drawing.Point(12, 67)
        Me.GroupBox_SetDataOra.Name = "GroupBox_SetDataOra"
        Me.GroupBox_SetDataOra.Size = New System.Drawing.Size(208, 239)
        Me.GroupBox_SetDataOra.TabIndex = 488
        Me.GroupBox_SetDataOra.TabStop = False
        Me.GroupBox_SetDataOra.Tag = "123"
        Me.GroupBox_SetDataOra.Text = "Setting"
        '
        'Label284
        '
        Me.Label284.AutoEllipsis = True
        Me.Label284.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label284.Location = New System.Drawing.Point(120, 80)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(79, 14)
        Me.Label284.TabIndex = 497
        Me.Label284.Tag = "126"
        Me.Label284.Text = "Automatica"
        '
        'Label283
        '
        Me.Label283.AutoEllipsis = True
        Me.Label283.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label283.Location = New System.Drawing.Point(8, 79)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(93, 14)
        Me.Label283.TabIndex = 495
        Me.Label283.Tag = "52"
        Me.Label283.Text = "Cambio ora"
        Me.Label283.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CB_Ora
        '
        Me.CB_Ora.AutoSize = True
        Me.CB_Ora.BackColor = System.Drawing.Color.Transparent
        Me.CB_Ora.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Ora.ForeColor = System.Drawing.Color.Black
        Me.CB_Ora.Location = New System.Drawing.Point(106, 80)
        Me.CB_Ora.Name = "CB_Ora"
        Me.CB_Ora.Size = New System.Drawing.Size(15, 14)
        Me.CB_Ora.TabIndex = 496
        Me.CB_Ora.Tag = "46"
        Me.CB_Ora.UseVisualStyleBackColor = False
        '
        'Label66
        '
        Me.Label66.AutoEllipsis = True
        Me.Label66.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(120, 131)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(79, 14)
        Me.Label66.TabIndex = 454
        Me.Label66.Tag = "126"
        Me.Label66.Text = "Automatica"
        '
        'Button_Refresh
        '
        Me.Button_Refresh.BackgroundImage = CType(resources.GetObject("Button_Refresh.BackgroundImage"), System.Drawing.Image)
        Me.Button_Refresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_Refresh.Location = New System.Drawing.Point(168, 36)
        Me.Button_Refresh.Name = "Button_Refresh"
        Me.Button_Refresh.Size = New System.Drawing.Size(32, 32)
        Me.Button_Refresh.TabIndex = 463
        Me.Button_Refresh.UseVisualStyleBackColor = True
        '
        'Label_H_IE
        '
        Me.Label_H_IE.BackColor = System.Drawing.Color.Red
        Me.Label_H_IE.Location = New System.Drawing.Point(76, 178)
        Me.Label_H_IE.Name = "Label_H_IE"
        Me.Label_H_IE.Size = New System.Drawing.Size(38, 17)
        Me.Label_H_IE.TabIndex = 462
        Me.Label_H_IE.Visible = False
        '
        'Label33
        '
        Me.Label33.AutoEllipsis = True
        Me.Label33.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(142, 161)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(55, 14)
        Me.Label33.TabIndex = 408
        Me.Label33.Tag = "128"
        Me.Label33.Text = "Fine"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label65
        '
        Me.Label65.AutoEllipsis = True
        Me.Label65.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(9, 205)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(63, 14)
        Me.Label65.TabIndex = 400
        Me.Label65.Tag = "130"
        Me.Label65.Text = "Inverno"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DUD_Stagione
        '
        Me.DUD_Stagione.BackColor = System.Drawing.Color.White
        Me.DUD_Stagione.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_Stagione.Items.Add("Intermedia")
        Me.DUD_Stagione.Items.Add("Inverno")
        Me.DUD_Stagione.Items.Add("Estate")
        Me.DUD_Stagione.Location = New System.Drawing.Point(9, 126)
        Me.DUD_Stagione.Name = "DUD_Stagione"
        Me.DUD_Stagione.ReadOnly = True
        Me.DUD_Stagione.Size = New System.Drawing.Size(90, 21)
        Me.DUD_Stagione.TabIndex = 404
        Me.DUD_Stagione.Text = "Intermedia"
        Me.DUD_Stagione.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label34
        '
        Me.Label34.AutoEllipsis = True
        Me.Label34.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(76, 161)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(58, 14)
        Me.Label34.TabIndex = 407
        Me.Label34.Tag = "127"
        Me.Label34.Text = "Inizio"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_H_FI
        '
        Me.Label_H_FI.BackColor = System.Drawing.Color.Red
        Me.Label_H_FI.Location = New System.Drawing.Point(142, 204)
        Me.Label_H_FI.Name = "Label_H_FI"
        Me.Label_H_FI.Size = New System.Drawing.Size(38, 17)
        Me.Label_H_FI.TabIndex = 461
        Me.Label_H_FI.Visible = False
        '
        'CB_Stagione
        '
        Me.CB_Stagione.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Stagione.ForeColor = System.Drawing.Color.Black
        Me.CB_Stagione.Location = New System.Drawing.Point(107, 130)
        Me.CB_Stagione.Name = "CB_Stagione"
        Me.CB_Stagione.Size = New System.Drawing.Size(14, 17)
        Me.CB_Stagione.TabIndex = 403
        Me.CB_Stagione.Text = "automatica"
        Me.CB_Stagione.UseVisualStyleBackColor = True
        '
        'Label_H_FE
        '
        Me.Label_H_FE.BackColor = System.Drawing.Color.Red
        Me.Label_H_FE.Location = New System.Drawing.Point(142, 178)
        Me.Label_H_FE.Name = "Label_H_FE"
        Me.Label_H_FE.Size = New System.Drawing.Size(38, 17)
        Me.Label_H_FE.TabIndex = 460
        Me.Label_H_FE.Visible = False
        '
        'Label39
        '
        Me.Label39.AutoEllipsis = True
        Me.Label39.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(9, 179)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(63, 14)
        Me.Label39.TabIndex = 399
        Me.Label39.Tag = "129"
        Me.Label39.Text = "Estate"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DTP_DataOra_PC
        '
        Me.DTP_DataOra_PC.CustomFormat = "dd/MM/yyyy HH:mm:ss"
        Me.DTP_DataOra_PC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_DataOra_PC.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTP_DataOra_PC.Location = New System.Drawing.Point(9, 41)
        Me.DTP_DataOra_PC.Name = "DTP_DataOra_PC"
        Me.DTP_DataOra_PC.ShowUpDown = True
        Me.DTP_DataOra_PC.Size = New System.Drawing.Size(150, 21)
        Me.DTP_DataOra_PC.TabIndex = 454
        Me.DTP_DataOra_PC.Value = New Date(2000, 1, 1, 0, 0, 0, 0)
        '
        'Label63
        '
        Me.Label63.AutoEllipsis = True
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(9, 111)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(57, 13)
        Me.Label63.TabIndex = 398
        Me.Label63.Tag = "125"
        Me.Label63.Text = "Stagione"
        '
        'Label_H_II
        '
        Me.Label_H_II.BackColor = System.Drawing.Color.Red
        Me.Label_H_II.Location = New System.Drawing.Point(76, 204)
        Me.Label_H_II.Name = "Label_H_II"
        Me.Label_H_II.Size = New System.Drawing.Size(38, 17)
        Me.Label_H_II.TabIndex = 459
        Me.Label_H_II.Visible = False
        '
        'Label41
        '
        Me.Label41.AutoEllipsis = True
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(9, 26)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(80, 13)
        Me.Label41.TabIndex = 451
        Me.Label41.Tag = "124"
        Me.Label41.Text = "Data/Ora PC"
        '
        'DTP_IE
        '
        Me.DTP_IE.CalendarFont = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_IE.CustomFormat = "dd/MM"
        Me.DTP_IE.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_IE.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTP_IE.Location = New System.Drawing.Point(74, 176)
        Me.DTP_IE.MaxDate = New Date(3000, 12, 31, 0, 0, 0, 0)
        Me.DTP_IE.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.DTP_IE.Name = "DTP_IE"
        Me.DTP_IE.ShowUpDown = True
        Me.DTP_IE.Size = New System.Drawing.Size(60, 21)
        Me.DTP_IE.TabIndex = 455
        Me.DTP_IE.Value = New Date(2010, 4, 20, 0, 0, 0, 0)
        '
        'DTP_II
        '
        Me.DTP_II.CalendarFont = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_II.CustomFormat = "dd/MM"
        Me.DTP_II.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_II.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTP_II.Location = New System.Drawing.Point(74, 202)
        Me.DTP_II.MaxDate = New Date(3000, 12, 31, 0, 0, 0, 0)
        Me.DTP_II.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.DTP_II.Name = "DTP_II"
        Me.DTP_II.ShowUpDown = True
        Me.DTP_II.Size = New System.Drawing.Size(60, 21)
        Me.DTP_II.TabIndex = 456
        Me.DTP_II.Value = New Date(2010, 9, 20, 0, 0, 0, 0)
        '
        'DTP_FI
        '
        Me.DTP_FI.CalendarFont = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_FI.CustomFormat = "dd/MM"
        Me.DTP_FI.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_FI.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTP_FI.Location = New System.Drawing.Point(140, 202)
        Me.DTP_FI.MaxDate = New Date(3000, 12, 31, 0, 0, 0, 0)
        Me.DTP_FI.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.DTP_FI.Name = "DTP_FI"
        Me.DTP_FI.ShowUpDown = True
        Me.DTP_FI.Size = New System.Drawing.Size(60, 21)
        Me.DTP_FI.TabIndex = 458
        Me.DTP_FI.Value = New Date(2010, 3, 15, 0, 0, 0, 0)
        '
        'DTP_FE
        '
        Me.DTP_FE.CalendarFont = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_FE.CustomFormat = "dd/MM"
        Me.DTP_FE.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_FE.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTP_FE.Location = New System.Drawing.Point(140, 176)
        Me.DTP_FE.MaxDate = New Date(3000, 12, 31, 0, 0, 0, 0)
        Me.DTP_FE.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.DTP_FE.Name = "DTP_FE"
        Me.DTP_FE.ShowUpDown = True
        Me.DTP_FE.Size = New System.Drawing.Size(60, 21)
        Me.DTP_FE.TabIndex = 457
        Me.DTP_FE.Value = New Date(2010, 10, 15, 0, 0, 0, 0)
        '
        'LabelDataOraScheda
        '
        Me.LabelDataOraScheda.BackColor = System.Drawing.Color.White
        Me.LabelDataOraScheda.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelDataOraScheda.Location = New System.Drawing.Point(19, 33)
        Me.LabelDataOraScheda.Name = "LabelDataOraScheda"
        Me.LabelDataOraScheda.Size = New System.Drawing.Size(190, 18)
        Me.LabelDataOraScheda.TabIndex = 487
        Me.LabelDataOraScheda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.AutoEllipsis = True
        Me.Label42.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(19, 18)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(190, 13)
        Me.Label42.TabIndex = 486
        Me.Label42.Tag = "122"
        Me.Label42.Text = "Data/Ora Scheda"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonClock_L
        '
        Me.ButtonClock_L.AccessibleDescription = ""
        Me.ButtonClock_L.AutoEllipsis = True
        Me.ButtonClock_L.BackColor = System.Drawing.Color.White
        Me.ButtonClock_L.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonClock_L.Image = CType(resources.GetObject("ButtonClock_L.Image"), System.Drawing.Image)
        Me.ButtonClock_L.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonClock_L.Location = New System.Drawing.Point(21, 321)
        Me.ButtonClock_L.Name = "ButtonClock_L"
        Me.ButtonClock_L.Size = New System.Drawing.Size(71, 26)
        Me.ButtonClock_L.TabIndex = 485
        Me.ButtonClock_L.Tag = "9"
        Me.ButtonClock_L.Text = "LEGGI"
        Me.ButtonClock_L.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonClock_L.UseVisualStyleBackColor = False
        '
        'ButtonClock_I
        '
        Me.ButtonClock_I.AccessibleDescription = ""
        Me.ButtonClock_I.AutoEllipsis = True
        Me.ButtonClock_I.BackColor = System.Drawing.Color.White
        Me.ButtonClock_I.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonClock_I.Enabled = False
        Me.ButtonClock_I.Image = CType(resources.GetObject("ButtonClock_I.Image"), System.Drawing.Image)
        Me.ButtonClock_I.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonClock_I.Location = New System.Drawing.Point(141, 321)
        Me.ButtonClock_I.Name = "ButtonClock_I"
        Me.ButtonClock_I.Size = New System.Drawing.Size(71, 26)
        Me.ButtonClock_I.TabIndex = 482
        Me.ButtonClock_I.Tag = "10"
        Me.ButtonClock_I.Text = "INVIA"
        Me.ButtonClock_I.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonClock_I.UseVisualStyleBackColor = False
        '
        'ButtonInvia
        '
        Me.ButtonInvia.AutoEllipsis = True
        Me.ButtonInvia.BackColor = System.Drawing.Color.White
        Me.ButtonInvia.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInvia.Image = CType(resources.GetObject("ButtonInvia.Image"), System.Drawing.Image)
        Me.ButtonInvia.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonInvia.Location = New System.Drawing.Point(764, 523)
        Me.ButtonInvia.Name = "ButtonInvia"
        Me.ButtonInvia.Size = New System.Drawing.Size(90, 26)
        Me.ButtonInvia.TabIndex = 487
        Me.ButtonInvia.Tag = "10"
        Me.ButtonInvia.Text = "INVIA"
        Me.ButtonInvia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonInvia.UseVisualStyleBackColor = False
        '
        'ButtonLeggi
        '
        Me.ButtonLeggi.AutoEllipsis = True
        Me.ButtonLeggi.BackColor = System.Drawing.Color.White
        Me.ButtonLeggi.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLeggi.Image = CType(resources.GetObject("ButtonLeggi.Image"), System.Drawing.Image)
        Me.ButtonLeggi.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonLeggi.Location = New System.Drawing.Point(668, 523)
        Me.ButtonLeggi.Name = "ButtonLeggi"
        Me.ButtonLeggi.Size = New System.Drawing.Size(90, 26)
        Me.ButtonLeggi.TabIndex = 486
        Me.ButtonLeggi.Tag = "9"
        Me.ButtonLeggi.Text = "LEGGI"
        Me.ButtonLeggi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonLeggi.UseVisualStyleBackColor = False
        '
        'StatusStrip3
        '
        Me.StatusStrip3.AutoSize = False
        Me.StatusStrip3.BackColor = System.Drawing.Color.Transparent
        Me.StatusStrip3.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel3})
        Me.StatusStrip3.Location = New System.Drawing.Point(14, 365)
        Me.StatusStrip3.Name = "StatusStrip3"
        Me.StatusStrip3.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip3.Size = New System.Drawing.Size(17, 150)
        Me.StatusStrip3.SizingGrip = False
        Me.StatusStrip3.TabIndex = 485
        Me.StatusStrip3.Text = "StatusStrip3"
        Me.StatusStrip3.TextDirection = System.Windows.Forms.ToolStripTextDirection.Vertical270
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStripStatusLabel3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel3.ForeColor = System.Drawing.Color.Red
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(16, 145)
        Me.ToolStripStatusLabel3.Tag = "112"
        Me.ToolStripStatusLabel3.Text = "PROGRAMMA 3"
        '
        'Label545
        '
        Me.Label545.AutoEllipsis = True
        Me.Label545.BackColor = System.Drawing.Color.Lavender
        Me.Label545.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label545.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label545.ForeColor = System.Drawing.Color.Red
        Me.Label545.Location = New System.Drawing.Point(13, 364)
        Me.Label545.Name = "Label545"
        Me.Label545.Size = New System.Drawing.Size(19, 152)
        Me.Label545.TabIndex = 484
        Me.Label545.Text = "PROGRAMMA  1"
        Me.Label545.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatusStrip2
        '
        Me.StatusStrip2.AutoSize = False
        Me.StatusStrip2.BackColor = System.Drawing.Color.Transparent
        Me.StatusStrip2.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel2})
        Me.StatusStrip2.Location = New System.Drawing.Point(14, 198)
        Me.StatusStrip2.Name = "StatusStrip2"
        Me.StatusStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip2.Size = New System.Drawing.Size(17, 150)
        Me.StatusStrip2.SizingGrip = False
        Me.StatusStrip2.TabIndex = 483
        Me.StatusStrip2.Text = "StatusStrip2"
        Me.StatusStrip2.TextDirection = System.Windows.Forms.ToolStripTextDirection.Vertical270
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStripStatusLabel2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel2.ForeColor = System.Drawing.Color.Red
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(16, 145)
        Me.ToolStripStatusLabel2.Tag = "111"
        Me.ToolStripStatusLabel2.Text = "PROGRAMMA 2"
        '
        'Label546
        '
        Me.Label546.AutoEllipsis = True
        Me.Label546.BackColor = System.Drawing.Color.Lavender
        Me.Label546.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label546.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label546.ForeColor = System.Drawing.Color.Red
        Me.Label546.Location = New System.Drawing.Point(13, 197)
        Me.Label546.Name = "Label546"
        Me.Label546.Size = New System.Drawing.Size(19, 152)
        Me.Label546.TabIndex = 482
        Me.Label546.Text = "PROGRAMMA  1"
        Me.Label546.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatusStrip1
        '
        Me.StatusStrip1.AutoSize = False
        Me.StatusStrip1.BackColor = System.Drawing.Color.Transparent
        Me.StatusStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(14, 31)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.Size = New System.Drawing.Size(17, 150)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 481
        Me.StatusStrip1.Text = "StatusStrip1"
        Me.StatusStrip1.TextDirection = System.Windows.Forms.ToolStripTextDirection.Vertical270
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.Red
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(16, 145)
        Me.ToolStripStatusLabel1.Tag = "110"
        Me.ToolStripStatusLabel1.Text = "PROGRAMMA 1"
        '
        'LabelP1
        '
        Me.LabelP1.AutoEllipsis = True
        Me.LabelP1.BackColor = System.Drawing.Color.Lavender
        Me.LabelP1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelP1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelP1.ForeColor = System.Drawing.Color.Red
        Me.LabelP1.Location = New System.Drawing.Point(13, 30)
        Me.LabelP1.Name = "LabelP1"
        Me.LabelP1.Size = New System.Drawing.Size(19, 152)
        Me.LabelP1.TabIndex = 478
        Me.LabelP1.Text = "PROGRAMMA  1"
        Me.LabelP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCP14
        '
        Me.LabelCP14.AutoEllipsis = True
        Me.LabelCP14.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP14.Location = New System.Drawing.Point(35, 328)
        Me.LabelCP14.Name = "LabelCP14"
        Me.LabelCP14.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP14.TabIndex = 477
        Me.LabelCP14.Tag = "119"
        Me.LabelCP14.Text = "Domenica"
        Me.LabelCP14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP21
        '
        Me.LabelCP21.AutoEllipsis = True
        Me.LabelCP21.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP21.Location = New System.Drawing.Point(35, 495)
        Me.LabelCP21.Name = "LabelCP21"
        Me.LabelCP21.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP21.TabIndex = 476
        Me.LabelCP21.Tag = "119"
        Me.LabelCP21.Text = "Domenica"
        Me.LabelCP21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP7
        '
        Me.LabelCP7.AutoEllipsis = True
        Me.LabelCP7.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP7.Location = New System.Drawing.Point(35, 161)
        Me.LabelCP7.Name = "LabelCP7"
        Me.LabelCP7.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP7.TabIndex = 475
        Me.LabelCP7.Tag = "119"
        Me.LabelCP7.Text = "Domenica"
        Me.LabelCP7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP13
        '
        Me.LabelCP13.AutoEllipsis = True
        Me.LabelCP13.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP13.Location = New System.Drawing.Point(35, 306)
        Me.LabelCP13.Name = "LabelCP13"
        Me.LabelCP13.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP13.TabIndex = 472
        Me.LabelCP13.Tag = "118"
        Me.LabelCP13.Text = "Sabato"
        Me.LabelCP13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP12
        '
        Me.LabelCP12.AutoEllipsis = True
        Me.LabelCP12.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP12.Location = New System.Drawing.Point(35, 284)
        Me.LabelCP12.Name = "LabelCP12"
        Me.LabelCP12.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP12.TabIndex = 471
        Me.LabelCP12.Tag = "117"
        Me.LabelCP12.Text = "Venerdì"
        Me.LabelCP12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP6
        '
        Me.LabelCP6.AutoEllipsis = True
        Me.LabelCP6.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP6.Location = New System.Drawing.Point(35, 139)
        Me.LabelCP6.Name = "LabelCP6"
        Me.LabelCP6.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP6.TabIndex = 470
        Me.LabelCP6.Tag = "118"
        Me.LabelCP6.Text = "Sabato"
        Me.LabelCP6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP5
        '
        Me.LabelCP5.AutoEllipsis = True
        Me.LabelCP5.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP5.Location = New System.Drawing.Point(35, 117)
        Me.LabelCP5.Name = "LabelCP5"
        Me.LabelCP5.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP5.TabIndex = 469
        Me.LabelCP5.Tag = "117"
        Me.LabelCP5.Text = "Venerdì"
        Me.LabelCP5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP15
        '
        Me.LabelCP15.AutoEllipsis = True
        Me.LabelCP15.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP15.Location = New System.Drawing.Point(35, 363)
        Me.LabelCP15.Name = "LabelCP15"
        Me.LabelCP15.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP15.TabIndex = 468
        Me.LabelCP15.Tag = "113"
        Me.LabelCP15.Text = "Lunedì"
        Me.LabelCP15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP19
        '
        Me.LabelCP19.AutoEllipsis = True
        Me.LabelCP19.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP19.Location = New System.Drawing.Point(35, 451)
        Me.LabelCP19.Name = "LabelCP19"
        Me.LabelCP19.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP19.TabIndex = 467
        Me.LabelCP19.Tag = "117"
        Me.LabelCP19.Text = "Venerdì"
        Me.LabelCP19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP18
        '
        Me.LabelCP18.AutoEllipsis = True
        Me.LabelCP18.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP18.Location = New System.Drawing.Point(35, 429)
        Me.LabelCP18.Name = "LabelCP18"
        Me.LabelCP18.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP18.TabIndex = 466
        Me.LabelCP18.Tag = "116"
        Me.LabelCP18.Text = "Giovedì"
        Me.LabelCP18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP17
        '
        Me.LabelCP17.AutoEllipsis = True
        Me.LabelCP17.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP17.Location = New System.Drawing.Point(35, 407)
        Me.LabelCP17.Name = "LabelCP17"
        Me.LabelCP17.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP17.TabIndex = 465
        Me.LabelCP17.Tag = "115"
        Me.LabelCP17.Text = "Mercoledì"
        Me.LabelCP17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP16
        '
        Me.LabelCP16.AutoEllipsis = True
        Me.LabelCP16.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP16.Location = New System.Drawing.Point(35, 385)
        Me.LabelCP16.Name = "LabelCP16"
        Me.LabelCP16.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP16.TabIndex = 464
        Me.LabelCP16.Tag = "114"
        Me.LabelCP16.Text = "Martedì"
        Me.LabelCP16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP11
        '
        Me.LabelCP11.AutoEllipsis = True
        Me.LabelCP11.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP11.Location = New System.Drawing.Point(35, 262)
        Me.LabelCP11.Name = "LabelCP11"
        Me.LabelCP11.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP11.TabIndex = 463
        Me.LabelCP11.Tag = "116"
        Me.LabelCP11.Text = "Giovedì"
        Me.LabelCP11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP10
        '
        Me.LabelCP10.AutoEllipsis = True
        Me.LabelCP10.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP10.Location = New System.Drawing.Point(35, 240)
        Me.LabelCP10.Name = "LabelCP10"
        Me.LabelCP10.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP10.TabIndex = 462
        Me.LabelCP10.Tag = "115"
        Me.LabelCP10.Text = "Mercoledì"
        Me.LabelCP10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP9
        '
        Me.LabelCP9.AutoEllipsis = True
        Me.LabelCP9.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP9.Location = New System.Drawing.Point(35, 218)
        Me.LabelCP9.Name = "LabelCP9"
        Me.LabelCP9.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP9.TabIndex = 461
        Me.LabelCP9.Tag = "114"
        Me.LabelCP9.Text = "Martedì"
        Me.LabelCP9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP8
        '
        Me.LabelCP8.AutoEllipsis = True
        Me.LabelCP8.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP8.Location = New System.Drawing.Point(35, 196)
        Me.LabelCP8.Name = "LabelCP8"
        Me.LabelCP8.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP8.TabIndex = 460
        Me.LabelCP8.Tag = "113"
        Me.LabelCP8.Text = "Lunedì"
        Me.LabelCP8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP4
        '
        Me.LabelCP4.AutoEllipsis = True
        Me.LabelCP4.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP4.Location = New System.Drawing.Point(35, 95)
        Me.LabelCP4.Name = "LabelCP4"
        Me.LabelCP4.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP4.TabIndex = 459
        Me.LabelCP4.Tag = "116"
        Me.LabelCP4.Text = "Giovedì"
        Me.LabelCP4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP3
        '
        Me.LabelCP3.AutoEllipsis = True
        Me.LabelCP3.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP3.Location = New System.Drawing.Point(35, 73)
        Me.LabelCP3.Name = "LabelCP3"
        Me.LabelCP3.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP3.TabIndex = 458
        Me.LabelCP3.Tag = "115"
        Me.LabelCP3.Text = "Mercoledì"
        Me.LabelCP3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP2
        '
        Me.LabelCP2.AutoEllipsis = True
        Me.LabelCP2.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP2.Location = New System.Drawing.Point(35, 51)
        Me.LabelCP2.Name = "LabelCP2"
        Me.LabelCP2.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP2.TabIndex = 457
        Me.LabelCP2.Tag = "114"
        Me.LabelCP2.Text = "Martedì"
        Me.LabelCP2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP20
        '
        Me.LabelCP20.AutoEllipsis = True
        Me.LabelCP20.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP20.Location = New System.Drawing.Point(35, 473)
        Me.LabelCP20.Name = "LabelCP20"
        Me.LabelCP20.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP20.TabIndex = 456
        Me.LabelCP20.Tag = "118"
        Me.LabelCP20.Text = "Sabato"
        Me.LabelCP20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP1
        '
        Me.LabelCP1.AutoEllipsis = True
        Me.LabelCP1.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP1.Location = New System.Drawing.Point(35, 29)
        Me.LabelCP1.Name = "LabelCP1"
        Me.LabelCP1.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP1.TabIndex = 455
        Me.LabelCP1.Tag = "113"
        Me.LabelCP1.Text = "Lunedì"
        Me.LabelCP1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Lavender
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.P21)
        Me.Panel1.Controls.Add(Me.P14)
        Me.Panel1.Controls.Add(Me.P7)
        Me.Panel1.Controls.Add(Me.P15)
        Me.Panel1.Controls.Add(Me.P16)
        Me.Panel1.Controls.Add(Me.P20)
        Me.Panel1.Controls.Add(Me.P17)
        Me.Panel1.Controls.Add(Me.P19)
        Me.Panel1.Controls.Add(Me.P18)
        Me.Panel1.Controls.Add(Me.P8)
        Me.Panel1.Controls.Add(Me.P9)
        Me.Panel1.Controls.Add(Me.P13)
        Me.Panel1.Controls.Add(Me.P10)
        Me.Panel1.Controls.Add(Me.P12)
        Me.Panel1.Controls.Add(Me.P11)
        Me.Panel1.Controls.Add(Me.P1)
        Me.Panel1.Controls.Add(Me.P2)
        Me.Panel1.Controls.Add(Me.P6)
        Me.Panel1.Controls.Add(Me.P3)
        Me.Panel1.Controls.Add(Me.P5)
        Me.Panel1.Controls.Add(Me.P4)
        Me.Panel1.Location = New System.Drawing.Point(132, 13)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(725, 504)
        Me.Panel1.TabIndex = 454
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(-1, 336)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(726, 13)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 462
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-1, 169)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(726, 13)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 461
        Me.PictureBox1.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(-1, 2)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(726, 13)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 460
        Me.PictureBox3.TabStop = False
        '
        'P21
        '
        Me.P21.BackColor = System.Drawing.Color.LightGreen
        Me.P21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P21.Location = New System.Drawing.Point(2, 482)
        Me.P21.Name = "P21"
        Me.P21.Size = New System.Drawing.Size(720, 20)
        Me.P21.TabIndex = 436
        '
        'P14
        '
        Me.P14.BackColor = System.Drawing.Color.LightGreen
        Me.P14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P14.Location = New System.Drawing.Point(2, 315)
        Me.P14.Name = "P14"
        Me.P14.Size = New System.Drawing.Size(720, 20)
        Me.P14.TabIndex = 435
        '
        'P7
        '
        Me.P7.BackColor = System.Drawing.Color.LightGreen
        Me.P7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P7.Location = New System.Drawing.Point(2, 148)
        Me.P7.Name = "P7"
        Me.P7.Size = New System.Drawing.Size(720, 20)
        Me.P7.TabIndex = 434
        '
        'P15
        '
        Me.P15.BackColor = System.Drawing.Color.LightGreen
        Me.P15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P15.Location = New System.Drawing.Point(2, 350)
        Me.P15.Name = "P15"
        Me.P15.Size = New System.Drawing.Size(720, 20)
        Me.P15.TabIndex = 428
        '
        'P16
        '
        Me.P16.BackColor = System.Drawing.Color.LightGreen
        Me.P16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P16.Location = New System.Drawing.Point(2, 372)
        Me.P16.Name = "P16"
        Me.P16.Size = New System.Drawing.Size(720, 20)
        Me.P16.TabIndex = 429
        '
        'P20
        '
        Me.P20.BackColor = System.Drawing.Color.LightGreen
        Me.P20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P20.Location = New System.Drawing.Point(2, 460)
        Me.P20.Name = "P20"
        Me.P20.Size = New System.Drawing.Size(720, 20)
        Me.P20.TabIndex = 433
        '
        'P17
        '
        Me.P17.BackColor = System.Drawing.Color.LightGreen
        Me.P17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P17.Location = New System.Drawing.Point(2, 394)
        Me.P17.Name = "P17"
        Me.P17.Size = New System.Drawing.Size(720, 20)
        Me.P17.TabIndex = 430
        '
        'P19
        '
        Me.P19.BackColor = System.Drawing.Color.LightGreen
        Me.P19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P19.Location = New System.Drawing.Point(2, 438)
        Me.P19.Name = "P19"
        Me.P19.Size = New System.Drawing.Size(720, 20)
        Me.P19.TabIndex = 432
        '
        'P18
        '
        Me.P18.BackColor = System.Drawing.Color.LightGreen
        Me.P18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P18.Location = New System.Drawing.Point(2, 416)
        Me.P18.Name = "P18"
        Me.P18.Size = New System.Drawing.Size(720, 20)
        Me.P18.TabIndex = 431
        '
        'P8
        '
        Me.P8.BackColor = System.Drawing.Color.LightGreen
        Me.P8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P8.Location = New System.Drawing.Point(2, 183)
        Me.P8.Name = "P8"
        Me.P8.Size = New System.Drawing.Size(720, 20)
        Me.P8.TabIndex = 420
        '
        'P9
        '
        Me.P9.BackColor = System.Drawing.Color.LightGreen
        Me.P9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P9.Location = New System.Drawing.Point(2, 205)
        Me.P9.Name = "P9"
        Me.P9.Size = New System.Drawing.Size(720, 20)
        Me.P9.TabIndex = 421
        '
        'P13
        '
        Me.P13.BackColor = System.Drawing.Color.LightGreen
        Me.P13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P13.Location = New System.Drawing.Point(2, 293)
        Me.P13.Name = "P13"
        Me.P13.Size = New System.Drawing.Size(720, 20)
        Me.P13.TabIndex = 425
        '
        'P10
        '
        Me.P10.BackColor = System.Drawing.Color.LightGreen
        Me.P10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P10.Location = New System.Drawing.Point(2, 227)
        Me.P10.Name = "P10"
        Me.P10.Size = New System.Drawing.Size(720, 20)
        Me.P10.TabIndex = 422
        '
        'P12
        '
        Me.P12.BackColor = System.Drawing.Color.LightGreen
        Me.P12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

End Class
