Partial Class FrmBririzo
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmBririzo))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.B_InviaSel.Size = New System.Drawing.Size(110, 20)
        Me.B_InviaSel.TabIndex = 27
        Me.B_InviaSel.Tag = "31"
        Me.B_InviaSel.Text = "INVIA SEL."
        Me.B_InviaSel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_InviaSel.UseVisualStyleBackColor = False
        '
        'B_EliminaSel_Board
        '
        Me.B_EliminaSel_Board.AutoEllipsis = True
        Me.B_EliminaSel_Board.BackColor = System.Drawing.Color.White
        Me.B_EliminaSel_Board.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_EliminaSel_Board.ForeColor = System.Drawing.Color.Black
        Me.B_EliminaSel_Board.Image = CType(resources.GetObject("B_EliminaSel_Board.Image"), System.Drawing.Image)
        Me.B_EliminaSel_Board.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B_EliminaSel_Board.Location = New System.Drawing.Point(421, 34)
        Me.B_EliminaSel_Board.Name = "B_EliminaSel_Board"
        Me.B_EliminaSel_Board.Size = New System.Drawing.Size(110, 20)
        Me.B_EliminaSel_Board.TabIndex = 26
        Me.B_EliminaSel_Board.Tag = "20"
        Me.B_EliminaSel_Board.Text = "ELIMINA SEL."
        Me.B_EliminaSel_Board.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_EliminaSel_Board.UseVisualStyleBackColor = False
        '
        'B_EliminaSelDB
        '
        Me.B_EliminaSelDB.AutoEllipsis = True
        Me.B_EliminaSelDB.BackColor = System.Drawing.Color.White
        Me.B_EliminaSelDB.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_EliminaSelDB.ForeColor = System.Drawing.Color.Black
        Me.B_EliminaSelDB.Image = CType(resources.GetObject("B_EliminaSelDB.Image"), System.Drawing.Image)
        Me.B_EliminaSelDB.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B_EliminaSelDB.Location = New System.Drawing.Point(284, 61)
        Me.B_EliminaSelDB.Name = "B_EliminaSelDB"
        Me.B_EliminaSelDB.Size = New System.Drawing.Size(110, 22)
        Me.B_EliminaSelDB.TabIndex = 25
        Me.B_EliminaSelDB.Tag = "20"
        Me.B_EliminaSelDB.Text = "ELIMINA SEL."
        Me.B_EliminaSelDB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_EliminaSelDB.UseVisualStyleBackColor = False
        '
        'TB_MC
        '
        Me.TB_MC.BackColor = System.Drawing.Color.White
        Me.TB_MC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_MC.Location = New System.Drawing.Point(160, 69)
        Me.TB_MC.MaxLength = 8
        Me.TB_MC.Name = "TB_MC"
        Me.TB_MC.Size = New System.Drawing.Size(68, 21)
        Me.TB_MC.TabIndex = 21
        Me.TB_MC.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoEllipsis = True
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(160, 56)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(103, 12)
        Me.Label26.TabIndex = 24
        Me.Label26.Tag = "16"
        Me.Label26.Text = "Matricola contatore"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label26.Visible = False
        '
        'TB_I
        '
        Me.TB_I.BackColor = System.Drawing.Color.White
        Me.TB_I.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_I.Location = New System.Drawing.Point(122, 34)
        Me.TB_I.MaxLength = 3
        Me.TB_I.Name = "TB_I"
        Me.TB_I.Size = New System.Drawing.Size(30, 21)
        Me.TB_I.TabIndex = 18
        '
        'TB_M
        '
        Me.TB_M.BackColor = System.Drawing.Color.White
        Me.TB_M.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_M.Location = New System.Drawing.Point(160, 34)
        Me.TB_M.MaxLength = 7
        Me.TB_M.Name = "TB_M"
        Me.TB_M.Size = New System.Drawing.Size(68, 21)
        Me.TB_M.TabIndex = 19
        '
        'Label19
        '
        Me.Label19.AutoEllipsis = True
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(8, 38)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(36, 12)
        Me.Label19.TabIndex = 23
        Me.Label19.Tag = ""
        Me.Label19.Text = "MBUS"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(122, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 13)
        Me.Label3.TabIndex = 19
        Me.Label3.Tag = "23"
        Me.Label3.Text = "Ind."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'B_Aggiungi
        '
        Me.B_Aggiungi.AutoEllipsis = True
        Me.B_Aggiungi.BackColor = System.Drawing.Color.White
        Me.B_Aggiungi.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Aggiungi.ForeColor = System.Drawing.Color.Black
        Me.B_Aggiungi.Image = CType(resources.GetObject("B_Aggiungi.Image"), System.Drawing.Image)
        Me.B_Aggiungi.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B_Aggiungi.Location = New System.Drawing.Point(284, 33)
        Me.B_Aggiungi.Name = "B_Aggiungi"
        Me.B_Aggiungi.Size = New System.Drawing.Size(110, 22)
        Me.B_Aggiungi.TabIndex = 4
        Me.B_Aggiungi.Tag = "25"
        Me.B_Aggiungi.Text = "AGGIUNGI"
        Me.B_Aggiungi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_Aggiungi.UseVisualStyleBackColor = False
        '
        'B_Leggi
        '
        Me.B_Leggi.AutoEllipsis = True
        Me.B_Leggi.BackColor = System.Drawing.Color.White
        Me.B_Leggi.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.B_Leggi.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.B_Leggi.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Leggi.ForeColor = System.Drawing.Color.Black
        Me.B_Leggi.Image = CType(resources.GetObject("B_Leggi.Image"), System.Drawing.Image)
        Me.B_Leggi.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B_Leggi.Location = New System.Drawing.Point(421, 78)
        Me.B_Leggi.Name = "B_Leggi"
        Me.B_Leggi.Size = New System.Drawing.Size(110, 20)
        Me.B_Leggi.TabIndex = 13
        Me.B_Leggi.Tag = "26"
        Me.B_Leggi.Text = "LEGGI"
        Me.B_Leggi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_Leggi.UseVisualStyleBackColor = False
        '
        'B_Invia
        '
        Me.B_Invia.AutoEllipsis = True
        Me.B_Invia.BackColor = System.Drawing.Color.White
        Me.B_Invia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.B_Invia.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Invia.ForeColor = System.Drawing.Color.Black
        Me.B_Invia.Image = CType(resources.GetObject("B_Invia.Image"), System.Drawing.Image)
        Me.B_Invia.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B_Invia.Location = New System.Drawing.Point(421, 56)
        Me.B_Invia.Name = "B_Invia"
        Me.B_Invia.Size = New System.Drawing.Size(110, 20)
        Me.B_Invia.TabIndex = 14
        Me.B_Invia.Tag = "83"
        Me.B_Invia.Text = "INVIA TUTTO"
        Me.B_Invia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_Invia.UseVisualStyleBackColor = False
        '
        'CB_MBUS
        '
        Me.CB_MBUS.AutoSize = True
        Me.CB_MBUS.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CB_MBUS.Location = New System.Drawing.Point(64, 37)
        Me.CB_MBUS.Name = "CB_MBUS"
        Me.CB_MBUS.Size = New System.Drawing.Size(15, 14)
        Me.CB_MBUS.TabIndex = 22
        Me.CB_MBUS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CB_MBUS.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoEllipsis = True
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(160, 21)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 12)
        Me.Label9.TabIndex = 20
        Me.Label9.Tag = "24"
        Me.Label9.Text = "Matricola"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'DGV_Ind
        '
        Me.DGV_Ind.AllowUserToAddRows = False
        Me.DGV_Ind.AllowUserToDeleteRows = False
        Me.DGV_Ind.AllowUserToResizeRows = False
        Me.DGV_Ind.AutoGenerateColumns = False
        Me.DGV_Ind.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV_Ind.BackgroundColor = System.Drawing.Color.Lavender
        Me.DGV_Ind.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Ind.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_Ind.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Ind.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C_Sel, Me.IndSlave1, Me.Matricola, Me.IDMaster, Me.IndSlave2, Me.Tipo, Me.Locazione, Me.Inquilino, Me.CodiceSMS, Me.NumSlaveLiv2, Me.TipoSlave, Me.TipoSchema, Me.FWSlave, Me.FWIciKronos, Me.MatricolaContatore, Me.Allarmi})
        Me.DGV_Ind.DataSource = Me.TabSlaveBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Ind.DefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_Ind.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.DGV_Ind.Location = New System.Drawing.Point(13, 14)
        Me.DGV_Ind.MultiSelect = False
        Me.DGV_Ind.Name = "DGV_Ind"
        Me.DGV_Ind.RowHeadersVisible = False
        Me.DGV_Ind.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_Ind.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DGV_Ind.Size = New System.Drawing.Size(1119, 364)
        Me.DGV_Ind.TabIndex = 3
        '
        'C_Sel
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.NullValue = False
        Me.C_Sel.DefaultCellStyle = DataGridViewCellStyle3
        Me.C_Sel.FillWeight = 30.0!
        Me.C_Sel.HeaderText = ""
        Me.C_Sel.Name = "C_Sel"
        Me.C_Sel.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'IndSlave1
        '
        Me.IndSlave1.DataPropertyName = "IndSlave1"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IndSlave1.DefaultCellStyle = DataGridViewCellStyle4
        Me.IndSlave1.FillWeight = 60.0!
        Me.IndSlave1.HeaderText = "IND. SLAVE"
        Me.IndSlave1.LinkColor = System.Drawing.Color.Blue
        Me.IndSlave1.Name = "IndSlave1"
        Me.IndSlave1.ReadOnly = True
        Me.IndSlave1.VisitedLinkColor = System.Drawing.Color.Purple
        '
        'Matricola
        '
        Me.Matricola.DataPropertyName = "Matricola"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Matricola.DefaultCellStyle = DataGridViewCellStyle5
        Me.Matricola.FillWeight = 80.0!
        Me.Matricola.HeaderText = "MATRICOLA"
        Me.Matricola.Name = "Matricola"
        Me.Matricola.ReadOnly = True
        Me.Matricola.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'IDMaster
        '
        Me.IDMaster.DataPropertyName = "IDMaster"
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDMaster.DefaultCellStyle = DataGridViewCellStyle6
        Me.IDMaster.HeaderText = "IDMaster"
        Me.IDMaster.Name = "IDMaster"
        Me.IDMaster.ReadOnly = True
        Me.IDMaster.Visible = False
        '
        'IndSlave2
        '
        Me.IndSlave2.DataPropertyName = "IndSlave2"
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IndSlave2.DefaultCellStyle = DataGridViewCellStyle7
        Me.IndSlave2.HeaderText = "IndSlave2"
        Me.IndSlave2.Name = "IndSlave2"
        Me.IndSlave2.ReadOnly = True
        Me.IndSlave2.Visible = False
        '
        'Tipo
        '
        Me.Tipo.DataPropertyName = "Tipo"
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tipo.DefaultCellStyle = DataGridViewCellStyle8
        Me.Tipo.HeaderText = "Tipo"
        Me.Tipo.Name = "Tipo"
        Me.Tipo.ReadOnly = True
        Me.Tipo.Visible = False
        '
        'Locazione
        '
        Me.Locazione.DataPropertyName = "Loc"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Locazione.DefaultCellStyle = DataGridViewCellStyle9
        Me.Locazione.FillWeight = 140.0!
        Me.Locazione.HeaderText = "LOCAZIONE"
        Me.Locazione.MaxInputLength = 15
        Me.Locazione.Name = "Locazione"
        Me.Locazione.ReadOnly = True
        Me.Locazione.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Inquilino
        '
        Me.Inquilino.DataPropertyName = "Inq"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inquilino.DefaultCellStyle = DataGridViewCellStyle10
        Me.Inquilino.FillWeight = 140.0!
        Me.Inquilino.HeaderText = "INQUILINO"
        Me.Inquilino.MaxInputLength = 15
        Me.Inquilino.Name = "Inquilino"
        Me.Inquilino.ReadOnly = True
        Me.Inquilino.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'CodiceSMS
        '
        Me.CodiceSMS.DataPropertyName = "SMS"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodiceSMS.DefaultCellStyle = DataGridViewCellStyle11
        Me.CodiceSMS.FillWeight = 80.0!
        Me.CodiceSMS.HeaderText = "CODICE SMS"
        Me.CodiceSMS.MaxInputLength = 7
        Me.CodiceSMS.Name = "CodiceSMS"
        Me.CodiceSMS.ReadOnly = True
        Me.CodiceSMS.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'NumSlaveLiv2
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumSlaveLiv2.DefaultCellStyle = DataGridViewCellStyle12
        Me.NumSlaveLiv2.FillWeight = 80.0!
        Me.NumSlaveLiv2.HeaderText = "N° SLAVE 2° LIV."
        Me.NumSlaveLiv2.Name = "NumSlaveLiv2"
        Me.NumSlaveLiv2.ReadOnly = True
        Me.NumSlaveLiv2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TipoSlave
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TipoSlave.DefaultCellStyle = DataGridViewCellStyle13
        Me.TipoSlave.FillWeight = 110.0!
        Me.TipoSlave.HeaderText = "TIPO SLAVE"
        Me.TipoSlave.Name = "TipoSlave"
        Me.TipoSlave.ReadOnly = True
        Me.TipoSlave.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TipoSchema
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TipoSchema.DefaultCellStyle = DataGridViewCellStyle14
        Me.TipoSchema.FillWeight = 110.0!
        Me.TipoSchema.HeaderText = "TIPO SCHEMA"
        Me.TipoSchema.Name = "TipoSchema"
        Me.TipoSchema.ReadOnly = True
        Me.TipoSchema.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'FWSlave
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FWSlave.DefaultCellStyle = DataGridViewCellStyle15
        Me.FWSlave.FillWeight = 80.0!
        Me.FWSlave.HeaderText = "FW SLAVE"
        Me.FWSlave.Name = "FWSlave"
        Me.FWSlave.ReadOnly = True
        Me.FWSlave.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'FWIciKronos
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FWIciKronos.DefaultCellStyle = DataGridViewCellStyle16
        Me.FWIciKronos.FillWeight = 90.0!
        Me.FWIciKronos.HeaderText = "FW Kronos"
        Me.FWIciKronos.Name = "FWIciKronos"
        Me.FWIciKronos.ReadOnly = True
        Me.FWIciKronos.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MatricolaContatore
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MatricolaContatore.DefaultCellStyle = DataGridViewCellStyle17
        Me.MatricolaContatore.FillWeight = 80.0!
        Me.MatricolaContatore.HeaderText = "MATRICOLA CONTATORE"
        Me.MatricolaContatore.Name = "MatricolaContatore"
        Me.MatricolaContatore.ReadOnly = True
        Me.MatricolaContatore.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Allarmi
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.NullValue = resources.GetObject("DataGridViewCellStyle17.NullValue")
        Me.Allarmi.DefaultCellStyle = DataGridViewCellStyle18
        Me.Allarmi.FillWeight = 70.0!
        Me.Allarmi.HeaderText = "ALLARMI"
        Me.Allarmi.Image = CType(resources.GetObject("Allarmi.Image"), System.Drawing.Image)
        Me.Allarmi.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.Allarmi.Name = "Allarmi"
        Me.Allarmi.ReadOnly = True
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
        Me.TP2.AutoScroll = True
        Me.TP2.BackColor = System.Drawing.Color.Lavender
        Me.TP2.Controls.Add(Me.Panel5)
        Me.TP2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TP2.Location = New System.Drawing.Point(4, 22)
        Me.TP2.Name = "TP2"
        Me.TP2.Size = New System.Drawing.Size(1146, 508)
        Me.TP2.TabIndex = 5
        Me.TP2.Tag = "3"
        Me.TP2.Text = "CONFIGURAZIONE - STATO"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Button1)
        Me.Panel5.Controls.Add(Me.Label12)
        Me.Panel5.Controls.Add(Me.ButtonS)
        Me.Panel5.Controls.Add(Me.Button_Refresh)
        Me.Panel5.Controls.Add(Me.ButtonM)
        Me.Panel5.Controls.Add(Me.ButtonClock)
        Me.Panel5.Controls.Add(Me.ButtonA)
        Me.Panel5.Controls.Add(Me.GroupBox1)
        Me.Panel5.Controls.Add(Me.ButtonI)
        Me.Panel5.Controls.Add(Me.ButtonL)
        Me.Panel5.Controls.Add(Me.DTP_DataOra_PC)
        Me.Panel5.Location = New System.Drawing.Point(11, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1016, 500)
        Me.Panel5.TabIndex = 381
        '
        'Button1
        '
        Me.Button1.AutoEllipsis = True
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(598, 461)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(87, 22)
        Me.Button1.TabIndex = 491
        Me.Button1.Tag = ""
        Me.Button1.Text = "RESTART"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoEllipsis = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(804, 448)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(131, 12)
        Me.Label12.TabIndex = 490
        Me.Label12.Tag = "52"
        Me.Label12.Text = "Data/Ora PC"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonS
        '
        Me.ButtonS.AutoEllipsis = True
        Me.ButtonS.BackColor = System.Drawing.Color.White
        Me.ButtonS.Enabled = False
        Me.ButtonS.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonS.Image = CType(resources.GetObject("ButtonS.Image"), System.Drawing.Image)
        Me.ButtonS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonS.Location = New System.Drawing.Point(224, 459)
        Me.ButtonS.Name = "ButtonS"
        Me.ButtonS.Size = New System.Drawing.Size(95, 26)
        Me.ButtonS.TabIndex = 381
        Me.ButtonS.Tag = "30"
        Me.ButtonS.Text = "SALVA"
        Me.ButtonS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonS.UseVisualStyleBackColor = False
        '
        'Button_Refresh
        '
        Me.Button_Refresh.BackgroundImage = CType(resources.GetObject("Button_Refresh.BackgroundImage"), System.Drawing.Image)
        Me.Button_Refresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_Refresh.Enabled = False
        Me.Button_Refresh.Location = New System.Drawing.Point(766, 456)
        Me.Button_Refresh.Name = "Button_Refresh"
        Me.Button_Refresh.Size = New System.Drawing.Size(32, 32)
        Me.Button_Refresh.TabIndex = 455
        Me.Button_Refresh.UseVisualStyleBackColor = True
        '
        'ButtonM
        '
        Me.ButtonM.AutoEllipsis = True
        Me.ButtonM.BackColor = System.Drawing.Color.White
        Me.ButtonM.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonM.Image = CType(resources.GetObject("ButtonM.Image"), System.Drawing.Image)
        Me.ButtonM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonM.Location = New System.Drawing.Point(26, 459)
        Me.ButtonM.Name = "ButtonM"
        Me.ButtonM.Size = New System.Drawing.Size(95, 26)
        Me.ButtonM.TabIndex = 379
        Me.ButtonM.Tag = "28"
        Me.ButtonM.Text = "MODIFICA"
        Me.ButtonM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonM.UseVisualStyleBackColor = False
        '
        'ButtonClock
        '
        Me.ButtonClock.AccessibleDescription = ""
        Me.ButtonClock.BackColor = System.Drawing.SystemColors.Desktop
        Me.ButtonClock.BackgroundImage = CType(resources.GetObject("ButtonClock.BackgroundImage"), System.Drawing.Image)
        Me.ButtonClock.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonClock.Location = New System.Drawing.Point(942, 456)
        Me.ButtonClock.Name = "ButtonClock"
        Me.ButtonClock.Size = New System.Drawing.Size(32, 32)
        Me.ButtonClock.TabIndex = 361
        Me.ButtonClock.UseVisualStyleBackColor = False
        '
        'ButtonA
        '
        Me.ButtonA.AutoEllipsis = True
        Me.ButtonA.BackColor = System.Drawing.Color.White
        Me.ButtonA.Enabled = False
        Me.ButtonA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonA.Image = CType(resources.GetObject("ButtonA.Image"), System.Drawing.Image)
        Me.ButtonA.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonA.Location = New System.Drawing.Point(125, 459)
        Me.ButtonA.Name = "ButtonA"
        Me.ButtonA.Size = New System.Drawing.Size(95, 26)
        Me.ButtonA.TabIndex = 380
        Me.ButtonA.Tag = "29"
        Me.ButtonA.Text = "ANNULLA"
        Me.ButtonA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonA.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GB_RS485)
        Me.GroupBox1.Controls.Add(Me.GB_RS232)
        Me.GroupBox1.Controls.Add(Me.GroupBox8)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(989, 435)
        Me.GroupBox1.TabIndex = 374
        Me.GroupBox1.TabStop = False
        '
        'GB_RS485
        '
        Me.GB_RS485.Controls.Add(Me.DUD_BR2)
        Me.GB_RS485.Controls.Add(Me.CheckBoxM)
        Me.GB_RS485.Controls.Add(Me.ButtonReset)
        Me.GB_RS485.Controls.Add(Me.Label45)
        Me.GB_RS485.Controls.Add(Me.RB_485_Off)
        Me.GB_RS485.Controls.Add(Me.DUD_BR)
        Me.GB_RS485.Controls.Add(Me.RB_485_Master)
        Me.GB_RS485.Controls.Add(Me.RB_485_Slave)
        Me.GB_RS485.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_RS485.Location = New System.Drawing.Point(95, 290)
        Me.GB_RS485.Name = "GB_RS485"
        Me.GB_RS485.Size = New System.Drawing.Size(232, 130)
        Me.GB_RS485.TabIndex = 617
        Me.GB_RS485.TabStop = False
        Me.GB_RS485.Text = "R485 Modbus"
        Me.GB_RS485.Visible = False
        '
        'DUD_BR2
        '
        Me.DUD_BR2.BackColor = System.Drawing.Color.White
        Me.DUD_BR2.Enabled = False
        Me.DUD_BR2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_BR2.Items.Add("N, 8, 2")
        Me.DUD_BR2.Items.Add("E, 8, 1")
        Me.DUD_BR2.Items.Add("N, 8, 1")
        Me.DUD_BR2.Location = New System.Drawing.Point(155, 43)
        Me.DUD_BR2.Name = "DUD_BR2"
        Me.DUD_BR2.ReadOnly = True
        Me.DUD_BR2.Size = New System.Drawing.Size(67, 21)
        Me.DUD_BR2.TabIndex = 629
        Me.DUD_BR2.Text = "N, 8, 1"
        Me.DUD_BR2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBoxM
        '
        Me.CheckBoxM.AutoEllipsis = True
        Me.CheckBoxM.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxM.Enabled = False
        Me.CheckBoxM.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxM.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxM.Location = New System.Drawing.Point(10, 103)
        Me.CheckBoxM.Name = "CheckBoxM"
        Me.CheckBoxM.Size = New System.Drawing.Size(143, 17)
        Me.CheckBoxM.TabIndex = 628
        Me.CheckBoxM.Tag = "159"
        Me.CheckBoxM.Text = "Attesa tra pacchetti"
        Me.CheckBoxM.UseVisualStyleBackColor = False
        '
        'ButtonReset
        '
        Me.ButtonReset.AutoEllipsis = True
        Me.ButtonReset.BackColor = System.Drawing.Color.White
        Me.ButtonReset.Enabled = False
        Me.ButtonReset.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonReset.Image = CType(resources.GetObject("ButtonReset.Image"), System.Drawing.Image)
        Me.ButtonReset.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonReset.Location = New System.Drawing.Point(155, 99)
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.Size = New System.Drawing.Size(67, 22)
        Me.ButtonReset.TabIndex = 598
        Me.ButtonReset.Tag = ""
        Me.ButtonReset.Text = "RESET"
        Me.ButtonReset.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonReset.UseVisualStyleBackColor = False
        '
        'Label45
        '
        Me.Label45.AutoEllipsis = True
        Me.Label45.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(79, 30)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(75, 13)
        Me.Label45.TabIndex = 404
        Me.Label45.Tag = ""
        Me.Label45.Text = "BaudRate"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RB_485_Off
        '
        Me.RB_485_Off.AutoSize = True
        Me.RB_485_Off.Checked = True
        Me.RB_485_Off.Enabled = False
        Me.RB_485_Off.Location = New System.Drawing.Point(10, 67)
        Me.RB_485_Off.Name = "RB_485_Off"
        Me.RB_485_Off.Size = New System.Drawing.Size(46, 17)
        Me.RB_485_Off.TabIndex = 597
        Me.RB_485_Off.TabStop = True
        Me.RB_485_Off.Text = "OFF"
        Me.RB_485_Off.UseVisualStyleBackColor = True
        '
        'DUD_BR
        '
        Me.DUD_BR.BackColor = System.Drawing.Color.White
        Me.DUD_BR.Enabled = False
        Me.DUD_BR.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_BR.Items.Add("115200")
        Me.DUD_BR.Items.Add("57600")
        Me.DUD_BR.Items.Add("38400")
        Me.DUD_BR.Items.Add("19200")
        Me.DUD_BR.Items.Add("9600")
        Me.DUD_BR.Items.Add("4800")
        Me.DUD_BR.Items.Add("2400")
        Me.DUD_BR.Location = New System.Drawing.Point(79, 43)
        Me.DUD_BR.Name = "DUD_BR"
        Me.DUD_BR.ReadOnly = True
        Me.DUD_BR.Size = New System.Drawing.Size(75, 21)
        Me.DUD_BR.TabIndex = 397
        Me.DUD_BR.Text = "9600"
        Me.DUD_BR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB_485_Master
        '
        Me.RB_485_Master.AutoSize = True
        Me.RB_485_Master.Enabled = False
        Me.RB_485_Master.Location = New System.Drawing.Point(10, 45)
        Me.RB_485_Master.Name = "RB_485_Master"
        Me.RB_485_Master.Size = New System.Drawing.Size(63, 17)
        Me.RB_485_Master.TabIndex = 596
        Me.RB_485_Master.Text = "Master"
        Me.RB_485_Master.UseVisualStyleBackColor = True
        '
        'RB_485_Slave
        '
        Me.RB_485_Slave.AutoSize = True
        Me.RB_485_Slave.Enabled = False
        Me.RB_485_Slave.Location = New System.Drawing.Point(10, 23)
        Me.RB_485_Slave.Name = "RB_485_Slave"
        Me.RB_485_Slave.Size = New System.Drawing.Size(57, 17)
        Me.RB_485_Slave.TabIndex = 578
        Me.RB_485_Slave.Text = "Slave"
        Me.RB_485_Slave.UseVisualStyleBackColor = True
        '
        'GB_RS232
        '
        Me.GB_RS232.Controls.Add(Me.RB_RS232_Mbus)
        Me.GB_RS232.Controls.Add(Me.RB_RS232_Jalnelor)
        Me.GB_RS232.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_RS232.Location = New System.Drawing.Point(12, 290)
        Me.GB_RS232.Name = "GB_RS232"
        Me.GB_RS232.Size = New System.Drawing.Size(76, 130)
        Me.GB_RS232.TabIndex = 616
        Me.GB_RS232.TabStop = False
        Me.GB_RS232.Text = "RS232"
        '
        'RB_RS232_Mbus
        '
        Me.RB_RS232_Mbus.AutoSize = True
        Me.RB_RS232_Mbus.Enabled = False
        Me.RB_RS232_Mbus.Location = New System.Drawing.Point(14, 43)
        Me.RB_RS232_Mbus.Name = "RB_RS232_Mbus"
        Me.RB_RS232_Mbus.Size = New System.Drawing.Size(54, 17)
        Me.RB_RS232_Mbus.TabIndex = 596
        Me.RB_RS232_Mbus.Text = "Mbus"
        Me.RB_RS232_Mbus.UseVisualStyleBackColor = True
        '
        'RB_RS232_Jalnelor
        '
        Me.RB_RS232_Jalnelor.AutoSize = True
        Me.RB_RS232_Jalnelor.Checked = True
        Me.RB_RS232_Jalnelor.Enabled = False
        Me.RB_RS232_Jalnelor.Location = New System.Drawing.Point(14, 67)
        Me.RB_RS232_Jalnelor.Name = "RB_RS232_Jalnelor"
        Me.RB_RS232_Jalnelor.Size = New System.Drawing.Size(59, 17)
        Me.RB_RS232_Jalnelor.TabIndex = 578
        Me.RB_RS232_Jalnelor.TabStop = True
        Me.RB_RS232_Jalnelor.Text = "Jalnelor"
        Me.RB_RS232_Jalnelor.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label48)
        Me.GroupBox8.Controls.Add(Me.CheckBoxOA)
        Me.GroupBox8.Controls.Add(Me.Label39)
        Me.GroupBox8.Controls.Add(Me.CheckBoxSA)
        Me.GroupBox8.Controls.Add(Me.LabelDataOraScheda)
        Me.GroupBox8.Controls.Add(Me.DUP_Stagione)
        Me.GroupBox8.Controls.Add(Me.Label73)
        Me.GroupBox8.Controls.Add(Me.Label24)
        Me.GroupBox8.Controls.Add(Me.Label_H_FI)
        Me.GroupBox8.Controls.Add(Me.Label_H_FE)
        Me.GroupBox8.Controls.Add(Me.Label_H_II)
        Me.GroupBox8.Controls.Add(Me.Label_H_IE)
        Me.GroupBox8.Controls.Add(Me.DTP_FI)
        Me.GroupBox8.Controls.Add(Me.Label11)
        Me.GroupBox8.Controls.Add(Me.DTP_FE)
        Me.GroupBox8.Controls.Add(Me.DTP_II)
        Me.GroupBox8.Controls.Add(Me.Label10)
        Me.GroupBox8.Controls.Add(Me.DTP_IE)
        Me.GroupBox8.Controls.Add(Me.Label17)
        Me.GroupBox8.Controls.Add(Me.Label18)
        Me.GroupBox8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(334, 290)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(642, 130)
        Me.GroupBox8.TabIndex = 398
        Me.GroupBox8.TabStop = False
        '
        'Label48
        '
        Me.Label48.AutoEllipsis = True
        Me.Label48.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(177, 21)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(104, 13)
        Me.Label48.TabIndex = 492
        Me.Label48.Tag = "46"
        Me.Label48.Text = "Automatico"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBoxOA
        '
        Me.CheckBoxOA.AutoEllipsis = True
        Me.CheckBoxOA.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxOA.Enabled = False
        Me.CheckBoxOA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxOA.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxOA.Location = New System.Drawing.Point(223, 40)
        Me.CheckBoxOA.Name = "CheckBoxOA"
        Me.CheckBoxOA.Size = New System.Drawing.Size(17, 17)
        Me.CheckBoxOA.TabIndex = 491
        Me.CheckBoxOA.Tag = "46"
        Me.CheckBoxOA.Text = "Automatica"
        Me.CheckBoxOA.UseVisualStyleBackColor = False
        '
        'Label39
        '
        Me.Label39.AutoEllipsis = True
        Me.Label39.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(1, 41)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(215, 14)
        Me.Label39.TabIndex = 490
        Me.Label39.Tag = "131"
        Me.Label39.Text = "Cambio dell'ora (solare/legale)"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBoxSA
        '
        Me.CheckBoxSA.AutoEllipsis = True
        Me.CheckBoxSA.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxSA.Enabled = False
        Me.CheckBoxSA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxSA.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxSA.Location = New System.Drawing.Point(223, 66)
        Me.CheckBoxSA.Name = "CheckBoxSA"
        Me.CheckBoxSA.Size = New System.Drawing.Size(17, 17)
        Me.CheckBoxSA.TabIndex = 368
        Me.CheckBoxSA.Tag = "46"
        Me.CheckBoxSA.Text = "Automatica"
        Me.CheckBoxSA.UseVisualStyleBackColor = False
        '
        'LabelDataOraScheda
        '
        Me.LabelDataOraScheda.BackColor = System.Drawing.Color.White
        Me.LabelDataOraScheda.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelDataOraScheda.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDataOraScheda.Location = New System.Drawing.Point(458, 50)
        Me.LabelDataOraScheda.Name = "LabelDataOraScheda"
        Me.LabelDataOraScheda.Size = New System.Drawing.Size(131, 18)
        Me.LabelDataOraScheda.TabIndex = 489
        Me.LabelDataOraScheda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DUP_Stagione
        '
        Me.DUP_Stagione.BackColor = System.Drawing.Color.White
        Me.DUP_Stagione.Enabled = False
        Me.DUP_Stagione.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUP_Stagione.Items.Add("Intermedia")
        Me.DUP_Stagione.Items.Add("Inverno")
        Me.DUP_Stagione.Items.Add("Estate")
        Me.DUP_Stagione.Location = New System.Drawing.Point(82, 64)
        Me.DUP_Stagione.Name = "DUP_Stagione"
        Me.DUP_Stagione.ReadOnly = True
        Me.DUP_Stagione.Size = New System.Drawing.Size(134, 21)
        Me.DUP_Stagione.TabIndex = 397
        Me.DUP_Stagione.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label73
        '
        Me.Label73.AutoEllipsis = True
        Me.Label73.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(456, 37)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(133, 12)
        Me.Label73.TabIndex = 488
        Me.Label73.Tag = "51"
        Me.Label73.Text = "Data/Ora Scheda"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.AutoEllipsis = True
        Me.Label24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(1, 67)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(78, 14)
        Me.Label24.TabIndex = 352
        Me.Label24.Tag = "45"
        Me.Label24.Text = "Stagione"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_H_FI
        '
        Me.Label_H_FI.BackColor = System.Drawing.Color.Red
        Me.Label_H_FI.Location = New System.Drawing.Point(384, 66)
        Me.Label_H_FI.Name = "Label_H_FI"
        Me.Label_H_FI.Size = New System.Drawing.Size(38, 17)
        Me.Label_H_FI.TabIndex = 405
        Me.Label_H_FI.Visible = False
        '
        'Label_H_FE
        '
        Me.Label_H_FE.BackColor = System.Drawing.Color.Red
        Me.Label_H_FE.Location = New System.Drawing.Point(384, 40)
        Me.Label_H_FE.Name = "Label_H_FE"
        Me.Label_H_FE.Size = New System.Drawing.Size(38, 17)
        Me.Label_H_FE.TabIndex = 404
        Me.Label_H_FE.Visible = False
        '
        'Label_H_II
        '
        Me.Label_H_II.BackColor = System.Drawing.Color.Red
        Me.Label_H_II.Location = New System.Drawing.Point(318, 66)
        Me.Label_H_II.Name = "Label_H_II"
        Me.Label_H_II.Size = New System.Drawing.Size(38, 17)
        Me.Label_H_II.TabIndex = 403
        Me.Label_H_II.Visible = False
        '
        'Label_H_IE
        '
        Me.Label_H_IE.BackColor = System.Drawing.Color.Red
        Me.Label_H_IE.Location = New System.Drawing.Point(318, 40)
        Me.Label_H_IE.Name = "Label_H_IE"
        Me.Label_H_IE.Size = New System.Drawing.Size(38, 17)
        Me.Label_H_IE.TabIndex = 384
        Me.Label_H_IE.Visible = False
        '
        'DTP_FI
        '
        Me.DTP_FI.CalendarFont = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_FI.CustomFormat = "dd/MM"
        Me.DTP_FI.Enabled = False
        Me.DTP_FI.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_FI.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTP_FI.Location = New System.Drawing.Point(382, 64)
        Me.DTP_FI.MaxDate = New Date(3000, 12, 31, 0, 0, 0, 0)
        Me.DTP_FI.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.DTP_FI.Name = "DTP_FI"
        Me.DTP_FI.ShowUpDown = True
        Me.DTP_FI.Size = New System.Drawing.Size(60, 21)
        Me.DTP_FI.TabIndex = 402
        Me.DTP_FI.Value = New Date(2010, 3, 21, 0, 0, 0, 0)
        '
        'Label11
        '
        Me.Label11.AutoEllipsis = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(244, 41)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(70, 14)
        Me.Label11.TabIndex = 399
        Me.Label11.Tag = "47"
        Me.Label11.Text = "Estate"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DTP_FE
        '
        Me.DTP_FE.CalendarFont = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_FE.CustomFormat = "dd/MM"
        Me.DTP_FE.Enabled = False
        Me.DTP_FE.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_FE.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTP_FE.Location = New System.Drawing.Point(382, 38)
        Me.DTP_FE.MaxDate = New Date(3000, 12, 31, 0, 0, 0, 0)
        Me.DTP_FE.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.DTP_FE.Name = "DTP_FE"
        Me.DTP_FE.ShowUpDown = True
        Me.DTP_FE.Size = New System.Drawing.Size(60, 21)
        Me.DTP_FE.TabIndex = 401
        Me.DTP_FE.Value = New Date(2010, 9, 21, 0, 0, 0, 0)
        '
        'DTP_II
        '
        Me.DTP_II.CalendarFont = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_II.CustomFormat = "dd/MM"
        Me.DTP_II.Enabled = False
        Me.DTP_II.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_II.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTP_II.Location = New System.Drawing.Point(316, 64)
        Me.DTP_II.MaxDate = New Date(3000, 12, 31, 0, 0, 0, 0)
        Me.DTP_II.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.DTP_II.Name = "DTP_II"
        Me.DTP_II.ShowUpDown = True
        Me.DTP_II.Size = New System.Drawing.Size(60, 21)
        Me.DTP_II.TabIndex = 400
        Me.DTP_II.Value = New Date(2010, 12, 21, 0, 0, 0, 0)
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(244, 67)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(70, 14)
        Me.Label10.TabIndex = 398
        Me.Label10.Tag = "48"
        Me.Label10.Text = "Inverno"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DTP_IE
        '
        Me.DTP_IE.CalendarFont = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_IE.CustomFormat = "dd/MM"
        Me.DTP_IE.Enabled = False
        Me.DTP_IE.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_IE.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTP_IE.Location = New System.Drawing.Point(316, 38)
        Me.DTP_IE.MaxDate = New Date(3000, 12, 31, 0, 0, 0, 0)
        Me.DTP_IE.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.DTP_IE.Name = "DTP_IE"
        Me.DTP_IE.ShowUpDown = True
        Me.DTP_IE.Size = New System.Drawing.Size(60, 21)
        Me.DTP_IE.TabIndex = 399
        Me.DTP_IE.Value = New Date(2010, 6, 21, 0, 0, 0, 0)
        '
        'Label17
        '
        Me.Label17.AutoEllipsis = True
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(381, 20)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(63, 14)
        Me.Label17.TabIndex = 399
        Me.Label17.Tag = "50"
        Me.Label17.Text = "Fine"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.AutoEllipsis = True
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(315, 20)
        Me.Label18.Name = "Label18"
    End Sub

End Class
