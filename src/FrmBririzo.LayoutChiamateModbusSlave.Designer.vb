Partial Class FrmBririzo
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmBririzo))
        Dim DataGridViewCellStyleTempAmbSet As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyleTempAmbEff As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'TempAmbSetColumn
        '
        DataGridViewCellStyleTempAmbSet.Format = "N1"
        DataGridViewCellStyleTempAmbSet.NullValue = Nothing
        Me.TempAmbSetColumn.DefaultCellStyle = DataGridViewCellStyleTempAmbSet
        Me.TempAmbSetColumn.HeaderText = "Temp. Amb. Impost. (°C)"
        Me.TempAmbSetColumn.Name = "TempAmbSetColumn"
        Me.TempAmbSetColumn.ReadOnly = True
        Me.TempAmbSetColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TempAmbSetColumn.Width = 122
        '
        'TempAmbEffColumn
        '
        Me.TempAmbEffColumn.DataPropertyName = "TempAmbEff"
        DataGridViewCellStyleTempAmbEff.Format = "N1"
        DataGridViewCellStyleTempAmbEff.NullValue = Nothing
        Me.TempAmbEffColumn.DefaultCellStyle = DataGridViewCellStyleTempAmbEff
        Me.TempAmbEffColumn.HeaderText = "Temp. Amb. Effett. (°C)"
        Me.TempAmbEffColumn.Name = "TempAmbEffColumn"
        Me.TempAmbEffColumn.ReadOnly = True
        Me.TempAmbEffColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TempAmbEffColumn.Width = 113
        '
        'TempAmbSet_Z2
        '
        Me.TempAmbSet_Z2.DataPropertyName = "TempAmbSet_Z2"
        Me.TempAmbSet_Z2.HeaderText = "Temp. Amb. Impost. Zona2 (°C)"
        Me.TempAmbSet_Z2.Name = "TempAmbSet_Z2"
        Me.TempAmbSet_Z2.ReadOnly = True
        Me.TempAmbSet_Z2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TempAmbSet_Z2.Width = 158
        '
        'TempAmbEff_Z2
        '
        Me.TempAmbEff_Z2.DataPropertyName = "TempAmbEff_Z2"
        Me.TempAmbEff_Z2.HeaderText = "Temp. Amb. Effett. Zona2 (°C)"
        Me.TempAmbEff_Z2.Name = "TempAmbEff_Z2"
        Me.TempAmbEff_Z2.ReadOnly = True
        Me.TempAmbEff_Z2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TempAmbEff_Z2.Width = 149
        '
        'TA_H_Column
        '
        Me.TA_H_Column.DataPropertyName = "TA"
        Me.TA_H_Column.HeaderText = "TA_H"
        Me.TA_H_Column.Name = "TA_H_Column"
        Me.TA_H_Column.ReadOnly = True
        Me.TA_H_Column.Visible = False
        Me.TA_H_Column.Width = 62
        '
        'Ciclo_H_Column
        '
        Me.Ciclo_H_Column.DataPropertyName = "Ciclo"
        Me.Ciclo_H_Column.HeaderText = "Ciclo_H"
        Me.Ciclo_H_Column.Name = "Ciclo_H_Column"
        Me.Ciclo_H_Column.ReadOnly = True
        Me.Ciclo_H_Column.Visible = False
        Me.Ciclo_H_Column.Width = 75
        '
        'TA_Z2_H_Column
        '
        Me.TA_Z2_H_Column.DataPropertyName = "TA_Z2"
        Me.TA_Z2_H_Column.HeaderText = "TA_Z2_H"
        Me.TA_Z2_H_Column.Name = "TA_Z2_H_Column"
        Me.TA_Z2_H_Column.ReadOnly = True
        Me.TA_Z2_H_Column.Visible = False
        Me.TA_Z2_H_Column.Width = 84
        '
        'Ciclo_Z2_H_Column
        '
        Me.Ciclo_Z2_H_Column.DataPropertyName = "Ciclo_Z2"
        Me.Ciclo_Z2_H_Column.HeaderText = "Ciclo_Z2_H"
        Me.Ciclo_Z2_H_Column.Name = "Ciclo_Z2_H_Column"
        Me.Ciclo_Z2_H_Column.ReadOnly = True
        Me.Ciclo_Z2_H_Column.Visible = False
        Me.Ciclo_Z2_H_Column.Width = 97
        '
        'Stagione_H_Column
        '
        Me.Stagione_H_Column.DataPropertyName = "Stagione"
        Me.Stagione_H_Column.HeaderText = "Stagione_H"
        Me.Stagione_H_Column.Name = "Stagione_H_Column"
        Me.Stagione_H_Column.ReadOnly = True
        Me.Stagione_H_Column.Visible = False
        Me.Stagione_H_Column.Width = 97
        '
        'Allarmi_H_Column
        '
        Me.Allarmi_H_Column.DataPropertyName = "Allarmi"
        Me.Allarmi_H_Column.HeaderText = "Allarmi_H"
        Me.Allarmi_H_Column.Name = "Allarmi_H_Column"
        Me.Allarmi_H_Column.ReadOnly = True
        Me.Allarmi_H_Column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Allarmi_H_Column.Visible = False
        Me.Allarmi_H_Column.Width = 87
        '
        'IDMasterColumn
        '
        Me.IDMasterColumn.DataPropertyName = "IDMaster"
        Me.IDMasterColumn.HeaderText = "IDMaster"
        Me.IDMasterColumn.Name = "IDMasterColumn"
        Me.IDMasterColumn.ReadOnly = True
        Me.IDMasterColumn.Visible = False
        Me.IDMasterColumn.Width = 84
        '
        'DataOraColumn
        '
        Me.DataOraColumn.DataPropertyName = "DataOra"
        Me.DataOraColumn.HeaderText = "DataOra"
        Me.DataOraColumn.Name = "DataOraColumn"
        Me.DataOraColumn.ReadOnly = True
        Me.DataOraColumn.Visible = False
        Me.DataOraColumn.Width = 80
        '
        'Flags_H_Column
        '
        Me.Flags_H_Column.DataPropertyName = "Flags"
        Me.Flags_H_Column.HeaderText = "Flags_H"
        Me.Flags_H_Column.Name = "Flags_H_Column"
        Me.Flags_H_Column.ReadOnly = True
        Me.Flags_H_Column.Visible = False
        Me.Flags_H_Column.Width = 76
        '
        'Flags2_H_Column
        '
        Me.Flags2_H_Column.DataPropertyName = "Flags2"
        Me.Flags2_H_Column.HeaderText = "Flags2_H"
        Me.Flags2_H_Column.Name = "Flags2_H_Column"
        Me.Flags2_H_Column.ReadOnly = True
        Me.Flags2_H_Column.Visible = False
        Me.Flags2_H_Column.Width = 83
        '
        'Flags1
        '
        Me.Flags1.DataPropertyName = "Flags1"
        Me.Flags1.HeaderText = "Flags1"
        Me.Flags1.Name = "Flags1"
        Me.Flags1.ReadOnly = True
        Me.Flags1.Visible = False
        Me.Flags1.Width = 68
        '
        'TA_S_Column
        '
        Me.TA_S_Column.HeaderText = "Stato TA"
        Me.TA_S_Column.Name = "TA_S_Column"
        Me.TA_S_Column.ReadOnly = True
        Me.TA_S_Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TA_S_Column.Width = 56
        '
        'Ciclo_S_Column
        '
        Me.Ciclo_S_Column.HeaderText = "Ciclo Kronos"
        Me.Ciclo_S_Column.Name = "Ciclo_S_Column"
        Me.Ciclo_S_Column.ReadOnly = True
        Me.Ciclo_S_Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Ciclo_S_Column.Width = 77
        '
        'TA_S_Z2_Column
        '
        Me.TA_S_Z2_Column.HeaderText = "Stato TA Zona2"
        Me.TA_S_Z2_Column.Name = "TA_S_Z2_Column"
        Me.TA_S_Z2_Column.ReadOnly = True
        Me.TA_S_Z2_Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TA_S_Z2_Column.Width = 92
        '
        'Ciclo_S_Z2_Column
        '
        Me.Ciclo_S_Z2_Column.HeaderText = "Ciclo eKronos"
        Me.Ciclo_S_Z2_Column.Name = "Ciclo_S_Z2_Column"
        Me.Ciclo_S_Z2_Column.ReadOnly = True
        Me.Ciclo_S_Z2_Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Ciclo_S_Z2_Column.Width = 83
        '
        'Stagione_S_Column
        '
        Me.Stagione_S_Column.HeaderText = "Stagione"
        Me.Stagione_S_Column.Name = "Stagione_S_Column"
        Me.Stagione_S_Column.ReadOnly = True
        Me.Stagione_S_Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Stagione_S_Column.Width = 63
        '
        'Allarmi_S_Column
        '
        Me.Allarmi_S_Column.HeaderText = "Codice Allarmi in corso"
        Me.Allarmi_S_Column.Image = My.Resources.Resources.SI
        Me.Allarmi_S_Column.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.Allarmi_S_Column.Name = "Allarmi_S_Column"
        Me.Allarmi_S_Column.ReadOnly = True
        Me.Allarmi_S_Column.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Allarmi_S_Column.Width = 103
        '
        'TabConsumiSlaveBindingSource
        '
        Me.TabConsumiSlaveBindingSource.DataMember = "TabConsumiSlave"
        Me.TabConsumiSlaveBindingSource.DataSource = Me.DatabaseDataSet
        '
        'ButtonLSC
        '
        Me.ButtonLSC.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonLSC.AutoEllipsis = True
        Me.ButtonLSC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLSC.ForeColor = System.Drawing.Color.Black
        Me.ButtonLSC.Image = CType(resources.GetObject("ButtonLSC.Image"), System.Drawing.Image)
        Me.ButtonLSC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonLSC.Location = New System.Drawing.Point(987, 64)
        Me.ButtonLSC.Name = "ButtonLSC"
        Me.ButtonLSC.Size = New System.Drawing.Size(152, 30)
        Me.ButtonLSC.TabIndex = 14
        Me.ButtonLSC.Tag = "120"
        Me.ButtonLSC.Text = "LEGGI STORICO"
        Me.ButtonLSC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonLSC.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ButtonLSC.UseVisualStyleBackColor = True
        '
        'ButtonLCI
        '
        Me.ButtonLCI.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonLCI.AutoEllipsis = True
        Me.ButtonLCI.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLCI.ForeColor = System.Drawing.Color.Black
        Me.ButtonLCI.Image = CType(resources.GetObject("ButtonLCI.Image"), System.Drawing.Image)
        Me.ButtonLCI.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonLCI.Location = New System.Drawing.Point(987, 23)
        Me.ButtonLCI.Name = "ButtonLCI"
        Me.ButtonLCI.Size = New System.Drawing.Size(152, 30)
        Me.ButtonLCI.TabIndex = 13
        Me.ButtonLCI.Tag = "26"
        Me.ButtonLCI.Text = "LEGGI"
        Me.ButtonLCI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonLCI.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ButtonLCI.UseVisualStyleBackColor = True
        '
        'TP6
        '
        Me.TP6.AutoScroll = True
        Me.TP6.BackColor = System.Drawing.Color.Lavender
        Me.TP6.Controls.Add(Me.DGV_CHIAMATE)
        Me.TP6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TP6.Location = New System.Drawing.Point(4, 22)
        Me.TP6.Name = "TP6"
        Me.TP6.Size = New System.Drawing.Size(1146, 508)
        Me.TP6.TabIndex = 2
        Me.TP6.Tag = "7"
        Me.TP6.Text = "CHIAMATE"
        '
        'DGV_CHIAMATE
        '
        Me.DGV_CHIAMATE.AllowUserToAddRows = False
        Me.DGV_CHIAMATE.AllowUserToDeleteRows = False
        Me.DGV_CHIAMATE.AllowUserToResizeColumns = False
        Me.DGV_CHIAMATE.AllowUserToResizeRows = False
        Me.DGV_CHIAMATE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_CHIAMATE.AutoGenerateColumns = False
        Me.DGV_CHIAMATE.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV_CHIAMATE.BackgroundColor = System.Drawing.Color.Lavender
        Me.DGV_CHIAMATE.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle47.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle47.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle47.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle47.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle47.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle47.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_CHIAMATE.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle47
        Me.DGV_CHIAMATE.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_CHIAMATE.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataOra, Me.TipoDB, Me.DescrizioneDB, Me.Durata, Me.Slave, Me.Extra, Me.TipoChiamata, Me.Descrizione})
        Me.DGV_CHIAMATE.DataSource = Me.TabChiamateBindingSource
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle49.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle49.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle49.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle49.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle49.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle49.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_CHIAMATE.DefaultCellStyle = DataGridViewCellStyle49
        Me.DGV_CHIAMATE.Location = New System.Drawing.Point(26, 21)
        Me.DGV_CHIAMATE.MultiSelect = False
        Me.DGV_CHIAMATE.Name = "DGV_CHIAMATE"
        Me.DGV_CHIAMATE.ReadOnly = True
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle50.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle50.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle50.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle50.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle50.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_CHIAMATE.RowHeadersDefaultCellStyle = DataGridViewCellStyle50
        Me.DGV_CHIAMATE.RowHeadersVisible = False
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DGV_CHIAMATE.RowsDefaultCellStyle = DataGridViewCellStyle51
        Me.DGV_CHIAMATE.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_CHIAMATE.Size = New System.Drawing.Size(1091, 465)
        Me.DGV_CHIAMATE.TabIndex = 0
        '
        'DataOra
        '
        Me.DataOra.DataPropertyName = "DataOra"
        DataGridViewCellStyle45.Format = "G"
        DataGridViewCellStyle45.NullValue = Nothing
        Me.DataOra.DefaultCellStyle = DataGridViewCellStyle45
        Me.DataOra.HeaderText = "Data/Ora"
        Me.DataOra.Name = "DataOra"
        Me.DataOra.ReadOnly = True
        Me.DataOra.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TipoDB
        '
        Me.TipoDB.DataPropertyName = "Tipo"
        Me.TipoDB.FillWeight = 70.0!
        Me.TipoDB.HeaderText = "Tipo"
        Me.TipoDB.Name = "TipoDB"
        Me.TipoDB.ReadOnly = True
        Me.TipoDB.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TipoDB.Visible = False
        '
        'DescrizioneDB
        '
        Me.DescrizioneDB.DataPropertyName = "Descrizione"
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DescrizioneDB.DefaultCellStyle = DataGridViewCellStyle46
        Me.DescrizioneDB.FillWeight = 200.0!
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
        'TP8
        '
        Me.TP8.BackColor = System.Drawing.Color.Lavender
        Me.TP8.Controls.Add(Me.LinkLabel1)
        Me.TP8.Controls.Add(Me.Label56)
        Me.TP8.Controls.Add(Me.Label55)
        Me.TP8.Controls.Add(Me.TrackBar1)
        Me.TP8.Controls.Add(Me.CB_MS)
        Me.TP8.Controls.Add(Me.GB_P)
        Me.TP8.Controls.Add(Me.DGV_MS)
        Me.TP8.Controls.Add(Me.GB_IS)
        Me.TP8.Location = New System.Drawing.Point(4, 22)
        Me.TP8.Name = "TP8"
        Me.TP8.Padding = New System.Windows.Forms.Padding(3)
        Me.TP8.Size = New System.Drawing.Size(1146, 508)
        Me.TP8.TabIndex = 7
        Me.TP8.Text = "MODBUS SLAVE"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(807, 8)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(104, 13)
        Me.LinkLabel1.TabIndex = 679
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Tag = "155"
        Me.LinkLabel1.Text = "Elenco parametri"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label56
        '
        Me.Label56.AutoEllipsis = True
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Lavender
        Me.Label56.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(154, 6)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(48, 16)
        Me.Label56.TabIndex = 678
        Me.Label56.Tag = ""
        Me.Label56.Text = "WORD"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.AutoEllipsis = True
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Yellow
        Me.Label55.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(33, 6)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(32, 16)
        Me.Label55.TabIndex = 677
        Me.Label55.Tag = ""
        Me.Label55.Text = "BIT"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TrackBar1
        '
        Me.TrackBar1.AutoSize = False
        Me.TrackBar1.LargeChange = 1
        Me.TrackBar1.Location = New System.Drawing.Point(71, 2)
        Me.TrackBar1.Maximum = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(76, 22)
        Me.TrackBar1.TabIndex = 540
        Me.TrackBar1.TickFrequency = 0
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'CB_MS
        '
        Me.CB_MS.AutoSize = True
        Me.CB_MS.Location = New System.Drawing.Point(25, 34)
        Me.CB_MS.Name = "CB_MS"
        Me.CB_MS.Size = New System.Drawing.Size(15, 14)
        Me.CB_MS.TabIndex = 539
        Me.CB_MS.UseVisualStyleBackColor = True
        '
        'GB_P
        '
        Me.GB_P.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GB_P.Controls.Add(Me.ButtonEE)
        Me.GB_P.Controls.Add(Me.GB_Add)
        Me.GB_P.Controls.Add(Me.ButtonMS_M)
        Me.GB_P.Controls.Add(Me.ButtonMS_IS)
        Me.GB_P.Controls.Add(Me.ButtonMS_ES)
        Me.GB_P.Controls.Add(Me.ButtonOF)
        Me.GB_P.Controls.Add(Me.ButtonMS_A)
        Me.GB_P.Controls.Add(Me.ButtonMS_L)
        Me.GB_P.Controls.Add(Me.ButtonSF)
        Me.GB_P.Controls.Add(Me.ButtonMS_IT)
        Me.GB_P.Controls.Add(Me.ButtonMS_S)
        Me.GB_P.Location = New System.Drawing.Point(920, 64)
        Me.GB_P.Name = "GB_P"
        Me.GB_P.Size = New System.Drawing.Size(219, 428)
        Me.GB_P.TabIndex = 676
        Me.GB_P.TabStop = False
        '
        'ButtonEE
        '
        Me.ButtonEE.AutoEllipsis = True
        Me.ButtonEE.BackColor = System.Drawing.Color.White
        Me.ButtonEE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonEE.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEE.ForeColor = System.Drawing.Color.Black
        Me.ButtonEE.Image = CType(resources.GetObject("ButtonEE.Image"), System.Drawing.Image)
        Me.ButtonEE.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButtonEE.Location = New System.Drawing.Point(145, 383)
        Me.ButtonEE.Name = "ButtonEE"
        Me.ButtonEE.Size = New System.Drawing.Size(71, 38)
        Me.ButtonEE.TabIndex = 670
        Me.ButtonEE.Tag = "154"
        Me.ButtonEE.Text = "Esp. Excel"
        Me.ButtonEE.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonEE.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonEE.UseVisualStyleBackColor = False
        '
        'GB_Add
        '
        Me.GB_Add.Controls.Add(Me.PictureBox2)
        Me.GB_Add.Controls.Add(Me.LabelDesc)
        Me.GB_Add.Controls.Add(Me.NUD_IM)
        Me.GB_Add.Controls.Add(Me.Label54)
        Me.GB_Add.Controls.Add(Me.Label53)
        Me.GB_Add.Controls.Add(Me.Label52)
        Me.GB_Add.Controls.Add(Me.Label50)
        Me.GB_Add.Controls.Add(Me.Label51)
        Me.GB_Add.Controls.Add(Me.NUD_P)
        Me.GB_Add.Controls.Add(Me.NUD_B)
        Me.GB_Add.Controls.Add(Me.NUD_I2)
        Me.GB_Add.Controls.Add(Me.NUD_I1)
        Me.GB_Add.Controls.Add(Me.ButtonMS_Add)
        Me.GB_Add.Controls.Add(Me.ButtonMS_Rem)
        Me.GB_Add.Location = New System.Drawing.Point(8, 8)
        Me.GB_Add.Name = "GB_Add"
        Me.GB_Add.Size = New System.Drawing.Size(203, 214)
        Me.GB_Add.TabIndex = 669
        Me.GB_Add.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(84, 129)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 545
        Me.PictureBox2.TabStop = False
        '
        'LabelDesc
        '
        Me.LabelDesc.AutoEllipsis = True
        Me.LabelDesc.BackColor = System.Drawing.Color.Lavender
        Me.LabelDesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDesc.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDesc.Location = New System.Drawing.Point(10, 127)
        Me.LabelDesc.Name = "LabelDesc"
        Me.LabelDesc.Size = New System.Drawing.Size(185, 40)
        Me.LabelDesc.TabIndex = 543
        Me.LabelDesc.Tag = ""
        Me.LabelDesc.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'NUD_IM
        '
        Me.NUD_IM.BackColor = System.Drawing.Color.White
        Me.NUD_IM.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_IM.Location = New System.Drawing.Point(114, 14)
        Me.NUD_IM.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_IM.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_IM.Name = "NUD_IM"
        Me.NUD_IM.Size = New System.Drawing.Size(81, 21)
        Me.NUD_IM.TabIndex = 534
        Me.NUD_IM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_IM.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label54
        '
        Me.Label54.AutoEllipsis = True
        Me.Label54.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(7, 84)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(106, 13)
        Me.Label54.TabIndex = 541
        Me.Label54.Tag = "143"
        Me.Label54.Text = "Num. blocco"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.AutoEllipsis = True
        Me.Label53.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(7, 106)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(106, 13)
        Me.Label53.TabIndex = 542
        Me.Label53.Tag = "144"
        Me.Label53.Text = "Num. parametro"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.AutoEllipsis = True
        Me.Label52.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(7, 62)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(106, 13)
        Me.Label52.TabIndex = 540
        Me.Label52.Tag = "142"
        Me.Label52.Text = "Ind. secondario"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.AutoEllipsis = True
        Me.Label50.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(7, 18)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(106, 13)
        Me.Label50.TabIndex = 533
        Me.Label50.Tag = "140"
        Me.Label50.Text = "Ind. Modbus"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.AutoEllipsis = True
        Me.Label51.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(7, 40)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(106, 13)
        Me.Label51.TabIndex = 539
        Me.Label51.Tag = "141"
        Me.Label51.Text = "Ind. primario"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NUD_P
        '
        Me.NUD_P.BackColor = System.Drawing.Color.White
        Me.NUD_P.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_P.Location = New System.Drawing.Point(114, 102)
        Me.NUD_P.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_P.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_P.Name = "NUD_P"
        Me.NUD_P.Size = New System.Drawing.Size(81, 21)
        Me.NUD_P.TabIndex = 538
        Me.NUD_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_P.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_B
        '
        Me.NUD_B.BackColor = System.Drawing.Color.White
        Me.NUD_B.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_B.Location = New System.Drawing.Point(114, 80)
        Me.NUD_B.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUD_B.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_B.Name = "NUD_B"
        Me.NUD_B.Size = New System.Drawing.Size(81, 21)
        Me.NUD_B.TabIndex = 537
        Me.NUD_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_B.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NUD_I2
        '
        Me.NUD_I2.BackColor = System.Drawing.Color.White
        Me.NUD_I2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_I2.Location = New System.Drawing.Point(114, 58)
        Me.NUD_I2.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NUD_I2.Name = "NUD_I2"
        Me.NUD_I2.Size = New System.Drawing.Size(81, 21)
        Me.NUD_I2.TabIndex = 536
        Me.NUD_I2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NUD_I1
        '
        Me.NUD_I1.BackColor = System.Drawing.Color.White
        Me.NUD_I1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_I1.Location = New System.Drawing.Point(114, 36)
        Me.NUD_I1.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NUD_I1.Name = "NUD_I1"
        Me.NUD_I1.Size = New System.Drawing.Size(81, 21)
        Me.NUD_I1.TabIndex = 535
        Me.NUD_I1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonMS_Add
        '
        Me.ButtonMS_Add.AutoEllipsis = True
        Me.ButtonMS_Add.BackColor = System.Drawing.Color.White
        Me.ButtonMS_Add.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMS_Add.ForeColor = System.Drawing.Color.Black
        Me.ButtonMS_Add.Image = CType(resources.GetObject("ButtonMS_Add.Image"), System.Drawing.Image)
        Me.ButtonMS_Add.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButtonMS_Add.Location = New System.Drawing.Point(103, 171)
        Me.ButtonMS_Add.Name = "ButtonMS_Add"
        Me.ButtonMS_Add.Size = New System.Drawing.Size(92, 36)
        Me.ButtonMS_Add.TabIndex = 529
        Me.ButtonMS_Add.Tag = "25"
        Me.ButtonMS_Add.Text = "AGGIUNGI"
        Me.ButtonMS_Add.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonMS_Add.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonMS_Add.UseVisualStyleBackColor = False
        '
        'ButtonMS_Rem
        '
        Me.ButtonMS_Rem.AutoEllipsis = True
        Me.ButtonMS_Rem.BackColor = System.Drawing.Color.White
        Me.ButtonMS_Rem.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMS_Rem.ForeColor = System.Drawing.Color.Black
        Me.ButtonMS_Rem.Image = CType(resources.GetObject("ButtonMS_Rem.Image"), System.Drawing.Image)
        Me.ButtonMS_Rem.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButtonMS_Rem.Location = New System.Drawing.Point(9, 171)
        Me.ButtonMS_Rem.Name = "ButtonMS_Rem"
        Me.ButtonMS_Rem.Size = New System.Drawing.Size(92, 36)
        Me.ButtonMS_Rem.TabIndex = 532
        Me.ButtonMS_Rem.Tag = "20"
        Me.ButtonMS_Rem.Text = "ELIMINA SEL."
        Me.ButtonMS_Rem.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonMS_Rem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonMS_Rem.UseVisualStyleBackColor = False
        '
        'ButtonMS_M
        '
        Me.ButtonMS_M.AutoEllipsis = True
        Me.ButtonMS_M.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMS_M.Image = CType(resources.GetObject("ButtonMS_M.Image"), System.Drawing.Image)
        Me.ButtonMS_M.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButtonMS_M.Location = New System.Drawing.Point(3, 232)
        Me.ButtonMS_M.Name = "ButtonMS_M"
        Me.ButtonMS_M.Size = New System.Drawing.Size(71, 36)
        Me.ButtonMS_M.TabIndex = 535
        Me.ButtonMS_M.Tag = "28"
        Me.ButtonMS_M.Text = "MODIFICA"
        Me.ButtonMS_M.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonMS_M.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonMS_M.UseVisualStyleBackColor = True
        '
        'ButtonMS_IS
        '
        Me.ButtonMS_IS.AutoEllipsis = True
        Me.ButtonMS_IS.BackColor = System.Drawing.Color.White
        Me.ButtonMS_IS.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMS_IS.ForeColor = System.Drawing.Color.Black
        Me.ButtonMS_IS.Image = CType(resources.GetObject("ButtonMS_IS.Image"), System.Drawing.Image)
        Me.ButtonMS_IS.Location = New System.Drawing.Point(18, 295)
        Me.ButtonMS_IS.Name = "ButtonMS_IS"
        Me.ButtonMS_IS.Size = New System.Drawing.Size(92, 31)
        Me.ButtonMS_IS.TabIndex = 534
        Me.ButtonMS_IS.Tag = "31"
        Me.ButtonMS_IS.Text = "INVIA SEL."
        Me.ButtonMS_IS.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonMS_IS.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonMS_IS.UseVisualStyleBackColor = False
        '
        'ButtonMS_ES
        '
        Me.ButtonMS_ES.AutoEllipsis = True
        Me.ButtonMS_ES.BackColor = System.Drawing.Color.White
        Me.ButtonMS_ES.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMS_ES.ForeColor = System.Drawing.Color.Black
        Me.ButtonMS_ES.Image = CType(resources.GetObject("ButtonMS_ES.Image"), System.Drawing.Image)
        Me.ButtonMS_ES.Location = New System.Drawing.Point(113, 295)
        Me.ButtonMS_ES.Name = "ButtonMS_ES"
        Me.ButtonMS_ES.Size = New System.Drawing.Size(92, 31)
        Me.ButtonMS_ES.TabIndex = 533
        Me.ButtonMS_ES.Tag = "20"
        Me.ButtonMS_ES.Text = "ELIMINA SEL."
        Me.ButtonMS_ES.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonMS_ES.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonMS_ES.UseVisualStyleBackColor = False
        '
        'ButtonOF
        '
        Me.ButtonOF.AutoEllipsis = True
        Me.ButtonOF.BackColor = System.Drawing.Color.White
        Me.ButtonOF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonOF.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOF.ForeColor = System.Drawing.Color.Black
        Me.ButtonOF.Image = CType(resources.GetObject("ButtonOF.Image"), System.Drawing.Image)
        Me.ButtonOF.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButtonOF.Location = New System.Drawing.Point(3, 383)
        Me.ButtonOF.Name = "ButtonOF"
        Me.ButtonOF.Size = New System.Drawing.Size(71, 38)
        Me.ButtonOF.TabIndex = 667
        Me.ButtonOF.Tag = "152"
        Me.ButtonOF.Text = "Apri File"
        Me.ButtonOF.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonOF.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonOF.UseVisualStyleBackColor = False
        '
        'ButtonMS_A
        '
        Me.ButtonMS_A.AutoEllipsis = True
        Me.ButtonMS_A.Enabled = False
        Me.ButtonMS_A.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMS_A.Image = CType(resources.GetObject("ButtonMS_A.Image"), System.Drawing.Image)
        Me.ButtonMS_A.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButtonMS_A.Location = New System.Drawing.Point(74, 232)
        Me.ButtonMS_A.Name = "ButtonMS_A"
        Me.ButtonMS_A.Size = New System.Drawing.Size(71, 36)
        Me.ButtonMS_A.TabIndex = 536
        Me.ButtonMS_A.Tag = "29"
        Me.ButtonMS_A.Text = "ANNULLA"
        Me.ButtonMS_A.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonMS_A.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonMS_A.UseVisualStyleBackColor = True
        '
        'ButtonMS_L
        '
        Me.ButtonMS_L.AutoEllipsis = True
        Me.ButtonMS_L.BackColor = System.Drawing.Color.White
        Me.ButtonMS_L.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonMS_L.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonMS_L.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMS_L.ForeColor = System.Drawing.Color.Black
        Me.ButtonMS_L.Image = CType(resources.GetObject("ButtonMS_L.Image"), System.Drawing.Image)
        Me.ButtonMS_L.Location = New System.Drawing.Point(113, 328)
        Me.ButtonMS_L.Name = "ButtonMS_L"
        Me.ButtonMS_L.Size = New System.Drawing.Size(92, 31)
        Me.ButtonMS_L.TabIndex = 530
        Me.ButtonMS_L.Tag = "26"
        Me.ButtonMS_L.Text = "LEGGI"
        Me.ButtonMS_L.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonMS_L.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonMS_L.UseVisualStyleBackColor = False
        '
        'ButtonSF
        '
        Me.ButtonSF.AutoEllipsis = True
        Me.ButtonSF.BackColor = System.Drawing.Color.White
        Me.ButtonSF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonSF.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSF.ForeColor = System.Drawing.Color.Black
        Me.ButtonSF.Image = CType(resources.GetObject("ButtonSF.Image"), System.Drawing.Image)
        Me.ButtonSF.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButtonSF.Location = New System.Drawing.Point(74, 383)
        Me.ButtonSF.Name = "ButtonSF"
        Me.ButtonSF.Size = New System.Drawing.Size(71, 38)
        Me.ButtonSF.TabIndex = 668
        Me.ButtonSF.Tag = "153"
        Me.ButtonSF.Text = "Salva File"
        Me.ButtonSF.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonSF.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonSF.UseVisualStyleBackColor = False
        '
        'ButtonMS_IT
        '
        Me.ButtonMS_IT.AutoEllipsis = True
        Me.ButtonMS_IT.BackColor = System.Drawing.Color.White
        Me.ButtonMS_IT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonMS_IT.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMS_IT.ForeColor = System.Drawing.Color.Black
        Me.ButtonMS_IT.Image = CType(resources.GetObject("ButtonMS_IT.Image"), System.Drawing.Image)
        Me.ButtonMS_IT.Location = New System.Drawing.Point(18, 328)
        Me.ButtonMS_IT.Name = "ButtonMS_IT"
        Me.ButtonMS_IT.Size = New System.Drawing.Size(92, 31)
        Me.ButtonMS_IT.TabIndex = 531
        Me.ButtonMS_IT.Tag = "83"
        Me.ButtonMS_IT.Text = "INVIA TUTTO"
        Me.ButtonMS_IT.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonMS_IT.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonMS_IT.UseVisualStyleBackColor = False
        '
        'ButtonMS_S
        '
        Me.ButtonMS_S.AutoEllipsis = True
        Me.ButtonMS_S.Enabled = False
        Me.ButtonMS_S.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMS_S.Image = CType(resources.GetObject("ButtonMS_S.Image"), System.Drawing.Image)
        Me.ButtonMS_S.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButtonMS_S.Location = New System.Drawing.Point(145, 232)
        Me.ButtonMS_S.Name = "ButtonMS_S"
        Me.ButtonMS_S.Size = New System.Drawing.Size(71, 36)
        Me.ButtonMS_S.TabIndex = 537
        Me.ButtonMS_S.Tag = "30"
        Me.ButtonMS_S.Text = "SALVA"
        Me.ButtonMS_S.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ButtonMS_S.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonMS_S.UseVisualStyleBackColor = True
        '
        'DGV_MS
        '
        Me.DGV_MS.AllowUserToAddRows = False
        Me.DGV_MS.AllowUserToDeleteRows = False
        Me.DGV_MS.AllowUserToResizeRows = False
        Me.DGV_MS.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_MS.AutoGenerateColumns = False
        Me.DGV_MS.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV_MS.BackgroundColor = System.Drawing.Color.Lavender
        Me.DGV_MS.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle54.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle54.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle54.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle54.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle54.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle54.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_MS.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle54
        Me.DGV_MS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_MS.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CBColumn, Me.IDMasterDataGridViewTextBoxColumn, Me.IDColumn, Me.IndModbusColumn, Me.IndL1Column, Me.IndL2Column, Me.BloccoColumn, Me.ParametroColumn, Me.TipoSchedaColumn, Me.DescrizioneColumn, Me.UMColumn})
        Me.DGV_MS.DataSource = Me.TabModbusSlaveBindingSource
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle56.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle56.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle56.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle56.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle56.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle56.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_MS.DefaultCellStyle = DataGridViewCellStyle56
        Me.DGV_MS.Location = New System.Drawing.Point(6, 29)
        Me.DGV_MS.MultiSelect = False
        Me.DGV_MS.Name = "DGV_MS"
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle57.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle57.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle57.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle57.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle57.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle57.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_MS.RowHeadersDefaultCellStyle = DataGridViewCellStyle57
        Me.DGV_MS.RowHeadersVisible = False
        Me.DGV_MS.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DGV_MS.RowsDefaultCellStyle = DataGridViewCellStyle58
        Me.DGV_MS.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DGV_MS.Size = New System.Drawing.Size(905, 474)
        Me.DGV_MS.TabIndex = 518
        '
        'CBColumn
        '
        Me.CBColumn.FillWeight = 17.40182!
        Me.CBColumn.HeaderText = ""
        Me.CBColumn.Name = "CBColumn"
        '
        'IDMasterDataGridViewTextBoxColumn
        '
        Me.IDMasterDataGridViewTextBoxColumn.DataPropertyName = "IDMaster"
        Me.IDMasterDataGridViewTextBoxColumn.HeaderText = "IDMaster"
        Me.IDMasterDataGridViewTextBoxColumn.Name = "IDMasterDataGridViewTextBoxColumn"
        Me.IDMasterDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.IDMasterDataGridViewTextBoxColumn.Visible = False
        '
        'IDColumn
        '
        Me.IDColumn.DataPropertyName = "ID"
        Me.IDColumn.HeaderText = "ID"
        Me.IDColumn.MaxInputLength = 5
        Me.IDColumn.Name = "IDColumn"
        Me.IDColumn.Visible = False
        '
        'IndModbusColumn
        '
        Me.IndModbusColumn.DataPropertyName = "IndModbus"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.IndModbusColumn.DefaultCellStyle = DataGridViewCellStyle48
        Me.IndModbusColumn.FillWeight = 36.41806!
        Me.IndModbusColumn.HeaderText = "Ind. Modbus"
        Me.IndModbusColumn.MaxInputLength = 5
        Me.IndModbusColumn.MinimumWidth = 10
        Me.IndModbusColumn.Name = "IndModbusColumn"
        Me.IndModbusColumn.ReadOnly = True
        Me.IndModbusColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'IndL1Column
        '
        Me.IndL1Column.DataPropertyName = "IndL1"
        Me.IndL1Column.FillWeight = 34.80365!
        Me.IndL1Column.HeaderText = "Ind. prim."
        Me.IndL1Column.MaxInputLength = 3
        Me.IndL1Column.Name = "IndL1Column"
        Me.IndL1Column.ReadOnly = True
        Me.IndL1Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'IndL2Column
        '
        Me.IndL2Column.DataPropertyName = "IndL2"
        Me.IndL2Column.FillWeight = 34.80365!
        Me.IndL2Column.HeaderText = "Ind. sec."
        Me.IndL2Column.MaxInputLength = 3
        Me.IndL2Column.Name = "IndL2Column"
        Me.IndL2Column.ReadOnly = True
        Me.IndL2Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'BloccoColumn
        '
        Me.BloccoColumn.DataPropertyName = "Blocco"
        Me.BloccoColumn.FillWeight = 34.80365!
        Me.BloccoColumn.HeaderText = "Blocco"
        Me.BloccoColumn.MaxInputLength = 3
        Me.BloccoColumn.Name = "BloccoColumn"
        Me.BloccoColumn.ReadOnly = True
        Me.BloccoColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ParametroColumn
        '
        Me.ParametroColumn.DataPropertyName = "Parametro"
        Me.ParametroColumn.FillWeight = 34.80365!
        Me.ParametroColumn.HeaderText = "Parametro"
        Me.ParametroColumn.MaxInputLength = 3
        Me.ParametroColumn.Name = "ParametroColumn"
        Me.ParametroColumn.ReadOnly = True
        Me.ParametroColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TipoSchedaColumn
        '
        Me.TipoSchedaColumn.FillWeight = 34.80365!
        Me.TipoSchedaColumn.HeaderText = "Tipo scheda"
        Me.TipoSchedaColumn.Name = "TipoSchedaColumn"
        Me.TipoSchedaColumn.ReadOnly = True
        Me.TipoSchedaColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DescrizioneColumn
        '
        Me.DescrizioneColumn.FillWeight = 63.95939!
        Me.DescrizioneColumn.HeaderText = "Descrizione"
        Me.DescrizioneColumn.Name = "DescrizioneColumn"
        Me.DescrizioneColumn.ReadOnly = True
        Me.DescrizioneColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DescrizioneColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'UMColumn
        '
        Me.UMColumn.FillWeight = 23.20243!
        Me.UMColumn.HeaderText = "Molt-UM "
        Me.UMColumn.Name = "UMColumn"
        Me.UMColumn.ReadOnly = True
        Me.UMColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TabModbusSlaveBindingSource
        '
        Me.TabModbusSlaveBindingSource.DataMember = "TabModbusSlave"
        Me.TabModbusSlaveBindingSource.DataSource = Me.DatabaseDataSet
        '
        'GB_IS
        '
        Me.GB_IS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GB_IS.Controls.Add(Me.TB_IS)
        Me.GB_IS.Controls.Add(Me.Button4)
        Me.GB_IS.Controls.Add(Me.Button6)
        Me.GB_IS.Controls.Add(Me.Label47)
        Me.GB_IS.Controls.Add(Me.Button7)
        Me.GB_IS.Controls.Add(Me.Button2)
        Me.GB_IS.Controls.Add(Me.Button5)
        Me.GB_IS.Location = New System.Drawing.Point(920, -1)
        Me.GB_IS.Name = "GB_IS"
        Me.GB_IS.Size = New System.Drawing.Size(217, 65)
        Me.GB_IS.TabIndex = 675
        Me.GB_IS.TabStop = False
        '
        'TB_IS
        '
        Me.TB_IS.BackColor = System.Drawing.Color.White
        Me.TB_IS.Location = New System.Drawing.Point(100, 29)
        Me.TB_IS.MaxLength = 3
        Me.TB_IS.Name = "TB_IS"
        Me.TB_IS.ReadOnly = True
        Me.TB_IS.Size = New System.Drawing.Size(48, 21)
        Me.TB_IS.TabIndex = 675
        Me.TB_IS.Text = "0"
        Me.TB_IS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.AutoEllipsis = True
        Me.Label47.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(85, 13)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(78, 13)
        Me.Label47.TabIndex = 516
        Me.Label47.Tag = "139"
        Me.Label47.Text = "Ind. slave"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TP7
        '
        Me.TP7.BackColor = System.Drawing.Color.Lavender
        Me.TP7.Controls.Add(Me.myPB)
        Me.TP7.Controls.Add(Me.GroupBoxFW)
        Me.TP7.Location = New System.Drawing.Point(4, 22)
        Me.TP7.Name = "TP7"
        Me.TP7.Padding = New System.Windows.Forms.Padding(3)
        Me.TP7.Size = New System.Drawing.Size(1146, 508)
        Me.TP7.TabIndex = 6
        Me.TP7.Tag = "8"
        Me.TP7.Text = "FIRMWARE"
        '
        'myPB
        '
        Me.myPB.BackColor = System.Drawing.Color.White
        Me.myPB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.myPB.Color = System.Drawing.Color.LimeGreen
        Me.myPB.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.myPB.ForeColor = System.Drawing.Color.Red
        Me.myPB.Location = New System.Drawing.Point(0, 456)
        Me.myPB.Maximum = 100
        Me.myPB.Message = ""
        Me.myPB.Name = "myPB"
        Me.myPB.Size = New System.Drawing.Size(1144, 50)
        Me.myPB.TabIndex = 15
        Me.myPB.Value = 0
        Me.myPB.Visible = False
    End Sub

End Class
