Partial Class FrmBririzo
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmBririzo))
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'GroupBoxFW
        '
        Me.GroupBoxFW.Controls.Add(Me.Label20)
        Me.GroupBoxFW.Controls.Add(Me.Label38)
        Me.GroupBoxFW.Controls.Add(Me.Label40)
        Me.GroupBoxFW.Controls.Add(Me.Label36)
        Me.GroupBoxFW.Controls.Add(Me.Label37)
        Me.GroupBoxFW.Controls.Add(Me.ButtonSelectFWeKronos)
        Me.GroupBoxFW.Controls.Add(Me.ButtonDeselect2)
        Me.GroupBoxFW.Controls.Add(Me.ButtonDeselect1)
        Me.GroupBoxFW.Controls.Add(Me.ButtonSelect2)
        Me.GroupBoxFW.Controls.Add(Me.ButtonSelect1)
        Me.GroupBoxFW.Controls.Add(Me.ButtonFineMonitor)
        Me.GroupBoxFW.Controls.Add(Me.Panel2)
        Me.GroupBoxFW.Controls.Add(Me.DGV_FW)
        Me.GroupBoxFW.Controls.Add(Me.Label23)
        Me.GroupBoxFW.Controls.Add(Me.ComboBox1)
        Me.GroupBoxFW.Controls.Add(Me.ButtonInviaFW)
        Me.GroupBoxFW.Controls.Add(Me.Label1)
        Me.GroupBoxFW.Controls.Add(Me.ButtonSelectFW)
        Me.GroupBoxFW.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxFW.Location = New System.Drawing.Point(290, 40)
        Me.GroupBoxFW.Name = "GroupBoxFW"
        Me.GroupBoxFW.Size = New System.Drawing.Size(565, 370)
        Me.GroupBoxFW.TabIndex = 13
        Me.GroupBoxFW.TabStop = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(234, 28)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(66, 12)
        Me.Label20.TabIndex = 0
        Me.Label20.Tag = "130"
        Me.Label20.Text = "Nome file"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(234, 28)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(94, 12)
        Me.Label38.TabIndex = 0
        Me.Label38.Tag = "132"
        Me.Label38.Text = "Nome file Kronos"
        Me.Label38.Visible = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(31, 112)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(32, 12)
        Me.Label40.TabIndex = 0
        Me.Label40.Tag = "157"
        Me.Label40.Text = "Slave"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(234, 68)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(98, 12)
        Me.Label36.TabIndex = 0
        Me.Label36.Tag = "156"
        Me.Label36.Text = "Nome file eKronos"
        Me.Label36.Visible = False
        '
        'Label37
        '
        Me.Label37.AutoEllipsis = True
        Me.Label37.BackColor = System.Drawing.Color.White
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label37.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(236, 81)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(174, 21)
        Me.Label37.TabIndex = 8
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label37.Visible = False
        '
        'ButtonSelectFWeKronos
        '
        Me.ButtonSelectFWeKronos.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSelectFWeKronos.Location = New System.Drawing.Point(415, 81)
        Me.ButtonSelectFWeKronos.Name = "ButtonSelectFWeKronos"
        Me.ButtonSelectFWeKronos.Size = New System.Drawing.Size(27, 22)
        Me.ButtonSelectFWeKronos.TabIndex = 2
        Me.ButtonSelectFWeKronos.Text = "..."
        Me.ButtonSelectFWeKronos.UseVisualStyleBackColor = True
        Me.ButtonSelectFWeKronos.Visible = False
        '
        'ButtonDeselect2
        '
        Me.ButtonDeselect2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDeselect2.Location = New System.Drawing.Point(147, 332)
        Me.ButtonDeselect2.Name = "ButtonDeselect2"
        Me.ButtonDeselect2.Size = New System.Drawing.Size(32, 23)
        Me.ButtonDeselect2.TabIndex = 20
        Me.ButtonDeselect2.Text = "[  ]"
        Me.ButtonDeselect2.UseVisualStyleBackColor = True
        Me.ButtonDeselect2.Visible = False
        '
        'ButtonDeselect1
        '
        Me.ButtonDeselect1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDeselect1.Location = New System.Drawing.Point(92, 332)
        Me.ButtonDeselect1.Name = "ButtonDeselect1"
        Me.ButtonDeselect1.Size = New System.Drawing.Size(32, 23)
        Me.ButtonDeselect1.TabIndex = 18
        Me.ButtonDeselect1.Text = "[  ]"
        Me.ButtonDeselect1.UseVisualStyleBackColor = True
        Me.ButtonDeselect1.Visible = False
        '
        'ButtonSelect2
        '
        Me.ButtonSelect2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSelect2.Location = New System.Drawing.Point(147, 309)
        Me.ButtonSelect2.Name = "ButtonSelect2"
        Me.ButtonSelect2.Size = New System.Drawing.Size(32, 23)
        Me.ButtonSelect2.TabIndex = 19
        Me.ButtonSelect2.Text = "[X]"
        Me.ButtonSelect2.UseVisualStyleBackColor = True
        Me.ButtonSelect2.Visible = False
        '
        'ButtonSelect1
        '
        Me.ButtonSelect1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSelect1.Location = New System.Drawing.Point(92, 309)
        Me.ButtonSelect1.Name = "ButtonSelect1"
        Me.ButtonSelect1.Size = New System.Drawing.Size(32, 23)
        Me.ButtonSelect1.TabIndex = 17
        Me.ButtonSelect1.Text = "[X]"
        Me.ButtonSelect1.UseVisualStyleBackColor = True
        Me.ButtonSelect1.Visible = False
        '
        'ButtonFineMonitor
        '
        Me.ButtonFineMonitor.Enabled = False
        Me.ButtonFineMonitor.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFineMonitor.Location = New System.Drawing.Point(423, 332)
        Me.ButtonFineMonitor.Name = "ButtonFineMonitor"
        Me.ButtonFineMonitor.Size = New System.Drawing.Size(120, 23)
        Me.ButtonFineMonitor.TabIndex = 21
        Me.ButtonFineMonitor.Tag = "63"
        Me.ButtonFineMonitor.Text = "FINE MONITOR"
        Me.ButtonFineMonitor.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label44)
        Me.Panel2.Controls.Add(Me.Label43)
        Me.Panel2.Location = New System.Drawing.Point(260, 125)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(283, 180)
        Me.Panel2.TabIndex = 16
        Me.Panel2.Visible = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(60, 3)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(40, 12)
        Me.Label44.TabIndex = 0
        Me.Label44.Tag = "121"
        Me.Label44.Text = "2° liv."
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(3, 3)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(40, 12)
        Me.Label43.TabIndex = 0
        Me.Label43.Tag = "118"
        Me.Label43.Text = "1° liv."
        '
        'DGV_FW
        '
        Me.DGV_FW.AllowUserToAddRows = False
        Me.DGV_FW.AllowUserToDeleteRows = False
        Me.DGV_FW.AllowUserToResizeColumns = False
        Me.DGV_FW.AllowUserToResizeRows = False
        Me.DGV_FW.BackgroundColor = System.Drawing.Color.Lavender
        Me.DGV_FW.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle59.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle59.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle59.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle59.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle59.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle59.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_FW.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle59
        Me.DGV_FW.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_FW.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Col_Ind_FW, Me.Column_L1, Me.Column_L2})
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle60.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle60.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle60.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle60.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle60.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle60.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_FW.DefaultCellStyle = DataGridViewCellStyle60
        Me.DGV_FW.Location = New System.Drawing.Point(33, 125)
        Me.DGV_FW.MultiSelect = False
        Me.DGV_FW.Name = "DGV_FW"
        Me.DGV_FW.RowHeadersVisible = False
        Me.DGV_FW.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV_FW.Size = New System.Drawing.Size(190, 180)
        Me.DGV_FW.TabIndex = 15
        Me.DGV_FW.Visible = False
        '
        'Col_Ind_FW
        '
        DataGridViewCellStyle61.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Col_Ind_FW.DefaultCellStyle = DataGridViewCellStyle61
        Me.Col_Ind_FW.HeaderText = "Ind."
        Me.Col_Ind_FW.Name = "Col_Ind_FW"
        Me.Col_Ind_FW.ReadOnly = True
        Me.Col_Ind_FW.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Col_Ind_FW.Width = 59
        '
        'Column_L1
        '
        Me.Column_L1.FalseValue = System.Windows.Forms.CheckState.Unchecked
        Me.Column_L1.HeaderText = "1° liv."
        Me.Column_L1.IndeterminateValue = System.Windows.Forms.CheckState.Indeterminate
        Me.Column_L1.Name = "Column_L1"
        Me.Column_L1.TrueValue = System.Windows.Forms.CheckState.Checked
        Me.Column_L1.Width = 55
        '
        'Column_L2
        '
        Me.Column_L2.FalseValue = System.Windows.Forms.CheckState.Unchecked
        Me.Column_L2.HeaderText = "2° liv."
        Me.Column_L2.IndeterminateValue = System.Windows.Forms.CheckState.Indeterminate
        Me.Column_L2.Name = "Column_L2"
        Me.Column_L2.TrueValue = System.Windows.Forms.CheckState.Checked
        Me.Column_L2.Visible = False
        Me.Column_L2.Width = 55
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(31, 28)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(66, 12)
        Me.Label23.TabIndex = 0
        Me.Label23.Tag = "129"
        Me.Label23.Text = "Tipo scheda"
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
        Me.ComboBox1.TabIndex = 0
        '
        'ButtonInviaFW
        '
        Me.ButtonInviaFW.Enabled = False
        Me.ButtonInviaFW.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInviaFW.Image = CType(resources.GetObject("ButtonInviaFW.Image"), System.Drawing.Image)
        Me.ButtonInviaFW.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonInviaFW.Location = New System.Drawing.Point(448, 41)
        Me.ButtonInviaFW.Name = "ButtonInviaFW"
        Me.ButtonInviaFW.Size = New System.Drawing.Size(95, 22)
        Me.ButtonInviaFW.TabIndex = 5
        Me.ButtonInviaFW.Tag = "62"
        Me.ButtonInviaFW.Text = "INVIA"
        Me.ButtonInviaFW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonInviaFW.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ButtonInviaFW.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(236, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(174, 21)
        Me.Label1.TabIndex = 8
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonSelectFW
        '
        Me.ButtonSelectFW.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSelectFW.Location = New System.Drawing.Point(415, 41)
        Me.ButtonSelectFW.Name = "ButtonSelectFW"
        Me.ButtonSelectFW.Size = New System.Drawing.Size(27, 22)
        Me.ButtonSelectFW.TabIndex = 1
        Me.ButtonSelectFW.Text = "..."
        Me.ButtonSelectFW.UseVisualStyleBackColor = True
        '
        'TimerDataOra
        '
        Me.TimerDataOra.Enabled = True
        Me.TimerDataOra.Interval = 1000
        '
        'TimerForzatura
        '
        Me.TimerForzatura.Interval = 10
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.HeaderText = "ALLARMI"
        Me.DataGridViewImageColumn1.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        '
        'Timer4
        '
        Me.Timer4.Interval = 500
        '
        'Timer6
        '
        Me.Timer6.Interval = 1000
        '
        'OpenFileDialogCFG
        '
        Me.OpenFileDialogCFG.Filter = "Configuration files (*.cfg)|*.cfg"
        Me.OpenFileDialogCFG.RestoreDirectory = True
        '
        'SaveFileDialogCFG
        '
        Me.SaveFileDialogCFG.Filter = "Configuration files (*.cfg)|*.cfg"
        Me.SaveFileDialogCFG.RestoreDirectory = True
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.HeaderText = "ALLARMI"
        Me.DataGridViewImageColumn2.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.ReadOnly = True
        '
        'FrmBririzo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(1172, 572)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.LabelStatusID)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmBririzo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "1"
        Me.Text = "CONFIGURAZIONE MASTER"
        Me.TabControl1.ResumeLayout(False)
        Me.TP1.ResumeLayout(False)
        Me.Panel_MD.ResumeLayout(False)
        Me.Panel_MD.PerformLayout()
        Me.Panel_MI.ResumeLayout(False)
        Me.Panel_MI.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.DGV_Ind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabSlaveBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP2.ResumeLayout(False)
        Me.TP2.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GB_RS485.ResumeLayout(False)
        Me.GB_RS485.PerformLayout()
        Me.GB_RS232.ResumeLayout(False)
        Me.GB_RS232.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.NUD_R, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_PC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_OFFSET_Temp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TP3.ResumeLayout(False)
        Me.TP3.PerformLayout()
        Me.Panel_VM.ResumeLayout(False)
        Me.Panel_VM.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_UPF2.ResumeLayout(False)
        Me.Panel_UPF2.PerformLayout()
        Me.Panel_VD.ResumeLayout(False)
        Me.Panel_VD.PerformLayout()
        Me.Panel_P.ResumeLayout(False)
        Me.Panel_P.PerformLayout()
        Me.Panel_UPF1.ResumeLayout(False)
        Me.Panel_UPF1.PerformLayout()
        CType(Me.DGV_Forz, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP4.ResumeLayout(False)
        CType(Me.DGV_Alm_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabAllarmiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_Alm_IC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP5.ResumeLayout(False)
        Me.TP5.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.DGV_CDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_CM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_CS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabConsumiSlaveBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP6.ResumeLayout(False)
        CType(Me.DGV_CHIAMATE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabChiamateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP8.ResumeLayout(False)
        Me.TP8.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_P.ResumeLayout(False)
        Me.GB_P.PerformLayout()
        Me.GB_Add.ResumeLayout(False)
        Me.GB_Add.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_IM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_P, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_I2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_I1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_MS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabModbusSlaveBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_IS.ResumeLayout(False)
        Me.GB_IS.PerformLayout()
        Me.TP7.ResumeLayout(False)
        Me.GroupBoxFW.ResumeLayout(False)
        Me.GroupBoxFW.PerformLayout()
        CType(Me.DGV_FW, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
