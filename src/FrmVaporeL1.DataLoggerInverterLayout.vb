Partial Public Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

        <System.Diagnostics.DebuggerStepThrough()>
        Private Sub InitializeComponentPart35()
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmVaporeL1))
            Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
            Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
            Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
            Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
            Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
            Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
            Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
            Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
            Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
            Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
            Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
            Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
            Me.DGVF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.DGVF.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
            DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
            DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
            DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
            DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
            DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
            DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
            Me.DGVF.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
            Me.DGVF.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
            Me.DGVF.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_DataOra_board, Me.Column_AllarmeL, Me.Column_AllarmeM, Me.Column_AllarmeS, Me.Column_Download, Me.Column_Save})
            DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
            DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Window
            DataGridViewCellStyle16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.ControlText
            DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Window
            DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.ControlText
            DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
            Me.DGVF.DefaultCellStyle = DataGridViewCellStyle16
            Me.DGVF.Location = New System.Drawing.Point(15, 38)
            Me.DGVF.MultiSelect = False
            Me.DGVF.Name = "DGVF"
            Me.DGVF.ReadOnly = True
            DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
            DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
            DataGridViewCellStyle17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
            DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
            DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
            DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
            Me.DGVF.RowHeadersDefaultCellStyle = DataGridViewCellStyle17
            Me.DGVF.RowHeadersVisible = False
            Me.DGVF.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
            Me.DGVF.Size = New System.Drawing.Size(540, 453)
            Me.DGVF.TabIndex = 975
            DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
            DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
            DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.RoyalBlue
            DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
            Me.Column_DataOra_board.DefaultCellStyle = DataGridViewCellStyle2
            Me.Column_DataOra_board.FillWeight = 60.0!
            Me.Column_DataOra_board.HeaderText = "Data Ora"
            Me.Column_DataOra_board.Name = "Column_DataOra_board"
            Me.Column_DataOra_board.ReadOnly = True
            Me.Column_DataOra_board.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
            Me.Column_AllarmeL.HeaderText = "AllarmeL"
            Me.Column_AllarmeL.Name = "Column_AllarmeL"
            Me.Column_AllarmeL.ReadOnly = True
            Me.Column_AllarmeL.Visible = False
            Me.Column_AllarmeM.HeaderText = "AllarmeM"
            Me.Column_AllarmeM.Name = "Column_AllarmeM"
            Me.Column_AllarmeM.ReadOnly = True
            Me.Column_AllarmeM.Visible = False
            DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
            DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
            DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.RoyalBlue
            DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.White
            Me.Column_AllarmeS.DefaultCellStyle = DataGridViewCellStyle3
            Me.Column_AllarmeS.HeaderText = "Allarme"
            Me.Column_AllarmeS.Name = "Column_AllarmeS"
            Me.Column_AllarmeS.ReadOnly = True
            Me.Column_AllarmeS.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
            DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
            DataGridViewCellStyle33.BackColor = System.Drawing.Color.White
            DataGridViewCellStyle33.NullValue = Nothing
            DataGridViewCellStyle33.SelectionBackColor = System.Drawing.Color.LightSteelBlue
            Me.Column_Download.DefaultCellStyle = DataGridViewCellStyle33
            Me.Column_Download.FillWeight = 25.0!
            Me.Column_Download.HeaderText = "Download"
            Me.Column_Download.Image = CType(resources.GetObject("Column_Download.Image"), System.Drawing.Image)
            Me.Column_Download.Name = "Column_Download"
            Me.Column_Download.ReadOnly = True
            DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
            DataGridViewCellStyle34.BackColor = System.Drawing.Color.White
            DataGridViewCellStyle34.NullValue = Nothing
            DataGridViewCellStyle34.SelectionBackColor = System.Drawing.Color.LightSteelBlue
            Me.Column_Save.DefaultCellStyle = DataGridViewCellStyle34
            Me.Column_Save.FillWeight = 25.0!
            Me.Column_Save.HeaderText = "Save"
            Me.Column_Save.Image = CType(resources.GetObject("Column_Save.Image"), System.Drawing.Image)
            Me.Column_Save.Name = "Column_Save"
            Me.Column_Save.ReadOnly = True
            Me.Column_Save.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
            '
            'LabelNfoto
            '
            Me.LabelNfoto.AccessibleDescription = "N° foto"
            Me.LabelNfoto.AccessibleName = "N° record"
            Me.LabelNfoto.Location = New System.Drawing.Point(417, 514)
            Me.LabelNfoto.Name = "LabelNfoto"
            Me.LabelNfoto.Size = New System.Drawing.Size(87, 13)
            Me.LabelNfoto.TabIndex = 981
            Me.LabelNfoto.Text = "N° foto"
            Me.LabelNfoto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            '
            'TP_DataLogger
            '
            Me.TP_DataLogger.BackColor = System.Drawing.Color.Lavender
            Me.TP_DataLogger.Controls.Add(Me.PanelDL)
            Me.TP_DataLogger.Controls.Add(Me.DGV)
            Me.TP_DataLogger.Location = New System.Drawing.Point(4, 22)
            Me.TP_DataLogger.Name = "TP_DataLogger"
            Me.TP_DataLogger.Size = New System.Drawing.Size(1148, 548)
            Me.TP_DataLogger.TabIndex = 3
            Me.TP_DataLogger.Tag = "332"
            Me.TP_DataLogger.Text = "DATA LOGGER"
            Me.TP_DataLogger.UseVisualStyleBackColor = True
            '
            'PanelDL
            '
            Me.PanelDL.Controls.Add(Me.ButtonDLClear)
            Me.PanelDL.Controls.Add(Me.Label624)
            Me.PanelDL.Controls.Add(Me.ButtonDLSave)
            Me.PanelDL.Controls.Add(Me.ButtonDLRead)
            Me.PanelDL.Controls.Add(Me.Label625)
            Me.PanelDL.Controls.Add(Me.DTPDL)
            Me.PanelDL.Controls.Add(Me.ButtonDLDelete)
            Me.PanelDL.Location = New System.Drawing.Point(20, 488)
            Me.PanelDL.Name = "PanelDL"
            Me.PanelDL.Size = New System.Drawing.Size(1090, 50)
            Me.PanelDL.TabIndex = 979
            '
            'ButtonDLClear
            '
            Me.ButtonDLClear.AutoEllipsis = True
            Me.ButtonDLClear.BackColor = System.Drawing.Color.White
            Me.ButtonDLClear.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
            Me.ButtonDLClear.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ButtonDLClear.Image = CType(resources.GetObject("ButtonDLClear.Image"), System.Drawing.Image)
            Me.ButtonDLClear.Location = New System.Drawing.Point(1060, 14)
            Me.ButtonDLClear.Name = "ButtonDLClear"
            Me.ButtonDLClear.Size = New System.Drawing.Size(30, 29)
            Me.ButtonDLClear.TabIndex = 980
            Me.ButtonDLClear.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.ToolTip1.SetToolTip(Me.ButtonDLClear, "Clear log table")
            Me.ButtonDLClear.UseVisualStyleBackColor = False
            '
            'Label624
            '
            Me.Label624.AutoSize = True
            Me.Label624.Location = New System.Drawing.Point(39, 3)
            Me.Label624.Name = "Label624"
            Me.Label624.Size = New System.Drawing.Size(115, 13)
            Me.Label624.TabIndex = 979
            Me.Label624.Tag = "333"
            Me.Label624.Text = "Programmatic stop"
            '
            'ButtonDLSave
            '
            Me.ButtonDLSave.AutoEllipsis = True
            Me.ButtonDLSave.BackColor = System.Drawing.Color.White
            Me.ButtonDLSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
            Me.ButtonDLSave.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ButtonDLSave.Image = CType(resources.GetObject("ButtonDLSave.Image"), System.Drawing.Image)
            Me.ButtonDLSave.Location = New System.Drawing.Point(430, 14)
            Me.ButtonDLSave.Name = "ButtonDLSave"
            Me.ButtonDLSave.Size = New System.Drawing.Size(30, 29)
            Me.ButtonDLSave.TabIndex = 978
            Me.ButtonDLSave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.ToolTip1.SetToolTip(Me.ButtonDLSave, "Save Log")
            Me.ButtonDLSave.UseVisualStyleBackColor = False
            '
            'ButtonDLRead
            '
            Me.ButtonDLRead.AutoEllipsis = True
            Me.ButtonDLRead.BackColor = System.Drawing.Color.White
            Me.ButtonDLRead.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
            Me.ButtonDLRead.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ButtonDLRead.ImageIndex = 0
            Me.ButtonDLRead.ImageList = Me.ImageList1
            Me.ButtonDLRead.Location = New System.Drawing.Point(0, 14)
            Me.ButtonDLRead.Name = "ButtonDLRead"
            Me.ButtonDLRead.Size = New System.Drawing.Size(30, 29)
            Me.ButtonDLRead.TabIndex = 977
            Me.ButtonDLRead.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.ToolTip1.SetToolTip(Me.ButtonDLRead, "Read Log")
            Me.ButtonDLRead.UseVisualStyleBackColor = False
            '
            'ImageList1
            '
            Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
            Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
            Me.ImageList1.Images.SetKeyName(0, "DataContainer_MoveNextHS.png")
            Me.ImageList1.Images.SetKeyName(1, "StopHS.png")
            '
            'Label625
            '
            Me.Label625.AutoEllipsis = True
            Me.Label625.BackColor = System.Drawing.Color.Lavender
            Me.Label625.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.Label625.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label625.ForeColor = System.Drawing.Color.Black
            Me.Label625.Location = New System.Drawing.Point(220, 17)
            Me.Label625.Name = "Label625"
            Me.Label625.Size = New System.Drawing.Size(170, 22)
            Me.Label625.TabIndex = 976
            Me.Label625.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'DTPDL
            '
            Me.DTPDL.Checked = False
            Me.DTPDL.CustomFormat = "dd/MM/yyyy   HH:mm:ss"
            Me.DTPDL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.DTPDL.Format = System.Windows.Forms.DateTimePickerFormat.Custom
            Me.DTPDL.Location = New System.Drawing.Point(42, 18)
            Me.DTPDL.Name = "DTPDL"
            Me.DTPDL.ShowCheckBox = True
            Me.DTPDL.Size = New System.Drawing.Size(170, 21)
            Me.DTPDL.TabIndex = 975
            '
            'ButtonDLDelete
            '
            Me.ButtonDLDelete.AutoEllipsis = True
            Me.ButtonDLDelete.BackColor = System.Drawing.Color.White
            Me.ButtonDLDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
            Me.ButtonDLDelete.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.ButtonDLDelete.Image = CType(resources.GetObject("ButtonDLDelete.Image"), System.Drawing.Image)
            Me.ButtonDLDelete.Location = New System.Drawing.Point(480, 14)
            Me.ButtonDLDelete.Name = "ButtonDLDelete"
            Me.ButtonDLDelete.Size = New System.Drawing.Size(30, 29)
            Me.ButtonDLDelete.TabIndex = 681
            Me.ButtonDLDelete.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.ToolTip1.SetToolTip(Me.ButtonDLDelete, "Delete Log on board")
            Me.ButtonDLDelete.UseVisualStyleBackColor = False
            '
            'DGV
            '
            Me.DGV.AllowUserToAddRows = False
            Me.DGV.AllowUserToDeleteRows = False
            Me.DGV.AllowUserToResizeRows = False
            Me.DGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
            Me.DGV.BackgroundColor = System.Drawing.Color.Lavender
            Me.DGV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.DGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
            Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5})
            Me.DGV.Location = New System.Drawing.Point(20, 20)
            Me.DGV.Name = "DGV"
            Me.DGV.ReadOnly = True
            Me.DGV.RowHeadersVisible = False
            Me.DGV.Size = New System.Drawing.Size(1090, 462)
            Me.DGV.TabIndex = 974
            '
            'Column1
            '
            DataGridViewCellStyle35.BackColor = System.Drawing.Color.White
            DataGridViewCellStyle35.ForeColor = System.Drawing.Color.Black
            DataGridViewCellStyle35.SelectionBackColor = System.Drawing.Color.White
            DataGridViewCellStyle35.SelectionForeColor = System.Drawing.Color.Black
            Me.Column1.DefaultCellStyle = DataGridViewCellStyle35
            Me.Column1.HeaderText = "Data Ora"
            Me.Column1.Name = "Column1"
            Me.Column1.ReadOnly = True
            Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
            '
            'Column2
            '
            DataGridViewCellStyle36.BackColor = System.Drawing.Color.White
            DataGridViewCellStyle36.ForeColor = System.Drawing.Color.Black
            DataGridViewCellStyle36.SelectionBackColor = System.Drawing.Color.White
            DataGridViewCellStyle36.SelectionForeColor = System.Drawing.Color.Black
            Me.Column2.DefaultCellStyle = DataGridViewCellStyle36
            Me.Column2.HeaderText = "Temperatura ambiente"
            Me.Column2.Name = "Column2"
            Me.Column2.ReadOnly = True
            Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
            '
            'Column3
            '
            DataGridViewCellStyle37.BackColor = System.Drawing.Color.White
            DataGridViewCellStyle37.ForeColor = System.Drawing.Color.Black
            DataGridViewCellStyle37.SelectionBackColor = System.Drawing.Color.White
            DataGridViewCellStyle37.SelectionForeColor = System.Drawing.Color.Black
            Me.Column3.DefaultCellStyle = DataGridViewCellStyle37
            Me.Column3.HeaderText = "Boiler Pressure Value"
            Me.Column3.Name = "Column3"
            Me.Column3.ReadOnly = True
            Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
            '
            'Column4
            '
            DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
            DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
            DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.White
            DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
            Me.Column4.DefaultCellStyle = DataGridViewCellStyle5
            Me.Column4.HeaderText = "Input F1"
            Me.Column4.Name = "Column4"
            Me.Column4.ReadOnly = True
            Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
            '
            'Column5
            '
            DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
            DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
            DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.White
            DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
            Me.Column5.DefaultCellStyle = DataGridViewCellStyle6
            Me.Column5.HeaderText = "Input F2"
            Me.Column5.Name = "Column5"
            Me.Column5.ReadOnly = True
            Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
            '
            'TP_Stato_Inv
            '
            Me.TP_Stato_Inv.BackColor = System.Drawing.Color.Lavender
            Me.TP_Stato_Inv.Controls.Add(Me.LabelX1)
            Me.TP_Stato_Inv.Controls.Add(Me.GroupBox1)
            Me.TP_Stato_Inv.Location = New System.Drawing.Point(4, 22)
            Me.TP_Stato_Inv.Name = "TP_Stato_Inv"
            Me.TP_Stato_Inv.Size = New System.Drawing.Size(1148, 548)
            Me.TP_Stato_Inv.TabIndex = 7
            Me.TP_Stato_Inv.Text = "Inverter ECV"
            Me.TP_Stato_Inv.UseVisualStyleBackColor = True
            '
            'LabelX1
            '
            Me.LabelX1.AutoSize = True
            Me.LabelX1.Location = New System.Drawing.Point(562, 298)
            Me.LabelX1.Name = "LabelX1"
            Me.LabelX1.Size = New System.Drawing.Size(122, 13)
            Me.LabelX1.TabIndex = 742
            Me.LabelX1.Text = "Valori nascosti sotto"
            Me.LabelX1.Visible = False
            '
            'GroupBox1
            '
            Me.GroupBox1.Controls.Add(Me.LabelT163)
            Me.GroupBox1.Controls.Add(Me.LabelT164)
            Me.GroupBox1.Controls.Add(Me.LabelT165)
            Me.GroupBox1.Controls.Add(Me.LabelT166)
            Me.GroupBox1.Controls.Add(Me.LabelT153)
            Me.GroupBox1.Controls.Add(Me.LabelT154)
            Me.GroupBox1.Controls.Add(Me.LabelT155)
            Me.GroupBox1.Controls.Add(Me.LabelT156)
            Me.GroupBox1.Controls.Add(Me.LabelT157)
            Me.GroupBox1.Controls.Add(Me.LabelT158)
            Me.GroupBox1.Controls.Add(Me.LabelT159)
            Me.GroupBox1.Controls.Add(Me.LabelT160)
            Me.GroupBox1.Controls.Add(Me.LabelT161)
            Me.GroupBox1.Controls.Add(Me.LabelT162)
            Me.GroupBox1.Controls.Add(Me.Label448)
            Me.GroupBox1.Controls.Add(Me.Label450)
            Me.GroupBox1.Controls.Add(Me.Label467)
            Me.GroupBox1.Controls.Add(Me.Label459)
            Me.GroupBox1.Controls.Add(Me.Label137)
            Me.GroupBox1.Controls.Add(Me.Label466)
            Me.GroupBox1.Controls.Add(Me.Label457)
            Me.GroupBox1.Controls.Add(Me.Label465)
            Me.GroupBox1.Controls.Add(Me.Label455)
            Me.GroupBox1.Controls.Add(Me.Label464)
            Me.GroupBox1.Controls.Add(Me.Label453)
            Me.GroupBox1.Controls.Add(Me.Label463)
            Me.GroupBox1.Controls.Add(Me.Label452)
            Me.GroupBox1.Controls.Add(Me.Label462)
            Me.GroupBox1.Location = New System.Drawing.Point(17, 26)
            Me.GroupBox1.Name = "GroupBox1"
            Me.GroupBox1.Size = New System.Drawing.Size(528, 285)
            Me.GroupBox1.TabIndex = 741
            Me.GroupBox1.TabStop = False
            Me.GroupBox1.Tag = "427"
            Me.GroupBox1.Text = "Inverter ventilatore"
            '
            'LabelT163
            '
            Me.LabelT163.AutoEllipsis = True
            Me.LabelT163.BackColor = System.Drawing.Color.White
            Me.LabelT163.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.LabelT163.Livello = 2
            Me.LabelT163.Location = New System.Drawing.Point(393, 251)
            Me.LabelT163.myB = 0
            Me.LabelT163.myComplemento2 = False
            Me.LabelT163.myDimValue = 1
            Me.LabelT163.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
            Me.LabelT163.myFloatingPoint = False
            Me.LabelT163.myFormat = "0"
            Me.LabelT163.myItemsCP = New String() {"0=OFF", "255=ON"}
            Me.LabelT163.myOffset = 0
            Me.LabelT163.myP = 0
            Me.LabelT163.myValue = ""
            Me.LabelT163.Name = "LabelT163"
            Me.LabelT163.Size = New System.Drawing.Size(100, 21)
            Me.LabelT163.TabIndex = 1142
            Me.LabelT163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.ToolTipPar.SetToolTip(Me.LabelT163, "12.26")
            '
            'LabelT164
            '
            Me.LabelT164.AutoEllipsis = True
            Me.LabelT164.BackColor = System.Drawing.Color.White
            Me.LabelT164.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.LabelT164.Livello = 2
            Me.LabelT164.Location = New System.Drawing.Point(393, 228)
            Me.LabelT164.myB = 0
            Me.LabelT164.myComplemento2 = False
            Me.LabelT164.myDimValue = 1
            Me.LabelT164.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
            Me.LabelT164.myFloatingPoint = False
            Me.LabelT164.myFormat = "0"
            Me.LabelT164.myItemsCP = New String() {"0=OFF", "255=ON"}
            Me.LabelT164.myOffset = 0
            Me.LabelT164.myP = 0
            Me.LabelT164.myValue = ""
            Me.LabelT164.Name = "LabelT164"
            Me.LabelT164.Size = New System.Drawing.Size(100, 21)
            Me.LabelT164.TabIndex = 1141
            Me.LabelT164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.ToolTipPar.SetToolTip(Me.LabelT164, "12.25")
            '
            'LabelT165
            '
            Me.LabelT165.AutoEllipsis = True
            Me.LabelT165.BackColor = System.Drawing.Color.White
            Me.LabelT165.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.LabelT165.Livello = 2
            Me.LabelT165.Location = New System.Drawing.Point(393, 205)
            Me.LabelT165.myB = 0
            Me.LabelT165.myComplemento2 = False
            Me.LabelT165.myDimValue = 1
            Me.LabelT165.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
            Me.LabelT165.myFloatingPoint = False
            Me.LabelT165.myFormat = "0"
            Me.LabelT165.myItemsCP = New String() {"0=OFF", "255=ON"}
            Me.LabelT165.myOffset = 0
            Me.LabelT165.myP = 0
            Me.LabelT165.myValue = ""
            Me.LabelT165.Name = "LabelT165"
            Me.LabelT165.Size = New System.Drawing.Size(100, 21)
            Me.LabelT165.TabIndex = 1140
            Me.LabelT165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.ToolTipPar.SetToolTip(Me.LabelT165, "12.24")
            '
            'LabelT166
            '
            Me.LabelT166.AutoEllipsis = True
            Me.LabelT166.BackColor = System.Drawing.Color.White
            Me.LabelT166.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.LabelT166.Livello = 2
            Me.LabelT166.Location = New System.Drawing.Point(393, 182)
            Me.LabelT166.myB = 0
            Me.LabelT166.myComplemento2 = False
            Me.LabelT166.myDimValue = 1
            Me.LabelT166.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
            Me.LabelT166.myFloatingPoint = False
            Me.LabelT166.myFormat = "0"
            Me.LabelT166.myItemsCP = New String() {"0=OFF", "255=ON"}
            Me.LabelT166.myOffset = 0
            Me.LabelT166.myP = 0
            Me.LabelT166.myValue = ""
            Me.LabelT166.Name = "LabelT166"
            Me.LabelT166.Size = New System.Drawing.Size(100, 21)
            Me.LabelT166.TabIndex = 1139
            Me.LabelT166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.ToolTipPar.SetToolTip(Me.LabelT166, "12.23")
            '
            'LabelT153
            '
            Me.LabelT153.AutoEllipsis = True
            Me.LabelT153.BackColor = System.Drawing.Color.White
            Me.LabelT153.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.LabelT153.Livello = 2
            Me.LabelT153.Location = New System.Drawing.Point(393, 159)
            Me.LabelT153.myB = 0
            Me.LabelT153.myComplemento2 = False
            Me.LabelT153.myDimValue = 1
            Me.LabelT153.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
            Me.LabelT153.myFloatingPoint = False
            Me.LabelT153.myFormat = "0"
            Me.LabelT153.myItemsCP = New String() {"0=STOP", "255=RUN"}
            Me.LabelT153.myOffset = 0
            Me.LabelT153.myP = 0
            Me.LabelT153.myValue = ""
            Me.LabelT153.Name = "LabelT153"
            Me.LabelT153.Size = New System.Drawing.Size(100, 21)
            Me.LabelT153.TabIndex = 1138
            Me.LabelT153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.ToolTipPar.SetToolTip(Me.LabelT153, "16.10")
            '
            'LabelT154
            '
            Me.LabelT154.AutoEllipsis = True
            Me.LabelT154.BackColor = System.Drawing.Color.White
            Me.LabelT154.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.LabelT154.Livello = 2
            Me.LabelT154.Location = New System.Drawing.Point(393, 136)
            Me.LabelT154.myB = 0
            Me.LabelT154.myComplemento2 = False
            Me.LabelT154.myDimValue = 4
            Me.LabelT154.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
            Me.LabelT154.myFloatingPoint = False
            Me.LabelT154.myFormat = "0"
            Me.LabelT154.myItemsCP = Nothing
            Me.LabelT154.myOffset = 0
            Me.LabelT154.myP = 0
            Me.LabelT154.myValue = ""
            Me.LabelT154.Name = "LabelT154"
            Me.LabelT154.Size = New System.Drawing.Size(100, 21)
            Me.LabelT154.TabIndex = 1137
            Me.LabelT154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.ToolTipPar.SetToolTip(Me.LabelT154, "16.09")
            '
            'LabelT155
            '
            Me.LabelT155.AutoEllipsis = True
            Me.LabelT155.BackColor = System.Drawing.Color.White
            Me.LabelT155.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.LabelT155.Livello = 2
            Me.LabelT155.Location = New System.Drawing.Point(393, 113)
            Me.LabelT155.myB = 0
            Me.LabelT155.myComplemento2 = True
            Me.LabelT155.myDimValue = 2
            Me.LabelT155.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
            Me.LabelT155.myFloatingPoint = False
            Me.LabelT155.myFormat = "0"
            Me.LabelT155.myItemsCP = Nothing
            Me.LabelT155.myOffset = 0
            Me.LabelT155.myP = 0
            Me.LabelT155.myValue = ""
            Me.LabelT155.Name = "LabelT155"
            Me.LabelT155.Size = New System.Drawing.Size(100, 21)
            Me.LabelT155.TabIndex = 1136
            Me.LabelT155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.ToolTipPar.SetToolTip(Me.LabelT155, "16.08")
            '
            'LabelT156
            '
            Me.LabelT156.AutoEllipsis = True
            Me.LabelT156.BackColor = System.Drawing.Color.Yellow
            Me.LabelT156.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.LabelT156.Livello = 2
            Me.LabelT156.Location = New System.Drawing.Point(393, 331)
            Me.LabelT156.myB = 0
            Me.LabelT156.myComplemento2 = False
            Me.LabelT156.myDimValue = 1
            Me.LabelT156.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
            Me.LabelT156.myFloatingPoint = False
            Me.LabelT156.myFormat = "0.0"
            Me.LabelT156.myItemsCP = Nothing
            Me.LabelT156.myOffset = 0
            Me.LabelT156.myP = 0
            Me.LabelT156.myValue = ""
            Me.LabelT156.Name = "LabelT156"
            Me.LabelT156.Size = New System.Drawing.Size(103, 21)
            Me.LabelT156.TabIndex = 1135
            Me.LabelT156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.ToolTipPar.SetToolTip(Me.LabelT156, "16.07")
            Me.LabelT156.Visible = False
            '
            'LabelT157
            '
            Me.LabelT157.AutoEllipsis = True
            Me.LabelT157.BackColor = System.Drawing.Color.Yellow
            Me.LabelT157.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.LabelT157.Livello = 2
            Me.LabelT157.Location = New System.Drawing.Point(393, 308)
            Me.LabelT157.myB = 0
            Me.LabelT157.myComplemento2 = False
            Me.LabelT157.myDimValue = 2
            Me.LabelT157.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
            Me.LabelT157.myFloatingPoint = False
            Me.LabelT157.myFormat = "0.0"
            Me.LabelT157.myItemsCP = Nothing
            Me.LabelT157.myOffset = 0
            Me.LabelT157.myP = 0
            Me.LabelT157.myValue = ""
            Me.LabelT157.Name = "LabelT157"
            Me.LabelT157.Size = New System.Drawing.Size(103, 21)
            Me.LabelT157.TabIndex = 1134
            Me.LabelT157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.ToolTipPar.SetToolTip(Me.LabelT157, "16.06")
            Me.LabelT157.Visible = False
            '
            'LabelT158
            '
            Me.LabelT158.AutoEllipsis = True
            Me.LabelT158.BackColor = System.Drawing.Color.Yellow
            Me.LabelT158.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.LabelT158.Livello = 2
            Me.LabelT158.Location = New System.Drawing.Point(393, 285)
            Me.LabelT158.myB = 0
            Me.LabelT158.myComplemento2 = False
            Me.LabelT158.myDimValue = 2
            Me.LabelT158.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
            Me.LabelT158.myFloatingPoint = False
            Me.LabelT158.myFormat = "0.0"
            Me.LabelT158.myItemsCP = Nothing
            Me.LabelT158.myOffset = 0
            Me.LabelT158.myP = 0
            Me.LabelT158.myValue = ""
            Me.LabelT158.Name = "LabelT158"
            Me.LabelT158.Size = New System.Drawing.Size(103, 21)
            Me.LabelT158.TabIndex = 1133
            Me.LabelT158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.ToolTipPar.SetToolTip(Me.LabelT158, "16.05")
            Me.LabelT158.Visible = False
            '
            'LabelT159
            '
            Me.LabelT159.AutoEllipsis = True
            Me.LabelT159.BackColor = System.Drawing.Color.White
            Me.LabelT159.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.LabelT159.Livello = 2
            Me.LabelT159.Location = New System.Drawing.Point(393, 90)
            Me.LabelT159.myB = 0
            Me.LabelT159.myComplemento2 = False
            Me.LabelT159.myDimValue = 2
            Me.LabelT159.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
            Me.LabelT159.myFloatingPoint = False
            Me.LabelT159.myFormat = "0.0"
            Me.LabelT159.myItemsCP = Nothing
            Me.LabelT159.myOffset = 0
            Me.LabelT159.myP = 0
            Me.LabelT159.myValue = ""
            Me.LabelT159.Name = "LabelT159"
            Me.LabelT159.Size = New System.Drawing.Size(100, 21)
            Me.LabelT159.TabIndex = 1132
            Me.LabelT159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.ToolTipPar.SetToolTip(Me.LabelT159, "16.04")
            '
            'LabelT160
            '
            Me.LabelT160.AutoEllipsis = True
            Me.LabelT160.BackColor = System.Drawing.Color.White
            Me.LabelT160.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.LabelT160.Livello = 2
            Me.LabelT160.Location = New System.Drawing.Point(393, 67)
            Me.LabelT160.myB = 0
            Me.LabelT160.myComplemento2 = False
            Me.LabelT160.myDimValue = 2
            Me.LabelT160.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
            Me.LabelT160.myFloatingPoint = False
            Me.LabelT160.myFormat = "0"
            Me.LabelT160.myItemsCP = Nothing
            Me.LabelT160.myOffset = 0
            Me.LabelT160.myP = 0
            Me.LabelT160.myValue = ""
            Me.LabelT160.Name = "LabelT160"
            Me.LabelT160.Size = New System.Drawing.Size(100, 21)
            Me.LabelT160.TabIndex = 1131
            Me.LabelT160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.ToolTipPar.SetToolTip(Me.LabelT160, "16.03")
            '
            'LabelT161
            '
            Me.LabelT161.AutoEllipsis = True
            Me.LabelT161.BackColor = System.Drawing.Color.White
            Me.LabelT161.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.LabelT161.Livello = 2
            Me.LabelT161.Location = New System.Drawing.Point(393, 44)
            Me.LabelT161.myB = 0
            Me.LabelT161.myComplemento2 = False
            Me.LabelT161.myDimValue = 2
            Me.LabelT161.myDivisor = New Decimal(New Integer() {10, 0, 0, 0})
            Me.LabelT161.myFloatingPoint = False
            Me.LabelT161.myFormat = "0.0"
            Me.LabelT161.myItemsCP = Nothing
            Me.LabelT161.myOffset = 0
            Me.LabelT161.myP = 0
            Me.LabelT161.myValue = ""
            Me.LabelT161.Name = "LabelT161"
            Me.LabelT161.Size = New System.Drawing.Size(100, 21)
            Me.LabelT161.TabIndex = 1130
            Me.LabelT161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.ToolTipPar.SetToolTip(Me.LabelT161, "16.02")
            '
            'LabelT162
            '
            Me.LabelT162.AutoEllipsis = True
            Me.LabelT162.BackColor = System.Drawing.Color.White
            Me.LabelT162.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.LabelT162.Livello = 2
            Me.LabelT162.Location = New System.Drawing.Point(393, 21)
            Me.LabelT162.myB = 0
            Me.LabelT162.myComplemento2 = False
            Me.LabelT162.myDimValue = 2
            Me.LabelT162.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
            Me.LabelT162.myFloatingPoint = False
            Me.LabelT162.myFormat = "0"
            Me.LabelT162.myItemsCP = Nothing
            Me.LabelT162.myOffset = 0
            Me.LabelT162.myP = 0
            Me.LabelT162.myValue = ""
            Me.LabelT162.Name = "LabelT162"
            Me.LabelT162.Size = New System.Drawing.Size(100, 21)
            Me.LabelT162.TabIndex = 1129
            Me.LabelT162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.ToolTipPar.SetToolTip(Me.LabelT162, "16.01")
            '
            'Label448
            '
            Me.Label448.AutoEllipsis = True
            Me.Label448.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label448.ForeColor = System.Drawing.Color.Black
            Me.Label448.Location = New System.Drawing.Point(15, 25)
            Me.Label448.Name = "Label448"
            Me.Label448.Size = New System.Drawing.Size(372, 13)
            Me.Label448.TabIndex = 640
            Me.Label448.Tag = "428"
            Me.Label448.Text = "Potenza Inverter ventilatore (W)"
            Me.ToolTipPar.SetToolTip(Me.Label448, "16.01")
            '
            'Label450
            '
            Me.Label450.AutoEllipsis = True
            Me.Label450.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label450.ForeColor = System.Drawing.Color.Black
            Me.Label450.Location = New System.Drawing.Point(15, 255)
            Me.Label450.Name = "Label450"
            Me.Label450.Size = New System.Drawing.Size(372, 13)
            Me.Label450.TabIndex = 673
            Me.Label450.Tag = "441"
            Me.Label450.Text = "Allarme corrente eccessiva inverter ventilatore"
            Me.ToolTipPar.SetToolTip(Me.Label450, "12.26")
            '
            'Label467
            '
            Me.Label467.AutoEllipsis = True
            Me.Label467.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label467.ForeColor = System.Drawing.Color.Black
            Me.Label467.Location = New System.Drawing.Point(15, 140)
            Me.Label467.Name = "Label467"
            Me.Label467.Size = New System.Drawing.Size(372, 13)
            Me.Label467.TabIndex = 665
            Me.Label467.Tag = "436"
            Me.Label467.Text = "Energia elettrica Inverter ventilatore (kWh)"
            Me.ToolTipPar.SetToolTip(Me.Label467, "16.09")
            '
            'Label459
            '
            Me.Label459.AutoEllipsis = True
            Me.Label459.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label459.ForeColor = System.Drawing.Color.Black
            Me.Label459.Location = New System.Drawing.Point(15, 48)
            Me.Label459.Name = "Label459"
            Me.Label459.Size = New System.Drawing.Size(372, 13)
            Me.Label459.TabIndex = 630
            Me.Label459.Tag = "429"
            Me.Label459.Text = "Corrente Inverter ventilatore  (A)"
            Me.ToolTipPar.SetToolTip(Me.Label459, "16.02")
            '
            'Label137
            '
            Me.Label137.AutoEllipsis = True
            Me.Label137.BackColor = System.Drawing.Color.Yellow
            Me.Label137.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label137.ForeColor = System.Drawing.Color.Black
            Me.Label137.Location = New System.Drawing.Point(15, 335)
            Me.Label137.Name = "Label137"
            Me.Label137.Size = New System.Drawing.Size(375, 13)
            Me.Label137.TabIndex = 659
            Me.Label137.Tag = "434"
            Me.Label137.Text = "Valore ingresso 0-10 Volt (%)"
            Me.ToolTipPar.SetToolTip(Me.Label137, "16.07")
            Me.Label137.Visible = False
            '
            'Label466
            '
            Me.Label466.AutoEllipsis = True
            Me.Label466.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label466.ForeColor = System.Drawing.Color.Black
            Me.Label466.Location = New System.Drawing.Point(15, 163)
            Me.Label466.Name = "Label466"
            Me.Label466.Size = New System.Drawing.Size(372, 13)
            Me.Label466.TabIndex = 661
            Me.Label466.Tag = "437"
            Me.Label466.Text = "Stato motore ventilatore"
            Me.ToolTipPar.SetToolTip(Me.Label466, "16.10")
            '
            'Label457
            '
            Me.Label457.AutoEllipsis = True
            Me.Label457.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label457.ForeColor = System.Drawing.Color.Black
            Me.Label457.Location = New System.Drawing.Point(15, 71)
            Me.Label457.Name = "Label457"
            Me.Label457.Size = New System.Drawing.Size(372, 13)
            Me.Label457.TabIndex = 621
            Me.Label457.Tag = "430"
            Me.Label457.Text = "Frequenza Inverter ventilatore (%)"
            Me.ToolTipPar.SetToolTip(Me.Label457, "16.03")
            '
            'Label465
            '
            Me.Label465.AutoEllipsis = True
            Me.Label465.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label465.ForeColor = System.Drawing.Color.Black
            Me.Label465.Location = New System.Drawing.Point(15, 232)
            Me.Label465.Name = "Label465"
            Me.Label465.Size = New System.Drawing.Size(372, 13)
            Me.Label465.TabIndex = 662
            Me.Label465.Tag = "440"
            Me.Label465.Text = "Allarme alimentazione non corretta inverter ventilatore"
            Me.ToolTipPar.SetToolTip(Me.Label465, "12.25")
            '
            'Label455
            '
            Me.Label455.AutoEllipsis = True
            Me.Label455.BackColor = System.Drawing.Color.Yellow
            Me.Label455.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label455.ForeColor = System.Drawing.Color.Black
            Me.Label455.Location = New System.Drawing.Point(15, 312)
            Me.Label455.Name = "Label455"
            Me.Label455.Size = New System.Drawing.Size(375, 13)
            Me.Label455.TabIndex = 622
            Me.Label455.Tag = "433"
            Me.Label455.Text = "Frequenza Inverter ventilatore a 10 Volt (Hertz)"
            Me.ToolTipPar.SetToolTip(Me.Label455, "16.06")
            Me.Label455.Visible = False
            '
            'Label464
            '
            Me.Label464.AutoEllipsis = True
            Me.Label464.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label464.ForeColor = System.Drawing.Color.Black
            Me.Label464.Location = New System.Drawing.Point(15, 186)
            Me.Label464.Name = "Label464"
            Me.Label464.Size = New System.Drawing.Size(372, 13)
            Me.Label464.TabIndex = 663
            Me.Label464.Tag = "438"
            Me.Label464.Text = "Allarme anomalia inverter ventilatore"
            Me.ToolTipPar.SetToolTip(Me.Label464, "12.23")
            '
            'Label453
            '
            Me.Label453.AutoEllipsis = True
            Me.Label453.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label453.ForeColor = System.Drawing.Color.Black
            Me.Label453.Location = New System.Drawing.Point(15, 94)
            Me.Label453.Name = "Label453"
            Me.Label453.Size = New System.Drawing.Size(372, 13)
            Me.Label453.TabIndex = 625
            Me.Label453.Tag = "431"
            Me.Label453.Text = "Frequenza Inverter ventilatore (Hertz) "
            Me.ToolTipPar.SetToolTip(Me.Label453, "16.04")
            '
            'Label463
            '
            Me.Label463.AutoEllipsis = True
            Me.Label463.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label463.ForeColor = System.Drawing.Color.Black
            Me.Label463.Location = New System.Drawing.Point(15, 209)
            Me.Label463.Name = "Label463"
            Me.Label463.Size = New System.Drawing.Size(372, 13)
            Me.Label463.TabIndex = 664
            Me.Label463.Tag = "439"
            Me.Label463.Text = "Allarme alta temperatura inverter ventilatore"
            Me.ToolTipPar.SetToolTip(Me.Label463, "12.24")
            '
            'Label452
            '
            Me.Label452.AutoEllipsis = True
            Me.Label452.BackColor = System.Drawing.Color.Yellow
            Me.Label452.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label452.ForeColor = System.Drawing.Color.Black
            Me.Label452.Location = New System.Drawing.Point(15, 289)
            Me.Label452.Name = "Label452"
            Me.Label452.Size = New System.Drawing.Size(375, 13)
            Me.Label452.TabIndex = 626
            Me.Label452.Tag = "432"
            Me.Label452.Text = "Frequenza Inverter ventilatore a 0 Volt (Hertz)"
            Me.ToolTipPar.SetToolTip(Me.Label452, "16.05")
            Me.Label452.Visible = False
            '
            'Label462
            '
            Me.Label462.AutoEllipsis = True
            Me.Label462.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label462.ForeColor = System.Drawing.Color.Black
            Me.Label462.Location = New System.Drawing.Point(15, 117)
            Me.Label462.Name = "Label462"
            Me.Label462.Size = New System.Drawing.Size(372, 13)
            Me.Label462.TabIndex = 666
            Me.Label462.Tag = "435"
            Me.Label462.Text = "Temperatura inverter (°C)"
            Me.ToolTipPar.SetToolTip(Me.Label462, "16.08")
            '
            'TP_Stato_Lmv37
            '
            Me.TP_Stato_Lmv37.BackColor = System.Drawing.Color.Lavender
            Me.TP_Stato_Lmv37.Controls.Add(Me.TabControl6)
            Me.TP_Stato_Lmv37.Location = New System.Drawing.Point(4, 22)
            Me.TP_Stato_Lmv37.Name = "TP_Stato_Lmv37"
            Me.TP_Stato_Lmv37.Size = New System.Drawing.Size(1148, 548)
            Me.TP_Stato_Lmv37.TabIndex = 8
            Me.TP_Stato_Lmv37.Text = "LMV37"
            Me.TP_Stato_Lmv37.UseVisualStyleBackColor = True
            '
            'TabControl6
            '
            Me.TabControl6.Controls.Add(Me.TP_LMV37_Stato)
            Me.TabControl6.Controls.Add(Me.TP_LMV37_Allarmi)
            Me.TabControl6.Controls.Add(Me.TP_LMV37_OssigenoPotenza)
            Me.TabControl6.Location = New System.Drawing.Point(0, 0)
            Me.TabControl6.Name = "TabControl6"
            Me.TabControl6.SelectedIndex = 0
            Me.TabControl6.Size = New System.Drawing.Size(1152, 551)
            Me.TabControl6.TabIndex = 0
            '
            'TP_LMV37_Stato
            '
            Me.TP_LMV37_Stato.BackColor = System.Drawing.Color.Lavender
            Me.TP_LMV37_Stato.Controls.Add(Me.LabelT480)
            Me.TP_LMV37_Stato.Controls.Add(Me.LabelT481)
            Me.TP_LMV37_Stato.Controls.Add(Me.LabelT482)
            Me.TP_LMV37_Stato.Controls.Add(Me.LabelT483)
            Me.TP_LMV37_Stato.Controls.Add(Me.LabelT484)
            Me.TP_LMV37_Stato.Controls.Add(Me.LabelT485)
            Me.TP_LMV37_Stato.Controls.Add(Me.LabelT486)
            Me.TP_LMV37_Stato.Controls.Add(Me.LabelT487)
            Me.TP_LMV37_Stato.Controls.Add(Me.LabelT488)
            Me.TP_LMV37_Stato.Controls.Add(Me.LabelT489)
            Me.TP_LMV37_Stato.Controls.Add(Me.Label858)
            Me.TP_LMV37_Stato.Controls.Add(Me.Label859)
            Me.TP_LMV37_Stato.Controls.Add(Me.Label860)
            Me.TP_LMV37_Stato.Controls.Add(Me.Label861)
            Me.TP_LMV37_Stato.Controls.Add(Me.Label862)
            Me.TP_LMV37_Stato.Controls.Add(Me.Label863)
            Me.TP_LMV37_Stato.Controls.Add(Me.Label864)
            Me.TP_LMV37_Stato.Controls.Add(Me.Label865)
            Me.TP_LMV37_Stato.Controls.Add(Me.Label866)
            Me.TP_LMV37_Stato.Controls.Add(Me.Label867)
            Me.TP_LMV37_Stato.Location = New System.Drawing.Point(4, 22)
            Me.TP_LMV37_Stato.Name = "TP_LMV37_Stato"
            Me.TP_LMV37_Stato.Padding = New System.Windows.Forms.Padding(3)
            Me.TP_LMV37_Stato.Size = New System.Drawing.Size(1144, 525)
            Me.TP_LMV37_Stato.TabIndex = 0
            Me.TP_LMV37_Stato.Tag = "610"
            Me.TP_LMV37_Stato.Text = "STATO"
            '
            'LabelT480
            '
            Me.LabelT480.BackColor = System.Drawing.Color.White
            Me.LabelT480.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.LabelT480.Livello = 2
            Me.LabelT480.Location = New System.Drawing.Point(331, 54)
            Me.LabelT480.myB = 0
            Me.LabelT480.myComplemento2 = True
            Me.LabelT480.myDimValue = 2
            Me.LabelT480.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
            Me.LabelT480.myFloatingPoint = False
            Me.LabelT480.myFormat = "0"
            Me.LabelT480.myItemsCP = Nothing
            Me.LabelT480.myOffset = 0
            Me.LabelT480.myP = 0
            Me.LabelT480.myValue = ""
            Me.LabelT480.Name = "LabelT480"
            Me.LabelT480.Size = New System.Drawing.Size(100, 21)
            Me.LabelT480.TabIndex = 991
            Me.LabelT480.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.ToolTipPar.SetToolTip(Me.LabelT480, "28.02")
            '
            'LabelT481
            '
            Me.LabelT481.BackColor = System.Drawing.Color.White
            Me.LabelT481.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.LabelT481.Livello = 2
            Me.LabelT481.Location = New System.Drawing.Point(331, 246)
            Me.LabelT481.myB = 0
            Me.LabelT481.myComplemento2 = False
            Me.LabelT481.myDimValue = 2
            Me.LabelT481.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
            Me.LabelT481.myFloatingPoint = False
            Me.LabelT481.myFormat = "0"
            Me.LabelT481.myItemsCP = New String(-1) {}
            Me.LabelT481.myOffset = 0
            Me.LabelT481.myP = 0
            Me.LabelT481.myValue = ""
            Me.LabelT481.Name = "LabelT481"
            Me.LabelT481.Size = New System.Drawing.Size(100, 21)
            Me.LabelT481.TabIndex = 990
            Me.LabelT481.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.ToolTipPar.SetToolTip(Me.LabelT481, "28.10")
            '
            'LabelT482
            '
            Me.LabelT482.BackColor = System.Drawing.Color.White
            Me.LabelT482.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.LabelT482.Livello = 2
            Me.LabelT482.Location = New System.Drawing.Point(331, 222)
            Me.LabelT482.myB = 0
            Me.LabelT482.myComplemento2 = False
            Me.LabelT482.myDimValue = 2
            Me.LabelT482.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
            Me.LabelT482.myFloatingPoint = False
            Me.LabelT482.myFormat = "0"
            Me.LabelT482.myItemsCP = New String(-1) {}
            Me.LabelT482.myOffset = 0
            Me.LabelT482.myP = 0
            Me.LabelT482.myValue = ""
            Me.LabelT482.Name = "LabelT482"
            Me.LabelT482.Size = New System.Drawing.Size(100, 21)
            Me.LabelT482.TabIndex = 989
            Me.LabelT482.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.ToolTipPar.SetToolTip(Me.LabelT482, "28.09")
            '
            'LabelT483
            '
            Me.LabelT483.BackColor = System.Drawing.Color.White
            Me.LabelT483.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.LabelT483.Livello = 2
            Me.LabelT483.Location = New System.Drawing.Point(331, 198)
            Me.LabelT483.myB = 0
            Me.LabelT483.myComplemento2 = False
            Me.LabelT483.myDimValue = 2
            Me.LabelT483.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
            Me.LabelT483.myFloatingPoint = False
            Me.LabelT483.myFormat = "0"
            Me.LabelT483.myItemsCP = New String() {"200=0", "204=0"}
            Me.LabelT483.myOffset = 0
            Me.LabelT483.myP = 0
            Me.LabelT483.myValue = ""
            Me.LabelT483.Name = "LabelT483"
            Me.LabelT483.Size = New System.Drawing.Size(100, 21)
            Me.LabelT483.TabIndex = 988
            Me.LabelT483.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.ToolTipPar.SetToolTip(Me.LabelT483, "28.08")
            '
            'LabelT484
            '
            Me.LabelT484.BackColor = System.Drawing.Color.White
            Me.LabelT484.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.LabelT484.Livello = 2
            Me.LabelT484.Location = New System.Drawing.Point(331, 174)
            Me.LabelT484.myB = 0
            Me.LabelT484.myComplemento2 = False
            Me.LabelT484.myDimValue = 2
            Me.LabelT484.myDivisor = New Decimal(New Integer() {1, 0, 0, 0})
            Me.LabelT484.myFloatingPoint = False
            Me.LabelT484.myFormat = "0"
            Me.LabelT484.myItemsCP = Nothing
            Me.LabelT484.myOffset = 0
            Me.LabelT484.myP = 0
            Me.LabelT484.myValue = ""
            Me.LabelT484.Name = "LabelT484"
            Me.LabelT484.Size = New System.Drawing.Size(100, 21)
            Me.LabelT484.TabIndex = 987
            Me.LabelT484.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Me.ToolTipPar.SetToolTip(Me.LabelT484, "28.07")
            '
            'LabelT485
            '
            Me.LabelT485.BackColor = System.Drawing.Color.White
            Me.LabelT485.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.LabelT485.Livello = 2
            Me.LabelT485.Location = New System.Drawing.Point(331, 150)
            Me.LabelT485.myB = 0
            Me.LabelT485.myComplemento2 = False
        End Sub

End Class
