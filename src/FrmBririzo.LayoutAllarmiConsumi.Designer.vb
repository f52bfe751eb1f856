Partial Class FrmBririzo
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmBririzo))
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.CB6.TabIndex = 11
        Me.CB6.Text = "FREDDO"
        Me.CB6.UseVisualStyleBackColor = False
        '
        'CB5
        '
        Me.CB5.AutoSize = True
        Me.CB5.BackColor = System.Drawing.SystemColors.Control
        Me.CB5.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CB5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB5.Location = New System.Drawing.Point(6, 3)
        Me.CB5.Name = "CB5"
        Me.CB5.Size = New System.Drawing.Size(38, 31)
        Me.CB5.TabIndex = 10
        Me.CB5.Text = "CALDO"
        Me.CB5.UseVisualStyleBackColor = False
        '
        'Panel_P
        '
        Me.Panel_P.BackColor = System.Drawing.SystemColors.Control
        Me.Panel_P.Controls.Add(Me.CB4)
        Me.Panel_P.Controls.Add(Me.CB3)
        Me.Panel_P.Location = New System.Drawing.Point(784, 47)
        Me.Panel_P.Name = "Panel_P"
        Me.Panel_P.Size = New System.Drawing.Size(77, 41)
        Me.Panel_P.TabIndex = 14
        '
        'CB4
        '
        Me.CB4.AutoSize = True
        Me.CB4.BackColor = System.Drawing.SystemColors.Control
        Me.CB4.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CB4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB4.Location = New System.Drawing.Point(42, 3)
        Me.CB4.Name = "CB4"
        Me.CB4.Size = New System.Drawing.Size(32, 31)
        Me.CB4.TabIndex = 7
        Me.CB4.Text = "OFF"
        Me.CB4.UseVisualStyleBackColor = False
        '
        'CB3
        '
        Me.CB3.AutoSize = True
        Me.CB3.BackColor = System.Drawing.SystemColors.Control
        Me.CB3.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CB3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB3.Location = New System.Drawing.Point(6, 3)
        Me.CB3.Name = "CB3"
        Me.CB3.Size = New System.Drawing.Size(28, 31)
        Me.CB3.TabIndex = 6
        Me.CB3.Text = "ON"
        Me.CB3.UseVisualStyleBackColor = False
        '
        'Panel_UPF1
        '
        Me.Panel_UPF1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel_UPF1.Controls.Add(Me.CB2)
        Me.Panel_UPF1.Controls.Add(Me.CB1)
        Me.Panel_UPF1.Location = New System.Drawing.Point(580, 47)
        Me.Panel_UPF1.Name = "Panel_UPF1"
        Me.Panel_UPF1.Size = New System.Drawing.Size(77, 41)
        Me.Panel_UPF1.TabIndex = 15
        '
        'CB2
        '
        Me.CB2.AutoSize = True
        Me.CB2.BackColor = System.Drawing.SystemColors.Control
        Me.CB2.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CB2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB2.Location = New System.Drawing.Point(42, 3)
        Me.CB2.Name = "CB2"
        Me.CB2.Size = New System.Drawing.Size(32, 31)
        Me.CB2.TabIndex = 5
        Me.CB2.Text = "OFF"
        Me.CB2.UseVisualStyleBackColor = False
        '
        'CB1
        '
        Me.CB1.AutoSize = True
        Me.CB1.BackColor = System.Drawing.SystemColors.Control
        Me.CB1.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CB1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB1.Location = New System.Drawing.Point(6, 3)
        Me.CB1.Name = "CB1"
        Me.CB1.Size = New System.Drawing.Size(28, 31)
        Me.CB1.TabIndex = 4
        Me.CB1.Text = "ON"
        Me.CB1.UseVisualStyleBackColor = False
        '
        'DGV_Forz
        '
        Me.DGV_Forz.AllowUserToAddRows = False
        Me.DGV_Forz.AllowUserToDeleteRows = False
        Me.DGV_Forz.AllowUserToResizeColumns = False
        Me.DGV_Forz.AllowUserToResizeRows = False
        Me.DGV_Forz.BackgroundColor = System.Drawing.Color.Lavender
        Me.DGV_Forz.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Forz.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.DGV_Forz.ColumnHeadersHeight = 70
        Me.DGV_Forz.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_Forz.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Col_Check, Me.Col_Ind, Me.Col_MatricolaSlave, Me.Col_TipoSlave, Me.Col_SchemaImpianto, Me.Col_UscitaProgF1, Me.Col_UscitaProgF2, Me.Col_Pompa, Me.Col_ValvolaDeviatrice, Me.Col_ValvolaMix, Me.Col_Tipo, Me.Col_OutA, Me.Col_OutB})
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Forz.DefaultCellStyle = DataGridViewCellStyle20
        Me.DGV_Forz.Location = New System.Drawing.Point(52, 20)
        Me.DGV_Forz.MultiSelect = False
        Me.DGV_Forz.Name = "DGV_Forz"
        Me.DGV_Forz.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_Forz.Size = New System.Drawing.Size(1028, 362)
        Me.DGV_Forz.TabIndex = 411
        '
        'Col_Check
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.NullValue = False
        Me.Col_Check.DefaultCellStyle = DataGridViewCellStyle21
        Me.Col_Check.HeaderText = ""
        Me.Col_Check.Name = "Col_Check"
        Me.Col_Check.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Col_Check.Width = 25
        '
        'Col_Ind
        '
        Me.Col_Ind.HeaderText = "Ind."
        Me.Col_Ind.Name = "Col_Ind"
        Me.Col_Ind.ReadOnly = True
        Me.Col_Ind.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Col_Ind.Width = 60
        '
        'Col_MatricolaSlave
        '
        Me.Col_MatricolaSlave.HeaderText = "Matricola"
        Me.Col_MatricolaSlave.Name = "Col_MatricolaSlave"
        Me.Col_MatricolaSlave.ReadOnly = True
        Me.Col_MatricolaSlave.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Col_MatricolaSlave.Width = 100
        '
        'Col_TipoSlave
        '
        Me.Col_TipoSlave.HeaderText = "Tipo Slave"
        Me.Col_TipoSlave.Name = "Col_TipoSlave"
        Me.Col_TipoSlave.ReadOnly = True
        Me.Col_TipoSlave.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Col_TipoSlave.Width = 140
        '
        'Col_SchemaImpianto
        '
        Me.Col_SchemaImpianto.HeaderText = "Schema Impianto"
        Me.Col_SchemaImpianto.Name = "Col_SchemaImpianto"
        Me.Col_SchemaImpianto.ReadOnly = True
        Me.Col_SchemaImpianto.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Col_SchemaImpianto.Width = 149
        '
        'Col_UscitaProgF1
        '
        Me.Col_UscitaProgF1.HeaderText = "Uscita Prog. F1"
        Me.Col_UscitaProgF1.Name = "Col_UscitaProgF1"
        Me.Col_UscitaProgF1.ReadOnly = True
        Me.Col_UscitaProgF1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Col_UscitaProgF1.Width = 102
        '
        'Col_UscitaProgF2
        '
        Me.Col_UscitaProgF2.HeaderText = "Uscita Prog. F2"
        Me.Col_UscitaProgF2.Name = "Col_UscitaProgF2"
        Me.Col_UscitaProgF2.ReadOnly = True
        Me.Col_UscitaProgF2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Col_UscitaProgF2.Width = 102
        '
        'Col_Pompa
        '
        Me.Col_Pompa.HeaderText = "Pompa"
        Me.Col_Pompa.Name = "Col_Pompa"
        Me.Col_Pompa.ReadOnly = True
        Me.Col_Pompa.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Col_Pompa.Width = 102
        '
        'Col_ValvolaDeviatrice
        '
        Me.Col_ValvolaDeviatrice.HeaderText = "Valvola Deviatrice"
        Me.Col_ValvolaDeviatrice.Name = "Col_ValvolaDeviatrice"
        Me.Col_ValvolaDeviatrice.ReadOnly = True
        Me.Col_ValvolaDeviatrice.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Col_ValvolaDeviatrice.Width = 102
        '
        'Col_ValvolaMix
        '
        Me.Col_ValvolaMix.HeaderText = "Valvola Mix"
        Me.Col_ValvolaMix.Name = "Col_ValvolaMix"
        Me.Col_ValvolaMix.ReadOnly = True
        Me.Col_ValvolaMix.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Col_ValvolaMix.Width = 102
        '
        'Col_Tipo
        '
        Me.Col_Tipo.HeaderText = "Tipo"
        Me.Col_Tipo.Name = "Col_Tipo"
        Me.Col_Tipo.ReadOnly = True
        Me.Col_Tipo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Col_Tipo.Visible = False
        '
        'Col_OutA
        '
        Me.Col_OutA.HeaderText = "OutA"
        Me.Col_OutA.Name = "Col_OutA"
        Me.Col_OutA.ReadOnly = True
        Me.Col_OutA.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Col_OutA.Visible = False
        '
        'Col_OutB
        '
        Me.Col_OutB.HeaderText = "OutB"
        Me.Col_OutB.Name = "Col_OutB"
        Me.Col_OutB.ReadOnly = True
        Me.Col_OutB.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Col_OutB.Visible = False
        '
        'TP4
        '
        Me.TP4.AutoScroll = True
        Me.TP4.BackColor = System.Drawing.Color.Lavender
        Me.TP4.Controls.Add(Me.LabelAIC)
        Me.TP4.Controls.Add(Me.LabelSA)
        Me.TP4.Controls.Add(Me.DGV_Alm_S)
        Me.TP4.Controls.Add(Me.DGV_Alm_IC)
        Me.TP4.Controls.Add(Me.LeggiAlmS)
        Me.TP4.Controls.Add(Me.LeggiAlmIC)
        Me.TP4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TP4.Location = New System.Drawing.Point(4, 22)
        Me.TP4.Name = "TP4"
        Me.TP4.Size = New System.Drawing.Size(1146, 508)
        Me.TP4.TabIndex = 5
        Me.TP4.Tag = "5"
        Me.TP4.Text = "ALLARMI"
        '
        'LabelAIC
        '
        Me.LabelAIC.AutoEllipsis = True
        Me.LabelAIC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAIC.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LabelAIC.Location = New System.Drawing.Point(584, 12)
        Me.LabelAIC.Name = "LabelAIC"
        Me.LabelAIC.Size = New System.Drawing.Size(550, 18)
        Me.LabelAIC.TabIndex = 0
        Me.LabelAIC.Tag = "72"
        Me.LabelAIC.Text = "ALLARMI IN CORSO"
        Me.LabelAIC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelSA
        '
        Me.LabelSA.AutoEllipsis = True
        Me.LabelSA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSA.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LabelSA.Location = New System.Drawing.Point(12, 12)
        Me.LabelSA.Name = "LabelSA"
        Me.LabelSA.Size = New System.Drawing.Size(560, 18)
        Me.LabelSA.TabIndex = 0
        Me.LabelSA.Tag = "71"
        Me.LabelSA.Text = "STORICO ALLARMI"
        Me.LabelSA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DGV_Alm_S
        '
        Me.DGV_Alm_S.AllowUserToAddRows = False
        Me.DGV_Alm_S.AllowUserToDeleteRows = False
        Me.DGV_Alm_S.AllowUserToResizeRows = False
        Me.DGV_Alm_S.AutoGenerateColumns = False
        Me.DGV_Alm_S.BackgroundColor = System.Drawing.Color.Lavender
        Me.DGV_Alm_S.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Alm_S.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.DGV_Alm_S.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Alm_S.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataOra_Alm, Me.IndSlave1_Alm, Me.SchedaH, Me.AllarmiH, Me.SchedaS, Me.AllarmiS})
        Me.DGV_Alm_S.DataSource = Me.TabAllarmiBindingSource
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Alm_S.DefaultCellStyle = DataGridViewCellStyle23
        Me.DGV_Alm_S.Location = New System.Drawing.Point(12, 32)
        Me.DGV_Alm_S.MultiSelect = False
        Me.DGV_Alm_S.Name = "DGV_Alm_S"
        Me.DGV_Alm_S.ReadOnly = True
        Me.DGV_Alm_S.RowHeadersVisible = False
        Me.DGV_Alm_S.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Alm_S.Size = New System.Drawing.Size(560, 420)
        Me.DGV_Alm_S.TabIndex = 1
        '
        'DataOra_Alm
        '
        Me.DataOra_Alm.DataPropertyName = "DataOra"
        DataGridViewCellStyle24.Format = "dd/MM/yyyy HH:mm"
        DataGridViewCellStyle24.NullValue = Nothing
        Me.DataOra_Alm.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataOra_Alm.HeaderText = "Data/Ora"
        Me.DataOra_Alm.Name = "DataOra_Alm"
        Me.DataOra_Alm.ReadOnly = True
        Me.DataOra_Alm.Width = 110
        '
        'IndSlave1_Alm
        '
        Me.IndSlave1_Alm.DataPropertyName = "IndSlave1"
        Me.IndSlave1_Alm.HeaderText = "Ind. Slave"
        Me.IndSlave1_Alm.Name = "IndSlave1_Alm"
        Me.IndSlave1_Alm.ReadOnly = True
        Me.IndSlave1_Alm.Width = 60
        '
        'SchedaH
        '
        Me.SchedaH.DataPropertyName = "TipoScheda"
        Me.SchedaH.HeaderText = "SchedaH"
        Me.SchedaH.Name = "SchedaH"
        Me.SchedaH.ReadOnly = True
        Me.SchedaH.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SchedaH.Visible = False
        '
        'AllarmiH
        '
        Me.AllarmiH.DataPropertyName = "Allarmi"
        Me.AllarmiH.HeaderText = "AllarmiH"
        Me.AllarmiH.Name = "AllarmiH"
        Me.AllarmiH.ReadOnly = True
        Me.AllarmiH.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.AllarmiH.Visible = False
        '
        'SchedaS
        '
        Me.SchedaS.HeaderText = "Scheda"
        Me.SchedaS.Name = "SchedaS"
        Me.SchedaS.ReadOnly = True
        Me.SchedaS.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SchedaS.Width = 110
        '
        'AllarmiS
        '
        Me.AllarmiS.HeaderText = "Allarmi"
        Me.AllarmiS.Name = "AllarmiS"
        Me.AllarmiS.ReadOnly = True
        Me.AllarmiS.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.AllarmiS.Width = 263
        '
        'TabAllarmiBindingSource
        '
        Me.TabAllarmiBindingSource.DataMember = "TabAllarmi"
        Me.TabAllarmiBindingSource.DataSource = Me.DatabaseDataSet
        '
        'DGV_Alm_IC
        '
        Me.DGV_Alm_IC.AllowUserToAddRows = False
        Me.DGV_Alm_IC.AllowUserToDeleteRows = False
        Me.DGV_Alm_IC.AllowUserToResizeRows = False
        Me.DGV_Alm_IC.BackgroundColor = System.Drawing.Color.Lavender
        Me.DGV_Alm_IC.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Alm_IC.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.DGV_Alm_IC.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Alm_IC.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C2, Me.C1, Me.C3, Me.C4, Me.C5, Me.C6})
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Alm_IC.DefaultCellStyle = DataGridViewCellStyle26
        Me.DGV_Alm_IC.Location = New System.Drawing.Point(584, 32)
        Me.DGV_Alm_IC.MultiSelect = False
        Me.DGV_Alm_IC.Name = "DGV_Alm_IC"
        Me.DGV_Alm_IC.ReadOnly = True
        Me.DGV_Alm_IC.RowHeadersVisible = False
        Me.DGV_Alm_IC.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Alm_IC.Size = New System.Drawing.Size(550, 420)
        Me.DGV_Alm_IC.TabIndex = 2
        '
        'C2
        '
        Me.C2.HeaderText = "Data/Ora"
        Me.C2.Tag = "67"
        Me.C2.Name = "C2"
        Me.C2.ReadOnly = True
        Me.C2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.C2.Width = 110
        '
        'C1
        '
        Me.C1.HeaderText = "Ind. Slave"
        Me.C1.Tag = "68"
        Me.C1.Name = "C1"
        Me.C1.ReadOnly = True
        Me.C1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.C1.Width = 60
        '
        'C3
        '
        Me.C3.HeaderText = "Scheda"
        Me.C3.Tag = "69"
        Me.C3.Name = "C3"
        Me.C3.ReadOnly = True
        Me.C3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.C3.Width = 110
        '
        'C4
        '
        Me.C4.HeaderText = "Allarmi"
        Me.C4.Tag = "70"
        Me.C4.Name = "C4"
        Me.C4.ReadOnly = True
        Me.C4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.C4.Width = 253
        '
        'C5
        '
        Me.C5.HeaderText = "C5"
        Me.C5.Name = "C5"
        Me.C5.ReadOnly = True
        Me.C5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.C5.Visible = False
        '
        'C6
        '
        Me.C6.HeaderText = "C6"
        Me.C6.Name = "C6"
        Me.C6.ReadOnly = True
        Me.C6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.C6.Visible = False
        '
        'LeggiAlmS
        '
        Me.LeggiAlmS.AutoEllipsis = True
        Me.LeggiAlmS.BackColor = System.Drawing.Color.White
        Me.LeggiAlmS.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeggiAlmS.ForeColor = System.Drawing.Color.Black
        Me.LeggiAlmS.Image = CType(resources.GetObject("LeggiAlmS.Image"), System.Drawing.Image)
        Me.LeggiAlmS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LeggiAlmS.Location = New System.Drawing.Point(12, 462)
        Me.LeggiAlmS.Name = "LeggiAlmS"
        Me.LeggiAlmS.Size = New System.Drawing.Size(152, 30)
        Me.LeggiAlmS.TabIndex = 3
        Me.LeggiAlmS.Tag = "26"
        Me.LeggiAlmS.Text = "LEGGI"
        Me.LeggiAlmS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LeggiAlmS.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.LeggiAlmS.UseVisualStyleBackColor = False
        '
        'LeggiAlmIC
        '
        Me.LeggiAlmIC.AutoEllipsis = True
        Me.LeggiAlmIC.BackColor = System.Drawing.Color.White
        Me.LeggiAlmIC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeggiAlmIC.ForeColor = System.Drawing.Color.Black
        Me.LeggiAlmIC.Image = CType(resources.GetObject("LeggiAlmIC.Image"), System.Drawing.Image)
        Me.LeggiAlmIC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LeggiAlmIC.Location = New System.Drawing.Point(584, 462)
        Me.LeggiAlmIC.Name = "LeggiAlmIC"
        Me.LeggiAlmIC.Size = New System.Drawing.Size(152, 30)
        Me.LeggiAlmIC.TabIndex = 4
        Me.LeggiAlmIC.Tag = "26"
        Me.LeggiAlmIC.Text = "LEGGI"
        Me.LeggiAlmIC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LeggiAlmIC.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.LeggiAlmIC.UseVisualStyleBackColor = False
        '
        'TP5
        '
        Me.TP5.AutoScroll = True
        Me.TP5.BackColor = System.Drawing.Color.Lavender
        Me.TP5.Controls.Add(Me.B_Excel)
        Me.TP5.Controls.Add(Me.GroupBox7)
        Me.TP5.Controls.Add(Me.LabelShowData1)
        Me.TP5.Controls.Add(Me.LabelL)
        Me.TP5.Controls.Add(Me.DGV_CDate)
        Me.TP5.Controls.Add(Me.LabelCS)
        Me.TP5.Controls.Add(Me.LabelCM)
        Me.TP5.Controls.Add(Me.DGV_CM)
        Me.TP5.Controls.Add(Me.DGV_CS)
        Me.TP5.Controls.Add(Me.ButtonLSC)
        Me.TP5.Controls.Add(Me.ButtonLCI)
        Me.TP5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TP5.Location = New System.Drawing.Point(4, 22)
        Me.TP5.Name = "TP5"
        Me.TP5.Size = New System.Drawing.Size(1146, 508)
        Me.TP5.TabIndex = 7
        Me.TP5.Tag = "6"
        Me.TP5.Text = "CONSUMI"
        '
        'B_Excel
        '
        Me.B_Excel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.B_Excel.AutoEllipsis = True
        Me.B_Excel.BackColor = System.Drawing.Color.White
        Me.B_Excel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Excel.ForeColor = System.Drawing.Color.Black
        Me.B_Excel.Image = CType(resources.GetObject("B_Excel.Image"), System.Drawing.Image)
        Me.B_Excel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B_Excel.Location = New System.Drawing.Point(987, 190)
        Me.B_Excel.Name = "B_Excel"
        Me.B_Excel.Size = New System.Drawing.Size(152, 30)
        Me.B_Excel.TabIndex = 15
        Me.B_Excel.Tag = "33"
        Me.B_Excel.Text = "ESPORTA IN EXCEL"
        Me.B_Excel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_Excel.UseVisualStyleBackColor = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.Controls.Add(Me.ButtonMCM)
        Me.GroupBox7.Controls.Add(Me.ButtonMCS)
        Me.GroupBox7.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(987, 100)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(152, 82)
        Me.GroupBox7.TabIndex = 16
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Tag = "85"
        Me.GroupBox7.Text = "MODIFICA CONSUMI"
        '
        'ButtonMCM
        '
        Me.ButtonMCM.BackColor = System.Drawing.Color.White
        Me.ButtonMCM.Enabled = False
        Me.ButtonMCM.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMCM.Location = New System.Drawing.Point(8, 18)
        Me.ButtonMCM.Name = "ButtonMCM"
        Me.ButtonMCM.Size = New System.Drawing.Size(136, 26)
        Me.ButtonMCM.TabIndex = 0
        Me.ButtonMCM.Tag = "86"
        Me.ButtonMCM.Text = "MASTER"
        Me.ButtonMCM.UseVisualStyleBackColor = False
        '
        'ButtonMCS
        '
        Me.ButtonMCS.BackColor = System.Drawing.Color.White
        Me.ButtonMCS.Enabled = False
        Me.ButtonMCS.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMCS.Location = New System.Drawing.Point(8, 49)
        Me.ButtonMCS.Name = "ButtonMCS"
        Me.ButtonMCS.Size = New System.Drawing.Size(136, 26)
        Me.ButtonMCS.TabIndex = 1
        Me.ButtonMCS.Tag = "116"
        Me.ButtonMCS.Text = "SLAVE"
        Me.ButtonMCS.UseVisualStyleBackColor = False
        '
        'LabelShowData1
        '
        Me.LabelShowData1.AutoSize = True
        Me.LabelShowData1.BackColor = System.Drawing.Color.Lavender
        Me.LabelShowData1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelShowData1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LabelShowData1.Location = New System.Drawing.Point(300, 10)
        Me.LabelShowData1.Name = "LabelShowData1"
        Me.LabelShowData1.Size = New System.Drawing.Size(0, 13)
        Me.LabelShowData1.TabIndex = 17
        '
        'LabelL
        '
        Me.LabelL.AutoEllipsis = True
        Me.LabelL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelL.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LabelL.Location = New System.Drawing.Point(8, 8)
        Me.LabelL.Name = "LabelL"
        Me.LabelL.Size = New System.Drawing.Size(140, 18)
        Me.LabelL.TabIndex = 0
        Me.LabelL.Tag = "84"
        Me.LabelL.Text = "LETTURE"
        Me.LabelL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DGV_CDate
        '
        Me.DGV_CDate.AllowUserToAddRows = False
        Me.DGV_CDate.AllowUserToDeleteRows = False
        Me.DGV_CDate.AllowUserToResizeColumns = False
        Me.DGV_CDate.AllowUserToResizeRows = False
        Me.DGV_CDate.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV_CDate.BackgroundColor = System.Drawing.Color.Lavender
        Me.DGV_CDate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGV_CDate.ColumnHeadersVisible = False
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_CDate.DefaultCellStyle = DataGridViewCellStyle27
        Me.DGV_CDate.Location = New System.Drawing.Point(8, 28)
        Me.DGV_CDate.MultiSelect = False
        Me.DGV_CDate.Name = "DGV_CDate"
        Me.DGV_CDate.ReadOnly = True
        Me.DGV_CDate.RowHeadersVisible = False
        Me.DGV_CDate.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_CDate.Size = New System.Drawing.Size(140, 166)
        Me.DGV_CDate.TabIndex = 9
        '
        'LabelCS
        '
        Me.LabelCS.AutoEllipsis = True
        Me.LabelCS.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCS.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LabelCS.Location = New System.Drawing.Point(8, 202)
        Me.LabelCS.Name = "LabelCS"
        Me.LabelCS.Size = New System.Drawing.Size(300, 18)
        Me.LabelCS.TabIndex = 0
        Me.LabelCS.Tag = "82"
        Me.LabelCS.Text = "CONSUMI SLAVE"
        Me.LabelCS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCM
        '
        Me.LabelCM.AutoEllipsis = True
        Me.LabelCM.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCM.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LabelCM.Location = New System.Drawing.Point(160, 8)
        Me.LabelCM.Name = "LabelCM"
        Me.LabelCM.Size = New System.Drawing.Size(130, 18)
        Me.LabelCM.TabIndex = 0
        Me.LabelCM.Tag = "81"
        Me.LabelCM.Text = "CONSUMI MASTER"
        Me.LabelCM.AutoSize = True
        Me.LabelCM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DGV_CM
        '
        Me.DGV_CM.AllowUserToAddRows = False
        Me.DGV_CM.AllowUserToDeleteRows = False
        Me.DGV_CM.AllowUserToResizeColumns = False
        Me.DGV_CM.AllowUserToResizeRows = False
        Me.DGV_CM.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV_CM.BackgroundColor = System.Drawing.Color.Lavender
        Me.DGV_CM.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_CM.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle28
        Me.DGV_CM.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_CM.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumeroIngresso, Me.NomeIngresso, Me.Consumo, Me.TempEst})
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle29.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_CM.DefaultCellStyle = DataGridViewCellStyle29
        Me.DGV_CM.Location = New System.Drawing.Point(160, 28)
        Me.DGV_CM.Name = "DGV_CM"
        Me.DGV_CM.ReadOnly = True
        Me.DGV_CM.RowHeadersVisible = False
        Me.DGV_CM.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DGV_CM.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DGV_CM.Size = New System.Drawing.Size(600, 112)
        Me.DGV_CM.TabIndex = 10
        '
        'NumeroIngresso
        '
        Me.NumeroIngresso.HeaderText = "Ingresso"
        Me.NumeroIngresso.FillWeight = 50.0!
        Me.NumeroIngresso.Name = "NumeroIngresso"
        Me.NumeroIngresso.ReadOnly = True
        Me.NumeroIngresso.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'NomeIngresso
        '
        Me.NomeIngresso.HeaderText = "Nome Ingresso"
        Me.NomeIngresso.FillWeight = 150.0!
        Me.NomeIngresso.Name = "NomeIngresso"
        Me.NomeIngresso.ReadOnly = True
        Me.NomeIngresso.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Consumo
        '
        Me.Consumo.HeaderText = "Consumo"
        Me.Consumo.MaxInputLength = 8
        Me.Consumo.Name = "Consumo"
        Me.Consumo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TempEst
        '
        DataGridViewCellStyle30.Format = "N1"
        DataGridViewCellStyle30.NullValue = Nothing
        Me.TempEst.DefaultCellStyle = DataGridViewCellStyle30
        Me.TempEst.HeaderText = "Temp. Est. (°C)"
        Me.TempEst.Tag = "100"
        Me.TempEst.Name = "TempEst"
        Me.TempEst.ReadOnly = True
        Me.TempEst.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DGV_CS
        '
        Me.DGV_CS.AllowUserToAddRows = False
        Me.DGV_CS.AllowUserToDeleteRows = False
        Me.DGV_CS.AllowUserToResizeRows = False
        Me.DGV_CS.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_CS.AutoGenerateColumns = False
        Me.DGV_CS.BackgroundColor = System.Drawing.Color.Lavender
        Me.DGV_CS.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_CS.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle31
        Me.DGV_CS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_CS.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IndSlaveColumn, Me.MatricolaColumn, Me.LocazioneColumn, Me.InquilinoColumn, Me.NumSerieCont1Column, Me.NumSerieCont2Column, Me.EnRiscColumn, Me.EnRaffColumn, Me.AcquaCaldaColumn, Me.AcquaFreddaColumn, Me.Acqua3Column, Me.TempoRiscColumn, Me.TempoSanitColumn, Me.TempEstColumn, Me.AperturaMixColumn, Me.TempRiscSetColumn, Me.TempRiscEffColumn, Me.TempMandataColumn, Me.TempRitornoColumn, Me.PortataIstColumn, Me.PortataTotColumn, Me.PotenzaColumn, Me.TempAmbSetColumn, Me.TempAmbEffColumn, Me.TempAmbSet_Z2, Me.TempAmbEff_Z2, Me.TA_H_Column, Me.Ciclo_H_Column, Me.TA_Z2_H_Column, Me.Ciclo_Z2_H_Column, Me.Stagione_H_Column, Me.Allarmi_H_Column, Me.IDMasterColumn, Me.DataOraColumn, Me.Flags_H_Column, Me.Flags2_H_Column, Me.Flags1, Me.TA_S_Column, Me.Ciclo_S_Column, Me.TA_S_Z2_Column, Me.Ciclo_S_Z2_Column, Me.Stagione_S_Column, Me.Allarmi_S_Column})
        Me.DGV_CS.DataSource = Me.TabConsumiSlaveBindingSource
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle32.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_CS.DefaultCellStyle = DataGridViewCellStyle32
        Me.DGV_CS.Location = New System.Drawing.Point(8, 222)
        Me.DGV_CS.MultiSelect = False
        Me.DGV_CS.Name = "DGV_CS"
        Me.DGV_CS.ReadOnly = True
        Me.DGV_CS.RowHeadersVisible = False
        Me.DGV_CS.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_CS.Size = New System.Drawing.Size(1131, 280)
        Me.DGV_CS.TabIndex = 11
        '
        'IndSlaveColumn
        '
        Me.IndSlaveColumn.DataPropertyName = "IndSlave"
        Me.IndSlaveColumn.HeaderText = "Ind. Slave"
        Me.IndSlaveColumn.Frozen = True
        Me.IndSlaveColumn.Name = "IndSlaveColumn"
        Me.IndSlaveColumn.ReadOnly = True
        Me.IndSlaveColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.IndSlaveColumn.Width = 60
        '
        'MatricolaColumn
        '
        Me.MatricolaColumn.DataPropertyName = "Matricola"
        Me.MatricolaColumn.HeaderText = "Matricola"
        Me.MatricolaColumn.Name = "MatricolaColumn"
        Me.MatricolaColumn.ReadOnly = True
        Me.MatricolaColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MatricolaColumn.Width = 70
        '
        'LocazioneColumn
        '
        Me.LocazioneColumn.DataPropertyName = "Locazione"
        Me.LocazioneColumn.HeaderText = "Locazione"
        Me.LocazioneColumn.Name = "LocazioneColumn"
        Me.LocazioneColumn.ReadOnly = True
        Me.LocazioneColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.LocazioneColumn.Width = 110
        '
        'InquilinoColumn
        '
        Me.InquilinoColumn.DataPropertyName = "Inquilino"
        Me.InquilinoColumn.HeaderText = "Inquilino"
        Me.InquilinoColumn.Name = "InquilinoColumn"
        Me.InquilinoColumn.ReadOnly = True
        Me.InquilinoColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.InquilinoColumn.Width = 110
        '
        'NumSerieCont1Column
        '
        Me.NumSerieCont1Column.DataPropertyName = "NumSerieCont1"
        Me.NumSerieCont1Column.HeaderText = "N° Serie Cont. 1"
        Me.NumSerieCont1Column.Name = "NumSerieCont1Column"
        Me.NumSerieCont1Column.ReadOnly = True
        Me.NumSerieCont1Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NumSerieCont1Column.Width = 80
        '
        'NumSerieCont2Column
        '
        Me.NumSerieCont2Column.DataPropertyName = "NumSerieCont2"
        Me.NumSerieCont2Column.HeaderText = "N° Serie Cont. 2"
        Me.NumSerieCont2Column.Name = "NumSerieCont2Column"
        Me.NumSerieCont2Column.ReadOnly = True
        Me.NumSerieCont2Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NumSerieCont2Column.Width = 80
        '
        'EnRiscColumn
        '
        Me.EnRiscColumn.DataPropertyName = "EnRisc"
        Me.EnRiscColumn.HeaderText = "En. Risc. (kWh)"
        Me.EnRiscColumn.Name = "EnRiscColumn"
        Me.EnRiscColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.EnRiscColumn.Width = 80
        '
        'EnRaffColumn
        '
        Me.EnRaffColumn.DataPropertyName = "EnRaff"
        Me.EnRaffColumn.HeaderText = "En. Raff. (kWh)"
        Me.EnRaffColumn.Name = "EnRaffColumn"
        Me.EnRaffColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.EnRaffColumn.Width = 80
        '
        'AcquaCaldaColumn
        '
        Me.AcquaCaldaColumn.DataPropertyName = "ConsumoAcquaCalda"
        Me.AcquaCaldaColumn.HeaderText = "Acqua Calda (l)"
        Me.AcquaCaldaColumn.Name = "AcquaCaldaColumn"
        Me.AcquaCaldaColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.AcquaCaldaColumn.Width = 80
        '
        'AcquaFreddaColumn
        '
        Me.AcquaFreddaColumn.DataPropertyName = "ConsumoAcquaFredda"
        Me.AcquaFreddaColumn.HeaderText = "Acqua Fredda (l)"
        Me.AcquaFreddaColumn.Name = "AcquaFreddaColumn"
        Me.AcquaFreddaColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.AcquaFreddaColumn.Width = 80
        '
        'Acqua3Column
        '
        Me.Acqua3Column.DataPropertyName = "ConsumoAcqua3"
        Me.Acqua3Column.HeaderText = "Acqua 3 (l)"
        Me.Acqua3Column.Name = "Acqua3Column"
        Me.Acqua3Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Acqua3Column.Width = 80
        '
        'TempoRiscColumn
        '
        Me.TempoRiscColumn.DataPropertyName = "TempoRisc"
        Me.TempoRiscColumn.HeaderText = "Tempo Risc. (h:mm)"
        Me.TempoRiscColumn.Name = "TempoRiscColumn"
        Me.TempoRiscColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TempoRiscColumn.Width = 80
        '
        'TempoSanitColumn
        '
        Me.TempoSanitColumn.DataPropertyName = "TempoSanit"
        Me.TempoSanitColumn.HeaderText = "Tempo Sanit. (h:mm)"
        Me.TempoSanitColumn.Name = "TempoSanitColumn"
        Me.TempoSanitColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TempoSanitColumn.Width = 80
        '
        'TempEstColumn
        '
        Me.TempEstColumn.DataPropertyName = "TempEst"
        DataGridViewCellStyle33.Format = "N1"
        DataGridViewCellStyle33.NullValue = Nothing
        Me.TempEstColumn.DefaultCellStyle = DataGridViewCellStyle33
        Me.TempEstColumn.HeaderText = "Temp. Est. (°C)"
        Me.TempEstColumn.Name = "TempEstColumn"
        Me.TempEstColumn.ReadOnly = True
        Me.TempEstColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TempEstColumn.Width = 70
        '
        'AperturaMixColumn
        '
        Me.AperturaMixColumn.DataPropertyName = "AperturaMix"
        Me.AperturaMixColumn.HeaderText = "Apertura Mix (%)"
        Me.AperturaMixColumn.Name = "AperturaMixColumn"
        Me.AperturaMixColumn.ReadOnly = True
        Me.AperturaMixColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.AperturaMixColumn.Width = 70
        '
        'TempRiscSetColumn
        '
        Me.TempRiscSetColumn.DataPropertyName = "TempRiscSet"
        DataGridViewCellStyle34.Format = "N1"
        DataGridViewCellStyle34.NullValue = Nothing
        Me.TempRiscSetColumn.DefaultCellStyle = DataGridViewCellStyle34
        Me.TempRiscSetColumn.HeaderText = "Temp. Risc. Impost. (°C)"
        Me.TempRiscSetColumn.Name = "TempRiscSetColumn"
        Me.TempRiscSetColumn.ReadOnly = True
        Me.TempRiscSetColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TempRiscSetColumn.Width = 90
        '
        'TempRiscEffColumn
        '
        Me.TempRiscEffColumn.DataPropertyName = "TempRiscEff"
        DataGridViewCellStyle35.Format = "N1"
        DataGridViewCellStyle35.NullValue = Nothing
        Me.TempRiscEffColumn.DefaultCellStyle = DataGridViewCellStyle35
        Me.TempRiscEffColumn.HeaderText = "Temp. Risc. Effett. (°C)"
        Me.TempRiscEffColumn.Name = "TempRiscEffColumn"
        Me.TempRiscEffColumn.ReadOnly = True
        Me.TempRiscEffColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TempRiscEffColumn.Width = 90
        '
        'TempMandataColumn
        '
        Me.TempMandataColumn.DataPropertyName = "TempMandata"
        DataGridViewCellStyle36.Format = "N1"
        DataGridViewCellStyle36.NullValue = Nothing
        Me.TempMandataColumn.DefaultCellStyle = DataGridViewCellStyle36
        Me.TempMandataColumn.HeaderText = "Temp. Mandata (°C)"
        Me.TempMandataColumn.Name = "TempMandataColumn"
        Me.TempMandataColumn.ReadOnly = True
        Me.TempMandataColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TempMandataColumn.Width = 80
        '
        'TempRitornoColumn
        '
        Me.TempRitornoColumn.DataPropertyName = "TempRitorno"
        DataGridViewCellStyle37.Format = "N1"
        DataGridViewCellStyle37.NullValue = Nothing
        Me.TempRitornoColumn.DefaultCellStyle = DataGridViewCellStyle37
        Me.TempRitornoColumn.HeaderText = "Temp. Ritorno (°C)"
        Me.TempRitornoColumn.Name = "TempRitornoColumn"
        Me.TempRitornoColumn.ReadOnly = True
        Me.TempRitornoColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TempRitornoColumn.Width = 80
        '
        'PortataIstColumn
        '
        Me.PortataIstColumn.DataPropertyName = "PortataIst"
        DataGridViewCellStyle38.Format = "N3"
        DataGridViewCellStyle38.NullValue = Nothing
        Me.PortataIstColumn.DefaultCellStyle = DataGridViewCellStyle38
        Me.PortataIstColumn.HeaderText = "Portata Ist. (m³/h)"
        Me.PortataIstColumn.Name = "PortataIstColumn"
        Me.PortataIstColumn.ReadOnly = True
        Me.PortataIstColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PortataIstColumn.Width = 80
        '
        'PortataTotColumn
        '
        Me.PortataTotColumn.DataPropertyName = "PortataTot"
        DataGridViewCellStyle39.Format = "N3"
        DataGridViewCellStyle39.NullValue = Nothing
        Me.PortataTotColumn.DefaultCellStyle = DataGridViewCellStyle39
        Me.PortataTotColumn.HeaderText = "Portata Tot. (m³)"
        Me.PortataTotColumn.Name = "PortataTotColumn"
        Me.PortataTotColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PortataTotColumn.Width = 80
        '
        'PotenzaColumn
        '
        Me.PotenzaColumn.DataPropertyName = "Potenza"
        DataGridViewCellStyle40.Format = "N1"
        DataGridViewCellStyle40.NullValue = Nothing
        Me.PotenzaColumn.DefaultCellStyle = DataGridViewCellStyle40
        Me.PotenzaColumn.HeaderText = "Potenza (kW)"
        Me.PotenzaColumn.Name = "PotenzaColumn"
        Me.PotenzaColumn.ReadOnly = True
        Me.PotenzaColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PotenzaColumn.Width = 80
        Me.TempAmbSetColumn.DataPropertyName = "TempAmbSet"
    End Sub

End Class
