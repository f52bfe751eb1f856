Partial Class FrmCaldaiaL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCaldaiaL1))
        Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle86 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle87 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle88 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle89 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle90 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle91 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle92 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle93 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle94 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle95 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle96 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Label_DATI.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DATI.ForeColor = System.Drawing.Color.Blue
        Me.Label_DATI.Location = New System.Drawing.Point(21, 3)
        Me.Label_DATI.Name = "Label_DATI"
        Me.Label_DATI.Size = New System.Drawing.Size(100, 13)
        Me.Label_DATI.TabIndex = 23
        Me.Label_DATI.Tag = "28"
        Me.Label_DATI.Text = "MODIFICA DATI"
        '
        'B_Esporta
        '
        Me.B_Esporta.AutoEllipsis = True
        Me.B_Esporta.BackColor = System.Drawing.Color.White
        Me.B_Esporta.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Esporta.ForeColor = System.Drawing.Color.Black
        Me.B_Esporta.Image = CType(resources.GetObject("B_Esporta.Image"), System.Drawing.Image)
        Me.B_Esporta.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B_Esporta.Location = New System.Drawing.Point(954, 516)
        Me.B_Esporta.Name = "B_Esporta"
        Me.B_Esporta.Size = New System.Drawing.Size(178, 24)
        Me.B_Esporta.TabIndex = 12
        Me.B_Esporta.Tag = "39"
        Me.B_Esporta.Text = "ESPORTA IN EXCEL"
        Me.B_Esporta.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_Esporta.UseVisualStyleBackColor = False
        '
        'Panel_MI
        '
        Me.Panel_MI.Controls.Add(Me.Panel_MENO)
        Me.Panel_MI.Controls.Add(Me.Panel_PIU)
        Me.Panel_MI.Controls.Add(Me.Label_INDIRIZZAMENTO)
        Me.Panel_MI.Location = New System.Drawing.Point(26, 423)
        Me.Panel_MI.Name = "Panel_MI"
        Me.Panel_MI.Size = New System.Drawing.Size(232, 18)
        Me.Panel_MI.TabIndex = 28
        '
        'Panel_MENO
        '
        Me.Panel_MENO.BackColor = System.Drawing.Color.White
        Me.Panel_MENO.BackgroundImage = CType(resources.GetObject("Panel_MENO.BackgroundImage"), System.Drawing.Image)
        Me.Panel_MENO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel_MENO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_MENO.Location = New System.Drawing.Point(0, 0)
        Me.Panel_MENO.Name = "Panel_MENO"
        Me.Panel_MENO.Size = New System.Drawing.Size(18, 18)
        Me.Panel_MENO.TabIndex = 24
        Me.Panel_MENO.Visible = False
        '
        'Panel_PIU
        '
        Me.Panel_PIU.BackColor = System.Drawing.Color.White
        Me.Panel_PIU.BackgroundImage = CType(resources.GetObject("Panel_PIU.BackgroundImage"), System.Drawing.Image)
        Me.Panel_PIU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel_PIU.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_PIU.Location = New System.Drawing.Point(0, 0)
        Me.Panel_PIU.Name = "Panel_PIU"
        Me.Panel_PIU.Size = New System.Drawing.Size(18, 18)
        Me.Panel_PIU.TabIndex = 25
        '
        'Label_INDIRIZZAMENTO
        '
        Me.Label_INDIRIZZAMENTO.AutoSize = True
        Me.Label_INDIRIZZAMENTO.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_INDIRIZZAMENTO.ForeColor = System.Drawing.Color.Blue
        Me.Label_INDIRIZZAMENTO.Location = New System.Drawing.Point(21, 3)
        Me.Label_INDIRIZZAMENTO.Name = "Label_INDIRIZZAMENTO"
        Me.Label_INDIRIZZAMENTO.Size = New System.Drawing.Size(175, 13)
        Me.Label_INDIRIZZAMENTO.TabIndex = 23
        Me.Label_INDIRIZZAMENTO.Tag = "27"
        Me.Label_INDIRIZZAMENTO.Text = "MODIFICA INDIRIZZAMENTO"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.B_Invia_Dati)
        Me.GroupBox14.Controls.Add(Me.B_Salva)
        Me.GroupBox14.Controls.Add(Me.B_Modifica)
        Me.GroupBox14.Controls.Add(Me.B_Annulla)
        Me.GroupBox14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.Location = New System.Drawing.Point(482, 424)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(412, 65)
        Me.GroupBox14.TabIndex = 27
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Visible = False
        '
        'B_Invia_Dati
        '
        Me.B_Invia_Dati.AutoEllipsis = True
        Me.B_Invia_Dati.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Invia_Dati.Image = CType(resources.GetObject("B_Invia_Dati.Image"), System.Drawing.Image)
        Me.B_Invia_Dati.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B_Invia_Dati.Location = New System.Drawing.Point(307, 31)
        Me.B_Invia_Dati.Name = "B_Invia_Dati"
        Me.B_Invia_Dati.Size = New System.Drawing.Size(93, 24)
        Me.B_Invia_Dati.TabIndex = 21
        Me.B_Invia_Dati.Tag = "33"
        Me.B_Invia_Dati.Text = "INVIA"
        Me.B_Invia_Dati.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_Invia_Dati.UseVisualStyleBackColor = True
        '
        'B_Salva
        '
        Me.B_Salva.AutoEllipsis = True
        Me.B_Salva.Enabled = False
        Me.B_Salva.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Salva.Image = CType(resources.GetObject("B_Salva.Image"), System.Drawing.Image)
        Me.B_Salva.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B_Salva.Location = New System.Drawing.Point(209, 31)
        Me.B_Salva.Name = "B_Salva"
        Me.B_Salva.Size = New System.Drawing.Size(93, 24)
        Me.B_Salva.TabIndex = 20
        Me.B_Salva.Tag = "36"
        Me.B_Salva.Text = "SALVA"
        Me.B_Salva.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_Salva.UseVisualStyleBackColor = True
        '
        'B_Modifica
        '
        Me.B_Modifica.AutoEllipsis = True
        Me.B_Modifica.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Modifica.Image = CType(resources.GetObject("B_Modifica.Image"), System.Drawing.Image)
        Me.B_Modifica.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B_Modifica.Location = New System.Drawing.Point(13, 31)
        Me.B_Modifica.Name = "B_Modifica"
        Me.B_Modifica.Size = New System.Drawing.Size(93, 24)
        Me.B_Modifica.TabIndex = 18
        Me.B_Modifica.Tag = "34"
        Me.B_Modifica.Text = "MODIFICA"
        Me.B_Modifica.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_Modifica.UseVisualStyleBackColor = True
        '
        'B_Annulla
        '
        Me.B_Annulla.AutoEllipsis = True
        Me.B_Annulla.Enabled = False
        Me.B_Annulla.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Annulla.Image = CType(resources.GetObject("B_Annulla.Image"), System.Drawing.Image)
        Me.B_Annulla.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B_Annulla.Location = New System.Drawing.Point(111, 31)
        Me.B_Annulla.Name = "B_Annulla"
        Me.B_Annulla.Size = New System.Drawing.Size(93, 24)
        Me.B_Annulla.TabIndex = 19
        Me.B_Annulla.Tag = "35"
        Me.B_Annulla.Text = "ANNULLA"
        Me.B_Annulla.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_Annulla.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label205)
        Me.GroupBox10.Controls.Add(Me.Label206)
        Me.GroupBox10.Controls.Add(Me.TB_I)
        Me.GroupBox10.Controls.Add(Me.TB_M)
        Me.GroupBox10.Controls.Add(Me.B_Invia)
        Me.GroupBox10.Controls.Add(Me.B_Leggi)
        Me.GroupBox10.Controls.Add(Me.B_Aggiungi)
        Me.GroupBox10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(16, 424)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(428, 65)
        Me.GroupBox10.TabIndex = 25
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "INDIRIZZAMENTO"
        Me.GroupBox10.Visible = False
        '
        'Label205
        '
        Me.Label205.AutoEllipsis = True
        Me.Label205.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.Location = New System.Drawing.Point(54, 20)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(70, 13)
        Me.Label205.TabIndex = 20
        Me.Label205.Tag = "30"
        Me.Label205.Text = "Matricola"
        '
        'Label206
        '
        Me.Label206.AutoEllipsis = True
        Me.Label206.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.Location = New System.Drawing.Point(10, 20)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(39, 13)
        Me.Label206.TabIndex = 19
        Me.Label206.Tag = "29"
        Me.Label206.Text = "Ind."
        '
        'TB_I
        '
        Me.TB_I.BackColor = System.Drawing.Color.White
        Me.TB_I.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_I.Location = New System.Drawing.Point(13, 33)
        Me.TB_I.MaxLength = 2
        Me.TB_I.Multiline = True
        Me.TB_I.Name = "TB_I"
        Me.TB_I.Size = New System.Drawing.Size(38, 20)
        Me.TB_I.TabIndex = 18
        Me.TB_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_M
        '
        Me.TB_M.BackColor = System.Drawing.Color.White
        Me.TB_M.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_M.Location = New System.Drawing.Point(54, 33)
        Me.TB_M.MaxLength = 7
        Me.TB_M.Multiline = True
        Me.TB_M.Name = "TB_M"
        Me.TB_M.Size = New System.Drawing.Size(70, 20)
        Me.TB_M.TabIndex = 19
        '
        'B_Invia
        '
        Me.B_Invia.AutoEllipsis = True
        Me.B_Invia.BackColor = System.Drawing.Color.White
        Me.B_Invia.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Invia.ForeColor = System.Drawing.Color.Black
        Me.B_Invia.Image = CType(resources.GetObject("B_Invia.Image"), System.Drawing.Image)
        Me.B_Invia.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B_Invia.Location = New System.Drawing.Point(322, 31)
        Me.B_Invia.Name = "B_Invia"
        Me.B_Invia.Size = New System.Drawing.Size(93, 24)
        Me.B_Invia.TabIndex = 14
        Me.B_Invia.Tag = "33"
        Me.B_Invia.Text = "INVIA"
        Me.B_Invia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_Invia.UseVisualStyleBackColor = False
        '
        'B_Leggi
        '
        Me.B_Leggi.AutoEllipsis = True
        Me.B_Leggi.BackColor = System.Drawing.Color.White
        Me.B_Leggi.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Leggi.ForeColor = System.Drawing.Color.Black
        Me.B_Leggi.Image = CType(resources.GetObject("B_Leggi.Image"), System.Drawing.Image)
        Me.B_Leggi.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B_Leggi.Location = New System.Drawing.Point(224, 31)
        Me.B_Leggi.Name = "B_Leggi"
        Me.B_Leggi.Size = New System.Drawing.Size(93, 24)
        Me.B_Leggi.TabIndex = 13
        Me.B_Leggi.Tag = "32"
        Me.B_Leggi.Text = "LEGGI"
        Me.B_Leggi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_Leggi.UseVisualStyleBackColor = False
        '
        'B_Aggiungi
        '
        Me.B_Aggiungi.AutoEllipsis = True
        Me.B_Aggiungi.BackColor = System.Drawing.Color.White
        Me.B_Aggiungi.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Aggiungi.ForeColor = System.Drawing.Color.Black
        Me.B_Aggiungi.Image = CType(resources.GetObject("B_Aggiungi.Image"), System.Drawing.Image)
        Me.B_Aggiungi.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B_Aggiungi.Location = New System.Drawing.Point(126, 31)
        Me.B_Aggiungi.Name = "B_Aggiungi"
        Me.B_Aggiungi.Size = New System.Drawing.Size(93, 24)
        Me.B_Aggiungi.TabIndex = 4
        Me.B_Aggiungi.Tag = "31"
        Me.B_Aggiungi.Text = "AGGIUNGI"
        Me.B_Aggiungi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_Aggiungi.UseVisualStyleBackColor = False
        '
        'DGV_Ind
        '
        Me.DGV_Ind.AllowUserToAddRows = False
        Me.DGV_Ind.AllowUserToDeleteRows = False
        Me.DGV_Ind.AllowUserToResizeColumns = False
        Me.DGV_Ind.AllowUserToResizeRows = False
        Me.DGV_Ind.AutoGenerateColumns = False
        Me.DGV_Ind.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV_Ind.BackgroundColor = System.Drawing.Color.Lavender
        Me.DGV_Ind.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle85.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle85.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle85.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle85.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle85.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle85.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle85.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Ind.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle85
        Me.DGV_Ind.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Ind.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IndSlave2, Me.Matricola, Me.TipoSlaveDB, Me.Locazione, Me.TipoSlave, Me.FW, Me.Stato, Me.TempSet, Me.TempAttuale, Me.StatoBruciatore, Me.PotenzaBruciatore, Me.Allarmi, Me.C_Delete})
        Me.DGV_Ind.DataSource = Me.TabSlaveBindingSource
        DataGridViewCellStyle86.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle86.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle86.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle86.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle86.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle86.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle86.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Ind.DefaultCellStyle = DataGridViewCellStyle86
        Me.DGV_Ind.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.DGV_Ind.Location = New System.Drawing.Point(16, 17)
        Me.DGV_Ind.MultiSelect = False
        Me.DGV_Ind.Name = "DGV_Ind"
        Me.DGV_Ind.ReadOnly = True
        DataGridViewCellStyle87.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle87.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle87.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle87.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle87.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle87.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Ind.RowHeadersDefaultCellStyle = DataGridViewCellStyle87
        Me.DGV_Ind.RowHeadersVisible = False
        Me.DGV_Ind.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DGV_Ind.Size = New System.Drawing.Size(1118, 396)
        Me.DGV_Ind.TabIndex = 23
        '
        'IndSlave2
        '
        Me.IndSlave2.DataPropertyName = "IndSlave2"
        DataGridViewCellStyle88.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle88.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IndSlave2.DefaultCellStyle = DataGridViewCellStyle88
        Me.IndSlave2.FillWeight = 60.0!
        Me.IndSlave2.HeaderText = "IND."
        Me.IndSlave2.LinkColor = System.Drawing.Color.Blue
        Me.IndSlave2.Name = "IndSlave2"
        Me.IndSlave2.ReadOnly = True
        Me.IndSlave2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.IndSlave2.VisitedLinkColor = System.Drawing.Color.Purple
        '
        'Matricola
        '
        Me.Matricola.DataPropertyName = "Matricola"
        DataGridViewCellStyle89.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Matricola.DefaultCellStyle = DataGridViewCellStyle89
        Me.Matricola.FillWeight = 90.0!
        Me.Matricola.HeaderText = "MATRICOLA"
        Me.Matricola.MaxInputLength = 7
        Me.Matricola.Name = "Matricola"
        Me.Matricola.ReadOnly = True
        Me.Matricola.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TipoSlaveDB
        '
        Me.TipoSlaveDB.DataPropertyName = "Tipo"
        Me.TipoSlaveDB.HeaderText = "TipoSlaveDB"
        Me.TipoSlaveDB.Name = "TipoSlaveDB"
        Me.TipoSlaveDB.ReadOnly = True
        Me.TipoSlaveDB.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TipoSlaveDB.Visible = False
        '
        'Locazione
        '
        Me.Locazione.DataPropertyName = "Loc"
        DataGridViewCellStyle90.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Locazione.DefaultCellStyle = DataGridViewCellStyle90
        Me.Locazione.FillWeight = 160.0!
        Me.Locazione.HeaderText = "LOCAZIONE"
        Me.Locazione.MaxInputLength = 15
        Me.Locazione.Name = "Locazione"
        Me.Locazione.ReadOnly = True
        Me.Locazione.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TipoSlave
        '
        DataGridViewCellStyle91.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TipoSlave.DefaultCellStyle = DataGridViewCellStyle91
        Me.TipoSlave.HeaderText = "TIPO SLAVE"
        Me.TipoSlave.Name = "TipoSlave"
        Me.TipoSlave.ReadOnly = True
        Me.TipoSlave.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'FW
        '
        DataGridViewCellStyle92.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.FW.DefaultCellStyle = DataGridViewCellStyle92
        Me.FW.FillWeight = 80.0!
        Me.FW.HeaderText = "FIRMWARE"
        Me.FW.Name = "FW"
        Me.FW.ReadOnly = True
        Me.FW.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Stato
        '
        DataGridViewCellStyle93.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Stato.DefaultCellStyle = DataGridViewCellStyle93
        Me.Stato.HeaderText = "STATO"
        Me.Stato.Name = "Stato"
        Me.Stato.ReadOnly = True
        Me.Stato.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TempSet
        '
        DataGridViewCellStyle94.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TempSet.DefaultCellStyle = DataGridViewCellStyle94
        Me.TempSet.HeaderText = "TEMP. SET (°C)"
        Me.TempSet.Name = "TempSet"
        Me.TempSet.ReadOnly = True
        Me.TempSet.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TempAttuale
        '
        DataGridViewCellStyle95.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TempAttuale.DefaultCellStyle = DataGridViewCellStyle95
        Me.TempAttuale.HeaderText = "TEMP. ATTUALE (°C)"
        Me.TempAttuale.Name = "TempAttuale"
        Me.TempAttuale.ReadOnly = True
        Me.TempAttuale.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'StatoBruciatore
        '
        DataGridViewCellStyle96.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.StatoBruciatore.DefaultCellStyle = DataGridViewCellStyle96
        Me.StatoBruciatore.HeaderText = "STATO BRUCIATORE"
        Me.StatoBruciatore.Name = "StatoBruciatore"
        Me.StatoBruciatore.ReadOnly = True
        Me.StatoBruciatore.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PotenzaBruciatore
        '
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PotenzaBruciatore.DefaultCellStyle = DataGridViewCellStyle44
        Me.PotenzaBruciatore.HeaderText = "POTENZA BRUCIATORE (%)"
        Me.PotenzaBruciatore.Name = "PotenzaBruciatore"
        Me.PotenzaBruciatore.ReadOnly = True
        Me.PotenzaBruciatore.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Allarmi
        '
        Me.Allarmi.FillWeight = 70.0!
        Me.Allarmi.HeaderText = "ALLARMI"
        Me.Allarmi.Image = CType(resources.GetObject("Allarmi.Image"), System.Drawing.Image)
        Me.Allarmi.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.Allarmi.Name = "Allarmi"
        Me.Allarmi.ReadOnly = True
        Me.Allarmi.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'C_Delete
        '
        Me.C_Delete.ActiveLinkColor = System.Drawing.Color.Blue
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle47.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C_Delete.DefaultCellStyle = DataGridViewCellStyle47
        Me.C_Delete.FillWeight = 90.0!
        Me.C_Delete.HeaderText = ""
        Me.C_Delete.LinkColor = System.Drawing.Color.Blue
        Me.C_Delete.Name = "C_Delete"
        Me.C_Delete.ReadOnly = True
        Me.C_Delete.VisitedLinkColor = System.Drawing.Color.Blue
        '
        'TabSlaveBindingSource
        '
        Me.TabSlaveBindingSource.DataMember = "TabSlave"
        Me.TabSlaveBindingSource.DataSource = Me.DatabaseDataSet
        '
        'DatabaseDataSet
        '
        Me.DatabaseDataSet.DataSetName = "DatabaseDataSet"
        Me.DatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TP2
        '
        Me.TP2.BackColor = System.Drawing.Color.Lavender
        Me.TP2.Controls.Add(Me.PanelT)
        Me.TP2.Controls.Add(Me.PanelF)
        Me.TP2.Controls.Add(Me.GroupBox24)
        Me.TP2.Controls.Add(Me.GroupBox11)
        Me.TP2.Controls.Add(Me.GroupBox7)
        Me.TP2.Controls.Add(Me.GroupBox13)
        Me.TP2.Controls.Add(Me.GroupBox1)
        Me.TP2.Controls.Add(Me.GroupBox6)
        Me.TP2.Controls.Add(Me.GroupBox5)
        Me.TP2.Controls.Add(Me.GroupBox4)
        Me.TP2.Controls.Add(Me.GroupBox2)
        Me.TP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TP2.Location = New System.Drawing.Point(4, 22)
        Me.TP2.Name = "TP2"
        Me.TP2.Size = New System.Drawing.Size(1154, 617)
        Me.TP2.TabIndex = 4
        Me.TP2.Tag = "6"
        Me.TP2.Text = "CONFIGURAZIONE GENERALE"
        '
        'PanelT
        '
        Me.PanelT.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.PanelT.Controls.Add(Me.ButtonOF)
        Me.PanelT.Controls.Add(Me.ButtonSF)
        Me.PanelT.Controls.Add(Me.ButtonI)
        Me.PanelT.Controls.Add(Me.ButtonS)
        Me.PanelT.Controls.Add(Me.ButtonL)
        Me.PanelT.Controls.Add(Me.ButtonM)
        Me.PanelT.Controls.Add(Me.ButtonA)
        Me.PanelT.Location = New System.Drawing.Point(1042, 356)
        Me.PanelT.Name = "PanelT"
        Me.PanelT.Size = New System.Drawing.Size(111, 200)
        Me.PanelT.TabIndex = 649
        Me.PanelT.Visible = False
        '
        'ButtonOF
        '
        Me.ButtonOF.AutoEllipsis = True
        Me.ButtonOF.BackColor = System.Drawing.Color.White
        Me.ButtonOF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonOF.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOF.ForeColor = System.Drawing.Color.Black
        Me.ButtonOF.Image = CType(resources.GetObject("ButtonOF.Image"), System.Drawing.Image)
        Me.ButtonOF.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonOF.Location = New System.Drawing.Point(3, 3)
        Me.ButtonOF.Name = "ButtonOF"
        Me.ButtonOF.Size = New System.Drawing.Size(105, 26)
        Me.ButtonOF.TabIndex = 642
        Me.ButtonOF.Tag = "247"
        Me.ButtonOF.Text = "Open File"
        Me.ButtonOF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonOF.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ButtonOF.UseVisualStyleBackColor = False
        '
        'ButtonSF
        '
        Me.ButtonSF.AutoEllipsis = True
        Me.ButtonSF.BackColor = System.Drawing.Color.White
        Me.ButtonSF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonSF.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSF.ForeColor = System.Drawing.Color.Black
        Me.ButtonSF.Image = CType(resources.GetObject("ButtonSF.Image"), System.Drawing.Image)
        Me.ButtonSF.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonSF.Location = New System.Drawing.Point(3, 30)
        Me.ButtonSF.Name = "ButtonSF"
        Me.ButtonSF.Size = New System.Drawing.Size(105, 26)
        Me.ButtonSF.TabIndex = 643
        Me.ButtonSF.Tag = "248"
        Me.ButtonSF.Text = "Salva File"
        Me.ButtonSF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonSF.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ButtonSF.UseVisualStyleBackColor = False
        '
        'ButtonI
        '
        Me.ButtonI.AutoEllipsis = True
        Me.ButtonI.BackColor = System.Drawing.Color.White
        Me.ButtonI.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonI.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonI.Image = CType(resources.GetObject("ButtonI.Image"), System.Drawing.Image)
        Me.ButtonI.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonI.Location = New System.Drawing.Point(3, 171)
        Me.ButtonI.Name = "ButtonI"
        Me.ButtonI.Size = New System.Drawing.Size(105, 26)
        Me.ButtonI.TabIndex = 640
        Me.ButtonI.Tag = "33"
        Me.ButtonI.Text = "INVIA"
        Me.ButtonI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonI.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ButtonI.UseVisualStyleBackColor = False
        '
        'ButtonS
        '
        Me.ButtonS.AutoEllipsis = True
        Me.ButtonS.BackColor = System.Drawing.Color.White
        Me.ButtonS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonS.Enabled = False
        Me.ButtonS.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonS.Image = CType(resources.GetObject("ButtonS.Image"), System.Drawing.Image)
        Me.ButtonS.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonS.Location = New System.Drawing.Point(3, 117)
        Me.ButtonS.Name = "ButtonS"
        Me.ButtonS.Size = New System.Drawing.Size(105, 26)
        Me.ButtonS.TabIndex = 641
        Me.ButtonS.Tag = "36"
        Me.ButtonS.Text = "SALVA"
        Me.ButtonS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonS.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ButtonS.UseVisualStyleBackColor = False
        '
        'ButtonL
        '
        Me.ButtonL.AutoEllipsis = True
        Me.ButtonL.BackColor = System.Drawing.Color.White
        Me.ButtonL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonL.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonL.Image = CType(resources.GetObject("ButtonL.Image"), System.Drawing.Image)
        Me.ButtonL.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonL.Location = New System.Drawing.Point(3, 144)
        Me.ButtonL.Name = "ButtonL"
        Me.ButtonL.Size = New System.Drawing.Size(105, 26)
        Me.ButtonL.TabIndex = 637
        Me.ButtonL.Tag = "32"
        Me.ButtonL.Text = "LEGGI"
        Me.ButtonL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonL.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ButtonL.UseVisualStyleBackColor = False
        '
        'ButtonM
        '
        Me.ButtonM.AutoEllipsis = True
        Me.ButtonM.BackColor = System.Drawing.Color.White
        Me.ButtonM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonM.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonM.Image = CType(resources.GetObject("ButtonM.Image"), System.Drawing.Image)
        Me.ButtonM.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonM.Location = New System.Drawing.Point(3, 63)
        Me.ButtonM.Name = "ButtonM"
        Me.ButtonM.Size = New System.Drawing.Size(105, 26)
        Me.ButtonM.TabIndex = 635
        Me.ButtonM.Tag = "34"
        Me.ButtonM.Text = "MODIFICA"
        Me.ButtonM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonM.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ButtonM.UseVisualStyleBackColor = False
        '
        'ButtonA
        '
        Me.ButtonA.AutoEllipsis = True
        Me.ButtonA.BackColor = System.Drawing.Color.White
        Me.ButtonA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonA.Enabled = False
        Me.ButtonA.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonA.Image = CType(resources.GetObject("ButtonA.Image"), System.Drawing.Image)
        Me.ButtonA.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonA.Location = New System.Drawing.Point(3, 90)
        Me.ButtonA.Name = "ButtonA"
        Me.ButtonA.Size = New System.Drawing.Size(105, 26)
        Me.ButtonA.TabIndex = 636
        Me.ButtonA.Tag = "35"
        Me.ButtonA.Text = "ANNULLA"
        Me.ButtonA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonA.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ButtonA.UseVisualStyleBackColor = False
        '
        'PanelF
        '
        Me.PanelF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelF.Controls.Add(Me.Panel8)
        Me.PanelF.Controls.Add(Me.Panel10)
        Me.PanelF.Location = New System.Drawing.Point(1091, 556)
        Me.PanelF.Name = "PanelF"
        Me.PanelF.Size = New System.Drawing.Size(56, 32)
        Me.PanelF.TabIndex = 648
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.BackgroundImage = CType(resources.GetObject("Panel8.BackgroundImage"), System.Drawing.Image)
        Me.Panel8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel8.Location = New System.Drawing.Point(-1, -1)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(20, 32)
        Me.Panel8.TabIndex = 645
        '
        'Panel10
        '
        Me.Panel10.BackgroundImage = CType(resources.GetObject("Panel10.BackgroundImage"), System.Drawing.Image)
        Me.Panel10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel10.Location = New System.Drawing.Point(18, -1)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(37, 32)
        Me.Panel10.TabIndex = 646
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.Label130)
        Me.GroupBox24.Controls.Add(Me.DUD_SondaFumi)
        Me.GroupBox24.Controls.Add(Me.Label262)
        Me.GroupBox24.Controls.Add(Me.DUD_CR_I)
        Me.GroupBox24.Location = New System.Drawing.Point(670, 551)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(405, 37)
        Me.GroupBox24.TabIndex = 463
        Me.GroupBox24.TabStop = False
        '
        'Label130
        '
        Me.Label130.AutoEllipsis = True
        Me.Label130.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(238, 17)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(88, 13)
        Me.Label130.TabIndex = 957
        Me.Label130.Tag = "212"
        Me.Label130.Text = "SONDA FUMI"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DUD_SondaFumi
        '
        Me.DUD_SondaFumi.BackColor = System.Drawing.Color.White
        Me.DUD_SondaFumi.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_SondaFumi.ForeColor = System.Drawing.Color.Black
        Me.DUD_SondaFumi.Items.Add("OFF")
        Me.DUD_SondaFumi.Items.Add("PT2")
        Me.DUD_SondaFumi.Items.Add("PT3")
        Me.DUD_SondaFumi.Location = New System.Drawing.Point(327, 14)
        Me.DUD_SondaFumi.Name = "DUD_SondaFumi"
        Me.DUD_SondaFumi.ReadOnly = True
        Me.DUD_SondaFumi.Size = New System.Drawing.Size(70, 18)
        Me.DUD_SondaFumi.TabIndex = 956
        Me.DUD_SondaFumi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label262
        '
        Me.Label262.AutoEllipsis = True
        Me.Label262.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label262.Location = New System.Drawing.Point(8, 17)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(149, 13)
        Me.Label262.TabIndex = 959
        Me.Label262.Tag = "234"
        Me.Label262.Text = "CONTATORE REINTEGRO"
        Me.Label262.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DUD_CR_I
        '
        Me.DUD_CR_I.BackColor = System.Drawing.Color.White
        Me.DUD_CR_I.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_CR_I.ForeColor = System.Drawing.Color.Black
        Me.DUD_CR_I.Items.Add("OFF")
        Me.DUD_CR_I.Items.Add("NTC")
        Me.DUD_CR_I.Items.Add("PT2")
        Me.DUD_CR_I.Items.Add("PT3")
        Me.DUD_CR_I.Items.Add("0-10V")
        Me.DUD_CR_I.Location = New System.Drawing.Point(158, 14)
        Me.DUD_CR_I.Name = "DUD_CR_I"
        Me.DUD_CR_I.ReadOnly = True
        Me.DUD_CR_I.Size = New System.Drawing.Size(70, 18)
        Me.DUD_CR_I.TabIndex = 958
        Me.DUD_CR_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.NUD70)
        Me.GroupBox11.Controls.Add(Me.Label82)
        Me.GroupBox11.Controls.Add(Me.NUD_DEC)
        Me.GroupBox11.Controls.Add(Me.NUD_INC)
        Me.GroupBox11.Controls.Add(Me.Label240)
        Me.GroupBox11.Controls.Add(Me.Label241)
        Me.GroupBox11.Controls.Add(Me.NUD66)
        Me.GroupBox11.Controls.Add(Me.NUD65)
        Me.GroupBox11.Controls.Add(Me.Label226)
        Me.GroupBox11.Controls.Add(Me.Label233)
        Me.GroupBox11.Controls.Add(Me.Label234)
        Me.GroupBox11.Controls.Add(Me.Label235)
        Me.GroupBox11.Controls.Add(Me.NUD62)
        Me.GroupBox11.Controls.Add(Me.NUD63)
        Me.GroupBox11.Controls.Add(Me.Label5)
        Me.GroupBox11.Controls.Add(Me.Label6)
        Me.GroupBox11.Controls.Add(Me.Label8)
        Me.GroupBox11.Controls.Add(Me.Label7)
        Me.GroupBox11.Controls.Add(Me.NUD2)
        Me.GroupBox11.Controls.Add(Me.NUD3)
        Me.GroupBox11.Controls.Add(Me.DUD4)
        Me.GroupBox11.Controls.Add(Me.DUD5)
        Me.GroupBox11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(323, 271)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(341, 226)
        Me.GroupBox11.TabIndex = 462
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Tag = "96"
        Me.GroupBox11.Text = "CASCATA"
        '
        'NUD70
        '
        Me.NUD70.BackColor = System.Drawing.Color.White
        Me.NUD70.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD70.ForeColor = System.Drawing.Color.Black
        Me.NUD70.Location = New System.Drawing.Point(265, 203)
        Me.NUD70.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD70.Name = "NUD70"
        Me.NUD70.Size = New System.Drawing.Size(65, 18)
        Me.NUD70.TabIndex = 463
        Me.NUD70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label82
        '
        Me.Label82.AutoEllipsis = True
        Me.Label82.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(6, 207)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(256, 11)
        Me.Label82.TabIndex = 462
        Me.Label82.Tag = "252"
        Me.Label82.Text = "NUMERO BOILER IN STANDBY"
        '
        'NUD_DEC
        '
        Me.NUD_DEC.BackColor = System.Drawing.Color.White
        Me.NUD_DEC.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_DEC.ForeColor = System.Drawing.Color.Black
        Me.NUD_DEC.Location = New System.Drawing.Point(265, 127)
        Me.NUD_DEC.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.NUD_DEC.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_DEC.Name = "NUD_DEC"
        Me.NUD_DEC.Size = New System.Drawing.Size(65, 18)
        Me.NUD_DEC.TabIndex = 461
        Me.NUD_DEC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_DEC.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'NUD_INC
        '
        Me.NUD_INC.BackColor = System.Drawing.Color.White
        Me.NUD_INC.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_INC.ForeColor = System.Drawing.Color.Black
        Me.NUD_INC.Location = New System.Drawing.Point(265, 108)
        Me.NUD_INC.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.NUD_INC.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_INC.Name = "NUD_INC"
        Me.NUD_INC.Size = New System.Drawing.Size(65, 18)
        Me.NUD_INC.TabIndex = 460
        Me.NUD_INC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_INC.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label240
        '
        Me.Label240.AutoEllipsis = True
        Me.Label240.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.Location = New System.Drawing.Point(6, 131)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(256, 11)
        Me.Label240.TabIndex = 459
        Me.Label240.Tag = "103"
        Me.Label240.Text = "TEMPO DECREMENTO CARICO BASE (sec)"
        '
        'Label241
        '
        Me.Label241.AutoEllipsis = True
        Me.Label241.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.Location = New System.Drawing.Point(6, 112)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(256, 11)
        Me.Label241.TabIndex = 458
        Me.Label241.Tag = "102"
        Me.Label241.Text = "TEMPO INCREMENTO CARICO BASE (sec)"
        '
        'NUD66
        '
        Me.NUD66.BackColor = System.Drawing.Color.White
        Me.NUD66.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD66.ForeColor = System.Drawing.Color.Black
        Me.NUD66.Location = New System.Drawing.Point(265, 184)
        Me.NUD66.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUD66.Name = "NUD66"
        Me.NUD66.Size = New System.Drawing.Size(65, 18)
        Me.NUD66.TabIndex = 457
        Me.NUD66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUD65
        '
        Me.NUD65.BackColor = System.Drawing.Color.White
        Me.NUD65.DecimalPlaces = 1
        Me.NUD65.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD65.ForeColor = System.Drawing.Color.Black
        Me.NUD65.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD65.Location = New System.Drawing.Point(265, 165)
        Me.NUD65.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NUD65.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD65.Name = "NUD65"
        Me.NUD65.Size = New System.Drawing.Size(65, 18)
        Me.NUD65.TabIndex = 456
        Me.NUD65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD65.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'Label226
        '
        Me.Label226.AutoEllipsis = True
        Me.Label226.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.Location = New System.Drawing.Point(6, 93)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(256, 11)
        Me.Label226.TabIndex = 448
        Me.Label226.Tag = "101"
        Me.Label226.Text = "RITARDO OFF SUCCESSIVO (sec)"
        '
        'Label233
        '
        Me.Label233.AutoEllipsis = True
        Me.Label233.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label233.Location = New System.Drawing.Point(6, 150)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(256, 11)
        Me.Label233.TabIndex = 449
        Me.Label233.Tag = "104"
        Me.Label233.Text = "TEMPO AGGIUSTAMENTO COLLETTORE (min)"
        '
        'Label234
        '
        Me.Label234.AutoEllipsis = True
        Me.Label234.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label234.Location = New System.Drawing.Point(6, 188)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(256, 11)
        Me.Label234.TabIndex = 451
        Me.Label234.Tag = "106"
        Me.Label234.Text = "AGGIUSTAMENTO INIZ. COLLETTORE (K)"
        '
        'Label235
        '
        Me.Label235.AutoEllipsis = True
        Me.Label235.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.Location = New System.Drawing.Point(6, 169)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(256, 11)
        Me.Label235.TabIndex = 450
        Me.Label235.Tag = "105"
        Me.Label235.Text = "COEFF. AGGIUSTAMENTO COLLETTORE"
        '
        'NUD62
        '
        Me.NUD62.BackColor = System.Drawing.Color.White
        Me.NUD62.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD62.ForeColor = System.Drawing.Color.Black
        Me.NUD62.Location = New System.Drawing.Point(265, 89)
        Me.NUD62.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.NUD62.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD62.Name = "NUD62"
        Me.NUD62.Size = New System.Drawing.Size(65, 18)
        Me.NUD62.TabIndex = 452
        Me.NUD62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD62.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'NUD63
        '
        Me.NUD63.BackColor = System.Drawing.Color.White
        Me.NUD63.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD63.ForeColor = System.Drawing.Color.Black
        Me.NUD63.Location = New System.Drawing.Point(265, 146)
        Me.NUD63.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NUD63.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD63.Name = "NUD63"
        Me.NUD63.Size = New System.Drawing.Size(65, 18)
        Me.NUD63.TabIndex = 453
        Me.NUD63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD63.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(256, 11)
        Me.Label5.TabIndex = 363
        Me.Label5.Tag = "97"
        Me.Label5.Text = "CARICO BASE (%)"
        '
        'Label6
        '
        Me.Label6.AutoEllipsis = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 74)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(256, 11)
        Me.Label6.TabIndex = 364
        Me.Label6.Tag = "100"
        Me.Label6.Text = "RITARDO ON SUCCESSIVO (sec)"
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 55)
        Me.Label8.Name = "Label8"
    End Sub
End Class
