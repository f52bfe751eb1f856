Partial Class FrmCaldaiaL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCaldaiaL1))
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'DUD_Stagione
        '
        Me.DUD_Stagione.Location = New System.Drawing.Point(9, 128)
        Me.DUD_Stagione.Name = "DUD_Stagione"
        Me.DUD_Stagione.ReadOnly = True
        Me.DUD_Stagione.Size = New System.Drawing.Size(90, 21)
        Me.DUD_Stagione.TabIndex = 404
        Me.DUD_Stagione.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.AutoEllipsis = True
        Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(76, 163)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(56, 14)
        Me.Label20.TabIndex = 407
        Me.Label20.Tag = "219"
        Me.Label20.Text = "Inizio"
        '
        'Label_H_FI
        '
        Me.Label_H_FI.BackColor = System.Drawing.Color.Red
        Me.Label_H_FI.Location = New System.Drawing.Point(142, 206)
        Me.Label_H_FI.Name = "Label_H_FI"
        Me.Label_H_FI.Size = New System.Drawing.Size(38, 17)
        Me.Label_H_FI.TabIndex = 461
        Me.Label_H_FI.Visible = False
        '
        'CB_Stagione
        '
        Me.CB_Stagione.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Stagione.ForeColor = System.Drawing.Color.Black
        Me.CB_Stagione.Location = New System.Drawing.Point(107, 132)
        Me.CB_Stagione.Name = "CB_Stagione"
        Me.CB_Stagione.Size = New System.Drawing.Size(14, 17)
        Me.CB_Stagione.TabIndex = 403
        Me.CB_Stagione.Text = "automatica"
        Me.CB_Stagione.UseVisualStyleBackColor = True
        '
        'Label_H_FE
        '
        Me.Label_H_FE.BackColor = System.Drawing.Color.Red
        Me.Label_H_FE.Location = New System.Drawing.Point(142, 180)
        Me.Label_H_FE.Name = "Label_H_FE"
        Me.Label_H_FE.Size = New System.Drawing.Size(38, 17)
        Me.Label_H_FE.TabIndex = 460
        Me.Label_H_FE.Visible = False
        '
        'Label64
        '
        Me.Label64.AutoEllipsis = True
        Me.Label64.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(9, 181)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(62, 14)
        Me.Label64.TabIndex = 399
        Me.Label64.Tag = "221"
        Me.Label64.Text = "Estate"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label63.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(9, 113)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(101, 14)
        Me.Label63.TabIndex = 398
        Me.Label63.Tag = "217"
        Me.Label63.Text = "Stagione"
        '
        'Label_H_II
        '
        Me.Label_H_II.BackColor = System.Drawing.Color.Red
        Me.Label_H_II.Location = New System.Drawing.Point(76, 206)
        Me.Label_H_II.Name = "Label_H_II"
        Me.Label_H_II.Size = New System.Drawing.Size(38, 17)
        Me.Label_H_II.TabIndex = 459
        Me.Label_H_II.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoEllipsis = True
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(9, 26)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(80, 13)
        Me.Label14.TabIndex = 451
        Me.Label14.Tag = "216"
        Me.Label14.Text = "Data/Ora PC"
        '
        'DTP_IE
        '
        Me.DTP_IE.CalendarFont = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_IE.CustomFormat = "dd/MM"
        Me.DTP_IE.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_IE.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTP_IE.Location = New System.Drawing.Point(74, 178)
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
        Me.DTP_II.Location = New System.Drawing.Point(74, 204)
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
        Me.DTP_FI.Location = New System.Drawing.Point(140, 204)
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
        Me.DTP_FE.Location = New System.Drawing.Point(140, 178)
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
        'Label73
        '
        Me.Label73.AutoEllipsis = True
        Me.Label73.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(19, 18)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(190, 13)
        Me.Label73.TabIndex = 486
        Me.Label73.Tag = "214"
        Me.Label73.Text = "Data/Ora Scheda"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.ButtonClock_L.Tag = "32"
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
        Me.ButtonClock_I.Tag = "33"
        Me.ButtonClock_I.Text = "INVIA"
        Me.ButtonClock_I.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonClock_I.UseVisualStyleBackColor = False
        '
        'LabelP1
        '
        Me.LabelP1.AutoEllipsis = True
        Me.LabelP1.BackColor = System.Drawing.Color.Lavender
        Me.LabelP1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelP1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelP1.ForeColor = System.Drawing.Color.Red
        Me.LabelP1.Location = New System.Drawing.Point(8, 38)
        Me.LabelP1.Name = "LabelP1"
        Me.LabelP1.Size = New System.Drawing.Size(19, 152)
        Me.LabelP1.TabIndex = 444
        Me.LabelP1.Text = "PROGRAMMA  1"
        Me.LabelP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCP14
        '
        Me.LabelCP14.AutoEllipsis = True
        Me.LabelCP14.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP14.Location = New System.Drawing.Point(30, 336)
        Me.LabelCP14.Name = "LabelCP14"
        Me.LabelCP14.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP14.TabIndex = 443
        Me.LabelCP14.Tag = "211"
        Me.LabelCP14.Text = "Domenica"
        Me.LabelCP14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP21
        '
        Me.LabelCP21.AutoEllipsis = True
        Me.LabelCP21.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP21.Location = New System.Drawing.Point(30, 503)
        Me.LabelCP21.Name = "LabelCP21"
        Me.LabelCP21.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP21.TabIndex = 442
        Me.LabelCP21.Tag = "211"
        Me.LabelCP21.Text = "Domenica"
        Me.LabelCP21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP7
        '
        Me.LabelCP7.AutoEllipsis = True
        Me.LabelCP7.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP7.Location = New System.Drawing.Point(30, 169)
        Me.LabelCP7.Name = "LabelCP7"
        Me.LabelCP7.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP7.TabIndex = 441
        Me.LabelCP7.Tag = "211"
        Me.LabelCP7.Text = "Domenica"
        Me.LabelCP7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP13
        '
        Me.LabelCP13.AutoEllipsis = True
        Me.LabelCP13.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP13.Location = New System.Drawing.Point(30, 314)
        Me.LabelCP13.Name = "LabelCP13"
        Me.LabelCP13.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP13.TabIndex = 437
        Me.LabelCP13.Tag = "210"
        Me.LabelCP13.Text = "Sabato"
        Me.LabelCP13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP12
        '
        Me.LabelCP12.AutoEllipsis = True
        Me.LabelCP12.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP12.Location = New System.Drawing.Point(30, 292)
        Me.LabelCP12.Name = "LabelCP12"
        Me.LabelCP12.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP12.TabIndex = 436
        Me.LabelCP12.Tag = "209"
        Me.LabelCP12.Text = "Venerdì"
        Me.LabelCP12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP6
        '
        Me.LabelCP6.AutoEllipsis = True
        Me.LabelCP6.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP6.Location = New System.Drawing.Point(30, 147)
        Me.LabelCP6.Name = "LabelCP6"
        Me.LabelCP6.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP6.TabIndex = 435
        Me.LabelCP6.Tag = "210"
        Me.LabelCP6.Text = "Sabato"
        Me.LabelCP6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP5
        '
        Me.LabelCP5.AutoEllipsis = True
        Me.LabelCP5.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP5.Location = New System.Drawing.Point(30, 125)
        Me.LabelCP5.Name = "LabelCP5"
        Me.LabelCP5.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP5.TabIndex = 434
        Me.LabelCP5.Tag = "209"
        Me.LabelCP5.Text = "Venerdì"
        Me.LabelCP5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP15
        '
        Me.LabelCP15.AutoEllipsis = True
        Me.LabelCP15.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP15.Location = New System.Drawing.Point(30, 371)
        Me.LabelCP15.Name = "LabelCP15"
        Me.LabelCP15.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP15.TabIndex = 433
        Me.LabelCP15.Tag = "205"
        Me.LabelCP15.Text = "Lunedì"
        Me.LabelCP15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP19
        '
        Me.LabelCP19.AutoEllipsis = True
        Me.LabelCP19.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP19.Location = New System.Drawing.Point(30, 459)
        Me.LabelCP19.Name = "LabelCP19"
        Me.LabelCP19.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP19.TabIndex = 432
        Me.LabelCP19.Tag = "209"
        Me.LabelCP19.Text = "Venerdì"
        Me.LabelCP19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP18
        '
        Me.LabelCP18.AutoEllipsis = True
        Me.LabelCP18.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP18.Location = New System.Drawing.Point(30, 437)
        Me.LabelCP18.Name = "LabelCP18"
        Me.LabelCP18.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP18.TabIndex = 431
        Me.LabelCP18.Tag = "208"
        Me.LabelCP18.Text = "Giovedì"
        Me.LabelCP18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP17
        '
        Me.LabelCP17.AutoEllipsis = True
        Me.LabelCP17.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP17.Location = New System.Drawing.Point(30, 415)
        Me.LabelCP17.Name = "LabelCP17"
        Me.LabelCP17.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP17.TabIndex = 430
        Me.LabelCP17.Tag = "207"
        Me.LabelCP17.Text = "Mercoledì"
        Me.LabelCP17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP16
        '
        Me.LabelCP16.AutoEllipsis = True
        Me.LabelCP16.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP16.Location = New System.Drawing.Point(30, 393)
        Me.LabelCP16.Name = "LabelCP16"
        Me.LabelCP16.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP16.TabIndex = 429
        Me.LabelCP16.Tag = "206"
        Me.LabelCP16.Text = "Martedì"
        Me.LabelCP16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP11
        '
        Me.LabelCP11.AutoEllipsis = True
        Me.LabelCP11.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP11.Location = New System.Drawing.Point(30, 270)
        Me.LabelCP11.Name = "LabelCP11"
        Me.LabelCP11.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP11.TabIndex = 428
        Me.LabelCP11.Tag = "208"
        Me.LabelCP11.Text = "Giovedì"
        Me.LabelCP11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP10
        '
        Me.LabelCP10.AutoEllipsis = True
        Me.LabelCP10.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP10.Location = New System.Drawing.Point(30, 248)
        Me.LabelCP10.Name = "LabelCP10"
        Me.LabelCP10.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP10.TabIndex = 427
        Me.LabelCP10.Tag = "207"
        Me.LabelCP10.Text = "Mercoledì"
        Me.LabelCP10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP9
        '
        Me.LabelCP9.AutoEllipsis = True
        Me.LabelCP9.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP9.Location = New System.Drawing.Point(30, 226)
        Me.LabelCP9.Name = "LabelCP9"
        Me.LabelCP9.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP9.TabIndex = 426
        Me.LabelCP9.Tag = "206"
        Me.LabelCP9.Text = "Martedì"
        Me.LabelCP9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP8
        '
        Me.LabelCP8.AutoEllipsis = True
        Me.LabelCP8.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP8.Location = New System.Drawing.Point(30, 204)
        Me.LabelCP8.Name = "LabelCP8"
        Me.LabelCP8.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP8.TabIndex = 425
        Me.LabelCP8.Tag = "205"
        Me.LabelCP8.Text = "Lunedì"
        Me.LabelCP8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP4
        '
        Me.LabelCP4.AutoEllipsis = True
        Me.LabelCP4.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP4.Location = New System.Drawing.Point(30, 103)
        Me.LabelCP4.Name = "LabelCP4"
        Me.LabelCP4.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP4.TabIndex = 424
        Me.LabelCP4.Tag = "208"
        Me.LabelCP4.Text = "Giovedì"
        Me.LabelCP4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP3
        '
        Me.LabelCP3.AutoEllipsis = True
        Me.LabelCP3.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP3.Location = New System.Drawing.Point(30, 81)
        Me.LabelCP3.Name = "LabelCP3"
        Me.LabelCP3.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP3.TabIndex = 423
        Me.LabelCP3.Tag = "207"
        Me.LabelCP3.Text = "Mercoledì"
        Me.LabelCP3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP2
        '
        Me.LabelCP2.AutoEllipsis = True
        Me.LabelCP2.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP2.Location = New System.Drawing.Point(30, 59)
        Me.LabelCP2.Name = "LabelCP2"
        Me.LabelCP2.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP2.TabIndex = 422
        Me.LabelCP2.Tag = "206"
        Me.LabelCP2.Text = "Martedì"
        Me.LabelCP2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP20
        '
        Me.LabelCP20.AutoEllipsis = True
        Me.LabelCP20.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP20.Location = New System.Drawing.Point(30, 481)
        Me.LabelCP20.Name = "LabelCP20"
        Me.LabelCP20.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP20.TabIndex = 421
        Me.LabelCP20.Tag = "210"
        Me.LabelCP20.Text = "Sabato"
        Me.LabelCP20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCP1
        '
        Me.LabelCP1.AutoEllipsis = True
        Me.LabelCP1.BackColor = System.Drawing.Color.LightGray
        Me.LabelCP1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCP1.Location = New System.Drawing.Point(30, 37)
        Me.LabelCP1.Name = "LabelCP1"
        Me.LabelCP1.Size = New System.Drawing.Size(95, 20)
        Me.LabelCP1.TabIndex = 420
        Me.LabelCP1.Tag = "205"
        Me.LabelCP1.Text = "Lunedì"
        Me.LabelCP1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Lavender
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.PictureBox1)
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
        Me.Panel1.Location = New System.Drawing.Point(127, 21)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(725, 504)
        Me.Panel1.TabIndex = 419
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(-1, 336)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(726, 13)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 459
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(-1, 169)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(726, 13)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 458
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-1, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(726, 13)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 457
        Me.PictureBox1.TabStop = False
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
        Me.P12.Location = New System.Drawing.Point(2, 271)
        Me.P12.Name = "P12"
        Me.P12.Size = New System.Drawing.Size(720, 20)
        Me.P12.TabIndex = 424
        '
        'P11
        '
        Me.P11.BackColor = System.Drawing.Color.LightGreen
        Me.P11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P11.Location = New System.Drawing.Point(2, 249)
        Me.P11.Name = "P11"
        Me.P11.Size = New System.Drawing.Size(720, 20)
        Me.P11.TabIndex = 423
        '
        'P1
        '
        Me.P1.BackColor = System.Drawing.Color.LightGreen
        Me.P1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1.Location = New System.Drawing.Point(2, 16)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(720, 20)
        Me.P1.TabIndex = 3
        '
        'P2
        '
        Me.P2.BackColor = System.Drawing.Color.LightGreen
        Me.P2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P2.Location = New System.Drawing.Point(2, 38)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(720, 20)
        Me.P2.TabIndex = 4
        '
        'P6
        '
        Me.P6.BackColor = System.Drawing.Color.LightGreen
        Me.P6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P6.Location = New System.Drawing.Point(2, 126)
        Me.P6.Name = "P6"
        Me.P6.Size = New System.Drawing.Size(720, 20)
        Me.P6.TabIndex = 411
        '
        'P3
        '
        Me.P3.BackColor = System.Drawing.Color.LightGreen
        Me.P3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P3.Location = New System.Drawing.Point(2, 60)
        Me.P3.Name = "P3"
        Me.P3.Size = New System.Drawing.Size(720, 20)
        Me.P3.TabIndex = 408
        '
        'P5
        '
        Me.P5.BackColor = System.Drawing.Color.LightGreen
        Me.P5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P5.Location = New System.Drawing.Point(2, 104)
        Me.P5.Name = "P5"
        Me.P5.Size = New System.Drawing.Size(720, 20)
        Me.P5.TabIndex = 410
        '
        'P4
        '
        Me.P4.BackColor = System.Drawing.Color.LightGreen
        Me.P4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P4.Location = New System.Drawing.Point(2, 82)
        Me.P4.Name = "P4"
        Me.P4.Size = New System.Drawing.Size(720, 20)
        Me.P4.TabIndex = 409
        '
        'ButtonInvia
        '
        Me.ButtonInvia.AutoEllipsis = True
        Me.ButtonInvia.BackColor = System.Drawing.Color.White
        Me.ButtonInvia.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInvia.Image = CType(resources.GetObject("ButtonInvia.Image"), System.Drawing.Image)
        Me.ButtonInvia.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonInvia.Location = New System.Drawing.Point(764, 531)
        Me.ButtonInvia.Name = "ButtonInvia"
        Me.ButtonInvia.Size = New System.Drawing.Size(88, 26)
        Me.ButtonInvia.TabIndex = 439
        Me.ButtonInvia.Tag = "33"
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
        Me.ButtonLeggi.Location = New System.Drawing.Point(671, 531)
        Me.ButtonLeggi.Name = "ButtonLeggi"
        Me.ButtonLeggi.Size = New System.Drawing.Size(88, 26)
        Me.ButtonLeggi.TabIndex = 438
        Me.ButtonLeggi.Tag = "32"
        Me.ButtonLeggi.Text = "LEGGI"
        Me.ButtonLeggi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonLeggi.UseVisualStyleBackColor = False
        '
        'TP5
        '
        Me.TP5.AutoScroll = True
        Me.TP5.BackColor = System.Drawing.Color.Lavender
        Me.TP5.Controls.Add(Me.DGV_CHIAMATE)
        Me.TP5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TP5.Location = New System.Drawing.Point(4, 22)
        Me.TP5.Name = "TP5"
        Me.TP5.Size = New System.Drawing.Size(1154, 617)
        Me.TP5.TabIndex = 2
        Me.TP5.Tag = "9"
        Me.TP5.Text = "CHIAMATE"
        '
        'DGV_CHIAMATE
        '
        Me.DGV_CHIAMATE.AllowUserToAddRows = False
        Me.DGV_CHIAMATE.AllowUserToDeleteRows = False
        Me.DGV_CHIAMATE.AllowUserToResizeColumns = False
        Me.DGV_CHIAMATE.AllowUserToResizeRows = False
        Me.DGV_CHIAMATE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DGV_CHIAMATE.AutoGenerateColumns = False
        Me.DGV_CHIAMATE.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV_CHIAMATE.BackgroundColor = System.Drawing.Color.Lavender
        Me.DGV_CHIAMATE.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_CHIAMATE.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DGV_CHIAMATE.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_CHIAMATE.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataOra, Me.TipoDB, Me.DescrizioneDB, Me.Durata, Me.Slave, Me.Extra, Me.Column1, Me.TipoChiamata, Me.Descrizione})
        Me.DGV_CHIAMATE.DataSource = Me.TabChiamateBindingSource
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_CHIAMATE.DefaultCellStyle = DataGridViewCellStyle10
        Me.DGV_CHIAMATE.Location = New System.Drawing.Point(21, 18)
        Me.DGV_CHIAMATE.MultiSelect = False
        Me.DGV_CHIAMATE.Name = "DGV_CHIAMATE"
        Me.DGV_CHIAMATE.ReadOnly = True
        Me.DGV_CHIAMATE.RowHeadersVisible = False
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DGV_CHIAMATE.RowsDefaultCellStyle = DataGridViewCellStyle11
        Me.DGV_CHIAMATE.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_CHIAMATE.Size = New System.Drawing.Size(1056, 566)
        Me.DGV_CHIAMATE.TabIndex = 1
        '
        'DataOra
        '
        Me.DataOra.DataPropertyName = "DataOra"
        DataGridViewCellStyle12.Format = "G"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.DataOra.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataOra.HeaderText = "Data/Ora"
        Me.DataOra.Name = "DataOra"
        Me.DataOra.ReadOnly = True
        Me.DataOra.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TipoDB
        '
        Me.TipoDB.DataPropertyName = "Tipo"
        Me.TipoDB.HeaderText = "Tipo"
        Me.TipoDB.Name = "TipoDB"
        Me.TipoDB.ReadOnly = True
        Me.TipoDB.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TipoDB.Visible = False
        '
        'DescrizioneDB
        '
        Me.DescrizioneDB.DataPropertyName = "Descrizione"
        Me.DescrizioneDB.HeaderText = "Descrizione"
        Me.DescrizioneDB.Name = "DescrizioneDB"
        Me.DescrizioneDB.ReadOnly = True
        Me.DescrizioneDB.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DescrizioneDB.Visible = False
        '
        'Durata
        '
        Me.Durata.DataPropertyName = "Durata"
        Me.Durata.FillWeight = 70.0!
        Me.Durata.HeaderText = "Durata (ore/min/sec)"
        Me.Durata.Name = "Durata"
        Me.Durata.ReadOnly = True
        Me.Durata.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Slave
        '
        Me.Slave.DataPropertyName = "Slave"
        Me.Slave.FillWeight = 200.0!
        Me.Slave.HeaderText = "Slave"
        Me.Slave.Name = "Slave"
        Me.Slave.ReadOnly = True
        Me.Slave.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Extra
        '
        Me.Extra.DataPropertyName = "Extra"
        Me.Extra.HeaderText = "Extra"
        Me.Extra.Name = "Extra"
        Me.Extra.ReadOnly = True
        Me.Extra.Visible = False
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "Extra"
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Visible = False
        '
        'TipoChiamata
        '
        Me.TipoChiamata.FillWeight = 70.0!
        Me.TipoChiamata.HeaderText = "Tipo"
        Me.TipoChiamata.Name = "TipoChiamata"
        Me.TipoChiamata.ReadOnly = True
        Me.TipoChiamata.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Descrizione
        '
        Me.Descrizione.FillWeight = 200.0!
        Me.Descrizione.HeaderText = "Descrizione"
        Me.Descrizione.Name = "Descrizione"
        Me.Descrizione.ReadOnly = True
        Me.Descrizione.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TabChiamateBindingSource
        '
        Me.TabChiamateBindingSource.DataMember = "TabChiamate"
        Me.TabChiamateBindingSource.DataSource = Me.DatabaseDataSet
        '
        'TP6
        '
        Me.TP6.BackColor = System.Drawing.Color.Lavender
        Me.TP6.Controls.Add(Me.myPB)
        Me.TP6.Controls.Add(Me.GroupBoxFW)
        Me.TP6.Location = New System.Drawing.Point(4, 22)
        Me.TP6.Name = "TP6"
        Me.TP6.Padding = New System.Windows.Forms.Padding(3)
        Me.TP6.Size = New System.Drawing.Size(1154, 617)
        Me.TP6.TabIndex = 7
        Me.TP6.Tag = "10"
        Me.TP6.Text = "FIRMWARE"
        '
        'myPB
        '
        Me.myPB.BackColor = System.Drawing.Color.White
        Me.myPB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.myPB.Color = System.Drawing.Color.LimeGreen
        Me.myPB.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.myPB.ForeColor = System.Drawing.Color.Red
        Me.myPB.Location = New System.Drawing.Point(-1, 543)
        Me.myPB.Maximum = 100
        Me.myPB.Message = ""
        Me.myPB.Name = "myPB"
        Me.myPB.Size = New System.Drawing.Size(1156, 50)
        Me.myPB.TabIndex = 17
        Me.myPB.Value = 0
        Me.myPB.Visible = False
        '
        'GroupBoxFW
        '
        Me.GroupBoxFW.Controls.Add(Me.ButtonDeselectFWC)
        Me.GroupBoxFW.Controls.Add(Me.ButtonSelectFWC)
        Me.GroupBoxFW.Controls.Add(Me.Label203)
        Me.GroupBoxFW.Controls.Add(Me.Label217)
        Me.GroupBoxFW.Controls.Add(Me.ComboBox1)
        Me.GroupBoxFW.Controls.Add(Me.ButtonInviaFW)
        Me.GroupBoxFW.Controls.Add(Me.LabelMHX)
        Me.GroupBoxFW.Controls.Add(Me.ButtonSelectFW)
        Me.GroupBoxFW.Controls.Add(Me.ListView1)
        Me.GroupBoxFW.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxFW.Location = New System.Drawing.Point(254, 84)
        Me.GroupBoxFW.Name = "GroupBoxFW"
        Me.GroupBoxFW.Size = New System.Drawing.Size(565, 312)
        Me.GroupBoxFW.TabIndex = 13
        Me.GroupBoxFW.TabStop = False
        '
        'ButtonDeselectFWC
        '
        Me.ButtonDeselectFWC.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDeselectFWC.Location = New System.Drawing.Point(447, 273)
        Me.ButtonDeselectFWC.Name = "ButtonDeselectFWC"
        Me.ButtonDeselectFWC.Size = New System.Drawing.Size(32, 23)
        Me.ButtonDeselectFWC.TabIndex = 15
        Me.ButtonDeselectFWC.Text = "[  ]"
        Me.ButtonDeselectFWC.UseVisualStyleBackColor = True
        Me.ButtonDeselectFWC.Visible = False
        '
        'ButtonSelectFWC
        '
        Me.ButtonSelectFWC.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSelectFWC.Location = New System.Drawing.Point(447, 250)
        Me.ButtonSelectFWC.Name = "ButtonSelectFWC"
        Me.ButtonSelectFWC.Size = New System.Drawing.Size(32, 23)
        Me.ButtonSelectFWC.TabIndex = 14
        Me.ButtonSelectFWC.Text = "[X]"
        Me.ButtonSelectFWC.UseVisualStyleBackColor = True
        Me.ButtonSelectFWC.Visible = False
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.Location = New System.Drawing.Point(31, 28)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(66, 12)
        Me.Label203.TabIndex = 13
        Me.Label203.Tag = "224"
        Me.Label203.Text = "Tipo scheda"
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label217.Location = New System.Drawing.Point(234, 28)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(52, 12)
        Me.Label217.TabIndex = 12
        Me.Label217.Tag = "223"
        Me.Label217.Text = "Nome file"
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.White
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(33, 41)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(184, 21)
        Me.ComboBox1.TabIndex = 11
        '
        'ButtonInviaFW
        '
        Me.ButtonInviaFW.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInviaFW.Image = CType(resources.GetObject("ButtonInviaFW.Image"), System.Drawing.Image)
        Me.ButtonInviaFW.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonInviaFW.Location = New System.Drawing.Point(448, 41)
        Me.ButtonInviaFW.Name = "ButtonInviaFW"
        Me.ButtonInviaFW.Size = New System.Drawing.Size(85, 22)
        Me.ButtonInviaFW.TabIndex = 5
        Me.ButtonInviaFW.Tag = "33"
    End Sub

End Class
