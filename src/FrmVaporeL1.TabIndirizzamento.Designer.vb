Partial Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmVaporeL1))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Label_INDIRIZZAMENTO.Text = "MODIFICA INDIRIZZAMENTO"
        Me.GroupBox10.Controls.Add(Me.DUD_MODBUS)
        Me.GroupBox10.Controls.Add(Me.CB_MODBUS)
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
        Me.GroupBox10.Size = New System.Drawing.Size(428, 152)
        Me.GroupBox10.TabIndex = 25
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "INDIRIZZAMENTO"
        Me.GroupBox10.Visible = False
        '
        'DUD_MODBUS
        '
        Me.DUD_MODBUS.BackColor = System.Drawing.Color.White
        Me.DUD_MODBUS.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_MODBUS.Items.Add("Vapore")
        Me.DUD_MODBUS.Items.Add("Integer")
        Me.DUD_MODBUS.Items.Add("Real")
        Me.DUD_MODBUS.Location = New System.Drawing.Point(126, 79)
        Me.DUD_MODBUS.Name = "DUD_MODBUS"
        Me.DUD_MODBUS.ReadOnly = True
        Me.DUD_MODBUS.Size = New System.Drawing.Size(93, 21)
        Me.DUD_MODBUS.TabIndex = 38
        Me.DUD_MODBUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DUD_MODBUS.Visible = False
        '
        'CB_MODBUS
        '
        Me.CB_MODBUS.AutoSize = True
        Me.CB_MODBUS.Location = New System.Drawing.Point(13, 80)
        Me.CB_MODBUS.Name = "CB_MODBUS"
        Me.CB_MODBUS.Size = New System.Drawing.Size(77, 17)
        Me.CB_MODBUS.TabIndex = 37
        Me.CB_MODBUS.Tag = "20"
        Me.CB_MODBUS.Text = "MODBUS"
        Me.CB_MODBUS.UseVisualStyleBackColor = True
        '
        'Label205
        '
        Me.Label205.AutoEllipsis = True
        Me.Label205.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.Location = New System.Drawing.Point(54, 20)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(70, 13)
        Me.Label205.TabIndex = 20
        Me.Label205.Tag = "16"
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
        Me.Label206.Tag = "15"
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
        Me.B_Invia.Tag = "19"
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
        Me.B_Leggi.Tag = "18"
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
        Me.B_Aggiungi.Tag = "17"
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
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Ind.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_Ind.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Ind.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IndSlave2, Me.Matricola, Me.TipoSlaveDB, Me.Locazione, Me.SMS, Me.TipoSlave, Me.FW, Me.Stato, Me.PressioneSet, Me.PressioneAttuale, Me.StatoBruciatore, Me.PotenzaBruciatore, Me.Allarmi, Me.C_Delete})
        Me.DGV_Ind.DataSource = Me.TabSlaveBindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Ind.DefaultCellStyle = DataGridViewCellStyle4
        Me.DGV_Ind.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.DGV_Ind.Location = New System.Drawing.Point(16, 17)
        Me.DGV_Ind.MultiSelect = False
        Me.DGV_Ind.Name = "DGV_Ind"
        Me.DGV_Ind.ReadOnly = True
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Ind.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DGV_Ind.RowHeadersVisible = False
        Me.DGV_Ind.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DGV_Ind.Size = New System.Drawing.Size(1118, 400)
        Me.DGV_Ind.TabIndex = 23
        '
        'IndSlave2
        '
        Me.IndSlave2.DataPropertyName = "IndSlave2"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IndSlave2.DefaultCellStyle = DataGridViewCellStyle9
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
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Matricola.DefaultCellStyle = DataGridViewCellStyle13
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
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Locazione.DefaultCellStyle = DataGridViewCellStyle14
        Me.Locazione.HeaderText = "LOCAZIONE"
        Me.Locazione.MaxInputLength = 15
        Me.Locazione.Name = "Locazione"
        Me.Locazione.ReadOnly = True
        Me.Locazione.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'SMS
        '
        Me.SMS.DataPropertyName = "SMS"
        Me.SMS.HeaderText = "SMS"
        Me.SMS.Name = "SMS"
        Me.SMS.ReadOnly = True
        Me.SMS.Visible = False
        '
        'TipoSlave
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TipoSlave.DefaultCellStyle = DataGridViewCellStyle15
        Me.TipoSlave.FillWeight = 110.0!
        Me.TipoSlave.HeaderText = "TIPO SLAVE"
        Me.TipoSlave.Name = "TipoSlave"
        Me.TipoSlave.ReadOnly = True
        Me.TipoSlave.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'FW
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.FW.DefaultCellStyle = DataGridViewCellStyle16
        Me.FW.FillWeight = 90.0!
        Me.FW.HeaderText = "FIRMWARE"
        Me.FW.Name = "FW"
        Me.FW.ReadOnly = True
        Me.FW.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Stato
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Stato.DefaultCellStyle = DataGridViewCellStyle17
        Me.Stato.HeaderText = "STATO"
        Me.Stato.Name = "Stato"
        Me.Stato.ReadOnly = True
        Me.Stato.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PressioneSet
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PressioneSet.DefaultCellStyle = DataGridViewCellStyle18
        Me.PressioneSet.HeaderText = "PRESSIONE SET (bar)"
        Me.PressioneSet.Name = "PressioneSet"
        Me.PressioneSet.ReadOnly = True
        Me.PressioneSet.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PressioneAttuale
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PressioneAttuale.DefaultCellStyle = DataGridViewCellStyle2
        Me.PressioneAttuale.HeaderText = "PRESSIONE ATTUALE (bar)"
        Me.PressioneAttuale.Name = "PressioneAttuale"
        Me.PressioneAttuale.ReadOnly = True
        Me.PressioneAttuale.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'StatoBruciatore
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.StatoBruciatore.DefaultCellStyle = DataGridViewCellStyle3
        Me.StatoBruciatore.HeaderText = "STATO BRUCIATORE"
        Me.StatoBruciatore.Name = "StatoBruciatore"
        Me.StatoBruciatore.ReadOnly = True
        Me.StatoBruciatore.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PotenzaBruciatore
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PotenzaBruciatore.DefaultCellStyle = DataGridViewCellStyle6
        Me.PotenzaBruciatore.HeaderText = "POTENZA BRUCIATORE (%)"
        Me.PotenzaBruciatore.Name = "PotenzaBruciatore"
        Me.PotenzaBruciatore.ReadOnly = True
        Me.PotenzaBruciatore.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Allarmi
        '
        Me.Allarmi.FillWeight = 80.0!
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
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C_Delete.DefaultCellStyle = DataGridViewCellStyle10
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
        'TP_Configurazione
        '
        Me.TP_Configurazione.BackColor = System.Drawing.Color.Lavender
        Me.TP_Configurazione.Controls.Add(Me.TabControl3)
        Me.TP_Configurazione.Location = New System.Drawing.Point(4, 22)
        Me.TP_Configurazione.Name = "TP_Configurazione"
        Me.TP_Configurazione.Size = New System.Drawing.Size(1166, 619)
        Me.TP_Configurazione.TabIndex = 23
        Me.TP_Configurazione.Tag = "25"
        Me.TP_Configurazione.Text = "CONFIGURAZIONE"
        Me.TP_Configurazione.UseVisualStyleBackColor = True
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TP_Conf_Gen)
        Me.TabControl3.Controls.Add(Me.TP_Conf_In)
        Me.TabControl3.Controls.Add(Me.TP_Conf_Out)
        Me.TabControl3.Controls.Add(Me.TP_Conf_Offset)
        Me.TabControl3.Controls.Add(Me.TP_Conf_Cascata)
        Me.TabControl3.Controls.Add(Me.TP_Conf_Modbus)
        Me.TabControl3.Controls.Add(Me.TP_Conf_RetroazioneO2)
        Me.TabControl3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl3.ItemSize = New System.Drawing.Size(72, 18)
        Me.TabControl3.Location = New System.Drawing.Point(4, 4)
        Me.TabControl3.Multiline = True
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(1156, 574)
        Me.TabControl3.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl3.TabIndex = 659
        '
        'TP_Conf_Gen
        '
        Me.TP_Conf_Gen.AccessibleDescription = ""
        Me.TP_Conf_Gen.BackColor = System.Drawing.Color.Lavender
        Me.TP_Conf_Gen.Controls.Add(Me.Label1066)
        Me.TP_Conf_Gen.Controls.Add(Me.NumericUpDownT469)
        Me.TP_Conf_Gen.Controls.Add(Me.Panel1)
        Me.TP_Conf_Gen.Controls.Add(Me.ButtonIdpct)
        Me.TP_Conf_Gen.Controls.Add(Me.Label1011)
        Me.TP_Conf_Gen.Controls.Add(Me.NumericUpDownT428)
        Me.TP_Conf_Gen.Controls.Add(Me.LabelT541)
        Me.TP_Conf_Gen.Controls.Add(Me.Label1010)
        Me.TP_Conf_Gen.Controls.Add(Me.LabelT540)
        Me.TP_Conf_Gen.Controls.Add(Me.Label1009)
        Me.TP_Conf_Gen.Controls.Add(Me.Label992)
        Me.TP_Conf_Gen.Controls.Add(Me.NumericUpDownT421)
        Me.TP_Conf_Gen.Controls.Add(Me.Label991)
        Me.TP_Conf_Gen.Controls.Add(Me.LabelT530)
        Me.TP_Conf_Gen.Controls.Add(Me.Label990)
        Me.TP_Conf_Gen.Controls.Add(Me.NumericUpDownT420)
        Me.TP_Conf_Gen.Controls.Add(Me.LabelT529)
        Me.TP_Conf_Gen.Controls.Add(Me.LabelT528)
        Me.TP_Conf_Gen.Controls.Add(Me.LabelT527)
        Me.TP_Conf_Gen.Controls.Add(Me.Label967)
        Me.TP_Conf_Gen.Controls.Add(Me.NumericUpDownT346)
        Me.TP_Conf_Gen.Controls.Add(Me.ButtonIdt)
        Me.TP_Conf_Gen.Controls.Add(Me.NumericUpDownT319)
        Me.TP_Conf_Gen.Controls.Add(Me.Label939)
        Me.TP_Conf_Gen.Controls.Add(Me.NumericUpDownT307)
        Me.TP_Conf_Gen.Controls.Add(Me.Label938)
        Me.TP_Conf_Gen.Controls.Add(Me.NumericUpDownT306)
        Me.TP_Conf_Gen.Controls.Add(Me.Label901)
        Me.TP_Conf_Gen.Controls.Add(Me.Label891)
        Me.TP_Conf_Gen.Controls.Add(Me.NumericUpDownT266)
        Me.TP_Conf_Gen.Controls.Add(Me.Label_Commissioning)
        Me.TP_Conf_Gen.Controls.Add(Me.Label_BoilerSN)
        Me.TP_Conf_Gen.Controls.Add(Me.Label_CD)
        Me.TP_Conf_Gen.Controls.Add(Me.Label_BSN)
        Me.TP_Conf_Gen.Controls.Add(Me.Label756)
        Me.TP_Conf_Gen.Controls.Add(Me.L_ME3)
        Me.TP_Conf_Gen.Controls.Add(Me.L_FWE3)
        Me.TP_Conf_Gen.Controls.Add(Me.Label728)
        Me.TP_Conf_Gen.Controls.Add(Me.NumericUpDownT134)
        Me.TP_Conf_Gen.Controls.Add(Me.Label727)
        Me.TP_Conf_Gen.Controls.Add(Me.NumericUpDownT133)
        Me.TP_Conf_Gen.Controls.Add(Me.Label726)
        Me.TP_Conf_Gen.Controls.Add(Me.NumericUpDownT132)
        Me.TP_Conf_Gen.Controls.Add(Me.Label725)
        Me.TP_Conf_Gen.Controls.Add(Me.NumericUpDownT124)
        Me.TP_Conf_Gen.Controls.Add(Me.Label655)
        Me.TP_Conf_Gen.Controls.Add(Me.NumericUpDownT23)
        Me.TP_Conf_Gen.Controls.Add(Me.Label504)
        Me.TP_Conf_Gen.Controls.Add(Me.Label503)
        Me.TP_Conf_Gen.Controls.Add(Me.Label502)
        Me.TP_Conf_Gen.Controls.Add(Me.Label500)
        Me.TP_Conf_Gen.Controls.Add(Me.L_ME2)
        Me.TP_Conf_Gen.Controls.Add(Me.L_ME1)
        Me.TP_Conf_Gen.Controls.Add(Me.L_FWE2)
        Me.TP_Conf_Gen.Controls.Add(Me.L_FWE1)
        Me.TP_Conf_Gen.Controls.Add(Me.Label50)
        Me.TP_Conf_Gen.Controls.Add(Me.Label649)
        Me.TP_Conf_Gen.Controls.Add(Me.TB_LOC)
        Me.TP_Conf_Gen.Controls.Add(Me.NumericUpDownT20)
        Me.TP_Conf_Gen.Controls.Add(Me.Label646)
        Me.TP_Conf_Gen.Controls.Add(Me.Label44)
        Me.TP_Conf_Gen.Controls.Add(Me.L_IB2)
        Me.TP_Conf_Gen.Controls.Add(Me.NumericUpDownT19)
        Me.TP_Conf_Gen.Controls.Add(Me.Label188)
        Me.TP_Conf_Gen.Controls.Add(Me.NumericUpDownT18)
        Me.TP_Conf_Gen.Controls.Add(Me.L_MB)
        Me.TP_Conf_Gen.Controls.Add(Me.Label77)
        Me.TP_Conf_Gen.Controls.Add(Me.Label245)
        Me.TP_Conf_Gen.Controls.Add(Me.Label212)
        Me.TP_Conf_Gen.Controls.Add(Me.L_FWB)
        Me.TP_Conf_Gen.Controls.Add(Me.L_IB1)
        Me.TP_Conf_Gen.Controls.Add(Me.NumericUpDownT235)
        Me.TP_Conf_Gen.Controls.Add(Me.NumericUpDownT236)
        Me.TP_Conf_Gen.Controls.Add(Me.NumericUpDownT237)
        Me.TP_Conf_Gen.Controls.Add(Me.NumericUpDownT238)
        Me.TP_Conf_Gen.Controls.Add(Me.NumericUpDownT239)
        Me.TP_Conf_Gen.Controls.Add(Me.NumericUpDownT240)
        Me.TP_Conf_Gen.Controls.Add(Me.Label27)
        Me.TP_Conf_Gen.Controls.Add(Me.Label3)
        Me.TP_Conf_Gen.Controls.Add(Me.Label513)
        Me.TP_Conf_Gen.Controls.Add(Me.Label378)
        Me.TP_Conf_Gen.Controls.Add(Me.Label512)
        Me.TP_Conf_Gen.Controls.Add(Me.Label515)
        Me.TP_Conf_Gen.Controls.Add(Me.Label380)
        Me.TP_Conf_Gen.Controls.Add(Me.Label514)
        Me.TP_Conf_Gen.Controls.Add(Me.Label516)
        Me.TP_Conf_Gen.Controls.Add(Me.Label369)
        Me.TP_Conf_Gen.Controls.Add(Me.NumericUpDownT241)
        Me.TP_Conf_Gen.Controls.Add(Me.Label361)
        Me.TP_Conf_Gen.Controls.Add(Me.NumericUpDownT215)
        Me.TP_Conf_Gen.Controls.Add(Me.NumericUpDownT211)
        Me.TP_Conf_Gen.Controls.Add(Me.NumericUpDownT204)
        Me.TP_Conf_Gen.Controls.Add(Me.NumericUpDownT189)
        Me.TP_Conf_Gen.Location = New System.Drawing.Point(4, 22)
        Me.TP_Conf_Gen.Name = "TP_Conf_Gen"
        Me.TP_Conf_Gen.Padding = New System.Windows.Forms.Padding(3)
        Me.TP_Conf_Gen.Size = New System.Drawing.Size(1148, 548)
        Me.TP_Conf_Gen.TabIndex = 10
        Me.TP_Conf_Gen.Tag = "26"
        Me.TP_Conf_Gen.Text = "GENERALE"
        '
        'Label1066
        '
        Me.Label1066.AutoEllipsis = True
        Me.Label1066.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1066.ForeColor = System.Drawing.Color.Black
        Me.Label1066.Location = New System.Drawing.Point(10, 195)
        Me.Label1066.Name = "Label1066"
        Me.Label1066.Size = New System.Drawing.Size(287, 15)
        Me.Label1066.TabIndex = 961
        Me.Label1066.Tag = "796"
        Me.Label1066.Text = "Abilitazione espansione 1"
        Me.Label1066.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTipPar.SetToolTip(Me.Label1066, "15.59")
        '
        'NumericUpDownT469
        '
        Me.NumericUpDownT469.AccessibleDescription = ""
        Me.NumericUpDownT469.AccessibleName = ""
        Me.NumericUpDownT469.BackColor = System.Drawing.Color.White
        Me.NumericUpDownT469.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT469.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT469.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT469.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT469.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT469.Livello = 1
        Me.NumericUpDownT469.Location = New System.Drawing.Point(300, 192)
        Me.NumericUpDownT469.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT469.myB = 0
        Me.NumericUpDownT469.myDimValue = 1
        Me.NumericUpDownT469.myEnabled = True
        Me.NumericUpDownT469.myOffset = 0
        Me.NumericUpDownT469.myP = 0
        Me.NumericUpDownT469.Name = "NumericUpDownT469"
        Me.NumericUpDownT469.Size = New System.Drawing.Size(99, 21)
        Me.NumericUpDownT469.TabIndex = 962
        Me.NumericUpDownT469.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT469, "15.59")
        '
        'Panel1
        '
        Me.Panel1.AccessibleName = "NON USATI"
        Me.Panel1.Controls.Add(Me.Label362)
        Me.Panel1.Controls.Add(Me.NumericUpDownT205)
        Me.Panel1.Controls.Add(Me.NumericUpDownT206)
        Me.Panel1.Controls.Add(Me.NumericUpDownT207)
        Me.Panel1.Controls.Add(Me.NumericUpDownT208)
        Me.Panel1.Controls.Add(Me.NumericUpDownT209)
        Me.Panel1.Controls.Add(Me.NumericUpDownT210)
        Me.Panel1.Controls.Add(Me.NumericUpDownT212)
        Me.Panel1.Controls.Add(Me.NumericUpDownT213)
        Me.Panel1.Controls.Add(Me.NumericUpDownT214)
        Me.Panel1.Controls.Add(Me.NumericUpDownT216)
        Me.Panel1.Controls.Add(Me.NumericUpDownT217)
        Me.Panel1.Controls.Add(Me.NumericUpDownT218)
        Me.Panel1.Controls.Add(Me.NumericUpDownT219)
        Me.Panel1.Controls.Add(Me.NumericUpDownT220)
        Me.Panel1.Controls.Add(Me.NumericUpDownT232)
        Me.Panel1.Controls.Add(Me.Label363)
        Me.Panel1.Controls.Add(Me.Label364)
        Me.Panel1.Controls.Add(Me.Label365)
        Me.Panel1.Controls.Add(Me.Label366)
        Me.Panel1.Controls.Add(Me.Label367)
        Me.Panel1.Controls.Add(Me.Label368)
        Me.Panel1.Controls.Add(Me.Label370)
        Me.Panel1.Controls.Add(Me.Label379)
        Me.Panel1.Controls.Add(Me.Label377)
        Me.Panel1.Controls.Add(Me.Label376)
        Me.Panel1.Controls.Add(Me.Label375)
        Me.Panel1.Controls.Add(Me.Label374)
        Me.Panel1.Controls.Add(Me.Label373)
        Me.Panel1.Controls.Add(Me.Label372)
        Me.Panel1.Controls.Add(Me.NumericUpDownT230)
        Me.Panel1.Controls.Add(Me.NumericUpDownT229)
        Me.Panel1.Controls.Add(Me.Label724)
        Me.Panel1.Controls.Add(Me.NumericUpDownT228)
        Me.Panel1.Controls.Add(Me.NumericUpDownT121)
        Me.Panel1.Controls.Add(Me.NumericUpDownT227)
        Me.Panel1.Controls.Add(Me.Label723)
        Me.Panel1.Controls.Add(Me.Label371)
        Me.Panel1.Controls.Add(Me.NumericUpDownT120)
        Me.Panel1.Controls.Add(Me.Label381)
        Me.Panel1.Controls.Add(Me.Label656)
        Me.Panel1.Controls.Add(Me.Label382)
        Me.Panel1.Controls.Add(Me.NumericUpDownT24)
        Me.Panel1.Controls.Add(Me.Label383)
        Me.Panel1.Controls.Add(Me.Label547)
        Me.Panel1.Controls.Add(Me.NumericUpDownT46)
        Me.Panel1.Controls.Add(Me.Label652)
        Me.Panel1.Controls.Add(Me.NumericUpDownT12)
        Me.Panel1.Controls.Add(Me.NumericUpDownT21)
        Me.Panel1.Controls.Add(Me.Label636)
        Me.Panel1.Controls.Add(Me.Label653)
        Me.Panel1.Controls.Add(Me.Label635)
        Me.Panel1.Controls.Add(Me.NumericUpDownT22)
        Me.Panel1.Controls.Add(Me.NumericUpDownT11)
        Me.Panel1.Location = New System.Drawing.Point(982, 70)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(127, 21)
        Me.Panel1.TabIndex = 941
        Me.Panel1.Visible = False
        '
        'Label362
        '
        Me.Label362.AutoEllipsis = True
        Me.Label362.BackColor = System.Drawing.Color.Lavender
        Me.Label362.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label362.ForeColor = System.Drawing.Color.Black
        Me.Label362.Location = New System.Drawing.Point(14, 23)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(300, 15)
        Me.Label362.TabIndex = 616
        Me.Label362.Tag = "44"
        Me.Label362.Text = "Abilitazione sensore fumi"
        Me.ToolTipPar.SetToolTip(Me.Label362, "15.02")
        Me.Label362.Visible = False
        '
        'NumericUpDownT205
        '
        Me.NumericUpDownT205.AccessibleDescription = ""
        Me.NumericUpDownT205.AccessibleName = ""
        Me.NumericUpDownT205.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDownT205.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT205.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT205.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT205.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT205.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT205.Livello = 2
        Me.NumericUpDownT205.Location = New System.Drawing.Point(343, 21)
        Me.NumericUpDownT205.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT205.myB = 0
        Me.NumericUpDownT205.myDimValue = 1
        Me.NumericUpDownT205.myEnabled = True
        Me.NumericUpDownT205.myOffset = 0
        Me.NumericUpDownT205.myP = 0
        Me.NumericUpDownT205.Name = "NumericUpDownT205"
        Me.NumericUpDownT205.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDownT205.TabIndex = 636
        Me.NumericUpDownT205.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT205, "15.02")
        Me.NumericUpDownT205.Visible = False
        '
        'NumericUpDownT206
        '
        Me.NumericUpDownT206.AccessibleDescription = ""
        Me.NumericUpDownT206.AccessibleName = ""
        Me.NumericUpDownT206.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDownT206.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT206.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT206.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT206.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT206.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT206.Livello = 2
        Me.NumericUpDownT206.Location = New System.Drawing.Point(343, 42)
        Me.NumericUpDownT206.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT206.myB = 0
        Me.NumericUpDownT206.myDimValue = 1
        Me.NumericUpDownT206.myEnabled = True
        Me.NumericUpDownT206.myOffset = 0
        Me.NumericUpDownT206.myP = 0
        Me.NumericUpDownT206.Name = "NumericUpDownT206"
        Me.NumericUpDownT206.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDownT206.TabIndex = 637
        Me.NumericUpDownT206.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT206, "15.03")
        Me.NumericUpDownT206.Visible = False
        '
        'NumericUpDownT207
        '
        Me.NumericUpDownT207.AccessibleDescription = ""
        Me.NumericUpDownT207.AccessibleName = ""
        Me.NumericUpDownT207.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDownT207.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT207.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT207.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT207.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT207.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT207.Livello = 1
        Me.NumericUpDownT207.Location = New System.Drawing.Point(343, 63)
        Me.NumericUpDownT207.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT207.myB = 0
        Me.NumericUpDownT207.myDimValue = 1
        Me.NumericUpDownT207.myEnabled = True
        Me.NumericUpDownT207.myOffset = 0
        Me.NumericUpDownT207.myP = 0
        Me.NumericUpDownT207.Name = "NumericUpDownT207"
        Me.NumericUpDownT207.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDownT207.TabIndex = 638
        Me.NumericUpDownT207.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT207, "15.04")
        Me.NumericUpDownT207.Visible = False
        '
        'NumericUpDownT208
        '
        Me.NumericUpDownT208.AccessibleDescription = ""
        Me.NumericUpDownT208.AccessibleName = ""
        Me.NumericUpDownT208.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDownT208.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT208.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT208.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT208.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT208.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT208.Livello = 1
        Me.NumericUpDownT208.Location = New System.Drawing.Point(343, 84)
        Me.NumericUpDownT208.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT208.myB = 0
        Me.NumericUpDownT208.myDimValue = 1
        Me.NumericUpDownT208.myEnabled = True
        Me.NumericUpDownT208.myOffset = 0
        Me.NumericUpDownT208.myP = 0
        Me.NumericUpDownT208.Name = "NumericUpDownT208"
        Me.NumericUpDownT208.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDownT208.TabIndex = 639
        Me.NumericUpDownT208.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT208, "15.05")
        Me.NumericUpDownT208.Visible = False
        '
        'NumericUpDownT209
        '
        Me.NumericUpDownT209.AccessibleDescription = ""
        Me.NumericUpDownT209.AccessibleName = ""
        Me.NumericUpDownT209.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDownT209.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT209.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT209.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT209.ItemsCP = New String() {"0=OFF", "1=TDS1", "2=TDS2"}
        Me.NumericUpDownT209.Livello = 1
        Me.NumericUpDownT209.Location = New System.Drawing.Point(343, 105)
        Me.NumericUpDownT209.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownT209.myB = 0
        Me.NumericUpDownT209.myDimValue = 1
        Me.NumericUpDownT209.myEnabled = True
        Me.NumericUpDownT209.myOffset = 0
        Me.NumericUpDownT209.myP = 0
        Me.NumericUpDownT209.Name = "NumericUpDownT209"
        Me.NumericUpDownT209.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDownT209.TabIndex = 640
        Me.NumericUpDownT209.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT209, "15.06")
        Me.NumericUpDownT209.Visible = False
        '
        'NumericUpDownT210
        '
        Me.NumericUpDownT210.AccessibleDescription = ""
        Me.NumericUpDownT210.AccessibleName = ""
        Me.NumericUpDownT210.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDownT210.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT210.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT210.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT210.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT210.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT210.Livello = 1
        Me.NumericUpDownT210.Location = New System.Drawing.Point(343, 126)
        Me.NumericUpDownT210.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT210.myB = 0
        Me.NumericUpDownT210.myDimValue = 1
        Me.NumericUpDownT210.myEnabled = True
        Me.NumericUpDownT210.myOffset = 0
        Me.NumericUpDownT210.myP = 0
        Me.NumericUpDownT210.Name = "NumericUpDownT210"
        Me.NumericUpDownT210.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDownT210.TabIndex = 641
        Me.NumericUpDownT210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT210, "15.07")
        Me.NumericUpDownT210.Visible = False
        '
        'NumericUpDownT212
        '
        Me.NumericUpDownT212.AccessibleDescription = ""
        Me.NumericUpDownT212.AccessibleName = ""
        Me.NumericUpDownT212.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDownT212.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT212.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT212.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT212.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT212.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT212.Livello = 1
        Me.NumericUpDownT212.Location = New System.Drawing.Point(343, 168)
        Me.NumericUpDownT212.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT212.myB = 0
        Me.NumericUpDownT212.myDimValue = 1
        Me.NumericUpDownT212.myEnabled = True
        Me.NumericUpDownT212.myOffset = 0
        Me.NumericUpDownT212.myP = 0
        Me.NumericUpDownT212.Name = "NumericUpDownT212"
        Me.NumericUpDownT212.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDownT212.TabIndex = 643
        Me.NumericUpDownT212.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT212, "15.10")
        Me.NumericUpDownT212.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownT212.Visible = False
        '
        'NumericUpDownT213
        '
        Me.NumericUpDownT213.AccessibleDescription = ""
        Me.NumericUpDownT213.AccessibleName = ""
        Me.NumericUpDownT213.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDownT213.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT213.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT213.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT213.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT213.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT213.Livello = 1
        Me.NumericUpDownT213.Location = New System.Drawing.Point(343, 147)
        Me.NumericUpDownT213.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT213.myB = 0
        Me.NumericUpDownT213.myDimValue = 1
        Me.NumericUpDownT213.myEnabled = True
        Me.NumericUpDownT213.myOffset = 0
        Me.NumericUpDownT213.myP = 0
        Me.NumericUpDownT213.Name = "NumericUpDownT213"
        Me.NumericUpDownT213.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDownT213.TabIndex = 644
        Me.NumericUpDownT213.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT213, "15.08")
        Me.NumericUpDownT213.Visible = False
        '
        'NumericUpDownT214
        '
        Me.NumericUpDownT214.AccessibleDescription = ""
        Me.NumericUpDownT214.AccessibleName = ""
        Me.NumericUpDownT214.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDownT214.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT214.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT214.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT214.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT214.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT214.Livello = 2
        Me.NumericUpDownT214.Location = New System.Drawing.Point(343, 189)
        Me.NumericUpDownT214.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT214.myB = 0
        Me.NumericUpDownT214.myDimValue = 1
        Me.NumericUpDownT214.myEnabled = True
        Me.NumericUpDownT214.myOffset = 0
        Me.NumericUpDownT214.myP = 0
        Me.NumericUpDownT214.Name = "NumericUpDownT214"
        Me.NumericUpDownT214.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDownT214.TabIndex = 645
        Me.NumericUpDownT214.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT214, "15.12")
        Me.NumericUpDownT214.Visible = False
        '
        'NumericUpDownT216
        '
        Me.NumericUpDownT216.AccessibleDescription = ""
        Me.NumericUpDownT216.AccessibleName = ""
        Me.NumericUpDownT216.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDownT216.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT216.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT216.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT216.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT216.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT216.Livello = 2
        Me.NumericUpDownT216.Location = New System.Drawing.Point(343, 231)
        Me.NumericUpDownT216.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT216.myB = 0
        Me.NumericUpDownT216.myDimValue = 1
        Me.NumericUpDownT216.myEnabled = True
        Me.NumericUpDownT216.myOffset = 0
        Me.NumericUpDownT216.myP = 0
        Me.NumericUpDownT216.Name = "NumericUpDownT216"
        Me.NumericUpDownT216.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDownT216.TabIndex = 647
        Me.NumericUpDownT216.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT216, "15.14")
        Me.NumericUpDownT216.Visible = False
        '
        'NumericUpDownT217
        '
        Me.NumericUpDownT217.AccessibleDescription = ""
        Me.NumericUpDownT217.AccessibleName = ""
        Me.NumericUpDownT217.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDownT217.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT217.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT217.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT217.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT217.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT217.Livello = 2
        Me.NumericUpDownT217.Location = New System.Drawing.Point(343, 252)
        Me.NumericUpDownT217.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT217.myB = 0
        Me.NumericUpDownT217.myDimValue = 1
        Me.NumericUpDownT217.myEnabled = True
        Me.NumericUpDownT217.myOffset = 0
        Me.NumericUpDownT217.myP = 0
        Me.NumericUpDownT217.Name = "NumericUpDownT217"
        Me.NumericUpDownT217.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDownT217.TabIndex = 648
        Me.NumericUpDownT217.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT217, "15.15")
        Me.NumericUpDownT217.Visible = False
        '
        'NumericUpDownT218
        '
        Me.NumericUpDownT218.AccessibleDescription = ""
        Me.NumericUpDownT218.AccessibleName = ""
        Me.NumericUpDownT218.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDownT218.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT218.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT218.ForeColor_OOR = System.Drawing.Color.Red
        Me.NumericUpDownT218.Increment = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT218.ItemsCP = New String() {"0=OFF", "255=ON"}
        Me.NumericUpDownT218.Livello = 2
        Me.NumericUpDownT218.Location = New System.Drawing.Point(343, 273)
        Me.NumericUpDownT218.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownT218.myB = 0
        Me.NumericUpDownT218.myDimValue = 1
        Me.NumericUpDownT218.myEnabled = True
        Me.NumericUpDownT218.myOffset = 0
        Me.NumericUpDownT218.myP = 0
        Me.NumericUpDownT218.Name = "NumericUpDownT218"
        Me.NumericUpDownT218.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDownT218.TabIndex = 649
        Me.NumericUpDownT218.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTipPar.SetToolTip(Me.NumericUpDownT218, "15.16")
        Me.NumericUpDownT218.Visible = False
        '
        'NumericUpDownT219
        '
        Me.NumericUpDownT219.AccessibleDescription = ""
        Me.NumericUpDownT219.AccessibleName = ""
        Me.NumericUpDownT219.BackColor = System.Drawing.Color.Yellow
        Me.NumericUpDownT219.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownT219.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownT219.ForeColor_OOR = System.Drawing.Color.Red
    End Sub

End Class
